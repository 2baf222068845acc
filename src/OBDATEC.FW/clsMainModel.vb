Namespace FW.MVCCommon

    ''' <summary>The model of the slip reports: what to search for.</summary>
    Public Class clsMainModel
        Inherits clsBaseModel

        Public Property SearchPrm As New SearchParameter

        Public Class SearchParameter
            Public Property 伝票番号 As String() = New String() {}
            Public Property 百貨店企業ＧＬＮ As String
            Public Property 仕入企業ＧＬＮ As String
            Public Property 送信ステータス As Integer
        End Class
    End Class

End Namespace

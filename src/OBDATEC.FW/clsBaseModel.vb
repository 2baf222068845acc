Namespace FW.MVCCommon

    ''' <summary>A screen's model: the message to show (status as CsShowMessage takes it) and the control to focus.</summary>
    Public Class clsBaseModel
        Public Property ModelStatus As Integer = -1
        Public Property ModelMsg As String = String.Empty
        Public Property ModelMsgTarget As String = String.Empty
    End Class

End Namespace

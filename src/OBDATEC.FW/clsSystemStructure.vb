Namespace FW.SystemInfo

    Public Class clsSystemStructure

        ''' <summary>What an import returns: its code (X000 success), the record count and a message.</summary>
        Public Structure 処理結果
            Public ExecCount As Long
            Public ReturnCode As String
            Public ErrorMessage As String
        End Structure

    End Class

End Namespace

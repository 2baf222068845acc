''' <summary>
''' The start of the program. With no argument it shows the base screen until it is closed.
''' </summary>
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Application.Run(New OBDATEC.FW.frmBase.frmBase())
            Return 0
        End If
        Console.Error.WriteLine("unknown job: " & args(0))
        Return 2
    End Function

End Module

Imports System.IO

Namespace FW.Logger

    ''' <summary>
    ''' Holds what a screen is doing (screen, button, kind, message, SQL, exception) and writes it
    ''' as one line of the log file.
    ''' </summary>
    Public Class clsLogWriter

        Public Const LogFileName As String = "OBDATEC.log"

        Public Property ScreenNm As String = String.Empty
        Public Property BtnNm As String = String.Empty
        Public Property LogKind As String = String.Empty
        Public Property LogMsg As String = String.Empty
        Public Property SQL As String = String.Empty
        Public Property IsErr As Boolean
        Public Property Exception As Exception

        ''' <summary>Appends one tab-separated line to the log file.</summary>
        Public Sub ExecOnlineLog()
            Dim exText As String = String.Empty
            If Exception IsNot Nothing Then
                exText = Exception.ToString().Replace(vbCrLf, " ").Replace(vbLf, " ")
            End If
            Dim line As String = String.Join(vbTab, New String() {
                Now.ToString("yyyy/MM/dd HH:mm:ss"), If(IsErr, "ERROR", "INFO"),
                ScreenNm, BtnNm, LogKind, LogMsg, SQL, exText})
            File.AppendAllText(LogFileName, line & Environment.NewLine)
        End Sub

    End Class

End Namespace

Imports OBDATEC.FW.frmBase
Imports Xunit

Public Class ProgramTests

    <Fact>
    Public Sub Start_WithNoArgument_ShowsTheBaseScreenUntilItIsClosed()
        Using db As New TestFolder()
            db.AddCompany()
            Dim shown As frmBase = Nothing
            ' A timer polls every 100 ms for a visible base screen and clicks its Btn_Close. Main
            ' blocks until the screen closes, so the click is what lets the test finish.
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   shown = Application.OpenForms.OfType(Of frmBase)().FirstOrDefault(Function(f) f.Visible)
                                   If shown IsNot Nothing Then
                                       t.Stop()
                                       DirectCast(Ctl(shown, "Btn_Close"), Button).PerformClick()
                                   End If
                               End Sub
            t.Start()
            Assert.Equal(0, Program.Main(New String() {}))
            t.Dispose()
            ' Closing the screen through its button must dispose the form.
            Assert.True(shown.IsDisposed)
        End Using
    End Sub

End Class

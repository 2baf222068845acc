''' <summary>
''' The progress window that each import shows while it works: the import sets the status text in
''' Lbl_状況 and the bar pgb_進行状況 (0 to 100), and closes the window at the end.
''' </summary>
Public Class frmProgress

End Class

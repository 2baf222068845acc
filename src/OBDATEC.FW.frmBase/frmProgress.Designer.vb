<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgress
    Inherits OBDATEC.FW.frmBase.frmDialogBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_状況 = New System.Windows.Forms.Label()
        Me.pgb_進行状況 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'Lbl_状況
        '
        Me.Lbl_状況.Location = New System.Drawing.Point(24, 24)
        Me.Lbl_状況.Name = "Lbl_状況"
        Me.Lbl_状況.Size = New System.Drawing.Size(400, 20)
        Me.Lbl_状況.TabIndex = 0
        '
        'pgb_進行状況
        '
        Me.pgb_進行状況.Location = New System.Drawing.Point(24, 56)
        Me.pgb_進行状況.Name = "pgb_進行状況"
        Me.pgb_進行状況.Size = New System.Drawing.Size(400, 23)
        Me.pgb_進行状況.TabIndex = 1
        '
        'frmProgress
        '
        Me.ClientSize = New System.Drawing.Size(448, 104)
        Me.Controls.Add(Me.Lbl_状況)
        Me.Controls.Add(Me.pgb_進行状況)
        Me.Name = "frmProgress"
        Me.Text = "frmProgress"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.pgb_進行状況, 0)
        Me.Controls.SetChildIndex(Me.Lbl_状況, 0)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Lbl_状況 As System.Windows.Forms.Label
    Public WithEvents pgb_進行状況 As System.Windows.Forms.ProgressBar
End Class

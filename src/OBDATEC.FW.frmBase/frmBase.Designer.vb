<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBase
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tmrTime = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Lbl_PatryName = New System.Windows.Forms.Label
        Me.Lbl_Time = New System.Windows.Forms.Label
        Me.lbl_MainTitle = New System.Windows.Forms.Label
        Me.Lbl_Title = New System.Windows.Forms.Label
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.Lbl_Version2 = New System.Windows.Forms.Label
        Me.Lbl_Version1 = New System.Windows.Forms.Label
        Me.Pbx_Logo = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tpBack = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlTitle.SuspendLayout()
        CType(Me.Pbx_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(12, 650)
        '
        'tmrTime
        '
        Me.tmrTime.Enabled = True
        Me.tmrTime.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.MediumBlue
        Me.Panel1.Location = New System.Drawing.Point(-12, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1030, 2)
        Me.Panel1.TabIndex = 100
        '
        'Lbl_PatryName
        '
        Me.Lbl_PatryName.AutoSize = True
        Me.Lbl_PatryName.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_PatryName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_PatryName.ForeColor = System.Drawing.Color.Silver
        Me.Lbl_PatryName.Location = New System.Drawing.Point(576, 71)
        Me.Lbl_PatryName.Name = "Lbl_PatryName"
        Me.Lbl_PatryName.Size = New System.Drawing.Size(0, 15)
        Me.Lbl_PatryName.TabIndex = 5
        '
        'Lbl_Time
        '
        Me.Lbl_Time.AutoSize = True
        Me.Lbl_Time.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Time.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_Time.Location = New System.Drawing.Point(796, 42)
        Me.Lbl_Time.Name = "Lbl_Time"
        Me.Lbl_Time.Size = New System.Drawing.Size(151, 15)
        Me.Lbl_Time.TabIndex = 0
        Me.Lbl_Time.Text = "yyyy/mm/dd dd:mm"
        '
        'lbl_MainTitle
        '
        Me.lbl_MainTitle.AutoSize = True
        Me.lbl_MainTitle.BackColor = System.Drawing.Color.Transparent
        Me.lbl_MainTitle.Font = New System.Drawing.Font("Times New Roman", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_MainTitle.ForeColor = System.Drawing.SystemColors.Control
        Me.lbl_MainTitle.Location = New System.Drawing.Point(350, 3)
        Me.lbl_MainTitle.Name = "lbl_MainTitle"
        Me.lbl_MainTitle.Size = New System.Drawing.Size(345, 33)
        Me.lbl_MainTitle.TabIndex = 3
        Me.lbl_MainTitle.Text = "RetailXpert BMSOL DEMO"
        '
        'Lbl_Title
        '
        Me.Lbl_Title.AutoSize = True
        Me.Lbl_Title.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Lbl_Title.Location = New System.Drawing.Point(178, 42)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(54, 15)
        Me.Lbl_Title.TabIndex = 6
        Me.Lbl_Title.Text = "Label2"
        '
        'pnlTitle
        '
        Me.pnlTitle.BackColor = System.Drawing.Color.MidnightBlue
        Me.pnlTitle.Controls.Add(Me.Lbl_Version2)
        Me.pnlTitle.Controls.Add(Me.Lbl_Version1)
        Me.pnlTitle.Controls.Add(Me.Pbx_Logo)
        Me.pnlTitle.Controls.Add(Me.PictureBox1)
        Me.pnlTitle.Controls.Add(Me.Lbl_Title)
        Me.pnlTitle.Controls.Add(Me.lbl_MainTitle)
        Me.pnlTitle.Controls.Add(Me.Lbl_Time)
        Me.pnlTitle.Controls.Add(Me.Lbl_PatryName)
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(1024, 60)
        Me.pnlTitle.TabIndex = 1
        '
        'Lbl_Version2
        '
        Me.Lbl_Version2.AutoSize = True
        Me.Lbl_Version2.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Version2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Version2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_Version2.Location = New System.Drawing.Point(796, 15)
        Me.Lbl_Version2.Name = "Lbl_Version2"
        Me.Lbl_Version2.Size = New System.Drawing.Size(75, 12)
        Me.Lbl_Version2.TabIndex = 9
        Me.Lbl_Version2.Text = "VersionXXX"
        '
        'Lbl_Version1
        '
        Me.Lbl_Version1.AutoSize = True
        Me.Lbl_Version1.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Version1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Version1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Lbl_Version1.Location = New System.Drawing.Point(796, 3)
        Me.Lbl_Version1.Name = "Lbl_Version1"
        Me.Lbl_Version1.Size = New System.Drawing.Size(75, 12)
        Me.Lbl_Version1.TabIndex = 9
        Me.Lbl_Version1.Text = "VersionXXX"
        '
        'Pbx_Logo
        '
        Me.Pbx_Logo.Image = My.Resources.Resources.top_logo
        Me.Pbx_Logo.Location = New System.Drawing.Point(5, 3)
        Me.Pbx_Logo.Name = "Pbx_Logo"
        Me.Pbx_Logo.Size = New System.Drawing.Size(118, 54)
        Me.Pbx_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pbx_Logo.TabIndex = 8
        Me.Pbx_Logo.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(140, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'frmBase
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTitle)
        Me.Name = "frmBase"
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.Btn_Close, 0)
        Me.Controls.SetChildIndex(Me.pnlTitle, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.Pbx_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrTime As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents Lbl_PatryName As System.Windows.Forms.Label
    Private WithEvents Lbl_Time As System.Windows.Forms.Label
    Private WithEvents lbl_MainTitle As System.Windows.Forms.Label
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Private WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pbx_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents tpBack As System.Windows.Forms.ToolTip
    Private WithEvents Lbl_Version2 As System.Windows.Forms.Label
    Private WithEvents Lbl_Version1 As System.Windows.Forms.Label


End Class

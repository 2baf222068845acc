' Base window that keeps a fixed size, a title band and a blinking clock, and fills version labels
' by application type when it loads. The title text and header go through members not declared
' here (mtitle, mTitleStrHeader, oLogWriter, moLogo and the version strings). setTitle sets the
' screen name used for logging, and each repaint copies the header into the caption.
Option Explicit On

Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.SystemInfo

Public Class frmBase
    Inherits frmDialogBase

    Private ReadOnly moFrmSize As New Size(1024, 730)
    Private ReadOnly moFrmStartColor As Color = Color.FromArgb(194, 206, 245)
    Private ReadOnly moFrmEndColor As Color = Color.FromArgb(255, 255, 255)
    Private ReadOnly mFrmGMode As Integer = 1 '0 通常,1 斜め,2 中から
    Private ReadOnly moPnlTitleSize As New Size(1024, 60)
    Private ReadOnly moPnlTitleStartColor As Color = Color.FromArgb(141, 164, 254)
    Private ReadOnly moPnlTitleEndColor As Color = Color.FromArgb(69, 68, 238)
    Private ReadOnly mPnlTitleGMode As Integer = 1 '0 通常,1 斜め,2 中から

    Private mTimeFlag As Boolean = False

    ''' <summary>
    ''' フォームサイズの調整例
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmBase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Every resize is reset to the fixed sizes, so the user cannot change the form or title
        ' band size.
        Me.Size = moFrmSize
        pnlTitle.Size = moPnlTitleSize
    End Sub

    Private Sub pnlTitle_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlTitle.Paint
    End Sub
    Private Sub tmrTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTime.Tick

        ' Each tick switches between a colon and a space between hours and minutes, so the
        ' separator blinks once per timer interval.
        If mTimeFlag Then
            Lbl_Time.Text = DateAndTime.Now.ToString("yyyy/MM/dd HH:mm")
            mTimeFlag = False
        Else
            Lbl_Time.Text = DateAndTime.Now.ToString("yyyy/MM/dd HH mm")
            mTimeFlag = True
        End If

    End Sub

    Protected Overrides Sub setTitle(ByVal psTxt As String)
        Me.mtitle = psTxt
        ' The log writer gets this screen's name and an empty button name, so later log entries
        ' are filed under this screen with no button.
        Me.oLogWriter.ScreenNm = Me.mtitle
        Me.oLogWriter.BtnNm = String.Empty

        ' The title is wrapped in diamond marks, so "ABC" shows as "◆ABC◆".
        Lbl_Title.Text = "◆" & psTxt & "◆"
    End Sub

    ''' <summary>
    ''' 描画時にタイトルを表示する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmBase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Because this runs on every paint, a changed header appears in both the label and the
        ' window caption at the next repaint.
        lbl_MainTitle.Text = Me.mTitleStrHeader
        Me.Text = Me.mTitleStrHeader

    End Sub

    Private Sub frmBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If String.IsNullOrEmpty(Me.mTitleStrHeader) Then
                Me.lbl_MainTitle.Text = Me.mTitleStrHeader
            End If

            Me.Icon = Nothing
            If moLogo IsNot Nothing Then
                Me.Pbx_Logo.Image = moLogo
            End If

            ' The exit comes before the configuration read, so the designer never calls
            ' clsAppConfig.
            If Me.DesignMode Then
                Exit Sub
            End If

            ' Type "1" and type "3" show only a BMSOL line. Any other value, including an unset
            ' one, falls to the iTERAN branch.
            If clsAppConfig.Getアプリケーション種別() = "1" Then
                '小売MM用
                Me.Lbl_Version1.Text = String.Empty
                Me.Lbl_Version2.Text = String.Format("BMSOL Ver {0}", msIteranDPTVersion)
            ElseIf clsAppConfig.Getアプリケーション種別() = "3" Then
                '小売MM用
                Me.Lbl_Version1.Text = String.Empty
                Me.Lbl_Version2.Text = String.Format("BMSOL Lite Ver {0}", msIteranDPTVersion)
            Else
                '小売用
                If String.IsNullOrEmpty(msIteranGMSVersion) Then
                    '５Ｆシーケンスが起動する前のバージョン表示
                    Me.Lbl_Version1.Text = String.Empty
                    Me.Lbl_Version2.Text = String.Format("iTERAN DPS Ver{0}", msIteranDPTVersion)
                Else
                    Me.Lbl_Version1.Text = String.Format("iTERAN GMS Ver{0}", msIteranGMSVersion)
                    Me.Lbl_Version2.Text = String.Format("iTERAN DPS Ver{0}", msIteranDPTVersion)
                End If
            End If
        Catch ex As Exception
            ' Any failure while loading is shown through CsShowExceptionMessage and does not
            ' escape the Load handler.
            CsShowExceptionMessage(ex)
        End Try

    End Sub

End Class

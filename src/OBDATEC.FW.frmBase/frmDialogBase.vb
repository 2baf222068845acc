' A base dialog form that sets up every derived screen and offers shared message, focus and
' logging helpers. On Load it checks that the company table has rows, and closes the form with an
' error if it is empty. It then loads the title, logo and icon for the application kind, caches
' version data in shared fields, and wires handlers into child text boxes, date boxes, grids and
' buttons. Next it calls Init on each ILoadInitble control and removes the Close item from the
' system menu. On Shown it sets up column resizing for MultiRow grids; WndProc drops the system
' Close command, so closing goes through Btn_Close, which an overridable check gates, or through
' code.
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.UserControll
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports System.IO
Imports OBDATEC.FW.SystemInfo.clsAppConfig
Imports OBDATEC.FW.Logger
Imports OBDATEC.FW.SystemInfo
Imports System.Xml
Imports GrapeCity.Win.MultiRow
Imports Microsoft.Win32

''' <summary>
''' クラス名： frmBase
''' 
''' 機能　 　： フォームベースクラス
'''            フォームのLoad、Shown、Paint、を処理し
'''            各フォームに共通の設定を行う
'''            
''' 備考 　　： なし
''' 
''' </summary>
''' <remarks></remarks>
Partial Public Class frmDialogBase
    Inherits Form
#Region "共通ログ出力変数"
    'ログ出力クラス
    Protected ReadOnly oLogWriter As New clsLogWriter
#End Region
#Region "フィールド"
    Private ReadOnly moFrmStartColor As Color = Color.FromArgb(194, 206, 245)
    Private ReadOnly moFrmEndColor As Color = Color.FromArgb(255, 255, 255)
    Private ReadOnly mFrmGMode As Integer = 1
    Private mCurrentDir As String = String.Empty
    Private mLogLevel As Integer = 0
    Private mLogTitleArray As String() = {"DEBUG  ", "INFO   ", "INFO   ", "WARNING", "WARNING", "ERROR  ", "ERROR  "}
#End Region
#Region "プロパティ"

    ''' <summary>
    ''' リソース格納ディレクトリ
    ''' </summary>
    ''' <remarks></remarks>
    Protected mResourceFolder As String = "可変リソース"
#End Region

#Region "列挙子"
    Protected Enum menLogLevel
        L_DEBUG = 1
        L_INFO = 2
        L_WARNING = 4
        L_ERROR = 7
    End Enum

#End Region

#Region "アプリケーション情報"
    ''' <summary>
    ''' フォームタイトル
    ''' </summary>
    ''' <remarks></remarks>
    Protected mTitleStrHeader As String
    ''' <summary>
    ''' フォームアイコン画像
    ''' </summary>
    ''' <remarks></remarks>
    Protected moLogo As Image
    ''' <summary>
    ''' タスクトレイアイコン画像
    ''' </summary>
    ''' <remarks></remarks>
    Protected moFrmIcon As Icon
#End Region

#Region "個別プロパティ"
    ''' <summary>
    ''' 画面タイトル
    ''' </summary>
    ''' <remarks></remarks>
    Protected mtitle As String = "Default Form"

#End Region

#Region "ベースフォーム"
    ''' <summary>
    ''' 企業情報がメンテナンスされたかのチェック要否をする
    ''' (True:評価する/False:しない ： 初期値：True)
    ''' </summary>
    ''' <remarks></remarks>
    Protected mIsCheckKigyoMst As Boolean = True
    ''' <summary>
    ''' ボタンデザインの変更(黒色)を行うかのフラグ(True:行う/False:行わない 初期値：True)
    ''' </summary>
    ''' <remarks></remarks>
    Protected mIsChangeButtonStyle As Boolean = True

    ''' <summary>
    ''' These fields are Shared, so every instance of every derived form sees one copy.
    ''' GetVersionData fills them when the first form loads and leaves them unchanged afterwards.
    ''' </summary>
    Protected Shared msIteranGMSInstallPath As String = String.Empty
    Protected Shared msIteranGMSVersion As String = String.Empty
    Protected Shared msIteranDPTVersion As String = String.Empty

#End Region

#Region "フォームの閉じるボタン消す"
    ''' <summary>
    ''' These user32 imports back DisableCloseBt, which removes the Close entry from the window's
    ''' system menu.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function GetSystemMenu(ByVal hWnd As IntPtr, ByVal bRevert As Boolean) As IntPtr
    End Function
    <DllImport("user32.dll")>
    Private Shared Function GetMenuItemCount(ByVal hMenu As IntPtr) As Integer
    End Function
    <DllImport("user32.dll")>
    Private Shared Function DrawMenuBar(ByVal hWnd As IntPtr) As Boolean
    End Function
    <DllImport("user32.dll")>
    Private Shared Function RemoveMenu(ByVal hMenu As IntPtr, ByVal uPosition As UInt32, ByVal uFlags As UInt32) As Boolean
    End Function
#End Region

#Region "フォームのロード"
    ''' <summary>
    ''' フォームのロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmDialogBase_Load(sender As System.Object, e As EventArgs) Handles Me.Load
        ' Any exception during setup is reported through CsShowExceptionMessage instead of ending
        ' the application, and the remaining setup steps are skipped.
        Try
            'デザインモードならば処理なし
            If Me.DesignMode = True Then Exit Sub
            '企業情報テーブルの件数が0の場合、強制終了
            If mIsCheckKigyoMst AndAlso clsAppConfig.Get仕入企業テーブル().Rows.Count = 0 Then
                CsShowErrMessage("rC1008：【企業情報登録】が登録されていません。【システム設定】の【企業情報登録】にて登録を行なって下さい。", "")
                ' Close does not leave this handler: leave it here, so nothing below runs on the
                ' closed form. The empty target means no focus change.
                Me.Close()
                Exit Sub
            End If
            'ローード時にリソースを取得する
            getResourceData()
            'バージョン情報の読み込み
            GetVersionData()
            'ローード時にリソースのタイトルをセット
            Me.Text = mTitleStrHeader
            '追加設定でオーバーライドする
            addEventHandler(Me)
            ' The logger takes the screen name here, so later button and error logs from this form
            ' carry mtitle as a derived form set it before Load.
            oLogWriter.ScreenNm = mtitle
            ' ILoadInitble controls are gathered from the whole control tree and then initialised
            ' in list order. GetUserCntrl adds a container after its descendants, so inner
            ' controls run Init before their parents.
            Dim LoadList As List(Of ILoadInitble) = New List(Of ILoadInitble)
            GetUserCntrl(Me, LoadList)
            For Each UsrCntrl As ILoadInitble In LoadList
                UsrCntrl.Init()
            Next
            ' This runs after the setup above, so a failure earlier in Load leaves the Close menu
            ' item in place.
            DisableCloseBt()
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub
#End Region
#Region " フォームの描画"
    ''' <summary>
    ''' フォームのローカル設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmDialogBase_Shown(sender As System.Object, e As EventArgs) Handles Me.Shown
        ' Grids are adjusted on Shown, after Load, so controls a derived form adds during its own
        ' Load are already in the tree. ControlAdded is hooked only after that first pass, so
        ' later additions are handled separately.
        Try
            'マルチローのレイアウト設定
            multiRowColAdjUser(Me)

            'コントロールの追加イベント
            AddHandler Me.ControlAdded, AddressOf form_ControlAdd
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 画面の子コントロールからマルチローの設定を実施する
    ''' </summary>
    ''' <param name="parentCtrl">設定対象コントロール</param>
    ''' <remarks></remarks>
    Private Sub multiRowColAdjUser(ByVal parentCtrl As Control)
        ' The walk stops at each grid and does not look inside it. Any other control that has
        ' children is searched recursively.
        For Each childCtrl As Control In parentCtrl.Controls
            '子コントロールがマルチローの場合
            If TypeOf childCtrl Is GcMultiRow Then

                Dim mRow As GcMultiRow = DirectCast(childCtrl, GcMultiRow)
                ' Both DataSourceChanged and TemplateChanged rerun the same setup, because either
                ' change can replace the cells whose ResizeMode was set here.
                multiRow_ControlColumnResizeSet(mRow)

                'マルチローのテンプレート、データソースの変更イベント設定
                AddHandler mRow.DataSourceChanged, AddressOf multiRow_TemplateChanged
                AddHandler mRow.TemplateChanged, AddressOf multiRow_TemplateChanged
            Else
                If childCtrl.Controls.Count > 0 Then
                    multiRowColAdjUser(childCtrl)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' マルチローの設定
    ''' </summary>
    ''' <param name="mRow">マルチロー</param>
    ''' <remarks></remarks>
    Private Sub multiRow_ControlColumnResizeSet(mRow As GcMultiRow)
        'ユーザーが列の幅を変更できますか
        mRow.AllowUserToResize = True
        'リサイズメイン方法設定
        mRow.ShowResizeTip = ResizeMode.Horizontal
        GC.Collect()


        '列ヘッダのセルを横方向にリサイズ可能にする
        For Each header As ColumnHeaderSection In mRow.ColumnHeaders
            For Each cell As GrapeCity.Win.MultiRow.Cell In header.Cells
                If cell.ResizeMode <> ResizeMode.Horizontal Then
                    cell.ResizeMode = ResizeMode.Horizontal
                End If
            Next
        Next

        ' The row pass stops at the first row in which no cell needed changing. For example, if
        ' row 0 has two cells set to Horizontal, they are reset and the loop goes on; if row 1 is
        ' already all None, the loop exits without visiting row 2 onward.
        For Each row As GrapeCity.Win.MultiRow.Row In mRow.Rows
            Dim findCell As Boolean = False
            For Each cell As GrapeCity.Win.MultiRow.Cell In row.Cells
                If cell.ResizeMode <> ResizeMode.None Then
                    cell.ResizeMode = ResizeMode.None
                    findCell = True
                End If
            Next

            If Not findCell Then
                Exit For
            End If
        Next

        ' The same rule is applied to the template, so header and row cells created from it later
        ' start with the same resize settings.
        If Not IsNothing(mRow.Template) Then
            Dim template As GrapeCity.Win.MultiRow.Template = mRow.Template

            '列ヘッダのセルを横方向にリサイズ可能にする
            For Each header As ColumnHeaderSection In template.ColumnHeaders
                For Each cell As GrapeCity.Win.MultiRow.Cell In header.Cells
                    If cell.ResizeMode <> ResizeMode.Horizontal Then
                        cell.ResizeMode = ResizeMode.Horizontal
                    End If
                Next
            Next

            If Not IsNothing(template.Row) Then
                Dim row As GrapeCity.Win.MultiRow.Row = template.Row
                For Each cell As GrapeCity.Win.MultiRow.Cell In row.Cells
                    If cell.ResizeMode <> ResizeMode.None Then
                        cell.ResizeMode = ResizeMode.None
                    End If
                Next


            End If
        End If
    End Sub
    ''' <summary>
    ''' 画面にコントロールが追加された場合、マルチローのセル幅設定を実施する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub form_ControlAdd(sender As System.Object, e As System.Windows.Forms.ControlEventArgs)

        ' Only controls added directly to the form reach this handler, and only grid controls are
        ' handled. A grid added this way gets the resize setup once, but no DataSourceChanged or
        ' TemplateChanged handlers.
        If TypeOf e.Control Is GcMultiRow Then

            Dim mRow As GcMultiRow = DirectCast(e.Control, GcMultiRow)
            multiRow_ControlColumnResizeSet(mRow)
        End If
    End Sub
    ''' <summary>
    ''' マルチローのデザイン変更、データソース変更を行うか
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub multiRow_TemplateChanged(sender As System.Object, e As EventArgs)
        ' The sender is cast directly, because this handler is attached only to GcMultiRow events
        ' in multiRowColAdjUser.
        Dim mRow As GcMultiRow = DirectCast(sender, GcMultiRow)
        multiRow_ControlColumnResizeSet(mRow)
    End Sub
    Private Sub frmBase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint


    End Sub
#End Region
#Region "画面閉じる"


    ''' <summary>
    ''' [閉じる]ボタンをクリックするとフォームを閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_Close_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        WriteBtnPushLog(sender)

        ' Derived forms override CsCheckCloseBtn to veto closing, for example by asking about
        ' unsaved data. Abort, Cancel, No, None or Retry keep the form open. OK, Yes and Ignore
        ' close it.
        Dim result As System.Windows.Forms.DialogResult = CsCheckCloseBtn()
        If result <> DialogResult.Abort AndAlso _
           result <> DialogResult.Cancel AndAlso _
           result <> DialogResult.No AndAlso _
           result <> DialogResult.None AndAlso _
           result <> DialogResult.Retry Then
            Me.Close()
        End If

    End Sub

    Protected Overridable Function CsCheckCloseBtn() As System.Windows.Forms.DialogResult
        ' With no override, the close check always passes and the form closes.
        Return DialogResult.OK
    End Function

    ''' <summary>
    ''' Only leaf controls get handlers or styling. A control with children is recursed into and is
    ''' not itself matched, so a container grid or button is left as it is. The branch order also
    ''' matters: a control that is a TextBox takes the first branch and never reaches the Txt_Date
    ''' test.
    ''' </summary>
    Protected Overridable Sub addEventHandler(ByVal prmCtl As Control)
        'コントロールが継承しているか?
        For Each ctl As Control In prmCtl.Controls
            If ctl.HasChildren Then
                addEventHandler(ctl)
            Else
                If TypeOf (ctl) Is TextBox Then
                    AddHandler ctl.GotFocus, AddressOf Text_GotFocus
                    AddHandler ctl.Validated, AddressOf TextBox_Validated
                ElseIf TypeOf (ctl) Is Txt_Date Then
                    AddHandler ctl.GotFocus, AddressOf TextDate_GotFocus
                ElseIf TypeOf (ctl) Is GcMultiRow Then
                    Dim ctl1 As GcMultiRow = DirectCast(ctl, GcMultiRow)
                    ctl1.AllowClipboard = False
                    ctl1.MultiSelect = False
                    ' Delete is first unregistered from its default action and then bound to
                    ' InputNullValue, so pressing Delete in a grid cell clears its value.
                    ' Clipboard use and multiple selection are turned off as well.
                    ctl1.ShortcutKeyManager.Unregister(Keys.Delete)
                    ctl1.ShortcutKeyManager.Register(EditingActions.InputNullValue, Keys.Delete)
                    ' Attached to KeyDown, where the grid processes Enter, so Handled takes effect.
                    AddHandler ctl.KeyDown, AddressOf GcMultiRow1_KeyDown
                End If

                ' The button colours are applied only while mIsChangeButtonStyle is True. A
                ' derived form must set it to False before Load runs to keep its own button
                ' colours.
                If TypeOf ctl Is Button And mIsChangeButtonStyle Then
                    ctl.ForeColor = Color.Black
                    ctl.BackColor = Color.FromArgb(224, 224, 224)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Selecting all text on focus means typing replaces the old value instead of adding to it.
    ''' </summary>
    Private Sub Text_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As TextBox = CType(sender, System.Windows.Forms.TextBox)

        ctrl.SelectionStart = 0
        ctrl.SelectionLength = ctrl.Text.Length

    End Sub
    Private Sub TextDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Txt_Date = CType(sender, Txt_Date)

        ctrl.SelectionStart = 0
        ctrl.SelectionLength = ctrl.Text.Length

    End Sub
#End Region
#Region "テキストボックススペース削除"
    ''' <summary>
    ''' When the current cell is a button cell, Enter is marked handled and a space keystroke is
    ''' sent synchronously to the focused control instead. Other keys, and Enter on other cell
    ''' types, pass through unchanged.
    ''' </summary>
    Private Sub GcMultiRow1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim gcm As GcMultiRow = Nothing
        Try
            gcm = TryCast(sender, GcMultiRow)
            If gcm IsNot Nothing Then
                If TypeOf gcm.CurrentCell Is ButtonCell Then
                    If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
                        e.Handled = True
                        SendKeys.SendWait(" ")
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            CsShowExceptionMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Leading and trailing spaces are removed once validation has completed, so the trimmed text
    ''' is what the form later reads.
    ''' </summary>
    Private Sub TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As TextBox = TryCast(sender, TextBox)
        If txt IsNot Nothing Then
            txt.Text = txt.Text.Trim()
        End If

    End Sub
#End Region
#Region "画面メッセージ"
    ''' <summary>
    ''' メッセージ共通処理
    ''' </summary>
    ''' <param name="piStatus">ステータス</param>
    ''' <param name="psMsg">メッセージ</param>
    ''' <param name="psMsgTarget">フォーカス設定</param>
    ''' <returns>戻り値</returns>
    ''' <remarks></remarks>
    Protected Function CsShowMessage(ByVal piStatus As Integer, _
                                   ByVal psMsg As String, _
                                   ByVal psMsgTarget As String) As System.Windows.Forms.DialogResult
        ' The status codes map as follows. -1 returns OK without showing a box. 2 shows an OK box
        ' and 3 shows an OK/Cancel box, each returning the button pressed. 1 shows an OK box and
        ' returns No. 0 does the same and also moves focus to psMsgTarget. Any other value shows
        ' nothing and returns DialogResult.None, the default.
        Dim oBtn As DialogResult

        If piStatus = -1 Then
            oBtn = DialogResult.OK
        Else
            Select Case piStatus

                Case 2
                    oBtn = MessageBox.Show(psMsg, "", MessageBoxButtons.OK)

                Case 3
                    oBtn = MessageBox.Show(psMsg, "", MessageBoxButtons.OKCancel)
                Case 1
                    MessageBox.Show(psMsg, "", MessageBoxButtons.OK)
                    oBtn = DialogResult.No
                Case 0

                    MessageBox.Show(psMsg, "", MessageBoxButtons.OK)
                    CsFocusModelMsg(psMsgTarget)
                    oBtn = DialogResult.No
            End Select
        End If
        Return oBtn
    End Function
#End Region
#Region "例外発生時画面メッセージ"
    ''' <summary>
    ''' 例外発生時メッセージ処理
    ''' </summary>
    ''' <param name="ex">例外</param>
    ''' <remarks></remarks>
    Public Sub CsShowExceptionMessage(ByVal ex As Exception)
        ' Four boxes are shown in sequence: a generic notice, the exception message, the stack
        ' trace and the full text. Only after that is the error written to the log.
        MessageBox.Show("障害が発生しました！販売店にお問い合わせ下さい。", "障害発生", MessageBoxButtons.OK, MessageBoxIcon.Error)
        MessageBox.Show(ex.Message, "例外発生", MessageBoxButtons.OK, MessageBoxIcon.Error)
        MessageBox.Show(ex.StackTrace)
        MessageBox.Show(ex.ToString())
        WriteLogData("予期せぬエラーです。", ex)

    End Sub
#End Region

#Region "MVC共通"
    ''' <summary>
    ''' モデル表示
    ''' </summary>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    ''' 
    Protected Function CsShowModelMsg(ByVal poModel As clsBaseModel) As System.Windows.Forms.DialogResult
        ' The model carries its status code, text and focus target, so CsShowMessage's status
        ' mapping decides both the dialog shown and the value returned here.
        Return CsShowMessage(poModel.ModelStatus, poModel.ModelMsg, poModel.ModelMsgTarget)
    End Function
#End Region

    Protected Function CsShowErrMessage(ByVal psMsg As String, ByVal psMsgTarget As String) As System.Windows.Forms.DialogResult
        ' This uses status 0, so it always returns No, and focus moves to psMsgTarget when that is
        ' not empty.
        Return CsShowMessage(0, psMsg, psMsgTarget)
    End Function

    Protected Function CsShowWarningMessage(ByVal psMsg As String, ByVal psMsgTarget As String) As System.Windows.Forms.DialogResult
        ' This uses status 1, which returns No and does not change focus.
        Return CsShowMessage(1, psMsg, psMsgTarget)
    End Function

    Protected Function CsShowQuestionMessage(ByVal psMsg As String, ByVal psMsgTarget As String) As System.Windows.Forms.DialogResult
        ' This uses status 3, so the caller gets OK or Cancel depending on the user's choice.
        Return CsShowMessage(3, psMsg, psMsgTarget)
    End Function

    Protected Function CsShowInfomationMessage(ByVal psMsg As String, ByVal psMsgTarget As String) As System.Windows.Forms.DialogResult
        ' This uses status 2, which returns the OK result from the box.
        Return CsShowMessage(2, psMsg, psMsgTarget)
    End Function

    ''' <summary>
    ''' The calling form is hidden while the child runs modally, and shown again once the child
    ''' closes. Dispose is called explicitly because a form shown with ShowDialog is not disposed
    ''' when it closes.
    ''' </summary>
    Protected Sub CsOpenWindow(ByVal poForm As System.Windows.Forms.Form)
        Me.Hide()
        Me.Refresh()
        poForm.ShowDialog()
        Me.Show()
        poForm.Dispose()
    End Sub

    Public Sub SetCloseBtVisible(ByVal pVisible As Boolean)
        Me.Btn_Close.Visible = pVisible
    End Sub

    ''' <summary>
    ''' BtnNm is cleared so the next log entry does not carry the name of a button pressed under the
    ''' old title.
    ''' </summary>
    Protected Overridable Sub setTitle(ByVal psTitle As String)
        Me.Text = psTitle
        mtitle = psTitle

        oLogWriter.ScreenNm = mtitle
        oLogWriter.BtnNm = String.Empty
    End Sub


#Region "フォーカス设定"
    ''' <summary>
    ''' フォーカス設定
    ''' </summary>
    ''' <param name="pstrCtrl">対象コントロール名</param>
    ''' <remarks></remarks>
    Protected Sub CsFocusModelMsg(ByVal pstrCtrl As String)

        ' An empty or null name does nothing. A name that matches no control shows a notice
        ' instead of failing.
        Dim oCtrl As Control = Nothing

        If Not String.IsNullOrEmpty(pstrCtrl) Then
            oCtrl = Me.GetControlByName(Me, pstrCtrl)

            If oCtrl IsNot Nothing Then
                oCtrl.Focus()
            Else
                MessageBox.Show("フォーカス設定中、指定コントローラに該当するオブジェクトががありませんでした。" + vbNewLine + _
                                "メッセージ「" + pstrCtrl + "」")
            End If
        End If
    End Sub

    ''' <summary>
    ''' コントロール名称からコントロールキャスト
    ''' </summary>
    ''' <param name="poControl">コントロールオブジェクト</param>
    ''' <param name="pstrTargetName">対象コントロール名</param>
    ''' <returns>コントロール名称を返す。</returns>
    ''' <remarks></remarks>
    Private Function GetControlByName(ByVal poControl As System.Windows.Forms.Control, ByVal pstrTargetName As String) As System.Windows.Forms.Control

        ' The search is depth-first, and a container's descendants are searched before the
        ' container's own name is compared. For example, if a panel named "x" holds a text box
        ' also named "x", the text box is returned. Nothing is returned when no control matches.
        Dim oCtrl As Control = Nothing

        For Each ochildControl As Control In poControl.Controls
            '子コントロールを連続取得
            If ochildControl.Controls.Count <> 0 Then

                oCtrl = GetControlByName(ochildControl, pstrTargetName)

                '対象オブジェクトを取得する場合
                If oCtrl IsNot Nothing Then
                    '戻り値を設定
                    GetControlByName = oCtrl
                    Return GetControlByName
                End If
            End If
            '対象コントロール名と一致した場合
            If ochildControl.Name = pstrTargetName Then
                GetControlByName = ochildControl
                Return GetControlByName
            End If
        Next

        'デフォルトの戻り値
        GetControlByName = Nothing
    End Function
    Private Sub GetUserCntrl(ByVal poControl As System.Windows.Forms.Control, ByRef poList As List(Of ILoadInitble))
        Dim ShowFrm As ILoadInitble = Nothing
        Dim oCtrl As System.Windows.Forms.Control = Nothing

        ' Containers are recursed into before they are tested themselves. For a panel that
        ' implements ILoadInitble and holds a user control that also does, the list becomes user
        ' control, then panel.
        For Each ochildControl As System.Windows.Forms.Control In poControl.Controls
            '子コントロールを連続取得
            If ochildControl.Controls.Count <> 0 Then

                GetUserCntrl(ochildControl, poList)

                '対象オブジェクトを取得する場合
                If oCtrl IsNot Nothing Then
                    Exit For
                End If
            End If

            ShowFrm = TryCast(ochildControl, UserControll.ILoadInitble)

            If ShowFrm IsNot Nothing Then
                poList.Add(ShowFrm)
            End If
        Next

    End Sub
#End Region
#Region "エラーログ登録用"

    Protected Sub WriteLogData(ByVal prmMessage As String, ByVal ex As Exception)

        Try

            ' IsErr, LogMsg and Exception are set on the shared logger before ExecOnlineLog. The
            ' log kind is "SQL処理" whenever the logger still holds a non-empty SQL string, and
            ' otherwise screen operation.
            oLogWriter.IsErr = True
            '関連テーブル値を更新する
            oLogWriter.LogMsg = prmMessage
            oLogWriter.Exception = ex

            If Not String.IsNullOrEmpty(oLogWriter.SQL) Then
                oLogWriter.LogKind = "SQL処理"
            Else
                oLogWriter.LogKind = "画面操作中"
            End If

            ''オンラインログ出力
            oLogWriter.ExecOnlineLog()

        Catch ex1 As Exception
            '例外が発生した際の処理
            'ログに情報を書き込む展開にて、さらに例外が発生した場合でも、プログラムの動作が停止することがないよう対策

        End Try

    End Sub

#End Region

#Region "閉じるを押下できないようにする"
    ''' <summary>
    ''' メニューボタンを使用不能にする
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub WndProc(ByRef msg As System.Windows.Forms.Message)
        ' Alt+F4を押されても無効化する
        Dim myResult As Boolean = True
        ' 274 is WM_SYSCOMMAND and &HF060 is SC_CLOSE, so the system-menu Close and Alt+F4 are
        ' dropped before the base handler sees them. WM_CLOSE and WM_ENDSESSION fall through with
        ' myResult True, so Me.Close, which sends WM_CLOSE directly, and session shutdown still
        ' close the form.
        Select Case msg.Msg
            Case &H10 'WM_CLOSE
            Case &H16 'WM_ENDSESSION
            Case Else
                If msg.Msg = 274 Then
                    If msg.WParam.ToInt32() = &HF060 Then
                        myResult = False
                    End If
                End If
        End Select
        If myResult Then
            MyBase.WndProc(msg)
        End If
    End Sub

    ''' <summary>
    ''' メニューの閉じるボタンを使用不能にする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub DisableCloseBt()

        ' &H1400 combines MF_BYPOSITION and MF_REMOVE. The last item is removed first, so position
        ' tMenu-2 still points at the item before it. For example, with 7 items, positions 6 and
        ' then 5 are removed. With 0 or 1 items, nothing is removed.
        Dim hMenu As IntPtr = GetSystemMenu(Me.Handle, False)
        Dim tMenu As Integer = GetMenuItemCount(hMenu)
        If tMenu > 1 Then
            RemoveMenu(hMenu, CUInt(tMenu - 1), &H1400UI)
            RemoveMenu(hMenu, CUInt(tMenu - 2), &H1400UI)
            DrawMenuBar(Me.Handle)
        End If
    End Sub

#End Region
#Region "リソース取得"
    ''' <summary>
    ''' リソースデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub getResourceData()
        Dim rm As System.Resources.ResourceManager = Nothing

        ' In the designer, the application-kind lookup is skipped and kind "1" is assumed. Kinds
        ' "1", "2" and "3" each select their own resource set.
        Dim appKind As String = "1"
        If Not DesignMode Then
            appKind = Getアプリケーション種別()
        End If
        If appKind = "2" Then
            rm = My.Resources.IteranResource.ResourceManager
        ElseIf appKind = "1" Then
            rm = My.Resources.BMSOLResource.ResourceManager
        ElseIf appKind = "3" Then
            rm = My.Resources.BMSOL_LiteResource.ResourceManager
        End If

        ' An unrecognised kind leaves no resource manager, so the title is blank and the logo and
        ' icon are Nothing instead of an error being raised.
        If rm Is Nothing Then
            moLogo = Nothing
            mTitleStrHeader = String.Empty
            moFrmIcon = Nothing
        Else
            moLogo = DirectCast(rm.GetObject("logo"), Image)
            mTitleStrHeader = rm.GetString("MainTitle")
            moFrmIcon = DirectCast(rm.GetObject("FrmIcon"), Icon)
        End If

    End Sub
#End Region
#Region "ボタンクリックログ登録"

    ''' <summary>
    ''' ボタン押下ログ登録
    ''' </summary>
    ''' <param name="pBtn">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub WriteBtnPushLog(ByVal pBtn As Object, Optional ByVal pIsName As Boolean = False)
        Dim oBtn As Button = Nothing

        Try
            ' A sender that is not a Button is ignored, and any logging exception is swallowed so
            ' that a failed log never blocks the button's action.
            oBtn = TryCast(pBtn, Button)
            If oBtn IsNot Nothing Then

                oLogWriter.LogKind = "画面操作中"


                If pIsName Then
                    oLogWriter.BtnNm = String.Format("Name=>{0} Text=>{1}", oBtn.Name.Trim, oBtn.Text.Trim)
                Else
                    ' Without pIsName, the trimmed Text is logged, with the Name used when the
                    ' text is blank. For example, Text " 保存 " logs "保存", and an empty Text logs
                    ' the control's Name untrimmed.
                    oLogWriter.BtnNm = IIf(oBtn.Text.Trim = "", oBtn.Name, oBtn.Text.Trim).ToString
                End If

                oLogWriter.ScreenNm = mtitle
                oLogWriter.ExecOnlineLog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ボタン押下ログ登録
    ''' </summary>
    ''' <param name="pBtnNmOrTxt">イベント発生元オブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub WriteBtnPushLog(ByVal pBtnNmOrTxt As String, ByVal piRowIndex As Integer)
        Try
            ' A null name logs nothing. For example, ("削除", 3) logs "グリッド内ボタン-削除(3)".
            If pBtnNmOrTxt IsNot Nothing Then

                oLogWriter.LogKind = "画面操作中"
                '手動拡張を行う場合、名前が不自然になるため、テキスト部で対応する
                oLogWriter.BtnNm = String.Format("グリッド内ボタン-{0}({1})", pBtnNmOrTxt, piRowIndex.ToString)

                oLogWriter.ScreenNm = mtitle
                oLogWriter.ExecOnlineLog()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "イランGMSと支援ツールのバージョン情報取得"

    Protected Sub GetVersionData()
        'イランGMSの情報が取得できていない場合
        If Not DesignMode AndAlso String.IsNullOrEmpty(msIteranDPTVersion) Then

            If Getアプリケーション種別() = "2" Then
                'バージョンの読み込み
                msIteranGMSVersion = GetIteranGMSVer()
            End If

            ' GetExecutingAssembly returns the assembly that contains this base class, so the file
            ' version comes from that library's file, not from the main executable.
            Dim ver As FileVersionInfo = FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly().Location)

            msIteranDPTVersion = ver.FileVersion

        End If
    End Sub

    ''' <summary>イラン顧の情報取得</summary>
    ''' <returns>イラン顧情報</returns>
    ''' <remarks></remarks>
    Private Function GetIteranGMSVer() As String
        ' The key is opened read-only. If it is missing, the method returns an empty string and
        ' leaves the shared install path unchanged.
        Dim softwareRKey As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\FIP\ITERAN", False)
        Dim InstallDir As String = String.Empty
        Dim XMLPath As String = String.Empty
        Dim GMSVer As String = String.Empty
        Dim xmlDoc As XmlDocument = Nothing

        If softwareRKey IsNot Nothing Then
            InstallDir = CStr(softwareRKey.GetValue("INSTALL_DIR"))
            msIteranGMSInstallPath = InstallDir

            ' INSTALL_DIR is joined to the file name without a separator being added, so it must
            ' end with a backslash. For example, "C:\App\" gives "C:\App\conf\IT2System.xml". An
            ' absent value becomes an empty string, which makes the path relative to the current
            ' directory.
            XMLPath = String.Format("{0}conf\IT2System.xml", InstallDir)
            If File.Exists(XMLPath) Then
                xmlDoc = New XmlDocument
                ' Clearing the resolver stops Load from fetching external DTDs or entities
                ' referenced by the file.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(XMLPath)
                ' Only the first VERSION node is read. When the file or the node is missing, the
                ' empty string is returned.
                If xmlDoc.SelectNodes("/IT2System/BASIC_INFO/VERSION").Count > 0 Then
                    GMSVer = xmlDoc.SelectNodes("/IT2System/BASIC_INFO/VERSION")(0).InnerText
                End If
            End If
            softwareRKey.Close()
        End If
        Return GMSVer
    End Function
#End Region

End Class

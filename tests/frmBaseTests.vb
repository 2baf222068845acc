Imports System.IO
Imports OBDATEC.FW.frmBase
Imports OBDATEC.UserControll
Imports Xunit

''' <summary>
''' Each test builds its own TestFolder, so the database, log file and application kind start fresh
''' for every test, and the kind passed in decides which title and version prefix the form shows.
''' </summary>
Public Class frmBaseTests

    ''' <summary>
    ''' This subclass's close check always answers No, so clicking Btn_Close must leave the form
    ''' open and undisposed.
    ''' </summary>
    Private Class KeepOpenForm
        Inherits frmBase
        Protected Overrides Function CsCheckCloseBtn() As DialogResult
            Return DialogResult.No
        End Function
    End Class

    ''' <summary>
    ''' Counts calls to Init so a test can check how often the form's load ran it, even when the
    ''' control sits inside a panel.
    ''' </summary>
    Private Class InitCounter
        Inherits Control
        Implements ILoadInitble
        Public Count As Integer
        Public Sub Init() Implements ILoadInitble.Init
            Count += 1
        End Sub
    End Class

    <Fact>
    Public Sub BaseScreen_ShowsEditionClockVersionLogo_AndCloseButtonClosesAndLogs()
        Using db As New TestFolder("1")
            ' The company row is needed here; without it the form shows rC1008 and closes, as
            ' WithoutACompany_ShowsRC1008AndCloses checks.
            db.AddCompany()
            Dim f As New frmBase()
            Assert.Empty(AnswerMessageBoxes(Sub() f.Show()))

            Dim clock As New HashSet(Of String)
            ' Samples Lbl_Time about every 50 ms for 2.5 seconds, and both a colon form and a
            ' space form must turn up, so the separator is expected to blink within that window.
            Dim until As Date = Now.AddSeconds(2.5)
            Do While Now < until
                Pump(50)
                clock.Add(Ctl(f, "Lbl_Time").Text)
            Loop
            Assert.Contains(clock, Function(s) s Like "####/##/## ##:##")
            Assert.Contains(clock, Function(s) s Like "####/##/## ## ##")

            ' The fixed 1024×730 size is checked again after a resize attempt in
            ' Load_InitsTheLoadInitbleControls_AndResizeKeepsTheSize.
            Assert.Equal(New Size(1024, 730), f.Size)
            Assert.Equal("流通BMS 百貨店EDI", f.Text)
            Assert.Equal(f.Text, Ctl(f, "lbl_MainTitle").Text)
            Assert.Equal("", Ctl(f, "Lbl_Version1").Text)
            Assert.StartsWith("BMSOL Ver ", Ctl(f, "Lbl_Version2").Text)
            Assert.NotNull(DirectCast(Ctl(f, "Pbx_Logo"), PictureBox).Image)

            DirectCast(Ctl(f, "Btn_Close"), Button).PerformClick()
            Assert.True(f.IsDisposed)
            ' Log lines are tab-separated, and the first field is skipped, so fields 1 to 4 must
            ' be the level, "Default Form", the button name and the state text.
            Dim line As String() = db.LogLines().Last().Split(ControlChars.Tab)
            Assert.Equal({"INFO", "Default Form", "Btn_Close", "画面操作中"}, line.Skip(1).Take(4))
        End Using
    End Sub

    <Theory>
    <InlineData("2", "流通BMS 小売EDI", "iTERAN DPS Ver")>
    <InlineData("3", "流通BMS 百貨店EDI ライト版", "BMSOL Lite Ver ")>
    Public Sub TitleAndVersionFollowTheApplicationKind(kind As String, title As String, version As String)
        ' Kinds "2" and "3" change both f.Text and lbl_MainTitle, while Lbl_Version1 stays empty
        ' as it does for kind "1".
        Using db As New TestFolder(kind)
            db.AddCompany()
            Using f As New frmBase()
                f.Show()
                Pump(100)
                Assert.Equal(title, f.Text)
                Assert.Equal(title, Ctl(f, "lbl_MainTitle").Text)
                Assert.Equal("", Ctl(f, "Lbl_Version1").Text)
                Assert.StartsWith(version, Ctl(f, "Lbl_Version2").Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WithoutACompany_ShowsRC1008AndCloses()
        Using db As New TestFolder()
            Dim f As New frmBase()
            Dim boxes As List(Of String) = AnswerMessageBoxes(Sub() f.Show())
            ' Assert.Single also fails if any other box appeared alongside the rC1008 one.
            Assert.StartsWith("rC1008：【企業情報登録】が登録されていません。", Assert.Single(boxes))
            Assert.False(f.Visible AndAlso Not f.IsDisposed)
            ' This passes when no log file exists at all or when it holds no ERROR line.
            Assert.False(File.Exists(OBDATEC.FW.Logger.clsLogWriter.LogFileName) AndAlso db.LogLines().Any(Function(l) l.Contains(vbTab & "ERROR" & vbTab)))
            f.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CloseButton_StaysOpenWhenCsCheckCloseBtnSaysNo()
        Using db As New TestFolder()
            db.AddCompany()
            Using f As New KeepOpenForm()
                f.Show()
                DirectCast(Ctl(f, "Btn_Close"), Button).PerformClick()
                Assert.False(f.IsDisposed)
                Assert.True(f.Visible)
                ' The click is still logged even though the form stays open.
                Assert.Contains("Btn_Close", db.LogLines().Last())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Load_InitsTheLoadInitbleControls_AndResizeKeepsTheSize()
        Using db As New TestFolder()
            db.AddCompany()
            Using f As New frmBase()
                Dim panel As New Panel()
                Dim counter As New InitCounter()
                panel.Controls.Add(counter)
                f.Controls.Add(panel)
                f.Show()
                ' Exactly one Init call on a control nested in a panel shows that the load reaches
                ' controls below the top level.
                Assert.Equal(1, counter.Count)
                f.Size = New Size(800, 600)
                ' Setting 800×600 is undone, so the size stays at 1024×730.
                Assert.Equal(New Size(1024, 730), f.Size)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExceptionMessage_ShowsFourBoxesThenLogsTheError()
        Using db As New TestFolder()
            db.AddCompany()
            Using f As New frmBase()
                f.Show()
                ' The second box holds the exception's message, and the log line keeps the level
                ' in field 1, the state in field 4, a fixed message in field 5 and the exception
                ' type with its message in field 7.
                Dim boxes As List(Of String) = AnswerMessageBoxes(Sub() f.CsShowExceptionMessage(New InvalidOperationException("boom")))
                Assert.Equal(4, boxes.Count)
                Assert.Equal("boom", boxes(1))
                Dim line As String() = db.LogLines().Last().Split(ControlChars.Tab)
                Assert.Equal("ERROR", line(1))
                Assert.Equal("画面操作中", line(4))
                Assert.Equal("予期せぬエラーです。", line(5))
                Assert.Contains("System.InvalidOperationException: boom", line(7))
            End Using
        End Using
    End Sub

End Class

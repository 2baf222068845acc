Imports System.Configuration
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A folder of a test's own, made the current folder, with a BMS.db made from db/BMS.sql: the
''' program's settings find the database and write the log there. The application kind is set
''' for the test and put back to "1" afterwards.
''' </summary>
Public Class TestFolder
    Implements IDisposable

    Public Shared ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))

    Public ReadOnly Folder As String
    Private ReadOnly mOldFolder As String

    Public Sub New(Optional ByVal kind As String = "1")
        Folder = Path.Combine(Path.GetTempPath(), "obdatec-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        mOldFolder = Environment.CurrentDirectory
        Environment.CurrentDirectory = Folder
        Exec(File.ReadAllText(Path.Combine(RepoRoot, "db", "BMS.sql")))
        SetKind(kind)
    End Sub

    ''' <summary>Sets the application kind in the program's settings.</summary>
    Public Shared Sub SetKind(ByVal kind As String)
        Dim settingsType As Type = GetType(OBDATEC.FW.SystemInfo.clsAppConfig).Assembly.GetType("OBDATEC.My.MySettings")
        Dim settings = DirectCast(settingsType.GetProperty("Default").GetValue(Nothing), SettingsBase)
        settings("アプリケーション種別") = kind
    End Sub

    ''' <summary>Runs SQL on BMS.db; values bind to @p0, @p1, … in order.</summary>
    Public Sub Exec(ByVal sql As String, ParamArray values As Object())
        Using cn As New SqliteConnection("Data Source=BMS.db"), cmd As New SqliteCommand(sql, cn)
            cn.Open()
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable()
        Using cn As New SqliteConnection("Data Source=BMS.db"), da As New SqliteDataAdapter(sql, cn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>The one company the program works for.</summary>
    Public Sub AddCompany()
        Exec("INSERT INTO 企業情報マスタ (仕入企業ＧＬＮ, 担当者名) VALUES ('4900000000001', '山田')")
    End Sub

    Public Function LogLines() As String()
        Return File.ReadAllLines(OBDATEC.FW.Logger.clsLogWriter.LogFileName)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SetKind("1")
        Environment.CurrentDirectory = mOldFolder
        SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub
End Class

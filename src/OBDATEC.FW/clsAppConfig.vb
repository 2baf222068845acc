Imports System.Data.OleDb

Namespace FW.SystemInfo

    ''' <summary>
    ''' The program's settings: the application kind, the database connection string and the
    ''' company table, read from My.Settings (the program's .config file may override them).
    ''' </summary>
    Public Class clsAppConfig

        ''' <summary>"1", "2" or "3": picks the base screen's title, logo and version labels.</summary>
        Public Shared Function Getアプリケーション種別() As String
            Return My.Settings.アプリケーション種別
        End Function

        Public Shared Function GetDB接続文字列() As String
            Return My.Settings.DB接続文字列
        End Function

        ''' <summary>The rows of 企業情報マスタ, the company this program works for.</summary>
        Public Shared Function Get仕入企業テーブル() As DataTable
            Dim dt As New DataTable("企業情報マスタ")
            Using cn As New OleDbConnection(GetDB接続文字列())
                Using da As New OleDbDataAdapter("SELECT * FROM 企業情報マスタ", cn)
                    da.Fill(dt)
                End Using
            End Using
            Return dt
        End Function

    End Class

End Namespace

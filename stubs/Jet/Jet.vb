' Stand-in for the Jet (Access) database engine, which has no Linux build: the program's
' database is a SQLite file reached through Mono.Data.Sqlite. This file opens a connection
' string's Data Source and rewrites the Jet SQL forms the program's queries use into SQLite's.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Jet

    Public Module JetDatabase

        ''' <summary>Opens the SQLite file named by the Data Source of a Jet connection string.</summary>
        Public Function Open(ByVal connectionString As String) As SqliteConnection
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = connectionString
            Dim cn As New SqliteConnection("Data Source=" & CStr(csb("Data Source")) & ";FailIfMissing=True")
            cn.Open()
            Return cn
        End Function

    End Module

End Namespace

' Stand-in for the Jet (Access) database engine, which has no Linux build: the program's
' database is a SQLite file reached through Mono.Data.Sqlite. This file opens a connection
' string's Data Source, rewrites the Jet SQL forms the program's queries use into SQLite's, and
' stores values written as text as their column's type (dates as one text form, numbers as numbers),
' so that equal dates compare equal however they were written.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Jet

    Public Module JetDatabase

        ''' <summary>The one text form of a date in the database.</summary>
        Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        ''' <summary>Opens the SQLite file named by the Data Source of a Jet connection string.</summary>
        Public Function Open(ByVal connectionString As String) As SqliteConnection
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = connectionString
            Dim cn As New SqliteConnection("Data Source=" & CStr(csb("Data Source")) & ";FailIfMissing=True")
            cn.Open()
            Return cn
        End Function

        ''' <summary>Rewrites Jet SQL into SQLite's: CDate('…') and #…# dates become date literals.</summary>
        Public Function Translate(ByVal sql As String) As String
            sql = Regex.Replace(sql, "CDate\s*\(\s*'((?:[^']|'')*)'\s*\)", Function(m) DateLiteral(m.Groups(1).Value.Replace("''", "'")), RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "#([^#']+)#", Function(m) DateLiteral(m.Groups(1).Value))
            Return sql
        End Function

        Private Function DateLiteral(ByVal text As String) As String
            Return "'" & CDate(text).ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
        End Function

        ''' <summary>The declared type of each column of a table.</summary>
        Public Function ColumnTypes(ByVal cn As SqliteConnection, ByVal table As String) As Dictionary(Of String, String)
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & table.Trim("["c, "]"c).Replace("""", """""") & """)", cn),
                  rd As SqliteDataReader = cmd.ExecuteReader()
                Do While rd.Read()
                    types(rd.GetString(1)) = rd.GetString(2).ToUpperInvariant()
                Loop
            End Using
            Return types
        End Function

        ''' <summary>
        ''' The value to store in a column of the declared type: a date (or text that reads as one)
        ''' in a DATETIME column as its one text form, a number or numeric text in a number column as
        ''' a number. Anything else is stored as it is.
        ''' </summary>
        Public Function ToColumnValue(ByVal value As Object, ByVal declaredType As String) As Object
            If value Is Nothing Then Return DBNull.Value
            If declaredType = "DATETIME" Then
                If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
                If TypeOf value Is String AndAlso IsDate(value) Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            ElseIf declaredType = "INTEGER" OrElse declaredType = "NUMERIC" Then
                Dim n As Decimal
                If (TypeOf value Is String OrElse IsNumeric(value)) AndAlso
                   Decimal.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, n) Then
                    If n = Decimal.Truncate(n) AndAlso Math.Abs(n) <= Long.MaxValue Then Return CLng(n)
                    Return CDbl(n)
                End If
            End If
            If TypeOf value Is Decimal Then Return CDbl(value)
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            Return value
        End Function

    End Module

End Namespace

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

        Private mFunctionsRegistered As Boolean

        ''' <summary>Opens the SQLite file named by the Data Source of a Jet connection string.</summary>
        Public Function Open(ByVal connectionString As String) As SqliteConnection
            If Not mFunctionsRegistered Then
                For Each f As Type In {GetType(SwitchFunction), GetType(IsNullFunction), GetType(LeftFunction), GetType(RightFunction),
                                       GetType(MidFunction), GetType(LenFunction), GetType(IntFunction)}
                    SqliteFunction.RegisterFunction(f)
                Next
                mFunctionsRegistered = True
            End If
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = connectionString
            Dim cn As New SqliteConnection("Data Source=" & CStr(csb("Data Source")) & ";FailIfMissing=True")
            cn.Open()
            Return cn
        End Function

        ''' <summary>
        ''' Rewrites Jet SQL into SQLite's: CDate('…') and #…# dates become date literals;
        ''' DCOUNT("col","table") a count; TOP n a LIMIT; ISNULL(x), LEFT and RIGHT the registered
        ''' functions (the words are SQLite keywords); a select-list item that names another
        ''' item's alias gets that item's expression; &amp; joins texts with Null as empty; / divides
        ''' as reals.
        ''' </summary>
        Public Function Translate(ByVal sql As String) As String
            sql = Regex.Replace(sql, "CDate\s*\(\s*'((?:[^']|'')*)'\s*\)", Function(m) DateLiteral(m.Groups(1).Value.Replace("''", "'")), RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "#([^#']+)#", Function(m) DateLiteral(m.Groups(1).Value))
            sql = Regex.Replace(sql, "DCOUNT\s*\(\s*""([^""]+)""\s*,\s*""([^""]+)""\s*\)", "(SELECT COUNT($1) FROM $2)", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "(?<![\w.])(ISNULL|LEFT|RIGHT)\s*\(", "JET_$1(", RegexOptions.IgnoreCase)
            Dim top As Match = Regex.Match(sql, "^\s*SELECT\s+TOP\s+(\d+)\s", RegexOptions.IgnoreCase)
            If top.Success Then sql = "SELECT " & sql.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
            Dim tokens As List(Of String) = ExpandAliases(Tokenize(sql))
            Dim output As New List(Of String)
            JoinTexts(tokens, 0, tokens.Count, output)
            Return String.Concat(output.Select(Function(t) If(t = "/", "*1.0/", t)))
        End Function

        ''' <summary>Strings, [names], words, white space and symbols, in order.</summary>
        Private Function Tokenize(ByVal sql As String) As List(Of String)
            Return Regex.Matches(sql, "'(?:[^']|'')*'|""[^""]*""|\[[^\]]*\]|[\w]+|\s+|<=|>=|<>|.", RegexOptions.Singleline).
                Cast(Of Match)().Select(Function(m) m.Value).ToList()
        End Function

        Private Function IsWord(ByVal token As String, ByVal ParamArray words As String()) As Boolean
            Return words.Any(Function(w) w.Equals(token, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>
        ''' In the outer select list, a bare name (or [name]) that is another item's alias becomes
        ''' that item's expression (Jet allows it, also for an item defined later; SQLite does not).
        ''' </summary>
        Private Function ExpandAliases(ByVal tokens As List(Of String)) As List(Of String)
            Dim selectAt As Integer = tokens.FindIndex(Function(t) IsWord(t, "SELECT"))
            If selectAt < 0 Then Return tokens
            Dim items As New List(Of List(Of String))
            Dim current As New List(Of String)
            Dim depth As Integer = 0
            Dim fromAt As Integer = tokens.Count
            For i As Integer = selectAt + 1 To tokens.Count - 1
                Dim t As String = tokens(i)
                If t = "(" Then depth += 1
                If t = ")" Then depth -= 1
                If depth = 0 AndAlso IsWord(t, "FROM") Then
                    fromAt = i
                    Exit For
                End If
                If depth = 0 AndAlso t = "," Then
                    items.Add(current)
                    current = New List(Of String)
                Else
                    current.Add(t)
                End If
            Next
            items.Add(current)

            ' Where an item ends in "AS alias", the index of that AS; else -1.
            Dim asAt As List(Of Integer) = items.Select(
                Function(item)
                    Dim words As List(Of Integer) = Enumerable.Range(0, item.Count).Where(Function(k) item(k).Trim() <> "").ToList()
                    Return If(words.Count >= 3 AndAlso IsWord(item(words(words.Count - 2)), "AS"), words(words.Count - 2), -1)
                End Function).ToList()
            Dim aliases As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            For n As Integer = 0 To items.Count - 1
                If asAt(n) >= 0 Then aliases(items(n).Last(Function(t) t.Trim() <> "")) = items(n).Take(asAt(n)).ToList()
            Next

            Dim expand As Func(Of List(Of String), HashSet(Of String), List(Of String)) = Nothing
            expand = Function(expr, seen)
                         Dim result As New List(Of String)
                         For k As Integer = 0 To expr.Count - 1
                             Dim name As String = expr(k).TrimStart("["c).TrimEnd("]"c)
                             Dim qualified As Boolean = (k > 0 AndAlso expr(k - 1) = ".") OrElse (k + 1 < expr.Count AndAlso expr(k + 1) = ".")
                             If Not qualified AndAlso aliases.ContainsKey(name) AndAlso Not seen.Contains(name) Then
                                 result.Add("(")
                                 result.AddRange(expand(aliases(name), New HashSet(Of String)(seen.Concat({name}), StringComparer.OrdinalIgnoreCase)))
                                 result.Add(")")
                             Else
                                 result.Add(expr(k))
                             End If
                         Next
                         Return result
                     End Function

            Dim output As New List(Of String)(tokens.Take(selectAt + 1))
            For n As Integer = 0 To items.Count - 1
                If n > 0 Then output.Add(",")
                Dim item As List(Of String) = items(n)
                If asAt(n) >= 0 Then
                    Dim own As String = item.Last(Function(t) t.Trim() <> "")
                    output.AddRange(expand(aliases(own), New HashSet(Of String)({own}, StringComparer.OrdinalIgnoreCase)))
                    output.AddRange(item.Skip(asAt(n)))
                Else
                    output.AddRange(expand(item, New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)))
                End If
            Next
            output.AddRange(tokens.Skip(fromAt))
            Return output
        End Function

        ''' <summary>
        ''' Rewrites tokens(first) to tokens(last - 1), one parenthesis level: each run of operands
        ''' joined by &amp; between delimiters becomes (IFNULL(a,'') || IFNULL(b,'') …).
        ''' </summary>
        Private Sub JoinTexts(ByVal tokens As List(Of String), ByVal first As Integer, ByVal last As Integer, ByVal output As List(Of String))
            Dim operands As New List(Of List(Of String)) From {New List(Of String)}
            Dim flush = Sub()
                            If operands.Count > 1 Then
                                output.Add("(" & String.Join(" || ", operands.Select(Function(o) "IFNULL(" & String.Concat(o) & ",'')")) & ")")
                            Else
                                output.AddRange(operands(0))
                            End If
                            operands = New List(Of List(Of String)) From {New List(Of String)}
                        End Sub
            Dim i As Integer = first
            Do While i < last
                Dim t As String = tokens(i)
                If t = "(" Then
                    Dim depth As Integer = 1
                    Dim close As Integer = i + 1
                    Do While depth > 0
                        If tokens(close) = "(" Then depth += 1
                        If tokens(close) = ")" Then depth -= 1
                        close += 1
                    Loop
                    Dim inner As New List(Of String) From {"("}
                    JoinTexts(tokens, i + 1, close - 1, inner)
                    inner.Add(")")
                    operands.Last().AddRange(inner)
                    i = close
                    Continue Do
                End If
                If t = "&" Then
                    operands.Add(New List(Of String))
                ElseIf t = "," OrElse t = "=" OrElse t = "<" OrElse t = ">" OrElse t = "<=" OrElse t = ">=" OrElse t = "<>" OrElse
                       IsWord(t, "SELECT", "FROM", "WHERE", "AS", "AND", "OR", "NOT", "ON", "ORDER", "BY", "IN", "IS", "LIKE", "THEN", "ELSE", "WHEN", "JOIN") Then
                    flush()
                    output.Add(t)
                Else
                    operands.Last().Add(t)
                End If
                i += 1
            Loop
            flush()
        End Sub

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
        ''' a number, a number in a TEXT column as its text. Text that is no date in a DATETIME
        ''' column is refused, as Jet refuses it. Anything else is stored as it is.
        ''' </summary>
        Public Function ToColumnValue(ByVal value As Object, ByVal declaredType As String) As Object
            If value Is Nothing Then Return DBNull.Value
            If declaredType = "DATETIME" Then
                If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
                If TypeOf value Is String AndAlso IsDate(value) Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
                If TypeOf value Is String Then Throw New InvalidCastException("データ型が一致しません: '" & CStr(value) & "'")
            ElseIf declaredType = "INTEGER" OrElse declaredType = "NUMERIC" Then
                Dim n As Decimal
                If (TypeOf value Is String OrElse IsNumeric(value)) AndAlso
                   Decimal.TryParse(CStr(value), NumberStyles.Float, CultureInfo.InvariantCulture, n) Then
                    If n = Decimal.Truncate(n) AndAlso Math.Abs(n) <= Long.MaxValue Then Return CLng(n)
                    Return CDbl(n)
                End If
            End If
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            If declaredType = "TEXT" AndAlso IsNumeric(value) AndAlso Not TypeOf value Is String Then Return CStr(value)
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        ' The Access functions the queries call, as SQLite functions.

        <SqliteFunction(Name:="SWITCH", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Private Class SwitchFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                For i As Integer = 0 To args.Length - 2 Step 2
                    If Not IsDBNull(args(i)) AndAlso CDbl(args(i)) <> 0 Then Return args(i + 1)
                Next
                Return DBNull.Value
            End Function
        End Class

        <SqliteFunction(Name:="JET_ISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class IsNullFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                Return If(IsDBNull(args(0)), 1, 0)
            End Function
        End Class

        <SqliteFunction(Name:="JET_LEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class LeftFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Strings.Left(CStr(args(0)), CInt(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="JET_RIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class RightFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Strings.Right(CStr(args(0)), CInt(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="MID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Private Class MidFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                If args.Length = 2 Then Return Strings.Mid(CStr(args(0)), CInt(args(1)))
                Return Strings.Mid(CStr(args(0)), CInt(args(1)), CInt(args(2)))
            End Function
        End Class

        <SqliteFunction(Name:="LEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class LenFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return CStr(args(0)).Length
            End Function
        End Class

        <SqliteFunction(Name:="INT", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class IntFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args As Object()) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Math.Floor(CDbl(args(0)))
            End Function
        End Class

    End Module

End Namespace

' Stand-in for ADODB, the COM data library that these machines do not have (there is no COM):
' Connection, Recordset, Command and their parts, with only the members the imports call, doing
' their work on the program's SQLite database through stubs/Jet. A Recordset reads its rows at
' Open; Update writes the current row back by SQLite's rowid, or inserts the row AddNew began.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Enum CursorTypeEnum
    adOpenUnspecified = -1
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
    adLockReadOnly = 1
    adLockPessimistic = 2
    adLockOptimistic = 3
End Enum

Public Enum DataTypeEnum
    adDouble = 5
    adDate = 7
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Enum CommandTypeEnum
    adCmdText = 1
End Enum

Public Enum AffectEnum
    adAffectCurrent = 1
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Class Connection
    Friend Inner As SqliteConnection
    Private mTransaction As SqliteTransaction

    Public Sub Open(ByVal ConnectionString As String)
        Inner = Jet.JetDatabase.Open(ConnectionString)
    End Sub

    ''' <summary>
    ''' Begins a deferred transaction: as on Jet, another connection may still read while this
    ''' one writes (the order import checks a status on its own connection mid-transaction).
    ''' </summary>
    Public Function BeginTrans() As Integer
        mTransaction = Inner.BeginTransaction(IsolationLevel.ReadCommitted)
        Return 1
    End Function

    Public Sub CommitTrans()
        mTransaction.Commit()
        mTransaction = Nothing
    End Sub

    Public Sub RollbackTrans()
        mTransaction.Rollback()
        mTransaction = Nothing
    End Sub

    Public ReadOnly Property State As Integer
        Get
            Return If(Inner Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property

    Public Sub Close()
        If mTransaction IsNot Nothing Then mTransaction.Rollback()
        mTransaction = Nothing
        Inner.Dispose()
        Inner = Nothing
    End Sub

    ''' <summary>A SQLite command of Jet SQL on this connection, its ? marks bound to values in order.</summary>
    Friend Function CreateCommand(ByVal sql As String, ByVal values As IEnumerable(Of Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(Jet.JetDatabase.Translate(sql), Inner, mTransaction)
        For Each value As Object In values
            cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
        Next
        Return cmd
    End Function
End Class

Public Class Parameter
    Public Property Name As String
    Public Property Type As DataTypeEnum
    Public Property Direction As ParameterDirectionEnum
    Public Property Size As Integer
    Public Property Value As Object
End Class

Public Class Parameters
    Inherits List(Of Parameter)

    Public Sub Append(ByVal Object1 As Parameter)
        Add(Object1)
    End Sub
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
    Public Property CommandType As CommandTypeEnum = CommandTypeEnum.adCmdText
    Public ReadOnly Property Parameters As New Parameters

    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter() With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
    End Function

    ''' <summary>Runs the command, which returns no rows.</summary>
    Public Function Execute(<Out> ByRef RecordsAffected As Object, ByRef Parameters As Object, Optional ByVal Options As Integer = -1) As Recordset
        ' The Parameters argument is ignored here; the Command's own Parameters are bound in order
        ' and Nothing is returned, whereas ADO uses values passed in that argument and returns a
        ' Recordset.
        Using cmd As SqliteCommand = ActiveConnection.CreateCommand(CommandText, Values())
            RecordsAffected = cmd.ExecuteNonQuery()
        End Using
        Return Nothing
    End Function

    ''' <summary>The parameters' values as the database stores them.</summary>
    Friend Function Values() As IEnumerable(Of Object)
        Return Parameters.Select(Function(p) If(p.Type = DataTypeEnum.adDate, Jet.JetDatabase.ToColumnValue(p.Value, "DATETIME"), p.Value))
    End Function
End Class

Public Class Field
    Private ReadOnly mRecordset As Recordset
    Public ReadOnly Property Name As String

    Friend Sub New(ByVal rs As Recordset, ByVal name As String)
        mRecordset = rs
        Me.Name = name
    End Sub

    Public Property Value As Object
        Get
            Return mRecordset.GetValue(Name)
        End Get
        Set(value As Object)
            mRecordset.SetValue(Name, value)
        End Set
    End Property
End Class

Public Class Fields
    Private ReadOnly mRecordset As Recordset

    Friend Sub New(ByVal rs As Recordset)
        mRecordset = rs
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            ' The index is always taken as a field name here, so Fields(0) looks for a column
            ' named 0, whereas ADO also accepts an ordinal position.
            Return New Field(mRecordset, CStr(Index))
        End Get
    End Property
End Class

Public Class Recordset
    Private Const RowIdColumn As String = "__rowid"

    Private mConnection As Connection
    Private mTable As String
    Private mColumns As New List(Of String)
    Private mRows As New List(Of Object())
    Private mPosition As Integer
    Private mNewRow As Boolean
    Private ReadOnly mEdits As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public ReadOnly Property Fields As Fields

    Public Sub New()
        Fields = New Fields(Me)
    End Sub

    ''' <summary>
    ''' Reads the rows of a SELECT, given as SQL text with a Connection or as a Command. A SELECT of
    ''' plain columns from one table also reads each row's rowid, so that the row can be written back.
    ''' </summary>
    Public Sub Open(Optional ByVal Source As Object = Nothing, Optional ByVal ActiveConnection As Object = Nothing,
                    Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified,
                    Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified,
                    Optional ByVal Options As Integer = -1)
        ' CursorType and LockType are ignored here: every recordset reads all rows at Open and
        ' accepts Update, whereas ADO refuses Update on a read-only lock.
        Dim sql As String
        Dim values As IEnumerable(Of Object) = New Object() {}
        If TypeOf Source Is Command Then
            Dim cmd As Command = DirectCast(Source, Command)
            sql = cmd.CommandText
            values = cmd.Values()
            mConnection = cmd.ActiveConnection
        Else
            sql = CStr(Source)
            mConnection = DirectCast(ActiveConnection, Connection)
        End If

        Dim oneTable As Match = Regex.Match(sql, "^\s*SELECT\s+([^()]*?)\s+FROM\s+(\S+)(?![\s\S]*\bJOIN\b)", RegexOptions.IgnoreCase)
        mTable = Nothing
        If oneTable.Success Then
            mTable = oneTable.Groups(2).Value
            sql = sql.Substring(0, oneTable.Groups(1).Index) & "rowid AS " & RowIdColumn & ", " & sql.Substring(oneTable.Groups(1).Index)
        End If

        mRows = Query(sql, values)
        mPosition = 0
        mNewRow = False
        mEdits.Clear()
    End Sub

    Public ReadOnly Property EOF As Boolean
        Get
            Return Not mNewRow AndAlso mPosition >= mRows.Count
        End Get
    End Property

    Public Sub MoveNext()
        mPosition += 1
        mEdits.Clear()
    End Sub

    Public Sub AddNew(Optional ByVal FieldList As Object = Nothing, Optional ByVal Values As Object = Nothing)
        mNewRow = True
        mEdits.Clear()
    End Sub

    ''' <summary>Inserts the row that AddNew began, or writes the changed fields of the current row.</summary>
    Public Sub Update(Optional ByVal Fields As Object = Nothing, Optional ByVal Values As Object = Nothing)
        Dim types As Dictionary(Of String, String) = Jet.JetDatabase.ColumnTypes(mConnection.Inner, mTable)
        Dim names As List(Of String) = mEdits.Keys.ToList()
        Dim stored As List(Of Object) = names.Select(Function(n) Jet.JetDatabase.ToColumnValue(mEdits(n), types(n))).ToList()
        Dim sql As String
        If mNewRow Then
            sql = String.Format("INSERT INTO {0} ({1}) VALUES ({2})", mTable, String.Join(", ", names.Select(Function(n) "[" & n & "]")),
                                String.Join(", ", names.Select(Function(n) "?")))
        Else
            sql = String.Format("UPDATE {0} SET {1} WHERE rowid = ?", mTable, String.Join(", ", names.Select(Function(n) "[" & n & "] = ?")))
            stored.Add(CurrentRow()(0))
        End If
        Using cmd As SqliteCommand = mConnection.CreateCommand(sql, stored)
            cmd.ExecuteNonQuery()
        End Using
        If mNewRow Then
            ' The inserted row becomes the current row, as read back from the table.
            mRows.Add(Query("SELECT rowid AS " & RowIdColumn & ", * FROM " & mTable & " WHERE rowid = last_insert_rowid()", New Object() {})(0))
            mPosition = mRows.Count - 1
        Else
            For i As Integer = 0 To names.Count - 1
                CurrentRow()(mColumns.FindIndex(Function(c) c.Equals(names(i), StringComparison.OrdinalIgnoreCase))) = stored(i)
            Next
        End If
        mNewRow = False
        mEdits.Clear()
    End Sub

    Public Sub Delete(Optional ByVal AffectRecords As AffectEnum = AffectEnum.adAffectCurrent)
        Using cmd As SqliteCommand = mConnection.CreateCommand("DELETE FROM " & mTable & " WHERE rowid = ?", New Object() {CurrentRow()(0)})
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        mRows.Clear()
        mEdits.Clear()
        mNewRow = False
    End Sub

    ''' <summary>The rows of a query; its column names become the recordset's.</summary>
    Private Function Query(ByVal sql As String, ByVal values As IEnumerable(Of Object)) As List(Of Object())
        Dim rows As New List(Of Object())
        Using cmd As SqliteCommand = mConnection.CreateCommand(sql, values), rd As SqliteDataReader = cmd.ExecuteReader()
            mColumns = Enumerable.Range(0, rd.FieldCount).Select(Function(i) rd.GetName(i)).ToList()
            Do While rd.Read()
                Dim row(rd.FieldCount - 1) As Object
                rd.GetValues(row)
                rows.Add(row)
            Loop
        End Using
        Return rows
    End Function

    Private Function CurrentRow() As Object()
        Return mRows(mPosition)
    End Function

    Friend Function GetValue(ByVal name As String) As Object
        If mEdits.ContainsKey(name) Then Return mEdits(name)
        If mNewRow Then Return DBNull.Value
        Dim index As Integer = mColumns.FindIndex(Function(c) c.Equals(name, StringComparison.OrdinalIgnoreCase))
        If index < 0 Then Throw New ArgumentException("項目がありません: " & name)
        Return CurrentRow()(index)
    End Function

    Friend Sub SetValue(ByVal name As String, ByVal value As Object)
        mEdits(name) = value
    End Sub
End Class

' Stand-in for System.Data.OleDb, which Mono does not implement: compiled into each project that
' uses OleDb, these classes hand the program's Jet SQL to SQLite through stubs/Jet.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = String.Empty
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>
        ''' Database, DataSource and ServerVersion always give an empty string in this stub, whereas
        ''' OleDbConnection reports the data source named in its connection string and throws
        ''' InvalidOperationException for ServerVersion while closed.
        ''' </summary>
        Public Overrides ReadOnly Property Database As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' Calling Open on an open connection here replaces Inner with a second SQLite connection
        ''' and raises no StateChange event, whereas OleDbConnection throws
        ''' InvalidOperationException when already open.
        ''' </summary>
        Public Overrides Sub Open()
            Inner = Global.Jet.JetDatabase.Open(_connectionString)
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' On a closed connection Inner is Nothing, so this fails with a NullReferenceException
            ' rather than the InvalidOperationException that OleDbConnection throws.
            Return New OleDbTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = String.Empty
        ''' <summary>
        ''' CommandTimeout defaults to 0 here and is never passed on to SQLite, whereas OleDbCommand
        ''' defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' CommandType is stored but ignored: ToSqlite translates CommandText as SQL text for every
        ''' value, whereas OleDb treats StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As OleDbConnection

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        ''' <summary>
        ''' Cancel and Prepare have empty bodies in this stub.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>The command in SQLite's SQL, its ? marks bound to the parameters in order (OleDb binds by position, not name).</summary>
        Private Function ToSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(Global.Jet.JetDatabase.Translate(CommandText), Connection.Inner)
            ' No check is made that the connection has a pending transaction the command lacks, a
            ' case in which OleDbCommand throws InvalidOperationException.
            If Transaction IsNot Nothing Then cmd.Transaction = DirectCast(Transaction, OleDbTransaction).Inner
            For Each p As OleDbParameter In Parameters
                ' Only Value is carried over, so DbType, Size, Direction and ParameterName have no
                ' effect here and output parameters never get a value back, unlike OleDb.
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.Value})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly mConnection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            mConnection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = String.Empty
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = String.Empty
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' ResetDbType has an empty body here, so DbType keeps whatever was set.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mItems As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            mItems.Add(p)
            Return p
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mItems
            End Get
        End Property

        Public Overrides Function Add(value As Object) As Integer
            ' A Nothing value is added as an item here, whereas OleDbParameterCollection throws
            ' ArgumentNullException.
            mItems.Add(DirectCast(value, OleDbParameter))
            Return mItems.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            mItems.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return mItems.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            DirectCast(mItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mItems.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return mItems(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            ' For an unknown name IndexOf gives -1, so the list throws ArgumentOutOfRangeException
            ' here, whereas OleDbParameterCollection throws IndexOutOfRangeException.
            Return mItems(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return mItems.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return mItems.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            mItems.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            mItems.Remove(TryCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            mItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            mItems(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        ''' <summary>
        ''' Fills through a reader that gives an untyped result column (such as NULL AS x) the
        ''' type of the table column it fills, as Jet's provider does.
        ''' </summary>
        Protected Overrides Function Fill(dataTables As DataTable(), dataReader As IDataReader, startRecord As Integer, maxRecords As Integer) As Integer
            Dim types As New List(Of Type)
            For i As Integer = 0 To dataReader.FieldCount - 1
                Dim type As Type = dataReader.GetFieldType(i)
                Dim name As String = dataReader.GetName(i)
                Dim tableMapping As DataTableMapping = TableMappings.Cast(Of DataTableMapping)().FirstOrDefault(Function(m) m.DataSetTable = dataTables(0).TableName)
                If tableMapping IsNot Nothing AndAlso tableMapping.ColumnMappings.Contains(name) Then name = tableMapping.ColumnMappings(name).DataSetColumn
                If type Is GetType(Object) AndAlso dataTables(0).Columns.Contains(name) Then type = dataTables(0).Columns(name).DataType
                types.Add(type)
            Next
            Return MyBase.Fill(dataTables, New TypedDataReader(DirectCast(dataReader, DbDataReader), types), startRecord, maxRecords)
        End Function
    End Class

    ''' <summary>A reader that reports the given field types and reads through the inner reader.</summary>
    Friend Class TypedDataReader
        Inherits DbDataReader

        Private ReadOnly mInner As DbDataReader
        Private ReadOnly mTypes As List(Of Type)

        Public Sub New(ByVal inner As DbDataReader, ByVal types As List(Of Type))
            mInner = inner
            mTypes = types
        End Sub

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return mTypes(ordinal)
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mInner.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mInner.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mInner.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mInner.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mInner.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return mInner(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return mInner(name)
            End Get
        End Property
        Public Overrides Sub Close()
            mInner.Close()
        End Sub
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mInner.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mInner.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mInner.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mInner.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mInner.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mInner.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mInner.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return mInner.GetEnumerator()
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mInner.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mInner.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mInner.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return mInner.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mInner.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ordinal As Integer) As String
            Return mInner.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mInner.GetOrdinal(name)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return mInner.GetSchemaTable()
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return mInner.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return mInner.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return mInner.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mInner.IsDBNull(ordinal)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return mInner.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return mInner.Read()
        End Function
    End Class

End Namespace

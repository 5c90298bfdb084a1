' OleDb.vb - a stand-in for System.Data.OleDb's Jet 4.0 access (Microsoft.Jet.OLEDB.4.0),
' which does not exist under Mono on Linux. It runs the program's own SQL on SQLite files
' through Mono.Data.Sqlite instead.
'
' The four types below are declared in the System.Data.OleDb namespace inside the program, so
' the unchanged designer code (New System.Data.OleDb.OleDbConnection, OleDbCommand,
' OleDbParameter, OleDbDataAdapter) compiles against them rather than against System.Data's
' (a type declared in the program's own source wins over a referenced one). System.Data's
' OleDbType enum stays in use. Only what the program calls is here.
'
' - OleDbConnection: "Data Source=X.mdb" in a Jet connection string names the file X.mdb,
'   relative to the current folder as with Jet (the program ChDir's to the install folder
'   first). The file is an SQLite database; when it is missing (or empty) and X.sql lies beside
'   it, X.mdb is first created by running X.sql. A real Jet (Access) file is refused with a clear
'   message. All other connection string keys are ignored.
' - OleDbCommand: the designer SQL runs as it is. Its positional "?" parameters are bound in
'   order (SQLite reads "?" the same way); square-bracket names and Czech column names need no
'   change in SQLite.
' - OleDbParameter: OleDbType decides how a value is stored, so that a stored value and the same
'   value bound back (the adapters' optimistic-concurrency WHERE clauses) compare equal:
'     Boolean                  -> INTEGER 1 / 0
'     TinyInt .. BigInt        -> INTEGER (64-bit; no narrowing to the parameter's width)
'     Single                   -> REAL holding CDbl(CSng(value))
'     Double, Currency, Decimal, Numeric -> REAL (Double)
'     Date, DBTimeStamp, Filetime -> TEXT "yyyy-MM-dd HH:mm:ss" (whole seconds)
'     DBDate                   -> TEXT "yyyy-MM-dd 00:00:00" (the date part, as DBTYPE_DBDATE)
'     DBTime                   -> TEXT "1899-12-30 HH:mm:ss"
'     char types               -> TEXT
'     DBNull / Nothing         -> NULL
' - Reading: a column's declared SQLite type gives the .NET type handed to the adapter
'   (INTEGER/INT/LONG/COUNTER -> Integer, SMALLINT -> Short, TINYINT/BYTE -> Byte, REAL/SINGLE ->
'   Single, FLOAT/DOUBLE -> Double, BIT/YESNO/BOOLEAN -> Boolean, DATETIME/DATE/TIME ->
'   Date, text types -> String), matching Jet's Long, Integer, Byte, Single, Double, Yes/No,
'   Date/Time and Text/Memo fields.
' - OleDbDataAdapter: Fill, Update, table mappings, SourceColumn/SourceVersion and the
'   optimistic-concurrency check are System.Data.Common.DbDataAdapter's own work; the
'   rows-affected count comes from SQLite (rows matched by the WHERE clause), so a real conflict
'   still raises DBConcurrencyException.
Option Strict On
Option Explicit On

Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>A Jet connection string opened as an SQLite file (see the top of this file).</summary>
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If _state <> ConnectionState.Closed Then
                    Throw New InvalidOperationException("Not allowed to change the 'ConnectionString' property while the connection (state=Open) is open.")
                End If
                ' The string is stored unparsed, so malformed syntax or a missing Provider key
                ' raises nothing here or in Open. System.Data.OleDb, by contrast, rejects a
                ' malformed string when the property is set and refuses to open without a
                ' Provider.
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>The Data Source value as written in the connection string.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return JetFiles.DataSourceOf(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                If _state <> ConnectionState.Open Then
                    Throw New InvalidOperationException("Invalid operation. The connection is closed.")
                End If
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Overrides Sub Open()
            If _state <> ConnectionState.Closed Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            Dim dataSource As String = JetFiles.DataSourceOf(_connectionString)
            If dataSource.Length = 0 Then
                Throw New InvalidOperationException("The connection string names no Data Source.")
            End If
            Dim path As String = JetFiles.ResolvePath(dataSource)
            JetFiles.EnsureDatabase(path)
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = path
            builder.FailIfMissing = True
            Dim conn As New SqliteConnection(builder.ConnectionString)
            conn.Open()
            _inner = conn
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then
                _inner.Dispose()
                _inner = Nothing
            End If
            If _state <> ConnectionState.Closed Then
                _state = ConnectionState.Closed
                OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("Jet has no databases to change to.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is ignored and an SQLite transaction is returned rather than an
            ' OleDbTransaction, whereas System.Data.OleDb passes the requested level to the
            ' provider.
            Return Inner.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>The open SQLite connection; throws as OLE DB does when this one is closed.</summary>
        Friend ReadOnly Property Inner() As SqliteConnection
            Get
                If _state <> ConnectionState.Open OrElse _inner Is Nothing Then
                    Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
                End If
                Return _inner
            End Get
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Designer SQL with positional "?" parameters, run on SQLite.</summary>
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _transaction As DbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandTimeout As Integer = 30
        Private _commandType As CommandType = CommandType.Text
        Private _designTimeVisible As Boolean = True
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _commandTimeout
            End Get
            Set(ByVal value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                If value <> CommandType.Text Then
                    ' System.Data.OleDb also accepts StoredProcedure and TableDirect; this stub
                    ' throws for both.
                    Throw New NotSupportedException("Only CommandType.Text is supported by this stand-in.")
                End If
                _commandType = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(ByVal value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Empty here, so a running statement cannot be stopped; System.Data.OleDb asks the
        ''' provider to cancel it.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Empty here: nothing is prepared and no open connection is required, whereas
        ''' System.Data.OleDb throws InvalidOperationException from Prepare when the connection is
        ''' not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = BuildSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As DbDataReader = ExecuteDbDataReader(CommandBehavior.Default)
                If reader.Read() AndAlso reader.FieldCount > 0 Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = BuildSqlite()
            Dim inner As SqliteDataReader
            Try
                ' CloseConnection is honoured by JetDataReader itself (it owns this connection).
                inner = cmd.ExecuteReader(behavior And Not CommandBehavior.CloseConnection)
            Catch
                cmd.Dispose()
                Throw
            End Try
            Dim owner As OleDbConnection = Nothing
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then owner = _connection
            Return New JetDataReader(inner, cmd, owner)
        End Function

        ''' <summary>An SQLite command for this text, with every parameter bound in order.</summary>
        Private Function BuildSqlite() As SqliteCommand
            If _connection Is Nothing Then
                Throw New InvalidOperationException("The command's Connection property has not been initialized.")
            End If
            ' No check is made that the command carries the connection's pending transaction, a
            ' case System.Data.OleDb rejects with InvalidOperationException before running the
            ' command.
            Dim cmd As SqliteCommand = _connection.Inner.CreateCommand()
            cmd.CommandText = _commandText
            cmd.CommandTimeout = _commandTimeout
            For Each p As OleDbParameter In _parameters
                ' No name: SQLite's "?" placeholders take unnamed parameters in order, as Jet does.
                Dim sp As New SqliteParameter()
                Dim stored As Object = JetValues.ToStorage(p.OleDbType, p.Value)
                sp.DbType = JetValues.StorageDbType(stored)
                sp.Value = stored
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function
    End Class

    ''' <summary>A positional parameter; its OleDbType decides how the value is stored.</summary>
    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _oleDbType As OleDbType = OleDbType.VarWChar
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _precision As Byte
        Private _scale As Byte
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            _name = If(name, "")
            _oleDbType = dataType
            _size = size
            _sourceColumn = If(srcColumn, "")
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal isNullable As Boolean,
                       ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String,
                       ByVal srcVersion As DataRowVersion, ByVal value As Object)
            _name = If(parameterName, "")
            _oleDbType = dbType
            _size = size
            _direction = direction
            _isNullable = isNullable
            _precision = precision
            _scale = scale
            _sourceColumn = If(srcColumn, "")
            _sourceVersion = srcVersion
            _value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                Return _oleDbType
            End Get
            Set(ByVal value As OleDbType)
                _oleDbType = value
            End Set
        End Property

        Public Overrides Property DbType() As DbType
            Get
                Return JetValues.ToDbType(_oleDbType)
            End Get
            Set(ByVal value As DbType)
                _oleDbType = JetValues.ToOleDbType(value)
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            ' Goes back to VarWChar, while System.Data.OleDb returns to inferring the type from
            ' Value.
            _oleDbType = OleDbType.VarWChar
        End Sub

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Precision() As Byte
            Get
                Return _precision
            End Get
            Set(ByVal value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale() As Byte
            Get
                Return _scale
            End Get
            Set(ByVal value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _sourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                _sourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                ' Setting Value never changes OleDbType here. System.Data.OleDb infers the type
                ' from the value when none was set explicitly. So an Integer put into a parameter
                ' made with the parameterless constructor is bound as text here (the VarWChar
                ' default) but as an integer there.
                _value = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _name
        End Function
    End Class

    ''' <summary>The parameters of an OleDbCommand, in binding order.</summary>
    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)()

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' No check is made whether the parameter already belongs to this or another collection, so
        ''' it can be added twice; System.Data.OleDb throws ArgumentException in both cases.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            If value Is Nothing Then Throw New ArgumentNullException("value")
            _items.Add(value)
            Return value
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            Add(Cast(value))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(Cast(v))
            Next
        End Sub

        Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = Cast(value)
            End Set
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return DirectCast(_items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
            Return _items(i)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Dim p As OleDbParameter = TryCast(value, OleDbParameter)
            If p Is Nothing Then Return -1
            Return _items.IndexOf(p)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To _items.Count - 1
                If String.Equals(_items(i).ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, Cast(value))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            ' A parameter that is not in the list is ignored silently, while System.Data.OleDb
            ' throws ArgumentException.
            _items.Remove(Cast(value))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            Dim i As Integer = IndexOf(parameterName)
            ' An unknown name is ignored, while System.Data.OleDb throws IndexOutOfRangeException.
            If i >= 0 Then _items.RemoveAt(i)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = Cast(value)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Dim i As Integer = IndexOf(parameterName)
            ' An unknown name adds the parameter here, while System.Data.OleDb throws
            ' IndexOutOfRangeException.
            If i < 0 Then
                Add(Cast(value))
            Else
                _items(i) = Cast(value)
            End If
        End Sub

        Private Shared Function Cast(ByVal value As Object) As OleDbParameter
            Dim p As OleDbParameter = TryCast(value, OleDbParameter)
            If p Is Nothing Then Throw New InvalidCastException("The OleDbParameterCollection only accepts non-null OleDbParameter type objects.")
            Return p
        End Function
    End Class

    ''' <summary>
    ''' DbDataAdapter with OleDbCommand-typed commands. Fill, Update, the table mappings and the
    ''' concurrency check are the framework's.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter

        Private _selectCommand As OleDbCommand
        Private _insertCommand As OleDbCommand
        Private _updateCommand As OleDbCommand
        Private _deleteCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return _selectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _selectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return _insertCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _insertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return _updateCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _updateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return _deleteCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _deleteCommand = value
            End Set
        End Property

        ' DbDataAdapter reaches its commands through IDbDataAdapter, so these re-implementations
        ' hand it the OleDbCommands above.
        Private Property IDbDataAdapter_SelectCommand() As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return _selectCommand
            End Get
            Set(ByVal value As IDbCommand)
                _selectCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_InsertCommand() As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return _insertCommand
            End Get
            Set(ByVal value As IDbCommand)
                _insertCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_UpdateCommand() As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return _updateCommand
            End Get
            Set(ByVal value As IDbCommand)
                _updateCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDataAdapter_DeleteCommand() As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return _deleteCommand
            End Get
            Set(ByVal value As IDbCommand)
                _deleteCommand = DirectCast(value, OleDbCommand)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Hands the adapter SQLite's rows with the .NET types of the matching Jet fields, chosen
    ''' from each column's declared type.
    ''' </summary>
    Friend NotInheritable Class JetDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _owner As OleDbConnection
        Private _types As Type()
        Private _recordsAffected As Integer = -1
        Private _closed As Boolean

        Friend Sub New(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal owner As OleDbConnection)
            _inner = inner
            _command = command
            _owner = owner
            LoadTypes()
        End Sub

        Private Sub LoadTypes()
            Dim n As Integer = _inner.FieldCount
            _types = New Type(n - 1) {}
            For i As Integer = 0 To n - 1
                Dim t As Type = JetValues.TypeOfDeclared(_inner.GetDataTypeName(i))
                If t Is Nothing Then t = _inner.GetFieldType(i)
                _types(i) = t
            Next
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Dim raw As Object = _inner.GetValue(ordinal)
            Return JetValues.FromStorage(raw, _types(ordinal))
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _inner.GetOrdinal(name)
        End Function

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _types.Length
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>Rows changed by the statement(s); still valid after Close, as the adapter reads it then.</summary>
        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                If _closed Then Return _recordsAffected
                Return _inner.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Dim more As Boolean = _inner.NextResult()
            If more Then LoadTypes()
            Return more
        End Function

        Public Overrides Sub Close()
            If _closed Then Return
            _recordsAffected = _inner.RecordsAffected
            _inner.Close()
            _command.Dispose()
            _closed = True
            If _owner IsNot Nothing Then _owner.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = _inner.GetSchemaTable()
            If schema IsNot Nothing AndAlso schema.Columns.Contains("DataType") Then
                For i As Integer = 0 To Math.Min(schema.Rows.Count, _types.Length) - 1
                    schema.Rows(i)("DataType") = _types(i)
                Next
            End If
            Return schema
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        ''' <summary>
        ''' This and the typed getters below convert whatever value they get; for example, GetString
        ''' on an integer column returns its digits. System.Data.OleDb performs no conversion and
        ''' throws InvalidCastException when the stored type differs from the one asked for.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetString(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal), CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

    ''' <summary>How values are stored in SQLite and handed back (see the top of this file).</summary>
    Friend NotInheritable Class JetValues
        Private Sub New()
        End Sub

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        ''' <summary>The value to bind for a parameter of the given OleDbType.</summary>
        Friend Shared Function ToStorage(ByVal type As OleDbType, ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            ' Strings typed by the user convert in the current culture, as OleDbParameter does.
            Dim culture As CultureInfo = CultureInfo.CurrentCulture
            Select Case type
                Case OleDbType.Boolean
                    Return If(Convert.ToBoolean(value, culture), 1L, 0L)
                Case OleDbType.TinyInt, OleDbType.SmallInt, OleDbType.Integer, OleDbType.BigInt,
                     OleDbType.UnsignedTinyInt, OleDbType.UnsignedSmallInt, OleDbType.UnsignedInt,
                     OleDbType.Error
                    Return Convert.ToInt64(value, culture)
                Case OleDbType.UnsignedBigInt
                    Return CLng(Convert.ToUInt64(value, culture))
                Case OleDbType.Single
                    ' The same Single -> Double widening for storing and for comparing.
                    Return CDbl(Convert.ToSingle(value, culture))
                Case OleDbType.Double, OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric
                    Return Convert.ToDouble(value, culture)
                Case OleDbType.Date, OleDbType.DBTimeStamp, OleDbType.Filetime
                    Return ToDateTime(value, culture).ToString(DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.DBDate
                    Return ToDateTime(value, culture).Date.ToString(DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.DBTime
                    Dim d As DateTime = ToDateTime(value, culture)
                    Return New DateTime(1899, 12, 30).Add(d.TimeOfDay).ToString(DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar,
                     OleDbType.WChar, OleDbType.VarWChar, OleDbType.LongVarWChar, OleDbType.BSTR
                    Return Convert.ToString(value, culture)
                Case OleDbType.Guid
                    Return value.ToString()
                Case Else
                    Return value
            End Select
        End Function

        Private Shared Function ToDateTime(ByVal value As Object, ByVal culture As CultureInfo) As DateTime
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime)
            If TypeOf value Is TimeSpan Then Return New DateTime(1899, 12, 30).Add(DirectCast(value, TimeSpan))
            Return Convert.ToDateTime(value, culture)
        End Function

        ''' <summary>The SQLite binding type of a value made by ToStorage.</summary>
        Friend Shared Function StorageDbType(ByVal stored As Object) As DbType
            If TypeOf stored Is Long Then Return DbType.Int64
            If TypeOf stored Is Double Then Return DbType.Double
            If TypeOf stored Is String Then Return DbType.String
            If TypeOf stored Is Byte() Then Return DbType.Binary
            If TypeOf stored Is DBNull Then Return DbType.String
            Return DbType.Object
        End Function

        ''' <summary>The .NET type of a column with this declared SQLite type, or Nothing.</summary>
        Friend Shared Function TypeOfDeclared(ByVal declared As String) As Type
            If String.IsNullOrEmpty(declared) Then Return Nothing
            Dim name As String = declared.Trim().ToUpperInvariant()
            Dim paren As Integer = name.IndexOf("("c)
            If paren >= 0 Then name = name.Substring(0, paren).Trim()
            Select Case name
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT", "IDENTITY", "MEDIUMINT"
                    Return GetType(Integer)
                Case "BIGINT", "INT64"
                    Return GetType(Long)
                Case "SMALLINT", "SHORT", "INT16"
                    Return GetType(Short)
                Case "TINYINT", "BYTE"
                    Return GetType(Byte)
                Case "REAL", "SINGLE", "FLOAT4"
                    Return GetType(Single)
                Case "FLOAT", "DOUBLE", "FLOAT8", "NUMERIC", "DECIMAL", "MONEY", "CURRENCY"
                    Return GetType(Double)
                Case "BIT", "BOOL", "BOOLEAN", "YESNO", "LOGICAL"
                    Return GetType(Boolean)
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP", "SMALLDATE"
                    Return GetType(DateTime)
                Case "TEXT", "VARCHAR", "NVARCHAR", "CHAR", "NCHAR", "NTEXT", "STRING", "MEMO",
                     "NOTE", "LONGTEXT", "LONGCHAR", "LONGVARCHAR", "CHARACTER", "CLOB"
                    Return GetType(String)
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>A value read from SQLite, as the given .NET type (DBNull stays DBNull).</summary>
        Friend Shared Function FromStorage(ByVal raw As Object, ByVal target As Type) As Object
            If raw Is Nothing OrElse TypeOf raw Is DBNull Then Return DBNull.Value
            If target Is Nothing OrElse target Is raw.GetType() Then Return raw
            Dim inv As CultureInfo = CultureInfo.InvariantCulture
            If target Is GetType(DateTime) Then
                Dim s As String = TryCast(raw, String)
                If s IsNot Nothing Then
                    Return DateTime.Parse(s, inv, DateTimeStyles.AllowWhiteSpaces)
                End If
                Return Convert.ToDateTime(raw, inv)
            End If
            If target Is GetType(Boolean) Then
                Dim s As String = TryCast(raw, String)
                If s IsNot Nothing Then
                    Dim n As Double
                    If Double.TryParse(s, NumberStyles.Float, inv, n) Then Return n <> 0
                    Return Boolean.Parse(s)
                End If
                Return Convert.ToDouble(raw, inv) <> 0
            End If
            If target Is GetType(String) AndAlso TypeOf raw Is Byte() Then
                Return Encoding.UTF8.GetString(DirectCast(raw, Byte()))
            End If
            Return Convert.ChangeType(raw, target, inv)
        End Function

        Friend Shared Function ToDbType(ByVal type As OleDbType) As DbType
            Select Case type
                Case OleDbType.Boolean : Return DbType.Boolean
                Case OleDbType.TinyInt : Return DbType.SByte
                Case OleDbType.UnsignedTinyInt : Return DbType.Byte
                Case OleDbType.SmallInt : Return DbType.Int16
                Case OleDbType.UnsignedSmallInt : Return DbType.UInt16
                Case OleDbType.Integer, OleDbType.Error : Return DbType.Int32
                Case OleDbType.UnsignedInt : Return DbType.UInt32
                Case OleDbType.BigInt : Return DbType.Int64
                Case OleDbType.UnsignedBigInt : Return DbType.UInt64
                Case OleDbType.Single : Return DbType.Single
                Case OleDbType.Double : Return DbType.Double
                Case OleDbType.Currency : Return DbType.Currency
                Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                Case OleDbType.VarNumeric : Return DbType.VarNumeric
                Case OleDbType.Date, OleDbType.DBTimeStamp, OleDbType.Filetime : Return DbType.DateTime
                Case OleDbType.DBDate : Return DbType.Date
                Case OleDbType.DBTime : Return DbType.Time
                Case OleDbType.Char : Return DbType.AnsiStringFixedLength
                Case OleDbType.VarChar, OleDbType.LongVarChar : Return DbType.AnsiString
                Case OleDbType.WChar : Return DbType.StringFixedLength
                Case OleDbType.VarWChar, OleDbType.LongVarWChar, OleDbType.BSTR : Return DbType.String
                Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                Case OleDbType.Guid : Return DbType.Guid
                Case Else : Return DbType.Object
            End Select
        End Function

        Friend Shared Function ToOleDbType(ByVal type As DbType) As OleDbType
            Select Case type
                Case DbType.Boolean : Return OleDbType.Boolean
                Case DbType.SByte : Return OleDbType.TinyInt
                Case DbType.Byte : Return OleDbType.UnsignedTinyInt
                Case DbType.Int16 : Return OleDbType.SmallInt
                Case DbType.UInt16 : Return OleDbType.UnsignedSmallInt
                Case DbType.Int32 : Return OleDbType.Integer
                Case DbType.UInt32 : Return OleDbType.UnsignedInt
                Case DbType.Int64 : Return OleDbType.BigInt
                Case DbType.UInt64 : Return OleDbType.UnsignedBigInt
                Case DbType.Single : Return OleDbType.Single
                Case DbType.Double : Return OleDbType.Double
                Case DbType.Currency : Return OleDbType.Currency
                Case DbType.Decimal : Return OleDbType.Decimal
                Case DbType.VarNumeric : Return OleDbType.VarNumeric
                Case DbType.Date : Return OleDbType.DBDate
                Case DbType.Time : Return OleDbType.DBTime
                Case DbType.DateTime, DbType.DateTime2, DbType.DateTimeOffset : Return OleDbType.DBTimeStamp
                Case DbType.AnsiString : Return OleDbType.VarChar
                Case DbType.AnsiStringFixedLength : Return OleDbType.Char
                Case DbType.StringFixedLength : Return OleDbType.WChar
                Case DbType.String : Return OleDbType.VarWChar
                Case DbType.Binary : Return OleDbType.VarBinary
                Case DbType.Guid : Return OleDbType.Guid
                Case Else : Return OleDbType.Variant
            End Select
        End Function
    End Class

    ''' <summary>Where a Jet connection string's file is, and making it from its SQL script.</summary>
    Friend NotInheritable Class JetFiles
        Private Sub New()
        End Sub

        Private Shared ReadOnly DataSourceKey As New Regex(
            "(?:^|;)\s*Data\s+Source\s*=\s*(?:""(?<v>[^""]*)""|'(?<v>[^']*)'|(?<v>[^;]*))",
            RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant)

        Private Shared ReadOnly CreateLock As New Object()

        Friend Shared Function DataSourceOf(ByVal connectionString As String) As String
            If String.IsNullOrEmpty(connectionString) Then Return ""
            Dim m As Match = DataSourceKey.Match(connectionString)
            If Not m.Success Then Return ""
            Return m.Groups("v").Value.Trim()
        End Function

        ''' <summary>
        ''' The full path of a Data Source, relative to the current folder; Windows separators are
        ''' accepted, and each part is matched without regard to case (as on Windows) when the
        ''' exact spelling does not exist.
        ''' </summary>
        Friend Shared Function ResolvePath(ByVal dataSource As String) As String
            Dim p As String = dataSource
            If Path.DirectorySeparatorChar <> "\"c Then p = p.Replace("\"c, Path.DirectorySeparatorChar)
            Dim full As String = Path.GetFullPath(Path.Combine(Directory.GetCurrentDirectory(), p))
            If File.Exists(full) AndAlso ExactExists(full) Then Return full
            Return MatchCase(full)
        End Function

        ' File.Exists may be answered case-insensitively (MONO_IOMAP), while SQLite opens the
        ' name as given; this checks the exact spelling.
        Private Shared Function ExactExists(ByVal full As String) As Boolean
            Dim dir As String = Path.GetDirectoryName(full)
            Dim name As String = Path.GetFileName(full)
            If dir Is Nothing OrElse Not Directory.Exists(dir) Then Return False
            For Each f As String In Directory.GetFiles(dir)
                If String.Equals(Path.GetFileName(f), name, StringComparison.Ordinal) Then Return True
            Next
            Return False
        End Function

        Private Shared Function MatchCase(ByVal full As String) As String
            Dim root As String = Path.GetPathRoot(full)
            Dim parts As String() = full.Substring(root.Length).Split(New Char() {Path.DirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
            Dim current As String = root
            For i As Integer = 0 To parts.Length - 1
                Dim wanted As String = parts(i)
                Dim found As String = Nothing
                If Directory.Exists(current) Then
                    Dim entries As New List(Of String)(Directory.GetFileSystemEntries(current))
                    For Each e As String In entries
                        If String.Equals(Path.GetFileName(e), wanted, StringComparison.Ordinal) Then found = Path.GetFileName(e) : Exit For
                    Next
                    If found Is Nothing Then
                        For Each e As String In entries
                            If String.Equals(Path.GetFileName(e), wanted, StringComparison.OrdinalIgnoreCase) Then found = Path.GetFileName(e) : Exit For
                        Next
                    End If
                End If
                current = Path.Combine(current, If(found, wanted))
            Next
            Return current
        End Function

        ''' <summary>
        ''' Makes sure path is an SQLite database: creates it from the .sql script beside it when
        ''' it is missing or empty, and refuses a file that is not SQLite (e.g. a real Jet file).
        ''' </summary>
        Friend Shared Sub EnsureDatabase(ByVal path As String)
            SyncLock CreateLock
                Dim info As New FileInfo(path)
                If Not info.Exists OrElse info.Length = 0 Then
                    Dim script As String = ScriptFor(path)
                    If script IsNot Nothing Then
                        CreateFromScript(script, path)
                        Return
                    End If
                    If Not info.Exists Then
                        Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
                    End If
                    Return   ' an empty file is an empty SQLite database
                End If
            End SyncLock
            CheckHeader(path)
        End Sub

        Private Shared Function ScriptFor(ByVal path As String) As String
            Dim candidate As String = ResolveSibling(IO.Path.ChangeExtension(path, ".sql"))
            If File.Exists(candidate) Then Return candidate
            Return Nothing
        End Function

        Private Shared Function ResolveSibling(ByVal path As String) As String
            Dim dir As String = IO.Path.GetDirectoryName(path)
            Dim name As String = IO.Path.GetFileName(path)
            If dir IsNot Nothing AndAlso Directory.Exists(dir) Then
                For Each f As String In Directory.GetFiles(dir)
                    If String.Equals(IO.Path.GetFileName(f), name, StringComparison.Ordinal) Then Return f
                Next
                For Each f As String In Directory.GetFiles(dir)
                    If String.Equals(IO.Path.GetFileName(f), name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
            End If
            Return path
        End Function

        Private Shared Sub CheckHeader(ByVal path As String)
            Dim header(15) As Byte
            Dim read As Integer
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete)
                read = fs.Read(header, 0, header.Length)
            End Using
            Dim text As String = Encoding.ASCII.GetString(header, 0, read)
            If text = "SQLite format 3" & ChrW(0) Then Return
            Dim what As String = "není databáze SQLite"
            If read >= 16 Then
                Dim jet As String = Encoding.ASCII.GetString(header, 4, 12)
                If jet.StartsWith("Standard Jet", StringComparison.Ordinal) OrElse jet.StartsWith("Standard ACE", StringComparison.Ordinal) Then
                    what = "je databáze Jet/Access, kterou tato verze neumí otevřít (čte jen databáze SQLite)"
                End If
            End If
            Throw New InvalidOperationException("Soubor '" & path & "' " & what & ".")
        End Sub

        ''' <summary>
        ''' Runs the script into a new SQLite file beside path and moves it into place, so a failed
        ''' script leaves no half-made database. REAL (Single) columns are then rounded to Single
        ''' precision, so that seed values compare equal when bound back as Single parameters.
        ''' </summary>
        Private Shared Sub CreateFromScript(ByVal scriptPath As String, ByVal path As String)
            Dim sql As String = File.ReadAllText(scriptPath, Encoding.UTF8)
            Dim temp As String = path & ".new-" & Guid.NewGuid().ToString("N")
            Try
                Dim builder As New SqliteConnectionStringBuilder()
                builder.DataSource = temp
                Using conn As New SqliteConnection(builder.ConnectionString)
                    conn.Open()
                    Using tx As SqliteTransaction = conn.BeginTransaction()
                        Using cmd As SqliteCommand = conn.CreateCommand()
                            cmd.Transaction = tx
                            cmd.CommandText = sql
                            cmd.ExecuteNonQuery()
                        End Using
                        RoundSingles(conn, tx)
                        tx.Commit()
                    End Using
                End Using
                If File.Exists(path) Then File.Delete(path)
                File.Move(temp, path)
            Finally
                If File.Exists(temp) Then
                    Try
                        File.Delete(temp)
                    Catch
                    End Try
                End If
            End Try
        End Sub

        Private Shared Sub RoundSingles(ByVal conn As SqliteConnection, ByVal tx As SqliteTransaction)
            Dim tables As New List(Of String)()
            Using cmd As SqliteCommand = conn.CreateCommand()
                cmd.Transaction = tx
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite\_%' ESCAPE '\'"
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
            End Using
            For Each table As String In tables
                Dim columns As New List(Of String)()
                Using cmd As SqliteCommand = conn.CreateCommand()
                    cmd.Transaction = tx
                    cmd.CommandText = "PRAGMA table_info(" & Quote(table) & ")"
                    Using r As SqliteDataReader = cmd.ExecuteReader()
                        While r.Read()
                            Dim declared As String = Convert.ToString(r.GetValue(2), CultureInfo.InvariantCulture)
                            If JetValues.TypeOfDeclared(declared) Is GetType(Single) Then
                                columns.Add(Convert.ToString(r.GetValue(1), CultureInfo.InvariantCulture))
                            End If
                        End While
                    End Using
                End Using
                For Each column As String In columns
                    Dim q As String = Quote(column)
                    Dim rows As New List(Of KeyValuePair(Of Long, Double))()
                    Using cmd As SqliteCommand = conn.CreateCommand()
                        cmd.Transaction = tx
                        cmd.CommandText = "SELECT rowid, CAST(" & q & " AS TEXT) FROM " & Quote(table) &
                                          " WHERE typeof(" & q & ") IN ('real', 'integer')"
                        Using r As SqliteDataReader = cmd.ExecuteReader()
                            While r.Read()
                                Dim d As Double = Double.Parse(Convert.ToString(r.GetValue(1), CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture)
                                rows.Add(New KeyValuePair(Of Long, Double)(Convert.ToInt64(r.GetValue(0), CultureInfo.InvariantCulture), CDbl(CSng(d))))
                            End While
                        End Using
                    End Using
                    For Each row As KeyValuePair(Of Long, Double) In rows
                        Using cmd As SqliteCommand = conn.CreateCommand()
                            cmd.Transaction = tx
                            cmd.CommandText = "UPDATE " & Quote(table) & " SET " & q & " = ? WHERE rowid = ?"
                            cmd.Parameters.Add(New SqliteParameter(DbType.Double) With {.Value = row.Value})
                            cmd.Parameters.Add(New SqliteParameter(DbType.Int64) With {.Value = row.Key})
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Next
            Next
        End Sub

        Private Shared Function Quote(ByVal name As String) As String
            Return """" & name.Replace("""", """""") & """"
        End Function
    End Class

End Namespace

' Stand-in for System.Data.SqlServerCe (Microsoft SQL Server Compact), which does not exist on Mono.
' The program's .sdf files are SQLite files here, so each class wraps the matching (sealed) class of
' Mono.Data.Sqlite. The classes derive from System.Data.Common so DbDataAdapter.Fill/Update, parameter
' SourceColumn/SourceVersion and ConnectionState work as the generated table adapters expect.
' Only the members the program calls are given.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
                _connectionString = If(value, "")
                Inner = Nothing
            End Set
        End Property

        ''' <summary>The database file the connection string names, with |DataDirectory| expanded
        ''' and backslashes turned into the platform separator.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim file As String = ""
                For Each key As String In New String() {"Data Source", "DataSource"}
                    If builder.ContainsKey(key) Then file = CStr(builder(key))
                Next
                If file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                    file = dir.TrimEnd("\"c, "/"c) & "\" & file.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c)
                End If
                Return file.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' This stub always returns "3.5", whatever file is open, whereas SQL Server
                ' Compact reports the version of its own engine.
                Return "3.5"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            If Inner Is Nothing Then
                Dim file As String = DataSource
                ' A missing file raises an IOException in this stub, whereas SQL Server Compact
                ' raises a SqlCeException for it.
                If Not IO.File.Exists(file) Then Throw New IOException("The database file cannot be found. Path = " & file)
                Inner = New SqliteConnection("Data Source=" & file & ";Version=3")
            End If
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As SqlCeTransaction
            Return CType(BeginDbTransaction(isolationLevel), SqlCeTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            Dim tx As SqliteTransaction
            ' Only ReadCommitted and Serializable reach SQLite. ReadUncommitted is raised to
            ' ReadCommitted, and RepeatableRead and every other level become Serializable, whereas
            ' SQL Server Compact keeps RepeatableRead as its own level. The transaction still
            ' reports the level that was asked for.
            Select Case isolationLevel
                Case IsolationLevel.Unspecified
                    tx = Inner.BeginTransaction()
                Case IsolationLevel.ReadUncommitted, IsolationLevel.ReadCommitted
                    tx = Inner.BeginTransaction(IsolationLevel.ReadCommitted)
                Case Else
                    tx = Inner.BeginTransaction(IsolationLevel.Serializable)
            End Select
            Return New SqlCeTransaction(Me, tx, isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private _connection As SqlCeConnection
        Private _isolationLevel As IsolationLevel
        Friend Inner As SqliteTransaction

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction, ByVal isolationLevel As IsolationLevel)
            _connection = connection
            Me.Inner = inner
            _isolationLevel = If(isolationLevel = IsolationLevel.Unspecified, IsolationLevel.ReadCommitted, isolationLevel)
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _isolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
            _connection = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            _connection = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso Inner IsNot Nothing Then
                ' An uncommitted transaction is rolled back, as SQL Server Compact does.
                Inner.Dispose()
                _connection = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _dbType As DbType = DbType.String
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _isNullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceColumnNullMapping As Boolean
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The precision and scale given here are dropped, whereas SQL Server Compact's parameter
        ''' keeps them as Precision and Scale. The SqlDbType is not stored either: only the DbType
        ''' that ToDbType maps it to is kept.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer,
                       ByVal direction As ParameterDirection, ByVal isNullable As Boolean,
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String,
                       ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            _name = parameterName
            _dbType = ToDbType(dbType)
            _size = size
            _direction = direction
            _isNullable = isNullable
            _sourceColumn = If(sourceColumn, "")
            _sourceVersion = sourceVersion
            _value = value
        End Sub

        Private Shared Function ToDbType(ByVal sqlType As SqlDbType) As DbType
            Select Case sqlType
                Case SqlDbType.Bit : Return DbType.Boolean
                Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney : Return DbType.Decimal
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime : Return DbType.DateTime
                Case SqlDbType.TinyInt : Return DbType.Byte
                Case SqlDbType.SmallInt : Return DbType.Int16
                Case SqlDbType.Int : Return DbType.Int32
                Case SqlDbType.BigInt : Return DbType.Int64
                Case SqlDbType.Real : Return DbType.Single
                Case SqlDbType.Float : Return DbType.Double
                Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                Case SqlDbType.Image, SqlDbType.Binary, SqlDbType.VarBinary, SqlDbType.Timestamp : Return DbType.Binary
                Case Else : Return DbType.String ' NChar, NVarChar, NText and the other text types
            End Select
        End Function

        Public Overrides Property DbType() As DbType
            Get
                Return _dbType
            End Get
            Set(ByVal value As DbType)
                _dbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _dbType = DbType.String
        End Sub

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

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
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
                _value = value
            End Set
        End Property
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(CheckedIndex(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(CheckedIndex(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(CheckedIndex(parameterName)) = CType(value, SqlCeParameter)
        End Sub

        Private Function CheckedIndex(ByVal parameterName As String) As Integer
            Dim i As Integer = IndexOf(parameterName)
            If i < 0 Then Throw New IndexOutOfRangeException("No parameter named " & parameterName & ".")
            Return i
        End Function
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _commandTimeout As Integer
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.None
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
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
                _commandType = value
            End Set
        End Property

        Public Shadows Property Connection() As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction() As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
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

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing in this stub, whereas SQL Server Compact prepares the command at
        ''' the data source. Here each execution builds a new SQLite command through MakeInner.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>Builds the SQLite command that runs this one: same text, the connection's and
        ''' live transaction's SQLite objects, and a copy of each parameter.</summary>
        Private Function MakeInner() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            ' CommandType.TableDirect fails here when the command is run, whereas SQL Server
            ' Compact supports it.
            If _commandType <> CommandType.Text Then Throw New NotSupportedException("Only text commands are supported.")
            Dim cmd As New SqliteCommand(_commandText, _connection.Inner)
            If _transaction IsNot Nothing AndAlso _transaction.Inner.Connection Is _connection.Inner Then
                cmd.Transaction = _transaction.Inner
            End If
            If _commandTimeout > 0 Then cmd.CommandTimeout = _commandTimeout
            For Each p As SqlCeParameter In _parameters
                Dim sp As New SqliteParameter(p.ParameterName, p.DbType)
                sp.Value = If(p.Value Is Nothing, DBNull.Value, p.Value)
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = MakeInner()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = MakeInner()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return MakeInner().ExecuteReader(behavior)
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace

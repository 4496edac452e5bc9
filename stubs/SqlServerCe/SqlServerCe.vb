' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which runs only on Windows. Only the
' classes and members the program calls are here; each hands its work on to SQLite through
' Mono.Data.Sqlite. A connection string's Data Source names the database file: |DataDirectory| is
' the program's folder and a backslash is a path separator. A database file that does not exist
' yet is made from the SQL script of the same name beside it (Database1.sdf from Database1.sql).
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private ReadOnly _inner As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Friend ReadOnly Property Inner() As SqliteConnection
            Get
                Return _inner
            End Get
        End Property

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>The database file that the connection string's Data Source names.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim source As String = CStr(builder("Data Source"))
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = source.Replace("|DataDirectory|", folder.TrimEnd("\"c, "/"c) & "/")
                Return source.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' ServerVersion reports the SQLite library's version here, not a SQL Server
                ' Compact version.
                Return _inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file As String = DataSource
            Dim script As String = Path.ChangeExtension(file, ".sql")
            ' This stub builds a missing database file from its script. SQL Server Compact's Open
            ' fails when the file does not exist.
            Dim create As Boolean = Not IO.File.Exists(file)
            If create AndAlso Not IO.File.Exists(script) Then
                Throw New IOException("The database file " & file & " does not exist, nor its script " & script & ".")
            End If
            _inner.ConnectionString = "Data Source=" & file
            _inner.Open()
            If create Then
                Try
                    Using cmd As SqliteCommand = _inner.CreateCommand()
                        cmd.CommandText = IO.File.ReadAllText(script)
                        cmd.ExecuteNonQuery()
                    End Using
                Catch
                    _inner.Close()
                    IO.File.Delete(file)
                    Throw
                End Try
            End If
        End Sub

        Public Overrides Sub Close()
            _inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As SqlCeTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), SqlCeTransaction)
        End Function

        ''' <summary>
        ''' The isolation level asked for is ignored in this stub, and every transaction is a plain
        ''' SQLite one. SQL Server Compact uses the level asked for, among those it supports.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return New SqlCeTransaction(Me, _inner.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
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

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _sourceColumn As String = ""
        Private _value As Object

        Public Sub New()
        End Sub

        ''' <summary>
        ''' With this constructor SqlDbType stays NVarChar whatever the value is, so ToSqlite binds
        ''' the value with DbType.String. SQL Server Compact infers the type from the value.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            _name = parameterName
            _value = value
        End Sub

        ''' <summary>
        ''' This stub takes precision and scale but drops them, and it keeps Size without passing it
        ''' on to SQLite. SQL Server Compact keeps precision and scale on the parameter.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            _name = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            _sourceColumn = If(sourceColumn, "")
            Me.SourceVersion = sourceVersion
            _value = value
        End Sub

        Public Property SqlDbType() As SqlDbType = SqlDbType.NVarChar
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current

        Public Overrides Property DbType() As DbType
            Get
                Select Case SqlDbType
                    Case SqlDbType.Decimal, SqlDbType.Money : Return DbType.Decimal
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Decimal, DbType.Currency : SqlDbType = SqlDbType.Decimal
                    Case DbType.Int32, DbType.Int16 : SqlDbType = SqlDbType.Int
                    Case DbType.Int64 : SqlDbType = SqlDbType.BigInt
                    Case DbType.Double, DbType.Single : SqlDbType = SqlDbType.Float
                    Case DbType.Boolean : SqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : SqlDbType = SqlDbType.DateTime
                    Case DbType.Binary : SqlDbType = SqlDbType.Image
                    Case Else : SqlDbType = SqlDbType.NVarChar
                End Select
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

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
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

        Public Overrides Sub ResetDbType()
            SqlDbType = SqlDbType.NVarChar
        End Sub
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

        Public Overloads Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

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

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overloads Overrides Sub Remove(ByVal value As Object)
            _items.Remove(TryCast(value, SqlCeParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New SqlCeParameterCollection()
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection() As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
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

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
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

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The same command for SQLite, with this command's parameter values as they are now.</summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Dim cmd As SqliteCommand = _connection.Inner.CreateCommand()
            ' CommandType is ignored here, so every command runs as SQL text. SQL Server Compact
            ' also runs TableDirect commands, which open a table by name.
            cmd.CommandText = CommandText
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            For Each p As SqlCeParameter In _parameters
                Dim value As Object = If(p.Value, DBNull.Value)
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, p.DbType) With {.Value = value})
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

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing in this stub. SQL Server Compact's Prepare creates a compiled
        ''' version of the command on the data source before it runs.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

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

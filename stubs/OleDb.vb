' Stand-in for the OLE DB / Jet classes of System.Data.OleDb, which are not implemented under Mono
' (every OleDb object throws NotImplementedException, even from its finalizer). It declares the
' classes and members that the program calls and hands their work to SQLite through
' Mono.Data.Sqlite: the Jet connection string's Data Source names the database file, and the
' positional ? parameters bind in order. Fill and Update go through DbDataAdapter as usual.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
        LongVarWChar = 203
        Currency = 6
    End Enum

    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder
    End Class

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String

        Friend ReadOnly Inner As New SqliteConnection()

        ' The SQLite commands behind the readers handed out; SQLite lets the file go only once they
        ' are disposed, so Close disposes them.
        Friend ReadOnly ReaderCommands As New List(Of SqliteCommand)()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Data Source names the database file: |DataDirectory| resolves as ADO.NET does (the
        ' AppDomain's "DataDirectory" data, else the program's folder) and \ reads as the folder
        ' separator. Provider, Persist Security Info and the Jet OLEDB keys are ignored.
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                Dim jet As New DbConnectionStringBuilder()
                jet.ConnectionString = value
                Dim source As Object = Nothing
                jet.TryGetValue("Data Source", source)
                Dim file As String = Convert.ToString(source).Replace("\"c, Path.DirectorySeparatorChar)
                If file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    file = Path.Combine(folder, file.Substring("|DataDirectory|".Length).TrimStart(Path.DirectorySeparatorChar))
                End If
                Dim sqlite As New SqliteConnectionStringBuilder()
                sqlite.DataSource = file
                ' Jet opens only a database file that exists.
                sqlite.FailIfMissing = True
                Inner.ConnectionString = sqlite.ConnectionString
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            For Each command As SqliteCommand In ReaderCommands
                command.Dispose()
            Next
            ReaderCommands.Clear()
            Inner.Close()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function

        ' Required by DbConnection; the program does not call these.
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction(isolationLevel))
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection

        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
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

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String

        Public Overrides Property CommandType As CommandType = Global.System.Data.CommandType.Text

        Protected Overrides Property DbConnection As DbConnection

        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Me.ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim command As SqliteCommand = Me.ToSqlite()
            DirectCast(Me.DbConnection, OleDbConnection).ReaderCommands.Add(command)
            Return command.ExecuteReader(behavior)
        End Function

        ' Jet's parameters are positional: each one binds, unnamed, to the next ? of the text.
        Private Function ToSqlite() As SqliteCommand
            Dim command As SqliteCommand = DirectCast(Me.DbConnection, OleDbConnection).Inner.CreateCommand()
            command.CommandText = Me.CommandText
            If Me.DbTransaction IsNot Nothing Then
                command.Transaction = DirectCast(Me.DbTransaction, OleDbTransaction).Inner
            End If
            For Each parameter As OleDbParameter In _parameters
                Dim bound As New SqliteParameter()
                bound.Value = parameter.Value
                command.Parameters.Add(bound)
            Next
            Return command
        End Function

        ' Required by DbCommand; the program does not call these. UpdatedRowSource stays None, so
        ' the adapter runs its insert and update commands through ExecuteNonQuery.
        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = Me.ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = name
            Me.DbType = If(dataType = OleDbType.[Integer], Global.System.Data.DbType.Int32, Global.System.Data.DbType.String)
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = srcColumn
            Me.SourceVersion = srcVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String

        Public Overrides Property DbType As DbType

        Public Overrides Property Size As Integer

        Public Overrides Property Direction As ParameterDirection

        Public Overrides Property SourceColumn As String

        Public Overrides Property SourceVersion As DataRowVersion

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property Value As Object

        ' Required by DbParameter; the program does not call these.
        Public Overrides Property IsNullable As Boolean

        Public Overrides Sub ResetDbType()
            Me.DbType = Global.System.Data.DbType.String
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)()

        Friend Sub New()
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        ' Required by DbParameterCollection; the program does not call these.
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return DirectCast(_items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Me.Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return Me.IndexOf(value) <> -1
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            DirectCast(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(parameter) parameter.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(DirectCast(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(Me.IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(Me.IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Me.SetParameter(Me.IndexOf(parameterName), value)
        End Sub
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class
End Namespace

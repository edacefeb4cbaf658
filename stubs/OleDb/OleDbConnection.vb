' Stands in for System.Data.OleDb.OleDbConnection (Jet/ACE OLE DB provider): the connection
' string's Data Source names an SQLite file, opened through Mono.Data.Sqlite.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _inner As SqliteConnection
        Private _state As ConnectionState = ConnectionState.Closed

        Private Shared ReadOnly SchemaCache As New Dictionary(Of String, JetSchema)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The file a Jet connection string names: the value of Data Source, backslashes made '/',
        ''' a relative path taken from the current directory. Every other key is ignored.
        ''' </summary>
        Friend Shared Function DataSourcePath(ByVal cs As String) As String
            Dim path As String = Nothing
            For Each part As String In If(cs, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq < 0 Then Continue For
                Dim key As String = part.Substring(0, eq).Trim()
                If String.Equals(key, "Data Source", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(key, "DataSource", StringComparison.OrdinalIgnoreCase) Then
                    path = part.Substring(eq + 1).Trim().Trim(""""c, "'"c)
                End If
            Next
            If String.IsNullOrEmpty(path) Then Return ""
            path = path.Replace("\"c, "/"c)
            While path.Contains("//")
                path = path.Replace("//", "/")
            End While
            Return IO.Path.GetFullPath(path)
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return DataSourcePath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = DataSourcePath(_connectionString)
            If path = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            If Not File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.", Nothing)
            OpenFile(path)
        End Sub

        ''' <summary>Opens the file, also when it is new and empty (used to create a database).</summary>
        Friend Sub OpenFile(ByVal path As String)
            _inner = New SqliteConnection("Data Source=" & path & ";Version=3;Pooling=False")
            _inner.Open()
            ' Rollback journal (no WAL), so the single file is always the whole database and can be
            ' copied once closed; a writer waits up to 30 s for another connection's lock.
            Using c As New SqliteCommand("PRAGMA busy_timeout=30000", _inner)
                c.ExecuteNonQuery()
            End Using
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If _inner IsNot Nothing Then
                _inner.Close()
                _inner.Dispose()
                _inner = Nothing
            End If
            _state = ConnectionState.Closed
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                If _inner Is Nothing OrElse _state <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
                Return _inner
            End Get
        End Property

        ''' <summary>Declared column types of every table, cached per file and schema version.</summary>
        Friend Function Schema() As JetSchema
            Dim ver As Object
            Using c As New SqliteCommand("PRAGMA schema_version", Inner)
                ver = c.ExecuteScalar()
            End Using
            Dim key As String = DataSourcePath(_connectionString) & "|" & Convert.ToString(ver)
            SyncLock SchemaCache
                Dim s As JetSchema = Nothing
                If SchemaCache.TryGetValue(key, s) Then Return s
            End SyncLock
            Dim sch As New JetSchema
            Dim names As New List(Of String)
            Using c As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table'", Inner)
                Using r As SqliteDataReader = c.ExecuteReader()
                    While r.Read()
                        names.Add(r.GetString(0))
                    End While
                End Using
            End Using
            For Each t As String In names
                Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using c As New SqliteCommand("PRAGMA table_info([" & t & "])", Inner)
                    Using r As SqliteDataReader = c.ExecuteReader()
                        While r.Read()
                            cols(Convert.ToString(r.GetValue(1))) = Convert.ToString(r.GetValue(2))
                        End While
                    End Using
                End Using
                sch.Tables(t) = cols
            Next
            SyncLock SchemaCache
                SchemaCache(key) = sch
            End SyncLock
            Return sch
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Public Shadows Function BeginTransaction(ByVal isolationLevel As IsolationLevel) As OleDbTransaction
            Return BeginTransaction()
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

    End Class

    ''' <summary>Stands in for OleDbTransaction over an SQLite transaction.</summary>
    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _conn As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal conn As OleDbConnection, ByVal inner As SqliteTransaction)
            _conn = conn
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.Serializable
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    ''' <summary>Stands in for OleDbException: the engine's error, with the statement that failed.</summary>
    <Serializable>
    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace

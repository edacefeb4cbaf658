Imports System.Data.OleDb

''' <summary>
''' The shared database helpers. The plain members work on the session database named by
''' oGlobal.ConnectionString; the members ending in an extra I (ExecQueryI, ExecScalarII) work on
''' the product inventory named by oGlobal.InventoryConnectionString. Each call opens its own
''' connection and closes it when done, so a change of oGlobal.ConnectionString takes effect on
''' the next call. A reader keeps its connection until the reader is closed. Values may be passed
''' after the SQL text; each fills the next ? in it.
''' Both programs compile this file, so it uses only oGlobal's two connection strings.
''' </summary>
Module __DataBaseCore

    ''' <summary>
    ''' The connection handed out by Connection for callers that build their own command.
    ''' </summary>
    Private m_Conn As OleDbConnection

    ''' <summary>
    ''' A session connection for a caller's own command, opened by OpenConnection. While it is in
    ''' use (open), a new one is handed out, so an earlier reader never blocks a later caller.
    ''' </summary>
    Public ReadOnly Property Connection() As OleDbConnection
        Get
            If m_Conn Is Nothing OrElse m_Conn.State <> ConnectionState.Closed Then
                m_Conn = New OleDbConnection(oGlobal.ConnectionString)
            End If
            Return m_Conn
        End Get
    End Property

    ''' <summary>
    ''' Opens the connection last handed out by Connection, if it is not open already.
    ''' </summary>
    Public Sub OpenConnection()
        If m_Conn Is Nothing Then m_Conn = New OleDbConnection(oGlobal.ConnectionString)
        If m_Conn.State = ConnectionState.Closed Then
            m_Conn.ConnectionString = oGlobal.ConnectionString
            m_Conn.Open()
        End If
    End Sub

    ''' <summary>
    ''' Drops the kept connection so the next call uses the current connection strings, and so no
    ''' connection of this module holds the database file (before copying or compacting it).
    ''' </summary>
    Public Sub resetConnections()
        If m_Conn IsNot Nothing Then
            m_Conn.Close()
            m_Conn.Dispose()
            m_Conn = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs an INSERT, UPDATE, DELETE or other statement on the session database and returns
    ''' the number of rows it changed.
    ''' </summary>
    Public Function ExecQuery(ByVal sQuery As String, ByVal ParamArray Values() As Object) As Integer
        Return RunNonQuery(oGlobal.ConnectionString, sQuery, Values)
    End Function

    ''' <summary>
    ''' ExecQuery on the inventory database.
    ''' </summary>
    Public Function ExecQueryI(ByVal sQuery As String, ByVal ParamArray Values() As Object) As Integer
        Return RunNonQuery(oGlobal.InventoryConnectionString, sQuery, Values)
    End Function

    ''' <summary>
    ''' Returns a reader on its own session connection; closing the reader closes the connection.
    ''' </summary>
    Public Function ExecQueryReturnDR(ByVal sQuery As String, ByVal ParamArray Values() As Object) As OleDbDataReader
        Return RunReader(oGlobal.ConnectionString, sQuery, Values)
    End Function

    ''' <summary>
    ''' A second reader, for use while one from ExecQueryReturnDR is still open.
    ''' </summary>
    Public Function ExecQueryReturnDR2(ByVal sQuery As String, ByVal ParamArray Values() As Object) As OleDbDataReader
        Return RunReader(oGlobal.ConnectionString, sQuery, Values)
    End Function

    ''' <summary>
    ''' A third reader, for use while two others are still open.
    ''' </summary>
    Public Function ExecQueryReturnDR3(ByVal sQuery As String, ByVal ParamArray Values() As Object) As OleDbDataReader
        Return RunReader(oGlobal.ConnectionString, sQuery, Values)
    End Function

    ''' <summary>
    ''' The first column of the first row as an Integer; 0 when there is no row or the value is
    ''' null (so MAX(...)+1 on an empty table gives 1).
    ''' </summary>
    Public Function ExecScalarI(ByVal sQuery As String, ByVal ParamArray Values() As Object) As Integer
        Dim Result As Object = RunScalar(oGlobal.ConnectionString, sQuery, Values)
        If Result Is Nothing OrElse IsDBNull(Result) Then Return 0
        Return CInt(Result)
    End Function

    ''' <summary>
    ''' ExecScalarI on the inventory database.
    ''' </summary>
    Public Function ExecScalarII(ByVal sQuery As String, ByVal ParamArray Values() As Object) As Integer
        Dim Result As Object = RunScalar(oGlobal.InventoryConnectionString, sQuery, Values)
        If Result Is Nothing OrElse IsDBNull(Result) Then Return 0
        Return CInt(Result)
    End Function

    ''' <summary>
    ''' The first column of the first row as text; "" when there is no row or the value is null.
    ''' </summary>
    Public Function ExecScalarStr(ByVal sQuery As String, ByVal ParamArray Values() As Object) As String
        Dim Result As Object = RunScalar(oGlobal.ConnectionString, sQuery, Values)
        If Result Is Nothing OrElse IsDBNull(Result) Then Return ""
        Return CStr(Result)
    End Function

    ''' <summary>
    ''' The first column of the first row as a date; 1/1/1900 when there is no row or the value
    ''' is null.
    ''' </summary>
    Public Function ExecScalarDate(ByVal sQuery As String, ByVal ParamArray Values() As Object) As Date
        Dim Result As Object = RunScalar(oGlobal.ConnectionString, sQuery, Values)
        If Result Is Nothing OrElse IsDBNull(Result) Then Return #1/1/1900#
        Return CDate(Result)
    End Function

#Region "Private"

    Private Function NewCommand(ByVal sQuery As String, ByVal Conn As OleDbConnection, ByVal Values() As Object) As OleDbCommand
        Dim command As OleDbCommand = New OleDbCommand
        command.CommandText = sQuery
        command.CommandType = CommandType.Text
        command.Connection = Conn
        If Values IsNot Nothing Then
            For Each Value As Object In Values
                command.Parameters.AddWithValue("?", If(Value, DBNull.Value))
            Next
        End If
        Return command
    End Function

    Private Function RunNonQuery(ByVal ConnectionString As String, ByVal sQuery As String, ByVal Values() As Object) As Integer
        Using Conn As New OleDbConnection(ConnectionString)
            Conn.Open()
            Using command As OleDbCommand = NewCommand(sQuery, Conn, Values)
                Return command.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Private Function RunScalar(ByVal ConnectionString As String, ByVal sQuery As String, ByVal Values() As Object) As Object
        Using Conn As New OleDbConnection(ConnectionString)
            Conn.Open()
            Using command As OleDbCommand = NewCommand(sQuery, Conn, Values)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function RunReader(ByVal ConnectionString As String, ByVal sQuery As String, ByVal Values() As Object) As OleDbDataReader
        Dim Conn As New OleDbConnection(ConnectionString)
        Try
            Conn.Open()
            Dim command As OleDbCommand = NewCommand(sQuery, Conn, Values)
            Return command.ExecuteReader(CommandBehavior.CloseConnection)
        Catch ex As Exception
            Conn.Close()
            Throw
        End Try
    End Function

#End Region

End Module

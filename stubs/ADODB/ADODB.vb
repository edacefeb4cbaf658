' Stands in for ADODB (ActiveX Data Objects: Connection, Recordset, Fields, Field and the enums the
' program sets), over the System.Data.OleDb stand-in; a table opened by name takes new rows
' through AddNew / Fields(name).Value / Update, which writes one INSERT.
Imports System.Data.OleDb

Namespace Global.ADODB

    Public Enum ConnectModeEnum
        adModeUnknown = 0
        adModeRead = 1
        adModeWrite = 2
        adModeReadWrite = 3
    End Enum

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
        adLockBatchOptimistic = 4
    End Enum

    Public Enum CursorLocationEnum
        adUseNone = 1
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Class Connection
        Public Property Mode As ConnectModeEnum = ConnectModeEnum.adModeUnknown
        Public Property ConnectionString As String = ""
        Friend Inner As OleDbConnection

        ''' <summary>
        ''' UserID, Password and Options are ignored here, and Mode is never applied. ADO's Open
        ''' passes the user and password to the provider.
        ''' </summary>
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Inner = New OleDbConnection(Me.ConnectionString)
            Inner.Open()
        End Sub

        ''' <summary>Runs a statement; a query's rows come back as a Recordset on its first row.</summary>
        Public Function Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
            Using cmd As New OleDbCommand(CommandText, Inner)
                Using r As OleDbDataReader = cmd.ExecuteReader()
                    RecordsAffected = r.RecordsAffected
                    Dim rs As New Recordset
                    rs.Load(r)
                    Return rs
                End Using
            End Using
        End Function

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub
    End Class

    Public Class Field
        Public ReadOnly Property Name As String
        Public Property Value As Object

        Friend Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class Fields
        Implements IEnumerable

        Friend ReadOnly List As New List(Of Field)

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    For Each f As Field In List
                        If String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return f
                    Next
                    ' ADO reports an unknown field name as a COM error. This stub throws
                    ' IndexOutOfRangeException with the same message text instead.
                    Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal: " & CStr(Index))
                End If
                Return List(CInt(Index))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class Recordset
        Public Property ActiveConnection As Object
        Public Property CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly
        Public Property LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly
        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

        Private _names As New List(Of String)
        Private _rows As New List(Of Object())
        Private _pos As Integer
        Private _table As String
        Private _fields As New Fields
        Private _adding As Boolean

        Friend Sub Load(ByVal r As OleDbDataReader)
            _names.Clear()
            _rows.Clear()
            For i As Integer = 0 To r.FieldCount - 1
                _names.Add(r.GetName(i))
            Next
            While r.Read()
                Dim row(r.FieldCount - 1) As Object
                r.GetValues(row)
                _rows.Add(row)
            End While
            _pos = 0
            ShowRow()
        End Sub

        Private Sub ShowRow()
            _fields = New Fields
            For i As Integer = 0 To _names.Count - 1
                _fields.List.Add(New Field(_names(i), If(_pos < _rows.Count, _rows(_pos)(i), DBNull.Value)))
            Next
        End Sub

        ''' <summary>
        ''' Opens a table by name (rows are then added with AddNew and Update) or a SELECT
        ''' statement, on the connection given here or set in ActiveConnection.
        ''' </summary>
        Public Sub Open(Optional ByVal Source As Object = Nothing, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
            If ActiveConnection IsNot Nothing Then Me.ActiveConnection = ActiveConnection
            If CursorType <> CursorTypeEnum.adOpenUnspecified Then Me.CursorType = CursorType
            If LockType <> LockTypeEnum.adLockUnspecified Then Me.LockType = LockType
            Dim src As String = CStr(Source).Trim()
            Dim sql As String = src
            _table = Nothing
            ' A source without a space is taken as a table name. Such a table opens with its
            ' columns but no rows, so EOF is true at once. ADO would return the table's rows.
            If src.IndexOf(" "c) < 0 Then
                _table = src.Trim("["c, "]"c)
                ' only the columns: the program adds rows to a table it opens by name
                sql = "SELECT * FROM [" & _table & "] WHERE 1=0"
            End If
            Using cmd As New OleDbCommand(sql, Conn())
                Using r As OleDbDataReader = cmd.ExecuteReader()
                    Load(r)
                End Using
            End Using
        End Sub

        Private Function Conn() As OleDbConnection
            Dim c As Connection = TryCast(ActiveConnection, Connection)
            If c IsNot Nothing Then Return c.Inner
            Throw New InvalidOperationException("The Recordset has no open connection.")
        End Function

        Public ReadOnly Property Fields As Fields
            Get
                Return _fields
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return _fields(Index)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return _pos >= _rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            ' Past the last row this stub stays at EOF without complaint, whereas ADO raises an
            ' error when MoveNext is called at EOF.
            If _pos < _rows.Count Then _pos += 1
            ShowRow()
        End Sub

        Public Sub AddNew()
            _adding = True
            _pos = _rows.Count
            ShowRow()
        End Sub

        ''' <summary>Writes the new row: one INSERT of the fields that were given a value.</summary>
        Public Sub Update()
            ' Only a row begun with AddNew on a table is written. Edits to an existing row are
            ' dropped, and LockType is never checked. ADO would write the edited row and refuse
            ' updates on a read-only Recordset.
            If Not _adding OrElse _table Is Nothing Then Return
            Dim cols As New List(Of String)
            Dim marks As New List(Of String)
            Using cmd As New OleDbCommand("", Conn())
                For Each f As Field In _fields.List
                    If f.Value Is Nothing OrElse TypeOf f.Value Is DBNull Then Continue For
                    cols.Add("[" & f.Name & "]")
                    marks.Add("?")
                    cmd.Parameters.Add(New OleDbParameter(f.Name, f.Value))
                Next
                cmd.CommandText = "INSERT INTO [" & _table & "] (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", marks) & ")"
                cmd.ExecuteNonQuery()
            End Using
            Dim row(_names.Count - 1) As Object
            For i As Integer = 0 To _names.Count - 1
                row(i) = If(_fields(i).Value, DBNull.Value)
            Next
            _rows.Add(row)
            _adding = False
        End Sub

        Public Sub Close()
            _rows.Clear()
            _fields = New Fields
            _adding = False
        End Sub
    End Class

End Namespace

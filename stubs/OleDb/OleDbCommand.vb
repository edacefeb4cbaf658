' Stands in for System.Data.OleDb.OleDbCommand, OleDbParameter and OleDbParameterCollection (Jet
' OLE DB provider): the Jet SQL is translated (JetSql) and run by SQLite, '?' parameters in order.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _text As String = ""
        Private _type As CommandType = CommandType.Text
        Private _timeout As Integer = 30
        Private _conn As OleDbConnection
        Private _tran As OleDbTransaction
        Private ReadOnly _params As New OleDbParameterCollection
        Private _rowSource As UpdateRowSource = UpdateRowSource.Both
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _conn = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            CommandText = cmdText
            _conn = connection
            _tran = transaction
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer
            Get
                Return _timeout
            End Get
            Set(ByVal value As Integer)
                _timeout = value
            End Set
        End Property

        Public Overrides Property CommandType As CommandType
            Get
                Return _type
            End Get
            Set(ByVal value As CommandType)
                _type = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
            Set(ByVal value As OleDbConnection)
                _conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
            Set(ByVal value As DbConnection)
                _conn = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _tran
            End Get
            Set(ByVal value As OleDbTransaction)
                _tran = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _tran
            End Get
            Set(ByVal value As DbTransaction)
                _tran = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _rowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _rowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
            End Set
        End Property

        ''' <summary>
        ''' This stub's Cancel does nothing, while the real OleDbCommand tries to cancel the command
        ''' that is running on the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' This stub's Prepare does nothing and checks nothing, while the real OleDbCommand asks
        ''' the provider to prepare the statement and throws when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function


        ''' <summary>The statement SQLite runs, with this command's parameters bound; Nothing for a statement with nothing to do.</summary>
        Private Function Build() As SqliteCommand
            If _conn Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            If _conn.State <> ConnectionState.Open Then Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            Dim text As String = _text
            If _type = CommandType.TableDirect Then text = "SELECT * FROM [" & _text & "]"
            Dim tr As JetTranslation = JetSql.Translate(text, AddressOf _conn.Schema)
            If tr.IsNoOp Then Return Nothing
            Dim sc As New SqliteCommand(tr.Sql, _conn.Inner)
            sc.CommandTimeout = _timeout
            If _tran IsNot Nothing Then sc.Transaction = _tran.Inner
            ' Only the first Min(placeholders, parameters) values are bound here, so a placeholder
            ' with no value is not reported by this stub, while Jet through the real OleDbCommand
            ' fails with an OleDbException for a missing parameter value.
            For i As Integer = 0 To Math.Min(tr.ParamCount, _params.Count) - 1
                Dim sp As New SqliteParameter("@p" & i.ToString(CultureInfo.InvariantCulture))
                sp.Value = _params(i).SqliteValue()
                sc.Parameters.Add(sp)
            Next
            Return sc
        End Function

        Private Function Fail(ByVal ex As Exception) As Exception
            ' Only SQLite errors become OleDbException here, with SQLite's message and the command
            ' text appended, so messages and error codes differ from the Jet ones that the real
            ' OleDbCommand reports.
            If TypeOf ex Is SqliteException Then Return New OleDbException(ex.Message & " [" & _text & "]", ex)
            Return ex
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim sc As SqliteCommand = Build()
            If sc Is Nothing Then Return 0
            Try
                Return sc.ExecuteNonQuery()
            Catch ex As Exception
                Throw Fail(ex)
            Finally
                sc.Dispose()
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        ''' <summary>
        ''' Runs the statement and reads every row at once, so the reader holds no lock on the file
        ''' while it stays open. CloseConnection closes the connection when the reader is closed.
        ''' </summary>
        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim closeConn As OleDbConnection = If((behavior And CommandBehavior.CloseConnection) <> 0, _conn, Nothing)
            Dim sc As SqliteCommand = Build()
            If sc Is Nothing Then Return New OleDbDataReader(New String() {}, New String() {}, New Type() {}, New List(Of Object()), 0, closeConn)
            Try
                Using r As SqliteDataReader = sc.ExecuteReader()
                    Return OleDbDataReader.ReadAll(r, closeConn)
                End Using
            Catch ex As Exception
                Throw Fail(ex)
            Finally
                sc.Dispose()
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _type As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean
        Private _dir As ParameterDirection = ParameterDirection.Input
        Private _nullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _nullMapping As Boolean
        Private _version As DataRowVersion = DataRowVersion.Current
        Private _value As Object
        Private _precision As Byte
        Private _scale As Byte

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _name = name
            OleDbType = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            _size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.New(name, dataType, size)
            _sourceColumn = If(sourceColumn, "")
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _dir = direction
            _precision = precision
            _scale = scale
            _version = srcVersion
            _nullMapping = sourceColumnNullMapping
            _value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, direction, precision, scale, srcColumn, srcVersion, False, value)
            _nullable = isNullable
        End Sub

        ''' <summary>
        ''' Until OleDbType or DbType is set, this stub reports VarWChar whatever Value holds, while
        ''' the real OleDbParameter infers the type from Value, for example Integer for an Int32
        ''' value.
        ''' </summary>
        Public Property OleDbType As OleDbType
            Get
                Return _type
            End Get
            Set(ByVal value As OleDbType)
                _type = value
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _type
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.TinyInt, OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : Return DbType.Decimal
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : Return DbType.DateTime
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                ' DbType values that are not listed become VarWChar here, while the real
                ' OleDbParameter maps them to their own OleDb types, such as DbType.Guid to
                ' OleDbType.Guid; Date and DateTime both become OleDbType.Date here, unlike the
                ' real DBDate and DBTimeStamp.
                Select Case value
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Byte : OleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Decimal : OleDbType = OleDbType.Decimal
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Date, DbType.DateTime, DbType.DateTime2 : OleDbType = OleDbType.Date
                    Case DbType.Binary : OleDbType = OleDbType.VarBinary
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        ''' <summary>
        ''' ResetDbType here always falls back to VarWChar, while the real OleDbParameter goes back
        ''' to inferring the type from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
            _type = OleDbType.VarWChar
            _typeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _dir
            End Get
            Set(ByVal value As ParameterDirection)
                _dir = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _nullable
            End Get
            Set(ByVal value As Boolean)
                _nullable = value
            End Set
        End Property

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property Precision As Byte
            Get
                Return _precision
            End Get
            Set(ByVal value As Byte)
                _precision = value
            End Set
        End Property

        Public Overrides Property Scale As Byte
            Get
                Return _scale
            End Get
            Set(ByVal value As Byte)
                _scale = value
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _nullMapping
            End Get
            Set(ByVal value As Boolean)
                _nullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _version
            End Get
            Set(ByVal value As DataRowVersion)
                _version = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property


        Public Overrides Function ToString() As String
            Return _name
        End Function

        ''' <summary>
        ''' The value as SQLite stores it: dates as 'yyyy-MM-dd HH:mm:ss' text, Yes/No as 1/0,
        ''' money as Double; text handed to a date or number parameter is converted as Jet does.
        ''' </summary>
        Friend Function SqliteValue() As Object
            Dim v As Object = _value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If _typeSet AndAlso TypeOf v Is String Then
                Dim s As String = CStr(v)
                Select Case _type
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp, OleDbType.Filetime
                        Dim d As DateTime
                        If JetSql.TryParseDate(s, d) Then v = d
                    Case OleDbType.Integer, OleDbType.SmallInt, OleDbType.TinyInt, OleDbType.UnsignedTinyInt, OleDbType.BigInt
                        Dim n As Long
                        If Long.TryParse(s, NumberStyles.Integer, CultureInfo.CurrentCulture, n) Then v = n
                    Case OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric, OleDbType.Double, OleDbType.Single
                        Dim x As Double
                        If Double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, x) Then v = x
                    Case OleDbType.Boolean
                        Dim b As Boolean
                        If Boolean.TryParse(s, b) Then v = b
                End Select
            End If
            If TypeOf v Is DateTime Then Return JetSql.IsoDate(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            If TypeOf v Is Char Then Return v.ToString()
            If TypeOf v Is [Enum] Then Return Convert.ToInt32(v)
            Return v
        End Function
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Friend Sub New()
        End Sub

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' This stub accepts Nothing and a parameter that already belongs to another
            ' collection, while the real OleDbParameterCollection throws ArgumentNullException for
            ' Nothing and ArgumentException for a parameter that already belongs to a collection.
            _items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' An unknown name gives IndexOf -1, so the List indexer throws
                ' ArgumentOutOfRangeException here, while the real collection throws
                ' IndexOutOfRangeException saying that no parameter has that name.
                Return _items(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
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

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace

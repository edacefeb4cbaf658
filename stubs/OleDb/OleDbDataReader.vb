' Stands in for System.Data.OleDb.OleDbDataReader (Jet OLE DB provider): holds every row of the
' result, read at once from SQLite, with the .NET types Jet hands back.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _names As String()
        Private ReadOnly _declTypes As String()
        Private ReadOnly _types As Type()
        Private ReadOnly _rows As List(Of Object())
        Private ReadOnly _recordsAffected As Integer
        Private _closeConn As OleDbConnection
        Private _pos As Integer = -1
        Private _closed As Boolean

        Private Shared ReadOnly IsoDateText As New Regex("^\d{4}-\d{2}-\d{2}( \d{2}:\d{2}(:\d{2}(\.\d+)?)?)?$")

        Friend Sub New(ByVal names As String(), ByVal declTypes As String(), ByVal types As Type(), ByVal rows As List(Of Object()), ByVal recordsAffected As Integer, ByVal closeConn As OleDbConnection)
            _names = names
            _declTypes = declTypes
            _types = types
            _rows = rows
            _recordsAffected = recordsAffected
            _closeConn = closeConn
        End Sub

        ''' <summary>
        ''' Reads the whole result. Whole numbers come back as Int32 where they fit (AutoNumber keys,
        ''' COUNT, MAX), and dates that an expression returns as text come back as DateTime.
        ''' </summary>
        Friend Shared Function ReadAll(ByVal r As SqliteDataReader, ByVal closeConn As OleDbConnection) As OleDbDataReader
            Dim n As Integer = r.FieldCount
            Dim names(n - 1) As String
            Dim decl(n - 1) As String
            Dim types(n - 1) As Type
            For i As Integer = 0 To n - 1
                names(i) = r.GetName(i)
                decl(i) = ""
                Try
                    decl(i) = If(r.GetDataTypeName(i), "").ToUpperInvariant()
                Catch
                End Try
                Try
                    types(i) = r.GetFieldType(i)
                Catch
                    types(i) = GetType(Object)
                End Try
            Next
            Dim rows As New List(Of Object())
            While r.Read()
                Dim row(n - 1) As Object
                For i As Integer = 0 To n - 1
                    Dim v As Object
                    Try
                        v = r.GetValue(i)
                    Catch
                        ' text the declared type cannot read (e.g. a date in another format)
                        Try
                            Dim s As String = r.GetString(i)
                            Dim d As DateTime
                            If (decl(i).Contains("DATE") OrElse decl(i).Contains("TIME")) AndAlso JetSql.TryParseDate(s, d) Then
                                v = d
                            Else
                                v = s
                            End If
                        Catch
                            v = DBNull.Value
                        End Try
                    End Try
                    row(i) = If(v, DBNull.Value)
                Next
                rows.Add(row)
            End While
            For i As Integer = 0 To n - 1
                Dim allInt As Boolean = True, anyLong As Boolean = False, anyDouble As Boolean = False, allIso As Boolean = True, anyText As Boolean = False
                Dim firstType As Type = Nothing
                For Each row As Object() In rows
                    Dim v As Object = row(i)
                    If TypeOf v Is DBNull Then Continue For
                    If firstType Is Nothing Then firstType = v.GetType()
                    If TypeOf v Is Long Then
                        anyLong = True
                        If CLng(v) < Integer.MinValue OrElse CLng(v) > Integer.MaxValue Then allInt = False
                    End If
                    If TypeOf v Is Double Then anyDouble = True
                    If TypeOf v Is String Then
                        anyText = True
                        If Not IsoDateText.IsMatch(CStr(v)) Then allIso = False
                    Else
                        allIso = False
                    End If
                Next
                Dim exprColumn As Boolean = decl(i) = "" OrElse decl(i) = "INTEGER"
                If exprColumn AndAlso anyLong AndAlso anyDouble AndAlso Not anyText Then
                    For Each row As Object() In rows
                        If TypeOf row(i) Is Long Then row(i) = CDbl(CLng(row(i)))
                    Next
                    types(i) = GetType(Double)
                ElseIf (anyLong OrElse types(i) Is GetType(Long)) AndAlso allInt AndAlso (exprColumn OrElse Not anyText) Then
                    For Each row As Object() In rows
                        If TypeOf row(i) Is Long Then row(i) = CInt(CLng(row(i)))
                    Next
                    types(i) = GetType(Integer)
                ElseIf decl(i) = "" AndAlso anyText AndAlso allIso Then
                    For Each row As Object() In rows
                        If TypeOf row(i) Is String Then row(i) = JetSqlParseIso(CStr(row(i)))
                    Next
                    types(i) = GetType(DateTime)
                ElseIf firstType IsNot Nothing AndAlso decl(i) = "" Then
                    types(i) = firstType
                End If
                If types(i) Is Nothing Then types(i) = GetType(Object)
            Next
            r.Close()
            Return New OleDbDataReader(names, decl, types, rows, r.RecordsAffected, closeConn)
        End Function

        Private Shared Function JetSqlParseIso(ByVal s As String) As DateTime
            Dim d As DateTime
            JetSql.TryParseDate(s, d)
            Return d
        End Function

        Private Function Current() As Object()
            If _closed Then Throw New InvalidOperationException("Invalid attempt to read when the reader is closed.")
            If _pos < 0 OrElse _pos >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return _rows(_pos)
        End Function

        Public Overrides Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("Invalid attempt to call Read when the reader is closed.")
            If _pos < _rows.Count Then _pos += 1
            Return _pos < _rows.Count
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Length
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            _pos = _rows.Count
            Return False
        End Function

        Public Overrides Sub Close()
            _closed = True
            If _closeConn IsNot Nothing Then
                _closeConn.Close()
                _closeConn = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' The column's position: its name in any letter case; a name "Table.Column" also finds the
        ''' column by its own name, as Jet names the columns that two joined tables share.
        ''' </summary>
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i As Integer = 0 To _names.Length - 1
                If String.Equals(_names(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Dim dot As Integer = If(name, "").LastIndexOf("."c)
            If dot >= 0 Then
                Dim col As String = name.Substring(dot + 1)
                For i As Integer = 0 To _names.Length - 1
                    If String.Equals(_names(i), col, StringComparison.OrdinalIgnoreCase) Then Return i
                Next
            End If
            Throw New IndexOutOfRangeException(name)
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

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _types(ordinal).Name
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _types(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return Current()(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values As Object()) As Integer
            Dim row As Object() = Current()
            Dim n As Integer = Math.Min(values.Length, row.Length)
            Array.Copy(row, values, n)
            Return n
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return TypeOf Current()(ordinal) Is DBNull
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Byte(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim b As Byte() = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return b.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, b.Length - dataOffset)))
            Array.Copy(b, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer As Char(), ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim s As String = GetString(ordinal)
            If buffer Is Nothing Then Return s.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, s.Length - dataOffset)))
            s.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return New Guid(GetString(ordinal))
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>A plain schema table (name, position, type), enough for DataTable.Load.</summary>
        Public Overrides Function GetSchemaTable() As DataTable
            Dim t As New DataTable("SchemaTable")
            t.Columns.Add(SchemaTableColumn.ColumnName, GetType(String))
            t.Columns.Add(SchemaTableColumn.ColumnOrdinal, GetType(Integer))
            t.Columns.Add(SchemaTableColumn.ColumnSize, GetType(Integer))
            t.Columns.Add(SchemaTableColumn.DataType, GetType(Type))
            t.Columns.Add(SchemaTableColumn.AllowDBNull, GetType(Boolean))
            t.Columns.Add(SchemaTableColumn.IsKey, GetType(Boolean))
            t.Columns.Add(SchemaTableColumn.IsUnique, GetType(Boolean))
            t.Columns.Add(SchemaTableColumn.BaseColumnName, GetType(String))
            For i As Integer = 0 To _names.Length - 1
                t.Rows.Add(_names(i), i, -1, _types(i), True, False, False, _names(i))
            Next
            Return t
        End Function

    End Class

End Namespace

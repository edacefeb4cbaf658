' Stands in for the Jet/ACE OLE DB engine's SQL dialect: turns the Jet SQL the program sends into
' SQLite SQL at run time, so the program's own statements run unchanged over Mono.Data.Sqlite.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend Enum JetTokKind
        Space
        Word
        Str
        Num
        DateLit
        Param
        Sym
    End Enum

    Friend Class JetTok
        Public Kind As JetTokKind
        Public Text As String
        Public Value As String
        Public Bracketed As Boolean
        Public Sub New(ByVal k As JetTokKind, ByVal t As String, Optional ByVal v As String = Nothing)
            Kind = k
            Text = t
            Value = If(v, t)
        End Sub
    End Class

    ''' <summary>The table and column types of one database file, as declared in its schema.</summary>
    Friend Class JetSchema
        Public ReadOnly Tables As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        Public Function ColumnType(ByVal col As String, ByVal inTables As List(Of String)) As String
            For Each t As String In inTables
                Dim cols As Dictionary(Of String, String) = Nothing
                If Tables.TryGetValue(t, cols) AndAlso cols.ContainsKey(col) Then Return cols(col)
            Next
            If inTables.Count = 0 Then
                For Each cols As Dictionary(Of String, String) In Tables.Values
                    If cols.ContainsKey(col) Then Return cols(col)
                Next
            End If
            Return ""
        End Function

        Public Shared Function IsText(ByVal declType As String) As Boolean
            Dim t As String = declType.ToUpperInvariant()
            Return t.Contains("CHAR") OrElse t.Contains("TEXT") OrElse t.Contains("MEMO") OrElse t.Contains("CLOB")
        End Function
    End Class

    ''' <summary>The translation of one Jet statement. IsNoOp marks a statement SQLite has no use for.</summary>
    Friend Class JetTranslation
        Public Sql As String
        Public ParamCount As Integer
        Public IsNoOp As Boolean
    End Class

    Friend Module JetSql

        Private ReadOnly DateLike As New Regex("^\s*\d{1,4}[/.-]\d{1,2}[/.-]\d{1,4}(\s+\d{1,2}:\d{2}(:\d{2}(\.\d+)?)?(\s*[AaPp]\.?[Mm]\.?)?)?\s*$")
        Private ReadOnly TimeLike As New Regex("^\s*\d{1,2}:\d{2}(:\d{2})?(\s*[AaPp]\.?[Mm]\.?)?\s*$")
        Private ReadOnly FourDigits As New Regex("\d{4}")
        Public Const IsoFormat As String = "yyyy-MM-dd HH:mm:ss"

        ''' <summary>Formats a date the way every date is stored in the SQLite file.</summary>
        Public Function IsoDate(ByVal d As DateTime) As String
            Return d.ToString(IsoFormat, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Reads a date written in the current culture (as VB's CStr(Date) writes it), US or ISO.</summary>
        Public Function TryParseDate(ByVal s As String, ByRef d As DateTime) As Boolean
            If s Is Nothing Then Return False
            Dim st As DateTimeStyles = DateTimeStyles.AllowWhiteSpaces
            If DateTime.TryParseExact(s.Trim(), New String() {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF"}, CultureInfo.InvariantCulture, st, d) Then Return True
            If DateTime.TryParse(s, CultureInfo.CurrentCulture, st, d) Then Return True
            Return DateTime.TryParse(s, CultureInfo.InvariantCulture, st, d)
        End Function

        Private Function Quote(ByVal s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        Public Function Tokenize(ByVal sql As String) As List(Of JetTok)
            Dim toks As New List(Of JetTok)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                Dim j As Integer
                If Char.IsWhiteSpace(c) Then
                    j = i
                    While j < n AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Space, sql.Substring(i, j - i)))
                    i = j
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder
                    j = i + 1
                    While j < n
                        If sql(j) = c Then
                            If j + 1 < n AndAlso sql(j + 1) = c Then
                                sb.Append(c)
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(j))
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Str, Quote(sb.ToString()), sb.ToString()))
                    i = Math.Min(j + 1, n)
                ElseIf c = "#"c Then
                    j = sql.IndexOf("#"c, i + 1)
                    If j < 0 Then j = n
                    toks.Add(New JetTok(JetTokKind.DateLit, sql.Substring(i, Math.Min(j + 1, n) - i), sql.Substring(i + 1, j - i - 1)))
                    i = Math.Min(j + 1, n)
                ElseIf c = "["c OrElse c = "`"c Then
                    Dim close As Char = If(c = "["c, "]"c, "`"c)
                    j = sql.IndexOf(close, i + 1)
                    If j < 0 Then j = n
                    Dim t As New JetTok(JetTokKind.Word, sql.Substring(i, Math.Min(j + 1, n) - i), sql.Substring(i + 1, j - i - 1))
                    t.Bracketed = True
                    toks.Add(t)
                    i = Math.Min(j + 1, n)
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                    j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "$"c)
                        j += 1
                    End While
                    toks.Add(New JetTok(JetTokKind.Word, sql.Substring(i, j - i)))
                    i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    j = i
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j))
                            j += 1
                        End While
                    End If
                    toks.Add(New JetTok(JetTokKind.Num, sql.Substring(i, j - i)))
                    i = j
                ElseIf c = "?"c Then
                    toks.Add(New JetTok(JetTokKind.Param, "?"))
                    i += 1
                Else
                    Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "||" OrElse two = "!=" Then
                        toks.Add(New JetTok(JetTokKind.Sym, two))
                        i += 2
                    Else
                        toks.Add(New JetTok(JetTokKind.Sym, c.ToString()))
                        i += 1
                    End If
                End If
            End While
            Return toks
        End Function

        Private Function IsWord(ByVal t As JetTok, ByVal w As String) As Boolean
            Return t IsNot Nothing AndAlso t.Kind = JetTokKind.Word AndAlso Not t.Bracketed AndAlso String.Equals(t.Text, w, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function IsSym(ByVal t As JetTok, ByVal s As String) As Boolean
            Return t IsNot Nothing AndAlso t.Kind = JetTokKind.Sym AndAlso t.Text = s
        End Function

        ''' <summary>Index (into toks) of the parenthesis that closes the one at openIdx.</summary>
        Private Function MatchParen(ByVal toks As List(Of JetTok), ByVal openIdx As Integer) As Integer
            Dim depth As Integer = 0
            For k As Integer = openIdx To toks.Count - 1
                If IsSym(toks(k), "(") Then depth += 1
                If IsSym(toks(k), ")") Then
                    depth -= 1
                    If depth = 0 Then Return k
                End If
            Next
            Return -1
        End Function

        Private Function FirstTopComma(ByVal toks As List(Of JetTok), ByVal openIdx As Integer, ByVal closeIdx As Integer) As Integer
            Dim depth As Integer = 0
            For k As Integer = openIdx + 1 To closeIdx - 1
                If IsSym(toks(k), "(") Then depth += 1
                If IsSym(toks(k), ")") Then depth -= 1
                If depth = 0 AndAlso IsSym(toks(k), ",") Then Return k
            Next
            Return -1
        End Function

        ''' <summary>
        ''' Translates one Jet statement. getSchema is called only when the translation needs the
        ''' column types (text joined with +, dates and Yes/No values written as text).
        ''' </summary>
        Public Function Translate(ByVal sql As String, ByVal getSchema As Func(Of JetSchema)) As JetTranslation
            Dim res As New JetTranslation
            Dim all As List(Of JetTok) = Tokenize(sql)
            ' work on the tokens that are not white space; spacing is put back when joining
            Dim toks As New List(Of JetTok)
            For Each t As JetTok In all
                If t.Kind <> JetTokKind.Space Then toks.Add(t)
            Next
            While toks.Count > 0 AndAlso IsSym(toks(toks.Count - 1), ";")
                toks.RemoveAt(toks.Count - 1)
            End While
            If toks.Count = 0 Then
                res.IsNoOp = True
                Return res
            End If

            Dim first As String = toks(0).Text.ToUpperInvariant()
            Dim schema As JetSchema = Nothing
            Dim tables As New List(Of String)
            Dim schemaOf As Func(Of JetSchema) =
                Function()
                    If schema Is Nothing Then
                        schema = If(getSchema IsNot Nothing, getSchema(), Nothing)
                        If schema Is Nothing Then schema = New JetSchema
                        For Each t As JetTok In toks
                            If t.Kind = JetTokKind.Word AndAlso schema.Tables.ContainsKey(t.Value) AndAlso Not tables.Contains(t.Value) Then tables.Add(t.Value)
                        Next
                    End If
                    Return schema
                End Function

            ' ALTER TABLE t ALTER COLUMN: SQLite keeps no column lengths, so there is nothing to change.
            If first = "ALTER" AndAlso toks.Count > 4 AndAlso IsWord(toks(3), "ALTER") Then
                res.IsNoOp = True
                Return res
            End If

            ' DELETE * FROM t / DELETE t.* FROM t
            If first = "DELETE" AndAlso toks.Count > 2 Then
                If IsSym(toks(1), "*") Then
                    toks.RemoveAt(1)
                ElseIf toks.Count > 4 AndAlso toks(1).Kind = JetTokKind.Word AndAlso IsSym(toks(2), ".") AndAlso IsSym(toks(3), "*") Then
                    toks.RemoveRange(1, 3)
                End If
            End If

            ' SELECT [DISTINCT] TOP n ... -> ... LIMIT n
            Dim limit As String = Nothing
            If first = "SELECT" Then
                Dim k As Integer = 1
                If k < toks.Count AndAlso (IsWord(toks(k), "DISTINCT") OrElse IsWord(toks(k), "DISTINCTROW") OrElse IsWord(toks(k), "ALL")) Then
                    ' Jet's DISTINCTROW drops rows whose fields in the underlying tables all
                    ' repeat, while DISTINCT compares only the selected columns, so a query
                    ' selecting fewer columns than its tables hold can return fewer rows here than
                    ' under Jet.
                    If IsWord(toks(k), "DISTINCTROW") Then toks(k).Text = "DISTINCT"
                    k += 1
                End If
                ' Jet's TOP n with ORDER BY also returns every row tied with the last one; LIMIT n
                ' returns exactly n rows.
                If k + 1 < toks.Count AndAlso IsWord(toks(k), "TOP") AndAlso toks(k + 1).Kind = JetTokKind.Num Then
                    limit = toks(k + 1).Text
                    toks.RemoveRange(k, 2)
                End If
            End If

            ' the INSERT column that each value of the VALUES list goes to
            Dim insertCol As New Dictionary(Of Integer, String)
            If first = "INSERT" Then
                Dim open1 As Integer = toks.FindIndex(Function(t) IsSym(t, "("))
                If open1 > 0 Then
                    Dim close1 As Integer = MatchParen(toks, open1)
                    Dim cols As New List(Of String)
                    For k As Integer = open1 + 1 To close1 - 1
                        If toks(k).Kind = JetTokKind.Word AndAlso (IsSym(toks(k + 1), ",") OrElse k + 1 = close1) Then cols.Add(toks(k).Value)
                    Next
                    Dim vIdx As Integer = toks.FindIndex(close1 + 1, Function(t) IsWord(t, "VALUES"))
                    If vIdx > 0 AndAlso vIdx + 1 < toks.Count AndAlso IsSym(toks(vIdx + 1), "(") Then
                        Dim close2 As Integer = MatchParen(toks, vIdx + 1)
                        Dim depth As Integer = 0
                        Dim pos As Integer = 0
                        For k As Integer = vIdx + 2 To close2 - 1
                            If IsSym(toks(k), "(") Then depth += 1
                            If IsSym(toks(k), ")") Then depth -= 1
                            If depth = 0 AndAlso IsSym(toks(k), ",") Then
                                pos += 1
                            ElseIf depth = 0 AndAlso pos < cols.Count Then
                                insertCol(k) = cols(pos)
                            End If
                        Next
                    End If
                End If
            End If

            ' the column a literal is compared with or assigned to, when the statement says it
            Dim contextType As Func(Of Integer, String) =
                Function(k As Integer) As String
                    Dim col As String = Nothing
                    If insertCol.ContainsKey(k) Then
                        col = insertCol(k)
                    ElseIf k >= 2 Then
                        Dim op As JetTok = toks(k - 1)
                        If op.Kind = JetTokKind.Sym AndAlso (op.Text = "=" OrElse op.Text = "<>" OrElse op.Text = "<" OrElse op.Text = ">" OrElse op.Text = "<=" OrElse op.Text = ">=") AndAlso toks(k - 2).Kind = JetTokKind.Word Then
                            col = toks(k - 2).Value
                        End If
                    End If
                    If col Is Nothing Then Return ""
                    Return schemaOf().ColumnType(col, tables).ToUpperInvariant()
                End Function

            Dim isTextOperand As Func(Of Integer, Boolean) =
                Function(k As Integer) As Boolean
                    If k < 0 OrElse k >= toks.Count Then Return False
                    Dim t As JetTok = toks(k)
                    If t.Kind = JetTokKind.Str Then Return True
                    If t.Kind = JetTokKind.Word Then
                        ' a qualified name Table.Column: look at the column part
                        If k + 2 < toks.Count AndAlso IsSym(toks(k + 1), ".") AndAlso toks(k + 2).Kind = JetTokKind.Word Then t = toks(k + 2)
                        Return JetSchema.IsText(schemaOf().ColumnType(t.Value, tables))
                    End If
                    Return False
                End Function

            Dim paramNo As Integer = 0
            For k As Integer = 0 To toks.Count - 1
                Dim t As JetTok = toks(k)
                Select Case t.Kind
                    Case JetTokKind.Param
                        t.Text = "@p" & paramNo.ToString(CultureInfo.InvariantCulture)
                        paramNo += 1
                    Case JetTokKind.DateLit
                        Dim d As DateTime
                        ' Jet reads # literals as month/day/year whatever the locale; TryParseDate
                        ' tries ISO first, then the current culture, so under a day-first culture
                        ' #03/04/2020# is read here as 3 April rather than 4 March.
                        If TryParseDate(t.Value, d) Then
                            t.Text = Quote(IsoDate(d))
                        Else
                            t.Text = Quote(t.Value)
                        End If
                        t.Kind = JetTokKind.Str
                    Case JetTokKind.Str
                        Dim v As String = t.Value
                        If DateLike.IsMatch(v) AndAlso FourDigits.IsMatch(v) Then
                            Dim ct As String = contextType(k)
                            If ct = "" OrElse ct.Contains("DATE") OrElse ct.Contains("TIME") Then
                                Dim d As DateTime
                                If TryParseDate(v, d) Then t.Text = Quote(IsoDate(d))
                            End If
                        ElseIf TimeLike.IsMatch(v) Then
                            Dim ct As String = contextType(k)
                            Dim d As DateTime
                            If (ct.Contains("DATE") OrElse ct.Contains("TIME")) AndAlso DateTime.TryParse(v, CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, d) Then
                                t.Text = Quote(IsoDate(New DateTime(1899, 12, 30).Add(d.TimeOfDay)))
                            End If
                        ElseIf String.Equals(v, "True", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(v, "False", StringComparison.OrdinalIgnoreCase) Then
                            If contextType(k) = "BIT" Then t.Text = If(String.Equals(v, "True", StringComparison.OrdinalIgnoreCase), "1", "0")
                        End If
                    Case JetTokKind.Word
                        If Not t.Bracketed Then
                            Dim w As String = t.Text.ToUpperInvariant()
                            ' Jet's True is -1; here TRUE becomes 1 and FALSE 0, so a comparison
                            ' with -1 finds no match in rows written this way.
                            If w = "TRUE" Then
                                t.Text = "1"
                            ElseIf w = "FALSE" Then
                                t.Text = "0"
                            ElseIf w = "@@IDENTITY" Then
                                t.Text = "last_insert_rowid()"
                            End If
                        End If
                    Case JetTokKind.Sym
                        ' Jet's & treats a Null operand as empty text, while SQLite's || gives
                        ' NULL when either side is NULL, so joining with a missing value yields
                        ' NULL here instead of the other text.
                        If t.Text = "&" Then
                            t.Text = "||"
                        ElseIf t.Text = "+" AndAlso k > 0 Then
                            ' + joins text in Jet; it is || in SQLite
                            Dim prev As Integer = k - 1
                            If isTextOperand(prev) OrElse isTextOperand(k + 1) Then t.Text = "||"
                        End If
                End Select
            Next
            res.ParamCount = paramNo

            ' Jet functions SQLite spells differently
            For k As Integer = 0 To toks.Count - 2
                Dim t As JetTok = toks(k)
                If t.Kind <> JetTokKind.Word OrElse t.Bracketed OrElse Not IsSym(toks(k + 1), "(") Then Continue For
                If k > 0 AndAlso IsSym(toks(k - 1), ".") Then Continue For
                Dim close As Integer = MatchParen(toks, k + 1)
                If close < 0 Then Continue For
                Select Case t.Text.ToUpperInvariant()
                    Case "MONTH", "YEAR", "DAY", "HOUR", "MINUTE", "SECOND"
                        Dim f As String = "%m"
                        Select Case t.Text.ToUpperInvariant()
                            Case "YEAR" : f = "%Y"
                            Case "DAY" : f = "%d"
                            Case "HOUR" : f = "%H"
                            Case "MINUTE" : f = "%M"
                            Case "SECOND" : f = "%S"
                        End Select
                        t.Text = "CAST(strftime('" & f & "',"
                        toks(k + 1).Text = ""
                        toks(close).Text = ") AS INTEGER)"
                    Case "NOW", "DATE", "TIME"
                        If close = k + 2 Then
                            Select Case t.Text.ToUpperInvariant()
                                Case "NOW" : t.Text = Quote(IsoDate(DateTime.Now))
                                Case "DATE" : t.Text = Quote(IsoDate(DateTime.Today))
                                Case "TIME" : t.Text = Quote(IsoDate(New DateTime(1899, 12, 30).Add(DateTime.Now.TimeOfDay)))
                            End Select
                            toks(k + 1).Text = ""
                            toks(close).Text = ""
                        End If
                    Case "NZ"
                        t.Text = "ifnull"
                        If FirstTopComma(toks, k + 1, close) < 0 Then toks(close).Text = ",'')"
                    Case "ISNULL"
                        ' Jet's IsNull gives -1 for true; the SQLite IS NULL test gives 1.
                        t.Text = "(("
                        toks(k + 1).Text = ""
                        toks(close).Text = ") IS NULL)"
                    Case "UCASE" : t.Text = "upper"
                    Case "LCASE" : t.Text = "lower"
                    Case "LEN" : t.Text = "length"
                    Case "MID" : t.Text = "substr"
                    Case "LEFT", "RIGHT"
                        Dim comma As Integer = FirstTopComma(toks, k + 1, close)
                        If comma > 0 Then
                            If t.Text.ToUpperInvariant() = "LEFT" Then
                                toks(comma).Text = ",1,"
                            Else
                                toks(comma).Text = ",-("
                                toks(close).Text = "))"
                            End If
                            t.Text = "substr"
                        End If
                    Case "CSTR"
                        t.Text = "CAST(" : toks(k + 1).Text = "" : toks(close).Text = " AS TEXT)"
                    ' Jet's CInt and CLng round to the nearest whole number, halves to even, while
                    ' CAST AS INTEGER drops the fraction: 2.7 gives 3 under Jet and 2 here.
                    Case "CINT", "CLNG"
                        t.Text = "CAST(" : toks(k + 1).Text = "" : toks(close).Text = " AS INTEGER)"
                    ' CCur in Jet gives a fixed-point Currency with four decimals; here it is a
                    ' binary floating-point REAL, so sums of money values can carry rounding
                    ' error.
                    Case "CDBL", "CSNG", "CCUR", "VAL"
                        t.Text = "CAST(" : toks(k + 1).Text = "" : toks(close).Text = " AS REAL)"
                End Select
            Next

            ' Jet type names in CREATE TABLE and ALTER TABLE ... ADD
            If first = "CREATE" AndAlso toks.Count > 3 AndAlso IsWord(toks(1), "TABLE") Then
                Dim open1 As Integer = toks.FindIndex(Function(x) IsSym(x, "("))
                If open1 > 0 Then
                    Dim close1 As Integer = MatchParen(toks, open1)
                    Dim depth As Integer = 0
                    Dim startItem As Boolean = True
                    For k As Integer = open1 + 1 To close1 - 1
                        If IsSym(toks(k), "(") Then depth += 1
                        If IsSym(toks(k), ")") Then depth -= 1
                        If depth = 0 AndAlso IsSym(toks(k), ",") Then
                            startItem = True
                        ElseIf depth = 0 AndAlso startItem Then
                            startItem = False
                            Dim w As String = toks(k).Text.ToUpperInvariant()
                            If w <> "PRIMARY" AndAlso w <> "CONSTRAINT" AndAlso w <> "UNIQUE" AndAlso w <> "FOREIGN" AndAlso w <> "CHECK" AndAlso k + 1 < close1 Then
                                MapType(toks, k + 1, close1)
                            End If
                        End If
                    Next
                End If
            ElseIf first = "ALTER" AndAlso toks.Count > 4 AndAlso IsWord(toks(3), "ADD") Then
                Dim k As Integer = 4
                If IsWord(toks(k), "COLUMN") Then k += 1
                If k + 1 < toks.Count Then MapType(toks, k + 1, toks.Count)
            End If

            ' join the tokens again, keeping the white space of the statement
            Dim sb As New StringBuilder
            Dim kept As New HashSet(Of JetTok)(toks)
            For Each t As JetTok In all
                If t.Kind = JetTokKind.Space Then
                    sb.Append(" "c)
                ElseIf kept.Contains(t) Then
                    sb.Append(t.Text)
                End If
            Next
            If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
            res.Sql = sb.ToString().Trim()
            While res.Sql.EndsWith(";")
                res.Sql = res.Sql.Substring(0, res.Sql.Length - 1).TrimEnd()
            End While
            Return res
        End Function

        ''' <summary>Rewrites the Jet type name at toks(k) (with its size, if any) as the SQLite type the reader maps back.</summary>
        Private Sub MapType(ByVal toks As List(Of JetTok), ByVal k As Integer, ByVal endIdx As Integer)
            Dim t As JetTok = toks(k)
            If t.Kind <> JetTokKind.Word Then Return
            Dim nextWord As String = ""
            Dim afterSize As Integer = k + 1
            If afterSize < endIdx AndAlso IsSym(toks(afterSize), "(") Then
                Dim c As Integer = MatchParen(toks, afterSize)
                If c > 0 Then afterSize = c + 1
            End If
            If afterSize < endIdx AndAlso toks(afterSize).Kind = JetTokKind.Word Then nextWord = toks(afterSize).Text.ToUpperInvariant()
            Dim hasCollate As Boolean = False
            For m As Integer = afterSize To endIdx - 1
                If IsSym(toks(m), ",") Then Exit For
                If IsWord(toks(m), "COLLATE") Then hasCollate = True
            Next
            ' COLLATE NOCASE makes text compare without regard to case as Jet does, but SQLite
            ' folds only the ASCII letters A to Z, so accented letters still compare by case.
            Dim nocase As String = If(hasCollate, "", " COLLATE NOCASE")
            Select Case t.Text.ToUpperInvariant()
                Case "TEXT", "CHAR", "VARCHAR", "NVARCHAR", "STRING", "ALPHANUMERIC"
                    If afterSize = k + 1 Then
                        t.Text = "VARCHAR(255)" & nocase
                    Else
                        t.Text = "VARCHAR"
                        toks(afterSize - 1).Text = ")" & nocase
                    End If
                Case "MEMO", "LONGTEXT", "LONGCHAR", "NOTE"
                    t.Text = "MEMO" & nocase
                Case "INTEGER", "LONG", "INT", "INTEGER4"
                    If nextWord <> "PRIMARY" Then t.Text = "INT"
                Case "SHORT", "INTEGER2" : t.Text = "SMALLINT"
                Case "BYTE", "INTEGER1" : t.Text = "TINYINT"
                Case "SINGLE", "FLOAT4", "IEEESINGLE" : t.Text = "REAL"
                Case "DOUBLE", "FLOAT", "FLOAT8", "NUMBER", "IEEEDOUBLE" : t.Text = "DOUBLE"
                Case "MONEY" : t.Text = "CURRENCY"
                Case "DATE", "TIME", "TIMESTAMP" : t.Text = "DATETIME"
                Case "YESNO", "LOGICAL", "LOGICAL1", "BOOLEAN" : t.Text = "BIT"
                ' Jet numbers a COUNTER(seed, increment) column from its seed in steps of its
                ' increment; the size list blanked below drops both, so SQLite numbers from 1 in
                ' steps of 1, and the column also becomes the table's primary key, which Jet does
                ' not imply.
                Case "COUNTER", "AUTOINCREMENT", "IDENTITY"
                    If afterSize > k + 1 Then
                        For m As Integer = k + 1 To afterSize - 1
                            toks(m).Text = ""
                        Next
                    End If
                    t.Text = "INTEGER PRIMARY KEY AUTOINCREMENT"
            End Select
        End Sub

    End Module

End Namespace

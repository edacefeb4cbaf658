Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Sends e-mail through the school's SMTP server and writes the HTML parts that the e-mails
''' carry: confirmations, receipts, statements, tax credit statements and registration forms.
''' Each Write function returns a block that callers append to the message body.
''' </summary>
Public Class _mailManager

#Region "Sending"

    ''' <summary>
    ''' Sends one message and returns a text for the user: it contains "success" only when the
    ''' server accepted the message. With SplitAddresses, ToAddr and CcAddr may hold several
    ''' addresses separated by "," or ";". Credentials are given when the school's e-mail setup
    ''' asks for authentication (oGlobal.EMailAuth), over TLS unless the port is 25. LogFile 1
    ''' appends the send to Documents\EMailLog.txt in INIPath.
    ''' </summary>
    Public Function sendEMail(ByVal FromAddr As String, ByVal ToAddr As String, ByVal Subject As String, ByVal Body As String, _
                              ByVal Server As String, ByVal Account As String, ByVal Password As String, ByVal Port As String, _
                              ByVal LogFile As Integer, ByVal isHTML As Boolean, ByVal SplitAddresses As Boolean, ByVal CcAddr As String, _
                              Optional ByVal Attachments() As String = Nothing, Optional ByVal MsgNo As String = "1", Optional ByVal MsgCount As String = "1", Optional ByVal BccAddr As String = "") As String
        Dim Result As String
        ' Port falls back to 25 when it is not numeric or is zero or negative. For example, "" or
        ' "0" gives 25 and "587" gives 587.
        Dim PortNo As Integer = 25
        If IsNumeric(Port) AndAlso CInt(Port) > 0 Then PortNo = CInt(Port)
        ' Any failure while building the addresses or attachments, or while sending, ends in the
        ' Catch. The function then returns an explanatory text instead of throwing, and the
        ' logging below still runs.
        Try
            ' Disposing the message also disposes its attachments, which releases the files they
            ' opened.
            Using Message As New MailMessage
                Message.From = New MailAddress(FromAddr)
                ' MailAddress throws a FormatException on a malformed address. That exception is
                ' caught below and reported as "not sent", so nothing is sent to any recipient.
                addAddresses(Message.To, ToAddr, SplitAddresses)
                addAddresses(Message.CC, CcAddr, SplitAddresses)
                addAddresses(Message.Bcc, BccAddr, SplitAddresses)
                Message.Subject = Subject
                Message.Body = Body
                Message.IsBodyHtml = isHTML
                If Attachments IsNot Nothing Then
                    For Each FileName As String In Attachments
                        ' Empty entries and paths that do not exist are skipped without notice, so
                        ' the message still goes out without them.
                        If Not String.IsNullOrEmpty(FileName) AndAlso IO.File.Exists(FileName) Then
                            Message.Attachments.Add(New Attachment(FileName))
                        End If
                    Next
                End If
                Using Client As New SmtpClient(Server, PortNo)
                    ' Credentials are set only when authentication is configured and an account
                    ' name is given. Otherwise the client sends anonymously and EnableSsl keeps
                    ' its default of off.
                    If oGlobal.EMailAuth > 0 AndAlso Not String.IsNullOrEmpty(Account) Then
                        Client.Credentials = New NetworkCredential(Account, Password)
                        ' TLS is on for every port except 25. For example, 587 or 465 enables SSL,
                        ' while 25 sends in plain text even with credentials.
                        Client.EnableSsl = (PortNo <> 25)
                    End If
                    Client.Send(Message)
                End Using
            End Using
            ' This is reached only when Send returned without throwing, so "success" in the text
            ' means the server accepted the message.
            Result = "Email message sent successfully."
        Catch ex As Exception
            Result = "Email message not sent: " & ex.Message
            ' The inner message, when present, is added because it usually carries the underlying
            ' cause of the outer exception.
            If ex.InnerException IsNot Nothing Then Result &= " " & ex.InnerException.Message
        End Try

        ' Logging runs after the send and records the final Result, so failed attempts are logged
        ' too. MsgNo/MsgCount let a batch show, for example, "3/20" on each line.
        If LogFile = 1 Then
            Try
                Dim LogPath As String = oGlobal.INIPath & "\Documents"
                ' CreateDirectory does nothing when the folder already exists, so this is needed
                ' only for the first log write.
                IO.Directory.CreateDirectory(LogPath)
                IO.File.AppendAllText(LogPath & "\EMailLog.txt", Now.ToString & "  " & MsgNo & "/" & MsgCount & "  " & Server & ":" & PortNo & _
                                      "  From: " & FromAddr & "  To: " & ToAddr & "  Cc: " & CcAddr & "  Subject: " & Subject & "  " & Result & vbCrLf)
            Catch ex As Exception
                ' A failed log write does not change whether the message was sent. It only appends
                ' a second line to the text returned to the user.
                Result &= vbCr & "Log not written: " & ex.Message
            End Try
        End If
        Return Result
    End Function

    ''' <summary>
    ''' The e-mail addresses of the school's users.
    ''' </summary>
    Public Function getUserEMailAddresses(ByVal SchID As Integer) As OleDbDataReader
        ' The open reader is returned to the caller, who must close it. Rows whose EMail is empty
        ' or NULL are left out, because NULL<>'' is not true in SQL.
        Return __DataBaseCore.ExecQueryReturnDR("SELECT UserName, EMail FROM Users WHERE SchID=? AND EMail<>'' ORDER BY UserName", SchID)
    End Function

#End Region

#Region "Messages"

    ''' <summary>
    ''' The classes each active student of the account is enrolled in. The long form is a table
    ''' per student with the monthly tuition and the school's confirmation note; the short form
    ''' one line per class. Tuition, teacher, description and requirements are included on
    ''' request.
    ''' </summary>
    Public Function WriteCfirm(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal LongForm As Boolean, ByVal IncTuition As Boolean, _
                               ByVal IncDesc As Boolean, ByVal IncReq As Boolean, ByVal IncTeacher As Boolean) As String
        Dim html As New System.Text.StringBuilder
        ' Each message part starts with a rule, the school header and the account's name and
        ' address block.
        html.Append("<hr />" & schoolHeader() & "<h3>Class Confirmation</h3>" & accountBlock(AcctID))
        ' Students come in activeStudents order. A student with no classes still gets a name
        ' heading and, in long form, a table with only its header row.
        For Each Stu As KeyValuePair(Of Integer, String) In activeStudents(AcctID)
            html.Append("<p><b>" & Enc(Stu.Value) & "</b></p>")
            ' Only roster rows whose class belongs to this school are read. They are ordered by
            ' day number and then time, so the week reads in calendar order.
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Class.ClType, Class.ClLevel, Class.ClDay, Class.ClStart, Class.ClStop, Class.ClRoom, Class.ClInstructor, " & _
                    "Class.ClDescription, Class.ClRequirements, ClRoster.Tuition FROM ClRoster INNER JOIN Class ON ClRoster.ClID=Class.ClID " & _
                    "WHERE ClRoster.StuID=? AND Class.SchID=? ORDER BY Class.ClDayNo, Class.ClTime", Stu.Key, SchID)
                ' The optional header cells are driven by the same flags as the row cells added in
                ' the loop, which keeps the columns aligned.
                If LongForm Then
                    html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Class</th><th>Day</th><th>Time</th><th>Room</th>")
                    If IncTeacher Then html.Append("<th>Teacher</th>")
                    If IncTuition Then html.Append("<th>Tuition</th>")
                    html.Append("</tr>")
                End If
                While dr.Read
                    ' Text turns NULL columns into "", so a class with no level shows just its
                    ' type.
                    Dim ClName As String = Text(dr.Item("ClType")) & " " & Text(dr.Item("ClLevel"))
                    Dim ClTime As String = Text(dr.Item("ClStart")) & " - " & Text(dr.Item("ClStop"))
                    Dim Extra As String = ""
                    ' Extra is already encoded and carries <br /> tags. It is therefore appended
                    ' unencoded: inside the class cell in long form, after the line in short form.
                    If IncDesc AndAlso Text(dr.Item("ClDescription")).Length > 0 Then Extra &= "<br />" & Enc(Text(dr.Item("ClDescription")))
                    If IncReq AndAlso Text(dr.Item("ClRequirements")).Length > 0 Then Extra &= "<br />Requirements: " & Enc(Text(dr.Item("ClRequirements")))
                    If LongForm Then
                        html.Append("<tr><td>" & Enc(ClName) & Extra & "</td><td>" & Enc(Text(dr.Item("ClDay"))) & "</td><td>" & Enc(ClTime) & "</td><td>" & Enc(Text(dr.Item("ClRoom"))) & "</td>")
                        If IncTeacher Then html.Append("<td>" & Enc(Text(dr.Item("ClInstructor"))) & "</td>")
                        If IncTuition Then html.Append("<td align=""right"">" & Money(dr.Item("Tuition")) & "</td>")
                        html.Append("</tr>")
                    Else
                        ' In short form the whole line is encoded in one piece. The double spaces
                        ' between parts collapse to single spaces when the HTML renders.
                        html.Append(Enc(ClName & "  " & Text(dr.Item("ClDay")) & " " & ClTime & "  Room " & Text(dr.Item("ClRoom"))))
                        If IncTeacher Then html.Append("  " & Enc(Text(dr.Item("ClInstructor"))))
                        If IncTuition Then html.Append("  " & Money(dr.Item("Tuition")))
                        html.Append(Extra & "<br />")
                    End If
                End While
                If LongForm Then html.Append("</table>")
            End Using
        Next
        ' The monthly total comes from Account.MTuition, not from adding up the roster tuition
        ' rows shown above.
        If LongForm Then
            If IncTuition Then
                Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT MTuition FROM Account WHERE AcctID=?", AcctID)
                    If dr.Read Then html.Append("<p>Monthly tuition: " & Money(dr.Item("MTuition")) & "</p>")
                End Using
            End If
            ' The confirmation note appears only in long form, and note() adds nothing when it is
            ' blank.
            html.Append(note(oGlobal.School.ConfirmNote))
        End If
        Return html.ToString
    End Function

    ''' <summary>
    ''' The receipt for one payment or refund: its amount, the charges it was applied to and the
    ''' account balance.
    ''' </summary>
    Public Function WriteReceipt(ByVal AcctID As Integer, ByVal PmtID As Integer, ByVal RDate As Date) As String
        Dim html As New System.Text.StringBuilder
        ' PmtID is the TID of the payment or refund row in Trans.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT TDate, TDesc, ChkNo, Amount, Type FROM Trans WHERE TID=?", PmtID)
            ' An unknown PmtID returns "" with no header. The Using block still disposes the
            ' reader on this early return.
            If Not dr.Read Then Return ""
            html.Append("<hr />" & schoolHeader())
            ' Type "R" titles the receipt as a refund; any other value gives a payment receipt.
            html.Append("<h3>" & If(Text(dr.Item("Type")) = "R", "Refund Receipt", "Payment Receipt") & "</h3>")
            ' A year of 1900 or earlier, such as 1/1/1900, means "no date", and the date line is
            ' omitted.
            If RDate.Year > 1900 Then html.Append("<p>" & RDate.ToShortDateString & "</p>")
            html.Append(accountBlock(AcctID))
            html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Date</th><th>Description</th><th>Reference</th><th>Amount</th></tr>")
            ' Math.Abs prints the amount without its sign whatever the sign stored in Trans. For
            ' example, -50 shows as 50.00.
            html.Append("<tr><td>" & CDate(dr.Item("TDate")).ToShortDateString & "</td><td>" & Enc(Text(dr.Item("TDesc"))) & "</td><td>" & Enc(Text(dr.Item("ChkNo"))) & _
                        "</td><td align=""right"">" & Money(Math.Abs(CDec(dr.Item("Amount")))) & "</td></tr>")
        End Using
        ' Each TransPair row records part of this payment applied to one charge. These rows go
        ' into the same table, under the payment line, oldest charge first.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Trans.TDate, Trans.TDesc, TransPair.Amount, TransPair.STax FROM TransPair INNER JOIN Trans ON TransPair.ChgID=Trans.TID " & _
                                                                      "WHERE TransPair.PmtID=? ORDER BY Trans.TDate, Trans.TID", PmtID)
            While dr.Read
                Dim Desc As String = Text(dr.Item("TDesc"))
                ' An STax of 1 or 2 replaces the charge description with School.ST1Desc or
                ' ST2Desc. Any other value keeps TDesc, including empty, since Val("") is 0.
                Select Case Val(Text(dr.Item("STax")))
                    Case 1
                        Desc = oGlobal.School.ST1Desc
                    Case 2
                        Desc = oGlobal.School.ST2Desc
                End Select
                html.Append("<tr><td>" & CDate(dr.Item("TDate")).ToShortDateString & "</td><td>Applied to: " & Enc(Desc) & "</td><td></td><td align=""right"">" & _
                            Money(Math.Abs(CDec(dr.Item("Amount")))) & "</td></tr>")
            End While
        End Using
        ' The table is closed only after both readers, because the applied-to rows share it with
        ' the payment row.
        html.Append("</table>")
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Balance FROM Account WHERE AcctID=?", AcctID)
            ' This is the account's balance at the time the receipt is written, not as of the
            ' payment date.
            If dr.Read Then html.Append("<p>Account balance: " & Money(dr.Item("Balance")) & "</p>")
        End Using
        html.Append(note(oGlobal.School.ReceiptNote))
        Return html.ToString
    End Function

    ''' <summary>
    ''' The account statement for SDate to EDate. StmtType "" lists every transaction of the
    ''' period; "B" the open charges and payments and "C" the open charges up to EDate, the latter
    ''' narrowed to ChargeCode (and LateFeeCode) unless it is "0000". ItemBalance shows each
    ''' item's open balance instead of a running balance.
    ''' </summary>
    Public Function WriteStmt(ByVal AcctID As Integer, ByVal SDate As Date, ByVal EDate As Date, ByVal ItemBalance As Boolean, ByVal IncStudents As Boolean, _
                              ByVal StmtType As String, ByVal ChargeCode As String, ByVal LateFeeCode As String, ByVal StmtNote As String, ByVal PayTerms As String) As String
        Dim html As New System.Text.StringBuilder
        Dim Title As String = oGlobal.School.StmtTitle
        ' A blank school statement title falls back to "Statement".
        If String.IsNullOrWhiteSpace(Title) Then Title = "Statement"
        html.Append("<hr />" & schoolHeader() & "<h3>" & Enc(Title) & "</h3>")
        html.Append("<p>" & SDate.ToShortDateString & " - " & EDate.ToShortDateString & "</p>" & accountBlock(AcctID))
        If IncStudents Then
            Dim Names As New List(Of String)(activeStudents(AcctID).Values)
            If Names.Count > 0 Then html.Append("<p>Students: " & Enc(String.Join(", ", Names)) & "</p>")
        End If

        ' Balance starts at 0. Only the full listing (StmtType "") seeds it with the opening
        ' balance; for "B" and "C" it just accumulates the listed items.
        Dim Balance As Decimal = 0
        ' Voided transactions are excluded from every statement type.
        Dim SQL As String = "SELECT TDate, TDesc, Amount, Balance FROM Trans WHERE AcctID=? AND Status<>'V'"
        Dim Values As New List(Of Object)
        Values.Add(AcctID)
        Select Case StmtType
            Case "B"
                ' An item counts as open when its own balance lies outside ±0.009, which ignores
                ' sub-cent residue. For example, 0.004 is excluded, while 12.50 and -5.00 are
                ' included, so credits appear as well as charges.
                SQL &= " AND (Balance>0.009 OR Balance<-0.009) AND TDate<?"
                ' Using TDate before the day after EDate includes all of EDate even when TDate
                ' carries a time. For example, EDate 3/31 becomes TDate<4/1.
                Values.Add(EDate.Date.AddDays(1))
            Case "C"
                SQL &= " AND Type='C' AND Balance>0.009 AND TDate<?"
                Values.Add(EDate.Date.AddDays(1))
                ' "0000" means every charge code. Any other code keeps charges with that GL number
                ' or with LateFeeCode, and the two parameters are added in the same order as the
                ' placeholders.
                If ChargeCode <> "0000" Then
                    SQL &= " AND (GLNo=? OR GLNo=?)"
                    Values.Add(ChargeCode)
                    Values.Add(LateFeeCode)
                End If
            ' The full listing covers SDate through the end of EDate. The placeholders are filled
            ' in the order AcctID, start, end.
            Case Else
                SQL &= " AND TDate>=? AND TDate<?"
                Values.Add(SDate.Date)
                Values.Add(EDate.Date.AddDays(1))
                ' The opening balance is the sum of all non-void amounts before SDate. With no
                ' earlier rows the SUM is NULL and Balance stays 0.
                Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT SUM(Amount) AS Opening FROM Trans WHERE AcctID=? AND Status<>'V' AND TDate<?", AcctID, SDate.Date)
                    If dr.Read AndAlso Not IsDBNull(dr.Item("Opening")) Then Balance = CDec(dr.Item("Opening"))
                End Using
        End Select

        html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Date</th><th>Description</th><th>Charges</th><th>Payments/Credits</th><th>Balance</th></tr>")
        ' The "Previous balance" row appears only on the full listing, the only type that has an
        ' opening balance.
        If StmtType = "" Then html.Append("<tr><td></td><td>Previous balance</td><td></td><td></td><td align=""right"">" & Money(Balance) & "</td></tr>")
        Dim OpenTotal As Decimal = 0
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR(SQL & " ORDER BY TDate, TID", Values.ToArray)
            While dr.Read
                Dim Amount As Decimal = CDec(dr.Item("Amount"))
                Dim ItemOpen As Decimal = CDec(dr.Item("Balance"))
                ' Balance is a running total of signed amounts, while OpenTotal adds up each
                ' item's own open balance. Which one is shown depends on ItemBalance and StmtType.
                Balance += Amount
                OpenTotal += ItemOpen
                ' Positive amounts go to Charges and negative ones to Payments/Credits without
                ' their sign. A zero amount leaves both cells empty.
                html.Append("<tr><td>" & CDate(dr.Item("TDate")).ToShortDateString & "</td><td>" & Enc(Text(dr.Item("TDesc"))) & "</td><td align=""right"">" & _
                            If(Amount > 0, Money(Amount), "") & "</td><td align=""right"">" & If(Amount < 0, Money(-Amount), "") & "</td><td align=""right"">" & _
                            Money(If(ItemBalance, ItemOpen, Balance)) & "</td></tr>")
            End While
        End Using
        html.Append("</table>")
        ' The full listing shows the running closing balance; "B" and "C" show the sum of open
        ' items. For example, an opening of 100, a charge of 50 and a payment of -80 give 70 due.
        html.Append("<p><b>Balance due: " & Money(If(StmtType = "", Balance, OpenTotal)) & "</b></p>")
        html.Append(note(StmtNote) & note(PayTerms))
        Return html.ToString
    End Function

    ''' <summary>
    ''' The payments made on the account from FromDate to ToDate, for a tax credit claim, with the
    ''' school's tax ID and note. "" when there were no payments.
    ''' </summary>
    Public Function WriteTaxC(ByVal AcctID As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As String
        Dim Rows As New System.Text.StringBuilder
        Dim Total As Decimal = 0
        ' Only non-void type 'P' rows are read. The end bound is the day after ToDate, so payments
        ' made on ToDate are included.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT TDate, TDesc, ChkNo, Amount FROM Trans WHERE AcctID=? AND Type='P' AND Status<>'V' AND TDate>=? AND TDate<? ORDER BY TDate, TID", _
                                                                      AcctID, FromDate.Date, ToDate.Date.AddDays(1))
            While dr.Read
                ' Payments are shown and totalled without their sign. For example, -40 and -60
                ' give a total of 100.00.
                Dim Amount As Decimal = Math.Abs(CDec(dr.Item("Amount")))
                Total += Amount
                Rows.Append("<tr><td>" & CDate(dr.Item("TDate")).ToShortDateString & "</td><td>" & Enc(Text(dr.Item("TDesc"))) & "</td><td>" & Enc(Text(dr.Item("ChkNo"))) & _
                            "</td><td align=""right"">" & Money(Amount) & "</td></tr>")
            End While
        End Using
        ' The rows are built before any header, so an account with no payments yields "" rather
        ' than an empty statement.
        If Rows.Length = 0 Then Return ""

        Dim html As New System.Text.StringBuilder
        html.Append("<hr />" & schoolHeader())
        ' The tax ID line is written only when the school has one set.
        If Not String.IsNullOrWhiteSpace(oGlobal.School.STaxID) Then html.Append("<p>Tax ID: " & Enc(oGlobal.School.STaxID) & "</p>")
        html.Append("<h3>Tax Credit Statement</h3><p>" & FromDate.ToShortDateString & " - " & ToDate.ToShortDateString & "</p>" & accountBlock(AcctID))
        Dim Names As New List(Of String)(activeStudents(AcctID).Values)
        If Names.Count > 0 Then html.Append("<p>Students: " & Enc(String.Join(", ", Names)) & "</p>")
        html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Date</th><th>Description</th><th>Reference</th><th>Amount</th></tr>")
        html.Append(Rows.ToString)
        ' The total row closes the table opened above. Its cell count matches the four header
        ' columns.
        html.Append("<tr><td></td><td><b>Total paid</b></td><td></td><td align=""right""><b>" & Money(Total) & "</b></td></tr></table>")
        html.Append(note(oGlobal.School.TaxCreditNote))
        Return html.ToString
    End Function

    ''' <summary>
    ''' The registration form without classes: the account's addresses and contacts and each
    ''' active student's details, dated RDate unless it is 1/1/1900.
    ''' </summary>
    Public Function WriteRegNoClasses(ByVal AcctID As Integer, ByVal RDate As Date) As String
        Dim html As New System.Text.StringBuilder
        html.Append("<hr />" & schoolHeader() & "<h3>Registration Form</h3>")
        ' As on the receipt, a year of 1900 or earlier omits the date line.
        If RDate.Year > 1900 Then html.Append("<p>" & RDate.ToShortDateString & "</p>")
        ' SELECT * is read by name below, so the Account table must have the P1/P2 and E1 to E4
        ' column sets. Item throws on a missing column name.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Account WHERE AcctID=?", AcctID)
            If dr.Read Then
                html.Append("<p><b>" & Enc(Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))) & "</b><br />" & Enc(Text(dr.Item("Address"))) & "<br />" & _
                            Enc(Text(dr.Item("City")) & ", " & Text(dr.Item("State")) & " " & Text(dr.Item("ZipCode"))) & "<br />Phone: " & Enc(Text(dr.Item("Phone"))) & _
                            "<br />EMail: " & Enc(Text(dr.Item("EMail"))) & "</p>")
                html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Contact</th><th>Name</th><th>Phone</th><th>Work</th><th>Cell</th><th>EMail</th></tr>")
                ' Both parent rows are always written, even when their fields are blank.
                For Each P As String In New String() {"P1", "P2"}
                    html.Append("<tr><td>Parent</td><td>" & Enc(Text(dr.Item(P & "Name"))) & "</td><td>" & Enc(Text(dr.Item(P & "Phone"))) & "</td><td>" & Enc(Text(dr.Item(P & "Work"))) & _
                                "</td><td>" & Enc(Text(dr.Item(P & "Cell"))) & "</td><td>" & Enc(Text(dr.Item(P & "EMail"))) & "</td></tr>")
                Next
                ' Emergency contacts appear only when their name is non-empty. Their Work, Cell
                ' and EMail cells stay blank.
                For Each E As String In New String() {"E1", "E2", "E3", "E4"}
                    If Text(dr.Item(E & "Name")).Length > 0 Then
                        html.Append("<tr><td>Emergency</td><td>" & Enc(Text(dr.Item(E & "Name"))) & "</td><td>" & Enc(Text(dr.Item(E & "Phone"))) & "</td><td></td><td></td><td></td></tr>")
                    End If
                Next
                html.Append("</table>")
            End If
        End Using
        ' Status=0 is the same "active" filter used by activeStudents.
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName, BirthDate, Gender, School, Grade, DrName, DrPhone, Allergies, OtherMed FROM Student " & _
                                                                      "WHERE AcctID=? AND Status=0 ORDER BY FName", AcctID)
            html.Append("<table border=""1"" cellpadding=""3"" cellspacing=""0""><tr><th>Student</th><th>Birth Date</th><th>Gender</th><th>School</th><th>Grade</th><th>Doctor</th><th>Allergies / Medical</th></tr>")
            While dr.Read
                Dim BirthDate As String = ""
                ' A NULL birth date, or one in 1900 or earlier, is shown as an empty cell.
                If Not IsDBNull(dr.Item("BirthDate")) AndAlso CDate(dr.Item("BirthDate")).Year > 1900 Then BirthDate = CDate(dr.Item("BirthDate")).ToShortDateString
                ' A true Gender shows Female; false or NULL shows Male.
                Dim Gender As String = If(Not IsDBNull(dr.Item("Gender")) AndAlso CBool(dr.Item("Gender")), "Female", "Male")
                html.Append("<tr><td>" & Enc(Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))) & "</td><td>" & BirthDate & "</td><td>" & Gender & "</td><td>" & _
                            Enc(Text(dr.Item("School"))) & "</td><td>" & Enc(Text(dr.Item("Grade"))) & "</td><td>" & Enc(Text(dr.Item("DrName")) & " " & Text(dr.Item("DrPhone"))) & _
                            "</td><td>" & Enc(Text(dr.Item("Allergies")) & " " & Text(dr.Item("OtherMed"))) & "</td></tr>")
            End While
            html.Append("</table>")
        End Using
        html.Append(note(oGlobal.School.RegistrationNote))
        Return html.ToString
    End Function

#End Region

#Region "Private"

    Private Sub addAddresses(ByVal List As MailAddressCollection, ByVal Addresses As String, ByVal SplitAddresses As Boolean)
        If String.IsNullOrWhiteSpace(Addresses) Then Return
        If SplitAddresses Then
            For Each Address As String In Addresses.Split(New Char() {","c, ";"c})
                If Address.Trim.Length > 0 Then List.Add(New MailAddress(Address.Trim))
            Next
        Else
            List.Add(New MailAddress(Addresses.Trim))
        End If
    End Sub

    ''' <summary>
    ''' Each school field is HTML-encoded. City, state and zip share one line, formatted as "City,
    ''' ST Zip".
    ''' </summary>
    Private Function schoolHeader() As String
        With oGlobal.School
            Return "<p><b>" & Enc(.SName) & "</b><br />" & Enc(.SAddress) & "<br />" & Enc(.SCity & ", " & .SState & " " & .SZip) & "<br />" & Enc(.SPhone) & "</p>"
        End With
    End Function

    ''' <summary>
    ''' Returns "" when the account does not exist, so callers simply print no address block.
    ''' </summary>
    Private Function accountBlock(ByVal AcctID As Integer) As String
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName, Address, City, State, ZipCode FROM Account WHERE AcctID=?", AcctID)
            If Not dr.Read Then Return ""
            Return "<p>" & Enc(Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))) & "<br />" & Enc(Text(dr.Item("Address"))) & "<br />" & _
                   Enc(Text(dr.Item("City")) & ", " & Text(dr.Item("State")) & " " & Text(dr.Item("ZipCode"))) & "</p>"
        End Using
    End Function

    ''' <summary>
    ''' The account's active students: StuID and "First Last".
    ''' </summary>
    Private Function activeStudents(ByVal AcctID As Integer) As Dictionary(Of Integer, String)
        ' The dictionary is keyed by StuID, and Add throws if a StuID repeats. Values are "First
        ' Last" with NULL parts treated as "".
        Dim Students As New Dictionary(Of Integer, String)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT StuID, FName, LName FROM Student WHERE AcctID=? AND Status=0 ORDER BY FName", AcctID)
            While dr.Read
                Students.Add(CInt(dr.Item("StuID")), Text(dr.Item("FName")) & " " & Text(dr.Item("LName")))
            End While
        End Using
        Return Students
    End Function

    ''' <summary>
    ''' Encoding happens before CRLF pairs become &lt;br /&gt; tags, so the tags survive. A lone LF
    ''' is left as it is.
    ''' </summary>
    Private Function note(ByVal NoteText As String) As String
        If String.IsNullOrWhiteSpace(NoteText) Then Return ""
        Return "<p>" & Enc(NoteText).Replace(vbCrLf, "<br />" & vbCrLf) & "</p>"
    End Function

    ''' <summary>
    ''' NULL and DBNull print as 0 with two decimals. Other values are converted with CDec and
    ''' formatted to two decimals under the current culture, such as 1234.5 giving "1,234.50" under
    ''' en-US settings.
    ''' </summary>
    Private Shared Function Money(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return FormatNumber(0, 2)
        Return FormatNumber(CDec(Value), 2)
    End Function

    ''' <summary>
    ''' Nothing encodes as "". HtmlEncode escapes &lt;, &gt;, &amp; and quotes, so database text
    ''' cannot add markup.
    ''' </summary>
    Private Shared Function Enc(ByVal Value As String) As String
        Return WebUtility.HtmlEncode(If(Value, ""))
    End Function

    ''' <summary>
    ''' NULL columns become "", so callers can concatenate and test Length without null checks.
    ''' </summary>
    Private Shared Function Text(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

#End Region

End Class

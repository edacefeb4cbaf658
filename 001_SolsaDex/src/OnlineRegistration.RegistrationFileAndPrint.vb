' Turns saved online-registration files into a printed report. btnPrint_Click opens the .reg file
' named on the form and calls ReadFile once per record. After each call it writes that record's
' account, parents, contacts, note, students and classes to Registrations.txt, ending the record
' with a form feed. ReadFile and the report code share the form's fields and per-student arrays,
' which is why ClearRegistration runs before each ReadFile. The finished text is read back into
' stringToPrint, and printDocument1_PrintPage uses it up page by page, breaking at each form feed.
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    'Student Table


    Public Sub ReadFile(ByRef strm As StreamReader)

        Dim i, count, c As Integer

        ' Reads lines until an "!End" line or the end of the stream, so one call fills the form's
        ' fields for a single registration and leaves the reader at the start of the next one.
        ' btnPrint_Click relies on this to loop record by record. Each line is a tag, a comma,
        ' then values taken by successive GetField calls in a fixed order.
        Do While strm.EndOfStream = False
            Dim MyField As String       'Used to hold current field name

            Dim ReadString As String
            ReadString = strm.ReadLine

            ' Splits off the tag. For "!Card1,12345", InStr gives 7, eq becomes 6, MyField is
            ' "!Card1" and ReadString keeps ",12345", comma included. A line without a comma, such
            ' as "!End", gets eq = Len + 1 - 1, so the whole line is the tag and ReadString
            ' becomes empty.
            Dim eq As Integer
            eq = InStr(ReadString, ",")
            If eq = 0 Then eq = Len(ReadString) + 1
            eq = eq - 1

            MyField = Mid$(ReadString, 1, eq)              'Extract data type (Field) code
            ReadString = Mid$(ReadString, eq + 1)              'Save a/cs and remove from MyString

            Select Case MyField

                Case "!Account"

                    'Initialize card numbers and account number
                    Card1 = "00000"
                    Card2 = "00000"
                    Card3 = "00000"
                    Card4 = "00000"
                    CurAcctNo = "00000"

                    ' Each value is cut to a fixed maximum length with Mid$ and trimmed before it
                    ' is stored.
                    AFName = Trim(Mid$(GetField(ReadString), 1, 20))
                    ALName = Trim(Mid$(GetField(ReadString), 1, 25))
                    AAddress = Trim(Mid$(GetField(ReadString), 1, 35))
                    ACity = Trim(Mid$(GetField(ReadString), 1, 20))
                    AState = Trim(Mid$(GetField(ReadString), 1, 3))
                    AZip = Trim(Mid$(GetField(ReadString), 1, 10))
                    APhone = Trim(Mid$(GetField(ReadString), 1, 14))
                    AEMail = Trim(Mid$(GetField(ReadString), 1, 255))

                    ' count is the index of the current student; -1 makes the first "!Student"
                    ' line land at index 0.
                    count = -1

                Case "!Parent1"
                    P1Name = Trim(Mid$(GetField(ReadString), 1, 25))
                    P1Phone = Trim(Mid$(GetField(ReadString), 1, 14))
                    P1Cell = Trim(Mid$(GetField(ReadString), 1, 14))

                Case "!Parent2"
                    P2Name = Trim(Mid$(GetField(ReadString), 1, 25))
                    P2Phone = Trim(Mid$(GetField(ReadString), 1, 14))
                    P2Cell = Trim(Mid$(GetField(ReadString), 1, 14))

                Case "!Emergency1"
                    E1Name = Mid$(GetField(ReadString), 1, 25)
                    E1Phone = Mid$(GetField(ReadString), 1, 14)

                Case "!Emergency2"
                    E2Name = Mid$(GetField(ReadString), 1, 25)
                    E2Phone = Mid$(GetField(ReadString), 1, 14)

                Case "!Emergency3"
                    E3Name = Mid$(GetField(ReadString), 1, 25)
                    E3Phone = Mid$(GetField(ReadString), 1, 14)

                Case "!Emergency4"
                    E4Name = Mid$(GetField(ReadString), 1, 25)
                    E4Phone = Mid$(GetField(ReadString), 1, 14)

                Case "!Card1"
                    Card1 = GetField(ReadString).PadRight(5, "0"c)

                Case "!Card2"
                    Card2 = GetField(ReadString).PadRight(5, "0"c)

                Case "!Card3"
                    Card3 = GetField(ReadString).PadRight(5, "0"c)

                Case "!Card4"
                    Card4 = GetField(ReadString).PadRight(5, "0"c)

                Case "!CVV"

                Case "!Pterms"
                    ' PTerm picks which billing-frequency label's text becomes PaymentTerm. Values
                    ' outside 1 to 9 leave PaymentTerm as it was, and CInt throws on non-numeric
                    ' text.
                    PTerm = CInt(GetField(ReadString))
                    Select Case PTerm
                        Case 1
                            PaymentTerm = BillFreq1.Text
                        Case 2
                            PaymentTerm = BillFreq2.Text
                        Case 3
                            PaymentTerm = BillFreq3.Text
                        Case 4
                            PaymentTerm = BillFreq4.Text
                        Case 5
                            PaymentTerm = BillFreq5.Text
                        Case 6
                            PaymentTerm = BillFreq6.Text
                        Case 7
                            PaymentTerm = BillFreq7.Text
                        Case 8
                            PaymentTerm = BillFreq8.Text
                        Case 9
                            PaymentTerm = BillFreq9.Text
                    End Select

                Case "!Acctnote"
                    ' A "|" in the saved text stands for a line break and is turned back into CR
                    ' LF; allergy and medical text get the same treatment.
                    AcctNote = GetField(ReadString).Replace("|", Chr(13) & Chr(10))


                Case "!Student"

                    ' Each "!Student" opens a new slot, and later "!Allergy", "!Medical",
                    ' "!Doctor" and "!Class" lines apply to it until the next student. Address
                    ' fields are copied from the account. NoClasses of -1 means no classes, so the
                    ' printing loop For j = 0 To -1 runs zero times. c restarts the class index.
                    count += 1

                    SID(count) = 0
                    SFName(count) = Trim(Mid(GetField(ReadString), 1, 20))
                    SLName(count) = Trim(Mid(GetField(ReadString), 1, 25))
                    SAddress(count) = AAddress
                    SCity(count) = ACity
                    SState(count) = AState
                    SZip(count) = AZip
                    SPhone(count) = Mid(GetField(ReadString), 1, 14)
                    SCell(count) = Mid(GetField(ReadString), 1, 14)
                    SEMail(count) = Mid(GetField(ReadString), 1, 255)
                    SBDate(count) = Mid(GetField(ReadString), 1, 10)
                    SGender(count) = Mid(GetField(ReadString), 1, 1)
                    SSchool(count) = Mid(GetField(ReadString), 1, 20)
                    SGrade(count) = Mid(GetField(ReadString), 1, 2)

                    NoClasses(count) = -1
                    NoofStudents = count
                    c = 0
                Case "!Allergy"
                    SAllergy(count) = Mid(GetField(ReadString), 1, 255)
                    SAllergy(count) = SAllergy(count).Replace("|", Chr(13) & Chr(10))

                Case "!Medical"
                    SMedical(count) = Mid(GetField(ReadString), 1, 255)
                    SMedical(count) = SMedical(count).Replace("|", Chr(13) & Chr(10))

                Case "!Doctor"
                    SDrName(count) = Mid(GetField(ReadString), 1, 25)
                    SDrPhone(count) = Mid(GetField(ReadString), 1, 14)

                Case "!Class"
                    ' Get classes
                    If c < 20 Then
                        ' Only class slots 0 to 19 are stored, and NoClasses keeps the last filled
                        ' index. Any further class is reported in a message box and dropped,
                        ' though c still advances.
                        ClassNo(count, c) = CInt(GetField(ReadString))
                        NoClasses(count) = c
                    Else
                        MsgBox("Class: " & c & ReadString & vbCrLf & "Only 20 classes supported.", vbInformation, "Student: " & SFName(count) & " (Class Request)")
                    End If
                    c = c + 1
                Case "!End"
                    CCardNo = ""
                    CCExpDate = ""
                    ' If any card part still equals the "00000" set at "!Account", the record ends
                    ' here with CCardNo and CCExpDate left empty.
                    If Card1 = "00000" Or Card2 = "00000" Or Card3 = "00000" Or Card4 = "00000" Then Exit Do
                    ' The four parts are interleaved by position. With Card1 "AEIMw", Card2
                    ' "BFJNx", Card3 "CGKOy" and Card4 "DHLPz", positions 1 to 4 give
                    ' "ABCDEFGHIJKLMNOP".
                    For i = 1 To 4
                        CCardNo = CCardNo & Mid(Card1, i, 1)
                        CCardNo = CCardNo & Mid(Card2, i, 1)
                        CCardNo = CCardNo & Mid(Card3, i, 1)
                        CCardNo = CCardNo & Mid(Card4, i, 1)
                    Next

                    ' A number starting with "3" keeps only its first 15 characters.
                    If Mid(CCardNo, 1, 1) = "3" Then CCardNo = Mid(CCardNo, 1, 15)

                    ' CCTrail is the last four characters of the assembled number. The fifth
                    ' characters of the four parts form CCExpDate, which is "wxyz" in the example
                    ' above.
                    CCTrail = Strings.Right(CCardNo, 4)
                    CCExpDate = Strings.Right(Card1, 1)
                    CCExpDate = CCExpDate & Strings.Right(Card2, 1)
                    CCExpDate = CCExpDate & Strings.Right(Card3, 1)
                    CCExpDate = CCExpDate & Strings.Right(Card4, 1)
                    Exit Do
            End Select
        Loop

        Exit Sub
    End Sub

    ''' <summary>
    ''' Builds the whole report in Registrations.txt under the Documents folder of oGlobal.INIPath,
    ''' overwriting any earlier copy because append is False. It then shows a print dialog and
    ''' prints the file. c and cr are reused for every class lookup.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim rdr As StreamReader = Nothing
        Dim cWriter As StreamWriter

        Dim c As New _classManager
        Dim cr As New ClassRec

        Dim registeredClass As String = oGlobal.INIPath & "\" & RegFileName.Text & ".reg"
        Dim i, j As Integer
        Dim classLine As String

        Try
            rdr = My.Computer.FileSystem.OpenTextFileReader(registeredClass) 'Read file with registration
            cWriter = My.Computer.FileSystem.OpenTextFileWriter(oGlobal.INIPath & "\Documents\Registrations.txt", False)
        Catch exc As Exception
            ' If the reader opened but the writer failed, the reader is closed before leaving.
            If rdr IsNot Nothing Then rdr.Close()
            MsgBox("Printing Error: " & vbCr & exc.Message, MsgBoxStyle.Information, "Print Registrations")
            Exit Sub
        End Try
        Try
        Do While rdr.EndOfStream = False
            ' ClearRegistration must run first because ReadFile only sets the fields whose tags
            ' appear in the record.
            ClearRegistration()
            ReadFile(rdr)
            ' With no account name, P1Name is split at its last space. For "Mary Ann Smith",
            ' LastIndexOf gives 8, AFName is "Mary Ann", and Mid from position 10 gives "Smith"; k
            ' + 2 turns the zero-based space index into the one-based position after it. With no
            ' space, k becomes the length, so the whole name goes to AFName and ALName is empty.
            If AFName = "" And ALName = "" Then
                Dim k As Integer
                k = P1Name.LastIndexOf(" ")
                If k <= 0 Then k = P1Name.Length
                AFName = Strings.Left(P1Name, k)
                ALName = Mid(P1Name, k + 2)
            End If

            cWriter.WriteLine(" ")
            cWriter.WriteLine(" ")
            cWriter.WriteLine(Space(10) & oGlobal.School.SName)
            cWriter.WriteLine(Space(10) & oGlobal.School.SessionName.PadRight(60) & Now.Date.ToShortDateString())
            cWriter.WriteLine(Space(10) & StrDup(80, "_"))
            cWriter.WriteLine(" ")
            cWriter.WriteLine(Space(10) & "Account: " & AFName & " " & ALName)
            cWriter.WriteLine(Space(10) & "Address: " & AAddress)
            cWriter.WriteLine(Space(10) & "         " & ACity & ", " & AState & "  " & AZip)
            cWriter.WriteLine(Space(10) & "Phone:   " & APhone)
            cWriter.WriteLine(Space(10) & "E-Mail:  " & AEMail)
            cWriter.WriteLine(Space(10) & "Parent1: " & P1Name)
            cWriter.WriteLine(Space(10) & "P1 Phone: " & P1Phone.PadRight(14) & "  P1 Cell: " & P1Cell.PadRight(14))
            If P2Name <> "" Then
                cWriter.WriteLine(Space(10) & "Parent2: " & P2Name)
                cWriter.WriteLine(Space(10) & "P2 Phone: " & P2Phone.PadRight(14) & "  P2 Cell: " & P2Cell.PadRight(14))
            End If
            If E1Name <> "" Or E2Name <> "" Or E3Name <> "" Or E4Name <> "" Then
                cWriter.WriteLine(Space(10) & "Emergency Contacts: ")
            End If
            If E1Name <> "" Then cWriter.WriteLine(Space(15) & E1Name.PadRight(45) & "Phone: " & E1Phone)
            If E2Name <> "" Then cWriter.WriteLine(Space(15) & E2Name.PadRight(45) & "Phone: " & E2Phone)
            If E3Name <> "" Then cWriter.WriteLine(Space(15) & E3Name.PadRight(45) & "Phone: " & E3Phone)
            If E4Name <> "" Then cWriter.WriteLine(Space(15) & E4Name.PadRight(45) & "Phone: " & E4Phone)
            If PTerm > 0 Then
                cWriter.WriteLine(" ")
                cWriter.WriteLine(Space(10) & "Billing Terms:  " & PaymentTerm)
            End If

            'Print account note
            If Len(AcctNote) > 0 Then
                cWriter.WriteLine(" ")
                cWriter.WriteLine(Space(10) & "Account Note:")
                ' Adding 15 spaces after every CR LF indents the note's later lines to match its
                ' first.
                cWriter.WriteLine(Space(15) & Replace(AcctNote, vbCrLf, vbCrLf & Space(15)) & vbCrLf)
            End If

            cWriter.WriteLine(" ")

            ' NoofStudents holds the last student index, so a value of 0 prints one student.
            For i = 0 To NoofStudents
                cWriter.WriteLine(Space(10) & "Student " & i + 1 & ": " & SFName(i) & " " & SLName(i))
                cWriter.WriteLine(Space(10) & "Phone:     " & SPhone(i))
                cWriter.WriteLine(Space(10) & "EMail:     " & SEMail(i))
                cWriter.WriteLine(Space(10) & "Birthdate: " & SBDate(i).PadRight(20) & " Gender: " & SGender(i))
                cWriter.WriteLine(Space(10) & "School:    " & SSchool(i).PadRight(20) & " Grade: " & SGrade(i))
                cWriter.WriteLine(Space(10) & "Doctor:    " & SDrName(i).PadRight(30) & " Dr. Phone: " & SDrPhone(i))
                cWriter.WriteLine(Space(10) & "Allergies: " & SAllergy(i))
                cWriter.WriteLine(Space(10) & "Medical:   " & SMedical(i))

                'Write requested classes to the registrations report
                cWriter.WriteLine(Space(12) & "Class  Description                    Lvl Room Day Start")
                ' Column widths 7, 31, 4 and 5 line up with the header above. A class ID that
                ' getClassFromID does not find prints a not-found line instead.
                For j = 0 To NoClasses(i)
                    If c.getClassFromID(ClassNo(i, j), cr) = True Then
                        classLine = cr.ClType.PadRight(7) & cr.ClDescription.PadRight(31) & cr.ClLevel.PadRight(4) & cr.ClRoom.PadRight(5) & cr.ClDay & " " & cr.ClStart
                    Else
                        classLine = "Class number: " & ClassNo(i, j) & " was not found."
                    End If
                    cWriter.WriteLine(Space(12) & classLine)
                Next
                cWriter.WriteLine(" ")
            Next
            ' The form feed ends each registration, and printDocument1_PrintPage starts a new page
            ' after it.
            cWriter.WriteLine(vbFormFeed)

        Loop
        Finally
        ' Finally closes both files even when writing throws. The exception still leaves the
        ' handler, so nothing is printed.
        rdr.Close()
        cWriter.Close()
        End Try

        'Now print that file
        Dim PSett As New PrinterSettings
        Dim objPrintDialog As New PrintDialog

        PrintDocument1.DocumentName = "Registrations.txt"

        ' The report is read back whole into stringToPrint, which the PrintPage handler uses up;
        ' an empty file stops here.
        rdr = My.Computer.FileSystem.OpenTextFileReader(oGlobal.INIPath & "\Documents\Registrations.txt")
        stringToPrint = rdr.ReadToEnd
        If stringToPrint.Length = 0 Then
            rdr.Close()
            Exit Sub
        End If
        ' Drops the last character, the LF of the CR LF written after the final form feed, so the
        ' text ends with the form feed and a CR.
        stringToPrint = Strings.Left(stringToPrint, stringToPrint.Length - 1)
        rdr.Close()

        Try
            objPrintDialog.AllowSelection = True
            objPrintDialog.AllowSomePages = True
            'Here is where the print dialog box is actually displayed. 
            If objPrintDialog.ShowDialog() = DialogResult.OK Then
                ' The chosen printer's settings are copied to PrintDocument1 before Print, which
                ' raises PrintPage once per page.
                PrintDocument1.PrinterSettings = objPrintDialog.PrinterSettings
                PrintDocument1.DefaultPageSettings = objPrintDialog.PrinterSettings.DefaultPageSettings
                PrintDocument1.Print()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox("Exception during Print Registrations:" & Chr(13) & "File: " & oGlobal.INIPath & "\Documents\Registrations.txt" & Chr(13) & ex.Message, MsgBoxStyle.Information, "PrintDocument1.Print")
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Prints up to the next form feed, or as much as fits inside the margins when the text before
    ''' it does not fit. With no form feed left, it prints as much as MeasureString
    ''' fits inside the margins.
    ''' </summary>
    Private Sub printDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim numChars As Integer = 0
        Dim numLines As Integer = 0
        Dim stringForPage As String = ""
        Dim fitChars As Integer = 0
        Dim skipChars As Integer = 1

        ' InStr gives the one-based position of the next form feed, so Left with that count takes
        ' the page text plus the form feed itself.
        numChars = InStr(stringToPrint, vbFormFeed)
        If numChars = 0 Then
            ' With no form feed left, MeasureString writes the number of characters that fit into
            ' numChars.
            e.Graphics.MeasureString(stringToPrint, Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, numChars, numLines)
        Else
            e.Graphics.MeasureString(Strings.Left(stringToPrint, numChars - 1), Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, fitChars, numLines)
            ' Only the text before the form feed is measured. If just part of it fits, the page
            ' stops at fitChars, and a skipChars of 0 keeps the next character for the following
            ' page. A fitChars of 0 keeps the cut at the form feed.
            If fitChars > 0 And fitChars < numChars - 1 Then
                numChars = fitChars
                skipChars = 0
            End If
        End If

        stringForPage = Strings.Left(stringToPrint, numChars)
        e.Graphics.DrawString(stringForPage, Me.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        ' Unless the page was cut short by the margins, this also skips the character after the
        ' page. For "AB" & FF & CRLF & "CD", InStr is 3
        ' and the rest becomes LF & "CD".
        stringToPrint = stringToPrint.Substring(numChars + skipChars)
        ' A remainder of one character or none ends the print job.
        e.HasMorePages = (stringToPrint.Length > 1)
    End Sub
End Class

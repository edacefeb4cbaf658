' Posts one charge code's amount to school accounts and records the batch in a charge history. The
' radio buttons set the charge mode and decide which grid is shown. The grids and the AcctKeys
' type-ahead box let the user pick accounts, students or a mail code. The Post button reads the
' mode once, posts each charge through the transaction manager and then resets each touched
' account's balance. Both the history grid and the final history entry use the kind "A". Every
' table adapter gets its connection string in the Load handler before any Fill runs, so no other
' handler can query before the form has loaded.
Imports ADODB
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Public Class PostAccount
    ''' <summary>
    ''' Number of characters typed into the AcctKeys search buffer. A value of 0 means the next
    ''' typed character starts a new search instead of extending the old one.
    ''' </summary>
    Dim KeyCnt As Integer = 0
    ''' <summary>
    ''' Charge mode from 0 to 7, set by the radio buttons. The Post button copies it into Mode once,
    ''' at the start of a run.
    ''' </summary>
    Dim optCharge As Integer = 0

    Private Sub LoadHistGrid()
        ' Shows the history newest first. The same "A" kind is passed to addChgHist after posting,
        ' so a new batch appears here when this grid is reloaded.
        ChgHistGrid.DisplayLayout.Bands(0).Columns("ChgDate").SortIndicator = SortIndicator.Descending
        ChgHistTableAdapter.Fill(DB_Post.ChgHist, "A")
    End Sub

    Private Sub PostAccount_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Child As Object

        'Set Font Size to current Screen Resolution
        If FontScale < 1 Then
            For Each Child In Me.Controls
                Child.font = New System.Drawing.Font(CStr(Child.font.name), Child.font.size * FontScale)
            Next
        End If

        If ScreenSize <> 1 Then
            Me.Width = Me.Width * ScreenSize
            Me.Height = Me.Height * ScreenSize
        End If

        ' Top edges line up with the main menu, and the form is centred across the menu's width.
        ' Example: menu Left 100 and Width 800 with a form Width of 600 gives Left = 100 + (800 -
        ' 600) / 2 = 200.
        Me.Top = MainMenu.Top
        Me.Left = MainMenu.Left + (MainMenu.Width - Me.Width) / 2

        Me.Text = Application.ProductName + " -Post Account Charge V" + Application.ProductVersion
        Me.BackColor = ColorDialog

        ' Every adapter must have its connection string before any Fill call below or in the other
        ' handlers, so this block has to stay ahead of them.
        AccountTableAdapter.Connection.ConnectionString = ConnectionString
        ChgCodeTableAdapter.Connection.ConnectionString = ConnectionString
        ChgHistTableAdapter.Connection.ConnectionString = ConnectionString
        MailCodeTableAdapter.Connection.ConnectionString = ConnectionString
        StudentTableAdapter.Connection.ConnectionString = ConnectionString
        AcctMailTableAdapter.Connection.ConnectionString = ConnectionString
        StuMailTableAdapter.Connection.ConnectionString = ConnectionString

        LoadHistGrid()

        ChgCodeTableAdapter.Fill(DB_Post.ChgCode)
        ' No code starts out selected. Until one is chosen, GLNo stays empty and the amount stays
        ' at 0.00, which keeps the Post button disabled through TAmt_TextChanged.
        ChgCodeList.SelectedIndex = -1
        TDesc.Text = "Select Charge Code from List"
        TAmt.Text = "0.00"
        TDate.Value = Now.Date

        MailCodeTableAdapter.Fill(DB_Post.MailCode)

        StudentTableAdapter.Fill(DB_Post.Student, 0)
        ' If the first account fill throws, it is tried once more with the same arguments. A
        ' second failure is not caught and leaves Load.
        Try
            AccountTableAdapter.Fill(DB_Post.Account, 0)
        Catch ex As Exception
            AccountTableAdapter.Fill(DB_Post.Account, 0)
        End Try

    End Sub

    Private Sub AcctGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles AcctGrid.ClickCell
        ' Clicking a cell starts a new type-ahead search, so the next character typed replaces the
        ' buffer.
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AcctGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AcctGrid.InitializeLayout
        ' Colours the active row with the system caption colours, so the row picked by the
        ' type-ahead search stands out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub AcctGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AcctGrid.KeyDown
        ' Arrow and page keys move the row by hand, so the typed search text is cleared to keep it
        ' from matching a row the user has moved away from.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Prior Or e.KeyCode = Keys.Next Then
            AcctKeys.Text = ""
            KeyCnt = 0
        End If

    End Sub

    Private Sub AcctGrid_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles AcctGrid.KeyPress
        ' Letters, digits, commas and spaces are upper-cased into the search buffer. Backspace
        ' removes the last character. Any other key is suppressed and triggers no search.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                AcctKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                AcctKeys.Text += Char.ToUpper(e.KeyChar)
            End If
        Else
            If e.KeyChar = vbBack Then
                If AcctKeys.Text.Length > 0 Then
                    AcctKeys.Text = Mid(AcctKeys.Text, 1, AcctKeys.Text.Length - 1)
                    KeyCnt -= 1
                End If
            Else
                e.KeyChar = ""
                Exit Sub
            End If
        End If

        ' Activates the first row whose upper-cased name sorts at or after the typed text. The
        ' rows are expected in ascending name order, which rbSelAccts sets. Example: typing "SM"
        ' selects "SMITH", or "SNOW" if no name starts with SM. If every name sorts before the
        ' text, nothing changes.
        For Each row As UltraWinGrid.UltraGridRow In AcctGrid.Rows
            If row.Cells("AcctName").Value.ToString.ToUpper >= AcctKeys.Text Then
                AcctGrid.Selected.Rows.Clear()
                AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                AcctGrid.ActiveRow = row
                row.Selected = True
                Exit Sub
            End If
        Next

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()

    End Sub

    Private Sub btnAccountCharge_Click(sender As System.Object, e As System.EventArgs) Handles btnAccountCharge.Click
        ' Disabled straight away so a second click cannot start another run. It is turned back on
        ' at the end, whether or not the user confirms.
        btnAccountCharge.Enabled = False

        If MsgBox("This operation CANNOT be reversed." & vbCr & "Are you sure you want to proceed?", vbQuestion + vbYesNo, "Post Tuition") = vbYes Then
            Dim AcctManager As New _accountManager
            Dim AcctTrans As New _transManager
            Dim TransManager As New _transManager
            Dim BaseST1, BaseST2, Amt, AcctAmt, StudentAmt, ClassAmt, TotAmt As Single
            Dim AcctID, iTally, StuCnt As Integer
            Dim AcctyList, MailCodes As String
            Dim TxType As Char
            Dim Tax As Integer
            Dim thisAcctRow As UltraWinGrid.UltraGridRow
            Dim thisStuRow As UltraWinGrid.UltraGridRow
            Dim StudentManager As _studentManager
            Dim ClassManager As _classManager
            Dim ClRoster As OleDb.OleDbDataReader
            Dim StuDesc As String
            ' The amount and mode are read once here, so changes to the form during the DoEvents
            ' calls below do not affect this run.
            Dim ChgAmt As Single = CSng(TAmt.Text)
            Dim Mode As Integer = optCharge

            BaseST1 = oGlobal.School.ST1Rate
            BaseST2 = oGlobal.School.ST2Rate
            TotAmt = 0
            StuCnt = 0
            Dim iClsRec As New ClassRec

            btnAccountCharge.Enabled = False
            btnMainMenu.Enabled = False

            Dim ChgCodeMgr As New ChgCodeManager
            Dim thisChgCode As New ChgCode
            ' The charge kind and tax flag come from the charge code whose GL number is in GLNo.
            ' That number is filled in when a code is picked from ChgCodeList.
            ChgCodeMgr.getChgCodeFromGLNo(SchID, GLNo.Text, thisChgCode)
            TxType = thisChgCode.Kind
            Tax = thisChgCode.Tax

            Processing.Visible = True
            ProgressBar1.Visible = True
            ProgressBar1.Value = 0
            ' DoEvents lets the progress controls repaint. The loops below call it after each row
            ' for the same reason.
            Application.DoEvents()

            TotAmt = 0
            StuCnt = 0

            If Mode < 4 Then       'Select Accounts or Students
                ' Modes 0 to 3 charge every row of AcctGrid after refreshing the Account table. In
                ' these modes StuCnt counts accounts, not students.
                AccountTableAdapter.Fill(DB_Post.Account, 0)
                For Each row As UltraWinGrid.UltraGridRow In AcctGrid.Rows
                    AcctAmt = 0
                    AcctID = row.Cells("AcctID").Value

                    Select Case Mode
                        Case 0  'charge each account
                            ' addCharge's return value is taken as the posted amount and summed
                            ' into the batch total. setAcctBalance follows each account's charges
                            ' so its balance includes them.
                            StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                            AcctManager.setAcctBalance(AcctID)
                            TotAmt += StudentAmt
                            StuCnt += 1
                        Case 1  'charge each student
                            ' The Student table is refilled for this one account, and its students
                            ' are then read back through StuGrid's rows. Each student gets one
                            ' charge, with the first name added to the description and the result
                            ' cut to 25 characters.
                            StudentTableAdapter.FillByAcctID(DB_Post.Student, AcctID)
                            For Each thisStuRow In StuGrid.Rows
                                StuDesc = Mid(TDesc.Text + " -" + thisStuRow.Cells("FName").Value, 1, 25)
                                StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, StuDesc, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                                AcctAmt += StudentAmt
                            Next
                            AcctManager.setAcctBalance(AcctID)
                            TotAmt += AcctAmt
                            StuCnt += 1
                        Case 2  'charge each student # classes
                            StudentTableAdapter.FillByAcctID(DB_Post.Student, AcctID)
                            StudentManager = New _studentManager
                            For Each thisStuRow In StuGrid.Rows
                                StuDesc = Mid(TDesc.Text + " -" + thisStuRow.Cells("FName").Value, 1, 25)
                                ' Amount is the student's class count times the entered amount.
                                ' Example: 3 classes at 25.00 posts 75.00, and 0 classes still
                                ' posts a 0.00 charge.
                                Amt = StudentManager.getStuClassCount(thisStuRow.Cells("StuID").Value) * ChgAmt
                                StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, StuDesc, GLNo.Text, CDec(Amt), TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                                AcctAmt += StudentAmt
                            Next
                            AcctManager.setAcctBalance(AcctID)
                            TotAmt += AcctAmt
                            StuCnt += 1
                        Case 3  'charge each student per each class
                            StudentTableAdapter.FillByAcctID(DB_Post.Student, AcctID)
                            ClassManager = New _classManager
                            For Each thisStuRow In StuGrid.Rows
                                ' One charge is posted for each row in the student's class roster,
                                ' with the class type added to the description. Each reader is
                                ' closed before the next student's roster is opened.
                                ClRoster = AcctTrans.getClRoster(thisStuRow.Cells("StuID").Value)
                                Do While ClRoster.Read
                                    StuDesc = Strings.Left(TDesc.Text + " -" + thisStuRow.Cells("FName").Value & " " & ClassManager.getClassClType(ClRoster!ClID), 25)
                                    StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, StuDesc, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                                    AcctAmt += StudentAmt
                                Loop
                                ClRoster.Close()
                            Next
                            AcctManager.setAcctBalance(AcctID)
                            TotAmt += AcctAmt
                            StuCnt += 1
                    End Select

                    ' The bar cycles from 0 to 99 and wraps back to 0, so it shows activity rather
                    ' than a percentage.
                    ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                    Application.DoEvents()
                Next
                ' Modes 1 to 3 left the Student table filtered to the last account, so it is
                ' refilled the same way as at load.
                If Mode > 0 Then StudentTableAdapter.Fill(DB_Post.Student, 0)

            ElseIf Mode = 4 Then
                For Each thisAcctRow In AcctGrid.Rows
                    AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(thisAcctRow)
                    ' Only rows with Select ticked are charged. The box is cleared after posting,
                    ' so running the post again does not charge the same row twice.
                    If CBool(thisAcctRow.Cells("Select").Value) Then
                        AcctID = thisAcctRow.Cells("AcctID").Value
                        StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                        thisAcctRow.Cells("Select").Value = False

                        AcctManager.setAcctBalance(AcctID)
                        TotAmt += StudentAmt
                        StuCnt += 1
                    End If

                    ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                    Application.DoEvents()
                Next
                If AcctGrid.Rows.Count > 0 Then AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(AcctGrid.Rows(0)) 'will move to the first row in the grid

            ElseIf Mode = 5 Then
                For Each thisStuRow In StuGrid.Rows
                    StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(thisStuRow)
                    If CBool(thisStuRow.Cells("Select").Value) Then
                        ' The account comes from the student row. Two selected students on the
                        ' same account each post a separate charge to it.
                        AcctID = thisStuRow.Cells("AcctID").Value
                        StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                        thisStuRow.Cells("Select").Value = False

                        AcctManager.setAcctBalance(AcctID)
                        TotAmt += StudentAmt
                        StuCnt += 1
                    End If

                    ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                    Application.DoEvents()
                Next
                If StuGrid.Rows.Count > 0 Then StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(StuGrid.Rows(0)) 'will move to the first row in the grid

            ElseIf Mode = 6 AndAlso MCGrid.ActiveRow IsNot Nothing Then
                AcctMailTableAdapter.FillByMC(DB_Post.AcctMail, MCGrid.ActiveRow.Cells("MailCode").Value)
                ' Every account linked to the mail code is charged once for each row the filtered
                ' table returns.
                For Each row As Object In DB_Post.AcctMail.Rows
                    AcctID = row("AcctID")
                    StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                    AcctManager.setAcctBalance(AcctID)
                    TotAmt += StudentAmt
                    StuCnt += 1
                    ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                    Application.DoEvents()
                Next

            ElseIf Mode = 7 AndAlso MCGrid.ActiveRow IsNot Nothing Then
                StuMailTableAdapter.FillByMC(DB_Post.StuMail, MCGrid.ActiveRow.Cells("MailCode").Value)
                ' The student rows linked to the mail code supply the account IDs. An account with
                ' several matching students is charged once per student.
                For Each row As Object In DB_Post.StuMail.Rows
                    AcctID = row("AcctID")
                    StudentAmt = TransManager.addCharge(SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChgAmt, TxType, Tax, False, 0, BaseST1, BaseST2, 0)
                    AcctManager.setAcctBalance(AcctID)
                    TotAmt += StudentAmt
                    StuCnt += 1
                    ProgressBar1.Value = (ProgressBar1.Value + 1) Mod 100
                    Application.DoEvents()
                Next
            End If

            ProgressBar1.Value = ProgressBar1.Maximum
            Application.DoEvents()

            ' A single history entry records the batch total and count, and it is written only
            ' when at least one charge posted. The grid is then reloaded to show it.
            If StuCnt > 0 Then
                TransManager.addChgHist(SchID, TDate.Value, TotAmt, StuCnt, 0, "A")
                LoadHistGrid()
                ' Modes 5 and 7 count students; the other modes count accounts. The message
                ' wording follows that.
                If Mode = 5 Or Mode = 7 Then
                    MsgBox("Account Charges Posted." & vbCrLf & vbCrLf & "Total Students Processed: " & StuCnt & vbCr & vbLf & "Total Amount Charged: " & FormatNumber(TotAmt, 2), vbInformation, "Post Account Charge")
                Else
                    MsgBox("Account Charges Posted." & vbCrLf & vbCrLf & "Total Accounts Processed: " & StuCnt & vbCr & vbLf & "Total Amount Charged: " & FormatNumber(TotAmt, 2), vbInformation, "Post Account Charge")
                End If
            Else
                MsgBox("No charges were posted.", vbInformation, "Post Account Charge")
            End If

            Processing.Visible = False
            ProgressBar1.Visible = False
        End If

        btnAccountCharge.Enabled = True
        btnMainMenu.Enabled = True
    End Sub

    Private Sub TDesc_GotFocus(sender As System.Object, e As System.EventArgs)
        ' Selects the whole default description so typing replaces it.
        TDesc.SelectAll()   'select the default description & amount for editing when cursor is placed into field
    End Sub

    Private Sub TAmt_GotFocus(sender As System.Object, e As System.EventArgs) Handles TAmt.GotFocus
        TAmt.SelectionStart = 0     'set starting point at beginning of amount field
        TAmt.SelectionLength = TAmt.TextLength  'set end selection position
    End Sub

    Private Sub TAmt_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Only digits, the decimal point and backspace get through. Everything else is blanked out
        ' before it reaches the box.
        If IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Then
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TAmt_LostFocus(sender As System.Object, e As System.EventArgs) Handles TAmt.LostFocus
        If IsNumeric(TAmt.Text) Then
            ' "Standard" gives two decimals with thousands separators. Example: "1234.5" becomes
            ' "1,234.50". Any text that is not numeric is reset to "0.00".
            TAmt.Text = Format(TAmt.Text, "Standard")    'Format amount in text box for display
        Else
            TAmt.Text = "0.00"
        End If
    End Sub

    Private Sub TAmt_TextChanged(sender As System.Object, e As System.EventArgs) Handles TAmt.TextChanged
        ' Posting is allowed only for a positive numeric amount. Empty text, text that is not
        ' numeric, and zero all disable the button.
        If TAmt.TextLength = 0 Or Not IsNumeric(TAmt.Text) Then
            btnAccountCharge.Enabled = False
        Else
            btnAccountCharge.Enabled = CDec(TAmt.Text) > 0
        End If
    End Sub

    Private Sub ChgCodeList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ChgCodeList.SelectedIndexChanged
        Dim i As Integer
        i = ChgCodeList.SelectedIndex
        ' The list index is used directly as a row index into DB_Post.ChgCode, so the list order
        ' must match the table's row order. Setting TAmt here runs TextChanged, which enables the
        ' button when the code's amount is positive.
        If i > -1 Then
            GLNo.Text = DB_Post.ChgCode(i).GLNo
            TDesc.Text = DB_Post.ChgCode(i).ChgDesc
            TAmt.Text = Format(DB_Post.ChgCode(i).Amount, "Standard")
        End If
    End Sub

    Private Sub rbEachAcct_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbEachAcct.CheckedChanged
        ' Modes 0 to 3 charge every account, so all picking grids and the search box are hidden.
        ' Each handler sets optCharge on both the check and uncheck events.
        optCharge = 0
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = False
        AcctKeys.Visible = False
    End Sub

    Private Sub rbEachStu_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbEachStu.CheckedChanged
        optCharge = 1
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = False
        AcctKeys.Visible = False
    End Sub

    Private Sub rbStudentClass1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbStudentClass1.CheckedChanged
        optCharge = 2
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = False
        AcctKeys.Visible = False
    End Sub

    Private Sub rbStudentClass2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbStudentClass2.CheckedChanged
        optCharge = 3
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = False
        AcctKeys.Visible = False
    End Sub

    Private Sub rbSelAccts_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbSelAccts.CheckedChanged
        ' Mode 4 shows the account grid sorted by name ascending. The type-ahead search depends on
        ' that order. The search buffer is reset and focus goes to the grid so typing starts a
        ' search at once.
        optCharge = 4
        AcctGrid.Visible = True
        AcctGrid.DisplayLayout.Bands(0).Columns("AcctName").SortIndicator = SortIndicator.Ascending
        StuGrid.Visible = False
        MCGrid.Visible = False
        AcctKeys.Visible = True
        AcctKeys.Text = ""
        KeyCnt = 0
        AcctGrid.Focus()
    End Sub

    Private Sub rbSelStus_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbSelStus.CheckedChanged
        ' Mode 5 works like mode 4 on the student grid. It reuses the AcctKeys box and KeyCnt as
        ' its search buffer.
        optCharge = 5
        AcctGrid.Visible = False
        StuGrid.Visible = True
        StuGrid.DisplayLayout.Bands(0).Columns("StuName").SortIndicator = SortIndicator.Ascending
        MCGrid.Visible = False
        AcctKeys.Visible = True
        AcctKeys.Text = ""
        KeyCnt = 0
        StuGrid.Focus()
    End Sub

    Private Sub rbAcctsbyGroup_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbAcctsbyGroup.CheckedChanged
        ' Modes 6 and 7 show only the mail code grid. The row that is active there when Post is
        ' clicked chooses the accounts or students.
        optCharge = 6
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = True
        AcctKeys.Visible = False
    End Sub

    Private Sub rbStusbyGroup_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbStusbyGroup.CheckedChanged
        optCharge = 7
        AcctGrid.Visible = False
        StuGrid.Visible = False
        MCGrid.Visible = True
        AcctKeys.Visible = False
    End Sub

    Private Sub StuGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StuGrid.ClickCell
        ' Clicking a student cell starts a new search, the same as in the account grid.
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StuGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub StuGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles StuGrid.KeyDown
        ' Arrow and page keys clear the shared search buffer here too.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Prior Or e.KeyCode = Keys.Next Then
            AcctKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub StuGrid_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StuGrid.KeyPress
        ' Builds the same upper-cased buffer as the account grid, using the same allowed
        ' characters and the same backspace handling.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                AcctKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                AcctKeys.Text += Char.ToUpper(e.KeyChar)
            End If
        Else
            If e.KeyChar = vbBack Then
                If AcctKeys.Text.Length > 0 Then
                    AcctKeys.Text = Mid(AcctKeys.Text, 1, AcctKeys.Text.Length - 1)
                    KeyCnt -= 1
                End If
            Else
                e.KeyChar = ""
                Exit Sub
            End If
        End If

        ' Activates the first student whose upper-cased name sorts at or after the typed text.
        ' rbSelStus sorts StuGrid by name ascending for this.
        For Each row As UltraWinGrid.UltraGridRow In StuGrid.Rows
            If row.Cells("StuName").Value.ToString.ToUpper >= AcctKeys.Text Then
                StuGrid.Selected.Rows.Clear()
                StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                StuGrid.ActiveRow = row
                row.Selected = True
                Exit Sub
            End If
        Next
    End Sub
End Class

Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Student
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ''' <summary>
    ''' Set between BeforeExitEditMode and AfterExitEditMode, so only a tuition the user typed is
    ''' saved.
    ''' </summary>
    Dim TuitionUpdateOK As Boolean = False
    ''' <summary>
    ''' Set when the cost or price of the size being edited is typed; otherwise saving a size takes
    ''' the costume's cost and price for it.
    ''' </summary>
    Dim PriceChanged As Boolean = False
    ''' <summary>
    ''' The card (1 or 2) whose use is being recorded.
    ''' </summary>
    Dim CardNo As Integer = 0
    ''' <summary>
    ''' The skill row being edited, 0 while a new skill is added.
    ''' </summary>
    Dim StuSkillID As Integer = 0
    ''' <summary>
    ''' The class of the attendance being edited, 0 while attendance is added.
    ''' </summary>
    Dim AttendClID As Integer = 0
    ''' <summary>
    ''' The costume whose size is being edited.
    ''' </summary>
    Dim SizeCostID As Integer = 0
#End Region

#Region "Buttons"

    ''' <summary>
    ''' Saves the student first, then sets both flags before closing. FormSaved makes
    ''' Student_FormClosing skip a second save. FormClose makes Student_FormClosed show the main
    ''' menu again and dispose every table adapter and the data set.
    ''' </summary>
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        SaveStudent()
        FormSaved = True
        FormClose = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the student's account; this form closes without showing the main menu.
    ''' </summary>
    Private Sub btnAccount_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles btnAccount.LinkClicked
        SaveStudent()
        ' The account to open is taken from the loaded student row and put in oGlobal.AcctID
        ' before the account screen is shown.
        oGlobal.AcctID = Me.DB_Student.Student(0).AcctID
        FormSaved = True
        ' FormClose False means Student_FormClosed neither shows the main menu nor disposes the
        ' adapters. FormSaved True keeps FormClosing from calling SaveStudent a second time after
        ' the save above.
        FormClose = False
        Account.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the shared find dialog in account mode, starting from the current account ID. OK saves
    ''' this student and moves to the account screen, the same steps as btnAccount. Any other result
    ''' only disposes the dialog and leaves the form as it was.
    ''' </summary>
    Private Sub btnFindAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindAccount.Click
        FindAcctStu.Acct = True
        FindAcctStu.ID = oGlobal.AcctID
        If FindAcctStu.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen ID is read before Dispose, which drops the default instance.
            oGlobal.AcctID = FindAcctStu.ID
            ' Disposing the default instance means the next use of FindAcctStu gets a new dialog,
            ' so Acct and ID are set again on every click.
            FindAcctStu.Dispose()
            SaveStudent()
            FormSaved = True
            FormClose = False
            Account.Show()
            Me.Close()
        Else
            FindAcctStu.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The chosen student is loaded into this form in place.
    ''' </summary>
    Private Sub btnFindStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindStudent.Click
        ' The same find dialog is used in student mode, with Acct False, starting from the current
        ' student ID.
        FindAcctStu.Acct = False
        FindAcctStu.ID = oGlobal.StuID
        If FindAcctStu.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The student being left is saved while StuID still holds it.
            SaveStudent()
            oGlobal.StuID = FindAcctStu.ID
            FindAcctStu.Dispose()
            ' FormClose is set before the reload, so closing this form later still returns to the
            ' main menu and releases the adapters.
            FormClose = True
            ' Student_Load is called directly with this button's sender and arguments, after
            ' oGlobal.StuID has been changed to the chosen student.
            Call Student_Load(sender, e)
        Else
            FindAcctStu.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' A user without the e-mail access flag must pass the password dialog, which is given the
    ''' module name first. The screen opens only if oGlobal.AccessOK is set afterwards.
    ''' </summary>
    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        ' The e-mail screen starts with this student's address in its To list.
        EMailScrn.ToList.Text = Me.EMail.Text
        EMailScrn.ShowDialog()
        EMailScrn.Dispose()
    End Sub

    ''' <summary>
    ''' Enrolls the student in classes (Enroll) or puts the student on class wait lists (Wait List),
    ''' then reloads what the enrolment changes.
    ''' </summary>
    Private Sub btnEnroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnroll.Click
        ShowEnroll(True)
    End Sub

    Private Sub btnWaitList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitList.Click
        ShowEnroll(False)
    End Sub

    ''' <summary>
    ''' Sets up the Enroll dialog from this form's controls, either for enrolment or for wait
    ''' listing. After the dialog closes, it refills each table that enrolment can change, then
    ''' recomputes the class totals and the wait-list icon.
    ''' </summary>
    Private Sub ShowEnroll(ByVal EnrollFlag As Boolean)
        ' The tuition choice and discount the enrolment reads are saved first.
        SaveStudent()
        With Enroll
            .EnrollFlag = EnrollFlag
            ' The tuition choice and discount are read from the controls, which hold the same
            ' values SaveStudent just copied into the row.
            .EnrollTuitionSel = TuitionCalc.SelectedIndex
            .StudentDiscount = chkDiscount.Checked
            ' StudentAge is the form field that BirthDate_Leave sets. It is 1 when no usable birth
            ' date was entered.
            .StudentAge = StudentAge
            .StudentFName = FName.Text
            .StudentLName = LName.Text
            .StudentAcctName = AcctName.Text
            .StudentPhone = Phone.Text
            .ShowDialog()
            ' The dialog is disposed right after ShowDialog returns, so each enrolment starts with
            ' a new default instance.
            .Dispose()
        End With
        ' The refills run only after the dialog has closed. This way the grids show any classes,
        ' wait entries, cards, history and costume orders it added.
        ClRosterTableAdapter.Fill(Me.DB_Student.ClRoster, oGlobal.StuID)
        StuWaitTableAdapter.Fill(Me.DB_Student.StuWait, oGlobal.StuID)
        ClassCard1TableAdapter.Fill(Me.DB_Student.ClassCard1, oGlobal.StuID)
        ClassCard2TableAdapter.Fill(Me.DB_Student.ClassCard2, oGlobal.StuID)
        StuHistoryTableAdapter.Fill(Me.DB_Student.StuHistory, oGlobal.StuID)
        POReportTableAdapter.Fill(Me.DB_Student.POReport, oGlobal.StuID)
        ' GetClassTotals sums the ClassGrid rows, so it must come after the roster refill above.
        GetClassTotals()
        ' The wait-list tab icon depends on the rows in WaitListGrid, so it is set after the
        ' StuWait refill.
        SetWaitListIcon()
    End Sub

    ''' <summary>
    ''' Recalculates this student's tuition with the current tuition choice, refills the roster, and
    ''' updates the totals and saved figures. TuitionCalc_SelectedIndexChanged calls this handler
    ''' directly.
    ''' </summary>
    Private Sub btnRecalcTuition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalcTuition.Click
        Dim ClsMgr As New _classManager
        ' The school, account and student IDs come from oGlobal. The list index is passed as the
        ' tuition choice.
        ClsMgr.ReCalcTuition(oGlobal.SchID, oGlobal.AcctID, oGlobal.StuID, TuitionCalc.SelectedIndex)
        ClRosterTableAdapter.Fill(Me.DB_Student.ClRoster, oGlobal.StuID)
        GetClassTotals()
    End Sub

    Private Sub btnInsertDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertDate.Click
        ' The date and "- " go on a new first line, above the existing notes.
        Notes.Text = Now.Date.ToShortDateString & "- " & vbCrLf & Notes.Text
        ' InStr is 1-based and SelectionStart is 0-based. For a 10-character date, "- " is found
        ' at 11, so SelectionStart 12 puts the caret just after the dash and space, where the note
        ' text starts.
        Notes.SelectionStart = InStr(Notes.Text, "- ") + 1
        Notes.SelectionLength = 0
        Notes.Focus()
    End Sub

    Private Sub btnPrintNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintNotes.Click
        ' The report reads the notes from the database, so they are saved first.
        SaveStudent()
        ' The save has already run when this check is made, so an empty note box stops here
        ' without printing.
        If Notes.Text.Length = 0 Then
            MsgBox("You have not entered any Student notes.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Student Note")
            Exit Sub
        End If
        ' PrintStudentReport joins this file name to oGlobal.ReportPath.
        PrintStudentReport("stunote.rpt")
    End Sub

    Private Sub btnSkillPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillPrint.Click
        ' The rows in the skills grid stand for the student's skills, so an empty grid prints
        ' nothing.
        If StuSkillsGrid.Rows.Count = 0 Then
            MsgBox("There are no skills for this student.", MsgBoxStyle.Information, "Print Student Skills")
            Exit Sub
        End If
        PrintStudentReport("stuskill.rpt")
    End Sub

    ''' <summary>
    ''' Prints the report for this student on the printer the user picks.
    ''' </summary>
    Private Sub PrintStudentReport(ByVal ReportFile As String)
        ' The wait cursor is set and DoEvents lets it show before the report file is loaded.
        UseWaitCursor = True
        Application.DoEvents()
        Dim rptDoc As New ReportDocument
        Dim prtSettings As New Drawing.Printing.PrinterSettings
        Dim prtSSettings As New Drawing.Printing.PageSettings
        Dim dlgPrint As New PrintDialog

        Try
        ' The file name is appended to ReportPath as is, so ReportPath must already end with a
        ' path separator.
        rptDoc.FileName = oGlobal.ReportPath & ReportFile
        ' The selection formula limits the report to this student. StuID is numeric and is joined
        ' without quotes, for example {Student.StuID}=42.
        rptDoc.RecordSelectionFormula = "{Student.StuID}=" & oGlobal.StuID
        ' The logon details are applied to the document before it reads any data for printing.
        oGlobal.SetDBLogonForReport(rptDoc)
            ' The print dialog offers only the whole report: selection and page ranges are turned
            ' off.
            dlgPrint.AllowSelection = False
            dlgPrint.AllowSomePages = False
            ' Cancelling the dialog prints nothing, and the report document is still disposed in
            ' Finally.
            If dlgPrint.ShowDialog = DialogResult.OK Then
                prtSettings = dlgPrint.PrinterSettings
                prtSSettings = dlgPrint.PrinterSettings.DefaultPageSettings
                rptDoc.PrintToPrinter(prtSettings, prtSSettings, False)
            End If
            dlgPrint.Dispose()
        Catch excep As Exception
            ' Errors from loading, logon or printing are shown as a message rather than raised, so
            ' the handler carries on and clears the cursor.
            MsgBox(excep.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            rptDoc.Dispose()
        End Try
        ' This line is reached both after a print and after a caught error.
        UseWaitCursor = False
    End Sub

    Private Sub btnPrintStuAttendance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintStuAttendance.Click
        ' PrintAttend is given the student ID through its StuID property before it is shown.
        PrintAttend.StuID = oGlobal.StuID
        PrintAttend.ShowDialog()
        PrintAttend.Dispose()
    End Sub

#End Region

#Region "Student Info"

    Private Sub StudentTab_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentTab.SelectedTabChanged
        ' SelectedTab can be Nothing, and then no tab-specific reset is done.
        If StudentTab.SelectedTab Is Nothing Then Exit Sub
        ' Each tab opens in view mode, with no edit frame left open.
        Select Case StudentTab.SelectedTab.Key
            Case "StuMailCodes"
                ' The mail-codes tab reuses btnGroupDone's handler to hide the available codes and
                ' enable the student's own code grid again.
                btnGroupDone_Click(sender, e)
            Case "StuNotes"
                Notes.Focus()
            Case "StuSkills"
                SkillFrame.Visible = False
            Case "StuHistory"
                HistoryFrame.Visible = False
            Case "StuCard"
                ' The card tab reuses btnCardCancel_Click to reload the card fields from the saved
                ' row and leave setup.
                btnCardCancel_Click(sender, e)
            Case "StuCostumes"
                SizeFrame.Visible = False
            Case "StuAttendance"
                AttendFrame.Visible = False
        End Select
    End Sub

    Private Sub StuStat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuStat.SelectedIndexChanged
        ' The status index sets the colour: 0 is active, 1 inactive and 2 prospect. Any other
        ' index keeps the current colour. SaveStudent stores this same index as Status.
        Select Case StuStat.SelectedIndex
            Case 0
                StuStat.ForeColor = oGlobal.ColorActive
            Case 1
                StuStat.ForeColor = oGlobal.ColorInactive
            Case 2
                StuStat.ForeColor = oGlobal.ColorProspect
        End Select
        ' The inactive date shows only for an inactive student; a student made inactive now is
        ' inactive from today.
        If StuStat.SelectedIndex = 1 Then
            InactiveDate.Visible = True
            ' With UpdateOK cleared, the picker keeps its current date and StuChanged is left
            ' alone. Only with UpdateOK set does making a student inactive reset the date and mark
            ' a change.
            If UpdateOK Then InactiveDate.Value = Now.Date
        Else
            InactiveDate.Visible = False
        End If
        If UpdateOK Then StuChanged = True
    End Sub

    ''' <summary>
    ''' A tuition choice made here is recalculated at once; from Time (Account) on, no student
    ''' discount applies.
    ''' </summary>
    Private Sub TuitionCalc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TuitionCalc.SelectedIndexChanged
        ' Nothing happens while UpdateOK is clear, so setting the list at that time neither flags
        ' a change nor recalculates tuition.
        If UpdateOK Then
            StuChanged = True
            ' TuitionSel is written to the row at once, because the recalculation below runs
            ' before any later SaveStudent copies it again.
            Me.DB_Student.Student(0).TuitionSel = TuitionCalc.SelectedIndex
            ' Index 4 and above unchecks and locks the discount box. Index 3, for example, unlocks
            ' it but leaves its check as it was.
            If TuitionCalc.SelectedIndex >= 4 Then
                chkDiscount.Checked = False
                chkDiscount.Enabled = False
            Else
                chkDiscount.Enabled = True
            End If
            ' The recalc button's handler is reused, so ReCalcTuition, the roster refill and
            ' GetClassTotals all run with the new index.
            Call btnRecalcTuition_Click(sender, e)
        End If
    End Sub

    Private Sub StuFee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuFee.SelectedIndexChanged
        ' The list also changes while it is filled, before the student's own fee is shown.
        If UpdateOK And StuFee.SelectedIndex > -1 Then
            ' SelectedValue holds the amount.
            StuFeeAmount.Text = Format(StuFee.SelectedValue, "Standard")
            ' The fee name is the list's text. The amount is read back from the formatted box, so
            ' a "Standard" result such as 1,250.00 must parse with CDec, giving 1250.
            Me.DB_Student.Student(0).StudentFee = StuFee.Text
            Me.DB_Student.Student(0).StudentFeeAmount = CDec(StuFeeAmount.Text)
            StuChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box rounds the amount to two decimals and stores it in the row, for example
    ''' "12.5" becomes 12.50. Text that is not numeric becomes 0.00. Setting Text raises
    ''' TextChanged, so StuChanged is set even when only the format changed.
    ''' </summary>
    Private Sub StuFeeAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuFeeAmount.LostFocus
        If IsNumeric(StuFeeAmount.Text) Then
            StuFeeAmount.Text = FormatNumber(CDec(StuFeeAmount.Text), 2)
        Else
            StuFeeAmount.Text = "0.00"
        End If
        Me.DB_Student.Student(0).StudentFeeAmount = CDec(StuFeeAmount.Text)
    End Sub

    Private Sub StuFeeAmount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuFeeAmount.TextChanged
        ' Any text change marks the student changed, including the reformat done in LostFocus.
        ' SaveStudent checks this flag before calling saveStudent1.
        StuChanged = True
    End Sub

    ''' <summary>
    ''' Typed boxes select their text on entry, so typing replaces it.
    ''' </summary>
    Private Sub Number_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuFeeAmount.GotFocus, YearsAtSchool.GotFocus, _
            Bust.GotFocus, Waist.GotFocus, Hips.GotFocus, Inseam.GotFocus, Girth.GotFocus
        ' The sender is cast to TextBox, so each control in the Handles list must be one.
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Only digits, "." and Backspace pass; Chr(0) drops any other key.
    ''' </summary>
    Private Sub Amount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StuFeeAmount.KeyPress, CCost.KeyPress, CPrice.KeyPress, _
            Bust.KeyPress, Waist.KeyPress, Hips.KeyPress, Inseam.KeyPress, Girth.KeyPress
        ' Or is used rather than OrElse, so all three tests run. A second "." still passes, and a
        ' box can then hold text such as "1.2.3", which the LostFocus handlers turn into 0.00.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Years at school is a whole number.
    ''' </summary>
    Private Sub YearsAtSchool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles YearsAtSchool.KeyPress
        ' Only digits and Backspace pass, so no sign or decimal point can be typed.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = vbBack) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Measurements are kept with two decimals; a box left blank or not numeric holds 0.00, so the
    ''' save can always read it.
    ''' </summary>
    Private Sub Measurement_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bust.LostFocus, Waist.LostFocus, Hips.LostFocus, Inseam.LostFocus, Girth.LostFocus
        ' For example, "32.5" is shown as 32.50 and "abc" as 0.00. SaveStudent's CSng calls read
        ' these boxes.
        Dim Box As TextBox = CType(sender, TextBox)
        If IsNumeric(Box.Text) Then
            Box.Text = Format(CSng(Box.Text), "#0.00")
        Else
            Box.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' The age follows the birth date as it is in the load.
    ''' </summary>
    Private Sub BirthDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BirthDate.Leave
        ' StudentAge goes back to 1 and the age text is cleared first. That is what remains when
        ' the date is missing or falls on or before 1/1/1900.
        StudentAge = 1
        StuAge.Text = ""
        If Not IsNothing(BirthDate.Value) AndAlso Not IsDBNull(BirthDate.Value) Then
            ' A negative day count means the birth date is after 1/1/1900. SaveStudent stores that
            ' 1900 date when there is no birth date.
            If DateDiff(DateInterval.Day, CDate(BirthDate.Value), #1/1/1900#) < 0 Then
                Dim months As Integer
                ' DateDiff in months counts month boundaries crossed, not whole months lived.
                months = DateDiff(DateInterval.Month, CDate(BirthDate.Value), Now)
                ' If adding those months goes past today, the last month is not yet complete and
                ' is taken off. For example, someone born on the 20th and checked on the 10th, 100
                ' boundaries later, would reach a date after today with 100 months, so 99 are
                ' counted.
                If CDate(BirthDate.Value).AddMonths(months) > Now.Date Then months -= 1
                ' DivRem returns the whole years and writes the spare months back into months, so
                ' 99 months shows as "8Yrs. 3Mos.".
                StudentAge = Math.DivRem(months, 12, months)
                StuAge.Text = StudentAge.ToString & "Yrs. " & months.ToString & "Mos."
            End If
        End If
    End Sub

    ''' <summary>
    ''' A scan key identifies the student at check-in, so another student's key is refused.
    ''' </summary>
    Private Sub ScanKey_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanKey.Leave
        ' A blank key is not checked, so any number of students may have none.
        If ScanKey.Text.Trim.Length > 0 Then
            ' The count leaves out the current student, so entering the student's own key again
            ' passes.
            If ExecScalarI("SELECT COUNT(StuID) FROM Student WHERE ScanKey=? AND StuID<>?", ScanKey.Text.Trim, oGlobal.StuID) > 0 Then
                MsgBox("Scan Key " & ScanKey.Text.Trim & " is already used by another student.", MsgBoxStyle.Information, "Scan Key")
                ' Focus goes back to the box, but the duplicate key stays as typed.
                ScanKey.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A school typed as it is in the list takes the list's entry; any other school is kept as
    ''' typed, cut to the 20 characters stored.
    ''' </summary>
    Private Sub StuSchool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSchool.LostFocus
        ' This runs only when no list entry is selected and text was typed. FindStringExact
        ' ignores case, so a school typed in other letter case still picks the list entry. With no
        ' match, for example, 25 typed characters keep their first 20.
        If StuSchool.SelectedIndex = -1 And StuSchool.Text.Length > 0 Then
            Dim Idx As Integer = StuSchool.FindStringExact(StuSchool.Text)
            If Idx > -1 Then
                StuSchool.SelectedIndex = Idx
            ElseIf StuSchool.Text.Length > 20 Then
                StuSchool.Text = Microsoft.VisualBasic.Left(StuSchool.Text, 20)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking a doctor from the list fills in the doctor's phone.
    ''' </summary>
    Private Sub DrName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrName.SelectedIndexChanged
        If DrName.SelectedIndex > -1 Then
            ' SelectedItem is read as a DataRowView, so the list must be bound to rows that have a
            ' Phone column.
            Dim DrRow As DataRowView = CType(DrName.SelectedItem, DataRowView)
            If Not IsDBNull(DrRow("Phone")) Then
                ' A mask containing "&" accepts the stored phone as it is. For other masks,
                ' spaces, dashes and brackets are removed so the mask places its own.
                If oGlobal.School.PhoneMask.Contains("&") Then
                    DrPhone.Text = DrRow("Phone")
                Else
                    DrPhone.Text = CStr(DrRow("Phone")).Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
                End If
            End If
        End If
        ' DrChanged is set even when the selection is cleared to -1, so SaveStudent then saves the
        ' medical group too.
        DrChanged = True
    End Sub

    Private Sub DrName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DrName.TextChanged
        DrChanged = True
    End Sub

#End Region

#Region "Phone"

    ''' <summary>
    ''' Phone and Cell share these click, focus and leave handlers. Each works on the digits left
    ''' after brackets, spaces and dashes are removed.
    ''' </summary>
    Private Sub Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.Click, Cell.Click
        Dim Box As MaskedTextBox = CType(sender, MaskedTextBox)
        ' When only the default area code is present, the caret goes after it.
        If Box.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            ' The +1 allows for one mask character in front of the area code, so the caret lands
            ' just after its digits.
            Box.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    Private Sub Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.GotFocus, Cell.GotFocus
        Dim Box As MaskedTextBox = CType(sender, MaskedTextBox)
        ' Only a box with no digits at all is given the school's default area code.
        If Box.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            ' LostFocus removes this area code again if nothing more is typed.
            Box.Text = oGlobal.School.DefaultAreaCode
            ' With no default area code, the caret is left where it is.
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                Box.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone.LostFocus, Cell.LostFocus
        Dim Box As MaskedTextBox = CType(sender, MaskedTextBox)
        ' A box holding only the default area code is emptied, so a number that was never typed is
        ' saved blank.
        If Box.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            Box.Text = ""
        End If
        ' l counts what is left once brackets, spaces and dashes are removed. An empty box skips
        ' the length check.
        Dim l As Integer = Box.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If l > 0 Then
            ' Masks starting "###-####" or "&&&&&&&&" need at least 7 digits; every other mask
            ' needs 10.
            If Strings.Left(Box.Mask, 8) = "###-####" Or Strings.Left(Box.Mask, 8) = "&&&&&&&&" Then
                If l < 7 Then
                    ' The short number stays in the box, and focus returns so it can be finished.
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    Box.Focus()
                End If
            ElseIf l < 10 Then
                ' Under a mask such as "(###) ###-####", 8 digits fail here and 10 pass.
                MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                Box.Focus()
            End If
        End If
    End Sub

#End Region

#Region "Classes"

    ''' <summary>
    ''' Each grid in this file sets its active row to the system caption colours in the same way.
    ''' </summary>
    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Orange marks a tuition that was set by hand.
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        ' IsDataRow leaves non-data rows, such as group-by rows, without colour.
        If e.Row.IsDataRow Then
            ' Edit true marks a tuition set by hand. DBNull counts as not set.
            If Not IsDBNull(e.Row.Cells("Edit").Value) AndAlso e.Row.Cells("Edit").Value Then
                e.Row.Cells("Tuition").Appearance.BackColor = Color.Orange
            End If
        End If
    End Sub

    Private Sub ClassGrid_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles ClassGrid.BeforeCellUpdate
        ' A tuition that is not a number keeps the old value.
        If e.Cell.Column.Key = "Tuition" Then
            ' Cancelling keeps the old value. For example, "abc" is refused while "45.00" passes.
            If Not IsNumeric(e.NewValue) Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub ClassGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ClassGrid.BeforeExitEditMode
        ' The flags are raised only while an edit is being committed. Outside that window,
        ' AfterCellUpdate saves nothing for Tuition or Recital.
        TuitionUpdateOK = True
        RecitalUpdateOK = True
    End Sub

    Private Sub ClassGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassGrid.AfterExitEditMode
        ' Both flags are cleared again once the edit has ended, whether or not a value changed.
        TuitionUpdateOK = False
        RecitalUpdateOK = False
    End Sub

    Private Sub ClassGrid_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles ClassGrid.CellDataError
        ' A value the cell cannot hold is put back quietly, without the grid's own error message.
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    Private Sub ClassGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.AfterCellUpdate
        Dim StuMgr As New _studentManager
        ' ClID is read for every updated cell, so every ClassGrid row must carry a ClID value.
        Dim ClID As Integer = e.Cell.Row.Cells("ClID").Value
        If TuitionUpdateOK And e.Cell.Column.Key = "Tuition" Then
            ' The new tuition is saved to the roster, and the cell turns orange to match
            ' InitializeRow's colour for a hand-set tuition. The flag is then cleared so another
            ' update during the same edit is not saved, and the totals are recomputed from the
            ' grid.
            StuMgr.updateClRosterTuition(oGlobal.StuID, ClID, e.Cell.Value)
            e.Cell.Appearance.BackColor = Color.Orange
            TuitionUpdateOK = False
            GetClassTotals()
        End If
        If RecitalUpdateOK And e.Cell.Column.Key = "Recital" Then
            ' The recital flag is saved as a Boolean, in the same edit window as tuition.
            StuMgr.updateClRosterRecital(oGlobal.StuID, ClID, CType(e.Cell.Value, Boolean))
            RecitalUpdateOK = False
            ' A student taken out of the recital loses the class's costume order.
            If Not e.Cell.Value Then
                Dim CostumeMgr As New _costumeManager
                ' A result above zero means some costumes were kept. The message names the student
                ' from the name boxes.
                If CostumeMgr.removeStudentCostume(oGlobal.StuID, ClID) > 0 Then
                    MsgBox("Costumes assigned to " & FName.Text & " " & LName.Text & vbCr & _
                        "that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Clear Recital Participation")
                End If
                ' POReport is refilled so the costume orders shown match what is left.
                POReportTableAdapter.Fill(Me.DB_Student.POReport, oGlobal.StuID)
            End If
        End If
    End Sub

    Private Sub ClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid.ClickCellButton
        ' Both cell buttons act on the class ID of the row that was clicked.
        Dim ClID As Integer = e.Cell.Row.Cells("ClID").Value
        If e.Cell.Column.Key = "View" Then
            ' The class opens in the class screen; this form closes without the main menu.
            SaveStudent()
            oGlobal.ClID = ClID
            FormSaved = True
            FormClose = False
            Classes.Show()
            ' Classes is shown before this form closes. With FormClose False, the main menu stays
            ' hidden and the adapters are not disposed here.
            Me.Close()
        ElseIf e.Cell.Column.Key = "Drop" Then
            ' The class description is built before the drop so the confirmation and the
            ' space-available message can both name the class.
            Dim MsgStr As String = e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & _
                " on: " & e.Cell.Row.Cells("ClDay").Value & " at: " & e.Cell.Row.Cells("ClStart").Value
            If MsgBox("Drop student from class:" & vbCr & MsgStr & "?" & vbCr & vbCr & "Are you sure?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Drop Class") = MsgBoxResult.Yes Then
                Dim StuMgr As New _studentManager
                Dim ClsMgr As New _classManager
                Dim CostumeMgr As New _costumeManager
                ' The order matters here. The student leaves the class, tuition is recalculated
                ' without it, the history row is closed or removed, costumes are cleared, and only
                ' then are the tables refilled and the totals recomputed.
                StuMgr.delStufromClass(oGlobal.StuID, ClID)
                ClsMgr.ReCalcTuition(oGlobal.SchID, oGlobal.AcctID, oGlobal.StuID, TuitionCalc.SelectedIndex)
                ' The drop date and reason close the class history; a cancelled dialog removes it.
                If ClassDrop.ShowDialog() = DialogResult.OK Then
                    ' The drop comment is cut to 255 characters and stored with today's date as
                    ' the stop date.
                    StuMgr.updateStuHistoryStop(oGlobal.StuID, ClID, Now.Date, Microsoft.VisualBasic.Left(ClassDrop.Comment.Text, 255))
                Else
                    StuMgr.delStuHistory(oGlobal.StuID, ClID)
                End If
                ' ClassDrop is disposed only after its Comment text has been read.
                ClassDrop.Dispose()
                If CostumeMgr.removeStudentCostume(oGlobal.StuID, ClID) > 0 Then
                    MsgBox("Costumes assigned to " & FName.Text & " " & LName.Text & vbCr & "that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Drop Class")
                End If
                ClRosterTableAdapter.Fill(Me.DB_Student.ClRoster, oGlobal.StuID)
                ClassCard1TableAdapter.Fill(Me.DB_Student.ClassCard1, oGlobal.StuID)
                ClassCard2TableAdapter.Fill(Me.DB_Student.ClassCard2, oGlobal.StuID)
                StuHistoryTableAdapter.Fill(Me.DB_Student.StuHistory, oGlobal.StuID)
                POReportTableAdapter.Fill(Me.DB_Student.POReport, oGlobal.StuID)
                GetClassTotals()
                ' This check comes last, after the drop has freed the place, so an open spot can
                ' be announced for wait-listed students.
                If ClsMgr.chkClassSpaceandWaitList(ClID) Then
                    MsgBox("Space is available in" & vbCr & "Class: " & MsgStr & vbCr & "for wait listed students.", MsgBoxStyle.Information, "Space Available")
                End If
            End If
        End If
    End Sub

#End Region

#Region "Wait List"

    Private Sub WaitListGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles WaitListGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub WaitListGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles WaitListGrid.ClickCellButton
        If e.Cell.Column.Key = "Delete" Then
            ' After confirmation, the wait entry is removed by its WaitID together with its class
            ' ID. The list and the tab icon are then refreshed.
            If MsgBox("Delete WaitList Entry for" & vbCr & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete WaitList Entry") = MsgBoxResult.Yes Then
                Dim StuMgr As New _studentManager
                StuMgr.delWaitListbyID(CType(e.Cell.Row.Cells("WaitID").Value, Integer), CType(e.Cell.Row.Cells("ClID").Value, Integer))
                StuWaitTableAdapter.Fill(Me.DB_Student.StuWait, oGlobal.StuID)
                SetWaitListIcon()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The icon file is loaded from the Icons folder under the program's start-up path each time
    ''' entries exist. With no rows the image is removed.
    ''' </summary>
    Private Sub SetWaitListIcon()
        If WaitListGrid.Rows.Count > 0 Then
            StudentTab.Tabs("StuWaitList").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/wlist.ico")
        Else
            StudentTab.Tabs("StuWaitList").Appearance.Image = Nothing
        End If
    End Sub

#End Region

#Region "Mail Codes"

    ''' <summary>
    ''' Puts the mail-code tab in add mode: Add is swapped for Done and the available codes are
    ''' shown.
    ''' </summary>
    Private Sub btnGroupAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupAdd.Click
        btnGroupAdd.Visible = False
        btnGroupDone.Visible = True
        Me.AvailableMCGrid.Visible = True
        ' The student's own codes cannot be deleted while codes are being added.
        Me.StuMCGrid.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaves add mode. StudentTab_SelectedTabChanged also calls this when the mail-codes tab is
    ''' opened, so the tab always opens out of add mode.
    ''' </summary>
    Private Sub btnGroupDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupDone.Click
        btnGroupAdd.Visible = True
        btnGroupDone.Visible = False
        Me.AvailableMCGrid.Visible = False
        Me.StuMCGrid.Enabled = True
    End Sub

    Private Sub AvailableMCGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AvailableMCGrid.ClickCellButton
        If e.Cell.Column.Key = "Add" Then
            Dim StuMgr As New _studentManager
            ' The code is added under the current school, account and student. StuMail is then
            ' refilled so the student's code grid shows it.
            StuMgr.addStuMailCode(oGlobal.SchID, oGlobal.AcctID, oGlobal.StuID, CStr(e.Cell.Row.Cells("MailCode").Value))
            StuMailTableAdapter.Fill(Me.DB_Student.StuMail, oGlobal.StuID)
        End If
    End Sub

    Private Sub AvailableMCGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AvailableMCGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub StuMCGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuMCGrid.ClickCellButton
        If e.Cell.Column.Key = "Delete" Then
            ' The delete matches both the student and the code, so only this student's link to the
            ' code is removed.
            ExecQuery("DELETE FROM StuMail WHERE StuID=? AND MCode=?", oGlobal.StuID, CStr(e.Cell.Row.Cells("MCode").Value))
            StuMailTableAdapter.Fill(Me.DB_Student.StuMail, oGlobal.StuID)
        End If
    End Sub

    Private Sub StuMCGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuMCGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

#End Region

#Region "Skills"

    Private Sub btnSkillAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillAdd.Click
        ' At least one skill must be set up. The frame opens for a new entry on the first skill,
        ' with today's date and an empty comment.
        If SkillList.Items.Count = 0 Then
            MsgBox("There are no skills set up.", MsgBoxStyle.Information, "Add Student Skill")
            Exit Sub
        End If
        ' StuSkillID 0 tells btnSkillSave to insert a new row rather than update one.
        StuSkillID = 0
        SkillList.SelectedIndex = 0
        SkillDate.Value = Now.Date
        SkillComment.Text = ""
        SkillFrame.Visible = True
        SkillList.Focus()
    End Sub

    Private Sub btnSkillSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillSave.Click
        ' A skill must be chosen before anything is written.
        If SkillList.SelectedIndex = -1 Then
            MsgBox("Please select a skill from the list.", MsgBoxStyle.Information, "Save Student Skill")
            Exit Sub
        End If
        If StuSkillID = 0 Then
            ' The new ID is one above the highest StuSkillID across the whole table, not just this
            ' student's rows.
            Dim NewID As Integer = ExecScalarI("SELECT MAX(StuSkillID) FROM StuSkill") + 1
            ' The values follow the order of the ? marks. Only the date part of the picker is
            ' stored.
            ExecQuery("INSERT INTO StuSkill (SchID, StuSkillID, StuID, SkillID, SkillDate, SkillComment) VALUES (?, ?, ?, ?, ?, ?)", _
                oGlobal.SchID, NewID, oGlobal.StuID, CInt(SkillList.SelectedValue), SkillDate.Value.Date, SkillComment.Text)
        Else
            ' An edit keeps the row's ID and student, and changes only the skill, date and
            ' comment.
            ExecQuery("UPDATE StuSkill SET SkillID=?, SkillDate=?, SkillComment=? WHERE StuSkillID=?", _
                CInt(SkillList.SelectedValue), SkillDate.Value.Date, SkillComment.Text, StuSkillID)
        End If
        StuSkillTableAdapter.Fill(Me.DB_Student.StuSkill, oGlobal.StuID)
        SkillFrame.Visible = False
    End Sub

    Private Sub btnSkillCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkillCancel.Click
        SkillFrame.Visible = False
    End Sub

    Private Sub StuSkillsGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuSkillsGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            ' Setting StuSkillID to the row's ID switches btnSkillSave to an update.
            StuSkillID = e.Cell.Row.Cells("StuSkillID").Value
            ' The skill is found by its name in SkillList. With no exact match the index is -1,
            ' and the save then asks for a skill.
            SkillList.SelectedIndex = SkillList.FindStringExact(e.Cell.Row.Cells("SkillName").Value)
            If IsDBNull(e.Cell.Row.Cells("SkillDate").Value) Then
                SkillDate.Value = Now.Date
            Else
                SkillDate.Value = e.Cell.Row.Cells("SkillDate").Value
            End If
            ' Appending "" turns a DBNull comment into an empty string.
            SkillComment.Text = e.Cell.Row.Cells("SkillComment").Value & ""
            SkillFrame.Visible = True
        ElseIf e.Cell.Column.Key = "Delete" Then
            If MsgBox("Delete skill '" & e.Cell.Row.Cells("SkillName").Value & "'?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Student Skill") = MsgBoxResult.Yes Then
                ' The row is deleted by StuSkillID, and the frame is hidden in case it was showing
                ' this row.
                ExecQuery("DELETE FROM StuSkill WHERE StuSkillID=?", CInt(e.Cell.Row.Cells("StuSkillID").Value))
                StuSkillTableAdapter.Fill(Me.DB_Student.StuSkill, oGlobal.StuID)
                SkillFrame.Visible = False
            End If
        End If
    End Sub

    Private Sub StuSkillsGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuSkillsGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

#End Region

#Region "History"

    Private Sub StuHistoryGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuHistoryGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            ' The row's HistID is kept in a box on the frame, and btnHistorySave reads it back
            ' with CInt.
            HistID.Text = e.Cell.Row.Cells("HistID").Value
            HistoryClass.Text = e.Cell.Row.Cells("Class").Value & ""
            HistoryComment.Text = e.Cell.Row.Cells("Comment").Value & ""
            StartDate.Value = e.Cell.Row.Cells("Start").Value
            ' A class the student is still in has no stop date (1/1/1900), shown empty.
            If IsDBNull(e.Cell.Row.Cells("Stop").Value) OrElse e.Cell.Row.Cells("Stop").Value <= #1/1/1900# Then
                StopDate.Value = Nothing
            Else
                StopDate.Value = e.Cell.Row.Cells("Stop").Value
            End If
            HistoryFrame.Visible = True
            HistoryComment.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            If MsgBox("Delete class history for '" & e.Cell.Row.Cells("Class").Value & "'?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Class History") = MsgBoxResult.Yes Then
                ExecQuery("DELETE FROM StuHistory WHERE HistID=?", CInt(e.Cell.Row.Cells("HistID").Value))
                StuHistoryTableAdapter.Fill(Me.DB_Student.StuHistory, oGlobal.StuID)
                HistoryFrame.Visible = False
            End If
        End If
    End Sub

    Private Sub btnHistorySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistorySave.Click
        ' Both dates default to 1/1/1900, the value this form reads as no date. An empty Stop is
        ' therefore saved as a class the student is still in.
        Dim StartD As Date = #1/1/1900#
        Dim StopD As Date = #1/1/1900#
        If Not IsNothing(StartDate.Value) AndAlso Not IsDBNull(StartDate.Value) Then StartD = CDate(StartDate.Value).Date
        If Not IsNothing(StopDate.Value) AndAlso Not IsDBNull(StopDate.Value) Then StopD = CDate(StopDate.Value).Date
        ' The comment is cut to 255 characters, and the values follow the order of the ? marks.
        ExecQuery("UPDATE StuHistory SET Start=?, Stop=?, Comment=? WHERE HistID=?", _
            StartD, StopD, Microsoft.VisualBasic.Left(HistoryComment.Text, 255), CInt(HistID.Text))
        StuHistoryTableAdapter.Fill(Me.DB_Student.StuHistory, oGlobal.StuID)
        HistoryFrame.Visible = False
    End Sub

    Private Sub btnHistoryCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistoryCancel.Click
        HistoryFrame.Visible = False
    End Sub

    Private Sub StuHistoryGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles StuHistoryGrid.AfterSortChange
        ' The row being looked at stays in view in the new order.
        If Not IsNothing(StuHistoryGrid.ActiveRow) Then
            StuHistoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(StuHistoryGrid.ActiveRow)
        End If
    End Sub

    Private Sub StuHistoryGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuHistoryGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' A class the student is still in (no stop date) is shown in the active colour.
    ''' </summary>
    Private Sub StuHistoryGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StuHistoryGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' DBNull, or a Stop on or before 1/1/1900, counts as no stop date. This is the same
            ' test the Edit button uses.
            If IsDBNull(e.Row.Cells("Stop").Value) OrElse e.Row.Cells("Stop").Value <= #1/1/1900# Then
                e.Row.Cells("Class").Appearance.ForeColor = oGlobal.ColorActive
            End If
        End If
    End Sub

#End Region

#Region "Class Card"

    ''' <summary>
    ''' Shows the card as saved and leaves setup; the load calls it too.
    ''' </summary>
    Private Sub btnCardCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardCancel.Click
        With Me.DB_Student.Student(0)
            ' The stored count is clamped into the control's Minimum to Maximum range, because
            ' setting a NumericUpDown value outside it throws. For example, 25 with a maximum of
            ' 20 shows 20.
            CardUses.Value = Math.Min(Math.Max(CInt(.CardUses), CInt(CardUses.Minimum)), CInt(CardUses.Maximum))
            ' An expiry on or before 1/1/1900 means none and shows as empty.
            If .CardExpire <= #1/1/1900# Then
                CardExpire.Value = Nothing
            Else
                CardExpire.Value = .CardExpire
            End If
            ' Each list is cleared first, so a card whose class is 0 shows no selection.
            CardClass1.SelectedIndex = -1
            If .CardClass1 > 0 Then CardClass1.SelectedValue = .CardClass1
            CardClass2.SelectedIndex = -1
            If .CardClass2 > 0 Then CardClass2.SelectedValue = .CardClass2
        End With
        ' From here the tab is in view mode: the fields are locked, setup and the use buttons are
        ' shown, and save, cancel and the date frame are hidden.
        CardUses.ReadOnly = True
        CardExpire.Enabled = False
        CardClass1.Enabled = False
        CardClass2.Enabled = False
        chkNoClass1.Visible = False
        chkNoClass2.Visible = False
        chkNoExpire.Visible = False
        btnCardSave.Visible = False
        btnCardCancel.Visible = False
        btnCardSetup.Visible = True
        btnCard1Use.Visible = True
        btnCard2Use.Visible = True
        CardDateFrame.Visible = False
    End Sub

    Private Sub btnCardSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardSetup.Click
        With Me.DB_Student.Student(0)
            ' The No Class and No Expire boxes start from the saved row: a class of 0, and an
            ' expiry on or before 1900.
            chkNoClass1.Checked = (.CardClass1 = 0)
            chkNoClass2.Checked = (.CardClass2 = 0)
            chkNoExpire.Checked = (.CardExpire <= #1/1/1900#)
        End With
        CardUses.ReadOnly = False
        ' The expiry picker can be used only when an expiry is set.
        CardExpire.Enabled = Not chkNoExpire.Checked
        CardClass1.Enabled = True
        CardClass2.Enabled = True
        chkNoClass1.Visible = True
        chkNoClass2.Visible = True
        chkNoExpire.Visible = True
        btnCardSave.Visible = True
        btnCardCancel.Visible = True
        btnCardSetup.Visible = False
        btnCard1Use.Visible = False
        btnCard2Use.Visible = False
        CardDateFrame.Visible = False
        CardUses.Focus()
    End Sub

    Private Sub btnCardSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardSave.Click
        Dim StuMgr As New _studentManager
        With Me.DB_Student.Student(0)
            ' The control's Decimal value is converted into the row's 16-bit use count.
            .CardUses = Convert.ToInt16(CardUses.Value)
            ' No expiry, or an empty picker, is stored as 1/1/1900.
            If chkNoExpire.Checked OrElse IsNothing(CardExpire.Value) OrElse IsDBNull(CardExpire.Value) Then
                .CardExpire = #1/1/1900#
            Else
                .CardExpire = CDate(CardExpire.Value).Date
            End If
            ' "No Class" clears the list, so the list alone tells which class a card is kept for.
            If CardClass1.SelectedIndex = -1 Then
                .CardClass1 = 0
            Else
                .CardClass1 = CInt(CardClass1.SelectedValue)
            End If
            If CardClass2.SelectedIndex = -1 Then
                .CardClass2 = 0
            Else
                .CardClass2 = CInt(CardClass2.SelectedValue)
            End If
            ' The card settings are saved at once through saveStudent1, not left to SaveStudent
            ' and its StuChanged flag.
            StuMgr.saveStudent1(oGlobal.StuID, Me.DB_Student.Student(0))
            ' The card tab shows the card icon while either card has a class.
            If .CardClass1 > 0 Or .CardClass2 > 0 Then
                StudentTab.Tabs("StuCard").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/clcard.ico")
            Else
                StudentTab.Tabs("StuCard").Appearance.Image = Nothing
            End If
        End With
        ' Reusing the cancel handler reloads the fields from the row just saved and leaves setup.
        btnCardCancel_Click(sender, e)
    End Sub

    Private Sub chkNoClass1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoClass1.CheckedChanged
        ' Ticking No Class clears the list. CardClass1_Click unticks it again when a class is
        ' picked.
        If chkNoClass1.Checked Then CardClass1.SelectedIndex = -1
    End Sub

    Private Sub chkNoClass2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoClass2.CheckedChanged
        If chkNoClass2.Checked Then CardClass2.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Picking a class for a card takes back its "No Class" choice.
    ''' </summary>
    Private Sub CardClass1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardClass1.Click
        chkNoClass1.Checked = False
    End Sub

    Private Sub CardClass2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardClass2.Click
        chkNoClass2.Checked = False
    End Sub

    Private Sub chkNoExpire_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoExpire.CheckedChanged
        ' Unticking fills an empty picker with today. The picker is enabled only in setup mode,
        ' which CardClass1.Enabled shows.
        If chkNoExpire.Checked Then
            CardExpire.Value = Nothing
            CardExpire.Enabled = False
        Else
            If IsNothing(CardExpire.Value) Then CardExpire.Value = Now.Date
            CardExpire.Enabled = CardClass1.Enabled
        End If
    End Sub

    Private Sub btnCard1Use_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCard1Use.Click
        StartCardUse(1)
    End Sub

    Private Sub btnCard2Use_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCard2Use.Click
        StartCardUse(2)
    End Sub

    ''' <summary>
    ''' A use needs a use left on a card that has not expired; its date is asked next, today first.
    ''' </summary>
    Private Sub StartCardUse(ByVal Card As Integer)
        With Me.DB_Student.Student(0)
            If .CardUses <= 0 Then
                MsgBox("There are no uses left on this class card.", MsgBoxStyle.Information, "Record Card Use")
                Exit Sub
            End If
            ' An expiry of 1/1/1900 means none. Otherwise a card that expired before today is
            ' refused, while one expiring today can still be used.
            If .CardExpire > #1/1/1900# And .CardExpire < Now.Date Then
                MsgBox("This class card expired on " & .CardExpire.ToShortDateString & ".", MsgBoxStyle.Information, "Record Card Use")
                Exit Sub
            End If
        End With
        ' CardNo tells btnCardRecordAttend which card's class gets the attendance.
        CardNo = Card
        CardDateFrame.Text = "Card " & Card & " Use Date"
        CardAttendDate.Text = Now.Date.ToShortDateString
        CardDateFrame.Visible = True
    End Sub

    Private Sub btnCardDatePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardDatePrev.Click
        ' The date text is parsed and written back in the current culture's short date format, one
        ' day at a time.
        CardAttendDate.Text = CDate(CardAttendDate.Text).AddDays(-1).ToShortDateString
    End Sub

    Private Sub btnCardDateNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardDateNext.Click
        CardAttendDate.Text = CDate(CardAttendDate.Text).AddDays(1).ToShortDateString
    End Sub

    ''' <summary>
    ''' Takes one use off the card and, when the card is kept for a class, records the student
    ''' present in that class on the date.
    ''' </summary>
    Private Sub btnCardRecordAttend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardRecordAttend.Click
        Dim StuMgr As New _studentManager
        Dim ClID As Integer
        With Me.DB_Student.Student(0)
            ' Card 1 uses CardClass1, and any other CardNo uses CardClass2.
            If CardNo = 1 Then ClID = .CardClass1 Else ClID = .CardClass2
            ' One use comes off the row. The control is clamped as in btnCardCancel_Click, and the
            ' row is saved at once.
            .CardUses = .CardUses - 1
            CardUses.Value = Math.Min(Math.Max(CInt(.CardUses), CInt(CardUses.Minimum)), CInt(CardUses.Maximum))
            StuMgr.saveStudent1(oGlobal.StuID, Me.DB_Student.Student(0))
        End With
        ' A card with class 0 only loses a use and records no attendance.
        If ClID > 0 Then
            Dim ClsMgr As New _classManager
            ' The code "P" is recorded, which AttendGrid shows in the normal text colour.
            ClsMgr.addClAttend(oGlobal.SchID, ClID, oGlobal.StuID, oGlobal.AcctID, CDate(CardAttendDate.Text), "P")
            ClAttendTableAdapter.Fill(Me.DB_Student.ClAttend, oGlobal.StuID)
        End If
        CardDateFrame.Visible = False
    End Sub

    Private Sub btnCardRecordCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardRecordCancel.Click
        CardDateFrame.Visible = False
    End Sub

#End Region

#Region "Costumes"

    Private Sub ClCostumeGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClCostumeGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub ClCostumeGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClCostumeGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Posted and Order are display cells filled from the Post flag and the Ordered count.
            ' For example, Ordered 2 shows "Yes" and 0 shows "No".
            If e.Row.Cells("Post").Value Then
                e.Row.Cells("Posted").Value = "Yes"
            Else
                e.Row.Cells("Posted").Value = "No"
            End If
            If e.Row.Cells("Ordered").Value > 0 Then
                e.Row.Cells("Order").Value = "Yes"
            Else
                e.Row.Cells("Order").Value = "No"
            End If
        End If
    End Sub

    Private Sub ClCostumeGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ClCostumeGrid.BeforeExitEditMode
        ' CostumeUpdateOK follows the same commit window as the class grid's flags, so only a Paid
        ' value the user typed is saved.
        CostumeUpdateOK = True
    End Sub

    Private Sub ClCostumeGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClCostumeGrid.AfterExitEditMode
        CostumeUpdateOK = False
    End Sub

    ''' <summary>
    ''' Paid is the one cell the user edits; it is saved when the edit is committed.
    ''' </summary>
    Private Sub ClCostumeGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClCostumeGrid.AfterCellUpdate
        If CostumeUpdateOK And e.Cell.Column.Key = "Paid" Then
            Dim CostumeMgr As New _costumeManager
            ' The costume ID, the student and the new Paid value go to markPaid.
            CostumeMgr.markPaid(e.Cell.Row.Cells("CostID").Value, oGlobal.StuID, e.Cell.Value)
        End If
    End Sub

    ''' <summary>
    ''' Opens the size frame with the sizes of the costume's size table.
    ''' </summary>
    Private Sub ClCostumeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClCostumeGrid.ClickCellButton
        If e.Cell.Column.Key = "EditSize" Then
            ' SizeCostID keeps the costume for btnCostumeSave, which reads it instead of the grid.
            SizeCostID = e.Cell.Row.Cells("CostID").Value
            SizeList.Items.Clear()
            ' SizeTblNo chooses the list: -1 gives the two fixed entries, 0 the sizes in
            ' oGlobal.NumSize, and any other value oGlobal.ChrSize.
            Select Case CInt(e.Cell.Row.Cells("SizeTblNo").Value)
                Case -1
                    SizeList.Items.Add("NoSiz")
                    SizeList.Items.Add("Accessory")
                Case 0
                    SizeList.Items.AddRange(oGlobal.NumSize)
                Case Else
                    SizeList.Items.AddRange(oGlobal.ChrSize)
            End Select
            ' The stored index is capped at the last item. For example, index 7 against a 2-item
            ' list selects index 1, and a stored -1 leaves nothing selected.
            SizeList.SelectedIndex = Math.Min(CInt(e.Cell.Row.Cells("SizeIdx").Value), SizeList.Items.Count - 1)
            CCost.Text = FormatNumber(e.Cell.Row.Cells("Cost").Value, 2)
            CPrice.Text = FormatNumber(e.Cell.Row.Cells("Price").Value, 2)
            ' The frame may still be visible from an earlier edit, and then the fills above set
            ' PriceChanged. Clearing it here means only typing afterwards counts.
            PriceChanged = False
            SizeFrame.Visible = True
            SizeList.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Saves the size picked; a typed cost and price are kept, otherwise the costume's cost and
    ''' price for that size are used.
    ''' </summary>
    Private Sub btnCostumeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCostumeSave.Click
        ' Nothing is saved until a size has been chosen.
        If SizeList.SelectedIndex = -1 Then Exit Sub
        Dim CostumeMgr As New _costumeManager
        Dim CostID As Integer = SizeCostID
        Dim Cost As Decimal
        Dim Price As Decimal
        If PriceChanged Then
            Cost = CDec(CCost.Text)
            Price = CDec(CPrice.Text)
        Else
            ' With no typed prices, Cost and Price are passed to getCostumePrices together with
            ' the selected size index.
            CostumeMgr.getCostumePrices(CostID, SizeList.SelectedIndex, Cost, Price)
        End If
        ' Both the size text and its index are saved, along with the cost and price.
        CostumeMgr.updatePOReport(CostID, oGlobal.StuID, SizeList.Text, SizeList.SelectedIndex, Cost, Price)
        POReportTableAdapter.Fill(Me.DB_Student.POReport, oGlobal.StuID)
        SizeFrame.Visible = False
    End Sub

    Private Sub btnCostumeCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCostumeCancel.Click
        SizeFrame.Visible = False
    End Sub

    Private Sub Price_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCost.LostFocus, CPrice.LostFocus
        Dim Box As TextBox = CType(sender, TextBox)
        ' For example, "12" becomes 12.00. Setting Text raises TextChanged, so PriceChanged is set
        ' while the frame is open.
        If IsNumeric(Box.Text) Then
            Box.Text = FormatNumber(CDec(Box.Text), 2)
        Else
            Box.Text = "0.00"
        End If
    End Sub

    Private Sub Price_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCost.TextChanged, CPrice.TextChanged
        ' Only typing while the frame is open counts; filling the frame clears the flag after.
        If SizeFrame.Visible Then PriceChanged = True
    End Sub

#End Region

#Region "Attendance"

    ''' <summary>
    ''' The attendance codes are the first letters of the Present list.
    ''' </summary>
    Private Function AttendText(ByVal Code As String) As String
        ' The first item whose first letter equals the code wins. With no match, the code itself
        ' is returned.
        For Each Item As String In Present.Items
            If Microsoft.VisualBasic.Left(Item, 1) = Code Then Return Item
        Next
        Return Code
    End Function

    Private Sub AttendGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AttendGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Shows the stored code in words; anything but present is red.
    ''' </summary>
    Private Sub AttendGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AttendGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Appending "" turns DBNull into an empty string, which shows empty and in red.
            Dim Code As String = e.Row.Cells("Present").Value & ""
            e.Row.Cells("DPresent").Value = AttendText(Code)
            If Code = "P" Then
                e.Row.Cells("DPresent").Appearance.ForeColor = SystemColors.ControlText
            Else
                e.Row.Cells("DPresent").Appearance.ForeColor = Drawing.Color.Red
                ' ActiveAppearance is set as well so the red stays when the row is active.
                e.Row.Cells("DPresent").ActiveAppearance.ForeColor = Drawing.Color.Red
            End If
        End If
    End Sub

    Private Sub AttendGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AttendGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            ' Only the attendance code of a recorded day is changed; class and date stay.
            AttendClID = e.Cell.Row.Cells("ClID").Value
            ' The list is set before it is disabled, and its change handler may set AttendDate
            ' from the class day. The next line replaces that date with the row's own.
            StuClassesList.SelectedValue = AttendClID
            AttendDate.Text = CDate(e.Cell.Row.Cells("ADate").Value).ToShortDateString
            ' The code shown is matched by its full text, found from the stored code through
            ' AttendText.
            Present.SelectedIndex = Present.FindStringExact(AttendText(e.Cell.Row.Cells("Present").Value & ""))
            StuClassesList.Enabled = False
            btnClassDatePrev.Enabled = False
            btnClassDateNext.Enabled = False
            AttendFrame.Visible = True
        ElseIf e.Cell.Column.Key = "Delete" Then
            If MsgBox("Delete Attendance for: " & CDate(e.Cell.Row.Cells("ADate").Value).ToShortDateString & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Attendance") = MsgBoxResult.Yes Then
                ' Rows are matched by student, class and the date part of ADate.
                ExecQuery("DELETE FROM ClAttend WHERE StuID=? AND ClID=? AND ADate=?", oGlobal.StuID, CInt(e.Cell.Row.Cells("ClID").Value), CDate(e.Cell.Row.Cells("ADate").Value).Date)
                ClAttendTableAdapter.Fill(Me.DB_Student.ClAttend, oGlobal.StuID)
            End If
        End If
    End Sub

    Private Sub btnAttendAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendAdd.Click
        If StuClassesList.Items.Count = 0 Then
            MsgBox("The student is not enrolled in any class.", MsgBoxStyle.Information, "Student Attendance")
            Exit Sub
        End If
        ' AttendClID 0 makes btnAttendSave take the class from StuClassesList.
        AttendClID = 0
        StuClassesList.Enabled = True
        btnClassDatePrev.Enabled = True
        btnClassDateNext.Enabled = True
        StuClassesList.SelectedIndex = 0
        ' The handler is called directly because setting SelectedIndex to 0 raises no change event
        ' when it is already 0. The list is enabled first so the handler does not stop early.
        StuClassesList_SelectedIndexChanged(sender, e)
        Present.SelectedIndex = 0
        AttendFrame.Visible = True
    End Sub

    ''' <summary>
    ''' The date starts on the class's most recent meeting day, today included.
    ''' </summary>
    Private Sub StuClassesList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StuClassesList.SelectedIndexChanged
        ' The list is disabled while an existing entry is edited, so its date cannot be moved
        ' here.
        If StuClassesList.SelectedIndex = -1 Or Not StuClassesList.Enabled Then Exit Sub
        Dim TransMgr As New _transManager
        ' getClDayNo is compared with DayOfWeek, which runs from Sunday 0 to Saturday 6. For class
        ' day 2 on day 4, the offset is -2, two days back. For day 5 on day 4, +1 becomes -6, so
        ' it goes back to the previous meeting.
        Dim DayOffset As Integer = TransMgr.getClDayNo(CInt(StuClassesList.SelectedValue)) - Today.DayOfWeek
        If DayOffset > 0 Then
            DayOffset = DayOffset - 7
        End If
        AttendDate.Text = Today.AddDays(DayOffset).ToShortDateString
    End Sub

    ''' <summary>
    ''' Classes meet weekly, so the date moves by a week.
    ''' </summary>
    Private Sub btnClassDatePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassDatePrev.Click
        AttendDate.Text = CDate(AttendDate.Text).AddDays(-7).ToShortDateString
    End Sub

    Private Sub btnClassDateNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassDateNext.Click
        AttendDate.Text = CDate(AttendDate.Text).AddDays(7).ToShortDateString
    End Sub

    ''' <summary>
    ''' A code already recorded for the class and day is replaced.
    ''' </summary>
    Private Sub btnAttendSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendSave.Click
        ' Nothing is saved until an attendance code has been chosen.
        If Present.SelectedIndex = -1 Then Exit Sub
        Dim ClID As Integer = AttendClID
        ' The class from Edit is used when set. Otherwise, 0 means a new entry, which takes the
        ' class picked in the list.
        If ClID = 0 Then
            If StuClassesList.SelectedIndex = -1 Then Exit Sub
            ClID = CInt(StuClassesList.SelectedValue)
        End If
        Dim ClsMgr As New _classManager
        ' The stored code is the first letter of the Present text, the same letter AttendText maps
        ' back to that text.
        ClsMgr.addClAttend(oGlobal.SchID, ClID, oGlobal.StuID, oGlobal.AcctID, CDate(AttendDate.Text), Microsoft.VisualBasic.Left(Present.Text, 1))
        ClAttendTableAdapter.Fill(Me.DB_Student.ClAttend, oGlobal.StuID)
        AttendFrame.Visible = False
    End Sub

    Private Sub btnAttendCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendCancel.Click
        AttendFrame.Visible = False
    End Sub

#End Region

End Class

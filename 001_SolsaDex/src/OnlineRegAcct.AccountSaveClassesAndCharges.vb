' Handles the account, student and class steps of an online registration form. A new account is
' created from the registration fields after a duplicate-name check, which can repeatedly append a
' period to the last name; the saved row is then reloaded and the six student slots are rebuilt.
' Student edits, account edits, class enrollments and drops each write through the account,
' student or class manager objects and then refill the matching table adapter, so the grids show
' stored data. Tuition edits in the roster grid are gated by a flag that is raised before edit
' mode ends and cleared after it. Charge entry, extra enrollment and email confirmation open modal
' dialogs whose properties are set first.
Imports LarcomAndYoung
Imports Chilkat
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports MailBee
Imports MailBee.Mime
Imports MailBee.Smtp
Partial Public Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loops until the entered name has no duplicates or the user accepts one, then jumps to
    ''' AddAcct to create and save the account. If the user declines both adding the duplicate and
    ''' adjusting the name, it restores the original last name everywhere and returns without
    ''' saving.
    ''' </summary>
    Private Sub btnAcctNew_Click(sender As Object, e As EventArgs) Handles btnAcctNew.Click
        Dim AcctMgr = New _accountManager
        Dim DupAcct As String
        Dim DupCnt As Integer
        ' remb keeps the original account last name so every appended period can be undone if no
        ' account is created.
        Dim remb As String = OnlineRegistration.ALName
        Dim retstr As String
        Dim idx As Integer
        Dim tmpLen As Integer
        Dim tb As TextBox
        '
        '   Chk for duplicate account
        '
        Do
            ' chkAccount returns the number of existing accounts in this school with the same last
            ' and first name; zero goes straight to AddAcct.
            DupCnt = AcctMgr.chkAccount(SchID, RField1.Text, RField0.Text)
            If DupCnt > 0 Then
                DupAcct = AcctMgr.getDupAccts(SchID, RField1.Text, RField0.Text)
                retstr = MsgBox(DupCnt & " duplicates found." + vbCrLf + _
                                    DupAcct + vbCrLf + "Do you want to add this account anyway?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Duplicate Account Name")
                ' Any answer other than No accepts the duplicate and creates the account under the
                ' current name.
                If retstr <> vbNo Then GoTo AddAcct
                retstr = MsgBox("Do you want to adjust the account last name to be:" & vbCr & _
                                vbCr & "' " & RField1.Text & ". '", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Duplicate Account Name")
                ' Declining the adjustment leaves the loop for the restore path below; accepting
                ' appends a period and repeats the check, e.g. a duplicated "Lee" becomes "Lee."
                ' and, if that also exists, "Lee..".
                If retstr <> vbYes Then Exit Do
            Else
                ' no problem
                GoTo AddAcct
            End If
            ' adjust the last name - add a '.' 
            tb = RField1
            tb.Text = tb.Text + "."
            '
            ' chk the student last name against the account
            '
            tmpLen = OnlineRegistration.NoofStudents
            idx = 0
            ' Students whose last name equals the account last name get the same period so they
            ' stay matched to it; the comparison uses ALName before it is updated below.
            While idx <= tmpLen
                If OnlineRegistration.ALName = OnlineRegistration.SLName(idx) Then
                    OnlineRegistration.SLName(idx) += "."
                End If
                idx += 1
            End While
            '
            ' change the account name
            '
            OnlineRegistration.ALName = RField1.Text
            '
            '   Account List Tab
            '
            AField1.Text = AField1.Text + "."

        Loop
        '
        '   Get the name and present a MsgBox
        '
        MsgBox("Please" & vbCr & " - Select an account from the list" & vbCr & " - Make a new account" & vbCr & " - Skip this registration", MsgBoxStyle.Information, "New Account")
        '
        ' if there are any . in the student last name remove them.
        '
        tmpLen = OnlineRegistration.NoofStudents
        idx = 0
        ' ALName now carries any appended periods, so the student names adjusted in the loop match
        ' it and are reset to remb.
        While idx <= tmpLen
            If OnlineRegistration.ALName = OnlineRegistration.SLName(idx) Then
                OnlineRegistration.SLName(idx) = remb
            End If
            idx += 1
        End While
        '
        ' change the account name
        '
        OnlineRegistration.ALName = remb
        ' Both the registration and account-list last name boxes are restored, so a later retry
        ' starts from the original name.
        RField1.Text = remb
        AField1.Text = remb
        Exit Sub
        '
        ' Add the account to the database 
        '
AddAcct:
        ' addAccount returns the new account ID, which is kept in OLRegAcctID and used by every
        ' later save on this form; the adapter is then filled by that ID so Account(0) is the new
        ' record.
        OLRegAcctID = AcctMgr.addAccount(SchID, RField0.Text, RField1.Text, 0)
        AccountTableAdapter.Fill(DB_Account.Account, OLRegAcctID)
        With DB_Account.Account(0)
            .Address = RField2.Text
            .City = RField3.Text
            .State = RField4.Text
            .ZipCode = RField5.Text
            .Phone = RField6.Text
            .EMail = RField7.Text
            .P1Name = RField8.Text
            .P1Phone = RField9.Text
            .P1Cell = RField10.Text
            .P2Name = RField11.Text
            .P2Phone = RField12.Text
            .P2Cell = RField13.Text
            .E1Name = RField14.Text
            .E1Phone = RField15.Text
            .E2Name = RField16.Text
            .E2Phone = RField17.Text
            .E3Name = RField18.Text
            .E3Phone = RField19.Text
            .E4Name = RField20.Text
            .E4Phone = RField21.Text
            ' Notes come from the online registration, not from a form field.
            .Notes = OnlineRegistration.AcctNote
            .Status = 0
        End With
        ' Writes the filled row back through the manager; the account list is then pointed at its
        ' first row.
        AcctMgr.SaveAccount(OLRegAcctID, DB_Account.Account(0))
        AccountList.ActiveRow = AccountList.Rows(0)
        '
        '   Save the credit card.
        '
        If OnlineRegistration.CCardNo.Length > 0 Then
            If isEVO Then
                If GetCCardConsent() Then
                    ' credit card saved
                Else
                    MsgBox("Customer's credit card could not be saved." & _
                           vbCr & "Card: " & OnlineRegistration.CCardNo & _
                           " Exp. Date: " & OnlineRegistration.CCExpDate, _
                           MsgBoxStyle.Information, "Unable to save credit card")
                End If
            End If
        End If
        ' Reloads the new account into the form before the student slots are rebuilt.
        LoadAccount(OLRegAcctID, True)
        '
        '   Clear out the Account List variables
        '
        For idx = 0 To 5
            AStuName(idx) = ""
            AStuID(idx) = 0
        Next
        For idx = 0 To 5
            With OnlineRegistration
                ' A student sharing the account last name is shown by first name only, otherwise
                ' by first and last name; e.g. with account "Lee", "Amy Lee" gives "Amy" and "Ben
                ' Cho" gives "Ben Cho".
                If .ALName = .SLName(idx) Then
                    AStuName(idx) = .SFName(idx)
                Else
                    AStuName(idx) = .SFName(idx) + " " + .SLName(idx)
                End If
                AStuID(idx) = .SID(idx)
            End With
        Next
        ' Each student name box that is blank after loading disables itself and its view and
        ' register buttons.
        If String.IsNullOrWhiteSpace(StuName1.Text) Then
            StuName1.Enabled = False
            btnView1.Enabled = False
            btnReg1.Enabled = False
        End If
        If String.IsNullOrWhiteSpace(StuName2.Text) Then
            StuName2.Enabled = False
            btnView2.Enabled = False
            btnReg2.Enabled = False
        End If
        If String.IsNullOrWhiteSpace(StuName3.Text) Then
            StuName3.Enabled = False
            btnView3.Enabled = False
            btnReg3.Enabled = False
        End If
        If String.IsNullOrWhiteSpace(StuName4.Text) Then
            StuName4.Enabled = False
            btnView4.Enabled = False
            btnReg4.Enabled = False
        End If
        If String.IsNullOrWhiteSpace(StuName5.Text) Then
            StuName5.Enabled = False
            btnView5.Enabled = False
            btnReg5.Enabled = False
        End If
        If String.IsNullOrWhiteSpace(StuName6.Text) Then
            StuName6.Enabled = False
            btnView6.Enabled = False
            btnReg6.Enabled = False
        End If
        ' Hides the account chooser, records that a new account was made and disables update,
        ' since the account has just been saved.
        AcctFrame.Visible = False
        MsgBox("New Account added for" & vbCr & RField0.Text & " " & RField1.Text, MsgBoxStyle.Information, "Online Registration")
        NewAccountFlag = True
        btnAcctUpdate.Enabled = False
    End Sub

    ''' <summary>
    ''' Closing the form abandons this registration without creating an account.
    ''' </summary>
    Private Sub btnAcctSkip_Click(sender As Object, e As EventArgs) Handles btnAcctSkip.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the student tab into the stored student row, saves it with its medical and
    ''' tuition-time data, sets the account's time tuition and returns to the Account tab.
    ''' </summary>
    Private Sub btnNextStudent_Click(sender As Object, e As EventArgs) Handles btnNextStudent.Click
        Dim AcctMgr = New _accountManager
        Dim StuMgr = New _studentManager
        '
        '   update the current student
        '
        StudentTableAdapter.Fill(DB_Student.Student, StuID.Text)
        With DB_Student.Student(0)
            .Status = 0
            .FName = SField0.Text
            .LName = SField1.Text
            .Phone = SField2.Text
            .Cell = SField3.Text
            .EMail = SFIeld4.Text
            ' Text that is not a date is cleared, and an empty date is stored as 1/1/1900 rather
            ' than left blank.
            If Not IsDate(SField5.Text) Then SField5.Text = ""
            If SField5.Text = "" Then
                .BirthDate = #1/1/1900#
            Else
                .BirthDate = SField5.Text
            End If

            ' The first gender choice stores True; any other selection stores False.
            .Gender = If(SGender.SelectedIndex = 0, True, False)
            .School = SField6.Text
            ' Only the first two characters of the grade selection are stored.
            .Grade = Mid(SGrade.Text, 1, 2)
            ' Doctor name and phone are replaced only when a doctor name was entered, so a blank
            ' field keeps the stored doctor.
            If SField7.TextLength > 0 Then
                .DrName = SField7.Text
                .DrPhone = SField8.Text
            End If
            '
            '   add the new Allergies and Medications to the old ones.
            '
            If .Allergies.Length > 0 Then
                If ((SField9.TextLength > 0) And (StrComp(.Allergies, SField9.Text, CompareMethod.Text) <> 0)) Then
                    .Allergies = Strings.Left(SField9.Text + vbCrLf + .Allergies, 255)
                End If
            Else
                .Allergies = SField9.Text
            End If
            ' Other medications follow the same prepend-and-truncate rule as allergies.
            If .OtherMed.Length > 0 Then
                If ((SField10.TextLength > 0) And (StrComp(.OtherMed, SField10.Text, CompareMethod.Text) <> 0)) Then
                    .OtherMed = Strings.Left(SField10.Text + vbCrLf + .OtherMed, 255)
                End If
            Else
                .OtherMed = SField10.Text
            End If
            .Discount = chkDiscount.Checked
            .TuitionSel = STuitionCalc.SelectedIndex
            ' SSN and picture path are always written as empty strings.
            .SSN = ""
            .PicturePath = ""
            .YearsAtSchool = YearsAtSchool
        End With
        ' Three separate saves write the general, medical and tuition-time data for the same
        ' student ID before the account's time tuition is set.
        StuMgr.saveStudent1(StuID.Text, DB_Student.Student(0))
        StuMgr.saveStuMedical(StuID.Text, DB_Student.Student(0))
        StuMgr.setStuTuitionTime(StuID.Text, STuitionCalc.SelectedIndex)
        AcctMgr.setAcctTimeTuition(OLRegAcctID)
        RegistrationTab.SelectTab("Account")
    End Sub

    ''' <summary>
    ''' Copies the account tab fields into Account(0) and saves them; the button is disabled first
    ''' and is re-enabled by the billing and tuition selectors.
    ''' </summary>
    Private Sub btnAcctUpdate_Click(sender As Object, e As EventArgs) Handles btnAcctUpdate.Click
        Dim AcctMgr = New _accountManager
        btnAcctUpdate.Enabled = False
        With DB_Account.Account(0)
            .FName = AField0.Text
            .LName = AField1.Text
            .Address = AField2.Text
            .City = AField3.Text
            .State = AField4.Text
            .ZipCode = AField5.Text
            .Phone = AField6.Text
            .EMail = AField7.Text
            .P1Name = AField8.Text
            .P1Phone = AField9.Text
            .P1Cell = AField10.Text
            .P2Name = AField11.Text
            .P2Phone = AField12.Text
            .P2Cell = AField13.Text
            .E1Name = AField14.Text
            .E1Phone = AField15.Text
            .E2Name = AField16.Text
            .E2Phone = AField17.Text
            .E3Name = AField18.Text
            .E3Phone = AField19.Text
            .E4Name = AField20.Text
            .E4Phone = AField21.Text
            .Status = 0
        End With
        ' Notes and tuition selection are saved from the row as it stands; TuitionSel and
        ' BillingFreq are set on the row by the selector handlers below, not here.
        AcctMgr.SaveAcctNotes(OLRegAcctID, DB_Account.Account(0).Notes)
        AcctMgr.SaveAccount(OLRegAcctID, DB_Account.Account(0))
        AcctMgr.setStuTuitionSel(OLRegAcctID, DB_Account.Account(0).TuitionSel)
        ' updateAcctStuAddr receives the account's address, city, state, zip and phone.
        AcctMgr.updateAcctStuAddr(OLRegAcctID, AField2.Text, AField3.Text, AField4.Text, AField5.Text, AField6.Text)
    End Sub

    Private Sub AcctBilling_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AcctBilling.SelectedIndexChanged
        ' In demo mode the update button stays disabled; the first billing entry is stored as 1,
        ' e.g. index 2 gives BillingFreq 3.
        If Not demo_OLReg Then btnAcctUpdate.Enabled = True
        DB_Account.Account(0).BillingFreq = AcctBilling.SelectedIndex + 1
    End Sub

    Private Sub TuitionCalc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TuitionCalc.SelectedIndexChanged
        ' Same as billing, except TuitionSel stores the zero-based index unchanged.
        If Not demo_OLReg Then btnAcctUpdate.Enabled = True
        DB_Account.Account(0).TuitionSel = TuitionCalc.SelectedIndex
    End Sub

    Private Sub RField4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RField4.KeyPress
        ' State letters are upper-cased as they are typed.
        e.KeyChar = UCase(e.KeyChar)
    End Sub
    Private Sub RField4_TextChanged(sender As Object, e As EventArgs) Handles RField4.TextChanged

    End Sub
    Private Sub RField5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RField5.KeyPress
        ' Zip allows letters, digits, hyphen, space and control keys such as Backspace, upper-cased;
        ' any other typed character is replaced with ChrW(0) so it is not inserted.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "-" Or e.KeyChar = " " Or Char.IsControl(e.KeyChar) Then
            e.KeyChar = UCase(e.KeyChar)
        Else
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Enrolls the current student in the clicked class row: it rejects an existing enrollment,
    ''' warns about schedule conflicts, handles full classes with an optional wait list, then adds a
    ''' roster record with computed tuition and refreshes the counts and history.
    ''' </summary>
    Private Sub ClassGrid1_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClassGrid1.ClickCellButton
        Dim retstr As String
        Dim TmpRec As ClassRec
        Dim NewID As Integer
        If e.Cell.Column.Key = "Enroll" Then
            Dim mgr = New _studentManager
            Dim clsMgr = New _classManager
            TmpRec = New ClassRec
            ' The class ID from the row loads the full class record into TmpRec for the messages
            ' and roster fields.
            NewID = e.Cell.Row.Cells("ClID").Value
            clsMgr.getClassFromID(NewID, TmpRec)
            '
            '   check if student is already in the new class
            '
            If mgr.chkStuInClass(StuID.Text, NewID) Then
                MsgBox("Already enrolled in class: " & vbCr _
                       & TmpRec.ClType & " level: " & _
                       TmpRec.ClLevel & " on " & _
                       TmpRec.ClDay & " at " & _
                       TmpRec.ClStart & vbCr & _
                       "Please choose another class.", _
                       MsgBoxStyle.Information, "Already Enrolled")
                Exit Sub
            End If
            '
            ' get a list of current classes that conflict with this one.
            '
            retstr = mgr.chkStuClConflict(TmpRec, StuID.Text)
            ' chkStuClConflict returns "F" when nothing conflicts; any other value is the
            ' conflicting class text shown to the user.
            If retstr <> "F" Then
                retstr = MsgBox(TmpRec.ClType & " level: " & _
                                TmpRec.ClLevel & " on " & _
                                TmpRec.ClDay & " at " & _
                                TmpRec.ClStart & vbCr & _
                                "conflicts with:" & vbCr & _
                    retstr + vbCr + "Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enroll Conflict")
                If retstr = vbNo Then
                    Exit Sub
                End If
            End If
            '
            '   Check if the class is full and if it allows a wait list
            '       If the class is full add the student to the wait list
            '       If the class allows wait list, check if user wants to be added to the wait list
            '
            If TmpRec.ClCur >= TmpRec.ClMax Then
                retstr = MsgBox(TmpRec.ClType & " level: " & _
                                TmpRec.ClLevel & " on " & _
                                TmpRec.ClDay & " at " & _
                                TmpRec.ClStart & vbCr & _
                                "currently has " & TmpRec.ClCur & " students enrolled and " & _
                                TmpRec.ClWait & " students on the class waitlist." & vbCr & _
                                "Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Class is full.")
                If retstr = vbNo Then
                    retstr = MsgBox("Do you want to add this student to the Wait List?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Add to Wait List")
                    If retstr = vbYes Then
                        Dim VName As String
                        Dim PName As String
                        Dim PPhone As String
                        ' Student and account names are joined, cut to 30 characters and trimmed
                        ' before being stored on the wait list with the account phone.
                        VName = Trim(Mid(SField0.Text + " " + SField1.Text, 1, 30))
                        PName = Trim(Mid(AField0.Text + " " + AField1.Text, 1, 30))
                        PPhone = AField6.Text
                        clsMgr.addClWaitList(SchID, CInt(StuID.Text), OLRegAcctID, NewID, Now, VName, PName, PPhone, "Class Full")
                        '   change the number of students in the wait list
                        clsMgr.setClWaitCount(NewID)
                    End If
                    ' Exiting here leaves the student unenrolled whether or not they were
                    ' wait-listed; past this block, enrolling removes any wait-list entry for this
                    ' class.
                    Exit Sub
                End If
            End If
            '
            '  The student or Account wants to enroll in this class
            '   Mark that the student is no longer on the wait list
            '
            mgr.delStufromWaitList(StuID.Text, NewID)


            'feature added to allow students to discount classes
            Dim discf As Boolean = False   'flag to display discount
            Dim discper As Boolean = True
            Dim damt As Single = 0    'value for discount

            ' Index 1 is a staff discount: percent type with DiscAmount as given. Index 2 is
            ' external: discper becomes False and amounts above 1 are divided by 100, so 15
            ' becomes 0.15 while 0.15 stays. Any other index means no discount and an amount of 0.
            If DiscountList.SelectedIndex = 1 Then    'if staff discount
                discf = True
                damt = DiscAmount
            ElseIf DiscountList.SelectedIndex = 2 Then  'if external discount
                discf = True
                discper = False
                damt = DiscAmount
                If damt > 1 Then
                    damt /= 100.0F  ' convert percent to ratio
                End If
            End If
            '   setup the enroll record
            '
            Dim enrollRec As New ClRoster
            '
            '   set the enroll tuition 
            '
            enrollRec.Tuition = clsMgr.CalcTuition(SchID, OLRegAcctID, CInt(StuID.Text), NewID, _
                                              STuitionCalc.SelectedIndex, discf, discper, damt)

            ' The discount values passed to CalcTuition are also stored on the roster record, and
            ' ClRID 0 marks a new entry.
            enrollRec.SchID = SchID
            enrollRec.ClID = NewID
            enrollRec.StuID = CInt(StuID.Text)
            enrollRec.AcctID = OLRegAcctID
            enrollRec.ClRID = 0
            enrollRec.Length = TmpRec.ClLength
            enrollRec.Edit = False
            enrollRec.Recital = TmpRec.Recital
            enrollRec.Discount = discf
            enrollRec.DType = discper
            enrollRec.DAmount = damt

            clsMgr.addClRoster(enrollRec)

            ' Refills the roster grid so the new enrollment appears.
            ClRosterTableAdapter.Fill(DB_Student.ClRoster, StuID.Text)
            '
            ' recalc the number of students and wait list students in this class
            '
            Dim NCount As Integer
            Dim WCount As Integer
            NCount = 0
            WCount = 0
            ' Recounts the class from its roster; only the enrolled count is written back as the
            ' current count, and the class is then added to the student's history.
            clsMgr.getClassRosterCount(NewID, NCount, WCount)
            clsMgr.updateClCur(NewID, NCount)
            '
            ' add the class to the student history
            '
            mgr.addStuHistory(StuID.Text, OLRegAcctID, TmpRec)
        End If
    End Sub

    ''' <summary>
    ''' The active row uses the system caption colours so the selected class stands out.
    ''' </summary>
    Private Sub ClassGrid1_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid1.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText

    End Sub

    ''' <summary>
    ''' Saves an edited tuition cell only while TuitionUpdateOK is set; that flag is raised in
    ''' BeforeExitEditMode and cleared in AfterExitEditMode, so only edits committed by leaving edit
    ''' mode reach the database.
    ''' </summary>
    Private Sub ClRosterGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRosterGrid.AfterCellUpdate
        '   Update the enroll tuition after the user updates it.
        '
        If Not TuitionUpdateOK Then Exit Sub
        Dim StuMgr = New _studentManager
        Dim NewID As Integer
        NewID = e.Cell.Row.Cells("ClID").Value
        If e.Cell.Column.Key = "Tuition" Then
            StuMgr.updateClRosterTuition(StuID.Text, NewID, e.Cell.Row.Cells("Tuition").Value)
            ' Orange marks a tuition that was changed by hand.
            e.Cell.Row.Cells("Tuition").Appearance.BackColor = Color.Orange
        End If
    End Sub

    Private Sub ClRosterGrid_AfterExitEditMode(sender As Object, e As EventArgs) Handles ClRosterGrid.AfterExitEditMode
        TuitionUpdateOK = False
    End Sub

    Private Sub ClRosterGrid_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles ClRosterGrid.BeforeCellUpdate
        If e.Cell.Column.Key = "Tuition" Then
            ' Non-numeric tuition is rejected before the cell changes.
            If IsNumeric(e.NewValue) = False Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub ClRosterGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ClRosterGrid.BeforeExitEditMode
        TuitionUpdateOK = True
    End Sub

    Private Sub ClassGrid_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles ClRosterGrid.CellDataError
        ' Bad cell input reverts to the original value without the grid's error message.
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    ''' <summary>
    ''' Drops the student from the clicked class after confirmation. It then recalculates tuition
    ''' with the account's tuition selector, refreshes the roster and closes the history entry with
    ''' today's date and a reason.
    ''' </summary>
    Private Sub ClRosterGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRosterGrid.ClickCellButton
        Dim MsgStr As String
        Dim ClDropID As Integer
        Dim retstr As String
        If e.Cell.Column.Key = "Drop" Then
            MsgStr = e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & _
                " on: " & e.Cell.Row.Cells("ClDay").Value & " at: " & e.Cell.Row.Cells("ClStart").Value
            retstr = MsgBox("Drop student from class:" & vbCr & MsgStr & "?" & vbCr & vbCr & "Are you sure?", MsgBoxStyle.Question + _
                            MsgBoxStyle.YesNo, "Drop Class")
            If retstr = vbYes Then
                Dim mgr = New _studentManager
                Dim ClsMgr = New _classManager
                ClDropID = e.Cell.Row.Cells("ClID").Value
                mgr.delStufromClass(StuID.Text, ClDropID)
                ClsMgr.ReCalcTuition(SchID, OLRegAcctID, StuID.Text, TuitionCalc.SelectedIndex)
                ClRosterTableAdapter.Fill(DB_Student.ClRoster, StuID.Text)
                ' An empty reply, including Cancel, still closes the history entry; the reason is
                ' cut to 255 characters.
                retstr = InputBox("Why was this class dropped?", "Student Class History Comment")
                mgr.updateStuHistoryStop(StuID.Text, ClDropID, Now.Date, Mid(retstr, 1, 255))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same active-row highlight as the class grid.
    ''' </summary>
    Private Sub ClRosterGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClRosterGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText

    End Sub

    ''' <summary>
    ''' Opens the enroll dialog preset for this student with no discount and the account's tuition
    ''' method; the roster is refilled afterward so classes added there appear.
    ''' </summary>
    Private Sub btnAdditionalClasses_Click(sender As Object, e As EventArgs) Handles btnAdditionalClasses.Click
        oGlobal.StuID = StuID.Text
        With Enroll
            .EnrollFlag = True
            .EnrollTuitionSel = TuitionCalc.SelectedIndex
            .StudentDiscount = False
            .StudentAge = StudentAge
            .StudentFName = SField0.Text
            .StudentLName = SField1.Text
            .StudentAcctName = AField0.Text & " " & AField1.Text
            .StudentPhone = SField2.Text
            .ShowDialog()
            .Dispose()
        End With
        ClRosterTableAdapter.Fill(DB_Student.ClRoster, StuID.Text)
    End Sub

    ''' <summary>
    ''' Users without charge-entry rights must pass the password dialog, which must leave AccessOK
    ''' True. A registration charge passes bill cycle 0 and tuition 0, and the balance is
    ''' recalculated after the dialog closes.
    ''' </summary>
    Private Sub btnRegCharge_Click(sender As Object, e As EventArgs) Handles btnRegCharge.Click
        '   Check if the user has access
        '
        If Not AccF_ECharge Then
            ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        With EnterRegTuitChg
            .ChgType = "R"
            .AcctBillCycleNo = 0
            .AcctMTuition = 0
            .AcctID = OLRegAcctID
            .OLReg = True
            .ShowDialog()
            .Dispose()
        End With
        Dim acctmgr = New _accountManager
        acctmgr.setAcctBalance(OLRegAcctID)
    End Sub

    Private Sub btnTuitCharge_Click(sender As Object, e As EventArgs) Handles btnTuitCharge.Click
        '   Check if the user has access
        '
        If Not AccF_ECharge Then
            ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not AccessOK Then Exit Sub
        End If
        With EnterRegTuitChg
            .ChgType = "T"
            ' Tuition charges pass the billing cycle as index plus one, matching BillingFreq,
            ' along with the account's monthly tuition.
            .AcctBillCycleNo = AcctBilling.SelectedIndex + 1
            .AcctMTuition = DB_Account.Account(0).MTuition
            .AcctID = OLRegAcctID
            .OLReg = True
            .ShowDialog()
            .Dispose()
        End With
        Dim acctmgr = New _accountManager
        acctmgr.setAcctBalance(OLRegAcctID)

    End Sub

    ''' <summary>
    ''' Offers an emailed confirmation only when an account exists, has an email address and demo
    ''' mode is off, then closes the form either way.
    ''' </summary>
    Private Sub btnAcctNext_Click(sender As Object, e As EventArgs) Handles btnAcctNext.Click
        Dim saveAcctID As Integer
        If OLRegAcctID <> 0 And AField7.Text.Length > 0 Then
            If Not demo_OLReg Then
                If MsgBox("Email confirmation to account?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "EMail Confirmation") = vbYes Then
                    ' The global AcctID is swapped to this account while the confirmation dialog
                    ' runs and restored afterward.
                    saveAcctID = AcctID
                    AcctID = OLRegAcctID
                    PrintConfirm.ToAddr.Text = AField7.Text
                    PrintConfirm.Subject.Text = oGlobal.School.SName + ": Account Confirmation"
                    ' The body is the account first name, then the school's confirmation text and
                    ' signature, separated by blank lines.
                    PrintConfirm.Message.Text = AField0.Text + ":" + vbCrLf + vbCrLf + oGlobal.School.EMailCon + vbCrLf + vbCrLf + oGlobal.School.EMailSig + vbCrLf
                    PrintConfirm.ShowDialog()
                    PrintConfirm.Dispose()
                    AcctID = saveAcctID
                End If
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads all of the school's accounts and shows the chooser. The first row in list order
    ''' whose name sorts at or after "Last, First" is activated and scrolled into view, e.g. "Lee,
    ''' Amy" lands on "Lee, Amy" or the next name such as "Lee, Ben".
    ''' </summary>
    Private Sub btnChooseAccount_Click(sender As Object, e As EventArgs) Handles btnChooseAccount.Click
        Dim sname As String

        '   Reload the accounts
        '
        AccountTableAdapter.FillAll(DB_Account.Account, SchID)
        AcctFrame.Visible = True
        btnAcctSelect.Visible = True
        btnAcctNew.Visible = True
        btnAcctSkip.Visible = True
        sname = RField1.Text + ", " + RField0.Text
        With AccountList
            For Each row In .Rows
                If (row.Cells("AcctName").Value >= sname) Then
                    .ActiveRow = row
                    .ActiveRowScrollRegion.ScrollRowIntoView(row)
                    Exit For
                End If
            Next
        End With
    End Sub

End Class

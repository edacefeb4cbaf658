' Turns an online registration into account and student records. On load it scales fonts and size,
' points the table adapters at the shared connection string, fills the registration, billing,
' account and class tables, and preselects the account whose "Last, First" name is nearest the
' registrant's. The per-student View and Register buttons write a slot index into StuNo.Text
' before changing tabs. Changing tabs runs RegistrationTab_SelectedIndexChanged. On the Account
' tab it recomputes and saves the first account row, and on the Student tab it creates or loads
' the student record and sets up tuition controls. On the Student and View tabs it shows only the
' grid rows for the classes that slot requested.
Imports Infragistics.Win.UltraWinGrid

Partial Public Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    Private Sub OnlineRegAcct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sName As String

        ' Fonts are only ever shrunk here, since a scale of 1 or more skips the block, while the
        ' form size below is changed for any screen size other than 1.
        If oGlobal.FontScale < 1.0F Then
            'resize text based on resolution
            For Each ctl In Me.Controls
                ' Me.Controls holds only the form's direct children, so controls nested inside
                ' containers are not reached by this loop; the four grids are scaled on their own
                ' below.
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            AccountList.Font = New Font(AccountList.Font.Name, AccountList.Font.Size * oGlobal.FontScale)
            ClassGrid.Font = New Font(ClassGrid.Font.Name, ClassGrid.Font.Size * oGlobal.FontScale)
            ClassGrid1.Font = New Font(ClassGrid1.Font.Name, ClassGrid1.Font.Size * oGlobal.FontScale)
            ClRosterGrid.Font = New Font(ClRosterGrid.Font.Name, ClRosterGrid.Font.Size * oGlobal.FontScale)
        End If

        If oGlobal.ScreenSize <> 1.0! Then
            'resize form based on screensize
            Me.Width = CInt(Me.Width * oGlobal.ScreenSize)
            Me.Height = CInt(Me.Height * oGlobal.ScreenSize)
        End If

        ' Centering comes after the resize so that the final width and height are used.
        CenterToParent()

        Me.Text = Application.ProductName & " -Process Online Registration V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        ' Every adapter must point at the shared connection string before the first Fill below
        ' runs.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctBillingTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        OLRegistrationTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Only the registration, billing, account and class tables are loaded here; the student
        ' and roster tables are filled on the Student tab once a student ID is known.
        OLRegistrationTableAdapter.Fill(DB_OLReg.OLRegistration)
        AcctBillingTableAdapter.Fill(DB_OLReg.AcctBilling)
        AccountTableAdapter.FillAll(DB_Account.Account, oGlobal.SchID)
        ClassesTableAdapter.FillBy0(DB_MainMenu.Classes)

        'reset tab colors
        Me.RegistrationTab.TabPages("Account").BackColor = System.Drawing.SystemColors.Control
        Me.RegistrationTab.TabPages("Student").BackColor = System.Drawing.SystemColors.Control
        Me.RegistrationTab.TabPages("View").BackColor = System.Drawing.SystemColors.Control

        RegistrationTab.SelectedIndex = 0
        ' In demo mode the New Account button stays disabled and the demo label is shown.
        If oGlobal.demo_OLReg = True Then
            lbldemo1.Visible = True
            btnAcctNew.Enabled = False
        Else
            lbldemo1.Visible = False
        End If

        ' A student slot with a blank name disables that slot's name box and its View and Register
        ' buttons, so only filled slots can be opened.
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

        ' The registrant's name is built as "Last, First", the same form AccountList_InitializeRow
        ' gives each AcctName cell, so the two can be compared.
        sName = RField1.Text & ", " & RField0.Text

        'find registrant's account
        For Each row As UltraGridRow In AccountList.Rows
            ' Rows are walked in grid order and the first whose upper-cased name sorts at or after
            ' sName becomes active. For example, with sName "B, C" and rows "A, Z", "B, A", "B,
            ' D", the row "B, D" is chosen.
            If row.Cells("AcctName").Value.ToString.ToUpper >= sName.ToUpper Then
                AccountList.ActiveRow = row
                AccountList.ActiveRowScrollRegion.ScrollRowIntoView(row)
                Exit For
            End If
        Next

        If AccountList.Rows.Count > 0 Then
            ' When no row sorts at or after sName, the last row is made active so the status text
            ' below always has a row to test.
            If IsNothing(AccountList.ActiveRow) Then
                AccountList.ActiveRow = AccountList.Rows(AccountList.Rows.Count - 1)
            End If

            ' Only a row whose name equals sName counts as found; in the "B, C" example the active
            ' row "B, D" leads to the red no-match message.
            If AccountList.ActiveRow.Cells("AcctName").Value = sName Then
                'exact match
                lblAcctList.Text = "Found account in session" & vbCrLf _
                                 & """" & oGlobal.School.SessionName & """" & vbCrLf _
                                 & vbCrLf _
                                 & "Click on ""Select Account"" to process registration" & vbCrLf _
                                 & "or click on ""New Account"" to make a new account"
                lblAcctList.ForeColor = Color.Black
            Else
                'no exact match
                lblAcctList.Text = "No exact match was found in session" & vbCrLf _
                                 & """" & oGlobal.School.SessionName & """" & vbCrLf _
                                 & vbCrLf _
                                 & "Select an account from the list below" & vbCrLf _
                                 & "and click on ""Select Account"" or click" & vbCrLf _
                                 & "on ""New Account"" to make a new account"
                lblAcctList.ForeColor = Color.Red
            End If
        Else
            'no accounts in List
            lblAcctList.Text = "There are no accounts in this session" & vbCrLf _
                                & """" & oGlobal.School.SessionName & """" & vbCrLf _
                                & vbCrLf _
                                & "Click on ""New Account"" to add this account"
            lblAcctList.ForeColor = Color.Red
        End If

    End Sub
    Private Sub AccountList_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AccountList.InitializeLayout
        ' The active row is drawn in the system caption colours so the preselected account stands
        ' out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub
    Private Sub AccountList_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AccountList.InitializeRow
        If e.Row.IsDataRow Then
            ' AcctName is filled in for each data row from LName and FName as "Last, First", which
            ' is the value the load search compares against.
            e.Row.Cells("AcctName").Value = e.Row.Cells("LName").Value & ", " & e.Row.Cells("FName").Value
        End If
    End Sub
    Private Sub RegistrationTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationTab.SelectedIndexChanged
        Select Case RegistrationTab.SelectedIndex
            Case 0
                'account tab selected

                'set up account
                Dim aManager As New _accountManager
                ' The first row of the Account table gets student count, class time and tuition
                ' recomputed by _accountManager for OLRegAcctID, its status set to 0, and is then
                ' saved under OLRegAcctID.
                DB_Account.Account(0).NoStudents = aManager.getAcctActiveStudents(OLRegAcctID)
                DB_Account.Account(0).ClassTime = aManager.getAcctClassTime(OLRegAcctID)
                DB_Account.Account(0).MTuition = aManager.getAcctTuition(OLRegAcctID)
                DB_Account.Account(0).Status = 0
                aManager.SaveAccount(OLRegAcctID, DB_Account.Account(0))

            Case 1

                'student tab selected
                Dim i As Integer
                Dim StudentNo As Integer
                Dim ClNo As Integer
                Dim ClNoRows As Integer

                ClNoRows = 0
                For Each RowA As UltraGridRow In ClassGrid1.Rows
                    ' Every class row is hidden first, so only the rows matched below remain
                    ' visible.
                    RowA.Hidden = True
                Next

                'set current view if student number
                StudentNo = CInt(StuNo.Text)

                'find clno
                For i = 0 To OnlineRegistration.NoClasses(StudentNo)
                    ' Slots 0 through NoClasses inclusive are checked and slots holding 0 or less
                    ' are skipped.
                    If OnlineRegistration.ClassNo(StudentNo, i) > 0 Then
                        Dim Found As Boolean = False
                        ClNo = OnlineRegistration.ClassNo(StudentNo, i)
                        For Each RowA As UltraGridRow In ClassGrid1.Rows
                            ' Only the first grid row with a matching ClID is shown and counted. A
                            ' class requested twice is counted twice but shows one row; for
                            ' example, requests 12, 0, 12 give a count of 2 with one visible row.
                            If RowA.Cells("ClID").Value = ClNo Then
                                Found = True
                                RowA.Hidden = False
                                ClNoRows += 1
                                Exit For
                            End If
                        Next
                        ' A requested class with no matching grid row is reported but not counted,
                        ' and the loop carries on with the next slot.
                        If Found = False Then
                            MsgBox(OnlineRegistration.SFName(StudentNo) & " requested a class that does not exist in your list of classes." & Chr(13) _
                                 & "You may have deleted the class but not uploaded the new class list" & Chr(13) _
                                 & "for online registration.  Your customers may be selecting classes" & Chr(13) _
                                 & "that you have deleted." & Chr(13) & Chr(13) _
                                 & "Please make sure that if you make any adjustment to your classes" & Chr(13) _
                                 & "you upload your classes again for online regustration.", _
                                     MsgBoxStyle.Information, "Class Not Found")
                        End If
                    End If
                Next
                ' The count is right-aligned in four characters, so 3 shows as "   3".
                RowCount1.Text = "Total Classes Requested: " & ClNoRows.ToString.PadLeft(4)

                Dim sManager As New _studentManager

                'set up tuition
                DiscAmount = oGlobal.School.DiscAmount
                ' Discount starts at the first list item and the student's tuition calculation
                ' starts from the account-level choice; an existing student's saved choices
                ' replace these further down.
                DiscountList.SelectedIndex = 0
                STuitionCalc.SelectedIndex = TuitionCalc.SelectedIndex

                'add student to student list if needed
                Dim Gender As Boolean

                ' Gender is stored as a Boolean, with the first list item as True and any other
                ' selection, including none, as False.
                If SGender.SelectedIndex = 0 Then
                    Gender = True
                Else
                    Gender = False
                End If

                'check if new student   'need to add student record
                If CInt(StuID.Text) = 0 Then
                    ' addStudent runs first to obtain the new ID, which is written to StuID.Text
                    ' and then used to fill the student table and to save the full record.
                    StuID.Text = sManager.addStudent(OLRegAcctID, SField0.Text, SField1.Text, 0, Gender, False)
                    Dim StudentRecord As New StuRec

                    StudentTableAdapter.Fill(DB_Student.Student, CInt(StuID.Text))
                    'set student defaults
                    With StudentRecord
                        .SchID = oGlobal.SchID
                        .AcctID = OLRegAcctID
                        .FName = SField0.Text
                        .LName = SField1.Text
                        .Address = AField2.Text
                        .City = AField3.Text
                        .State = AField4.Text
                        .ZipCode = AField5.Text
                        .Phone = SField2.Text
                        .Cell = SField3.Text
                        .EMail = SFIeld4.Text
                        .SSN = ""
                        .PrivateF = False
                        .Status = 0
                        .DateReg = Now.Date
                        .InactiveDate = #1/1/1900#
                        .TuitionSel = TuitionCalc.SelectedIndex
                        .Gender = Gender
                        .Discount = False
                        'make sure birthdate is a date or blank
                        If Not IsDate(SField5.Text) Then
                            SField5.Text = ""
                        End If
                        If SField5.Text = "" Then
                            .BirthDate = #1/1/1900#
                        Else
                            .BirthDate = SField5.Text
                        End If
                        .School = SField6.Text
                        ' Only the first two characters of the grade text are kept.
                        .Grade = Mid(SGrade.Text, 1, 2)
                        .YearStarted = Now.Year.ToString
                        .YearsAtSchool = 0
                        ' The student's account name is written as "First Last" from the account
                        ' fields, unlike the "Last, First" form used in the account grid.
                        .AcctName = AField0.Text & " " & AField1.Text
                        .NoClasses = 0
                        .MTuition = 0.0
                        .ClassTime = 0
                        .Bust = 0.0
                        .Hips = 0.0
                        .Waist = 0.0
                        .Inseam = 0.0
                        .Girth = 0.0
                        .DrName = SField7.Text
                        .DrPhone = SField8.Text
                        .Allergies = SField9.Text
                        .OtherMed = SField10.Text
                        .PicturePath = ""
                        .Notes = ""
                        .StudentFee = "<none>"
                        .StudentFeeAmount = 0.0
                        .CardUses = 0
                        .CardExpire = #1/1/1900#
                        .CardClass1 = 0
                        .CardClass2 = 0
                    End With
                    ' A new student starts with 0 years at school; an existing student's value
                    ' comes from the Yes/No prompt below.
                    YearsAtSchool = 0

                    sManager.saveStudent(CInt(StuID.Text), StudentRecord)
                    chkDiscount.Checked = False
                    STuitionCalc.SelectedIndex = TuitionCalc.SelectedIndex

                    MsgBox("Added Student Record for:" & Chr(13) _
                           & StudentRecord.FName & " " & StudentRecord.LName, MsgBoxStyle.Information, "New Student Added")
                Else
                    'student record aready in DB
                    StudentTableAdapter.Fill(DB_Student.Student, CInt(StuID.Text))
                    'use what they have in DB
                    chkDiscount.Checked = DB_Student.Student(0).Discount
                    ' A student flagged for discount gets list item 1 when the school's DiscType
                    ' is True and item 2 otherwise.
                    If DB_Student.Student(0).Discount Then
                        If oGlobal.School.DiscType Then
                            DiscountList.SelectedIndex = 1
                        Else
                            DiscountList.SelectedIndex = 2
                        End If
                    End If
                    STuitionCalc.SelectedIndex = DB_Student.Student(0).TuitionSel
                    With DB_Student.Student(0)
                        If MsgBox(.FName & "'s 'Years At School' value is: " & .YearsAtSchool.ToString() & Chr(13) _
                                & "Do you want to add one to it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                                "Add to Student's 'Years At School'" _
                                   ) = MsgBoxResult.Yes Then
                            YearsAtSchool = .YearsAtSchool + 1
                        Else
                            YearsAtSchool = .YearsAtSchool
                        End If
                    End With

                End If

                ' Tuition calculation choices 2, 4 and 5 lock the student's tuition list.
                If STuitionCalc.SelectedIndex = 2 Or STuitionCalc.SelectedIndex = 4 Or STuitionCalc.SelectedIndex = 5 Then
                    STuitionCalc.Enabled = False
                Else
                    STuitionCalc.Enabled = True
                End If
                ' Choices 4 and above also clear and lock the discount checkbox and list.
                If STuitionCalc.SelectedIndex >= 4 Then
                    chkDiscount.Checked = False
                    chkDiscount.Enabled = False
                    DiscountList.SelectedIndex = 0
                    DiscountList.Enabled = False
                Else
                    chkDiscount.Enabled = True
                    DiscountList.Enabled = True
                End If

                'get classes
                ClRosterTableAdapter.Fill(DB_Student.ClRoster, CInt(StuID.Text))
                ' TuitionUpdateOK is reset to False on each visit to the Student tab.
                TuitionUpdateOK = False

            Case 2

                'view tab selected
                Dim i As Integer
                Dim StudentNo As Integer
                Dim ClNo As Integer
                Dim ClNoRows As Integer

                ClNoRows = 0
                ' The View tab repeats the Student tab's class matching, but on ClassGrid and
                ' RowCount0.
                For Each RowA As UltraGridRow In ClassGrid.Rows
                    RowA.Hidden = True
                Next

                'set current view if student number
                StudentNo = CInt(StuNo.Text)

                'find clno
                For i = 0 To (OnlineRegistration.NoClasses(StudentNo))
                    If OnlineRegistration.ClassNo(StudentNo, i) > 0 Then
                        Dim Found As Boolean = False
                        ClNo = OnlineRegistration.ClassNo(StudentNo, i)
                        For Each RowA As UltraGridRow In ClassGrid.Rows
                            If RowA.Cells("ClID").Value = ClNo Then
                                Found = True
                                RowA.Hidden = False
                                ClNoRows += 1
                                Exit For
                            End If
                        Next
                        If Found = False Then
                            MsgBox(OnlineRegistration.SFName(StudentNo) & " requested a class that does not exist in your list of classes." & Chr(13) _
                                 & "You may have deleted the class but not uploaded the new class list" & Chr(13) _
                                 & "for online registration.  Your customers may be selecting classes" & Chr(13) _
                                 & "that you have deleted." & Chr(13) & Chr(13) _
                                 & "Please make sure that if you make any adjustment to your classes" & Chr(13) _
                                 & "you upload your classes again for online regustration.", _
                                     MsgBoxStyle.Information, "Class Not Found")
                        End If
                    End If
                Next
                RowCount0.Text = "Total Classes Requested: " & ClNoRows.ToString.PadLeft(4)

        End Select

    End Sub
    'private actions 
    Private Sub btnView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView1.Click
        ' StuNo.Text is written before the tab change because the View tab setup reads the slot
        ' index from it.
        ViewName.Text = OnlineRegistration.SFName(0) & " " & OnlineRegistration.SLName(0)
        StuNo.Text = 0
        RegistrationTab.SelectTab("View")
    End Sub
    Private Sub btnView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView2.Click
        ViewName.Text = OnlineRegistration.SFName(1) & " " & OnlineRegistration.SLName(1)
        StuNo.Text = 1
        RegistrationTab.SelectTab("View")
    End Sub
    Private Sub btnView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView3.Click
        ViewName.Text = OnlineRegistration.SFName(2) & " " & OnlineRegistration.SLName(2)
        StuNo.Text = 2
        RegistrationTab.SelectTab("View")
    End Sub
    Private Sub btnView4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView4.Click
        ViewName.Text = OnlineRegistration.SFName(3) & " " & OnlineRegistration.SLName(3)
        StuNo.Text = 3
        RegistrationTab.SelectTab("View")
    End Sub
    Private Sub btnView5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView5.Click
        ViewName.Text = OnlineRegistration.SFName(4) & " " & OnlineRegistration.SLName(4)
        StuNo.Text = 4
        RegistrationTab.SelectTab("View")
    End Sub
    Private Sub btnView6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView6.Click
        ViewName.Text = OnlineRegistration.SFName(5) & " " & OnlineRegistration.SLName(5)
        StuNo.Text = 5
        RegistrationTab.SelectTab("View")
    End Sub

    ''' <summary>
    ''' Returns True only when the slot's data has been copied into the Student tab fields. It
    ''' returns False and leaves the tab alone when account edits are still unsaved, or when an
    ''' existing account already has students and the student selection frame is shown instead.
    ''' </summary>
    Private Function CopyStudent(ByVal StuNo As Integer) As Boolean
        'save account info if not saved yet
        'if man student for account then use it need to 
        'if account student null then make account student 
        'put up student select page
        If btnAcctUpdate.Enabled Then
            MsgBox("Please click '" & btnAcctUpdate.Text & "' first", MsgBoxStyle.Information)
            btnAcctUpdate.Focus()
            CopyStudent = False
        Else
            'check for more then one student for account and 
            'this student is not the first because the account
            'students are hidden unless new account or acctno > 0
            If NewAccountFlag = True Or ANoStudents = 0 Then
                ' Setting the student ID to 0 makes the Student tab setup add a new student
                ' record.
                StuID.Text = 0
                CopyStudent2(StuNo)
                CopyStudent = True
            Else
                SelectStudentFrame.Visible = True
                'copy student becomes student tab after selected
                CopyStudent = False
                Exit Function
            End If
        End If
    End Function
    ''' <summary>
    ''' Copies one registration slot into the Student tab fields, upper-casing the names when
    ''' chkUpperCase is checked, and works out the age. Selecting the Student tab at the end runs
    ''' the Student tab setup in RegistrationTab_SelectedIndexChanged whenever that tab was not
    ''' already showing.
    ''' </summary>
    Private Sub CopyStudent2(ByVal StuNo As Integer)
        Dim rec As OnlineRegistration = OnlineRegistration
        'branch to student tab
        If chkUpperCase.Checked = True Then
            SField0.Text = rec.SFName(StuNo).ToUpper
            SField1.Text = rec.SLName(StuNo).ToUpper
        Else
            SField0.Text = rec.SFName(StuNo)
            SField1.Text = rec.SLName(StuNo)
        End If
        SField2.Text = rec.SPhone(StuNo)
        SField3.Text = rec.SCell(StuNo)
        SFIeld4.Text = rec.SEMail(StuNo)

        SField5.Text = rec.SBDate(StuNo)

        SField6.Text = rec.SSchool(StuNo)
        SField7.Text = rec.SDrName(StuNo)
        SField8.Text = rec.SDrPhone(StuNo)
        SField9.Text = rec.SAllergy(StuNo)
        SField10.Text = rec.SMedical(StuNo)
        'calc age
        StudentAge = 1
        If IsDate(rec.SBDate(StuNo)) Then
            Dim Bdate As Date = rec.SBDate(StuNo)
            If Bdate = #1/1/1900# Then
                SAge.Text = ""
            Else
                Dim x As Integer
                Dim y As Integer
                ' Whole months: DateDiff counts month boundaries crossed, so one is taken off
                ' when this month's birthday has not yet come. For example, 14 months gives "1Yrs. 2Mos.".
                x = DateDiff(DateInterval.Month, Bdate, Now)
                ' For a birthday on the 20th with today the 10th, DateDiff has already counted the
                ' current month, so AddMonths lands after today and one month is removed.
                If Bdate.AddMonths(x) > Now.Date Then x -= 1
                ' Integer division gives whole years and Mod the months left over, so 165 months
                ' shows as "13Yrs. 9Mos.".
                StudentAge = x \ 12
                y = x Mod 12
                SAge.Text = StudentAge.ToString & "Yrs. " & y.ToString & "Mos."
            End If
        Else
            SAge.Text = ""
        End If

        ' FindString gives -1 when no item starts with the stored gender text, which leaves the
        ' list with no selection.
        SGender.SelectedIndex = SGender.FindString(rec.SGender(StuNo))
        SGrade.Text = rec.SGrade(StuNo)

        RegistrationTab.SelectTab("Student")
    End Sub

    Private Sub btnReg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg1.Click
        ' StuNo.Text is set before CopyStudent because the Student tab setup reads the slot index
        ' from it.
        StuNo.Text = 0
        ' The tab is changed only when CopyStudent returns True; when the student selection frame
        ' is shown the form stays on the current tab.
        If CopyStudent(0) = True Then
            RegistrationTab.SelectTab("Student")
        End If
    End Sub
    Private Sub btnReg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg2.Click
        StuNo.Text = 1
        If CopyStudent(1) = True Then RegistrationTab.SelectTab("Student")
    End Sub
    Private Sub btnReg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg3.Click
        StuNo.Text = 2
        If CopyStudent(2) = True Then RegistrationTab.SelectTab("Student")
    End Sub
    Private Sub btnReg4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg4.Click
        StuNo.Text = 3
        If CopyStudent(3) = True Then RegistrationTab.SelectTab("Student")
    End Sub
End Class

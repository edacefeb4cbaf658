''' <summary>
''' Lets the user add up to six students to the current account in one pass, seeded from the open
''' Account form. On load it scales the form, prefills rows with the account's existing students,
''' and enables only the first empty row. Typing a first name unlocks the next row, and clearing one
''' locks and empties the rows after it in a chain. Add copies the account's shared fields into one
''' record. For each filled, enabled row it checks the student cap, inserts and saves the student,
''' and posts a registration charge when the status is 0; then it closes the form or reports the
''' cap.
''' </summary>
Public Class AddStudents
    ''' <summary>
    ''' Reset to 0 on load and raised once for each row that btnAdd_Click actually inserts.
    ''' </summary>
    Private NewStudents As Integer

    ''' <summary>
    ''' Picks the charge amount by row position, so the third row on the form uses RegStu03 whatever
    ''' the account's total student count. A StudentNo outside 1-6 matches no case and leaves
    ''' regChgAmt at 0, so no charge is posted.
    ''' </summary>
    Private Sub addRegistrationChg(ByVal StudentNo As Integer, ByRef StuRec As StuRec)
        'If student's status is registered , Add a reg charge in the amount of the School record's RegStu0? field

        Dim regChgAmt As Decimal
        Select Case StudentNo
            Case 1
                regChgAmt = oGlobal.School.RegStu01
            Case 2
                regChgAmt = oGlobal.School.RegStu02
            Case 3
                regChgAmt = oGlobal.School.RegStu03
            Case 4
                regChgAmt = oGlobal.School.RegStu04
            Case 5
                regChgAmt = oGlobal.School.RegStu05
            Case 6
                regChgAmt = oGlobal.School.RegStu06
        End Select
        ' Zero or negative amounts post nothing. The description is cut to 25 characters and
        ' "Registration- " takes 14 of them, so a 14-letter first name keeps only its first 11
        ' letters.
        If regChgAmt > 0 Then
            Dim mgr_Lou As New ChgCodeManager
            Dim _trManager As New _transManager
            Dim ChgCodeRec As New ChgCode
            Dim ChgDesc As String = Strings.Left("Registration- " & StuRec.FName, 25)

            ' The charge code with id 0 supplies the GL number and tax setting for the charge. The
            ' charge is dated today, typed "R", and taxed with the school's two rates.
            mgr_Lou.getChgCodeFromId(0, ChgCodeRec)
            _trManager.addCharge(oGlobal.SchID, StuRec.AcctID, Now.Date, ChgDesc, ChgCodeRec.GLNo, regChgAmt, "R", ChgCodeRec.Tax, False, 0, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, 0)
        End If

    End Sub

    Private Sub AddStudents_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Load student 1-6 records from current Account table
        'Fill in textboxes for 1 to x students
        'Open Student 1-6 LastName Textboxes
        If oGlobal.FontScale < 1 Then
            Dim ctrl
            For Each ctrl In Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        ' A ScreenSize of 1.25 turns an 800-pixel-wide form into 1000. Centering comes afterwards
        ' so it uses the final size.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.BackColor = oGlobal.BackColor
        Dim _acManager As New _accountManager
        Dim ctr As Integer
        'Default Values
        AcctName.Text = Account.FName.Text & " " & Account.LName.Text
        LName1.Text = Account.LName.Text
        LName2.Text = Account.LName.Text
        LName3.Text = Account.LName.Text
        LName4.Text = Account.LName.Text
        LName5.Text = Account.LName.Text
        LName6.Text = Account.LName.Text
        Gender1.SelectedIndex = 0
        Gender2.SelectedIndex = 0
        Gender3.SelectedIndex = 0
        Gender4.SelectedIndex = 0
        Gender5.SelectedIndex = 0
        Gender6.SelectedIndex = 0

        ' Returns how many students the account already has and fills the m_Stu arrays in that
        ' order. Only the first five are copied into rows; the sixth row is never prefilled.
        ctr = _acManager.getAcctStuNames(oGlobal.AcctID)
        If ctr > 0 Then
            FName1.Text = _acManager.m_StuFName(0)
            LName1.Text = _acManager.m_StuLName(0)
            ' False selects the second gender item and True keeps the first. btnAdd_Click reverses
            ' this by storing True only when the text reads "Female".
            If _acManager.m_StuGender(0) = False Then
                Gender1.SelectedIndex = 1
            End If
            Discount1.Checked = _acManager.m_StuDiscount(0)
        End If
        If ctr > 1 Then
            FName2.Text = _acManager.m_StuFName(1)
            LName2.Text = _acManager.m_StuLName(1)
            If _acManager.m_StuGender(1) = False Then
                Gender2.SelectedIndex = 1
            End If
            Discount2.Checked = _acManager.m_StuDiscount(1)
        End If
        If ctr > 2 Then
            FName3.Text = _acManager.m_StuFName(2)
            LName3.Text = _acManager.m_StuLName(2)
            If _acManager.m_StuGender(2) = False Then
                Gender3.SelectedIndex = 1
            End If
            Discount3.Checked = _acManager.m_StuDiscount(2)
        End If
        If ctr > 3 Then
            FName4.Text = _acManager.m_StuFName(3)
            LName4.Text = _acManager.m_StuLName(3)
            If _acManager.m_StuGender(3) = False Then
                Gender4.SelectedIndex = 1
            End If
            Discount4.Checked = _acManager.m_StuDiscount(3)
        End If
        If ctr > 4 Then
            FName5.Text = _acManager.m_StuFName(4)
            LName5.Text = _acManager.m_StuLName(4)
            If _acManager.m_StuGender(4) = False Then
                Gender5.SelectedIndex = 1
            End If
            DIscount5.Checked = _acManager.m_StuDiscount(4)
        End If
        'Open correct textbox for individuals
        Student1.Enabled = False
        Student2.Enabled = False
        Student3.Enabled = False
        Student4.Enabled = False
        Student5.Enabled = False
        Student6.Enabled = False
        ' Opens the row just after the last existing student: with 2 existing students, Student3
        ' is enabled and FName3 gets focus. A count of 6 or more matches no case, so no row is
        ' opened and btnAdd is not set here.
        Select Case ctr
            Case 0
                Student1.Enabled = True
                FName1.Focus()
                btnAdd.Enabled = True
            Case 1
                Student2.Enabled = True
                FName2.Focus()
                btnAdd.Enabled = True
            Case 2
                Student3.Enabled = True
                FName3.Focus()
                btnAdd.Enabled = True
            Case 3
                Student4.Enabled = True
                FName4.Focus()
                btnAdd.Enabled = True
            Case 4
                Student5.Enabled = True
                FName5.Focus()
                btnAdd.Enabled = True
            Case 5
                Student6.Enabled = True
                FName6.Focus()
                btnAdd.Enabled = True
        End Select
        NewStudents = 0
    End Sub

    ''' <summary>
    ''' Each first-name handler gates the row below it. Clearing a name also empties the next first
    ''' name, which fires that row's handler in turn, so clearing FName1 locks rows 2 through 6 down
    ''' the chain. FName6 has no handler because nothing follows it.
    ''' </summary>
    Private Sub FName1_TextChanged(sender As System.Object, e As System.EventArgs) Handles FName1.TextChanged
        If FName1.TextLength > 0 Then
            btnAdd.Enabled = True
            Student2.Enabled = True
        Else
            btnAdd.Enabled = False
            Student2.Enabled = False
            FName2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same cascade one row lower: this row gates Student3 and clears FName3.
    ''' </summary>
    Private Sub FName2_TextChanged(sender As System.Object, e As System.EventArgs) Handles FName2.TextChanged
        If FName2.TextLength > 0 Then
            btnAdd.Enabled = True
            Student3.Enabled = True
        Else
            btnAdd.Enabled = False
            Student3.Enabled = False
            FName3.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Gates Student4 and clears FName4.
    ''' </summary>
    Private Sub FName3_TextChanged(sender As System.Object, e As System.EventArgs) Handles FName3.TextChanged
        If FName3.TextLength > 0 Then
            btnAdd.Enabled = True
            Student4.Enabled = True
        Else
            btnAdd.Enabled = False
            Student4.Enabled = False
            FName4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Gates Student5 and clears FName5.
    ''' </summary>
    Private Sub FName4_TextChanged(sender As System.Object, e As System.EventArgs) Handles FName4.TextChanged
        If FName4.TextLength > 0 Then
            btnAdd.Enabled = True
            Student5.Enabled = True
        Else
            btnAdd.Enabled = False
            Student5.Enabled = False
            FName5.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Gates the last row, Student6, and clears FName6.
    ''' </summary>
    Private Sub FName5_TextChanged(sender As System.Object, e As System.EventArgs) Handles FName5.TextChanged
        If FName5.TextLength > 0 Then
            btnAdd.Enabled = True
            Student6.Enabled = True
        Else
            btnAdd.Enabled = False
            Student6.Enabled = False
            FName6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Also used by btnAdd_Click to close the form after a successful add.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One StuRec is reused for every row. Shared fields are copied once from the account's first
    ''' data row, and each row overwrites only the names, gender, discount, StuID and ScanKey. Every
    ''' new student therefore gets the account's address, status and tuition selection.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Dim _stuManager As New _studentManager
        Dim StuRec As New StuRec
        With Account.DB_Account.Account(0)
            StuRec.SchID = oGlobal.SchID
            StuRec.AcctID = oGlobal.AcctID
            StuRec.Address = .Address
            StuRec.City = .City
            StuRec.State = .State
            StuRec.ZipCode = .ZipCode
            StuRec.Phone = .Phone
            StuRec.Cell = ""
            StuRec.EMail = ""
            StuRec.SSN = ""
            StuRec.PrivateF = False
            StuRec.Status = .Status
            StuRec.DateReg = Now.Date
            ' 1/1/1900 fills the date fields that are not known when a student is created.
            StuRec.InactiveDate = #1/1/1900#
            StuRec.TuitionSel = .TuitionSel
            StuRec.BirthDate = #1/1/1900#
            StuRec.School = ""
            StuRec.Grade = ""
            StuRec.YearStarted = CStr(Now.Year)
            StuRec.YearsAtSchool = CStr(0)
            ' Account name is limited to 55 characters.
            StuRec.AcctName = Strings.Left(.FName & " " & .LName, 55)
            StuRec.NoClasses = 0
            StuRec.MTuition = 0
            StuRec.ClassTime = 0
            StuRec.Bust = 0
            StuRec.Hips = 0
            StuRec.Waist = 0
            StuRec.Inseam = 0
            StuRec.Girth = 0
            StuRec.DrName = ""
            StuRec.DrPhone = ""
            StuRec.Allergies = ""
            StuRec.OtherMed = ""
            StuRec.PicturePath = ""
            StuRec.StudentFee = "<none>"
            StuRec.StudentFeeAmount = 0
            StuRec.CardUses = 0
            StuRec.CardExpire = #1/1/1900#
            StuRec.CardClass1 = 0
            StuRec.CardClass2 = 0
            StuRec.OLReg = False
        End With

        ' A row counts only if it is enabled and has a first name, so locked or blank rows are
        ' skipped.
        If Student1.Enabled And FName1.TextLength > 0 Then
            ' StuMax 0 means no cap, and status 2 bypasses the cap. VB's Or does not
            ' short-circuit, so getStuCount runs even when the cap is off. It is queried again for
            ' each row, so earlier inserts count: with StuMax 50 and 49 students, row 1 is added
            ' and row 2 jumps to Max_count.
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName1.Text
                StuRec.LName = LName1.Text
                If Gender1.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = Discount1.Checked
                ' addStudent returns the new id. That id becomes the scan key, and saveStudent
                ' must run after it to write the full record under that id.
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                ' Passing the row number makes the amount depend on position, which is why each
                ' block below passes its own number.
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(1, StuRec)
                End If
            Else
                ' Leaving here skips every later row, while students already saved stay saved and
                ' the form stays open.
                GoTo Max_count
            End If
        End If
        ' Rows 2-6 repeat the row 1 steps with their own controls and row number, and the cap is
        ' checked again against the updated count.
        If Student2.Enabled And FName2.TextLength > 0 Then
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName2.Text
                StuRec.LName = LName2.Text
                If Gender2.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = Discount2.Checked
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(2, StuRec)
                End If
            Else
                GoTo Max_count
            End If
        End If
        If Student3.Enabled And FName3.TextLength > 0 Then
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName3.Text
                StuRec.LName = LName3.Text
                If Gender3.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = Discount3.Checked
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(3, StuRec)
                End If
            Else
                GoTo Max_count
            End If
        End If
        If Student4.Enabled And FName4.TextLength > 0 Then
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName4.Text
                StuRec.LName = LName4.Text
                If Gender4.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = Discount4.Checked
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(4, StuRec)
                End If
            Else
                GoTo Max_count
            End If
        End If
        If Student5.Enabled And FName5.TextLength > 0 Then
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName5.Text
                StuRec.LName = LName5.Text
                If Gender5.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = DIscount5.Checked
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(5, StuRec)
                End If
            Else
                GoTo Max_count
            End If
        End If
        ' Row 6 has no prefill from existing students and is reachable only through FName5's
        ' handler.
        If Student6.Enabled And FName6.TextLength > 0 Then
            If oGlobal.StuMax = 0 Or _stuManager.getStuCount() < oGlobal.StuMax Or StuRec.Status = 2 Then
                NewStudents += 1
                StuRec.FName = FName6.Text
                StuRec.LName = LName6.Text
                If Gender6.Text = "Female" Then
                    StuRec.Gender = True
                Else
                    StuRec.Gender = False
                End If
                StuRec.Discount = Discount6.Checked
                StuRec.StuID = _stuManager.addStudent(StuRec.AcctID, StuRec.FName, StuRec.LName, StuRec.Status, StuRec.Gender, StuRec.Discount)
                StuRec.ScanKey = StuRec.StuID.ToString()
                _stuManager.saveStudent(StuRec.StuID, StuRec)
                If StuRec.Status = 0 Then 'Add registration charge
                    addRegistrationChg(6, StuRec)
                End If
            Else
                GoTo Max_count
            End If
        End If
        ' Reached only when no row hit the cap; the form closes after all inserts.
        btnCancel_Click(sender, e)
        Exit Sub
' The message quotes the configured StuMax, not the current count.
Max_count:
        MsgBox("You have reached the maximum student count" & vbCrLf & _
               "of " & oGlobal.StuMax.ToString & " Active and Inactive students.", MsgBoxStyle.Information, Application.ProductName)
    End Sub
End Class

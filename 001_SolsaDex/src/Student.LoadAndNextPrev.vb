' Loads one student, the student's account and the related tables into the Student form, then
' fills the editors, tab icons and status bar from them. The Prev and Next buttons find a
' neighbouring student under the status filter ticked in MainMenu. They save the current student,
' put the new id in oGlobal.StuID and run the load again on the same form instance. oGlobal
' carries the ids, the connection string, the school's phone mask and the scale factors. The
' form's flags (FormActivated, UpdateOK, FormClose and the change flags) are set here, and
' UpdateOK is turned back on only once everything is filled.
#Region " Imports "

Imports SolsaDex.DB_StudentTableAdapters
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports ADODB
Imports System.Math

#End Region 'Imports

Partial Public Class Student
    Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region 'Variables

#Region " Controls "
#End Region 'Controls

#Region " Form Events "
#Region " Load "
    ''' <summary>
    ''' Runs for the Load event and is also called directly by the Prev/Next handlers, so it must
    ''' work on a form that is already showing. Font scaling sits behind FormActivated, so reloads
    ''' do not shrink the fonts again while that flag stays True.
    ''' </summary>
    Private Sub Student_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim BL As New _studentManager
        If FormActivated = False Then
            FormActivated = True
            ' Fonts are only ever scaled down; a FontScale of 1.0 or more keeps the designed
            ' sizes. For example, a 10pt font at 0.8 becomes 8pt. The loop covers only the form's
            ' direct child controls, and each grid is scaled on its own line.
            If oGlobal.FontScale < 1.0 Then
                For Each ctl In Me.Controls
                    ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
                Next
                ClassGrid.Font = New Font(ClassGrid.Font.Name, ClassGrid.Font.Size * oGlobal.FontScale)
                WaitListGrid.Font = New Font(WaitListGrid.Font.Name, WaitListGrid.Font.Size * oGlobal.FontScale)
                StuMCGrid.Font = New Font(StuMCGrid.Font.Name, StuMCGrid.Font.Size * oGlobal.FontScale)
                AvailableMCGrid.Font = New Font(AvailableMCGrid.Font.Name, AvailableMCGrid.Font.Size * oGlobal.FontScale)
                AttendGrid.Font = New Font(AttendGrid.Font.Name, AttendGrid.Font.Size * oGlobal.FontScale)
                ClCostumeGrid.Font = New Font(ClCostumeGrid.Font.Name, ClCostumeGrid.Font.Size * oGlobal.FontScale)
                StuHistoryGrid.Font = New Font(StuHistoryGrid.Font.Name, StuHistoryGrid.Font.Size * oGlobal.FontScale)
                StuSkillsGrid.Font = New Font(StuSkillsGrid.Font.Name, StuSkillsGrid.Font.Size * oGlobal.FontScale)
            End If
        End If

        ' Size is worked out from an 800x600 base. For example, a ScreenSize of 1.25 gives
        ' 1000x750. A value of exactly 1.0 keeps the designer size.
        If oGlobal.ScreenSize <> 1.0 Then
            Me.Width = 800 * oGlobal.ScreenSize
            Me.Height = 600 * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.Text = Application.ProductName & " -Student V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor
        StudentTab.TabHeaderAreaAppearance.BackColor = oGlobal.BackColor
        ' UpdateOK stays False while the controls are filled and becomes True only as the last
        ' step of the load. TotalClassMinutes is zeroed before GetClassTotals runs further down.
        UpdateOK = False
        TotalClassMinutes = 0

        ' Every table adapter is pointed at the shared connection string before any Fill, so all
        ' the tables are read from the same database.
        Me.StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuSchoolTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.AcctStuFeeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuWaitTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.MailCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuMailTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuDoctorTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuSkillTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.SkillsTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StuHistoryTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClassCard1TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClassCard2TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.POReportTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ClAttendTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' The order matters here. The Student table is filled first, and the AcctID from its row 0
        ' then selects the Account row. oGlobal.StuID must therefore match a student, because
        ' Student(0) is read straight away. The tables filled without an id are loaded without a
        ' student filter.
        StudentTableAdapter.Fill(Me.DB_Student.Student, oGlobal.StuID)
        oGlobal.AcctID = Me.DB_Student.Student(0).AcctID
        AccountTableAdapter.Fill(Me.DB_Student.Account, oGlobal.AcctID)
        StuSchoolTableAdapter.Fill(Me.DB_Student.StuSchool)
        ClRosterTableAdapter.Fill(Me.DB_Student.ClRoster, oGlobal.StuID)
        AcctStuFeeTableAdapter.Fill(Me.DB_Student.AcctStuFee)
        StuWaitTableAdapter.Fill(Me.DB_Student.StuWait, oGlobal.StuID)
        MailCodeTableAdapter.Fill(Me.DB_Student.MailCode)
        StuMailTableAdapter.Fill(Me.DB_Student.StuMail, oGlobal.StuID)
        StuDoctorTableAdapter.Fill(Me.DB_Student.StuDoctor)
        StuSkillTableAdapter.Fill(Me.DB_Student.StuSkill, oGlobal.StuID)
        SkillsTableAdapter.Fill(Me.DB_Student.Skills)
        StuHistoryTableAdapter.Fill(Me.DB_Student.StuHistory, oGlobal.StuID)
        ClassCard1TableAdapter.Fill(Me.DB_Student.ClassCard1, oGlobal.StuID)
        ClassCard2TableAdapter.Fill(Me.DB_Student.ClassCard2, oGlobal.StuID)
        POReportTableAdapter.Fill(Me.DB_Student.POReport, oGlobal.StuID) 'New 9/2014
        ClAttendTableAdapter.Fill(Me.DB_Student.ClAttend, oGlobal.StuID) 'New 12/2014

        '****** 3/31/18. Set Phone Masks depending on School ******
        Phone.Mask = oGlobal.School.PhoneMask
        ' The school's mask is set on every phone box before any text is assigned, so each value
        ' is laid out under that mask.
        Cell.Mask = oGlobal.School.PhoneMask
        P1Phone.Mask = oGlobal.School.PhoneMask
        P1Cell.Mask = oGlobal.School.PhoneMask
        P2Phone.Mask = oGlobal.School.PhoneMask
        P2Cell.Mask = oGlobal.School.PhoneMask
        E1Phone.Mask = oGlobal.School.PhoneMask
        E2Phone.Mask = oGlobal.School.PhoneMask
        E3Phone.Mask = oGlobal.School.PhoneMask
        E4Phone.Mask = oGlobal.School.PhoneMask
        DrPhone.Mask = oGlobal.School.PhoneMask
        '****** 3/31/18. Set Phone Masks depending on School ******

        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                Phone.Text = Me.DB_Student.Student(0).Phone
            Else
                ' A mask containing "&" takes the stored value as it is. Otherwise spaces, dashes
                ' and parentheses are stripped so only the digits go into the mask; for example
                ' "(012) 345-6789" becomes "0123456789". Any failure, such as a null field, leaves
                ' the box empty.
                Phone.Text = Me.DB_Student.Student(0).Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                Cell.Text = Me.DB_Student.Student(0).Cell
            Else
                Cell.Text = Me.DB_Student.Student(0).Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            Cell.Text = ""
        End Try

        ' The parent and emergency numbers follow the same pattern but come from Account(0), the
        ' row chosen by the AcctID read above. If that row or field cannot be read, the box is
        ' blanked.
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                P1Phone.Text = Me.DB_Student.Account(0).P1Phone
            Else
                P1Phone.Text = Me.DB_Student.Account(0).P1Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            P1Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                P1Cell.Text = Me.DB_Student.Account(0).P1Cell
            Else
                P1Cell.Text = Me.DB_Student.Account(0).P1Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            P1Cell.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                P2Phone.Text = Me.DB_Student.Account(0).P2Phone
            Else
                P2Phone.Text = Me.DB_Student.Account(0).P2Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            P2Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                P2Cell.Text = Me.DB_Student.Account(0).P2Cell
            Else
                P2Cell.Text = Me.DB_Student.Account(0).P2Cell.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            P2Cell.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                E1Phone.Text = Me.DB_Student.Account(0).E1Phone
            Else
                E1Phone.Text = Me.DB_Student.Account(0).E1Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            E1Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                E2Phone.Text = Me.DB_Student.Account(0).E2Phone
            Else
                E2Phone.Text = Me.DB_Student.Account(0).E2Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            E2Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                E3Phone.Text = Me.DB_Student.Account(0).E3Phone
            Else
                E3Phone.Text = Me.DB_Student.Account(0).E3Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            E3Phone.Text = ""
        End Try
        Try
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                E4Phone.Text = Me.DB_Student.Account(0).E4Phone
            Else
                E4Phone.Text = Me.DB_Student.Account(0).E4Phone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
        Catch ex As Exception
            E4Phone.Text = ""
        End Try

        ' A True gender value selects the first entry and False selects the second.
        If Me.DB_Student.Student(0).Gender Then
            StuGender.SelectedIndex = 0
        Else
            StuGender.SelectedIndex = 1
        End If

        ' The status list is rebuilt on every load so that a Prospect entry never carries over
        ' from the previous student. Status 0 and 1 map straight to list positions. Status 2 can
        ' be selected only because the third entry is added first.
        StuStat.Items.Clear()
        StuStat.Items.Add("Active")
        StuStat.Items.Add("Inactive")
        If Me.DB_Student.Student(0).Status = 2 Then
            StuStat.Items.Add("Prospect") 'Only display status Prospect if it is selected
        End If
        StuStat.SelectedIndex = Me.DB_Student.Student(0).Status

        '****** 12/31/16 ******
        If StuStat.SelectedIndex = 1 Then
            ' The inactive date is read and shown only for status Inactive (index 1). For the
            ' other statuses it is hidden and its value is left alone.
            InactiveDate.Value = Me.DB_Student.Student(0).InactiveDate
            InactiveDate.Visible = True
        Else
            InactiveDate.Visible = False
        End If

        Try
            ' FindStringExact returns -1 when the school is not in the list. In that case the
            ' saved name is typed into the combo text below, so it is not lost. An exception, such
            ' as a null School, selects the first entry instead.
            StuSchool.SelectedIndex = StuSchool.FindStringExact(Me.DB_Student.Student(0).School)
        Catch ex As Exception
            StuSchool.SelectedIndex = 0
        End Try
        '************ 10/02/2009
        If StuSchool.SelectedIndex = -1 Then
            StuSchool.Text = Me.DB_Student.Student(0).School
        End If

        ' TuitionSel is used directly as a list index. Options 2, 4 and 5 lock the combo.
        TuitionCalc.SelectedIndex = Me.DB_Student.Student(0).TuitionSel

        '****** 2/12/14 Set Enabled ******
        If TuitionCalc.SelectedIndex = 2 Or
                TuitionCalc.SelectedIndex = 4 Or
                TuitionCalc.SelectedIndex = 5 Then
            TuitionCalc.Enabled = False
        Else
            TuitionCalc.Enabled = True
        End If

        '****** 5/24/17 Set Discount ******
        If TuitionCalc.SelectedIndex >= 4 Then
            ' Tuition options 4 and up force the discount off and lock it. Lower options show the
            ' stored Discount and let it be edited.
            chkDiscount.Checked = False
            chkDiscount.Enabled = False
        Else
            chkDiscount.Checked = Me.DB_Student.Student(0).Discount
            chkDiscount.Enabled = True
        End If

        ' The e-mail button is enabled only if the EMail box has text at this point in the load.
        If EMail.TextLength > 0 Then
            btnEMail.Enabled = True
        Else
            btnEMail.Enabled = False
        End If
        ' These defaults stay in place when the birth date is on or before 1/1/1900 or cannot be
        ' read. In that case the age shows blank and StudentAge stays 1. The check below goes on
        ' only when the birth date falls after 1/1/1900.
        StudentAge = 1
        StuAge.Text = ""
        BirthDate.Value = DBNull.Value
        Try
            If DateDiff(DateInterval.Day, Me.DB_Student.Student(0).BirthDate, #1/1/1900#) < 0 Then

                Dim months As Integer
                ' Whole months are split into years and months. For example, 125 months gives 10
                ' Yrs. 5 Mos. DateDiff by month counts month boundaries crossed, so one is taken off
                ' when this month's birthday has not yet come.
                months = DateDiff(DateInterval.Month, Me.DB_Student.Student(0).BirthDate, Now)
                ' For example, take a student born 15 March 2010, with today 10 March 2020.
                ' DateDiff gives 120 months, but birth date plus 120 months is 15 March 2020,
                ' which is later than today. So the count drops to 119, which is shown as 9 Yrs.
                ' 11 Mos.
                If Me.DB_Student.Student(0).BirthDate.AddMonths(months) > Now.Date Then months -= 1
                ' DivRem returns the whole years and writes the leftover months back into months.
                StudentAge = Math.DivRem(months, 12, months)
                StuAge.Text = StudentAge.ToString & "Yrs. " & months.ToString & "Mos." '9/22/16 Added StudentAge variable
                BirthDate.Value = Me.DB_Student.Student(0).BirthDate
            End If
        Catch ex As Exception
        End Try
        '****** 3/28/16 ******************
        GetClassTotals()
        ' If the stored fee name is not in the list, the index becomes -1 and nothing is selected.
        ' The "Standard" format shows the amount with two decimals and thousands separators.
        StuFee.SelectedIndex = StuFee.FindStringExact(Me.DB_Student.Student(0).StudentFee)
        StuFeeAmount.Text = Format(Me.DB_Student.Student(0).StudentFeeAmount, "Standard")

        Try
            ' Notes are read through the business layer, not the dataset. A failure leaves them
            ' blank, which also removes the Notes tab icon below.
            Notes.Text = BL.getStudentNotes(oGlobal.StuID) 'New 9/2014
        Catch ex As Exception
            Notes.Text = ""
        End Try

        ' The doctor is handled like the school: a name missing from the list is kept as typed
        ' text. If anything fails, both the doctor selection and the phone are cleared.
        Try
            'Sometimes the doctor has been deleted or it cannot read.
            DrName.SelectedIndex = DrName.FindStringExact(Me.DB_Student.Student(0).DrName)
            '****** 3/31/18. Set Phone Text depending on School ******
            If oGlobal.School.PhoneMask.Contains("&") Then
                DrPhone.Text = Me.DB_Student.Student(0).DrPhone
            Else
                DrPhone.Text = Me.DB_Student.Student(0).DrPhone.Replace(" ", "").Replace("-", "").Replace("(", "").Replace(")", "")
            End If
            If DrName.SelectedIndex = -1 Then  '****** 10/02/2009
                DrName.Text = Me.DB_Student.Student(0).DrName
            End If
        Catch ex As Exception
            DrName.SelectedIndex = -1
            DrPhone.Text = ""
        End Try

        ' Every load, including a Prev/Next reload, runs the card tab's cancel handler with this
        ' event's sender and arguments.
        Call btnCardCancel_Click(sender, e)

        ' Measurements always show two decimals; for example 24.5 shows as "24.50".
        Bust.Text = Format(Me.DB_Student.Student(0).Bust, "#0.00")
        Waist.Text = Format(Me.DB_Student.Student(0).Waist, "#0.00")
        Hips.Text = Format(Me.DB_Student.Student(0).Hips, "#0.00")
        Inseam.Text = Format(Me.DB_Student.Student(0).Inseam, "#0.00")
        Girth.Text = Format(Me.DB_Student.Student(0).Girth, "#0.00")

        ' The tab icons mark tabs that have content: notes, wait-list rows, allergies or other
        ' medical entries, and class cards. Each icon is read from the Icons folder under the
        ' startup path on every load. When there is no content, the icon is removed so a reload
        ' does not keep the previous student's marker.
        If Notes.Text.Length > 0 Then
            StudentTab.Tabs("StuNotes").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/note.ico")
        Else
            StudentTab.Tabs("StuNotes").Appearance.Image = Nothing
        End If

        If WaitListGrid.Rows.Count > 0 Then
            StudentTab.Tabs("StuWaitList").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/wlist.ico")
        Else
            StudentTab.Tabs("StuWaitList").Appearance.Image = Nothing
        End If

        If Me.DB_Student.Student(0).Allergies.Length > 0 Or
                Me.DB_Student.Student(0).OtherMed.Length > 0 Then
            StudentTab.Tabs("StuMedical").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/medical.ico")
        Else
            StudentTab.Tabs("StuMedical").Appearance.Image = Nothing
        End If

        If Me.DB_Student.Student(0).CardClass1 > 0 Or
                Me.DB_Student.Student(0).CardClass2 > 0 Then
            StudentTab.Tabs("StuCard").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/clcard.ico")
        Else
            StudentTab.Tabs("StuCard").Appearance.Image = Nothing
        End If

        SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        SchUserName.Text = "User: " & oGlobal.UserName
        SchDate.Text = Now.ToShortDateString
        SchTime.Text = Now.ToShortTimeString
        ' MainMenu is hidden while this form is open. The change flags are cleared so that a
        ' freshly loaded student starts out unchanged. UpdateOK is set last, only after every
        ' control has been filled.
        MainMenu.Hide()
        FormClose = True
        FormSaved = False
        StuChanged = False
        DrChanged = False
        MeasurementChanged = False
        NoteChanged = False
        UpdateOK = True
    End Sub

#End Region '###### Load ######

#Region " Buttons "
    ''' <summary>
    ''' The first MainMenu status filter that is ticked decides the criteria. If none is ticked,
    ''' Status&lt;3 is used. The current id and names are passed so that the previous student is
    ''' found relative to them. A result of 0 means there is no earlier match, and the form stays on
    ''' the current student.
    ''' </summary>
    Private Sub btnStuPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStuPrev.Click
        Dim RecID As Integer
        Dim BL As New _studentManager
        If MainMenu.StuActive.Checked = True Then
            RecID = BL.getPrevStu(oGlobal.StuID, LName.Text, FName.Text, "Status=0")
        ElseIf MainMenu.StuInactive.Checked = True Then
            RecID = BL.getPrevStu(oGlobal.StuID, LName.Text, FName.Text, "Status=1")
        ElseIf MainMenu.StuActiveInactive.Checked = True Then
            RecID = BL.getPrevStu(oGlobal.StuID, LName.Text, FName.Text, "(Status=0 or Status=1)")
        ElseIf MainMenu.StuProspect.Checked = True Then
            RecID = BL.getPrevStu(oGlobal.StuID, LName.Text, FName.Text, "Status=2")
        Else
            RecID = BL.getPrevStu(oGlobal.StuID, LName.Text, FName.Text, "Status<3")
        End If
        If RecID = 0 Then
            MsgBox("Beginning of Students.", MsgBoxStyle.Information, "Previous Student")
            Exit Sub
        End If
        ' The current student is saved before StuID changes, because Student_Load then replaces
        ' every control's content with the new student's data.
        SaveStudent()
        oGlobal.StuID = RecID
        FormClose = True
        Call Student_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Works like Prev, using getNextStu with the same filter rules. A result of 0 shows "End of
    ''' Students." and leaves the current record untouched.
    ''' </summary>
    Private Sub btnStuNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStuNext.Click
        Dim RecID As Integer
        Dim BL As New _studentManager
        If MainMenu.StuActive.Checked = True Then
            RecID = BL.getNextStu(oGlobal.StuID, LName.Text, FName.Text, "Status=0")
        ElseIf MainMenu.StuInactive.Checked = True Then
            RecID = BL.getNextStu(oGlobal.StuID, LName.Text, FName.Text, "Status=1")
        ElseIf MainMenu.StuActiveInactive.Checked = True Then
            RecID = BL.getNextStu(oGlobal.StuID, LName.Text, FName.Text, "(Status=0 or Status=1)")
        ElseIf MainMenu.StuProspect.Checked = True Then
            RecID = BL.getNextStu(oGlobal.StuID, LName.Text, FName.Text, "Status=2")
        Else
            RecID = BL.getNextStu(oGlobal.StuID, LName.Text, FName.Text, "Status<3")
        End If
        If RecID = 0 Then
            MsgBox("End of Students.", MsgBoxStyle.Information, "Next Student")
            Exit Sub
        End If
        ' The save comes before StuID is switched and the form reloaded, so edits are written for
        ' the student they belong to.
        SaveStudent()
        oGlobal.StuID = RecID
        FormClose = True
        Call Student_Load(sender, e)
    End Sub
#End Region '###### Buttons ######

#End Region 'Form Events

End Class

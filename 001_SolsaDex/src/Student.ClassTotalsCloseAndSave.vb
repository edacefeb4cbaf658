' Computes a student's class totals, saves the student's edited fields and handles closing the
' Student form. GetClassTotals sums tuition and minutes over the class grid rows. It writes them
' into the first row of DB_Student.Student, shows them in the total boxes, and saves them through
' the student and account managers. SaveStudent copies the form controls into that same row and
' then calls only the save methods whose change flags are set. Closing runs SaveStudent unless
' FormSaved is set; after the close, if FormClose is set, the main menu returns and the data
' objects are disposed.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Student
    Inherits System.Windows.Forms.Form

    Private Sub GetClassTotals()
        Dim stuMgr As New _studentManager
        Dim acctMgr As New _accountManager

        Dim clTuition As Single
        Dim ClDuration As Integer = 0
        Dim DurationHrs As Integer


        ' Each row adds its tuition cell and the minutes between ClStart and ClStop, so an empty
        ' grid leaves both totals at zero.
        For Each aRow As UltraGridRow In ClassGrid.Rows
            clTuition += aRow.Cells("Tuition").Value
            ClDuration += DateDiff(DateInterval.Minute, CDate(aRow.Cells("ClStart").Value), CDate(aRow.Cells("ClStop").Value))
        Next

        DB_Student.Student(0).NoClasses = ClassGrid.Rows.Count
        ' ClassTime is stored as total minutes here, before the next line overwrites ClDuration
        ' with only the leftover minutes.
        DB_Student.Student(0).ClassTime = ClDuration
        ' DivRem returns whole hours and writes the remainder back into ClDuration; 135 minutes
        ' gives 2 hours and 15, shown as "2:15".
        DurationHrs = Math.DivRem(ClDuration, 60, ClDuration)
        ' The summed tuition is kept only for status index 0 with a tuition selection below 5;
        ' every other case stores zero tuition.
        If DB_Student.Student(0).Status = 0 AndAlso DB_Student.Student(0).TuitionSel < 5 Then
            DB_Student.Student(0).MTuition = clTuition
        Else
            DB_Student.Student(0).MTuition = 0
        End If
        StuClassTotal.Text = DB_Student.Student(0).NoClasses
        StuTimeTotal.Text = DurationHrs.ToString("#0") & ":" & ClDuration.ToString("00")
        StuTuitionTotal.Text = Format(DB_Student.Student(0).MTuition, "Standard")
        ' The totals are saved first, and then the account's time and tuition are set from the
        ' account ID.
        stuMgr.saveStuTuition(oGlobal.StuID, DB_Student.Student(0).MTuition, DB_Student.Student(0).ClassTime, DB_Student.Student(0).NoClasses)
        acctMgr.setAcctTimeTuition(DB_Student.Student(0).AcctID)
    End Sub
    Private Sub SaveStudent()
        ' When UpdateOK is false, nothing is copied or saved.
        If UpdateOK = False Then Return
        Dim stuMgr As New _studentManager

        ' The first gender entry maps to True and any other selection maps to False.
        If StuGender.SelectedIndex = 0 Then
            DB_Student.Student(0).Gender = True
        Else
            DB_Student.Student(0).Gender = False
        End If

        DB_Student.Student(0).Status = StuStat.SelectedIndex
        If StuStat.SelectedIndex = 1 Then
            DB_Student.Student(0).InactiveDate = InactiveDate.Value
        Else
            ' Any status other than index 1 stores 1/1/1900 in place of an inactive date.
            DB_Student.Student(0).InactiveDate = #01/01/1900#
        End If

        DB_Student.Student(0).School = Microsoft.VisualBasic.Left(StuSchool.Text, 20)
        DB_Student.Student(0).Discount = chkDiscount.Checked
        DB_Student.Student(0).TuitionSel = TuitionCalc.SelectedIndex
        ' A null or empty birth date is also stored as 1/1/1900.
        If IsDBNull(BirthDate.Value) OrElse BirthDate.Value = Nothing Then
            DB_Student.Student(0).BirthDate = #01/01/1900#
        Else
            DB_Student.Student(0).BirthDate = BirthDate.Value
        End If

        DB_Student.Student(0).CardUses = Convert.ToInt16(CardUses.Value)
        ' A phone box holding only dashes, parentheses or spaces is saved as an empty string
        ' rather than as that text.
        If Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
            DB_Student.Student(0).Phone = ""
        Else
            DB_Student.Student(0).Phone = Phone.Text
        End If
        If Cell.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
            DB_Student.Student(0).Cell = ""
        Else
            DB_Student.Student(0).Cell = Cell.Text
        End If
        DB_Student.Student(0).DrName = DrName.Text
        If DrPhone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
            DB_Student.Student(0).DrPhone = ""
        Else
            DB_Student.Student(0).DrPhone = DrPhone.Text
        End If
        DB_Student.Student(0).Bust = CSng(Bust.Text)
        DB_Student.Student(0).Waist = CSng(Waist.Text)
        DB_Student.Student(0).Hips = CSng(Hips.Text)
        DB_Student.Student(0).Inseam = CSng(Inseam.Text)
        DB_Student.Student(0).Girth = CSng(Girth.Text)
        ' Every field above is copied to the row whatever the flags say, but each save call below
        ' runs only when its flag is set.
        If StuChanged Then
            stuMgr.saveStudent1(oGlobal.StuID, DB_Student.Student(0))
        End If
        If DrChanged Then
            stuMgr.saveStuMedical(oGlobal.StuID, DB_Student.Student(0))
        End If
        If MeasurementChanged Then
            stuMgr.saveStuMeasurements(oGlobal.StuID, DB_Student.Student(0))
        End If
        If NoteChanged Then
            stuMgr.saveStuNotes(oGlobal.StuID, Notes.Text)
        End If

        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub Student_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The main menu is brought back on tab index 2, and then the table adapters, the dataset
        ' and the form are disposed.
        If FormClose Then
            MainMenu.MainMenuTabs.SelectTab(2)
            MainMenu.Show()
            StudentTableAdapter.Dispose()
            AccountTableAdapter.Dispose()
            StuSchoolTableAdapter.Dispose()
            ClRosterTableAdapter.Dispose()
            AcctStuFeeTableAdapter.Dispose()
            StuWaitTableAdapter.Dispose()
            MailCodeTableAdapter.Dispose()
            StuMailTableAdapter.Dispose()
            StuDoctorTableAdapter.Dispose()
            StuSkillTableAdapter.Dispose()
            SkillsTableAdapter.Dispose()
            StuHistoryTableAdapter.Dispose()
            ClassCard1TableAdapter.Dispose()
            ClassCard2TableAdapter.Dispose()
            POReportTableAdapter.Dispose()
            ClAttendTableAdapter.Dispose()
            DB_Student.Dispose()
            Dispose()
            GC.Collect()
        End If
    End Sub
    Private Sub Student_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The save is skipped when FormSaved is set; otherwise SaveStudent runs before the form
        ' closes.
        If FormSaved Then Return
        SaveStudent()
    End Sub

    Private Sub Student_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        MainMenu.Show()
    End Sub

End Class

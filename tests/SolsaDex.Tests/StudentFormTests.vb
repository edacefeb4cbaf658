''' <summary>
''' The Student form's jobs, each driven on the form as the user does it and read back from the database,
''' then the rules they rest on.
''' </summary>
Public Class StudentFormTests

    ''' <summary>
    ''' IDs of the session's student, her account and the Ballet class. OpenKim sets them and the
    ''' tests' database checks read them. They are fields so the data callbacks passed to OpenKim
    ''' can use them too.
    ''' </summary>
    Private Stu, Acct, ClID As Integer
    ''' <summary>
    ''' The Student form under test. OpenAgain replaces it, because Close disposes the instance held
    ''' here.
    ''' </summary>
    Private F As SolsaDex.Student

    ''' <summary>A new session with Kim Smith in Ballet (Mondays), the Student form open on her.</summary>
    Private Sub OpenKim(Optional ByVal enrolled As Boolean = True, Optional ByVal data As Action = Nothing)
        ' Each test starts from a new temporary session, so table-wide counts such as COUNT(*)
        ' FROM StuSkill begin at zero.
        TestDb.NewSession()
        ProgramIcons()
        Stu = NewStudent("Kim", "Smith", Acct)
        ClID = NewClass("Ballet", "Mon", 1)
        If enrolled Then Enrol(Stu, Acct, ClID)
        ' The data callback runs after enrolment but before the form is shown. Rows it inserts
        ' (skills, mail codes, doctors, costumes) are therefore in place when the form loads its
        ' lists.
        If data IsNot Nothing Then data()
        ' The form takes its student from oGlobal.StuID, so this must be set before Show.
        SolsaDex.oGlobal.StuID = Stu
        F = SolsaDex.My.MyProject.Forms.Student
        ' DoEvents lets Load and the first paint finish before any test touches a control.
        F.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the form (it saves) and opens it again on the same student.</summary>
    Private Sub OpenAgain()
        ' Close runs the form's closing save. Reading the My.Forms default instance again
        ' afterwards gives a new form, which loads the student from the database.
        F.Close()
        F = SolsaDex.My.MyProject.Forms.Student
        F.Show()
        Application.DoEvents()
    End Sub

    Private Sub ShowTab(ByVal key As String)
        ' Tabs are chosen by key. DoEvents lets any handlers raised by the tab change run before
        ' the tab's controls are used.
        F.StudentTab.SelectedTab = F.StudentTab.Tabs(key)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub InfoTypedIsSavedOnReturnToMainMenu()
        OpenKim()
        TypeInto(F.FName, "Kimberly")
        TypeInto(F.Address, "12 Oak St")
        ' The test only requires that index 1 does not store Gender as True, as the count of 0
        ' below checks.
        F.StuGender.SelectedIndex = 1
        Press(F.btnMainMenu)
        Assert.Equal("Kimberly", DbStr("SELECT FName FROM Student WHERE StuID=?", Stu))
        Assert.Equal("12 Oak St", DbStr("SELECT Address FROM Student WHERE StuID=?", Stu))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM Student WHERE StuID=? AND Gender=True", Stu))
        ' Main Menu must both save and close this form, then show MainMenu.
        Assert.True(F.IsDisposed)
        Assert.True(SolsaDex.My.MyProject.Forms.MainMenu.Visible)
    End Sub

    <Fact>
    Public Sub SkillIsAddedEditedAndDeleted()
        ' The test takes the inserted skill's SkillID to be 1, as the query below assumes.
        OpenKim(data:=Sub() SolsaDex.__DataBaseCore.ExecQuery("INSERT INTO Skills (SchID, SkillName) VALUES (1, 'Turns')"))
        ShowTab("StuSkills")
        Press(F.btnSkillAdd)
        Assert.True(F.SkillFrame.Visible)
        TypeInto(F.SkillComment, "clean double")
        Press(F.btnSkillSave)
        Assert.Equal("clean double", DbStr("SELECT SkillComment FROM StuSkill WHERE StuID=? AND SkillID=1", Stu))
        Assert.Equal(1, F.StuSkillsGrid.Rows.Count)
        ' Edit loads the saved comment back into the frame. Saving again updates the same row,
        ' which the table-wide count of 1 proves.
        ClickCell(F.StuSkillsGrid, "Edit", 0)
        Assert.Equal("clean double", F.SkillComment.Text)
        TypeInto(F.SkillComment, "triple")
        Press(F.btnSkillSave)
        Assert.Equal("triple", DbStr("SELECT SkillComment FROM StuSkill WHERE StuID=?", Stu))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM StuSkill"))
        ' Ui.Run answers the delete confirmation with Yes and returns its text.
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(F.StuSkillsGrid, "Delete", 0), DialogResult.Yes)
        Assert.Contains("Delete skill 'Turns'?", said)
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM StuSkill"))
    End Sub

    <Fact>
    Public Sub MailCodeGroupIsAddedAndRemoved()
        OpenKim(data:=Sub() SolsaDex.__DataBaseCore.ExecQuery("INSERT INTO MailCode (SchID, MailCode, Description) VALUES (1, 'NEWS', 'Newsletter')"))
        ShowTab("StuMailCodes")
        Press(F.btnGroupAdd)
        Assert.True(F.AvailableMCGrid.Visible)
        ' While the available mail codes are shown, the student's own grid is disabled.
        Assert.False(F.StuMCGrid.Enabled)
        ClickCell(F.AvailableMCGrid, "Add", 0)
        ' Add writes the StuMail row at once, before Done is pressed.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM StuMail WHERE StuID=? AND AcctID=? AND MCode='NEWS'", Stu, Acct))
        Press(F.btnGroupDone)
        Assert.Equal(1, F.StuMCGrid.Rows.Count)
        ' This click is not wrapped in Ui.Run, so this delete must open no modal box or the test
        ' would wait forever.
        ClickCell(F.StuMCGrid, "Delete", 0)
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM StuMail"))
    End Sub

    <Fact>
    Public Sub NotesAndMedicalAreSavedWhenTheFormIsClosed()
        OpenKim(data:=Sub() SolsaDex.__DataBaseCore.ExecQuery("INSERT INTO StuDoctor (SchID, Doctor, Phone) VALUES (1, 'Dr Lee', '555-123-4567')"))
        ShowTab("StuNotes")
        ' Insert Date stamps the notes. The test then appends text, so the saved notes must start
        ' with today's short date and "- " and end with the typed words.
        Press(F.btnInsertDate)
        F.Notes.Text &= "likes jazz"
        ShowTab("StuMedical")
        TypeInto(F.Allergies, "Peanuts")
        ' The focus check shows the medical tab's combo is reachable before its selection changes,
        ' as it would for a user.
        Assert.True(F.DrName.Focus())
        F.DrName.SelectedIndex = 0
        ' Picking the doctor fills DrPhone. Only digits are compared, so any mask on the box is
        ' ignored: "555-123-4567" gives "5551234567".
        Assert.Equal("5551234567", New String(F.DrPhone.Text.Where(AddressOf Char.IsDigit).ToArray()))
        ' Closing with the window's Close, not Main Menu, must still save and bring MainMenu back.
        F.Close()
        Application.DoEvents()
        Dim notes As String = DbStr("SELECT Notes FROM Student WHERE StuID=?", Stu)
        Assert.StartsWith(Now.Date.ToShortDateString & "- ", notes)
        Assert.EndsWith("likes jazz", notes)
        Assert.Equal("Peanuts", DbStr("SELECT Allergies FROM Student WHERE StuID=?", Stu))
        Assert.Equal("Dr Lee", DbStr("SELECT DrName FROM Student WHERE StuID=?", Stu))
        Assert.True(SolsaDex.My.MyProject.Forms.MainMenu.Visible)
    End Sub

    <Fact>
    Public Sub HistoryCommentIsSaved()
        OpenKim()
        ShowTab("StuHistory")
        ' Row 0 is edited, and the save is checked against the history row for the Ballet class.
        ClickCell(F.StuHistoryGrid, "Edit", 0)
        Assert.True(F.HistoryFrame.Visible)
        TypeInto(F.HistoryComment, "moved up a level")
        Press(F.btnHistorySave)
        Assert.False(F.HistoryFrame.Visible)
        Assert.Equal("moved up a level", DbStr("SELECT Comment FROM StuHistory WHERE StuID=? AND ClID=?", Stu, ClID))
        Assert.Equal("moved up a level", CStr(F.StuHistoryGrid.Rows(0).Cells("Comment").Value))
    End Sub

    <Fact>
    Public Sub ClassCardUseTakesAUseAndRecordsAttendance()
        OpenKim()
        ShowTab("StuCard")
        Press(F.btnCardSetup)
        ' Five uses on a card tied to class slot 1. Index 0 of CardClass1 must be Ballet, as the
        ' CardClass1 check below shows.
        F.CardUses.Value = 5
        F.chkNoClass1.Checked = False
        F.CardClass1.SelectedIndex = 0
        Press(F.btnCardSave)
        Assert.Equal(5, DbInt("SELECT CardUses FROM Student WHERE StuID=?", Stu))
        Assert.Equal(ClID, DbInt("SELECT CardClass1 FROM Student WHERE StuID=?", Stu))
        Press(F.btnCard1Use)
        Assert.True(F.CardDateFrame.Visible)
        ' Prev moves the use date back one day, so the attendance is dated yesterday.
        Press(F.btnCardDatePrev)
        Press(F.btnCardRecordAttend)
        ' One use taken: 5 becomes 4 in both the database and the control.
        Assert.Equal(4, DbInt("SELECT CardUses FROM Student WHERE StuID=?", Stu))
        Assert.Equal(4, CInt(F.CardUses.Value))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClAttend WHERE StuID=? AND ClID=? AND Present='P' AND ADate=?", Stu, ClID, Today.AddDays(-1)))
    End Sub

    <Fact>
    Public Sub AttendanceIsRecordedOnTheClassDay()
        OpenKim()
        ShowTab("StuAttendance")
        Press(F.btnAttendAdd)
        Assert.True(F.AttendFrame.Visible)
        ' The date offered is the class day. Ballet meets Mondays, and a seven-day window ending
        ' today holds exactly one Monday, which is today when today is a Monday.
        Dim day As Date = CDate(F.AttendDate.Text)
        Assert.Equal(DayOfWeek.Monday, day.DayOfWeek)
        Assert.InRange(day, Today.AddDays(-6), Today)
        F.Present.SelectedIndex = F.Present.FindStringExact("Absent")
        Press(F.btnAttendSave)
        ' Absent is stored as "A" and shown as "Absent" in the grid.
        Assert.Equal("A", DbStr("SELECT Present FROM ClAttend WHERE StuID=? AND ClID=? AND ADate=?", Stu, ClID, day))
        Assert.Equal("Absent", CStr(F.AttendGrid.Rows(0).Cells("DPresent").Value))
    End Sub

    <Fact>
    Public Sub EnrollFormEnrolsTheStudentInAClass()
        ' Not enrolled, so the Enroll form is the only source of the roster row.
        OpenKim(enrolled:=False)
        Ui.Run(Sub() Press(F.btnEnroll), onForm:=
            Sub(form)
                Dim enroll As SolsaDex.Enroll = CType(form, SolsaDex.Enroll)
                ' RowOf finds Ballet by ClID rather than by grid position.
                ClickCell(enroll.ClassGrid, "Enroll", RowOf(enroll.ClassGrid, "ClID", ClID))
                enroll.btnExit.PerformClick()
            End Sub)
        ' A single Enroll click must add the roster row with Recital set, raise ClCur to 1, open a
        ' history row and refresh the totals.
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND ClID=? AND Recital=True", Stu, ClID))
        Assert.Equal(1, DbInt("SELECT ClCur FROM Class WHERE ClID=?", ClID))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM StuHistory WHERE StuID=? AND ClID=?", Stu, ClID))
        Assert.Equal(1, F.ClassGrid.Rows.Count)
        Assert.Equal("1", F.StuClassTotal.Text)
        Assert.Equal("1:00", F.StuTimeTotal.Text)
    End Sub

    <Fact>
    Public Sub WaitListEntryIsAddedThroughEnrollAndDeleted()
        OpenKim(enrolled:=False)
        ShowTab("StuWaitList")
        ' The wait-list button opens the same Enroll form, but its Enroll click files a wait-list
        ' entry instead of a roster row.
        Ui.Run(Sub() Press(F.btnWaitList), onForm:=
            Sub(form)
                Dim enroll As SolsaDex.Enroll = CType(form, SolsaDex.Enroll)
                ClickCell(enroll.ClassGrid, "Enroll", RowOf(enroll.ClassGrid, "ClID", ClID))
                enroll.btnExit.PerformClick()
            End Sub)
        ' CName joins the first and last names: "Kim" and "Smith" give "Kim Smith".
        Assert.Equal("Kim Smith", DbStr("SELECT CName FROM ClWaitList WHERE StuID=? AND ClID=?", Stu, ClID))
        Assert.Equal(1, DbInt("SELECT ClWait FROM Class WHERE ClID=?", ClID))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster"))
        Assert.Equal(1, F.WaitListGrid.Rows.Count)
        Ui.Run(Sub() ClickCell(F.WaitListGrid, "Delete", 0), DialogResult.Yes)
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClWaitList"))
        Assert.Equal(0, F.WaitListGrid.Rows.Count)
    End Sub

    ' ---- Rules ----

    <Fact>
    Public Sub TuitionTypedInTheClassGridIsKeptAsEditedAndTextIsRefused()
        OpenKim()
        ' Typed tuition is stored with Edit=True, and the total is reformatted: 45 shows as
        ' "45.00".
        EditCell(F.ClassGrid, "Tuition", 0, "45")
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND Tuition=45 AND Edit=True", Stu))
        Assert.Equal("45.00", F.StuTuitionTotal.Text)
        ' This edit is not wrapped in Ui.Run, so text must be refused without a modal box. The row
        ' keeps 45.
        EditCell(F.ClassGrid, "Tuition", 0, "lots")
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND Tuition=45", Stu))
    End Sub

    <Fact>
    Public Sub LeavingTheRecitalDropsUnpaidCostumesAndKeepsPaidOnes()
        OpenKim()
        Dim costumes As New SolsaDex._costumeManager
        For Each name As String In {"Tutu", "Tiara"}
            Dim c As New SolsaDex.Costumes With {.SchID = 1, .CostumeName = name, .CatalogNo = "1", .Color = "Red", .PageNo = "1", .SizeTblNo = -1, .Quantity = 1, .VID = 1, .VName = "Vend"}
            costumes.addupdateCostume(c)
            ' c.CostID is read after the save and passed on, linking both costumes to Ballet.
            costumes.addClCostume(1, ClID, c.CostID, 1, 0, 0)
            costumes.addCostumeToClass(ClID, c.CostID, 0)
        Next
        ' Only Tiara is marked paid for Kim.
        costumes.markPaid(DbInt("SELECT CostID FROM Costume WHERE CostumeName='Tiara'"), Stu, True)
        ' No answer is given, so the single message is answered OK and its text kept.
        Dim said As List(Of String) = Ui.Run(Sub() EditCell(F.ClassGrid, "Recital", 0, False))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND Recital=True", Stu))
        ' The unpaid Tutu order row goes and the paid Tiara row stays; the one message says which
        ' costumes were not removed.
        Assert.Equal("Tiara", DbStr("SELECT CostumeName FROM POReport WHERE Type=1 AND StuID=?", Stu))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM POReport WHERE Type=1"))
        Assert.Single(said)
        Assert.Contains("were not removed", said(0))
    End Sub

    <Fact>
    Public Sub DroppingAClassClosesItsHistoryWithTheReasonOrRemovesItWhenNoneIsGiven()
        Dim tap As Integer
        OpenKim(data:=Sub()
                          ' A second class, so the first drop leaves one row in the grid.
                          tap = NewClass("Tap", "Tue", 2)
                          Enrol(Stu, Acct, tap)
                      End Sub)
        ' The confirmation is answered Yes. The ClassDrop form gets a reason and OK, which closes
        ' the history with today as its stop date.
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(F.ClassGrid, "Drop", RowOf(F.ClassGrid, "ClID", ClID)), DialogResult.Yes,
            Sub(form)
                CType(form, SolsaDex.ClassDrop).Comment.Text = "moved away"
                CType(form, SolsaDex.ClassDrop).btnOK.PerformClick()
            End Sub)
        Assert.Contains(said, Function(s) s.StartsWith("Drop student from class:"))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=? AND ClID=?", Stu, ClID))
        Assert.Equal("moved away", DbStr("SELECT Comment FROM StuHistory WHERE StuID=? AND ClID=? AND Stop=?", Stu, ClID, Today))
        ' No onForm here, so Ui.Run cancels the ClassDrop form. With no reason given, the Tap
        ' history row is removed rather than closed.
        Ui.Run(Sub() ClickCell(F.ClassGrid, "Drop", 0), DialogResult.Yes)
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster"))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM StuHistory WHERE ClID=?", tap))
        Assert.Equal(0, F.ClassGrid.Rows.Count)
        Assert.Equal(0, DbInt("SELECT ClCur FROM Class WHERE ClID=?", tap))
    End Sub

    <Fact>
    Public Sub FieldsAreCheckedWhenLeft()
        OpenKim(data:=Sub()
                          ' Lee shares Kim's account and holds ScanKey 12345, so Kim's scan key
                          ' collides with it.
                          Dim lee As Integer = New SolsaDex._studentManager().addStudent(Acct, "Lee", "Smith", 0, False, False)
                          SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET ScanKey='12345' WHERE StuID=?", lee)
                      End Sub)
        ShowTab("StuCostumes")
        TypeInto(F.Bust, "abc")
        ' Typing into the next box leaves the previous one, which is when it is checked: "abc"
        ' becomes "0.00", and "22.5" becomes "22.50".
        TypeInto(F.Waist, "22.5")
        TypeInto(F.Hips, "30")
        Assert.Equal({"0.00", "22.50"}, {F.Bust.Text, F.Waist.Text})
        Dim said As List(Of String) = Ui.Run(Sub()
                                                 TypeInto(F.ScanKey, "12345")
                                                 ' Leaving ScanKey triggers the duplicate check. Its
                                                 ' message comes back through Ui.Run and focus
                                                 ' returns to ScanKey.
                                                 F.City.Focus()
                                             End Sub)
        Assert.Equal({"Scan Key 12345 is already used by another student."}, said.ToArray())
        Assert.True(F.ScanKey.Focused)
        ' Clearing the key lets the field be left so Main Menu can save.
        TypeInto(F.ScanKey, "")
        Press(F.btnMainMenu)
        Assert.Equal(0, DbInt("SELECT Bust FROM Student WHERE StuID=?", Stu))
        ' Waist is stored as typed, "22.5", not as the displayed "22.50".
        Assert.Equal("22.5", DbStr("SELECT Waist FROM Student WHERE StuID=?", Stu))
    End Sub

    <Fact>
    Public Sub ClassCardUseIsRefusedWithNoUsesLeftOrAfterItExpired()
        OpenKim()
        ShowTab("StuCard")
        ' A new student has no uses, so using the card is refused.
        Dim said As List(Of String) = Ui.Run(Sub() Press(F.btnCard1Use))
        Assert.Equal({"There are no uses left on this class card."}, said.ToArray())
        ' The row is changed directly in the database, so the form must be reopened to read three
        ' uses with yesterday's expiry.
        SolsaDex.__DataBaseCore.ExecQuery("UPDATE Student SET CardUses=3, CardExpire=? WHERE StuID=?", Today.AddDays(-1), Stu)
        OpenAgain()
        ShowTab("StuCard")
        said = Ui.Run(Sub() Press(F.btnCard2Use))
        Assert.Equal({"This class card expired on " & Today.AddDays(-1).ToShortDateString & "."}, said.ToArray())
        Assert.False(F.CardDateFrame.Visible)
        ' The refusal leaves the uses at 3 and the date frame hidden.
        Assert.Equal(3, DbInt("SELECT CardUses FROM Student WHERE StuID=?", Stu))
    End Sub

    <Fact>
    Public Sub CostumeSizePickedTakesItsTierPriceUnlessAPriceIsTyped()
        OpenKim(data:=Sub()
                          Dim costumes As New SolsaDex._costumeManager
                          ' Two price tiers: sizes up to 5 cost 20 and sell for 30; tier 2
                          ' (MaxSize2 = 16) costs 25 and sells for 40.
                          Dim c As New SolsaDex.Costumes With {.SchID = 1, .CostumeName = "Tutu", .CatalogNo = "1", .Color = "Red", .PageNo = "1", .SizeTblNo = 0,
            .Quantity = 1, .VID = 1, .VName = "Vend", .MaxSize1 = 5, .Cost1 = 20, .Price1 = 30, .MaxSize2 = 16, .Cost2 = 25, .Price2 = 40,
                              .MaxSize3 = 16, .MaxSize4 = 16, .MaxSize5 = 16, .MaxSize6 = 16, .MaxSize7 = 16}
                          costumes.addupdateCostume(c)
                          costumes.addClCostume(1, ClID, c.CostID, 1, Stu, Acct)
                          costumes.addCostumeToClass(ClID, c.CostID, Stu)
                      End Sub)
        ShowTab("StuCostumes")
        ClickCell(F.ClCostumeGrid, "EditSize", 0)
        Assert.True(F.SizeFrame.Visible)
        ' The test expects size index 8 to take tier 2's cost 25 and price 40.
        F.SizeList.SelectedIndex = 8
        Press(F.btnCostumeSave)
        ' The stored size is the label oGlobal.NumSize holds at the chosen index.
        Assert.Equal(SolsaDex.oGlobal.NumSize(8), DbStr("SELECT [Size] FROM POReport WHERE Type=1 AND StuID=?", Stu))
        Assert.Equal(40, DbInt("SELECT Price FROM POReport WHERE Type=1 AND StuID=? AND Cost=25 AND EditClear=1", Stu))
        ClickCell(F.ClCostumeGrid, "EditSize", 0)
        F.SizeList.SelectedIndex = 2
        ' A typed price wins over the tier price: index 2 with 33 typed stores 33.
        TypeInto(F.CPrice, "33")
        Press(F.btnCostumeSave)
        Assert.Equal(33, DbInt("SELECT Price FROM POReport WHERE Type=1 AND StuID=? AND SizeIdx=2", Stu))
    End Sub

End Class

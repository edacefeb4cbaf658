Imports SolsaDex

''' <summary>
''' Each test drives the program's real forms through button and grid clicks, then checks the
''' database rows that the clicks left behind.
''' </summary>
Public Class StudentClassTests
    Inherits JobTestBase

    ''' <summary>Opens the Student screen of the student, clicks Enroll and in the Enroll window the classes' Enroll buttons.</summary>
    Private Shared Function EnrolOnScreen(ByVal stuID As Integer, ByVal tuitionSel As Integer, ByVal answers() As DialogResult, ByVal ParamArray clIDs() As Integer) As List(Of String)
        ' The caller picks the tuition mode by index; in TuitionFollowsTheSetupTables, 2 charges
        ' by the account's class count and 3 by a student's weekly time.
        ProgramIcons()
        oGlobal.StuID = stuID
        Dim screen As SolsaDex.Student = SolsaDex.My.MyProject.Forms.Student
        screen.Show()
        screen.TuitionCalc.SelectedIndex = tuitionSel
        ' Lets the shown form finish its pending loading before the Enroll button is clicked.
        Application.DoEvents()
        ' The answers go to the questions the enrolment raises, in order. The handler clicks each
        ' class's Enroll cell in the order given in clIDs, and the returned list holds the message
        ' texts seen during the run.
        Dim said As List(Of String) = Ui.Run(Sub() screen.btnEnroll.PerformClick(), answers, OnDialog(Of Enroll)(
            Sub(e)
                For Each clID As Integer In clIDs
                    ClickCell(e.ClassGrid, "Enroll", RowOf(e.ClassGrid, "ClID", clID))
                Next
                e.btnExit.PerformClick()
            End Sub))
        ' Disposing makes the next access to My.Forms.Student build a fresh form, so repeated
        ' calls in one test each start clean.
        screen.Dispose()
        Return said
    End Function

    ''' <summary>
    ''' Reads the tuition stored on the student's roster row for the class, which is the amount the
    ''' enrolment charged.
    ''' </summary>
    Private Shared Function Roster(ByVal stuID As Integer, ByVal clID As Integer) As Decimal
        Return Num("SELECT Tuition FROM ClRoster WHERE StuID=? AND ClID=?", stuID, clID)
    End Function

    <Fact>
    Public Sub AddStudentsAddsThemToTheAccountWithRegistrationCharge()
        TestDb.NewSession()
        ' With a registration charge of 25, adding Amy and Ben records a single Registration
        ' transaction, for Amy, and nothing for Ben.
        oGlobal.School.RegStu01 = 25
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim screen As SolsaDex.Account = OpenAccount(ann)
        screen.AcctTab.SelectedTab = screen.AcctInfo
        Ui.Run(Sub() screen.btnAddStudent.PerformClick(), onForm:=OnDialog(Of AddStudents)(
            Sub(a)
                a.FName1.Text = "Amy"
                a.FName2.Text = "Ben"
                ' Gender index 1 saves False, as Ben's row shows; Amy's untouched gender box saves
                ' True.
                a.Gender2.SelectedIndex = 1
                a.btnAdd.PerformClick()
            End Sub))

        Using dr = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName, Gender, Status FROM Student WHERE AcctID=? ORDER BY StuID", ann)
            For Each expected In {New With {.FName = "Amy", .Female = True}, New With {.FName = "Ben", .Female = False}}
                Assert.True(dr.Read())
                Assert.Equal(expected.FName, CStr(dr("FName")))
                Assert.Equal("Smith", CStr(dr("LName")))
                Assert.Equal(expected.Female, CBool(dr("Gender")))
                Assert.Equal(0, CInt(dr("Status")))
            Next
            Assert.False(dr.Read())
        End Using
        Assert.Equal(25D, Num("SELECT Amount FROM Trans WHERE AcctID=? AND Kind='R' AND TDesc='Registration- Amy'", ann))
        Assert.Equal(1, DbInt("SELECT COUNT(TID) FROM Trans WHERE AcctID=?", ann))
        Assert.Equal(2, DbInt("SELECT NoStudents FROM Account WHERE AcctID=?", ann))
    End Sub

    <Fact>
    Public Sub AddStudentsStopsAtTheStudentLimit()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        ' Amy already counts toward the limit of 2, so only one more student fits.
        Stu(ann, "Amy")
        oGlobal.StuMax = 2
        Dim screen As SolsaDex.Account = OpenAccount(ann)
        screen.AcctTab.SelectedTab = screen.AcctInfo
        Dim said As List(Of String) = Ui.Run(Sub() screen.btnAddStudent.PerformClick(), onForm:=OnDialog(Of AddStudents)(
            Sub(a)
                ' The first name slot stays empty; Ben in slot 2 is saved, and Cy in slot 3
                ' triggers the maximum-count message.
                a.FName2.Text = "Ben"
                a.FName3.Text = "Cy"
                a.btnAdd.PerformClick()
                ' Cancel closes the dialog after the partly refused add, so the run can return.
                a.btnCancel.PerformClick()
            End Sub))
        Assert.Contains(said, Function(s) s.StartsWith("You have reached the maximum student count"))
        Assert.Equal(2, DbInt("SELECT COUNT(*) FROM Student"))
        Assert.Equal("Ben", DbStr("SELECT FName FROM Student WHERE StuID=(SELECT MAX(StuID) FROM Student)"))
    End Sub

    ''' <summary>Add Classes on a new database saves a class in its room A; a second class in the same room at an overlapping time is refused on No.</summary>
    <Fact>
    Public Sub AddClassesSavesAClassAndReportsARoomInUse()
        TestDb.NewSession()
        Dim menu As MainMenu = Application.OpenForms.OfType(Of MainMenu)().Single()
        menu.MainMenuTabs.SelectedTab = menu.TabClass
        menu.btnAddClass.PerformClick()
        Dim ac As AddClasses = SolsaDex.My.MyProject.Forms.AddClasses
        Dim save As Func(Of String, Date, List(Of String)) =
            Function(clType, start)
                ac.ClType.Text = clType
                ' Raises the LostFocus event through reflection, because a test never moves real
                ' focus; the form's leave-box handling then runs as if the user tabbed away.
                GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ac.ClType, {EventArgs.Empty})
                ac.ClRoom.SelectedIndex = 0
                ' Day index 2 is stored as "Wed" with ClDayNo 3, as the first save's row shows.
                ac.ClDay.SelectedIndex = 2
                ac.ClStart.Value = start
                ac.ClStop.Value = start.AddMinutes(45)
                ac.ClTuition.Value = 35
                ' Any question the save asks is answered No, so a reported conflict never saves
                ' the class.
                Return Ui.Run(Sub() ac.btnSave.PerformClick(), DialogResult.No)
            End Function

        ' A 4:00 PM start with a 45-minute stop is saved as ClTime "1600", ClStart " 4:00pm" and
        ' ClLength 45.
        Assert.Empty(save("Jazz", #1/1/1900 4:00:00 PM#))
        Using dr = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Class")
            Assert.True(dr.Read())
            Assert.Equal("JAZZ", CStr(dr("ClType"))) : Assert.Equal("Wed", CStr(dr("ClDay"))) : Assert.Equal("A", CStr(dr("ClRoom")))
            Assert.Equal("1600", CStr(dr("ClTime"))) : Assert.Equal(" 4:00pm", CStr(dr("ClStart"))) : Assert.Equal(45, CInt(dr("ClLength")))
            Assert.Equal(3, CInt(Val(dr("ClDayNo")))) : Assert.Equal(35D, CDec(dr("ClTuition")))
        End Using

        ' Tap runs 4:30 to 5:15 in room A and overlaps Jazz's 4:00 to 4:45, so one room message
        ' comes back and no second class row is saved.
        Dim said As List(Of String) = save("Tap", #1/1/1900 4:30:00 PM#)
        Assert.StartsWith("Room A is in use by:", said.Single())
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM Class"))
        ac.Close()
    End Sub

    ''' <summary>A full class offers the wait list when the user does not enrol anyway.</summary>
    <Fact>
    Public Sub AFullClassPutsTheStudentOnTheWaitList()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim ballet As Integer = Cls("Ballet", 1, "1600", 60, 40, max:=1)
        Enrol(Stu(ann, "Amy"), ann, ballet)
        Dim ben As Integer = Stu(ann, "Ben")

        ' The first No declines enrolling past the class maximum of 1; the following Yes accepts
        ' the wait list. Ben is therefore listed under the account holder's last name, and ClWait
        ' becomes 1.
        Dim said As List(Of String) = EnrolOnScreen(ben, 0, {DialogResult.No, DialogResult.Yes}, ballet)

        Assert.Contains("currently has 1 students enrolled", said(0))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=?", ben))
        Assert.Equal("Ben Smith", DbStr("SELECT CName FROM ClWaitList WHERE StuID=? AND ClID=?", ben, ballet))
        Assert.Equal(1, DbInt("SELECT ClWait FROM Class WHERE ClID=?", ballet))
    End Sub

    ''' <summary>Opened for the wait list, a class button still wait-lists after the sort order reloads the classes.</summary>
    <Fact>
    Public Sub TheWaitListWindowStillWaitListsAfterASortChange()
        TestDb.NewSession()
        Dim amy As Integer = Stu(Acct("Ann", "Smith"), "Amy")
        Dim ballet As Integer = Cls("Ballet", 1, "1600", 60, 40)
        ProgramIcons()
        oGlobal.StuID = amy
        Dim screen As SolsaDex.Student = SolsaDex.My.MyProject.Forms.Student
        screen.Show()
        ' With the wait-list tab selected, the wait-list button opens the Enroll window, so its
        ' class buttons wait-list instead of enrolling.
        screen.StudentTab.SelectedTab = screen.StudentTab.Tabs("StuWaitList")
        Application.DoEvents()
        Ui.Run(Sub() screen.btnWaitList.PerformClick(), onForm:=OnDialog(Of Enroll)(
            Sub(e)
                ' Steps to the next of four sort options, wrapping 3 back to 0, which forces the
                ' class grid to reload before the click.
                e.ClSortOpt.CheckedIndex = (e.ClSortOpt.CheckedIndex + 1) Mod 4
                ClickCell(e.ClassGrid, "Enroll", RowOf(e.ClassGrid, "ClID", ballet))
                e.btnExit.PerformClick()
            End Sub))
        screen.Dispose()
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE StuID=?", amy))
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM ClWaitList WHERE StuID=? AND ClID=?", amy, ballet))
    End Sub

    ''' <summary>The school's percent discount, shown as a percent, is kept when the user leaves its box unedited.</summary>
    <Fact>
    Public Sub APercentDiscountLeftUneditedIsKept()
        TestDb.NewSession()
        ' A False DiscType with an amount of 0.1 makes the school's discount 10 percent. Setting
        ' Discount to 1 on Amy's row gives her that discount.
        oGlobal.School.DiscType = False
        oGlobal.School.DiscAmount = 0.1
        Dim amy As Integer = Stu(Acct("Ann", "Smith"), "Amy")
        __DataBaseCore.ExecQuery("UPDATE Student SET Discount=1 WHERE StuID=?", amy)
        Dim ballet As Integer = Cls("Ballet", 1, "1600", 60, 40)
        ProgramIcons()
        oGlobal.StuID = amy
        Dim screen As SolsaDex.Student = SolsaDex.My.MyProject.Forms.Student
        screen.Show()
        Application.DoEvents()
        Ui.Run(Sub() screen.btnEnroll.PerformClick(), onForm:=OnDialog(Of Enroll)(
            Sub(e)
                ' Leaves the discount box without any edit. The stored tuition then shows the kept
                ' discount: 40 less 10 percent is 36.
                GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(e.DiscountTextBox, {EventArgs.Empty})
                ClickCell(e.ClassGrid, "Enroll", RowOf(e.ClassGrid, "ClID", ballet))
                e.btnExit.PerformClick()
            End Sub))
        screen.Dispose()
        Assert.Equal(36D, Roster(amy, ballet))
    End Sub

    ''' <summary>Enrolling twice in a class is refused; a class at an overlapping time is reported and skipped on No.</summary>
    <Fact>
    Public Sub EnrollRefusesTheSameClassAndReportsATimeConflict()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim amy As Integer = Stu(ann, "Amy")
        Dim first As Integer = Cls("Ballet", 1, "1600", 60, 40)
        ' Tap starts at 4:30, inside Ballet's 4:00 to 5:00 hour, while Jazz starts at 5:00,
        ' exactly when Ballet ends.
        Dim overlap As Integer = Cls("Tap", 1, "1630", 60, 30)
        Dim later As Integer = Cls("Jazz", 1, "1700", 60, 20)
        Enrol(amy, ann, first)

        ' Ballet is refused outright, and the single No skips Tap after its conflict message. Jazz
        ' then enrols with no question, so exactly two messages appear.
        Dim said As List(Of String) = EnrolOnScreen(amy, 0, {DialogResult.No}, first, overlap, later)

        Assert.Equal(2, said.Count)
        Assert.StartsWith("Already enrolled in class:", said(0))
        Assert.Contains("conflicts with:" & vbCr & "Ballet level: 1 on Mon at 4:00pm" & vbCr, said(1))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE ClID=?", overlap))
        Assert.Equal(20D, Roster(amy, later))
    End Sub

    ''' <summary>
    ''' Tuition by the setup's tables: by class count over the account's students (the second student's class is the
    ''' account's second), and by weekly time for one student (a class costs what it adds to the band's total).
    ''' </summary>
    <Fact>
    Public Sub TuitionFollowsTheSetupTables()
        TestDb.NewSession()
        ' By class count, the account's first class costs 50 and its second costs 40, for a total
        ' of 90.
        __DataBaseCore.ExecQuery("UPDATE TuitionClass SET Amount=50 WHERE ClNo=1")
        __DataBaseCore.ExecQuery("INSERT INTO TuitionClass (SchID, ClNo, Amount, Total) VALUES (1, 2, 40, 90)")
        ' By weekly time, the first band, ending at 1, costs 55, and the band from 1 to 2 costs
        ' 90.
        __DataBaseCore.ExecQuery("UPDATE TuitionTime SET Stop=1, Amount=55")
        __DataBaseCore.ExecQuery("INSERT INTO TuitionTime (SchID, Start, Stop, Amount) VALUES (1, 1, 2, 90)")
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim amy As Integer = Stu(ann, "Amy"), ben As Integer = Stu(ann, "Ben")
        Dim cy As Integer = Stu(Acct("Cy", "Jones"), "Cy")
        Dim mon As Integer = Cls("Ballet", 1, "1600", 60, 10), tue As Integer = Cls("Tap", 2, "1600", 60, 10)

        EnrolOnScreen(amy, 2, {DialogResult.No}, mon)
        EnrolOnScreen(ben, 2, {DialogResult.No}, tue)
        ' Cy's Monday class alone falls in the first band, so it costs 55. Adding Tuesday moves
        ' the total into the 90 band, so Tuesday costs what it adds: 90 minus 55 is 35.
        EnrolOnScreen(cy, 3, {DialogResult.No}, mon, tue)

        Assert.Equal(50D, Roster(amy, mon))
        Assert.Equal(40D, Roster(ben, tue))
        Assert.Equal(55D, Roster(cy, mon))
        Assert.Equal(35D, Roster(cy, tue))
        ' The account's monthly tuition is 50 for Amy plus 40 for Ben, which is 90.
        Assert.Equal(90D, Num("SELECT MTuition FROM Account WHERE AcctID=?", ann))
    End Sub

    ''' <summary>Dropping a student ends the class history with the comment and tells of room for the wait list.</summary>
    <Fact>
    Public Sub ClassDropTakesTheStudentOutAndReportsSpaceForTheWaitList()
        TestDb.NewSession()
        Dim ann As Integer = Acct("Ann", "Smith")
        Dim amy As Integer = Stu(ann, "Amy")
        Dim ballet As Integer = Cls("Ballet", 1, "1600", 60, 40, max:=1)
        Enrol(amy, ann, ballet)
        ' Puts Ben directly on Ballet's wait list, so that freeing the only seat has someone
        ' waiting.
        Call New _classManager().addClWaitList(1, Stu(ann, "Ben"), ann, ballet, Now, "Ben Smith", "Ann Smith", "", "Class Full")

        oGlobal.ClID = ballet
        Dim screen As Classes = SolsaDex.My.MyProject.Forms.Classes
        screen.Show()
        Application.DoEvents()
        ' Yes confirms the drop question, and the ClassDrop dialog then takes the comment before
        ' OK completes the drop.
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(screen.ClRosterGrid, "Drop", RowOf(screen.ClRosterGrid, "StuID", amy)), DialogResult.Yes, OnDialog(Of ClassDrop)(
            Sub(d)
                d.Comment.Text = "Moved away"
                d.btnOK.PerformClick()
            End Sub))

        Assert.StartsWith("Are you sure you want to drop" & vbCr & "Amy Smith", said(0))
        Assert.StartsWith("Space is available", said.Last())
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM ClRoster WHERE ClID=?", ballet))
        Assert.Equal(0, DbInt("SELECT ClCur FROM Class WHERE ClID=?", ballet))
        ' The history row closed with today's date carries the drop comment, and the student's
        ' monthly tuition falls to 0.
        Assert.Equal("Moved away", DbStr("SELECT Comment FROM StuHistory WHERE StuID=? AND Stop=?", amy, Now.Date))
        Assert.Equal(0D, Num("SELECT MTuition FROM Student WHERE StuID=?", amy))
    End Sub

End Class

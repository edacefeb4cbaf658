Imports SolsaDex
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The staff screens (add, details, qualifications, hours, classes taught, find, delete, reports), the
''' recital planner (schedule, songs, lighting and picture times, copies, family participation, roster,
''' reports, costume-change conflicts) and the class screens (add, copy, edit, notes, wait list,
''' attendance, make-ups, delete, roster; staff and room conflicts when a class is saved).
''' </summary>
Public Class StaffRecitalClassTests

#Region "Helpers"

    ''' <summary>
    ''' Brings the shared MainMenu instance to the requested tab. DoEvents lets the tab-change
    ''' handling run before a caller reads that tab's grid. OpenStaff uses tab 4 for StaffGrid, and
    ''' OpenClass and OpenAddClasses use tab 3 for ClassGrid.
    ''' </summary>
    Private Shared Function Menu(ByVal Tab As Integer) As MainMenu
        Dim m As MainMenu = SolsaDex.My.MyProject.Forms.MainMenu
        m.MainMenuTabs.SelectTab(Tab)
        Application.DoEvents()
        Return m
    End Function

    ''' <summary>Clicks a button as Ui.Run does: message boxes get the answer given, other dialogs go to onForm.</summary>
    Private Shared Function Press(ByVal Button As Button, Optional ByVal Answer As DialogResult = DialogResult.OK,
                                  Optional ByVal onForm As Action(Of Form) = Nothing) As List(Of String)
        ' The returned list holds the message texts shown during the click. Tests use it to assert
        ' exact prompts. An empty list means no message box appeared. An answer other than OK is
        ' needed wherever the click asks Yes/No before acting.
        Return Ui.Run(AddressOf Button.PerformClick, Answer, onForm)
    End Function

    ''' <summary>
    ''' Only reorders the arguments to row-then-key. FormInput.ClickCell takes the column key before
    ''' the row index.
    ''' </summary>
    Private Shared Sub Click(ByVal Grid As UltraGrid, ByVal Row As Integer, ByVal Key As String)
        FormInput.ClickCell(Grid, Key, Row)
    End Sub

    Private Shared Function Rows(ByVal Grid As UltraGrid) As IEnumerable(Of UltraGridRow)
        ' Casting the row collection to UltraGridRow lets callers use LINQ (Single, Select) on
        ' grid rows.
        Return Grid.Rows.Cast(Of UltraGridRow)()
    End Function

    ''' <summary>Types into a control and leaves it, as a user does, so its checks and bindings run.</summary>
    Private Shared Sub Type(ByVal Box As Control, ByVal Text As String, ByVal Into As Control)
        ' The box gets focus before the text is set and loses it afterwards, so its
        ' Leave/validation code runs. Formatting like "2:5" to "02:05", and saves done on leaving
        ' a field, depend on this. DoEvents pumps the focus messages before the caller asserts.
        Box.Focus()
        Box.Text = Text
        Into.Focus()
        Application.DoEvents()
    End Sub

    Private Shared Function NewStaff(ByVal FName As String, ByVal LName As String) As Integer
        ' Every text column gets an empty string rather than Nothing.
        ' AddedStaffMemberShowsInStaffList expects the add dialog to leave Login and Password as
        ' empty strings too.
        Dim r As New StaffRec With {.SchID = 1, .FName = FName, .LName = LName, .Address = "", .City = "", .State = "", .ZipCode = "",
                                    .EMail = "", .Phone = "", .Cell = "", .WorkPhone = "", .Login = "", .Password = ""}
        Call New _staffManager().addStaff(r)
        ' The new id is read back from the record after addStaff, so callers depend on addStaff
        ' filling StaffID in on the record it was given.
        Return r.StaffID
    End Function

    Private Shared Function NewClass(ByVal ClType As String, ByVal Day As Integer, ByVal Time As String, Optional ByVal Teacher As Integer = 0,
                                     Optional ByVal Room As String = "A") As Integer
        ' "HHmm" reads a 24-hour time such as "1600" as 16:00. This value drives ClStart and
        ' ClStop, while ClTime keeps the raw string.
        Dim t As Date = Date.ParseExact(Time, "HHmm", Nothing)
        ' Day runs 1 to 7 and picks ClDay from the array at Day - 1, so 1 gives "Mon" and 4 gives
        ' "Thr". For "1600", ClStart formats as "4:00PM", is padded to " 4:00PM" and lowered to "
        ' 4:00pm". ClStop adds 60 minutes to give " 5:00pm". Song 1 is "<type> song", which
        ' recital tests find with RowOf.
        Dim id As Integer = New _classManager().addClass(New ClassRec With {.ClType = ClType, .ClLevel = "1", .ClRoom = Room, .ClDayNo = Day,
            .ClDay = {"Mon", "Tue", "Wed", "Thr", "Fri", "Sat", "Sun"}(Day - 1), .ClTime = Time, .ClStart = t.ToString("h:mmtt").PadLeft(7).ToLower,
            .ClStop = t.AddMinutes(60).ToString("h:mmtt").PadLeft(7).ToLower, .ClLength = 60, .ClMax = 10, .ClLAge = 3, .ClUAge = 12,
            .ClTchID = Teacher, .Recital = True, .ClSong1 = ClType & " song", .ClSLen1 = "03:00"})
        ' Only a class with a teacher gets a StaffClass link of type "T". With Teacher = 0,
        ' ClTchID is 0 and no link row exists.
        If Teacher > 0 Then Call New _staffManager().addStaffClass(1, id, Teacher, "T")
        Return id
    End Function

    ''' <summary>A student with an account of its own, on the rosters (in the recital) of the classes given.</summary>
    Private Shared Function NewStudent(ByVal FName As String, ByVal LName As String, ByVal ParamArray Classes() As Integer) As Integer
        ' Each student gets a new account whose first name is always "Pat". The wait-list test
        ' therefore expects the parent name "Pat Jones" for student Tom Jones.
        Dim acct As Integer = New _accountManager().addAccount(1, "Pat", LName, 0)
        ' Status 0 is the value the roster pop-up shows as "Active". The fixed birth date is what
        ' RightClickOnClassListShowsItsRoster ages from.
        ExecQuery("INSERT INTO Student (SchID, AcctID, LName, FName, Status, BirthDate, DateReg, AcctName) VALUES (1,?,?,?,0,?,?,?)",
                  acct, LName, FName, #4/1/2015#, Now.Date, LName & ", Pat")
        ' The student row is inserted directly with SQL, so its id is taken as the highest StuID.
        ' This relies on ids rising and on no other insert in between.
        Dim stu As Integer = ExecScalarI("SELECT MAX(StuID) FROM Student")
        For Each c As Integer In Classes
            ' Each roster row starts with Recital True, so the student counts as performing in
            ' every recital that schedules that class.
            ExecQuery("INSERT INTO ClRoster (SchID, ClID, StuID, AcctID, Tuition, Recital) VALUES (1,?,?,?,40,True)", c, stu, acct)
        Next
        Return stu
    End Function

    Private Shared Function OpenStaff(ByVal StaffID As Integer) As Staff
        Dim m As MainMenu = Menu(4)
        ' RowOf turns a StaffID into the grid row index, so the test does not depend on the order
        ' the menu sorts staff in.
        m.StaffGrid.ActiveRow = m.StaffGrid.Rows(RowOf(m.StaffGrid, "StaffID", StaffID))
        Press(m.btnGoToStaff)
        ' btnGoToStaff loads the active row's member into the shared Staff form instance, which is
        ' returned for the test to drive.
        Return SolsaDex.My.MyProject.Forms.Staff
    End Function

    Private Shared Function OpenClass(ByVal ClID As Integer) As Classes
        Dim m As MainMenu = Menu(3)
        m.ClassGrid.ActiveRow = m.ClassGrid.Rows(RowOf(m.ClassGrid, "ClID", ClID))
        Press(m.btnGoToClass)
        Return SolsaDex.My.MyProject.Forms.Classes
    End Function

    Private Shared Function ReportPage(ByVal Viewer As ReportDisplay) As String
        ' Tests read the text of the viewer's first child control. They expect it to carry the
        ' report file name and its selection formula and parameters.
        Return Viewer.CrystalReportViewer1.Controls(0).Text
    End Function

#End Region

#Region "Staff"

    <Fact>
    Public Sub AddedStaffMemberShowsInStaffList()
        TestDb.NewSession()
        Dim m As MainMenu = Menu(4)
        ' onForm receives the AddStaff dialog opened by the click. Pressing btnAdd inside it
        ' completes the add before Press returns.
        Press(m.btnAddStaff, onForm:=
            Sub(f)
                Dim a As AddStaff = CType(f, AddStaff)
                a.LName.Text = "Doe"
                a.FName.Text = "Jane"
                ' The test expects list position 1 to be stored as StaffType 1 and to appear as
                ' "Assistant" in the staff grid.
                a.StfType.SelectedIndex = 1
                a.btnAdd.PerformClick()
            End Sub)
        Assert.Equal("Jane Doe 1", ExecScalarStr("SELECT FName || ' ' || LName || ' ' || StaffType FROM Staff"))
        ' In SQLite, || yields NULL if either side is NULL, so reading "|" proves both Login and
        ' Password were stored as empty strings.
        Assert.Equal("|", ExecScalarStr("SELECT Login || '|' || [Password] FROM Staff"))
        Assert.Equal("Assistant", Rows(m.StaffGrid).Single().Cells("SType").Value)
    End Sub

    <Fact>
    Public Sub StaffDetailsAndNotesAreSavedOnLeaving()
        TestDb.NewSession()
        Dim id As Integer = NewStaff("Jane", "Doe")
        ' The record is opened with a NULL Password. Loading and leaving the screen must cope with
        ' that column being null.
        ExecQuery("UPDATE Staff SET [Password]=NULL WHERE StaffID=?", id)
        Dim s As Staff = OpenStaff(id)
        Assert.Equal("Doe", s.LName.Text)
        ' Each Type call leaves its box by focusing the other, so both fields pass through their
        ' leave handling. Notes is set directly and is still expected to be saved when the screen
        ' is left.
        Type(s.EMail, "jane@x.test", s.City)
        Type(s.City, "Springfield", s.EMail)
        s.Notes.Text = "Teaches tap"
        Press(s.btnMainMenu)
        Assert.Equal("jane@x.test Springfield Teaches tap", ExecScalarStr("SELECT EMail || ' ' || City || ' ' || Notes FROM Staff WHERE StaffID=?", id))
        Assert.True(SolsaDex.My.MyProject.Forms.MainMenu.Visible)
    End Sub

    <Fact>
    Public Sub QualificationsAreAddedRenamedAndDeleted()
        TestDb.NewSession()
        Dim s As Staff = OpenStaff(NewStaff("Jane", "Doe"))
        ' Tabs are addressed by key, so a change of tab order does not affect these tests.
        s.StaffTab.SelectedTab = s.StaffTab.Tabs("StfQual")
        s.btnQualAdd.PerformClick()
        s.Qualification.Text = "Ballet"
        s.btnQualSave.PerformClick()
        ' Edit loads the row back into the Qualification box, and the next save updates that row.
        ' The single-row assertions show no second row was inserted.
        Click(s.QualGrid, 0, "Edit")
        Assert.Equal("Ballet", s.Qualification.Text)
        s.Qualification.Text = "Ballet RAD"
        s.btnQualSave.PerformClick()
        Assert.Equal("Ballet RAD", ExecScalarStr("SELECT Qualification FROM StaffQual"))
        Assert.Equal("Ballet RAD", Rows(s.QualGrid).Single().Cells("Qualification").Value)

        ' Delete asks for confirmation first, and only a Yes removes the row from StaffQual and
        ' from the grid.
        Ui.Run(Sub() Click(s.QualGrid, 0, "Delete"), DialogResult.Yes)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM StaffQual"))
        Assert.Equal(0, s.QualGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub HoursWorkedComeFromStartAndEndTimes()
        TestDb.NewSession()
        Dim s As Staff = OpenStaff(NewStaff("Jane", "Doe"))
        s.StaffTab.SelectedTab = s.StaffTab.Tabs("StfHours")
        s.btnHoursAdd.PerformClick()
        s.SDate.Value = #3/2/2026#
        s.EDate.Value = #3/2/2026#
        ' The assertions show hour index 8 means 9 o'clock, so the start is 9:15 AM. With the same
        ' mapping the end is 10:45 AM. The hours are then 1.5, shown as "1:30".
        s.SHr.SelectedIndex = 8 : s.SMin.SelectedIndex = 15 : s.SAmPm.SelectedIndex = 0
        s.EHr.SelectedIndex = 9 : s.EMin.SelectedIndex = 45 : s.EAmPm.SelectedIndex = 0
        ' Looking the type up by its text keeps the test independent of list order. The stored
        ' value for "Substitute" is expected to be 3.
        s.HoursType.SelectedIndex = s.HoursType.FindStringExact("Substitute")
        s.HoursComment.Text = "Cover"
        Press(s.btnHoursSave)
        Assert.Equal("1.5 3 Cover", ExecScalarStr("SELECT Hours || ' ' || Type || ' ' || Comment FROM StaffHours"))
        Assert.Equal("1:30", Rows(s.HoursGrid).Single().Cells("HoursD").Value)

        ' Editing only the comment keeps the computed 1.5 hours and the start time. After the save
        ' the edit frame is expected to be hidden.
        Click(s.HoursGrid, 0, "Edit")
        s.HoursComment.Text = "Cover for Ann"
        Press(s.btnHoursSave)
        Assert.Equal("1.5 Cover for Ann", ExecScalarStr("SELECT Hours || ' ' || Comment FROM StaffHours"))
        Assert.Equal(#3/2/2026 9:15:00 AM#, ExecScalarDate("SELECT SDate FROM StaffHours"))
        Assert.False(s.HoursFrame.Visible)

        s.btnHoursAdd.PerformClick()
        ' A badly formed entry such as "1:2:3" is expected to be reformatted on leaving to "1:02",
        ' using only its first two parts.
        Type(s.Hours, "1:2:3", s.HoursComment)
        Assert.Equal("1:02", s.Hours.Text)
    End Sub

    <Fact>
    Public Sub StaffScreenListsClassesTaughtAndOpensOne()
        TestDb.NewSession()
        Dim id As Integer = NewStaff("Jane", "Doe")
        ' TAP gets Jane as teacher through NewClass, and JAZZ gets her only as an "A" link with no
        ' ClTchID. The screen is then expected to show "1 / 1" for the two link kinds.
        Dim tap As Integer = NewClass("TAP", 1, "1600", id)
        Call New _staffManager().addStaffClass(1, NewClass("JAZZ", 2, "1600"), id, "A")
        Dim s As Staff = OpenStaff(id)
        Assert.Equal("1 / 1", s.StaffClasses.Text)
        ' Single() fails unless exactly one listed class has the Teacher type, which also checks
        ' the assistant link is not shown as teaching.
        Dim row As UltraGridRow = Rows(s.ClassGrid).Single(Function(r) CStr(r.Cells("SType").Value) = "Teacher")
        Assert.Equal(tap, CInt(row.Cells("ClID").Value))
        ' View opens the Classes form on that class. DoEvents lets it load before its ClType box
        ' is read.
        Click(s.ClassGrid, row.Index, "View")
        Application.DoEvents()
        Assert.Equal("TAP", SolsaDex.My.MyProject.Forms.Classes.ClType.Text)
    End Sub

    <Fact>
    Public Sub StaffAreFoundAndBrowsedInNameOrder()
        TestDb.NewSession()
        ' The three last names sort Adams, Brown, Cole, so browsing from Brown tests both
        ' directions and both ends.
        Dim ann As Integer = NewStaff("Ann", "Adams"), bob As Integer = NewStaff("Bob", "Brown"), cy As Integer = NewStaff("Cy", "Cole")
        Dim s As Staff = OpenStaff(bob)
        Press(s.btnStfNext)
        Assert.Equal("Cole", s.LName.Text)
        ' At the last member, Next stays put and shows "End of Staff." instead of wrapping round.
        Assert.Contains("End of Staff.", Press(s.btnStfNext))
        Press(s.btnFindStaff, onForm:=
            Sub(f)
                Dim find As FindStaff = CType(f, FindStaff)
                ' GoTo in the find dialog sets oGlobal.StaffID and closes it. The Staff screen is
                ' expected to reload with that member.
                Click(find.StaffGrid, RowOf(find.StaffGrid, "StaffID", ann), "GoTo")
            End Sub)
        Assert.Equal(ann, oGlobal.StaffID)
        Assert.Equal("Adams", s.LName.Text)
        Assert.Contains("Beginning of Staff.", Press(s.btnStfPrev))
    End Sub

    <Fact>
    Public Sub DeletedStaffMemberIsTakenOffTheirClasses()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Adams"), bob As Integer = NewStaff("Bob", "Brown")
        Dim tap As Integer = NewClass("TAP", 1, "1600", ann)
        Dim s As Staff = OpenStaff(ann)
        ' After deletion the teacher id on the class is expected to be reset to 0 with "<None>" as
        ' instructor, and every StaffClass link to be gone. The screen then moves on to the next
        ' member in name order.
        Press(s.btnDeleteStaff, DialogResult.Yes)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM Staff WHERE StaffID=?", ann))
        Assert.Equal("0 <None>", ExecScalarStr("SELECT ClTchID || ' ' || ClInstructor FROM Class WHERE ClID=?", tap))
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM StaffClass"))
        Assert.Equal("Brown", s.LName.Text)
    End Sub

    <Fact>
    Public Sub StaffTimeCardShowsChosenStaffAndDates()
        TestDb.NewSession()
        NewStaff("Ann", "Adams")
        Dim bob As Integer = NewStaff("Bob", "Brown")
        Dim s As Staff = OpenStaff(bob)
        Dim page As String = Nothing
        Press(s.btnPrint, onForm:=
            Sub(f)
                Dim r As StaffReports = CType(f, StaffReports)
                ' The dialog is run with report option 4, a date range and only Bob's row
                ' selected. The page is expected to name stfhours.rpt with a StaffID clause for
                ' Bob and the start date.
                r.StaffOpt.Value = 4
                r.SDate.Value = #3/1/2026#
                r.EDate.Value = #3/31/2026#
                r.StaffGrid.Rows(RowOf(r.StaffGrid, "StaffID", bob)).Selected = True
                r.btnDisplay.PerformClick()
                ' The page text is captured before the viewer is closed, because closing disposes
                ' the shared ReportDisplay instance.
                page = ReportPage(SolsaDex.My.MyProject.Forms.ReportDisplay)
                SolsaDex.My.MyProject.Forms.ReportDisplay.Close()
                r.btnCancel.PerformClick()
            End Sub)
        Assert.Contains("stfhours.rpt", page)
        Assert.Contains("( {Staff.StaffID}=" & bob & " )", page)
        Assert.Contains("SDate = " & #3/1/2026#, page)
    End Sub

#End Region

#Region "Classes"

    Private Shared Function OpenAddClasses() As AddClasses
        Menu(3).btnAddClass.PerformClick()
        Application.DoEvents()
        Return SolsaDex.My.MyProject.Forms.AddClasses
    End Function

    ''' <summary>Fills the add-class form: type, day (0 Monday), start (45 minutes long), teacher and assistant list positions.</summary>
    Private Shared Sub FillClass(ByVal ac As AddClasses, ByVal ClType As String, ByVal Day As Integer, ByVal Start As Date, ByVal Teacher As Integer, ByVal Assistant As Integer)
        ' ClType is left by focusing ClLevel so its leave handling runs, which upper-cases "Tap"
        ' to "TAP" by the time it is saved. List index 0 in the teacher and assistant boxes stores
        ' 0, meaning no staff. Index 1 and 2 are the staff in the order they were added.
        Type(ac.ClType, ClType, ac.ClLevel)
        ac.ClDay.SelectedIndex = Day
        ac.ClStart.Value = Start
        ac.ClStop.Value = Start.AddMinutes(45)
        ac.ClTch.SelectedIndex = Teacher
        ac.ClAst1.SelectedIndex = Assistant
    End Sub

    <Fact>
    Public Sub AddedClassIsStoredWithItsTeacherAndAssistant()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee"), bob As Integer = NewStaff("Bob", "Ray")
        Dim ac As AddClasses = OpenAddClasses()
        ' Day index 2 with a 4:30 PM start gives "Wed", ClDayNo 3 and ClTime "1630". Adding 45
        ' minutes gives ClStop " 5:15pm" and ClLength 45. Room "A" is expected as the default.
        FillClass(ac, "Tap", 2, #1/1/1900 4:30:00 PM#, 1, 2)
        Press(ac.btnSave)
        Assert.Equal("TAP Wed 3 1630  4:30pm  5:15pm 45 A Ann Lee", ExecScalarStr("SELECT ClType || ' ' || ClDay || ' ' || ClDayNo || ' ' || ClTime || ' ' || ClStart || ' ' || ClStop || ' ' || ClLength || ' ' || ClRoom || ' ' || ClInstructor FROM Class"))
        ' Ordering StaffType descending puts "T" before "A", so the teacher link is listed first.
        Assert.Equal(ann & "T " & bob & "A", ExecScalarStr("SELECT GROUP_CONCAT(StaffID || StaffType, ' ') FROM (SELECT * FROM StaffClass ORDER BY StaffType DESC)"))
        ' The Teach and Assist flags are read per staff in id order: Ann teaches (1 0) and Bob
        ' assists (0 1).
        Assert.Equal("1 0 0 1", ExecScalarStr("SELECT GROUP_CONCAT(Teach || ' ' || Assist, ' ') FROM (SELECT * FROM Staff ORDER BY StaffID)"))
        Assert.Equal("", ac.ClType.Text)

        ' Edit reloads the saved class and relabels the save button "Update". Saving then replaces
        ' the class's staff links and keeps a single grid row.
        Click(ac.ClassGrid, 0, "Edit")
        Assert.Equal("TAP Update Ann Lee", ac.ClType.Text & " " & ac.btnSave.Text & " " & ac.ClTch.Text)
        ac.ClTch.SelectedIndex = 2
        ac.ClAst1.SelectedIndex = 0
        Press(ac.btnSave)
        Assert.Equal(bob & " 0 Bob Ray", ExecScalarStr("SELECT ClTchID || ' ' || ClAst1 || ' ' || ClInstructor FROM Class"))
        Assert.Equal(bob & "T", ExecScalarStr("SELECT GROUP_CONCAT(StaffID || StaffType) FROM StaffClass"))
        Assert.Equal(1, ac.ClassGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub CopiedClassCanTakeItsRosterAlong()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600")
        Dim sue As Integer = NewStudent("Sue", "Smith", ballet), amy As Integer = NewStudent("Amy", "Adams", ballet)
        Dim ac As AddClasses = OpenAddClasses()
        ' Copy fills the form from the existing class, and the day is changed to index 3 ("Thr").
        ' With ChkCopyEnroll checked, both students are expected on the new class's roster and
        ' ClCur is 2. The source roster is left intact.
        Click(ac.ClassGrid, 0, "Copy")
        Assert.Equal("BALLET", ac.ClType.Text)
        ac.ClDay.SelectedIndex = 3
        ac.ChkCopyEnroll.Checked = True
        Press(ac.btnSave)
        ' The copy is the newest class, so it has the highest ClID.
        Dim copy As Integer = ExecScalarI("SELECT MAX(ClID) FROM Class")
        Assert.NotEqual(ballet, copy)
        Assert.Equal("Thr", ExecScalarStr("SELECT ClDay FROM Class WHERE ClID=?", copy))
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM ClRoster WHERE ClID=? AND StuID IN (?, ?)", copy, sue, amy))
        Assert.Equal(2, ExecScalarI("SELECT ClCur FROM Class WHERE ClID=?", copy))
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM ClRoster WHERE ClID=?", ballet))
    End Sub

    ''' <summary>After Clear, a new class saved with the copy box still checked takes no students.</summary>
    <Fact>
    Public Sub ClearedCopyTakesNoRoster()
        TestDb.NewSession()
        NewStudent("Sue", "Smith", NewClass("BALLET", 1, "1600"))
        Dim ac As AddClasses = OpenAddClasses()
        Click(ac.ClassGrid, 0, "Copy")
        ac.ChkCopyEnroll.Checked = True
        ' Clear is expected to drop the class being copied. A later save with the box still
        ' checked then has no source roster to bring along.
        Press(ac.btnClear)
        FillClass(ac, "TAP", 3, #1/1/1900 4:00:00 PM#, 0, 0)
        Press(ac.btnSave)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM ClRoster WHERE ClID=(SELECT MAX(ClID) FROM Class)"))
    End Sub

    <Fact>
    Public Sub ClassEditedOnClassScreenIsSavedWithItsNewTeacher()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee"), bob As Integer = NewStaff("Bob", "Ray")
        Dim tap As Integer = NewClass("TAP", 1, "1600", ann)
        Dim c As Classes = OpenClass(tap)
        Assert.Equal("Ann Lee", c.ClTch.Text)
        ' Edit mode unlocks the fields. Each Type call moves focus to the next field, so every
        ' value passes its leave handling before btnEditSave.
        c.btnEditClass.PerformClick()
        Type(c.ClLevel, "2", c.ClMax)
        Type(c.ClMax, "12", c.ClDescription)
        Type(c.ClDescription, "Beginners", c.ClTch)
        c.ClTch.SelectedIndex = 2
        Press(c.btnEditSave)
        Assert.Equal("2 12 Beginners Bob Ray " & bob, ExecScalarStr("SELECT ClLevel || ' ' || ClMax || ' ' || ClDescription || ' ' || ClInstructor || ' ' || ClTchID FROM Class"))
        Assert.Equal(bob & "T", ExecScalarStr("SELECT GROUP_CONCAT(StaffID || StaffType) FROM StaffClass"))
        ' After the teacher changes to Bob, Ann's Teach flag is expected to drop to 0 and Bob's to
        ' become 1.
        Assert.Equal("0 1", ExecScalarStr("SELECT GROUP_CONCAT(Teach, ' ') FROM (SELECT * FROM Staff ORDER BY StaffID)"))
        ' After saving, the screen is expected to return to read-only, with ClType disabled.
        Assert.False(c.ClType.Enabled)
        Press(c.btnTeacher)
        Assert.Equal("Ray", SolsaDex.My.MyProject.Forms.Staff.LName.Text)
    End Sub

    <Fact>
    Public Sub ClassNotesRequirementsAndSongsAreSavedOnLeaving()
        TestDb.NewSession()
        Dim tap As Integer = NewClass("TAP", 1, "1600")
        Dim c As Classes = OpenClass(tap)
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("Notes")
        Type(c.Notes, "Bring shoes", c.btnInsertDate)
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("Requirements")
        Type(c.ClRequirements, "Tights", c.btnMainMenu)
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("Recital")
        Type(c.ClSong2, "Finale", c.ClSLen2)
        ' A length typed as "2:5" is expected to become "02:05" on leaving, with minutes and
        ' seconds padded to two digits.
        Type(c.ClSLen2, "2:5", c.ClSong3)
        Assert.Equal("02:05", c.ClSLen2.Text)
        Press(c.btnMainMenu)
        ' ClStart and ClStop are expected to keep the padded " 4:00pm" and " 5:00pm" written by
        ' NewClass when the screen is left.
        Assert.Equal("Bring shoes|Tights|Finale|02:05| 4:00pm| 5:00pm", ExecScalarStr("SELECT Notes || '|' || ClRequirements || '|' || ClSong2 || '|' || ClSLen2 || '|' || ClStart || '|' || ClStop FROM Class"))
        Assert.Equal(1, SolsaDex.My.MyProject.Forms.MainMenu.ClassGrid.Rows.Count)

        Dim jazz As Integer = NewClass("JAZZ", 2, "1700")
        ' JAZZ is made a non-recital class with blank song 1. Browsing to it and leaving is
        ' expected to keep its song fields empty ("||").
        ExecQuery("UPDATE Class SET Recital=False, ClSong1='', ClSLen1='' WHERE ClID=?", jazz)
        c = OpenClass(tap)
        Press(c.btnClPrev)
        Assert.Equal(jazz, oGlobal.ClID)
        Press(c.btnMainMenu)
        Assert.Equal("||", ExecScalarStr("SELECT ClSong1 || '|' || ClSong2 || '|' || ClSLen2 FROM Class WHERE ClID=?", jazz))
    End Sub

    <Fact>
    Public Sub WaitListEntriesAreAddedEditedAndDeleted()
        TestDb.NewSession()
        Dim tap As Integer = NewClass("TAP", 1, "1600")
        Dim tom As Integer = NewStudent("Tom", "Jones")
        Dim c As Classes = OpenClass(tap)
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("WaitList")
        Press(c.btnWaitListAdd, onForm:=
            Sub(f)
                Dim w As ClassWaitList = CType(f, ClassWaitList)
                ' Position 4 of StuType is used with typed child and parent names, and that entry
                ' is expected to store StuID 0. The second entry picks an existing student, so its
                ' names come from the student and account.
                w.StuType.SelectedIndex = 4
                w.CName.Text = "Kim Lee"
                w.PName.Text = "Pat Lee"
                w.btnSave.PerformClick()
            End Sub)
        Press(c.btnWaitListAdd, onForm:=
            Sub(f)
                Dim w As ClassWaitList = CType(f, ClassWaitList)
                w.StuList.SelectedValue = tom
                w.btnSave.PerformClick()
            End Sub)
        Assert.Equal("Kim Lee/Pat Lee/0|Jones, Tom/Pat Jones/" & tom, ExecScalarStr("SELECT GROUP_CONCAT(CName || '/' || PName || '/' || StuID, '|') FROM ClWaitList"))
        ' ClWait on the class is expected to count the wait-list rows: 2 after both adds and 1
        ' after the delete.
        Assert.Equal(2, ExecScalarI("SELECT ClWait FROM Class WHERE ClID=?", tap))

        Dim kim As Integer = RowOf(c.WaitListGrid, "CName", "Kim Lee")
        Ui.Run(Sub() Click(c.WaitListGrid, kim, "Edit"), onForm:=
            Sub(f)
                CType(f, ClassWaitList).Notes.Text = "Call back"
                CType(f, ClassWaitList).btnSave.PerformClick()
            End Sub)
        Assert.Equal("Call back", ExecScalarStr("SELECT Notes FROM ClWaitList WHERE CName='Kim Lee'"))
        ' With exactly two rows, 1 - kim is the index of the other row (index 0 gives 1, and 1
        ' gives 0).
        Ui.Run(Sub() Click(c.WaitListGrid, 1 - kim, "Delete"), DialogResult.Yes)
        Assert.Equal("Kim Lee", ExecScalarStr("SELECT GROUP_CONCAT(CName) FROM ClWaitList"))
        Assert.Equal(1, ExecScalarI("SELECT ClWait FROM Class WHERE ClID=?", tap))
        Assert.Equal(1, c.WaitListGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub AttendanceIsTakenForActiveStudentsAndMakeUpsAdded()
        TestDb.NewSession()
        Dim tap As Integer = NewClass("TAP", 1, "1600")
        Dim sue As Integer = NewStudent("Sue", "Smith", tap), amy As Integer = NewStudent("Amy", "Adams", tap), tom As Integer = NewStudent("Tom", "Jones")
        ' Amy is made inactive. Only Sue should get an attendance mark, while Amy stays on the
        ' roster.
        ExecQuery("UPDATE Student SET Status=1 WHERE StuID=?", amy)
        Dim c As Classes = OpenClass(tap)
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("Attendance")
        ' The attendance date offered is expected to fall on the class's own weekday, here Monday
        ' for day 1.
        Dim day As Date = CDate(c.ADate.Text)
        Assert.Equal(DayOfWeek.Monday, day.DayOfWeek)
        ' The chosen "Late" is saved as "L" for each active roster student. Sue gets "L" and Amy
        ' gets nothing.
        c.Present.SelectedIndex = c.Present.FindStringExact("Late")
        Press(c.btnAttendSave)
        Press(c.btnAttendMakeup, onForm:=
            Sub(f)
                Dim mk As ClassMakeup = CType(f, ClassMakeup)
                ' The make-up list is expected to show only Tom, the one student not on this
                ' roster. His make-up is stored as "M" on the same date.
                Dim row As UltraGridRow = Rows(mk.StudentGrid).Single(Function(r) Not r.Hidden)
                Assert.Equal(tom, CInt(row.Cells("StuID").Value))
                Ui.Run(Sub() Click(mk.StudentGrid, row.Index, "MakeUp"))
                mk.btnClose.PerformClick()
            End Sub)
        Assert.Equal(sue & "L " & tom & "M", ExecScalarStr("SELECT GROUP_CONCAT(StuID || Present, ' ') FROM (SELECT * FROM ClAttend ORDER BY StuID)"))
        Assert.Equal(day, ExecScalarDate("SELECT MAX(ADate) FROM ClAttend"))
        Assert.Equal(1, c.AttendGrid.Rows.Count)
        ' Deleting the date's row removes every ClAttend record for it and hides the per-student
        ' grid.
        Ui.Run(Sub() Click(c.AttendGrid, 0, "Delete"), DialogResult.Yes)
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM ClAttend"))
        Assert.False(c.StuAttendGrid.Visible)
    End Sub

    <Fact>
    Public Sub AttendanceSaveAndMakeUpWorkOnAClassWithNoDates()
        TestDb.NewSession()
        Dim c As Classes = OpenClass(NewClass("TAP", 1, "1600"))
        c.ClassOptionsTab.SelectedTab = c.ClassOptionsTab.Tabs("Attendance")
        ' A class with no roster and no attendance dates must still save and open the make-up
        ' dialog without error.
        Press(c.btnAttendSave)
        Press(c.btnAttendMakeup, onForm:=Sub(f) CType(f, ClassMakeup).btnClose.PerformClick())
        Assert.Equal(0, c.AttendGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub RosterChangesAStudentsRecitalPartAndStatus()
        TestDb.NewSession()
        Dim tap As Integer = NewClass("TAP", 1, "1600")
        Dim sue As Integer = NewStudent("Sue", "Smith", tap), amy As Integer = NewStudent("Amy", "Adams", tap)
        Dim c As Classes = OpenClass(tap)
        Assert.Equal("2", c.ClCur.Text)
        ' Roster edits are written straight to the tables. ABS makes the check hold whether a true
        ' flag is stored as 1 or -1.
        EditCell(c.ClRosterGrid, "Recital", RowOf(c.ClRosterGrid, "StuID", sue), False)
        Assert.Equal(0, ExecScalarI("SELECT ABS(Recital) FROM ClRoster WHERE StuID=?", sue))
        ' Setting a roster student to "Inactive" is expected to store Status 1. It also lowers the
        ' current count from 2 to 1 in both the ClCur box and the Class row.
        EditCell(c.ClRosterGrid, "Status", RowOf(c.ClRosterGrid, "StuID", amy), "Inactive")
        Assert.Equal(1, ExecScalarI("SELECT Status FROM Student WHERE StuID=?", amy))
        Assert.Equal("1", c.ClCur.Text)
        Assert.Equal(1, ExecScalarI("SELECT ClCur FROM Class WHERE ClID=?", tap))
    End Sub

    <Fact>
    Public Sub DeletedClassTakesItsRosterAndStaffAlong()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee")
        Dim tap As Integer = NewClass("TAP", 1, "1600", ann), jazz As Integer = NewClass("JAZZ", 2, "1600")
        NewStudent("Sue", "Smith", tap)
        Dim c As Classes = OpenClass(tap)
        Press(c.btnClPrev)
        Assert.Equal("JAZZ", c.ClType.Text)
        ' At the first class, Prev stays put and shows "Beginning of Classes." as its only
        ' message.
        Assert.Equal({"Beginning of Classes."}, Press(c.btnClPrev))
        Press(c.btnClNext)
        Assert.Equal("TAP", c.ClType.Text)
        Press(c.btnDeleteClass, DialogResult.Yes)
        ' With one class left, GROUP_CONCAT returns that single id, which reads back as an integer
        ' equal to JAZZ.
        Assert.Equal(jazz, ExecScalarI("SELECT GROUP_CONCAT(ClID) FROM Class"))
        Assert.Equal(0, ExecScalarI("SELECT COUNT(*) FROM ClRoster") + ExecScalarI("SELECT COUNT(*) FROM StaffClass"))
        ' The class delete is expected to clear its roster and staff links and to reset Ann's
        ' Teach and Assist flags to 0.
        Assert.Equal("0 0", ExecScalarStr("SELECT Teach || ' ' || Assist FROM Staff"))
        Assert.Equal("JAZZ", c.ClType.Text)
    End Sub

    <Fact>
    Public Sub RightClickOnClassListShowsItsRoster()
        TestDb.NewSession()
        Dim tap As Integer = NewClass("TAP", 1, "1600")
        NewStudent("Sue", "Smith", tap)
        Dim m As MainMenu = Menu(3)
        Dim shown As String = Nothing
        ' A right click on a class row opens the ClassRoster window. The grid caption and first
        ' row are captured and the window is closed inside the callback.
        Ui.Run(Sub() MouseOn(m.ClassGrid, "ClType", 0, MouseButtons.Right), onForm:=
               Sub(f)
                   Dim grid As UltraGrid = CType(f, ClassRoster).ClRosterGrid
                   Dim r As UltraGridRow = grid.Rows(0)
                   shown = grid.Text & "|" & CStr(r.Cells("StuName").Value) & "|" & CStr(r.Cells("StuStatus").Value) & "|" & CStr(r.Cells("Age").Value)
                   f.Close()
               End Sub)
        ' Age is expected as whole years, a dot and two-digit leftover months from the birth date.
        ' For example, 130 months shows as "10.10".
        Dim months As Long = DateDiff(DateInterval.Month, #4/1/2015#, Now)
        Assert.EndsWith(" - TAP Level 1 on Mon at  4:00pm|Smith, Sue|Active|" & (months \ 12) & "." & Format(months Mod 12, "00"), shown)
    End Sub

    ''' <summary>
    ''' A new class at a time its teacher, an assistant or its room is already taken asks first: No leaves it
    ''' unsaved (and asks nothing more), Yes saves it; another day asks nothing.
    ''' </summary>
    <Fact>
    Public Sub NewClassAsksBeforeDoubleBookingStaffOrRoom()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee"), bob As Integer = NewStaff("Bob", "Ray")
        ' JAZZ runs Monday 4:00 to 5:00 pm with Ann as teacher and Bob as second assistant. A 4:30
        ' Monday start for a new class overlaps all three of teacher, assistant and room "A".
        Dim jazz As Integer = NewClass("JAZZ", 1, "1600", ann)
        ExecQuery("UPDATE Class SET ClAst2=? WHERE ClID=?", bob, jazz)
        Dim ac As AddClasses = OpenAddClasses()
        Dim overlap As Date = #1/1/1900 4:30:00 PM#

        FillClass(ac, "TAP", 0, overlap, 1, 0)
        ' Each conflict gives one message naming the staff member and the class, and a No answer
        ' leaves the new class unsaved. The class count stays 1 after both No answers.
        Assert.Equal({"Ann Lee is scheduled for:" & vbCr & "JAZZ level: 1 on Mon at 4:00pm" & vbCr & "Save class anyway?"}, Press(ac.btnSave, DialogResult.No))
        FillClass(ac, "TAP", 0, overlap, 0, 2)
        Assert.StartsWith("Bob Ray is scheduled for:", Press(ac.btnSave, DialogResult.No).Single())
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM Class"))

        FillClass(ac, "TAP", 0, overlap, 0, 0)
        ' With no staff chosen only the room clashes. Answering Yes saves TAP despite it.
        Assert.StartsWith("Room A is in use by:" & vbCr & "JAZZ", Press(ac.btnSave, DialogResult.Yes).Single())
        ' Day index 1 is Tuesday, so nothing overlaps. No message is expected and the class saves
        ' even though the given answer is No.
        FillClass(ac, "HIP", 1, overlap, 1, 2)
        Assert.Empty(Press(ac.btnSave, DialogResult.No))
        Assert.Equal("HIP JAZZ TAP", ExecScalarStr("SELECT GROUP_CONCAT(ClType, ' ') FROM (SELECT ClType FROM Class ORDER BY ClType)"))
    End Sub

    ''' <summary>An assistant who is the class's teacher, or named twice, is linked to the class once.</summary>
    <Fact>
    Public Sub StaffNamedTwiceOnAClassIsLinkedOnce()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee"), bob As Integer = NewStaff("Bob", "Ray")
        Dim ac As AddClasses = OpenAddClasses()
        ' Ann is chosen as teacher and first assistant, and Bob as both second and third. Ann's
        ' assistant slot and Bob's repeat are expected to be stored as 0, leaving two StaffClass
        ' links.
        FillClass(ac, "TAP", 0, #1/1/1900 4:00:00 PM#, 1, 1)
        ac.ClAst2.SelectedIndex = 2
        ac.ClAst3.SelectedIndex = 2
        Press(ac.btnSave)
        Assert.Equal(ann & " 0 " & bob & " 0", ExecScalarStr("SELECT ClTchID || ' ' || ClAst1 || ' ' || ClAst2 || ' ' || ClAst3 FROM Class"))
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM StaffClass"))
    End Sub

    ''' <summary>The class screen checks staff and room only when the school's setup asks for it.</summary>
    <Fact>
    Public Sub ClassScreenChecksConflictsOnlyWhenSchoolAsks()
        TestDb.NewSession()
        Dim ann As Integer = NewStaff("Ann", "Lee")
        NewClass("JAZZ", 1, "1600", ann)
        ' TAP uses room "B", so only the teacher can clash with JAZZ. While ClassConflictChk is
        ' off, giving it Ann at the same time saves without a message.
        Dim tap As Integer = NewClass("TAP", 1, "1600", 0, "B")
        Dim c As Classes = OpenClass(tap)
        c.btnEditClass.PerformClick()
        c.ClTch.SelectedIndex = 1
        Assert.Empty(Press(c.btnEditSave, DialogResult.No))
        Assert.Equal(ann, ExecScalarI("SELECT ClTchID FROM Class WHERE ClID=?", tap))

        ' The flag is changed only on the in-memory school, which is where the class screen is
        ' expected to read it.
        oGlobal.School.ClassConflictChk = True
        c.btnEditClass.PerformClick()
        Type(c.ClLevel, "2", c.ClMax)
        ' With checking on, the Ann clash is reported and No keeps the old level in the table. The
        ' screen also stays in edit mode with btnEditSave visible.
        Assert.StartsWith("Ann Lee is scheduled for:", Press(c.btnEditSave, DialogResult.No).Single())
        Assert.Equal("1", ExecScalarStr("SELECT ClLevel FROM Class WHERE ClID=?", tap))
        Assert.True(c.btnEditSave.Visible)
    End Sub

#End Region

#Region "Recital"

    ''' <summary>A recital with its running order of class songs (song 1 of each class), saved as the planner saves it.</summary>
    Private Shared Function NewRecital(ByVal Name As String, ByVal ParamArray Classes() As Integer) As Integer
        Dim rm As New _recitalManager
        ' The recital header gets fixed dates. Each class then gets one line numbered from 1 in
        ' argument order, always with song 1, length "03:00" and blank lighting and set-change
        ' text.
        Dim id As Integer = rm.addRecHdr(New RecHdr With {.SchID = 1, .RecitalName = Name, .RecitalDate = #5/1/2027#, .RehearsalDate = #5/1/2027#})
        For i As Integer = 0 To Classes.Length - 1
            rm.addRecLine(New RecLine With {.SchID = 1, .RecitalID = id, .LineNo = i + 1, .ClID = Classes(i), .SongNo = 1, .SongLen = "03:00", .SongTitle = "",
                                            .Picture = #1/1/1900#, .Rehearsal = #1/1/1900#, .Lighting = "", .SetChange = ""})
        Next
        Return id
    End Function

    Private Shared Function OpenRecital(Optional ByVal Load As String = Nothing) As Recital
        Dim r As Recital = SolsaDex.My.MyProject.Forms.Recital
        r.Show()
        Application.DoEvents()
        ' Loading a recital is done as a user would, by clicking Load on its row in the recital
        ' grid.
        If Load IsNot Nothing Then Click(r.RecitalGrid, RowOf(r.RecitalGrid, "RecitalName", Load), "Load")
        Return r
    End Function

    Private Shared Function Lines(Optional ByVal Column As String = "ClID") As String
        ' Column values are joined with spaces in recital and line order, so a running order reads
        ' as, for example, "12 10 11".
        Return ExecScalarStr("SELECT GROUP_CONCAT(" & Column & ", ' ') FROM (SELECT * FROM RecLines ORDER BY RecitalID, LineNo)")
    End Function

    <Fact>
    Public Sub RecitalScheduleIsBuiltFromClassSongsAndSaved()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600"), jazz As Integer = NewClass("JAZZ", 1, "1700"), tap As Integer = NewClass("TAP", 2, "1700")
        Dim r As Recital = OpenRecital()
        r.btnNewRecital.PerformClick()
        r.RecitalName.Text = "Spring Show"
        Press(r.btnRecitalSave)
        Assert.Equal("Spring Show", ExecScalarStr("SELECT RecitalName FROM RecHdr"))
        Click(r.RecitalGrid, 0, "Load")
        Assert.Equal("Schedule", r.RecitalTab.SelectedTab.Key)
        Assert.Equal(3, r.ClassGrid.Rows.Count)
        ' Adding TAP and then BALLET from the class-song list leaves one song unscheduled, as the
        ' label shows. Saving writes the lines in that order with LineNo 1 and 2.
        Click(r.ClassGrid, RowOf(r.ClassGrid, "Song", "TAP song"), "Add")
        Click(r.ClassGrid, RowOf(r.ClassGrid, "Song", "BALLET song"), "Add")
        Assert.Equal("Classes and Songs to schedule: 1", r.lblClasses.Text)
        Press(r.btnSaveSchedule, DialogResult.Yes)
        Assert.Equal(tap & " " & ballet, Lines())
        Assert.Equal("1 2", Lines("LineNo"))
        ' Once a schedule exists, the Lighting tab is expected to be enabled.
        Assert.True(r.RecitalTab.Tabs("Lighting").Enabled)
    End Sub

    <Fact>
    Public Sub SongsAreRemovedInsertedAndMovedInTheRunningOrder()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600"), jazz As Integer = NewClass("JAZZ", 1, "1700"), tap As Integer = NewClass("TAP", 2, "1700")
        NewRecital("Spring", ballet, jazz, tap)
        Dim r As Recital = OpenRecital("Spring")
        Assert.Equal("Classes and Songs to schedule: 0", r.lblClasses.Text)
        ' Removing the third scheduled song, TAP, is expected to un-hide it in the class-song
        ' list.
        Click(r.ScheduleGrid, 2, "Remove")
        Dim back As UltraGridRow = r.ClassGrid.Rows(RowOf(r.ClassGrid, "Song", "TAP song"))
        Assert.False(back.Hidden)
        r.ClassGrid.ActiveRow = back
        r.ScheduleGrid.ActiveRow = r.ScheduleGrid.Rows(1)
        ' Insert places the active class song at the active schedule row, position 1. That gives
        ' BALLET, TAP, JAZZ and hides TAP again in the class list.
        Press(r.btnInsert, DialogResult.Yes)
        Assert.True(back.Hidden)
        Assert.Equal("BALLET song,TAP song,JAZZ song", String.Join(",", Rows(r.ScheduleGrid).Select(Function(x) x.Cells("Song").Value)))
        r.ScheduleGrid.ActiveRow = r.ScheduleGrid.Rows(1)
        ' Up moves the song at position 1 (TAP) to the top, so the saved order is TAP, BALLET,
        ' JAZZ.
        Press(r.btnUp)
        Press(r.btnSaveSchedule, DialogResult.Yes)
        Assert.Equal(tap & " " & ballet & " " & jazz, Lines())
    End Sub

    <Fact>
    Public Sub SongsAreRenamedOnTheirClassOrAddedForTheRecitalOnly()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600")
        NewRecital("Spring")
        Dim r As Recital = OpenRecital("Spring")
        Ui.Run(Sub() Click(r.ClassGrid, 0, "Edit"), onForm:=
            Sub(f)
                Dim song As RecitalSong = CType(f, RecitalSong)
                Assert.Equal("BALLET song", song.SongTitle.Text)
                song.SongTitle.Text = "Swan Lake"
                ' Editing a class song is expected to rename song 1 on the class itself. It also
                ' reformats the typed length "3:5" to "03:05".
                Type(song.SongLength, "3:5", song.SongTitle)
                song.btnAdd.PerformClick()
            End Sub)
        Assert.Equal("Swan Lake 03:05", ExecScalarStr("SELECT ClSong1 || ' ' || ClSLen1 FROM Class WHERE ClID=?", ballet))
        Assert.Equal("Swan Lake", r.ClassGrid.Rows(0).Cells("Song").Value)

        ' A song added through btnAddSong belongs to no class. Its schedule line is expected to
        ' store ClID 0, SongNo 0 and length "00:00".
        Press(r.btnAddSong, onForm:=
            Sub(f)
                CType(f, RecitalSong).SongTitle.Text = "Bows"
                CType(f, RecitalSong).btnAdd.PerformClick()
            End Sub)
        Click(r.ClassGrid, RowOf(r.ClassGrid, "Song", "Bows"), "Add")
        Press(r.btnSaveSchedule, DialogResult.Yes)
        Assert.Equal("0 0 Bows 00:00", ExecScalarStr("SELECT ClID || ' ' || SongNo || ' ' || SongTitle || ' ' || SongLen FROM RecLines"))
    End Sub

    <Fact>
    Public Sub LightingNotesAndPictureTimesAreSavedForEachLine()
        TestDb.NewSession()
        NewRecital("Spring", NewClass("BALLET", 1, "1600"), NewClass("JAZZ", 1, "1700"))
        Dim r As Recital = OpenRecital("Spring")
        r.RecitalTab.SelectedTab = r.RecitalTab.Tabs("Lighting")
        Type(r.RLighting, "Blue wash", r.RSetChange)
        Click(r.LightingGrid, 1, "Class")
        Type(r.RSetChange, "Chairs off", r.RLighting)
        Assert.Equal("Blue wash|; |Chairs off", ExecScalarStr("SELECT GROUP_CONCAT(Lighting || '|' || SetChange, '; ') FROM (SELECT * FROM RecLines ORDER BY LineNo)"))

        r.RecitalTab.SelectedTab = r.RecitalTab.Tabs("Pictures")
        r.PictureDate.Value = #5/1/2027#
        r.PictureTime.Value = #5/1/2027 6:30:00 PM#
        Press(r.btnSavePicture)
        Assert.Equal(#5/1/2027 6:30:00 PM#, ExecScalarDate("SELECT Picture FROM RecLines WHERE LineNo=1"))
        Assert.Equal(#6:40:00 PM#.TimeOfDay, r.PictureTime.Value.TimeOfDay)
        Assert.Equal("6:30 P", r.RehearsalGrid.Rows(0).Cells("PTime").Value)
    End Sub

    <Fact>
    Public Sub RecitalIsRenamedCopiedAndDeleted()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600")
        NewRecital("Spring", ballet)
        Dim r As Recital = OpenRecital()
        Click(r.RecitalGrid, 0, "Edit")
        r.RecitalName.Text = "Spring Gala"
        Press(r.btnRecitalSave)
        ' A copy is expected to take the source's schedule lines with it, so each recital ends
        ' with one line.
        Click(r.RecitalGrid, 0, "Copy")
        r.RecitalName.Text = "Summer Gala"
        Press(r.btnRecitalSave)
        Assert.Equal("Spring Gala 1, Summer Gala 1", ExecScalarStr("SELECT GROUP_CONCAT(RecitalName || ' ' || (SELECT COUNT(*) FROM RecLines WHERE RecLines.RecitalID=RecHdr.RecitalID), ', ') FROM RecHdr"))
        Assert.Equal(2, r.RecitalGrid.Rows.Count)

        Dim spring As Integer = RowOf(r.RecitalGrid, "RecitalName", "Spring Gala")
        ' Deleting a recital is expected to remove its lines as well, leaving only the copy's
        ' single line.
        Ui.Run(Sub() Click(r.RecitalGrid, spring, "Delete"), DialogResult.Yes)
        Assert.Equal("Summer Gala", ExecScalarStr("SELECT GROUP_CONCAT(RecitalName) FROM RecHdr"))
        Assert.Equal(1, ExecScalarI("SELECT COUNT(*) FROM RecLines"))
    End Sub

    <Fact>
    Public Sub FamilyParticipationMarksEachStudentsRecitals()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600"), tap As Integer = NewClass("TAP", 2, "1700"), jazz As Integer = NewClass("JAZZ", 3, "1700")
        Dim sue As Integer = NewStudent("Sue", "Smith", ballet)
        ' Sam is inserted on Sue's account, so the two form one family. Sam's roster row takes the
        ' table defaults for Tuition and Recital.
        ExecQuery("INSERT INTO Student (SchID, AcctID, LName, FName, Status) SELECT 1, AcctID, 'Smith', 'Sam', 0 FROM Student WHERE StuID=?", sue)
        Dim sam As Integer = ExecScalarI("SELECT MAX(StuID) FROM Student")
        ExecQuery("INSERT INTO ClRoster (SchID, ClID, StuID, AcctID) SELECT 1, ?, StuID, AcctID FROM Student WHERE StuID=?", tap, sam)
        ' Amy's class is in no recital, so her account is not expected to count as participating.
        NewStudent("Amy", "Adams", jazz)
        NewRecital("Spring", ballet)
        NewRecital("Summer", tap)
        Dim r As Recital = OpenRecital()
        r.RecitalTab.SelectedTab = r.RecitalTab.Tabs("Analysis")
        Click(r.RecitalGrid1, RowOf(r.RecitalGrid1, "RecitalName", "Spring"), "Add")
        Click(r.RecitalGrid1, RowOf(r.RecitalGrid1, "RecitalName", "Summer"), "Add")
        Assert.Contains("1 accounts participating", Press(r.btnTryParticipation).Single())
        ' Rec1 and Rec2 follow the order the recitals were added: Sue dances in Spring only and
        ' Sam in Summer only. The one visible account row is expected to show " 1 2".
        Assert.Equal(sue & " 1 0, " & sam & " 0 1", ExecScalarStr("SELECT GROUP_CONCAT(StuID || ' ' || ABS(Rec1) || ' ' || ABS(Rec2), ', ') FROM (SELECT * FROM RecitalFamily ORDER BY StuID)"))
        Assert.Equal(" 1 2", Rows(r.AcctList1).Single(Function(x) Not x.Hidden).Cells("Participation").Value)
    End Sub

    ''' <summary>Participation counts with one recital listed (the other removed); its students are recorded.</summary>
    <Fact>
    Public Sub ParticipationInOneRecitalIsRecorded()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600")
        Dim sue As Integer = NewStudent("Sue", "Smith", ballet)
        NewRecital("Spring", ballet)
        NewRecital("Summer")
        Dim r As Recital = OpenRecital()
        r.RecitalTab.SelectedTab = r.RecitalTab.Tabs("Analysis")
        Click(r.RecitalGrid1, RowOf(r.RecitalGrid1, "RecitalName", "Spring"), "Add")
        Click(r.RecitalGrid1, RowOf(r.RecitalGrid1, "RecitalName", "Summer"), "Add")
        ' Removing the second listed recital (Summer) leaves Spring alone. Participation must
        ' still be counted and Sue recorded with Rec1 set.
        Click(r.RecitalList1, 1, "Remove")
        Assert.Contains("1 accounts participating", Press(r.btnTryParticipation).Single())
        Assert.Equal(sue & " 1", ExecScalarStr("SELECT StuID || ' ' || ABS(Rec1) FROM RecitalFamily"))
    End Sub

    <Fact>
    Public Sub ViewOnAScheduledSongShowsThatClassRoster()
        TestDb.NewSession()
        Dim jazz As Integer = NewClass("JAZZ", 1, "1700")
        NewStudent("Sue", "Smith", jazz)
        NewRecital("Spring", NewClass("BALLET", 1, "1600"), jazz)
        Dim r As Recital = OpenRecital("Spring")
        Dim shown As String = Nothing
        ' Row 1 of the schedule is JAZZ. View opens its roster, whose class name and counts are
        ' captured before OK closes it.
        Ui.Run(Sub() Click(r.ScheduleGrid, 1, "View"), onForm:=
            Sub(f)
                Dim roster As RecitalRoster = CType(f, RecitalRoster)
                shown = roster.ClassName.Text & "|" & roster.RosterCount.Text
                roster.btnOK.PerformClick()
            End Sub)
        Assert.Equal("JAZZ 1  Mon 5:00pm|1 students, 1 in the recital", shown)
    End Sub

    <Fact>
    Public Sub RecitalReportShowsTheChosenRecitals()
        TestDb.NewSession()
        Dim spring As Integer = NewRecital("Spring"), summer As Integer = NewRecital("Summer")
        Dim r As Recital = OpenRecital()
        r.RecitalTab.SelectedTab = r.RecitalTab.Tabs("Reports")
        Dim page As String = Nothing
        Dim display As Action = Sub() Press(r.btnDisplay, onForm:=
            Sub(f)
                page = ReportPage(CType(f, ReportDisplay))
                ' Setting DialogResult on the modal viewer closes it, so Press returns and the
                ' captured page can be checked.
                f.DialogResult = DialogResult.Cancel
            End Sub)
        r.RecitalList.SelectedIndex = 1
        display()
        Assert.Contains("perfrm01.rpt", page)
        Assert.Contains("Selection formula: {RecHdr.RecitalID}=" & summer, page)
        ' Report option 2 with both recitals selected is expected to use perfrm03.rpt. Its formula
        ' ORs the two RecitalIDs and its recitallist parameter names both recitals.
        r.RecitalReports.Value = 2
        r.RecitalList.SetSelected(1, True)
        display()
        Assert.Contains("perfrm03.rpt", page)
        Assert.Contains("Selection formula: ( {RecHdr.RecitalID}=" & spring & " or {RecHdr.RecitalID}=" & summer & " )", page)
        Assert.Contains("  recitallist = Spring, Summer", page)
    End Sub

    ''' <summary>
    ''' The conflict test finds each active student who dances in two songs at most the allowed number of songs
    ''' apart; students who do not perform in one of the songs, or are inactive, are left out.
    ''' </summary>
    <Fact>
    Public Sub ScheduleTestFindsStudentsDancingInNearbySongs()
        TestDb.NewSession()
        Dim ballet As Integer = NewClass("BALLET", 1, "1600"), jazz As Integer = NewClass("JAZZ", 1, "1700"), tap As Integer = NewClass("TAP", 2, "1700")
        Dim sue As Integer = NewStudent("Sue", "Smith", ballet, tap), amy As Integer = NewStudent("Amy", "Adams", ballet, tap), tom As Integer = NewStudent("Tom", "Jones", ballet, tap)
        NewStudent("Kim", "Lee", jazz)
        ExecQuery("UPDATE ClRoster SET Recital=False WHERE StuID=? AND ClID=?", amy, tap)
        ExecQuery("UPDATE Student SET Status=1 WHERE StuID=?", tom)
        Dim spring As Integer = NewRecital("Spring", ballet, jazz, tap)
        Dim r As Recital = OpenRecital("Spring")

        ' Conflict is the allowed distance in songs. Ballet and tap are 2 apart (sequences 1 and
        ' 3), so a value of 1 finds nothing and 2 finds Sue.
        r.Conflict.Value = 1
        Assert.Equal({"There are no costume change conflicts in this schedule."}, Press(r.btnTestSchedule))
        r.Conflict.Value = 2
        Assert.StartsWith("There are 1 costume change conflicts", Press(r.btnTestSchedule, DialogResult.No).Single())
        ' The clash is stored with the recital, the student and each class with its sequence
        ' number.
        Assert.Equal(String.Join(" ", spring, sue, ballet, 1, tap, 3), ExecScalarStr("SELECT RecitalID || ' ' || StuID || ' ' || ClID1 || ' ' || Seq1 || ' ' || ClID2 || ' ' || Seq2 FROM RecitalConflict"))
    End Sub

    ''' <summary>After a recital with songs, one with none: the line tabs close and the schedule test finds nothing.</summary>
    <Fact>
    Public Sub EmptyScheduleClosesLineTabsAndTestsClean()
        TestDb.NewSession()
        NewRecital("Spring", NewClass("BALLET", 1, "1600"))
        NewRecital("Summer")
        Dim r As Recital = OpenRecital("Spring")
        ' Loading an empty recital after one with lines must disable the line tabs and clear the
        ' schedule the test runs on.
        Click(r.RecitalGrid, RowOf(r.RecitalGrid, "RecitalName", "Summer"), "Load")
        Assert.False(r.RecitalTab.Tabs("Lighting").Enabled)
        Assert.Equal({"There are no costume change conflicts in this schedule."}, Press(r.btnTestSchedule))
    End Sub

    ''' <summary>A recital name is taken once: new, copied and renamed recitals may not reuse another's name, nor be blank.</summary>
    <Fact>
    Public Sub RecitalNamesAreTakenOnce()
        TestDb.NewSession()
        NewRecital("Spring")
        NewRecital("Summer")
        Dim r As Recital = OpenRecital()
        r.btnNewRecital.PerformClick()
        r.RecitalName.Text = " "
        ' A name of only spaces counts as blank and is rejected with a message.
        Assert.Equal({"Please provide a name for this recital."}, Press(r.btnRecitalSave))
        r.RecitalName.Text = "Spring"
        Assert.Equal({"Spring" & vbCr & "is in use, please choose another name."}, Press(r.btnRecitalSave))
        Click(r.RecitalGrid, 0, "Copy")
        r.RecitalName.Text = "Summer"
        ' A copy given another recital's name gets one rejection message, and the edit frame stays
        ' open.
        Assert.Single(Press(r.btnRecitalSave))
        Assert.True(r.RecitalFrame.Visible)
        Click(r.RecitalGrid, 0, "Edit")
        Dim own As String = r.RecitalName.Text
        r.RecitalDate.Value = #6/1/2027#
        ' Saving a recital under its own unchanged name is not a clash. It saves silently and
        ' keeps two recitals.
        Assert.Empty(Press(r.btnRecitalSave))
        Assert.Equal(2, ExecScalarI("SELECT COUNT(*) FROM RecHdr"))
        Assert.Equal(#6/1/2027#, ExecScalarDate("SELECT RecitalDate FROM RecHdr WHERE RecitalName=?", own))
    End Sub

#End Region

End Class

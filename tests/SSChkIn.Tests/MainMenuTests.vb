''' <summary>MainMenu: a staff member's hours for a class of the day; the class list of the date picked.</summary>
Public Class MainMenuTests

    <Fact>
    Public Sub ClassHoursAreSaved()
        TestDb.NewSession()
        TestDb.AddStaff(3, "ANN", "PW1")
        ' 4:00pm to 5:30pm is 90 minutes, which AddClass stores as ClLength.
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "4:00pm", "5:30pm", 3)
        TestDb.LogIn("ANN", "PW1")
        Dim menu As MainMenu = TestDb.Menu()
        menu.ClassGrid.ActiveRow = menu.ClassGrid.Rows(0)
        ' The 90 minutes show as h:mm, "1:30".
        Assert.Equal("1:30", menu.Hours.Text)
        Assert.Empty(Ui.Run(Sub() menu.btnSave.PerformClick()))
        ' The hours are stored as a decimal: 90 / 60 = 1.5.
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM StaffHours WHERE StaffID=3 AND Type=2 AND Hours=1.5"))
        ' SDate is today at 16:00 (4:00pm) and EDate today at 17.5 hours (5:30pm).
        Assert.Equal(Today.AddHours(16), __DataBaseCore.ExecScalarDate("SELECT SDate FROM StaffHours WHERE StaffID=3"))
        Assert.Equal(Today.AddHours(17.5), __DataBaseCore.ExecScalarDate("SELECT EDate FROM StaffHours WHERE StaffID=3"))
        ' The comment begins with the class type, the level '1' and the room 'A' that AddClass
        ' wrote.
        Assert.StartsWith("Ballet   1   A   ", __DataBaseCore.ExecScalarStr("SELECT Comment FROM StaffHours WHERE StaffID=3"))
        Assert.Equal({"1:30"}, Ui.Column(menu.HoursGrid, "HoursD"))
    End Sub

    ''' <summary>A duration typed with minutes moves the end time by the whole duration.</summary>
    <Fact>
    Public Sub TypedHoursWithMinutesAreSaved()
        TestDb.NewSession()
        TestDb.AddStaff(3, "ANN", "PW1")
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "4:00pm", "5:30pm", 3)
        TestDb.LogIn("ANN", "PW1")
        Dim menu As MainMenu = TestDb.Menu()
        menu.ClassGrid.ActiveRow = menu.ClassGrid.Rows(0)
        menu.Hours.Text = "2:15"
        ' Setting Text raises no LostFocus. Calling the protected OnLostFocus runs the handler
        ' that takes the typed duration.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu.Hours, {EventArgs.Empty})
        Assert.Empty(Ui.Run(Sub() menu.btnSave.PerformClick()))
        ' 4:00pm + 2:15 = 6:15pm = 18.25 hours, and 2:15 is stored as 2.25.
        Assert.Equal(Today.AddHours(18.25), __DataBaseCore.ExecScalarDate("SELECT EDate FROM StaffHours WHERE StaffID=3"))
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM StaffHours WHERE StaffID=3 AND Hours=2.25"))
    End Sub

    ''' <summary>An assistant's hours are of the Assistant type unless another is picked.</summary>
    <Fact>
    Public Sub AssistantHoursDefaultToAssistant()
        TestDb.NewSession()
        ' StaffType 1 makes BOB an assistant.
        TestDb.AddStaff(3, "BOB", "PW1", 1)
        TestDb.LogIn("BOB", "PW1")
        Assert.Equal("Assistant", TestDb.Menu().HoursType.Text)
    End Sub

    ''' <summary>Class days run Monday 1 to Sunday 7: a Sunday shows the Sunday class, and its attendance opens on the
    ''' latest Sunday.</summary>
    <Fact>
    Public Sub SundayClassIsFoundOnSunday()
        TestDb.NewSession()
        TestDb.AddClass(1, "Ballet", 1, "4:00pm", "5:00pm")
        TestDb.AddClass(2, "Tap", 7, "10:00am", "11:00am")
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim menu As MainMenu = TestDb.Menu()
        ' Days to the next Sunday: Wednesday (3) gives (7 - 3) Mod 7 = 4, and Sunday (0) gives 7
        ' Mod 7 = 0, which is today.
        Dim sunday As Date = Today.AddDays((7 - CInt(Today.DayOfWeek)) Mod 7)
        ' The Monday after shows the day-1 class.
        menu.ClassDate.Value = sunday.AddDays(1)
        Assert.Equal({"Ballet"}, Ui.Column(menu.ClassGrid, "ClType"))
        menu.ClassDate.Value = sunday
        Assert.Equal({"Tap"}, Ui.Column(menu.ClassGrid, "ClType"))
        menu.ClassGrid.ActiveRow = menu.ClassGrid.Rows(0)
        Dim day As String = Nothing
        Ui.Run(Sub() menu.btnRecordAttendance.PerformClick(), onForm:=Sub(f) day = CType(f, RecordAttendance).ADate.Text)
        ' The latest Sunday on or before today: Wednesday goes back 3 days, and Sunday stays
        ' today.
        Assert.Equal(Today.AddDays(-CInt(Today.DayOfWeek)).ToShortDateString(), day)
    End Sub

End Class

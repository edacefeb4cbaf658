Imports SolsaDex

''' <summary>
''' Setup System, the school's setup: it shows the school's setup, its lists add, update and cancel through their
''' frames, a user's rights are kept as Login reads them, and the school is saved on leaving; then the rules of the
''' class rooms and of the grade update.
''' </summary>
Public Class SetupTests

    Private Shared Function OpenSetup(ByVal tab As Integer, Optional ByVal defaultTab As Integer = 0) As SetupSystem
        Dim ss As SetupSystem = SolsaDex.My.MyProject.Forms.SetupSystem
        ss.Show()
        Application.DoEvents()
        ss.SetupTab.SelectedIndex = tab
        ss.DefaultTab.SelectedIndex = defaultTab
        Application.DoEvents()
        Return ss
    End Function

    <Fact>
    Public Sub ShowsTheSchoolAndSavesItOnLeaving()
        TestDb.NewSession()
        Dim ss As SetupSystem = OpenSetup(0)
        Assert.Equal("New School", ss.SName.Text)
        Assert.Equal(9, ss.AcctBillingGrid.Rows.Count)
        Assert.Equal("ADMIN", ss.UserGrid.Rows(0).Cells("UserName").Value)

        ss.SName.Focus()
        ss.SName.Text = "Studio One"
        ss.RegStu01.Text = "25.00"
        ss.btnMainMenu.Focus()
        Application.DoEvents()
        ss.btnMainMenu.PerformClick()
        Application.DoEvents()
        Assert.True(ss.IsDisposed)
        Assert.Equal("Studio One", __DataBaseCore.ExecScalarStr("SELECT SName FROM School WHERE SchID=1"))
        Assert.Equal(25, __DataBaseCore.ExecScalarI("SELECT RegStu01 FROM School WHERE SchID=1"))
    End Sub

    ''' <summary>A school on the EasyPay processor keeps it, and its log-in, when setup is left.</summary>
    <Fact>
    Public Sub KeepsTheEasyPayProcessorOnLeaving()
        TestDb.NewSession()
        __DataBaseCore.ExecQuery("UPDATE School SET CCProcessor='PPAY', CCUserName=?, CCPassword=?", "epuser", "eppass")
        Dim ss As SetupSystem = OpenSetup(0)
        ss.btnMainMenu.PerformClick()
        Application.DoEvents()
        Assert.Equal("PPAY epuser eppass", __DataBaseCore.ExecScalarStr("SELECT CCProcessor || ' ' || CCUserName || ' ' || CCPassword FROM School WHERE SchID=1"))
    End Sub

    ''' <summary>Every setup list works alike; the skills stand for them.</summary>
    <Fact>
    Public Sub AListAddsUpdatesAndCancels()
        TestDb.NewSession()
        Dim ss As SetupSystem = OpenSetup(2, 3)
        ss.btnSkillNew.PerformClick()
        ss.SkillName.Text = "Tap 1"
        ss.btnSkillSave.PerformClick()
        Assert.False(ss.SkillFrame.Visible)
        Assert.Equal("Tap 1", ss.SkillsGrid.Rows(0).Cells("SkillName").Value)

        ClickCell(ss.SkillsGrid, "Edit", 0)
        Assert.Equal("Tap 1", ss.SkillName.Text)
        ss.SkillName.Text = "Tap 2"
        ss.btnSkillSave.PerformClick()

        ss.btnSkillNew.PerformClick()
        ss.SkillName.Text = "Jazz 1"
        ss.btnSkillCancel.PerformClick()
        Assert.False(ss.SkillFrame.Visible)
        Assert.Equal(1, ss.SkillsGrid.Rows.Count)
        Assert.Equal("Tap 2", __DataBaseCore.ExecScalarStr("SELECT SkillName FROM Skills"))
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM Skills"))
    End Sub

    ''' <summary>An emptied tuition box is read as 0.00 when it is left.</summary>
    <Fact>
    Public Sub EmptiedTuitionIsZeroWhenLeft()
        TestDb.NewSession()
        Dim ss As SetupSystem = OpenSetup(3)
        ss.btnTCAdd.PerformClick()
        ss.TCTuition.Text = ""
        ss.btnTCCancel.Focus()
        Assert.Equal("0.00", ss.TCTuition.Text)
    End Sub

    ''' <summary>The rights ticked for a user are the rights Login gives that user, and show again on Edit.</summary>
    <Fact>
    Public Sub UserRightsAreTheRightsLoginGives()
        TestDb.NewSession()
        Dim ss As SetupSystem = OpenSetup(7)
        ss.btnUserNew.PerformClick()
        ss.User_UserName.Text = "JANE"
        ss.User_Password.Text = "PW1"
        ss.CheckBox0.Checked = True
        ss.CheckBox14.Checked = True
        ss.CheckBox29.Checked = True
        ss.btnUserSave.PerformClick()
        Dim row As Integer = If(ss.UserGrid.Rows(0).Cells("UserName").Value = "JANE", 0, 1)
        ClickCell(ss.UserGrid, "Edit", row)
        Assert.True(ss.CheckBox14.Checked)
        Assert.False(ss.CheckBox1.Checked)
        ss.btnUserCancel.PerformClick()
        ss.btnMainMenu.PerformClick()

        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Hide()
            f.Dispose()
        Next
        Dim login As Login = SolsaDex.My.MyProject.Forms.Login
        login.Show()
        Application.DoEvents()
        login.UsernameTextBox.Text = "JANE"
        login.PasswordTextBox.Text = "PW1"
        Ui.Run(AddressOf login.OK.PerformClick)
        Assert.Equal("JANE", oGlobal.UserName)
        Assert.True(oGlobal.AccF_Setup And oGlobal.AccF_CCard And oGlobal.AccF_DTrans)
        Assert.False(oGlobal.AccF_AddDelete Or oGlobal.AccF_EMail Or oGlobal.AccF_Staff Or oGlobal.AccF_VTrans)
    End Sub

    ''' <summary>
    ''' A room name is taken once; a room that classes still use is not deleted; renaming a room renames it on its
    ''' classes.
    ''' </summary>
    <Fact>
    Public Sub ClassRoomsStayWithTheirClasses()
        TestDb.NewSession()
        Dim ss As SetupSystem = OpenSetup(2, 2)
        For Each desc As String In {"Studio B", "Second B"}
            ss.btnClRoomNew.PerformClick()
            ss.RoomName.Text = "B"
            ss.RoomDesc.Text = desc
            Dim texts As List(Of String) = Ui.Run(AddressOf ss.btnClRoomSave.PerformClick)
            Assert.Equal(If(desc = "Studio B", 0, 1), texts.Count)
        Next
        ss.btnClRoomCancel.PerformClick()
        Assert.Equal("Studio B", __DataBaseCore.ExecScalarStr("SELECT Description FROM ClRoom WHERE RoomName='B'"))
        Assert.Equal(2, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ClRoom"))

        Dim clID As Integer = New _classManager().addClass(New ClassRec With {.ClType = "Ballet", .ClLevel = "1", .ClRoom = "B", .ClDay = "Mon"})
        Dim said As List(Of String) = Ui.Run(Sub() ClickCell(ss.ClRoomGrid, "Delete", 1), DialogResult.Yes)
        Assert.Contains("cannot be deleted", said.Single())
        Assert.Equal(2, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ClRoom"))

        ClickCell(ss.ClRoomGrid, "Edit", 1)
        ss.RoomName.Text = "C"
        ss.btnClRoomSave.PerformClick()
        Assert.Equal("C", __DataBaseCore.ExecScalarStr("SELECT ClRoom FROM Class WHERE ClID=?", clID))
        Assert.Equal("C", ss.ClRoomGrid.Rows(1).Cells("RoomName").Value)
    End Sub

    ''' <summary>
    ''' The grade update moves active students up one grade (K to 1, PK to K, 5 to 6), leaves 12 and inactive students
    ''' as they are, and its date is saved with the school on leaving.
    ''' </summary>
    <Fact>
    Public Sub GradeUpdateMovesActiveStudentsUpOneGrade()
        TestDb.NewSession()
        Dim acctID As Integer = New _accountManager().addAccount(1, "Ann", "Smith", 0)
        Dim students As New _studentManager
        Dim grades As New Dictionary(Of Integer, String)
        For Each g As String In {"K", "PK", "5", "12", "3"}
            Dim stuID As Integer = students.addStudent(acctID, "S" & g, "Smith", If(g = "3", 1, 0), True, False)
            __DataBaseCore.ExecQuery("UPDATE Student SET Grade=? WHERE StuID=?", g, stuID)
            grades.Add(stuID, g)
        Next
        Dim ss As SetupSystem = OpenSetup(2, 2)
        Ui.Run(AddressOf ss.btnUpdateStudentGrade.PerformClick, DialogResult.Yes)
        ss.btnMainMenu.PerformClick()

        Dim after As String() = grades.Keys.Select(Function(id) __DataBaseCore.ExecScalarStr("SELECT Grade FROM Student WHERE StuID=?", id)).ToArray()
        Assert.Equal(New String() {"1", "K", "6", "12", "3"}, after)
        Assert.Equal(Today, __DataBaseCore.ExecScalarDate("SELECT StudentGradeUpdate FROM School WHERE SchID=1"))
    End Sub

End Class

''' <summary>Login: a staff member by the login and password Setup keeps, the administrator by a Users row with the Setup right.</summary>
Public Class StartTests

    <Fact>
    Public Sub StaffLoginOpensMainMenu()
        Dim dir As String = TestDb.NewSession()
        TestDb.AddStaff(3, "ANN", "PW1")
        ' Login and password match regardless of case: "ann" and "pw1" are accepted for ANN and
        ' PW1.
        Assert.Empty(TestDb.LogIn("ann", "pw1"))
        ' The database file is created in the session's data folder.
        Assert.True(File.Exists(Path.Combine(dir, "DBase01.accdb")))
        Dim menu As MainMenu = TestDb.Menu()
        Assert.True(menu.Visible)
        Assert.False(Global.SSChkIn.My.MyProject.Forms.Login.Visible)
        Assert.Equal(3, oGlobal.StaffID)
        Assert.Equal("Smith, Ann", menu.StaffName.Text)
        Assert.Equal("Teacher", menu.HoursType.Text)
        Assert.False(menu.MenuSetup.Enabled)
    End Sub

    <Fact>
    Public Sub LoginRefusesWrongPasswordAndUserWithoutSetupRight()
        TestDb.NewSession()
        TestDb.AddStaff(3, "ANN", "PW1")
        ' Access 2 lacks the Setup right, so CLERK is refused with the same message as a wrong
        ' password.
        __DataBaseCore.ExecQuery("INSERT INTO Users (SchID, UserID, UserName, [PassWord], Access) VALUES (1, 2, 'CLERK', 'CLERK', 2)")
        Assert.Equal({"Invalid Login or Password."}, TestDb.LogIn("ann", "pw2"))
        Assert.Equal({"Invalid Login or Password."}, TestDb.LogIn("CLERK", "CLERK"))
        Assert.Empty(Application.OpenForms.OfType(Of MainMenu)())
        Assert.Empty(TestDb.LogIn("ADMIN", "ADMIN"))
        ' The administrator logs in with StaffID 0.
        Assert.Equal(0, oGlobal.StaffID)
        Assert.Equal("Administrator", TestDb.Menu().StaffName.Text)
    End Sub

End Class

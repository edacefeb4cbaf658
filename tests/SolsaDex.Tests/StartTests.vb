''' <summary>
''' Each test begins with TestDb.NewSession. The first test shows that this creates the DBase01 and
''' DBaseIN databases and leaves ADMIN signed in, with a visible main menu and a default school. The
''' second test reopens the login form to check a refused password.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoginOnNewDataFolderOpensMainMenu()
        Dim dir As String = TestDb.NewSession()
        Assert.True(File.Exists(Path.Combine(dir, "DBase01.accdb")))
        Assert.True(File.Exists(Path.Combine(dir, "DBaseIN.accdb")))
        Dim menu As SolsaDex.MainMenu = Application.OpenForms.OfType(Of SolsaDex.MainMenu)().Single()
        Assert.True(menu.Visible)
        Assert.False(SolsaDex.My.MyProject.Forms.Login.Visible)
        Assert.Equal("ADMIN", SolsaDex.oGlobal.UserName)
        Assert.True(SolsaDex.oGlobal.AccF_Setup)
        Assert.Equal("New School", SolsaDex.oGlobal.School.SName)
    End Sub

    <Fact>
    Public Sub LoginRefusesWrongPassword()
        TestDb.NewSession()
        ' Disposes every open form, the main menu from NewSession included, so that the later
        ' check for no MainMenu proves this failed login opened none.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Dim login As SolsaDex.Login = SolsaDex.My.MyProject.Forms.Login
        login.Show()
        login.UsernameTextBox.Text = "ADMIN"
        login.PasswordTextBox.Text = "WRONG"
        Dim said As List(Of String) = Ui.Run(Sub() login.OK.PerformClick())
        Assert.Contains("Invalid User Name or Password.", said)
        Assert.Empty(Application.OpenForms.OfType(Of SolsaDex.MainMenu)())
        Assert.Equal("", login.PasswordTextBox.Text)
    End Sub

End Class

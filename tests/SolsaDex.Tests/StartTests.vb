Public Class StartTests

    <Fact>
    Public Sub LoginOnNewDataFolderOpensMainMenu()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SolsaDexStart_" & Guid.NewGuid().ToString("N"))
        SolsaDex.My.MySettings.Default.Item("DataPath") = dir
        SolsaDex.My.MySettings.Default.Item("INIPath") = dir
        SolsaDex.My.MySettings.Default.Item("SchemaPath") = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema")
        Dim login As New SolsaDex.Login
        login.Show()
        Application.DoEvents()
        Assert.True(File.Exists(Path.Combine(dir, "DBase01.accdb")))
        Assert.True(File.Exists(Path.Combine(dir, "DBaseIN.accdb")))
        login.UsernameTextBox.Text = "ADMIN"
        login.PasswordTextBox.Text = "ADMIN"
        login.OK.PerformClick()
        Application.DoEvents()
        Dim menu As Form = Application.OpenForms.OfType(Of SolsaDex.MainMenu)().FirstOrDefault()
        Assert.NotNull(menu)
        Assert.True(menu.Visible)
        Assert.Equal("ADMIN", SolsaDex.oGlobal.UserName)
        Assert.True(SolsaDex.oGlobal.AccF_Setup)
        Assert.Equal("New School", SolsaDex.oGlobal.School.SName)
        SolsaDex.oGlobal.ChangeSession = True
        menu.Close()
        login.Close()
    End Sub

End Class

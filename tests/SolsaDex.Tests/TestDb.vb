''' <summary>
''' A new session through the program's own start: the data folder setting points at a new temporary folder,
''' the Login form creates the databases from the shipped schema there and logs in as the new database's
''' administrator, which opens MainMenu. The menu and login of a previous session are torn down first, as
''' Change Session does.
''' </summary>
Public Module TestDb

    Public Function NewSession() As String
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
            f.Dispose()
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SolsaDexTest_" & Guid.NewGuid().ToString("N"))
        SolsaDex.My.MySettings.Default.Item("DataPath") = dir
        SolsaDex.My.MySettings.Default.Item("INIPath") = dir
        SolsaDex.My.MySettings.Default.Item("SchemaPath") = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema")
        Dim login As SolsaDex.Login = SolsaDex.My.MyProject.Forms.Login
        login.Show()
        Application.DoEvents()
        login.UsernameTextBox.Text = "ADMIN"
        login.PasswordTextBox.Text = "ADMIN"
        login.OK.PerformClick()
        Application.DoEvents()
        Return dir
    End Function

End Module

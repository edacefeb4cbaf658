''' <summary>
''' A new session through the program's own start: the data folder setting points at a new temporary folder,
''' the Login form creates the databases from the shipped schema there and logs in as the new database's
''' administrator, which opens MainMenu. The menu and login of a previous session are torn down first, as
''' Change Session does.
''' </summary>
Public Module TestDb

    Public Function NewSession() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SolsaDexTest_" & Guid.NewGuid().ToString("N"))
        SolsaDex.My.MySettings.Default.Item("DataPath") = dir
        SolsaDex.My.MySettings.Default.Item("INIPath") = dir
        SolsaDex.My.MySettings.Default.Item("SchemaPath") = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema")
        LogIn()
        Return dir
    End Function

    ''' <summary>Tears down the open forms and logs in again as the administrator to the data folder set now.</summary>
    Public Sub LogIn()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
            f.Dispose()
        Next
        Dim login As SolsaDex.Login = SolsaDex.My.MyProject.Forms.Login
        login.Show()
        Application.DoEvents()
        login.UsernameTextBox.Text = "ADMIN"
        login.PasswordTextBox.Text = "ADMIN"
        login.OK.PerformClick()
        Application.DoEvents()
    End Sub

End Module

Imports System.Data.OleDb

''' <summary>
''' The start form, shown again when MainMenu logs off. It sets the folders and the session
''' database from My.Settings (a relative folder is taken beside the program; DataPath names the
''' data folder SolsaDex uses, DBNumber the session DBaseNN.accdb in it), creates that database from
''' the schema when it is missing, and logs in a staff member by the Login and Password Setup keeps
''' on the Staff table, or the administrator (StaffID 0) by a user of the Users table who holds the
''' Setup right. Then MainMenu is shown and this form hidden.
''' </summary>
Public Class Login

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Student Staff Check In - Login V" & Application.ProductVersion

        'Set Paths
        oGlobal.DBPath = SettingPath(My.Settings.DataPath)
        oGlobal.ReportPath = SettingPath(My.Settings.ReportPath) & "\"
        oGlobal.Provider = My.Settings.Provider
        oGlobal.InventoryConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\DBaseIN.accdb"
        oGlobal.DBNumber = My.Settings.DBNumber
        oGlobal.DBName = "\DBase" & Format(oGlobal.DBNumber, "00") & ".accdb"
        oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & oGlobal.DBName
        __DataBaseCore.resetConnections()

        'Create a missing session database from the schema shipped with the program
        If Not My.Computer.FileSystem.FileExists(oGlobal.DBPath & oGlobal.DBName) Then
            CreateDBase.CreateDatabase(oGlobal.DBPath & oGlobal.DBName, SettingPath(My.Settings.SchemaPath) & "\DBase.sql")
        End If
        oGlobal.SessionName = __DataBaseCore.ExecScalarStr("SELECT SessionName FROM School WHERE SchID=?", oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' A folder named in the settings, without a trailing separator. A relative folder is taken
    ''' beside the program.
    ''' </summary>
    Private Function SettingPath(ByVal Folder As String) As String
        Folder = Folder.TrimEnd("\"c, "/"c)
        If IO.Path.IsPathRooted(Folder) Then Return Folder
        Return Application.StartupPath & "\" & Folder
    End Function

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim StaffID As Integer = -1
        Dim UserName As String = UsernameTextBox.Text.Trim
        Dim PassWord As String = PasswordTextBox.Text.Trim

        If UserName <> "" AndAlso PassWord <> "" Then
            ' Setup keeps staff logins and passwords in capitals.
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT StaffID FROM Staff WHERE SchID=? AND Login=? AND [Password]=?", _
                                                                            oGlobal.SchID, UCase(UserName), UCase(PassWord))
                If dr.Read Then StaffID = CInt(dr.Item("StaffID"))
            End Using
            If StaffID < 0 Then
                ' The administrator: a user of the school's program with the Setup right (bit 0 of
                ' Users.Access).
                Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Access FROM Users WHERE SchID=? AND UserName=? AND [PassWord]=?", _
                                                                                oGlobal.SchID, UserName, PassWord)
                    If dr.Read AndAlso (CInt(dr.Item("Access")) And 1) <> 0 Then StaffID = 0
                End Using
            End If
        End If

        If StaffID < 0 Then
            MsgBox("Invalid Login or Password.", MsgBoxStyle.Exclamation, "Student Staff Check In Login")
            PasswordTextBox.Text = ""
            UsernameTextBox.Select()
            Exit Sub
        End If

        oGlobal.StaffID = StaffID
        Me.Hide()
        MainMenu.Show()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class

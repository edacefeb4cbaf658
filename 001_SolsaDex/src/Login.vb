Imports System.Data.OleDb

''' <summary>
''' The start form, shown again on Change Session. It sets the program's folders and connection
''' strings from My.Settings (relative folders are taken beside the program), creates the
''' inventory database and a first session database when they are missing, lets the user pick a
''' session (DBase01..DBase10 in DBPath) and log in with a user of its Users table, checks the
''' licence file LFile1, then shows MainMenu, which hides this form.
''' </summary>
Public Class Login

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Login V" & Application.ProductVersion

        'Set Paths
        oGlobal.ExePath = Application.StartupPath
        oGlobal.DBPath = SettingPath(My.Settings.DataPath)
        oGlobal.INIPath = SettingPath(My.Settings.INIPath)
        oGlobal.ReportPath = SettingPath(My.Settings.ReportPath) & "\"
        oGlobal.Provider = My.Settings.Provider
        oGlobal.InventoryConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\DBaseIN.accdb"
        ' Forms opened before MainMenu sets the computer's screen size keep their designer size.
        If oGlobal.ScreenSize = 0 Then oGlobal.ScreenSize = 1

        ' The error log, registration lists and exported forms are written to these folders.
        IO.Directory.CreateDirectory(oGlobal.INIPath & "\Documents")
        IO.Directory.CreateDirectory(oGlobal.DBPath & "\Documents")

        'Create missing databases from the schema shipped with the program
        If Not My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\DBaseIN.accdb") Then
            CreateDBase.CreateDatabase(oGlobal.DBPath & "\DBaseIN.accdb", SettingPath(My.Settings.SchemaPath) & "\DBaseIN.sql")
        End If
        LoadSessions()
        If SessionList.Items.Count = 0 Then
            CreateDBase.CreateDatabase(oGlobal.DBPath & "\DBase01.accdb", SettingPath(My.Settings.SchemaPath) & "\DBase.sql")
            LoadSessions()
        End If

        ' On a session change the same user logs in to the session picked here.
        If oGlobal.ChangeSession Then
            UsernameTextBox.Text = oGlobal.UserName
            PasswordTextBox.Select()
        End If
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

    ''' <summary>
    ''' Lists the session databases in DBPath as "DBaseNN  Session Name". The current session is
    ''' selected, else the first.
    ''' </summary>
    Private Sub LoadSessions()
        Dim oSchMgr As New _schoolManager
        Dim BackupDate As Date
        Dim BackupPath As String = ""

        SessionList.Items.Clear()
        For i As Integer = 1 To 10
            Dim strDBName As String = "DBase" & Format(i, "00")
            If My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\" & strDBName & ".accdb") Then
                oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\" & strDBName & ".accdb"
                __DataBaseCore.resetConnections()
                SessionList.Items.Add(strDBName & "  " & oSchMgr.getSessionBackup(oGlobal.SchID, BackupDate, BackupPath))
                If i = oGlobal.DBNumber Then SessionList.SelectedIndex = SessionList.Items.Count - 1
            End If
        Next
        If SessionList.Items.Count > 0 And SessionList.SelectedIndex < 0 Then SessionList.SelectedIndex = 0
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim Access As Integer

        'Open the chosen session
        oGlobal.DBNumber = CInt(Mid(SessionList.Text, 6, 2))
        oGlobal.DBName = "\DBase" & Format(oGlobal.DBNumber, "00") & ".accdb"
        oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & oGlobal.DBName
        ' Typed-dataset adapters open this session until a form sets their connection itself.
        My.Settings.Item("DBase01ConnectionString1") = oGlobal.ConnectionString
        __DataBaseCore.resetConnections()

        'Check User Name and Password
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT UserID, UserName, EMail, Access FROM Users WHERE SchID=? AND UserName=? AND [PassWord]=?", _
                                                                        oGlobal.SchID, UsernameTextBox.Text, PasswordTextBox.Text)
            If Not dr.Read Then
                MsgBox("Invalid User Name or Password.", MsgBoxStyle.Exclamation, Application.ProductName & " Login")
                PasswordTextBox.Text = ""
                UsernameTextBox.Select()
                Exit Sub
            End If
            oGlobal.UserID = CInt(dr.Item("UserID"))
            oGlobal.UserName = dr.Item("UserName").ToString
            oGlobal.UserEMail = dr.Item("EMail").ToString
            Access = CInt(dr.Item("Access"))
        End Using

        ' Each right is one bit of Users.Access, in the order of the user options of Setup System
        ' (bit 0 Register / Setup ... bit 29 Delete Transactions); -1 gives every right.
        oGlobal.AccF_Setup = AccessBit(Access, 0)
        oGlobal.AccF_AddDelete = AccessBit(Access, 1)
        oGlobal.AccF_EMail = AccessBit(Access, 2)
        oGlobal.AccF_QBLink = AccessBit(Access, 3)
        oGlobal.AccF_Statistics = AccessBit(Access, 4)
        oGlobal.AccF_Clear = AccessBit(Access, 5)
        oGlobal.Accf_Compact = AccessBit(Access, 6)
        oGlobal.AccF_Backup = AccessBit(Access, 7)
        oGlobal.AccF_Restore = AccessBit(Access, 8)
        oGlobal.AccF_Import = AccessBit(Access, 9)
        oGlobal.Accf_Export = AccessBit(Access, 10)
        oGlobal.AccF_Tuition = AccessBit(Access, 11)
        oGlobal.AccF_LateChg = AccessBit(Access, 12)
        oGlobal.AccF_AcctChg = AccessBit(Access, 13)
        oGlobal.AccF_CCard = AccessBit(Access, 14)
        oGlobal.AccF_Staff = AccessBit(Access, 15)
        oGlobal.AccF_Reports = AccessBit(Access, 16)
        oGlobal.Accf_RepAR = AccessBit(Access, 17)
        oGlobal.AccF_RepStmts = AccessBit(Access, 18)
        oGlobal.AccF_RepPayment = AccessBit(Access, 19)
        oGlobal.AccF_RepCharge = AccessBit(Access, 20)
        oGlobal.AccF_RepIncome = AccessBit(Access, 21)
        oGlobal.AccF_Recital = AccessBit(Access, 22)
        oGlobal.AccF_Costumes = AccessBit(Access, 23)
        oGlobal.AccF_Inventory = AccessBit(Access, 24)
        oGlobal.AccF_POS = AccessBit(Access, 25)
        oGlobal.AccF_ECharge = AccessBit(Access, 26)
        oGlobal.AccF_EPayment = AccessBit(Access, 27)
        oGlobal.AccF_VTrans = AccessBit(Access, 28)
        oGlobal.AccF_DTrans = AccessBit(Access, 29)

        'School: database version ("61" for 6.1) and card processor
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM School WHERE SchID=?", oGlobal.SchID)
            If dr.Read Then oGlobal.School.SetFromDataReader(dr)
        End Using
        oGlobal.DBVersion = oGlobal.School.DBVersion.ToString("0.0", Globalization.CultureInfo.InvariantCulture).Replace(".", "")
        If oGlobal.School.CCProcessor = "EVO" Then
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ServiceID, MerchantIDCardPresent, MerchantIDCardNotPresent FROM EVOSnap WHERE SchID=?", oGlobal.SchID)
                If dr.Read Then
                    oGlobal.EVOServiceID = dr.Item("ServiceID").ToString
                    oGlobal.EVOMerchantIDCardPresent = dr.Item("MerchantIDCardPresent").ToString
                    oGlobal.EVOMerchantIDCardNotPresent = dr.Item("MerchantIDCardNotPresent").ToString
                End If
            End Using
        End If

        If Not LicenseOK() Then Exit Sub

        'Licensed modules and limits
        oGlobal.module_POS = LFile1.GetUserOption(1)
        oGlobal.module_StuChk = LFile1.GetUserOption(2)
        oGlobal.module_OLReg = LFile1.GetUserOption(4)
        oGlobal.StuMax = LFile1.GetUserNumber(4)

        MainMenu.Show()
    End Sub

    Private Function AccessBit(ByVal Access As Integer, ByVal Bit As Integer) As Boolean
        Return (Access And (1 << Bit)) <> 0
    End Function

    ''' <summary>
    ''' The licence file's checks: no more copies running on the network than it allows, and an
    ''' unregistered (trial) or time-payment licence not past its end date (ExpireDateHard,
    ''' "M/D/YYYY"). A licence without an end date ("0/0/0") starts a 30-day trial now. Past the
    ''' end date the user may register; the login goes on only when the licence is then valid.
    ''' </summary>
    Private Function LicenseOK() As Boolean
        If LFile1.FloatingUsersCount > LFile1.FloatingUsersAllowed Then
            MsgBox("All " & LFile1.FloatingUsersAllowed & " network users of " & Application.ProductName & " allowed by your license are in use." _
                   & vbCr & "Please exit from " & Application.ProductName & " on another computer and try again.", MsgBoxStyle.Information, Application.ProductName & " Login")
            Return False
        End If

        Do
            Dim Mode As String = LFile1.ExpireMode
            If Mode = "N" Then Return True

            Dim EndDate As String = LFile1.ExpireDateHard
            If EndDate = "0/0/0" Then
                Dim EndTrial As Date = DateAdd("d", 30, Now.Date)
                EndDate = CStr(EndTrial.Month) & "/" & CStr(EndTrial.Day) & "/" & CStr(EndTrial.Year)
                LFile1.Enabled = False
                LFile1.ExpireDateHard = EndDate
                LFile1.Enabled = True
            End If
            Dim mDate() As String = EndDate.Split("/"c)
            If DateDiff(DateInterval.Day, Now.Date, DateSerial(CInt(mDate(2)), CInt(mDate(0)), CInt(mDate(1)))) >= 0 Then Return True

            If MsgBox(IIf(Mode = "P", "The time payment period", "The trial period") & " of " & Application.ProductName & " ended on " & EndDate & "." _
                      & vbCr & vbCr & "Register " & Application.ProductName & " now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, Application.ProductName & " Login") <> MsgBoxResult.Yes Then
                Return False
            End If
            RegisterPelsaLor.ShowDialog()
            RegisterPelsaLor.Dispose()
        Loop
    End Function

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub

End Class

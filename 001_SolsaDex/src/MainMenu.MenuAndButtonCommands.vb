' Handles the main menu's menu items and buttons, each of which opens one module of the program as
' a modal dialog. Most handlers run the same steps in order. Some first refuse to run while other
' network users are logged in. Then the user must pass a password dialog unless the matching
' oGlobal access flag is already set. Then the first tab is selected, the dialog is shown and its
' default form instance is disposed, and the menu is shown again. State moves through oGlobal
' (ModuleName, AccessOK, ChangeSession and the school and computer settings), and some handlers
' reload settings, build a payments report, or hand control back to the Login form.
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    Private Sub MMPostLateFees_Click(sender As System.Object, e As System.EventArgs) Handles MMPostLateFees.Click
        ' This computer counts as one of the floating users, so any count above 1 means someone
        ' else is connected; the message subtracts one, so a count of 3 reads "There are 2 other
        ' users". Late fees are only posted when this is the sole user.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," _
                                & vbCr + "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Check Password
        If Not oGlobal.AccF_LateChg Then
            ' ModuleName must be set before ChkPassword opens so the dialog knows which module is
            ' being unlocked; AccessOK is read only after the dialog closes, and a False result
            ' leaves the menu untouched.
            oGlobal.ModuleName = "Post Late Fees"
            ChkPassword.ShowDialog()
            ' Disposing the default instance means the next use of ChkPassword builds a fresh form
            ' instead of reusing one that still holds the previous entry.
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        ' Every module returns the menu to its first tab before opening, so the menu is on a known
        ' page when it reappears.
        MainMenuTabs.SelectedIndex = 0
        PostLateFees.ShowDialog()
        PostLateFees.Dispose()

        ' This dialog is opened without hiding the menu, so Show has nothing to restore here and
        ' only keeps the menu visible, as in the hiding handlers.
        Me.Show()

    End Sub

    ''' <summary>
    ''' Uses the same AccF_CCard flag as the closeout viewer below, so one access right unlocks both
    ''' card screens.
    ''' </summary>
    Private Sub MMProcessCCards_Click(sender As System.Object, e As System.EventArgs) Handles MMProcessCCards.Click

        'Check Password
        If Not oGlobal.AccF_CCard Then
            oGlobal.ModuleName = "Process Credit Cards"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        ProcessCCards.ShowDialog()
        ProcessCCards.Dispose()

        Me.Show()

    End Sub

    ''' <summary>
    ''' Registration is guarded by AccF_Setup, the same flag that gates system setup.
    ''' </summary>
    Private Sub MMRegister_Click(sender As System.Object, e As System.EventArgs) Handles MMRegister.Click

        'Check Password
        If Not oGlobal.AccF_Setup Then
            oGlobal.ModuleName = "Register DanceWorks"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        RegisterPelsaLor.ShowDialog()
        RegisterPelsaLor.Dispose()

        Me.Show()

    End Sub

    ''' <summary>
    ''' Adding or deleting a session can end the current session, so this handler may leave the menu
    ''' entirely instead of returning to it.
    ''' </summary>
    Private Sub MMAddDeleteSession_Click(sender As System.Object, e As System.EventArgs) Handles MMAddDeleteSession.Click

        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," _
                                & vbCr + "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Check Password
        If Not oGlobal.AccF_AddDelete Then
            oGlobal.ModuleName = "Add / Delete Session"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        ' ChangeSession is cleared before the dialog so that a True value afterwards can only come
        ' from AddDelSession during this call.
        oGlobal.ChangeSession = False
        AddDelSession.ShowDialog()
        AddDelSession.Dispose()
        ' When the session changed, control returns to a fresh Login form and this menu is
        ' disposed; Exit Sub stops the Show below from touching the disposed form.
        If oGlobal.ChangeSession Then
            Me.Hide()
            Login.Dispose()
            Login.Show()
            Me.Dispose()
            Exit Sub
        End If

        Me.Show()

    End Sub

    Private Sub MMChangeSession_Click(sender As System.Object, e As System.EventArgs) Handles MMChangeSession.Click

        ' The menu item and the toolbar button share one code path.
        btnChangeSession_Click(sender, e)

    End Sub

    Private Sub MMClearSession_Click(sender As System.Object, e As System.EventArgs) Handles MMClearSession.Click

        ' Clearing the session is refused while anyone else is connected.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," _
                                & vbCr + "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Check Password
        If Not oGlobal.AccF_Clear Then
            oGlobal.ModuleName = "Clear Session"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        ClearDBase.ShowDialog()
        ClearDBase.Dispose()

        Me.Show()

    End Sub

    ''' <summary>
    ''' No user-count guard here; only the password gate applies.
    ''' </summary>
    Private Sub MMEMail_Click(sender As System.Object, e As System.EventArgs) Handles MMEMail.Click

        'Check Password
        If Not oGlobal.AccF_EMail Then
            oGlobal.ModuleName = "Email"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        EMailScrn.ShowDialog()
        EMailScrn.Dispose()

        Me.Show()

    End Sub

    Private Sub MMOnlineRegistration_Click(sender As System.Object, e As System.EventArgs) Handles MMOnlineRegistration.Click

        btnOLReg_Click(sender, e)

    End Sub

    Private Sub MMQuickBooks_Click(sender As System.Object, e As System.EventArgs) Handles MMQuickBooks.Click

        ' The QuickBooks transfer is refused while anyone else is connected.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," _
                                & vbCr + "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Check Password
        If Not oGlobal.AccF_QBLink Then
            oGlobal.ModuleName = "QuickBooks Transfer"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        QBTransfer.ShowDialog()
        QBTransfer.Dispose()

        Me.Show()

    End Sub

    Private Sub MMCCCloseout_Click(sender As System.Object, e As System.EventArgs) Handles MMCCCloseout.Click

        'Check Password
        If Not oGlobal.AccF_CCard Then
            ' Shares the AccF_CCard flag with MMProcessCCards; only ModuleName differs.
            oGlobal.ModuleName = "View CreditCard Transactions"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0

        ' The wait cursor is set and DoEvents lets it paint before the closeout form loads. The
        ' cursor is reset only after the dialog closes and the menu is shown again.
        Me.UseWaitCursor = True
        Application.DoEvents()
        CCClose.ShowDialog()
        CCClose.Dispose()
        Me.Show()
        Me.UseWaitCursor = False

    End Sub

    Private Sub MMSchoolStatistics_Click(sender As System.Object, e As System.EventArgs) Handles MMSchoolStatistics.Click

        'Check Password
        If Not oGlobal.AccF_Statistics Then
            oGlobal.ModuleName = "School Statistics"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Statistics.ShowDialog()
        Statistics.Dispose()

        Me.Show()

    End Sub

    Private Sub MMDailyPayments_Click(sender As System.Object, e As System.EventArgs) Handles MMDailyPayments.Click

        ' Builds the payments report itself instead of opening a module form, and no password is
        ' asked for.
        MainMenuTabs.SelectedIndex = 0

        ' The report and the print dialog are disposed in the Finally block whichever way the user
        ' leaves.
        Dim CReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim PrinterSettings1 As New Printing.PrinterSettings
        Dim PageSettings1 As New Printing.PageSettings
        Dim PrintDialog1 As New PrintDialog

        'Get report dates
        Dim ReportReturn As MsgBoxResult = DailyPaymentsDialog.ShowDialog

        ' The report is loaded and given its database logon before the Try, so a failure in either
        ' step is not caught by the Report Error handler below.
        CReport.Load(ReportPath & "Payments.rpt")
        SetDBLogonForReport(CReport)
        Try
            CReport.SetParameterValue("SchID", SchID)
            ' SDate and EDate are both set to today's date, so the report covers the current day
            ' only, whatever the dialog offered.
            CReport.SetParameterValue("SDate", Now.Date)
            CReport.SetParameterValue("EDate", Now.Date)
            CReport.SetParameterValue("Open", False) 'Membership Activation Dates
            CReport.SetParameterValue("POSTrans", True) 'POS Transactions
            CReport.SetParameterValue("PmtDesc", False)
            CReport.SetParameterValue("Sort", 0) 'Name, Class
            ' Keeps only transactions of type P, R or M by appending this clause with "and" to the
            ' report's stored selection formula, so any filter already saved in the report still
            ' applies.
            Dim LimitPayments As String = "({Trans.Type}='P' or {Trans.Type}='R' or {Trans.Type}='M')"
            CReport.RecordSelectionFormula = CReport.RecordSelectionFormula & " and " & LimitPayments

            ' The dialog answer picks the output: Yes previews the report in the viewer, No opens
            ' a print dialog, and any other answer produces nothing.
            If ReportReturn = MsgBoxResult.Yes Then
                ReportDisplay.CrystalReportViewer1.ReportSource = CReport
                ReportDisplay.ShowDialog()
            ElseIf ReportReturn = MsgBoxResult.No Then

                PrintDialog1.AllowSelection = True
                PrintDialog1.AllowSomePages = True

                If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Printer and page settings come from the chosen printer; the False argument
                    ' to PrintToPrinter means uncollated copies.
                    PrinterSettings1 = PrintDialog1.PrinterSettings
                    PageSettings1 = PrintDialog1.PrinterSettings.DefaultPageSettings

                    CReport.PrintToPrinter(PrinterSettings1, PageSettings1, False)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Report Error")
        Finally
            CReport.Dispose()
            PrintDialog1.Dispose()

        End Try

    End Sub

    Private Sub MMCompact_Click(sender As System.Object, e As System.EventArgs) Handles MMCompact.Click

        ' Compacting is refused while anyone else is connected.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," _
                                & vbCr + "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        'Check Password
        If Not oGlobal.Accf_Compact Then
            oGlobal.ModuleName = "Compact DataBase"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        CompactDBase.ShowDialog()
        CompactDBase.Dispose()

        Me.Show()

    End Sub

    Private Sub MMBackup_Click(sender As System.Object, e As System.EventArgs) Handles MMBackup.Click

        'Check Password
        If Not oGlobal.AccF_Backup Then
            oGlobal.ModuleName = "Backup DataBase"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        DBBackup.ShowDialog()
        DBBackup.Dispose()

        Me.Show()

    End Sub

    Private Sub MMRestore_Click(sender As System.Object, e As System.EventArgs) Handles MMRestore.Click

        'Check Password
        If Not oGlobal.AccF_Restore Then
            oGlobal.ModuleName = "Restore DataBase"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        DBRestore.ShowDialog()
        DBRestore.Dispose()

        Me.Show()

    End Sub

    Private Sub MMImportData_Click(sender As System.Object, e As System.EventArgs) Handles MMImportData.Click

        'Check Password
        If Not oGlobal.AccF_Import Then
            oGlobal.ModuleName = "Import Data"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        DataImport.ShowDialog()
        DataImport.Dispose()

        Me.Show()

    End Sub

    Private Sub MMExportData_Click(sender As System.Object, e As System.EventArgs) Handles MMExportData.Click

        'Check Password
        If Not oGlobal.Accf_Export Then
            ' The text set here is passed to the password dialog as the module name.
            oGlobal.ModuleName = "Exoprt DataBase"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        DataExport.ShowDialog()
        DataExport.Dispose()

        Me.Show()

    End Sub

    Private Sub MMExit_Click(sender As System.Object, e As System.EventArgs) Handles MMExit.Click

        btnExit_Click(sender, e)

    End Sub

    Private Sub MMSetupSystem_Click(sender As System.Object, e As System.EventArgs) Handles MMSetupSystem.Click

        ' Created before the password check, so the manager exists even when access is refused and
        ' the setup dialog never opens.
        Dim aSchool As New _schoolManager

        'Check Password
        If Not oGlobal.AccF_Setup Then
            oGlobal.ModuleName = "Setup System"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        SetupSystem.ShowDialog()
        SetupSystem.Dispose()

        'Refresh School Data
        SchoolTableAdapter.Fill(DB_MainMenu.School)
        ' The school settings come from the first row of the School table.
        aSchool.loadSchool(DB_MainMenu.School(0))
        ' A user with no e-mail address of their own falls back to the school's address.
        If String.IsNullOrWhiteSpace(oGlobal.UserEMail) Then oGlobal.UserEMail = oGlobal.School.SEMail
        'Refresh Computer Data
        CDataTableAdapter.Fill(DB_MainMenu.CData)
        ' Loads the CData row that matches this computer's name.
        aSchool.loadCData(DB_MainMenu.CData, My.Computer.Name)

        oGlobal.BackColor = Drawing.ColorTranslator.FromWin32(oGlobal.School.BackColor)
        ' ScreenSize is a scale factor for the 800 by 600 base layout; with 1.25 the menu becomes
        ' 1000 by 750.
        oGlobal.ScreenSize = oGlobal.Computer.ScreenSize
        ClSortOpt.CheckedIndex = oGlobal.School.ClassSortOrder '6/10/2014

        Me.Width = 800 * oGlobal.ScreenSize
        Me.Height = 600 * oGlobal.ScreenSize
        ' Centres the menu on the screen; on a screen 1920 wide a 1000-wide menu gets Left = (1920
        ' - 1000) / 2 = 460.
        Me.Top = (My.Computer.Screen.Bounds.Height - Me.Height) / 2
        Me.Left = (My.Computer.Screen.Bounds.Width - Me.Width) / 2

        ' The saved colour is applied to the form and to each named tab page; these tab keys must
        ' match the page names set in the designer.
        Me.BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabPelsaLor").BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabAcct").BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabStu").BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabClass").BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabStf").BackColor = oGlobal.BackColor


        lblSchool.Text = oGlobal.School.SName
        lblSession.Text = oGlobal.School.SessionName

        ' The isEVO setting controls which PowerPay indicator is visible and whether the two
        ' credit card menu items can be used.
        If oGlobal.isEVO Then
            PowerPayOn.Visible = True
            PowerPayOff.Visible = False
            MMCCCloseout.Enabled = True
            MMProcessCCards.Enabled = True
        Else
            PowerPayOn.Visible = False
            PowerPayOff.Visible = True
            MMCCCloseout.Enabled = False
            MMProcessCCards.Enabled = False
        End If

        ' DoEvents lets the new size, colours and labels paint before Show.
        Application.DoEvents()

        Me.Show()

    End Sub

    Private Sub MMReports_Click(sender As System.Object, e As System.EventArgs) Handles MMReports.Click

        'Check Password
        If Not oGlobal.AccF_Reports Then
            oGlobal.ModuleName = "Reports"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Reports.ShowDialog()
        Reports.Dispose()

        Me.Show()

    End Sub

    Private Sub MMRecital_Click(sender As System.Object, e As System.EventArgs) Handles MMRecital.Click

        'Check password
        If Not oGlobal.AccF_Recital Then
            oGlobal.ModuleName = "Recital"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Recital.ShowDialog()
        Recital.Dispose()

        Me.Show()

    End Sub

    Private Sub MMCostumes_Click(sender As System.Object, e As System.EventArgs) Handles MMCostumes.Click

        'Check Password
        If Not oGlobal.AccF_Costumes Then
            oGlobal.ModuleName = "Costumes"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Costume.ShowDialog()
        Costume.Dispose()

        Me.Show()

    End Sub

    Private Sub MMInventory_Click(sender As System.Object, e As System.EventArgs) Handles MMInventory.Click

        'Check Password
        If Not oGlobal.AccF_Inventory Then
            oGlobal.ModuleName = "Inventory"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Inventory.ShowDialog()
        Inventory.Dispose()

        Me.Show()

    End Sub

    Private Sub MMPOS_Click(sender As System.Object, e As System.EventArgs) Handles MMPOS.Click

        btnPOS_Click(sender, e)

    End Sub

    Private Sub PelsaLorKBase_Click(sender As System.Object, e As System.EventArgs) Handles PelsaLorKBase.Click

        Dim Web As String
        Web = "http://vendor-site.example/faq/category/danceworks-6/"
        Try
            ' Starting a web address with Process.Start opens it in the default browser; any
            ' failure is only shown to the user.
            System.Diagnostics.Process.Start(Web)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PelsaLorUpdates_Click(sender As System.Object, e As System.EventArgs) Handles PelsaLorUpdates.Click

        ' Update checking needs no password.
        CheckUpdate.ShowDialog()
        CheckUpdate.Dispose()

    End Sub

    Private Sub PelsaLorHistory_Click(sender As System.Object, e As System.EventArgs) Handles PelsaLorHistory.Click

        Dim Web As String
        Web = "http://vendor-site.example/download/danceworks/update-history/"
        Try
            System.Diagnostics.Process.Start(Web)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PelsaLorSupportTicket_Click(sender As System.Object, e As System.EventArgs) Handles PelsaLorSupportTicket.Click

        Dim Web As String
        Web = "http://vendor-site.example/osticket/index.php"
        Try
            System.Diagnostics.Process.Start(Web)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PelsaLorTechnician_Click(sender As System.Object, e As System.EventArgs) Handles PelsaLorTechnician.Click

        Dim Web As String
        Web = "http://vendor-site.example/support/connect-to-a-technician/"
        Try
            System.Diagnostics.Process.Start(Web)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub AboutDW_Click(sender As System.Object, e As System.EventArgs) Handles AboutDW.Click

        AboutPelsaLor.ShowDialog()
        AboutPelsaLor.Dispose()

    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click

        Dim Result As System.Windows.Forms.DialogResult
        ' Before exiting, the user is told when the last backup was made and offered another one.
        Dim DB As New _schoolManager

        Dim LookFor As String = ""
        ' Last starts at a placeholder value, and the prompt shows Last as it stands after
        ' getSessionBackup.
        Dim Last As DateTime = #1/1/1900#
        DB.getSessionBackup(SchID, Last, LookFor)
        Result = MsgBox("Last Backup was done on:" & vbCr & Last.ToShortDateString & " " & Last.ToShortTimeString & vbCr & vbCr & "Backup Now?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "Exit")
        ' Yes runs the backup with its return button captioned Exit. No skips the backup and
        ' exits. Cancel is the only answer that keeps the program running.
        If Result = Windows.Forms.DialogResult.Yes Then
            DBBackup.btnMainMenu.Text = "Exit"
            DBBackup.ShowDialog()
            DBBackup.Dispose()
        ElseIf Result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        End
        Login.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu is hidden and disposed, and a new Login form is shown in its place. ChangeSession
    ''' set to True tells the rest of the program that the user is switching sessions rather than
    ''' starting the program.
    ''' </summary>
    Private Sub btnChangeSession_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeSession.Click

        MainMenuTabs.SelectedIndex = 0
        oGlobal.ChangeSession = True
        Me.Hide()
        Login.Dispose()
        ' Login is disposed first so that Show opens a new default instance. It is shown before
        ' this form is disposed.
        Login.Show()
        Me.Dispose()

    End Sub

    Private Sub btnPOS_Click(sender As System.Object, e As System.EventArgs) Handles btnPOS.Click

        'Check if Trial Period is Expired
        If Not oGlobal.module_POS And Not oGlobal.Demo Then

            Dim TrialDate As String
            ' GetUserDate slot 1 holds the POS trial end date as month/day/year text. The value
            ' "0/0/0" means no trial has been started.
            TrialDate = Login.LFile1.GetUserDate(1) ' 1 = POS
            If TrialDate = "0/0/0" Then 'trial mode not used

                ' LFile1 is disabled while the new end date is written and enabled again
                ' afterwards.
                Login.LFile1.Enabled = False
                Dim EndTrial As Date = DateAdd("d", 30, Now.Date)
                ' The first use starts a 30-day trial from today. The end date is stored as
                ' month/day/year without zero padding, which the parsing below relies on.
                TrialDate = CStr(EndTrial.Month) & "/" & CStr(EndTrial.Day) & "/" & CStr(EndTrial.Year)
                Login.LFile1.SetUserDate(1, TrialDate)
                Login.LFile1.Enabled = True

            End If
            Dim MsgOK As New Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo
            MsgOK.Buttons = Windows.Forms.MessageBoxButtons.OK
            MsgOK.Icon = Windows.Forms.MessageBoxIcon.None
            MsgOK.Caption = "DanceWorks 6 Point-of-Sale"

            ' mMonth takes the text between the two slashes and mDay takes the text before the
            ' first. So DateSerial gets the first field as its month and the middle field as its
            ' day. For stored text 12/5 plus a year, the date is the 5th of December of that year,
            ' and the variable called mYear holds that full date.
            Dim mMonth As String = Mid(TrialDate, InStr(TrialDate, "/") + 1, InStr(InStr(TrialDate, "/") + 1, TrialDate, "/") - InStr(TrialDate, "/") - 1)
            Dim mDay As String = Strings.Left(TrialDate, InStr(TrialDate, "/") - 1)
            Dim mYear As Date = DateSerial(CInt(Mid(TrialDate, InStrRev(TrialDate, "/") + 1)), CInt(mDay), CInt(mMonth))
            ' A difference of zero or more means the trial ends today or later, so the user only
            ' sees a reminder and carries on to the module. A past end date shows the expiry
            ' message and stops.
            If DateDiff("d", Now.Date, mYear) >= 0 Then
                ' TextFormatted takes Infragistics formatted text, so the br tags give line breaks
                ' and the anchor gives a clickable purchase link.
                MsgOK.TextFormatted = "Point-of-Sale module is in trial mode." & "<br/>" & "Your trial expires on  " & FormatDateTime(mYear, DateFormat.ShortDate) & "." & "<br/>" &
                             "<br/>" & "Would you like to purchase Point-of-Sale?" & "<br/>" &
                             "<a  href = 'www.vendor-site.example/store/index.php/cPath/21'> Click here</a>"
                UltraMessageBoxManager1.ShowMessageBox(MsgOK)

            Else

                MsgOK.TextFormatted = "Point-of-Sale module trial period has expired." & "<br/>" & "<br/>" &
                             "Would you like to purchase Point-of-Sale?" & "<br/>" &
                             "<a  href = 'www.vendor-site.example/store/index.php/cPath/21'> Click here</a>"

                UltraMessageBoxManager1.ShowMessageBox(MsgOK)
                Exit Sub

            End If

        End If


        'Check Password
        If Not oGlobal.AccF_POS Then
            ' The password check runs after the trial check, so an expired trial is refused before
            ' any password is asked for.
            oGlobal.ModuleName = "Point of Sale"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then
                Exit Sub
            End If
        End If

        MainMenuTabs.SelectedIndex = 0
        Me.Hide()
        POS.ShowDialog()
        POS.Dispose()

        Me.Show()
    End Sub

End Class

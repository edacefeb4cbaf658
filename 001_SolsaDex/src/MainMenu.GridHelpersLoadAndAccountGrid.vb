' Partial MainMenu form code that fills the student, class and staff grids from typed table
' adapters, sets the column sort indicators on those grids and the account grid, and re-selects
' whichever row matches the ID held in oGlobal. Each load routine picks a fill query from an
' option control or radio buttons and writes a row-count label. When its tab is showing, it also
' clears the type-ahead counter KeyCnt, which all grids share, and that tab's key label, then
' highlights and focuses the grid. MainMenu_Load points every adapter at oGlobal.ConnectionString
' before any fill, loads school and computer settings into oGlobal, then scales fonts and window
' size and sets colours and feature switches. Activated refreshes the header labels and
' re-highlights the current record of the selected tab, while the account grid events open the
' Account form for the active row and hide this one.
Imports System.ServiceModel
Imports ADODB
Imports DataObjects
Imports DataObjects.Database.Utility
Imports DataObjects.Reporting
Imports KeyPressEventArgs = System.Windows.Forms.KeyPressEventArgs
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraMessageBox
Imports System.Data.SqlClient
Imports System.Linq

Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

#Region "Procedures/Functions"
    ''' <summary>
    ''' Every sortable column's indicator is cleared before one is set, so at most one of the four
    ''' columns shows an ascending sort. AcctSortOpt values 0 to 3 pick name, first name, account
    ''' number or phone; any other value leaves all four unsorted.
    ''' </summary>
    Private Sub SortAcctGrid()
        'Sort the Grid
        AccountGrid.DisplayLayout.Bands(0).Columns("AcctName").SortIndicator = SortIndicator.None
        AccountGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.None
        AccountGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.None
        AccountGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.None
        Select Case AcctSortOpt.Value
            Case 0
                AccountGrid.DisplayLayout.Bands(0).Columns("AcctName").SortIndicator = SortIndicator.Ascending
            Case 1
                AccountGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.Ascending
            Case 2
                AccountGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.Ascending
            Case 3
                AccountGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.Ascending
        End Select
    End Sub

    ''' <summary>
    ''' Linear scan of the account grid for the row whose AcctID equals oGlobal.AcctID. An ID of
    ''' zero or less means no current account and skips the scan. The first match becomes the
    ''' active, selected row and is scrolled into view. With no match, the grid's selection is left
    ''' as it was.
    ''' </summary>
    Private Sub HighlightCurrentAccount()
        If oGlobal.AcctID > 0 Then
            For Each DR As UltraGridRow In AccountGrid.Rows
                If DR.Cells("AcctID").Value = oGlobal.AcctID Then
                    AccountGrid.ActiveRow = DR
                    AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(DR)
                    DR.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

    'Student Grid Procedures/Functions
    Private Sub LoadStuGrid()
        'Load Student Grid
        If StuActive.Checked = True Then
            'Status = 0 Active Students
            StudentTableAdapter.FillBy2(DB_MainMenu.Student, 0)
        ElseIf StuInactive.Checked = True Then
            '1 inactive
            StudentTableAdapter.FillBy2(DB_MainMenu.Student, 1)
        ElseIf StuActiveInactive.Checked = True Then
            'all Students
            StudentTableAdapter.FillBy3(DB_MainMenu.Student)
        ElseIf StuProspect.Checked = True Then
            '2 Prospect
            StudentTableAdapter.FillBy2(DB_MainMenu.Student, 2)
        Else
            'Load grid with nothing on it
            StudentTableAdapter.FillBy1(DB_MainMenu.Student)
        End If
        'Show Total Rows on Top of Grid
        TotalStudents.Text = "Total Students: " & StudentGrid.Rows.Count.ToString
        'if hideacct is true we can hide total rows
        If oGlobal.School.HideAcct = True Then
            ' Only the label is hidden; its text is still refreshed on every load, so it is
            ' correct again if HideAcct later becomes False.
            TotalStudents.Visible = False
        Else
            TotalStudents.Visible = True
        End If
        ' Sorting, key reset, highlighting and focus run only while the student tab is the
        ' selected one, so a background reload does not move focus off the visible tab.
        If MainMenuTabs.SelectedTab.Name = "TabStu" Then
            SortStuGrid()

            'Reset Callout Keys Typed
            KeyCnt = 0
            ' KeyCnt is shared by every grid's type-ahead, so each load that resets it also clears
            ' its own tab's key label to keep the two in step.
            StuKeys.Text = ""

            'Highlight Current Student
            HighlightCurrentStudent()
            ' Focus goes to the grid after highlighting, so keyboard navigation starts from the
            ' current student's row.
            StudentGrid.Focus()
        End If
    End Sub

    'Student Grid Procedures/Functions
    Private Sub SortStuGrid()
        'sort the Grid
        StudentGrid.DisplayLayout.Bands(0).Columns("StuName").SortIndicator = SortIndicator.None
        ' Same scheme as SortAcctGrid, with StuName in place of AcctName. StuSortOpt values
        ' outside 0 to 3 leave no column sorted.
        StudentGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.None
        StudentGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.None
        StudentGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.None
        Select Case StuSortOpt.Value
            Case 0
                StudentGrid.DisplayLayout.Bands(0).Columns("StuName").SortIndicator = SortIndicator.Ascending
            Case 1
                StudentGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.Ascending
            Case 2
                StudentGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.Ascending
            Case 3
                StudentGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.Ascending
        End Select
    End Sub

    ''' <summary>
    ''' Same scan as HighlightCurrentAccount, matching the StuID column against oGlobal.StuID.
    ''' </summary>
    Private Sub HighlightCurrentStudent()
        If oGlobal.StuID > 0 Then
            For Each DR As UltraGridRow In StudentGrid.Rows
                If DR.Cells("StuID").Value = oGlobal.StuID Then
                    StudentGrid.ActiveRow = DR
                    StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(DR)
                    DR.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

    'Class Grid Procedures/Functions
    Private Sub LoadClassGrid()
        ' The class order comes from the query itself: ClSortOpt values 0 to 7 each call a
        ' different FillBy method. Any other value falls back to FillBy2, the same query as option
        ' 2.
        Select Case ClSortOpt.Value
            Case 0
                ClassTableAdapter.FillBy0(DB_MainMenu.Classes)
            Case 1
                ClassTableAdapter.FillBy1(DB_MainMenu.Classes)
            Case 2
                ClassTableAdapter.FillBy2(DB_MainMenu.Classes)
            Case 3
                ClassTableAdapter.FillBy3(DB_MainMenu.Classes)
            Case 4
                ClassTableAdapter.FillBy4(DB_MainMenu.Classes)
            Case 5
                ClassTableAdapter.FillBy5(DB_MainMenu.Classes)
            Case 6
                ClassTableAdapter.FillBy6(DB_MainMenu.Classes)
            Case 7
                ClassTableAdapter.FillBy7(DB_MainMenu.Classes)
            Case Else
                ClassTableAdapter.FillBy2(DB_MainMenu.Classes)
        End Select
        ' The option value is copied into oGlobal so other code can read the class order currently
        ' in effect. MainMenu_Load seeds ClSortOpt from oGlobal.School.ClassSortOrder.
        oGlobal.ClassOrder = CInt(ClSortOpt.Value)
        'Show Total Rows on Top of Grid
        TotalClasses.Text = "Total: " & ClassGrid.Rows.Count.ToString
        ' As with students, key reset, highlighting and focus happen only while the class tab is
        ' the visible one.
        If MainMenuTabs.SelectedTab.Name = "TabClass" Then
            'Reset Callout Keys Typed
            KeyCnt = 0
            ClassKeys.Text = ""

            'Highlight Current Class
            HighlightCurrentClass()
            ClassGrid.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same scan as the other Highlight routines, matching ClID against oGlobal.ClID.
    ''' </summary>
    Private Sub HighlightCurrentClass()
        If oGlobal.ClID > 0 Then
            For Each DR As UltraGridRow In ClassGrid.Rows
                If DR.Cells("ClID").Value = oGlobal.ClID Then
                    ClassGrid.ActiveRow = DR
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(DR)
                    DR.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

    'Staff Grid Procedues/Functions
    Private Sub LoadStaffGrid()
        'Load Staff Grid
        StaffTableAdapter.Fill(DB_MainMenu.Staff)

        'Show Total Rows on Top of Grid
        TotalStaff.Text = "Total Staff: " & StaffGrid.Rows.Count.ToString
        ' Staff always use a single fill and a fixed sort: StaffName ascending, with Phone's
        ' indicator cleared.
        If MainMenuTabs.SelectedTab.Name = "TabStf" Then
            'Sort Grid By Name
            StaffGrid.DisplayLayout.Bands(0).Columns("StaffName").SortIndicator = SortIndicator.Ascending
            StaffGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.None
            'Reset Callout Keys Typed
            KeyCnt = 0
            StaffKeys.Text = ""

            'Highlight Current Staff
            HighlightCurrentStaff()
            StaffGrid.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same scan as the other Highlight routines, matching StaffID against oGlobal.StaffID.
    ''' </summary>
    Private Sub HighlightCurrentStaff()
        If oGlobal.StaffID > 0 Then
            For Each DR As UltraGridRow In StaffGrid.Rows
                If DR.Cells("StaffID").Value = oGlobal.StaffID Then
                    StaffGrid.ActiveRow = DR
                    StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(DR)
                    DR.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Runs each time the form regains activation, including when it is shown again after Account
    ''' or another form hid it. The session, user, date and time labels are refreshed here because
    ''' they may be stale after time away.
    ''' </summary>
    Private Sub MainMenu_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        SchUserName.Text = "User: " & oGlobal.UserName
        SchDate.Text = Now.ToShortDateString
        SchTime.Text = Now.ToShortTimeString
        'Highlight Current Record
        Select Case MainMenuTabs.SelectedIndex
            ' Tab indexes 1 to 4 are the account, student, class and staff tabs. The current
            ' record is highlighted before focus moves to that grid.
            Case 1
                HighlightCurrentAccount()
                AccountGrid.Focus()
            Case 2
                HighlightCurrentStudent()
                StudentGrid.Focus()
            Case 3
                HighlightCurrentClass()
                ClassGrid.Focus()
            Case 4
                HighlightCurrentStaff()
                StaffGrid.Focus()
            Case Else
                ' Index 0, the first tab, has no grid, so the form is only repainted.
                Me.Refresh()
        End Select
    End Sub

    ''' <summary>
    ''' MainMenu_Load sets ChangeSession to False, so closing ends the process unless other code has
    ''' set the flag to True after the load. End stops the process at once, without raising further
    ''' form events.
    ''' </summary>
    Private Sub MainMenu_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'if we quit we must set ChangeSession false and End application
        If oGlobal.ChangeSession = False Then
            End
            Login.Dispose()
            Me.Close()
            'Else if change session is true then Main Menu will continue to run
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. Connection strings are set before any Fill, school and computer settings
    ''' are loaded before the values that depend on them (colours, font scale, screen size, sort
    ''' order) are read, and the wait cursor stays on until MMLoaded is set.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oSchMgr As New _schoolManager
        Me.UseWaitCursor = True
        Me.Text = Application.ProductName & " -Main Menu V" & Application.ProductVersion
        Me.MaximizeBox = False
        lblVersion.Text = "Version " & Application.ProductVersion

        'Set Connection String
        SchoolTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        CDataTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ' The main form is shown before Login is hidden, so one of the two windows stays on screen
        ' throughout.
        Me.Show()
        Login.Hide()
        SchoolTableAdapter.Fill(DB_MainMenu.School)
        ' Item(0) needs at least one School row. An empty table throws here and stops the load.
        oSchMgr.loadSchool(Me.DB_MainMenu.School.Item(0))
        CDataTableAdapter.Fill(DB_MainMenu.CData)
        ' Computer-specific settings are picked from CData by this machine's name; later code
        ' reads them as oGlobal.Computer.
        oSchMgr.loadCData(Me.DB_MainMenu.CData, My.Computer.Name)

        oGlobal.ChangeSession = False

        oGlobal.BackColor = ColorTranslator.FromWin32(oGlobal.School.BackColor)
        ' The FormActivated guard makes the font scaling run once, so a second Load event would
        ' not shrink fonts again.
        If FormActivated = False Then
            FormActivated = True
            'Adjust All Fonts On Form
            If oGlobal.FontScale < 1 Then
                ' Me.Controls lists only the form's direct children, not controls nested in
                ' containers such as the tab pages. The four grids are therefore rescaled
                ' separately below. Scaling only happens when FontScale is below 1, so fonts can
                ' shrink but never grow.
                For Each oControl In Me.Controls
                    oControl.font = New Font(CStr(oControl.font.name), CSng(oControl.font.size * oGlobal.FontScale))
                Next
                AccountGrid.Font = New Font(AccountGrid.Font.Name, CSng(AccountGrid.Font.Size * oGlobal.FontScale))
                StudentGrid.Font = New Font(StudentGrid.Font.Name, CSng(StudentGrid.Font.Size * oGlobal.FontScale))
                ClassGrid.Font = New Font(ClassGrid.Font.Name, CSng(ClassGrid.Font.Size * oGlobal.FontScale))
                StaffGrid.Font = New Font(StaffGrid.Font.Name, CSng(StaffGrid.Font.Size * oGlobal.FontScale))
            End If
        End If

        'Check Screen Height & Set Correct Screen Size Level
        Dim rect As Rectangle = Screen.GetBounds(Me)

        ' The three checks step the size down in a cascade. For example, a screen 700 pixels high
        ' with ScreenSize 1.6 goes to 1.28 (700 < 960), then to 1.0 (700 < 768), and stays at 1.0
        ' because 700 is not below 600. Each check only fires when the size already equals its
        ' level.
        If rect.Height < 960 And oGlobal.Computer.ScreenSize = 1.6 Then
            oGlobal.Computer.ScreenSize = 1.28
        End If
        If rect.Height < 768 And oGlobal.Computer.ScreenSize = 1.28 Then
            oGlobal.Computer.ScreenSize = 1.0
        End If
        If rect.Height < 600 And oGlobal.Computer.ScreenSize = 1.0 Then
            oGlobal.Computer.ScreenSize = 0.8
        End If
        oGlobal.ScreenSize = oGlobal.Computer.ScreenSize
        'Set Screen Size
        If oGlobal.ScreenSize <> 1 Then
            ' The window is sized from an 800 by 600 base and centred. With ScreenSize 1.28 on a
            ' 1920 by 1080 screen, it becomes 1024 by 768 with Top 156 and Left 448. A size of
            ' exactly 1 keeps the designer size and position.
            Me.Width = 800 * oGlobal.ScreenSize
            Me.Height = 600 * oGlobal.ScreenSize
            Me.Top = CInt((My.Computer.Screen.Bounds.Height - Me.Height) / 2)
            Me.Left = CInt((My.Computer.Screen.Bounds.Width - Me.Width) / 2)
        End If

        'Main Menu 1st Tab is loaded so no code here

        'Set Back ColorAccordingly
        Me.BackColor = oGlobal.BackColor

        ' Only the first tab takes the school's background colour; the grid tabs use the standard
        ' control colour.
        MainMenuTabs.TabPages("TabPelsaLor").BackColor = oGlobal.BackColor
        MainMenuTabs.TabPages("TabAcct").BackColor = SystemColors.Control
        MainMenuTabs.TabPages("TabStu").BackColor = SystemColors.Control
        MainMenuTabs.TabPages("TabClass").BackColor = SystemColors.Control
        MainMenuTabs.TabPages("TabStf").BackColor = SystemColors.Control

        'Set School Name Label on 1st Tab
        lblSchool.Text = oGlobal.School.SName

        'Set School Info Session Name on Bottom of 1st Tab
        SchSession.Text = "Session Name: " & oGlobal.School.SessionName
        SchUserName.Text = "User: " & oGlobal.UserName
        SchDate.Text = Now.ToShortDateString
        SchTime.Text = Now.ToShortTimeString

        ' Setting CheckedIndex applies the school's default class order to ClSortOpt before the
        ' class grid is loaded.
        ClSortOpt.CheckedIndex = oGlobal.School.ClassSortOrder

        lblSession.Text = oGlobal.School.SessionName
        'Set isPelsaLorLoaded to true so we will not load any forms on top before Collections does it's middle tier validation
        oGlobal.isPelsaLorLoaded = True

        ' Pending window messages are processed here so the form paints before the remaining setup
        ' and any message box.
        Application.DoEvents()
        ' The isEVO flag chooses which of the two indicators is visible and whether both
        ' card-processing menu items are enabled.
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

        'Set Logo if exist
        If My.Computer.FileSystem.FileExists(oGlobal.INIPath & "\Logo.jpg") Then
            ' The logo is only loaded when Logo.jpg exists in the INI folder; otherwise the
            ' picture box keeps its designer image.
            LogoPictureBox.Image = Image.FromFile(oGlobal.INIPath & "\Logo.jpg")
        End If

        ' MMLoaded is set only after every setting above has been applied.
        MMLoaded = True
        Me.UseWaitCursor = False
        Me.Show()

        '-----------------------------------------------
        'shut off anything related to Online Registration
        '-----------------------------------------------
        Dim days As Integer = DateDiff(DateInterval.Day, Now.Date, DateSerial(2016, 3, 1))
        ' DateDiff returns a positive count while the fixed cutoff date is still ahead. In that
        ' case a countdown notice is shown and Exit Sub returns before the four Enabled = False
        ' lines at the end, so those lines run only on or after the cutoff.
        If days > 0 Then
            Dim oUMB As UltraMessageBoxInfo
            oUMB = New UltraMessageBoxInfo
            oUMB.Buttons = MessageBoxButtons.OK
            oUMB.Icon = MessageBoxIcon.None
            oUMB.Caption = "DanceWorks Support is Ending"
            oUMB.TextFormatted = "As of March 1, 2016, we will no longer be offering upgrades, updates or technical support for any versions of DanceWorks Desktop and we will discontinue the associated Online Registration feature.<br/><br/>" & "<b>You have " & days & " days left of technical support.<br/><br/></b>"
            oUMB.TextFormatted += "<b>More information is available here:<a href = 'https://www.vendor.example/dw-support.html'> Click Here</a></b>"
            UltraMessageBoxManager1.ShowMessageBox(oUMB)
            Exit Sub
        ElseIf Math.Abs(days) < 8 Then
            Dim oUMB As UltraMessageBoxInfo
            oUMB = New UltraMessageBoxInfo
            oUMB.Buttons = MessageBoxButtons.OK
            oUMB.Icon = MessageBoxIcon.None
            oUMB.Caption = "DanceWorks Support has Ended"
            oUMB.TextFormatted = "Technical support, upgrades and updates for all versions of DanceWorks Desktop have been discontinued along with the associated Online Registration feature.<br/><br/>"
            oUMB.TextFormatted += "<b>More information is available here:<a href = 'https://www.vendor.example/dw-support.html'> Click Here</a></b>"
            UltraMessageBoxManager1.ShowMessageBox(oUMB)
        End If
        ' These four controls are disabled whenever the cutoff has been reached, whether or not a
        ' notice was shown.
        PelsaLorSupportTicket.Enabled = False
        PelsaLorTechnician.Enabled = False
        btnOLReg.Enabled = False
        MMOnlineRegistration.Enabled = False
    End Sub

    Private Sub btnGoToAccount_Click(sender As Object, e As EventArgs) Handles btnGoToAccount.Click
        ' Needs an active row; with none, ActiveRow is Nothing and no account is opened.
        If AccountGrid.ActiveRow Is Nothing Then Exit Sub
        ' The chosen account is handed to the Account form through oGlobal.AcctID.
        oGlobal.AcctID = CInt(AccountGrid.ActiveRow.Cells("AcctID").Value)
        Account.Show()
        ' The first tab is selected before hiding, so the menu reopens on it and Activated only
        ' repaints.
        MainMenuTabs.SelectTab(0)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' After a sort the typed key buffer no longer matches the row order, so the counter and its
    ''' label are cleared.
    ''' </summary>
    Private Sub AccountGrid_AfterSortChange(sender As Object, e As BandEventArgs) Handles AccountGrid.AfterSortChange
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AccountGrid_ClickCell(sender As Object, e As ClickCellEventArgs) Handles AccountGrid.ClickCell
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AccountGrid_ClickCellButton(sender As Object, e As CellEventArgs) Handles AccountGrid.ClickCellButton
        ' Only the GoToAcct button column opens an account; other cell buttons are ignored. The
        ' event args are passed on but the handler does not read them.
        If e.Cell.Column.Key = "GoToAcct" Then
            btnGoToAccount_Click(sender, e)
        End If
    End Sub

    Private Sub AccountGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles AccountGrid.DoubleClickRow
        btnGoToAccount_Click(sender, e)
    End Sub

    Private Sub AccountGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles AccountGrid.InitializeLayout
        ' The active row uses the system caption colours, so the highlighted current account
        ' stands out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Runs for each row as the grid initializes it and fills the display-only AStatus and AcctNo
    ''' cells from the row's data. Status 0, 1 and 2 match the Active, Inactive and Prospect codes
    ''' used in LoadStuGrid; any other status leaves AStatus untouched.
    ''' </summary>
    Private Sub AccountGrid_InitializeRow(sender As Object, e As InitializeRowEventArgs) Handles AccountGrid.InitializeRow
        If e.Row.IsDataRow() = True Then
            'Set Sort Values for A/I/P Column
            Select Case e.Row.Cells("Status").Value
                Case 0
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                    ' The colour is set on ActiveAppearance as well, so the status text keeps its
                    ' colour when the row takes the active-row caption colours.
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorActive
                Case 1
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorInactive
                Case 2
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorProspect
            End Select
            'Set formatted Acct#
            e.Row.Cells("AcctNo").Value = Format(e.Row.Cells("AcctID").Value, "00000")
        End If
    End Sub

    Private Sub AccountGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles AccountGrid.KeyDown
        ' Paging and arrow keys move away from a typed match, so the type-ahead buffer is cleared.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            AcctKeys.Text = ""
            KeyCnt = 0
        End If
        ' Enter opens the account the same way as btnGoToAccount_Click and, like it, does nothing
        ' without an active row.
        If e.KeyCode = Keys.Enter AndAlso AccountGrid.ActiveRow IsNot Nothing Then
            ' Same steps as btnGoToAccount_Click: store the ID, show Account, reset to the first
            ' tab, hide this form.
            oGlobal.AcctID = CInt(AccountGrid.ActiveRow.Cells("AcctID").Value)
            Account.Show()
            MainMenuTabs.SelectTab(0)
            Me.Hide()
        End If
    End Sub
End Class

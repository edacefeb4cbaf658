' Handles the Classes and Staff tabs of the main menu and its two posting commands. Both grids
' support type-ahead search: typed keys are gathered, upper-cased, into ClassKeys or StaffKeys,
' and the first row whose column value is at or after that text is made active. The KeyCnt field
' is shared by both grids' key handlers, and several staff grid events reset it along with
' StaffKeys. Opening the staff screen and running either posting dialog each check an access flag
' on oGlobal first, falling back to the ChkPassword dialog, whose result is read from
' oGlobal.AccessOK. Posting is refused while other users are on the network, and switching tabs
' reloads that tab's grid.
Imports System.Data.OleDb
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the class search text and jumps to the first matching row. Rows are scanned top to
    ''' bottom, so the jump lands on the right place only when the grid is ordered by the column
    ''' being searched. For example, with text "BA", a row "ADULT" is skipped and "BALLET" is chosen
    ''' because "BALLET" compares at or after "BA".
    ''' </summary>
    Private Sub ClassGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassGrid.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) = True Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            ' When KeyCnt reaches 1 the text is replaced instead of appended, so text left over
            ' after a reset is discarded.
            If KeyCnt = 1 Then ClassKeys.Text = Char.ToUpper(e.KeyChar) Else ClassKeys.Text &= Char.ToUpper(e.KeyChar)
        ElseIf e.KeyChar = ControlChars.Back Then
            If ClassKeys.Text.Length > 0 Then
                ' Backspace drops the last character, and KeyCnt is only decremented when there
                ' was a character to drop, so it cannot go below zero through this path.
                ClassKeys.Text = Mid$(ClassKeys.Text, 1, ClassKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other key is swallowed and no search is run.
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' Each ClSortOpt value is matched to the column searched; options 1 and 2 both search by
        ' day number instead of text.
        Select Case ClSortOpt.Value
            Case 0
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClType").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            Case 1, 2
                Dim DayString As String = Me.ClassKeys.Text
                ' Abbreviations map to day numbers 1 (Monday) to 7 (Sunday). "T" alone means
                ' Tuesday, so Thursday needs "TH", and "S" means Saturday while Sunday needs "SU".
                ' Text matching no case, such as "MOND", leaves DayNo at whatever value it already
                ' had.
                Select Case DayString
                    Case "M", "MO", "MON"
                        DayNo = 1
                    Case "T", "TU", "TUE"
                        DayNo = 2
                    Case "W", "WE", "WED"
                        DayNo = 3
                    Case "TH", "THU", "THR"
                        DayNo = 4
                    Case "F", "FR", "FRI"
                        DayNo = 5
                    Case "S", "SA", "SAT"
                        DayNo = 6
                    Case "SU", "SUN"
                        DayNo = 7
                End Select

                For Each mrow As UltraGridRow In ClassGrid.Rows
                    ' Compared as numbers, so typing "W" gives 3 and selects the first row with
                    ' ClDayNo of 3 or later.
                    If mrow.Cells("ClDayNo").Value >= DayNo Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next

            Case 3
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClLAge").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            Case 4 'Class Key
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClKey").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            Case 5 'Level
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClLevel").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            Case 6 'Instructor
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClInstructor").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            Case 7 'Room
                For Each mrow As UltraGridRow In ClassGrid.Rows
                    If mrow.Cells("ClRoom").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = mrow
                        Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Recounts each class's enrolment as the number of roster students with Status 0, then makes
    ''' every roster row's AcctID match its student's current AcctID. Only counts that differ are
    ''' written, both through _classManager.updateClCur and into the grid cell, so a class showing
    ''' 12 but counting 11 gets updateClCur(ClID, 11).
    ''' </summary>
    Private Sub btnClCurUpdate_Click(sender As Object, e As EventArgs) Handles btnClCurUpdate.Click
        Dim oClass As New _classManager
        Dim ATemp As Integer

        lblProcessing.Visible = True
        Me.UseWaitCursor = True
        ' Lets the processing label and wait cursor paint before the long loop starts.
        Application.DoEvents()

        ' Each class row is made active and scrolled into view in turn, showing progress as the
        ' counts are refreshed.
        For Each mrow As UltraGridRow In Me.ClassGrid.Rows
            Me.ClassGrid.Selected.Rows.Clear()
            Me.ClassGrid.ActiveRow = mrow
            Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
            Dim CntSQL As String = "SELECT COUNT(Student.StuID) FROM Student INNER JOIN ClRoster ON Student.StuID=ClRoster.StuID WHERE Student.Status=0 AND ClRoster.ClID=" & CInt(mrow.Cells("ClID").Value)
            Dim Cur As Integer = ExecScalarI(CntSQL)
            If Cur <> mrow.Cells("ClCur").Value Then
                oClass.updateClCur(mrow.Cells("ClID").Value, Cur)
                mrow.Cells("ClCur").Value = Cur
            End If
            ' Keeps the window responsive between per-class queries.
            Application.DoEvents()
        Next
        ATemp = 0
        ' Roster rows are read in CLRID order; for each one the student's AcctID is looked up
        ' separately and the roster row is updated only when it differs.
        Dim ACRead As OleDbDataReader = ExecQueryReturnDR("SELECT CLRID, StuID, AcctID FROM ClRoster ORDER BY CLRID")
        Do While ACRead.Read
            ATemp = ExecScalarI("SELECT AcctID FROM Student WHERE StuID=" & CInt(ACRead("StuID")))
            If ACRead("AcctID") <> ATemp Then ExecQuery("UPDATE ClRoster SET AcctID=" & ATemp & " WHERE CLRID=" & CInt(ACRead("CLRID")))
        Loop
        ACRead.Close()
        Me.ClassGrid.Selected.Rows.Clear()
        ' The first class row is activated when there is one.
        If Me.ClassGrid.Rows.Count > 0 Then
            Me.ClassGrid.ActiveRow = Me.ClassGrid.Rows(0)
            Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(Me.ClassGrid.Rows(0))
        End If
        Me.UseWaitCursor = False
        lblProcessing.Visible = False
    End Sub

    ''' <summary>
    ''' ClID is set to 0 before AddClasses opens; the menu then returns to the Home tab and hides
    ''' itself.
    ''' </summary>
    Private Sub btnAddClass_Click(sender As Object, e As EventArgs) Handles btnAddClass.Click
        oGlobal.ClID = 0
        AddClasses.Show()
        MainMenuTabs.SelectTab(0)
        Me.Hide()
    End Sub

    Private Sub ClSort_ValueChanged(sender As Object, e As EventArgs) Handles ClSortOpt.ValueChanged
        LoadClassGrid()
    End Sub

    ''' <summary>
    ''' Nothing happens without an active staff row. StaffID is stored before the access check, so
    ''' it is set even when the password is refused.
    ''' </summary>
    Private Sub btnGoToStaff_Click(sender As Object, e As EventArgs) Handles btnGoToStaff.Click
        If Me.StaffGrid.ActiveRow Is Nothing Then Exit Sub
        oGlobal.StaffID = Me.StaffGrid.ActiveRow.Cells("StaffID").Value
        If oGlobal.AccF_Staff = False Then
            oGlobal.ModuleName = "Staff Screen"
            ' The dialog is disposed right after it closes, and AccessOK decides whether the staff
            ' screen opens.
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        Staff.Show()
        MainMenuTabs.SelectTab(0)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Re-sorting starts a fresh search, so the buffer and the shared KeyCnt are cleared.
    ''' </summary>
    Private Sub StaffGrid_AfterSortChange(sender As Object, e As BandEventArgs) Handles StaffGrid.AfterSortChange
        Me.StaffKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StaffGrid_ClickCell(sender As Object, e As ClickCellEventArgs) Handles StaffGrid.ClickCell
        Me.StaffKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StaffGrid_ClickCellButton(sender As Object, e As CellEventArgs) Handles StaffGrid.ClickCellButton
        ' The GoToStaff button column reuses the button handler, with its active-row and access
        ' checks.
        If e.Cell.Column.Key = "GoToStaff" Then btnGoToStaff_Click(sender, e)
    End Sub

    Private Sub StaffGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles StaffGrid.DoubleClickRow
        btnGoToStaff_Click(sender, e)
    End Sub

    Private Sub StaffGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles StaffGrid.InitializeLayout
        ' Gives the active staff row the system caption colours so the type-ahead target stands
        ' out.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub StaffGrid_InitializeRow(sender As Object, e As InitializeRowEventArgs) Handles StaffGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' StaffType values 0 to 4 are turned into labels; any other value leaves SType
            ' unchanged.
            Select Case e.Row.Cells("StaffType").Value
                Case 0
                    e.Row.Cells("SType").Value = "Teacher"
                Case 1
                    e.Row.Cells("SType").Value = "Assistant"
                Case 2
                    e.Row.Cells("SType").Value = "Office Staff"
                Case 3
                    e.Row.Cells("SType").Value = "Volunteer"
                Case 4
                    e.Row.Cells("SType").Value = "Other"
            End Select
            ' Shows the Teach and Assist values together, such as "3 / 1".
            e.Row.Cells("Classes").Value = e.Row.Cells("Teach").Value & " / " & e.Row.Cells("Assist").Value
        End If
    End Sub

    Private Sub StaffGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles StaffGrid.KeyDown
        ' Arrow and page keys move the row directly, so the buffer is cleared and the next letter
        ' starts a new search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            Me.StaffKeys.Text = ""
            KeyCnt = 0
        End If
        ' Enter opens the staff screen after the same access check as the button, but here StaffID
        ' is stored only after access is granted.
        If e.KeyCode = Keys.Enter AndAlso Me.StaffGrid.ActiveRow IsNot Nothing Then
            If oGlobal.AccF_Staff = False Then
                oGlobal.ModuleName = "Staff Screen"
                ChkPassword.ShowDialog()
                ChkPassword.Dispose()
                If oGlobal.AccessOK = False Then Exit Sub
            End If
            oGlobal.StaffID = Me.StaffGrid.ActiveRow.Cells("StaffID").Value
            Staff.Show()
            MainMenuTabs.SelectTab(0)
            Me.Hide()
        End If
    End Sub

    Private Sub StaffGrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles StaffGrid.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) = True Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then Me.StaffKeys.Text = Char.ToUpper(e.KeyChar) Else Me.StaffKeys.Text &= Char.ToUpper(e.KeyChar)
        ElseIf e.KeyChar = ControlChars.Back Then
            If StaffKeys.Text.Length > 0 Then
                StaffKeys.Text = Mid$(StaffKeys.Text, 1, StaffKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' Search only runs when a column is sorted, and only for StaffName or Phone in ascending
        ' order. With any other sort, typed keys still change StaffKeys but no row is selected.
        If Me.StaffGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If Me.StaffGrid.DisplayLayout.Bands(0).Columns("StaffName").SortIndicator = SortIndicator.Ascending Then
                For Each mrow As UltraGridRow In Me.StaffGrid.Rows
                    ' For example, "SM" selects the first name at or after "SM", such as "SMITH".
                    If mrow.Cells("StaffName").Value.ToString.ToUpper >= Me.StaffKeys.Text Then
                        Me.StaffGrid.Selected.Rows.Clear()
                        Me.StaffGrid.ActiveRow = mrow
                        Me.StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            ElseIf Me.StaffGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.Ascending Then
                For Each mrow As UltraGridRow In Me.StaffGrid.Rows
                    If mrow.Cells("Phone").Value.ToString.ToUpper >= Me.StaffKeys.Text Then
                        Me.StaffGrid.Selected.Rows.Clear()
                        Me.StaffGrid.ActiveRow = mrow
                        Me.StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(mrow)
                        mrow.Selected = True
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub btnAddStaff_Click(sender As Object, e As EventArgs) Handles btnAddStaff.Click
        AddStaff.ShowDialog()
        AddStaff.Dispose()
        ' The grid is reloaded after the modal dialog closes so a newly added staff member
        ' appears.
        LoadStaffGrid()
    End Sub

    Private Sub MainMenuTabs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MainMenuTabs.SelectedIndexChanged
        ' Each tab reloads its own grid when selected; Home loads nothing.
        Select Case MainMenuTabs.SelectedIndex
            Case 0    'Home
            Case 1    'Accounts
                LoadAcctGrid()
            Case 2    'Students
                LoadStuGrid()
            Case 3    'Classes
                LoadClassGrid()
            Case 4    'Staff
                LoadStaffGrid()
        End Select
    End Sub


#Region "  Routines  "

    ''' <summary>
    ''' Posting needs exclusive use: when FloatingUsersCount is above 1 the user is told how many
    ''' others are connected (a count of 3 reports 2 other users) and nothing is posted.
    ''' </summary>
    Private Sub MMPostTuition_Click(sender As Object, e As EventArgs) Handles MMPostTuition.Click
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," & vbCr & _
            "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information, )
            Exit Sub
        End If

        If oGlobal.AccF_Tuition = False Then
            oGlobal.ModuleName = "Post Tuition Charges"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If

        ' Switching to Home first means the tab change reloads no grid before the modal dialog
        ' opens.
        MainMenuTabs.SelectedIndex = 0
        PostTuition.ShowDialog()
        PostTuition.Dispose()

        ' The menu is shown again after the dialog is disposed.
        Me.Show()
    End Sub

    ''' <summary>
    ''' Same single-user rule and access check as tuition posting, using the account-charge flag and
    ''' module name.
    ''' </summary>
    Private Sub MMPostAccount_Click(sender As Object, e As EventArgs) Handles MMPostAccount.Click
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("There are " & Login.LFile1.FloatingUsersCount - 1 & " other users of " & Application.ProductName & " on your network," & vbCr & _
            "please exit from " & Application.ProductName & " on all other computers and try this operation again.", MsgBoxStyle.Information, )
            Exit Sub
        End If
        If oGlobal.AccF_AcctChg = False Then
            oGlobal.ModuleName = "Post Account Charges"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If

        MainMenuTabs.SelectedIndex = 0
        PostAccount.ShowDialog()
        PostAccount.Dispose()
        Me.Show()
    End Sub

#End Region

End Class

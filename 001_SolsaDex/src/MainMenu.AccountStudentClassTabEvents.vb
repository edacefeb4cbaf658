' Runs the account, student and class tabs of the main menu. Each grid offers type-ahead search:
' typed characters build up in a keys box, and the first row at or after that text in the
' ascending-sorted column is selected. The radio buttons reload their grid with the chosen status
' filter. Opening a record puts its ID in oGlobal, shows the detail form, sets the tab control
' back to its first tab and hides this form. One KeyCnt counter is shared by all three grids, and
' sort changes, cell clicks and arrow or page keys reset it.
Imports System.ComponentModel
Imports System.Security
Imports Infragistics.Win.UltraWinTabControl
Imports EasyPayDevices
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports MailBee.Pop3Mail
Imports MailBee.SmtpMail
Imports Chilkat

Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

#Region " Account Tab Events "

    ''' <summary>
    ''' Type-ahead search for the account grid: letters, digits, apostrophe, hyphen, parentheses and
    ''' space are added to AcctKeys in upper case, backspace removes the last one, and then the
    ''' sorted column is searched.
    ''' </summary>
    Private Sub AccountGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AccountGrid.KeyPress

        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then

            KeyCnt += 1
            ' When KeyCnt has just been reset to 0, the first key replaces whatever AcctKeys held,
            ' so each new search starts from empty text rather than adding to the last one.
            If KeyCnt = 1 Then
                AcctKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                AcctKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = vbBack Then
            ' Backspace on empty text does nothing, so KeyCnt never drops below zero here.
            If AcctKeys.Text.Length > 0 Then
                AcctKeys.Text = (AcctKeys.Text.Substring(0, AcctKeys.Text.Length - 1))
                KeyCnt -= 1
            End If
        Else
            ' Any other character is swallowed so the grid does not act on it, and no search runs.
            e.KeyChar = Nothing
            Exit Sub
        End If

        ' The search runs only when the grid is sorted and the sort is ascending. The columns are
        ' tested in a fixed order, and the first one found ascending is the one searched.
        If AccountGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If AccountGrid.DisplayLayout.Bands(0).Columns("AcctName").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In AccountGrid.Rows
                    ' The rows are in ascending order, so the first row whose upper-cased name
                    ' compares at or after the typed text is the nearest match. For example,
                    ' typing "SM" stops on the first name that begins with SM, or on the next name
                    ' after it if none does.
                    If row.Cells("AcctName").Value.ToString.ToUpper >= AcctKeys.Text Then

                        ' Any earlier selection is cleared first, so only the matched row ends up
                        ' selected and active.
                        AccountGrid.Selected.Rows.Clear()
                        AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        AccountGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf AccountGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In AccountGrid.Rows
                    If row.Cells("FName").Value.ToString.ToUpper >= AcctKeys.Text Then

                        AccountGrid.Selected.Rows.Clear()
                        AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        AccountGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf AccountGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In AccountGrid.Rows
                    ' Account numbers are compared without upper-casing, since they hold only
                    ' digits.
                    If row.Cells("AcctNo").Value >= AcctKeys.Text Then

                        AccountGrid.Selected.Rows.Clear()
                        AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        AccountGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf AccountGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In AccountGrid.Rows
                    If row.Cells("Phone").Value.ToString.ToUpper >= AcctKeys.Text Then

                        AccountGrid.Selected.Rows.Clear()
                        AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        AccountGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' A RadioButton raises CheckedChanged both on the button being cleared and on the one being
    ''' set. Reloading only when Checked is True means one reload per switch of filter, and the same
    ''' holds for each of the filter handlers below.
    ''' </summary>
    Private Sub AcctActive_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctActive.CheckedChanged
        If AcctActive.Checked = True Then LoadAcctGrid()
    End Sub

    Private Sub AcctInactive_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctInactive.CheckedChanged
        If AcctInactive.Checked = True Then LoadAcctGrid()
    End Sub

    Private Sub AcctActiveInactive_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctActiveInactive.CheckedChanged
        If AcctActiveInactive.Checked = True Then LoadAcctGrid()
    End Sub

    Private Sub AcctProspect_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctProspect.CheckedChanged
        If AcctProspect.Checked = True Then LoadAcctGrid()
    End Sub

    Private Sub AcctAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctAll.CheckedChanged
        If AcctAll.Checked = True Then LoadAcctGrid()
    End Sub

    Private Sub btnAddAccount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAccount.Click
        ' The current account ID is saved so the code can tell afterwards whether the dialog
        ' changed oGlobal.AcctID, which is taken to mean a new account was made.
        Dim iOldAcctID As Integer = oGlobal.AcctID

        Call AddAccount.ShowDialog()

        ' The form is disposed after it closes, so the next use of the default AddAccount instance
        ' starts from a new form.
        Call AddAccount.Dispose()

        ' The Account form opens only when the ID changed. If the dialog was cancelled, the main
        ' menu stays visible.
        If oGlobal.AcctID <> iOldAcctID Then
            Call Account.Show()
            Call MainMenuTabs.SelectTab(0)
            Call Me.Hide()
        End If
    End Sub

    Private Sub btnGoToStudent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGoToStudent.Click
        ' Without an active row there is no student to open. The same button handler is reused for
        ' the grid's cell button and for double-clicks.
        If StudentGrid.ActiveRow Is Nothing Then Exit Sub
        oGlobal.StuID = StudentGrid.ActiveRow.Cells("StuID").Value
        Call Student.Show()
        Call MainMenuTabs.SelectTab(0)
        Call Me.Hide()
    End Sub

#End Region

#Region " Student Tab Events "

    ''' <summary>
    ''' After a re-sort the old typed text no longer matches the new order, so the type-ahead state
    ''' is cleared.
    ''' </summary>
    Private Sub StudentGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles StudentGrid.AfterSortChange
        StuKeys.Text = ""
        KeyCnt = 0
    End Sub

    ''' <summary>
    ''' A mouse click on a cell ends any type-ahead in progress.
    ''' </summary>
    Private Sub StudentGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles StudentGrid.ClickCell
        StuKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StudentGrid_ClickCellButton(ByVal sender As Object, ByVal e As CellEventArgs) Handles StudentGrid.ClickCellButton
        ' Only the GoToStu button column opens the student record. Other button cells are ignored
        ' here.
        If e.Cell.Column.Key = "GoToStu" Then
            btnGoToStudent_Click(sender, e)
        End If
    End Sub

    Private Sub StudentGrid_DoubleClickRow(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs) Handles StudentGrid.DoubleClickRow
        btnGoToStudent_Click(sender, e)
    End Sub

    Private Sub StudentGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles StudentGrid.InitializeLayout
        ' The active row takes the system caption colours, so it stays visible across themes.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    Private Sub StudentGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles StudentGrid.InitializeRow

        ' Only data rows are decorated, so group-by and other non-data rows are skipped.
        If e.Row.IsDataRow Then

            ' Status codes 0, 1 and 2 become a text label and a colour from oGlobal. Any other
            ' code leaves AStatus unchanged.
            Select Case e.Row.Cells("Status").Value
                Case 0 'Active
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorActive
                Case 1 'Inactive
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorInactive
                Case 2 'Prospect
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
                    e.Row.Cells("AStatus").ActiveAppearance.ForeColor = oGlobal.ColorProspect
            End Select

            'CALCULATE AGE
            Try
                ' The 1/1/1900 comparison runs inside the Try, so a null or unreadable BirthDate
                ' that makes the comparison or CDate throw also ends with a blank Age.
                If e.Row.Cells("BirthDate").Value = "1/1/1900" Then 'BirthDate not entered
                    e.Row.Cells("Age").Value = ""
                Else
                    ' Counts calendar-year boundaries, then takes one off when this year's
                    ' birthday has not yet come.
                    Dim BDate As Date = CDate(e.Row.Cells("BirthDate").Value)
                    ' Worked example: born in June and shown in March, 14 calendar years later.
                    ' DateDiff gives 14, AddYears(14) lands in June, which is after today, so the
                    ' age shown is 13.
                    Dim Age As Integer = DateDiff(DateInterval.Year, BDate, Today)
                    If BDate.AddYears(Age) > Today Then Age -= 1
                    e.Row.Cells("Age").Value = Age
                End If
            Catch ex As Exception
                e.Row.Cells("Age").Value = ""
            End Try

            ' StuName is held as "Last, First", and the text after the comma and space becomes
            ' FName. For "Doe, Jane", InStr returns 4 and Mid starts at character 6, which gives
            ' "Jane".
            e.Row.Cells("FName").Value = Mid(e.Row.Cells("StuName").Value, InStr(e.Row.Cells("StuName").Value, ", ") + 2)

            ' The account ID is padded to five digits, so 42 becomes "00042". This fixed width
            ' keeps the typed account-number search lined up with the sort order.
            e.Row.Cells("AcctNo").Value = Format(e.Row.Cells("AcctID").Value, "00000")

        End If

    End Sub

    Private Sub StudentGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StudentGrid.KeyDown

        ' Moving the cursor with arrows or paging ends the current type-ahead, so the next letter
        ' starts a new search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            StuKeys.Text = ""
            KeyCnt = 0
        End If

        ' Enter opens the active student, the same as the Go To Student button.
        If e.KeyCode = Keys.Enter AndAlso StudentGrid.ActiveRow IsNot Nothing Then
            oGlobal.StuID = StudentGrid.ActiveRow.Cells("StuID").Value
            Call Student.Show()
            Call MainMenuTabs.SelectTab(0)
            Call Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Works the same way as the account grid's type-ahead, but builds StuKeys and searches the
    ''' StudentGrid's StuName, FName, AcctNo or Phone column.
    ''' </summary>
    Private Sub StudentGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StudentGrid.KeyPress

        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then

            KeyCnt += 1
            If KeyCnt = 1 Then
                StuKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                StuKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = vbBack Then
            If StuKeys.Text.Length > 0 Then
                StuKeys.Text = (StuKeys.Text.Substring(0, StuKeys.Text.Length - 1))
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = Nothing
            Exit Sub
        End If

        ' As with accounts, only an ascending sort on one of these four columns is searched, and
        ' StuName is tested first.
        If StudentGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If StudentGrid.DisplayLayout.Bands(0).Columns("StuName").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In StudentGrid.Rows
                    If row.Cells("StuName").Value.ToString.ToUpper >= StuKeys.Text Then

                        StudentGrid.Selected.Rows.Clear()
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        StudentGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf StudentGrid.DisplayLayout.Bands(0).Columns("FName").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In StudentGrid.Rows
                    If row.Cells("FName").Value.ToString.ToUpper >= StuKeys.Text Then

                        StudentGrid.Selected.Rows.Clear()
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        StudentGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf StudentGrid.DisplayLayout.Bands(0).Columns("AcctNo").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In StudentGrid.Rows
                    ' The padded AcctNo text set in InitializeRow is compared directly with the
                    ' typed digits.
                    If row.Cells("AcctNo").Value >= StuKeys.Text Then

                        StudentGrid.Selected.Rows.Clear()
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        StudentGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            ElseIf StudentGrid.DisplayLayout.Bands(0).Columns("Phone").SortIndicator = SortIndicator.Ascending Then
                For Each row As UltraGridRow In StudentGrid.Rows
                    If row.Cells("Phone").Value.ToString.ToUpper >= StuKeys.Text Then

                        StudentGrid.Selected.Rows.Clear()
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        StudentGrid.ActiveRow = row
                        row.Selected = True
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each student filter button reloads StudentGrid only on the button that becomes checked,
    ''' which avoids a second load for the button being cleared.
    ''' </summary>
    Private Sub StuActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuActive.CheckedChanged
        If StuActive.Checked = True Then LoadStuGrid()
    End Sub

    Private Sub StuInactive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuInactive.CheckedChanged
        If StuInactive.Checked = True Then LoadStuGrid()
    End Sub

    Private Sub StuActiveInactive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuActiveInactive.CheckedChanged
        If StuActiveInactive.Checked = True Then LoadStuGrid()
    End Sub

    Private Sub StuProspect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuProspect.CheckedChanged
        If StuProspect.Checked = True Then LoadStuGrid()
    End Sub

    Private Sub StuAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuAll.CheckedChanged
        If StuAll.Checked = True Then LoadStuGrid()
    End Sub

#End Region

#Region " Class Tab Events "

    Private Sub btnGoToClass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGoToClass.Click
        ' The class ID goes into oGlobal.ClID before Classes is shown, so the Classes form can
        ' read which class to open.
        If ClassGrid.ActiveRow Is Nothing Then Exit Sub
        oGlobal.ClID = ClassGrid.ActiveRow.Cells("ClID").Value
        Call Classes.Show()
        Call MainMenuTabs.SelectTab(0)
        Call Me.Hide()
    End Sub

    ''' <summary>
    ''' A re-sort or a cell click clears the class type-ahead text and the shared KeyCnt.
    ''' </summary>
    Private Sub ClassGrid_AfterSortChange(ByVal sender As Object, ByVal e As BandEventArgs) Handles ClassGrid.AfterSortChange
        ClassKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub ClassGrid_ClickCell(ByVal sender As Object, ByVal e As ClickCellEventArgs) Handles ClassGrid.ClickCell
        ClassKeys.Text = ""
        KeyCnt = 0

        ' ClassGridRightClick is a flag that marks this click as a right-click. In that case a
        ' roster is shown instead of a plain selection, and the flag is cleared afterwards so the
        ' next normal click does nothing extra.
        If ClassGridRightClick Then
            ' A ClID of 0 marks a class row with no students, so a message is shown instead of an
            ' empty roster.
            If e.Cell.Row.Cells("ClID").Value = 0 Then
                Call MsgBox("There are no students in " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value, MsgBoxStyle.Information, "Show Class Roster")
            Else
                ' ClID and a caption built from type, level, day and start time are set on
                ' ClassRoster before ShowDialog, so the dialog has them when it opens. It is then
                ' disposed so the next roster starts fresh.
                ClassRoster.ClID = e.Cell.Row.Cells("ClID").Value
                ClassRoster.ClassName = " - " & e.Cell.Row.Cells("ClType").Value & " Level " & e.Cell.Row.Cells("ClLevel").Value & " on " & e.Cell.Row.Cells("ClDay").Value & " at " & e.Cell.Row.Cells("ClStart").Value
                Call ClassRoster.ShowDialog()
                Call ClassRoster.Dispose()
            End If
            ClassGridRightClick = False
        End If

    End Sub

    Private Sub ClassGrid_ClickCellButton(ByVal sender As Object, ByVal e As CellEventArgs) Handles ClassGrid.ClickCellButton
        ' Only the View button column opens the class.
        If e.Cell.Column.Key = "View" Then
            btnGoToClass_Click(sender, e)
        End If
    End Sub

    Private Sub ClassGrid_DoubleClickRow(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs) Handles ClassGrid.DoubleClickRow
        btnGoToClass_Click(sender, e)
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Each data row gets three decorations: a description tooltip on ClType, an orange waitlist
    ''' cell when anyone is waiting, and red ClType text when the class is full.
    ''' </summary>
    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        If e.Row.IsDataRow Then
            e.Row.Cells("ClType").ToolTipText = "Description: " & e.Row.Cells("ClDescription").Value

            ' ClWait may be DBNull, and it is checked before the numeric test so the comparison
            ' never sees a null.
            If Not IsDBNull(e.Row.Cells("ClWait").Value) Then
                If e.Row.Cells("ClWait").Value > 0 Then
                    e.Row.Cells("ClWait").Appearance.BackColor = Color.Orange
                    e.Row.Cells("ClWait").ActiveAppearance.BackColor = Color.Orange
                End If
            End If

            ' A class counts as full when its current count reaches or passes its maximum. For
            ' example, 10 enrolled with a maximum of 10 shows red.
            If e.Row.Cells("ClCur").Value >= e.Row.Cells("ClMax").Value Then
                e.Row.Cells("ClType").Appearance.ForeColor = System.Drawing.Color.Red
                e.Row.Cells("ClType").ActiveAppearance.ForeColor = System.Drawing.Color.Red
            End If

            ' The age column shows the lower and upper limits as a range, so 3 and 5 give "3 - 5".
            e.Row.Cells("Age").Value = e.Row.Cells("ClLAge").Value & " - " & e.Row.Cells("ClUAge").Value

        End If
    End Sub

    Private Sub ClassGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClassGrid.KeyDown

        ' Arrow and page keys end any class type-ahead, as in the student grid.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            ClassKeys.Text = ""
            KeyCnt = 0
        End If

        ' Enter opens the active class through the same oGlobal.ClID hand-off and form switch as
        ' btnGoToClass.
        If e.KeyCode = Keys.Enter AndAlso ClassGrid.ActiveRow IsNot Nothing Then
            oGlobal.ClID = ClassGrid.ActiveRow.Cells("CLID").Value
            Call Classes.Show()
            Call MainMenuTabs.SelectTab(0)
            Call Me.Hide()
        End If

    End Sub

#End Region

End Class

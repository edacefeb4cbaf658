' Handles the student, class and staff pick lists on the e-mail screen. Radio buttons refill the
' Student and Classes tables through their table adapters. Typing in a grid builds an uppercase
' prefix in that grid's keys box and jumps to the first row whose search column compares greater
' than or equal to it. One KeyCnt counter serves all three grids, so refills, sort changes, cell
' clicks, arrow or page keys and tab switches each clear it together with the matching keys box,
' keeping the count and the text in step. Selection handlers keep "Selected: n/total" labels
' current, and the To box has its separators normalized when it loses focus.
Partial Public Class EMailScrn
    Inherits System.Windows.Forms.Form

    Private Sub StuAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuAll.CheckedChanged
        ' Uses FillEMailAll, which takes no argument; the three handlers below call FillEMail with
        ' 0, 1 and 2 instead. Each one then rebuilds the label as zero selected out of the new row
        ' count and restarts the typed prefix.
        Me.StudentTableAdapter.FillEMailAll(Me.DB_MainMenu.Student)
        Me.TotalStudents.Text = "Selected: 0/" & Me.StudentGrid.Rows.Count.ToString
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0

    End Sub

    Private Sub StuActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuActive.CheckedChanged
        Me.StudentTableAdapter.FillEMail(Me.DB_MainMenu.Student, 0)
        Me.TotalStudents.Text = "Selected: 0/" & Me.StudentGrid.Rows.Count.ToString
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
        Me.StudentGrid.Focus()
    End Sub

    Private Sub StuInactive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuInactive.CheckedChanged
        Me.StudentTableAdapter.FillEMail(Me.DB_MainMenu.Student, 1)
        Me.TotalStudents.Text = "Selected: 0/" & Me.StudentGrid.Rows.Count.ToString
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
        Me.StudentGrid.Focus()
    End Sub

    Private Sub StuProspect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuProspect.CheckedChanged
        Me.StudentTableAdapter.FillEMail(Me.DB_MainMenu.Student, 2)
        Me.TotalStudents.Text = "Selected: 0/" & Me.StudentGrid.Rows.Count.ToString
        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
        Me.StudentGrid.Focus()
    End Sub
    ''' <summary>
    ''' Clears the sort first so exactly one column is ever sorted. The False argument makes that
    ''' column ascending, and StudentGrid_KeyPress searches only when StuName or DateReg shows an
    ''' ascending indicator.
    ''' </summary>
    Private Sub StuRegSort_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles StuRegSort.CheckedChanged
        Me.StudentGrid.DisplayLayout.Bands(0).SortedColumns.Clear()
        If Me.StuRegSort.Checked = True Then
            Me.StudentGrid.DisplayLayout.Bands(0).SortedColumns.Add(Me.StudentGrid.DisplayLayout.Bands(0).Columns("DateReg"), False)
        Else
            Me.StudentGrid.DisplayLayout.Bands(0).SortedColumns.Add(Me.StudentGrid.DisplayLayout.Bands(0).Columns("StuName"), False)
        End If

        Me.StuKeys.Text = ""
        Me.KeyCnt = 0
        Me.StudentGrid.Focus()
    End Sub
    Private Sub StudentGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StudentGrid.KeyPress

        ' Only letters, digits, apostrophe, hyphen, parentheses and space extend the prefix,
        ' upper-cased so it can be compared with upper-cased cell text. For example, typing "m"
        ' then "c" leaves StuKeys as "MC" and KeyCnt as 2.
        If Char.IsLetterOrDigit(e.KeyChar) _
          Or e.KeyChar = "'" _
          Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then

            Me.KeyCnt += 1

            ' On the first key after a reset, the text box is replaced rather than appended to, so
            ' any leftover text is discarded.
            If Me.KeyCnt = 1 Then
                Me.StuKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                Me.StuKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = vbBack Then
            ' The length check keeps KeyCnt from dropping below the text length on an empty box.
            ' After a backspace the search still runs with the shorter prefix.
            If Me.StuKeys.Text.Length > 0 Then
                Me.StuKeys.Text = Mid(Me.StuKeys.Text, 1, Me.StuKeys.Text.Length - 1)
                Me.KeyCnt -= 1
            End If
        Else
            ' Any other key returns before the search runs, leaving the prefix and the current row
            ' unchanged.
            e.KeyChar = ""
            Return
        End If

        ' Because the rows are in ascending order, the first row that is greater than or equal to
        ' the prefix is where the prefix would sort. With ADAMS, BAKER and BROWN and the prefix
        ' "BR", both ADAMS and "BA" compare less, so BROWN is chosen. If no row qualifies, nothing
        ' moves.
        If StudentGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then

            If Me.StudentGrid.DisplayLayout.Bands(0).Columns("StuName").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then

                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In StudentGrid.Rows

                    If r.Cells("StuName").Value.ToString.ToUpper >= Me.StuKeys.Text Then
                        ' Set the active row and scroll it into view.
                        StudentGrid.Selected.Rows.Clear()
                        ' Clearing the selection first leaves the found row as the only selected
                        ' row, and it becomes the active row as well.
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)

                        StudentGrid.ActiveRow = r
                        r.Selected = True
                        Exit For
                    End If
                Next

            ElseIf Me.StudentGrid.DisplayLayout.Bands(0).Columns("DateReg").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In StudentGrid.Rows

                    ' This compares the date's string form with the typed text, so matches follow
                    ' the date's text format, not its value.
                    If r.Cells("DateReg").Value.ToString.ToUpper >= Me.StuKeys.Text Then
                        ' Set the active row and scroll it into view.
                        StudentGrid.Selected.Rows.Clear()
                        StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)

                        StudentGrid.ActiveRow = r
                        r.Selected = True
                        Exit For
                    End If
                Next
            End If


        End If
    End Sub

    ''' <summary>
    ''' Selects every row. The count label is refreshed by ClassGrid_AfterSelectChange.
    ''' </summary>
    Private Sub btnSelectClasses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectClasses.Click
        For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.ClassGrid.Rows
            r.Selected = True
        Next

    End Sub

    Private Sub ClassGrid_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ClassGrid.AfterSelectChange
        Me.TotalClasses.Text = "Selected: " & Me.ClassGrid.Selected.Rows.Count.ToString & "/" _
                    & Me.ClassGrid.Rows.Count.ToString

    End Sub

    ''' <summary>
    ''' A new sort order makes the typed prefix meaningless, so the search restarts.
    ''' </summary>
    Private Sub ClassGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles ClassGrid.AfterSortChange
        Me.ClassKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub ClassGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles ClassGrid.ClickCell
        Me.ClassKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout
    End Sub

    ''' <summary>
    ''' Moving by arrow or page keys moves the position away from the typed prefix, so the next
    ''' letter starts a new prefix.
    ''' </summary>
    Private Sub ClassGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ClassGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            Me.ClassKeys.Text = ""
            Me.KeyCnt = 0
        End If
    End Sub

    Private Sub ClassGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassGrid.KeyPress

        If Char.IsLetterOrDigit(e.KeyChar) _
            Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" _
            Or e.KeyChar = ")" Or e.KeyChar = " " Then

            Me.KeyCnt += 1

            If Me.KeyCnt = 1 Then
                Me.ClassKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                Me.ClassKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = vbBack Then
            If Me.ClassKeys.Text.Length > 0 Then
                Me.ClassKeys.Text = Mid(Me.ClassKeys.Text, 1, Me.ClassKeys.Text.Length - 1)
                Me.KeyCnt -= 1
            End If
        Else
            e.KeyChar = ""
            Return
        End If

        ' No sort check is made here. The scan returns the first row whose ClType is greater than
        ' or equal to the prefix, which matches the prefix only when the rows are in ClType order.
        If Me.ClClass.Checked = True Then

            For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In ClassGrid.Rows

                If r.Cells("ClType").Value.ToString.ToUpper >= Me.ClassKeys.Text Then
                    ' Set the active row and scroll it into view.
                    ClassGrid.Selected.Rows.Clear()

                    ClassGrid.ActiveRow = r

                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)

                    r.Selected = True
                    Exit For
                End If
            Next
        ElseIf Me.ClDayTime.Checked = True Then
            ' Maps the prefix to a day number from 1 to 7. "T" gives 2, while "TH" gives 4, and
            ' "S" gives 6, while "SU" gives 7. Text that matches no case leaves DayNo at its
            ' previous value, so the search reuses the last day.
            Select Case Me.ClassKeys.Text
                Case "M", "MO", "MON"
                    Me.DayNo = 1
                Case "T", "TU", "TUE"
                    Me.DayNo = 2
                Case "W", "WE", "WED"
                    Me.DayNo = 3
                Case "TH", "THU", "THR"
                    Me.DayNo = 4
                Case "F", "FR", "FRI"
                    Me.DayNo = 5
                Case "S", "SA", "SAT"
                    Me.DayNo = 6
                Case "SU", "SUN"
                    Me.DayNo = 7
            End Select

            For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In ClassGrid.Rows

                ' This is a numeric comparison. With DayNo 4 and rows for days 1, 2, 3 and 5, the
                ' row for day 5 is selected.
                If r.Cells("ClDayNo").Value >= DayNo Then
                    ' Set the active row and scroll it into view.
                    ClassGrid.Selected.Rows.Clear()
                    ClassGrid.ActiveRow = r
                    ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                    r.Selected = True
                    Exit For
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Reloads Classes with a different adapter query than ClDayTime uses, then resets the prefix
    ''' for the other search mode.
    ''' </summary>
    Private Sub ClClass_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClClass.CheckedChanged
        Me.ClassesTableAdapter.FillBy0(Me.DB_MainMenu.Classes)
        Me.ClassKeys.Text = ""
        Me.KeyCnt = 0
        Me.ClassGrid.Focus()
    End Sub

    Private Sub ClDayTime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClDayTime.CheckedChanged
        Me.ClassesTableAdapter.FillBy2(Me.DB_MainMenu.Classes)
        Me.ClassKeys.Text = ""
        Me.KeyCnt = 0
        Me.ClassGrid.Focus()
    End Sub

    ''' <summary>
    ''' This handler is wired to btnAddStaff.Click and selects every staff row. TotalStaff is
    ''' refreshed by StaffGrid_AfterSelectChange.
    ''' </summary>
    Private Sub btnSelectStaff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStaff.Click
        For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.StaffGrid.Rows
            r.Selected = True
        Next

    End Sub

    Private Sub StaffGrid_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles StaffGrid.AfterSelectChange
        Me.TotalStaff.Text = "Selected: " & Me.StaffGrid.Selected.Rows.Count.ToString & "/" _
                    & Me.StaffGrid.Rows.Count.ToString

    End Sub

    Private Sub StaffGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles StaffGrid.AfterSortChange
        Me.StaffKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub StaffGrid_ClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StaffGrid.ClickCell
        Me.StaffKeys.Text = ""
        Me.KeyCnt = 0
    End Sub

    Private Sub StaffGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StaffGrid.InitializeLayout


    End Sub

    ''' <summary>
    ''' Fills the display column Type from the StaffType code for data rows only. Codes outside 0 to
    ''' 4 leave Type unchanged.
    ''' </summary>
    Private Sub StaffGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StaffGrid.InitializeRow
        If e.Row.IsDataRow Then
            Select Case e.Row.Cells("StaffType").Value
                Case 0
                    e.Row.Cells("Type").Value = "Teacher"
                Case 1
                    e.Row.Cells("Type").Value = "Assistant"
                Case 2
                    e.Row.Cells("Type").Value = "Office Staff"
                Case 3
                    e.Row.Cells("Type").Value = "Volunteer"
                Case 4
                    e.Row.Cells("Type").Value = "Other"
            End Select
        End If
    End Sub

    Private Sub StaffGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StaffGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            Me.StaffKeys.Text = ""
            Me.KeyCnt = 0
        End If
    End Sub

    Private Sub StaffGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StaffGrid.KeyPress

        Dim Rw As Integer

        If Char.IsLetterOrDigit(e.KeyChar) _
            Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" _
            Or e.KeyChar = ")" Or e.KeyChar = " " Then

            Me.KeyCnt += 1

            If Me.KeyCnt = 1 Then
                Me.StaffKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                Me.StaffKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = vbBack Then
            If Me.StaffKeys.Text.Length > 0 Then
                Me.StaffKeys.Text = Mid(Me.StaffKeys.Text, 1, Me.StaffKeys.Text.Length - 1)
                Me.KeyCnt -= 1
            End If
        Else
            e.KeyChar = ""
            Return
        End If

        ' Searches by index, and only when StaffName is sorted ascending. Any other sorted column
        ' leaves the position where it is.
        If StaffGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If Me.StaffGrid.DisplayLayout.Bands(0).Columns("StaffName").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Rw = 0 To StaffGrid.Rows.Count - 1
                    If StaffGrid.Rows(Rw).Cells("StaffName").Value.ToString.ToUpper >= Me.StaffKeys.Text Then
                        ' Set the active row and scroll it into view.
                        StaffGrid.Selected.Rows.Clear()
                        StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(StaffGrid.Rows(Rw))

                        StaffGrid.ActiveRow = StaffGrid.Rows(Rw)

                        StaffGrid.Rows(Rw).Selected = True
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Commas become semicolons first, so that both separators then turn into EMailChr followed by
    ''' a space. If EMailChr is ",", "a,b; c" becomes "a;b; c", then "a, b,  c", and the final pass
    ''' gives "a, b, c".
    ''' </summary>
    Private Sub ToList_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToList.LostFocus
        Dim FixSep As String
        FixSep = oGlobal.School.EMailChr & " "

        Me.ToList.Text = Me.ToList.Text.Replace(",", ";").Replace(";", FixSep).Replace("  ", " ")
    End Sub

    ''' <summary>
    ''' Resets the shared counter on every tab change and focuses the new tab's grid so typing
    ''' searches it straight away. Index 3 only resets the counter.
    ''' </summary>
    Private Sub EMailAddrTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMailAddrTab.SelectedIndexChanged
        Me.KeyCnt = 0

        Select Case Me.EMailAddrTab.SelectedIndex
            Case 0
                Me.AcctKeys.Text = ""
                Me.AccountGrid.Focus()
            Case 1
                Me.StuKeys.Text = ""
                Me.StudentGrid.Focus()
            Case 2
                Me.ClassKeys.Text = ""
                Me.ClassGrid.Focus()
            Case 4
                Me.StaffKeys.Text = ""
                Me.StaffGrid.Focus()
        End Select

    End Sub
End Class

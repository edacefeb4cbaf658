''' <summary>
''' A dialog for choosing one staff member: the caller may set ID beforehand to preselect that row,
''' and reads ID back after an OK result. On load it fills the grid, sorts it ascending by StaffName
''' and selects the row whose StaffID equals ID. Clicking a cell button or pressing Enter on the
''' active row stores that row's StaffID in ID and closes with OK, while Cancel closes without
''' changing ID. Typed characters build an uppercase prefix in EKeys, which jumps to the first
''' matching name, and KeyCnt counts those characters; cell clicks and navigation keys reset both.
''' </summary>
Public Class FindStaff
    Public ID As Integer
    Dim KeyCnt As Integer
    Private Sub FindStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fonts are only ever shrunk, never enlarged, when the global scale is below 1.
        If oGlobal.FontScale < 1 Then
            Dim ctrlX
            For Each ctrlX In Me.Controls
                ctrlX.font = New Font(CStr(ctrlX.font.name), ctrlX.font.size * oGlobal.FontScale)
            Next

        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StaffTableAdapter.Fill(DB_MainMenu.Staff)
        KeyCnt = 0
        EKeys.Text = ""
        StaffGrid.Visible = True

        ' The search in StaffGrid_KeyPress only runs while this ascending indicator is set, so the
        ' rows must be in name order.
        StaffGrid.DisplayLayout.Bands(0).SortedColumns("StaffName").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        For Each Row As Infragistics.Win.UltraWinGrid.UltraGridRow In StaffGrid.Rows
            ' If no row matches ID, no row is selected or scrolled to.
            If Row.Cells("StaffID").Value = ID Then
                StaffGrid.ActiveRow = Row
                StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                Row.Selected = True
                Exit For
            End If
        Next
        StaffGrid.Focus()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub StaffGrid_ClickCell(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StaffGrid.ClickCell
        EKeys.Text = ""
        KeyCnt = 0
    End Sub
    Private Sub StaffGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StaffGrid.ClickCellButton
        ID = e.Cell.Row.Cells("StaffID").Value
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    Private Sub StaffGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StaffGrid.KeyDown
        ' Moving by arrow or page keys discards the typed prefix, so the next keystroke starts a
        ' fresh search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            EKeys.Text = ""
            KeyCnt = 0
        End If
        If e.KeyCode = Keys.Enter AndAlso StaffGrid.ActiveRow IsNot Nothing Then
            ID = StaffGrid.ActiveRow.Cells("StaffID").Value
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub StaffGrid_KeyPress(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StaffGrid.KeyPress
        ' Any character outside this set and Backspace is blanked and skips the search.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or _
            e.KeyChar = "," Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            ' The first character replaces the box contents instead of appending, so leftover text
            ' never becomes part of a new prefix.
            If KeyCnt = 1 Then
                EKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                EKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = ControlChars.Back Then
            If EKeys.Text.Length > 0 Then
                EKeys.Text = Mid(EKeys.Text, 1, EKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = ""
            Exit Sub
        End If

        If StaffGrid.DisplayLayout.Bands(0).Columns("StaffName").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then   'Only Search if sorted
            For Each Row As Infragistics.Win.UltraWinGrid.UltraGridRow In StaffGrid.Rows
                ' This selects the first row whose uppercased name sorts at or after the prefix,
                ' for example "SMZ" over ADAMS, SMITH, SNOW selects SNOW. If the prefix sorts
                ' after every name, the selection is left unchanged.
                If Row.Cells("StaffName").Value.ToString.ToUpper >= EKeys.Text Then

                    StaffGrid.Selected.Rows.Clear()
                    StaffGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                    StaffGrid.ActiveRow = Row
                    Row.Selected = True
                    Exit For
                End If
            Next
        End If
    End Sub

End Class

''' <summary>
''' A pick-list dialog that fills a grid with accounts filtered by a status radio button, lets the
''' user type to jump to the first account name at or after the typed text, and returns the chosen
''' account by writing its AcctID to oGlobal.POSAcctID before closing. LoadAcctGrid is the single
''' refill path, called on Load and from each radio button's CheckedChanged handler, and it also
''' clears the typed-search buffer. That buffer lives in the AcctKeys label with KeyCnt counting its
''' characters, and it is cleared again on sort changes and navigation keys. InitializeRow turns the
''' numeric Status into coloured text in AStatus. Cancel closes without touching POSAcctID.
''' </summary>
Public Class POSAccount

    ''' <summary>
    ''' Counts characters typed into the search buffer and tracks AcctKeys.Text length; it is reset
    ''' to 0 on reload, sort change and Up/Down/PageUp/PageDown.
    ''' </summary>
    Private KeyCnt As Integer = 0

    Private Sub LoadAcctGrid()

        If AcctActive.Checked = True Then
            ' The status codes passed to FillBy2 (0, 1, 2) are the same values InitializeRow
            ' labels Active, Inactive and Prospect.
            AccountTableAdapter.FillBy2(DB_MainMenu.Account, 0)
        ElseIf AcctInactive.Checked = True Then
            AccountTableAdapter.FillBy2(DB_MainMenu.Account, 1)
        ElseIf AcctActiveInactive.Checked = True Then
            AccountTableAdapter.FillBy3(DB_MainMenu.Account)
        ElseIf AcctProspect.Checked = True Then
            AccountTableAdapter.FillBy2(DB_MainMenu.Account, 2)
        Else
            ' Reached when AcctAll is checked, or when none of the other four buttons is.
            AccountTableAdapter.FillBy1(DB_MainMenu.Account)
        End If

        ' Read after the fill, so the count matches the current filter.
        TotalAccounts.Text = "Total Accounts: " & AccountGrid.Rows.Count.ToString
        If oGlobal.School.HideAcct = True Then
            TotalAccounts.Visible = False
        Else
            TotalAccounts.Visible = True
        End If

        KeyCnt = 0
        AcctKeys.Text = ""
        AccountGrid.Focus()

    End Sub

    Private Sub POSAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'adjust size for SD users
        If oGlobal.FontScale < 1 Then
            For Each ctrl As Object In Controls
                ' Font access is late-bound on each control; for example, FontScale 0.8 turns a
                ' size 10 font into size 8.
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize < 1 Then
            ' For example, ScreenSize 0.75 gives a 480 by 360 form.
            Width = 640 * oGlobal.ScreenSize
            Height = 480 * oGlobal.ScreenSize
        End If

        'center form
        CenterToParent()
        'set form color
        Me.BackColor = oGlobal.ColorDialog

        ' Must be set before any fill, including the one triggered by the next line.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' If this changes the value, it raises AcctActive_CheckedChanged, which also calls
        ' LoadAcctGrid.
        AcctActive.Checked = True

        LoadAcctGrid()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub AccountGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles AccountGrid.AfterSortChange
        AcctKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub AccountGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AccountGrid.KeyDown

        ' Navigation moves away from the match, so the next typed character starts a fresh search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            AcctKeys.Text = ""
            KeyCnt = 0
        ElseIf e.KeyCode = Keys.Enter Then
            'Return Key was Pressed
            If AccountGrid.ActiveRow Is Nothing Then Exit Sub
            oGlobal.POSAcctID = AccountGrid.ActiveRow.Cells("AcctID").Value
            Close()
        End If

    End Sub

    Private Sub AccountGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AccountGrid.KeyPress

        ' Only these characters extend the buffer, upper-cased so the comparison below ignores
        ' case.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                AcctKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                AcctKeys.Text += Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            'Backspace was Pressed
            If AcctKeys.Text.Length > 0 Then
                ' Mid is 1-based, so this drops the last character, e.g. "SMI" becomes "SM".
                AcctKeys.Text = Mid(AcctKeys.Text, 1, (AcctKeys.Text.Length - 1))
                KeyCnt -= 1
            End If
        Else
            ' Any other character is swallowed and the search below is skipped.
            e.KeyChar = ChrW(0)   'surpress other keys!
            Exit Sub
        End If

        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
            ' Rows are checked in grid order and the first whose upper-cased name sorts at or
            ' after the buffer wins; with rows SANDS and SMITH and buffer "SM", SMITH is chosen.
            ' An empty buffer matches the first row, and if no row qualifies the selection stays
            ' as it was.
            If row.Cells("AcctName").Value.ToString.ToUpper >= AcctKeys.Text Then
                AccountGrid.Selected.Rows.Clear()
                AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                AccountGrid.ActiveRow = row
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    Private Sub AccountGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AccountGrid.ClickCellButton

        ' Only the Select button column returns an account; other cell buttons are ignored.
        If e.Cell.Column.Key = "Select" Then
            oGlobal.POSAcctID = e.Cell.Row.Cells("AcctID").Value
            Close()
        End If

    End Sub

    Private Sub AccountGrid_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles AccountGrid.DoubleClickCell
        oGlobal.POSAcctID = e.Cell.Row.Cells("AcctID").Value
        Close()
    End Sub

    Private Sub AccountGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AccountGrid.InitializeLayout
    End Sub

    Private Sub AccountGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AccountGrid.InitializeRow
        If e.Row.Cells.Count > 0 Then
            ' Status values other than 0, 1 or 2 leave AStatus as loaded.
            Select Case e.Row.Cells("Status").Value
                Case 0
                    e.Row.Cells("AStatus").Value = "Active"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorActive
                Case 1
                    e.Row.Cells("AStatus").Value = "Inactive"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorInactive
                Case 2
                    e.Row.Cells("AStatus").Value = "Prospect"
                    e.Row.Cells("AStatus").Appearance.ForeColor = oGlobal.ColorProspect
            End Select
        End If
    End Sub

    Private Sub AcctActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctActive.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so each handler reloads only
        ' for the newly checked button, giving one load per switch.
        If AcctActive.Checked = True Then
            LoadAcctGrid()
        End If
    End Sub
    Private Sub AcctInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctInactive.CheckedChanged
        If AcctInactive.Checked = True Then
            LoadAcctGrid()
        End If
    End Sub
    Private Sub AcctActiveInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctActiveInactive.CheckedChanged
        If AcctActiveInactive.Checked = True Then
            LoadAcctGrid()
        End If
    End Sub
    Private Sub AcctProspect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctProspect.CheckedChanged
        If AcctProspect.Checked = True Then
            LoadAcctGrid()
        End If
    End Sub
    Private Sub AcctAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctAll.CheckedChanged
        If AcctAll.Checked = True Then
            LoadAcctGrid()
        End If
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With no active row, OK does nothing and the dialog stays open.
        If AccountGrid.ActiveRow Is Nothing Then Exit Sub
        oGlobal.POSAcctID = AccountGrid.ActiveRow.Cells("AcctID").Value
        Close()
    End Sub

End Class

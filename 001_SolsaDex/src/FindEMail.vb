''' <summary>
''' Lets the user pick an account or a student that has a non-empty e-mail address and hands the
''' chosen record's ID back to the caller. The caller sets Acct before showing the form, which
''' decides which grid is visible. ID is only meaningful when the dialog closes with OK. Typing in
''' the visible grid builds an upper-case prefix in EKeys. When the EMail column is sorted
''' ascending, the grid jumps to the first visible row at or after that prefix. Navigation keys and
''' cell clicks clear the prefix, and Enter or a cell button confirms the active row.
''' </summary>
Public Class FindEMail
    Public Acct As Boolean
    ''' <summary>
    ''' Holds AcctID or StuID of the chosen row, depending on Acct.
    ''' </summary>
    Public ID As Integer
    ''' <summary>
    ''' Counts the characters in the type-ahead prefix; a value of 1 tells KeyPress to replace EKeys
    ''' rather than append.
    ''' </summary>
    Dim KeyCnt As Integer
    
    Private Sub AddMailCode_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fonts are only ever shrunk; a scale above 1 leaves them unchanged. For example, size 10
        ' at scale 0.8 becomes 8.
        If oGlobal.FontScale < 1.0 Then

            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next

        End If

        ' A 400 by 300 form at 1.25 becomes 500 by 375, and it is centred only after resizing.
        If oGlobal.ScreenSize <> 1.0 Then

            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()


        ' Connection strings are set before the fills below so that both adapters query the
        ' configured database.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' Both tables are loaded whichever mode is shown, so switching Acct needs no reload.
        AccountTableAdapter.FillBy1(DB_MainMenu.Account)
        StudentTableAdapter.FillBy1(DB_MainMenu.Student)

        KeyCnt = 0
        EKeys.Text = ""
        If Acct Then
            Me.Text = "Lookup Account EMail"
            AcctGrid.Visible = True
            StuGrid.Visible = False
            AcctGrid.Focus()
        Else
            Me.Text = "Lookup Student EMail"
            StuGrid.Visible = True
            AcctGrid.Visible = False
            StuGrid.Focus()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AcctGrid_ClickCell(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles AcctGrid.ClickCell
        EKeys.Text = ""
        KeyCnt = 0

    End Sub

    Private Sub AcctGrid_ClickCellButton(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctGrid.ClickCellButton

        ' Takes AcctID from the row of the clicked cell, whichever cell's button was pressed.
        ID = e.Cell.Row.Cells("AcctID").Value
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub AcctGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AcctGrid.InitializeRow

        ' Rows whose EMail is null or empty are hidden, and the type-ahead search skips hidden
        ' rows. The DBNull test comes first so the comparison with "" never sees a null.
        If e.Row.IsDataRow Then

            If IsDBNull(e.Row.Cells("EMail").Value) Then
                e.Row.Hidden = True

            ElseIf e.Row.Cells("EMail").Value = "" Then
                e.Row.Hidden = True

            End If

        End If
    End Sub

    Private Sub AcctGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AcctGrid.KeyDown

        ' Moving with arrow or page keys discards the prefix, so the next typed character starts a
        ' fresh search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            EKeys.Text = ""
            KeyCnt = 0
        ElseIf e.KeyCode = Keys.Enter AndAlso AcctGrid.ActiveRow IsNot Nothing Then
            ID = AcctGrid.ActiveRow.Cells("AcctID").Value
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub AcctGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AcctGrid.KeyPress

        ' Only letters, digits, "." and "@" extend the prefix, and they are upper-cased to match
        ' the upper-cased EMail values.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "@" Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                EKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                EKeys.Text += Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            ' Backspace on an empty prefix is ignored, so KeyCnt cannot go below zero.
            If EKeys.Text.Length > 0 Then
                EKeys.Text = Mid(EKeys.Text, 1, EKeys.Text.Length - 1)
                KeyCnt += -1
            End If
        Else
            ' Any other character is swallowed and no search is done.
            e.KeyChar = ChrW(0)
            Exit Sub
        End If

        ' Rows are scanned in display order, which matches the prefix order only when sorted
        ' ascending. For prefix "JO" and rows ANN@, JANE@, JOHN@, the first row that is >= "JO" is
        ' JOHN@. In any other sort order, no jump is made.
        If AcctGrid.DisplayLayout.Bands(0).Columns("EMail").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
            Dim i4 As Infragistics.Win.UltraWinGrid.UltraGridRow
            For Each i4 In AcctGrid.Rows
                If Not i4.Hidden AndAlso i4.Cells("EMail").Value.ToString.ToUpper >= EKeys.Text Then
                    ' Clears earlier selections so only the matched row ends up highlighted.
                    AcctGrid.Selected.Rows.Clear()
                    Me.AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(i4)
                    AcctGrid.ActiveRow = i4
                    i4.Selected = True
                    Exit For
                End If
            Next
        Else
            Exit Sub
        End If
    End Sub

    Private Sub StuGrid_ClickCell(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StuGrid.ClickCell
        EKeys.Text = ""
        KeyCnt = 0

    End Sub

    Private Sub StuGrid_ClickCellButton(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuGrid.ClickCellButton

        ' Mirrors the account grid but returns StuID.
        ID = e.Cell.Row.Cells("StuID").Value
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub StuGrid_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StuGrid.InitializeRow

        ' Same hiding rule as the account grid: null or empty EMail rows are hidden, null tested
        ' first.
        If e.Row.IsDataRow Then

            If IsDBNull(e.Row.Cells("EMail").Value) Then
                e.Row.Hidden = True
            ElseIf e.Row.Cells("EMail").Value = "" Then
                e.Row.Hidden = True
            End If

        End If
    End Sub

    Private Sub StuGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StuGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            EKeys.Text = ""
            KeyCnt = 0
        ElseIf e.KeyCode = Keys.Enter AndAlso StuGrid.ActiveRow IsNot Nothing Then
            ' Enter returns the active student's StuID and closes with OK; nothing happens if no
            ' row is active.
            ID = StuGrid.ActiveRow.Cells("StuID").Value
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub StuGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StuGrid.KeyPress

        ' Type-ahead for students follows the same rules as AcctGrid_KeyPress.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "@" Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                EKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                EKeys.Text += Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            If EKeys.Text.Length > 0 Then
                EKeys.Text = Mid(EKeys.Text, 1, EKeys.Text.Length - 1)
                KeyCnt += -1
            End If
        Else
            e.KeyChar = ChrW(0)
            Exit Sub
        End If

        ' Jumps to the first visible student whose upper-cased EMail is >= the prefix, but only
        ' while EMail is sorted ascending.
        If StuGrid.DisplayLayout.Bands(0).Columns("EMail").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
            Dim i4 As Infragistics.Win.UltraWinGrid.UltraGridRow
            For Each i4 In StuGrid.Rows
                If Not i4.Hidden AndAlso i4.Cells("EMail").Value.ToString.ToUpper >= EKeys.Text Then
                    StuGrid.Selected.Rows.Clear()
                    Me.StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(i4)
                    StuGrid.ActiveRow = i4
                    i4.Selected = True
                    Exit For
                End If
            Next
        Else
            Exit Sub
        End If

    End Sub

    Private Sub StuGrid_InitializeLayout(ByVal sender As System.Object, _
                                         ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuGrid.InitializeLayout

    End Sub
End Class

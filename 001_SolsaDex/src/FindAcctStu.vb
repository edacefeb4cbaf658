' A dialog that lets the user pick one account or one student from a grid and return its ID. The
' caller sets Acct to choose the mode and ID to preselect a row. Load copies the main menu's
' matching filter choice into optSelect, whose ValueChanged handler fills the visible grid through
' a table adapter. Load then highlights the row whose ID matches. Typing builds an upper-case
' prefix in EKeys, tracked by KeyCnt, that jumps to the first row whose name sorts at or after it.
' Enter on the active row or a click on a cell button stores that row's ID in ID and closes with
' OK.
Imports Infragistics.Win.UltraWinGrid
Public Class FindAcctStu

    Public Acct As Boolean              'Find Account instead of Student
    Public ID As Integer                'Acct or Student ID - passed back for selection
    Private KeyCnt As Integer           'Number of characters typed in non-numeric field

    Private Sub FindAcctStu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk: each control's font is rebuilt at its size times FontScale,
        ' so a 10 pt font at a FontScale of 0.8 becomes 8 pt. ctl is late-bound Object, so the
        ' font member is resolved at run time.
        If FontScale < 1 Then
            Dim ctl As Object
            For Each ctl In Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * FontScale)
            Next ctl
        End If
        If ScreenSize <> 1 Then
            Me.Width = Me.Width * ScreenSize
            Me.Height = Me.Height * ScreenSize
        End If
        CenterToParent()

        ' Both adapters get the connection string before optSelect is set below, because the fills
        ' in optSelect_ValueChanged use these connections.
        AccountTableAdapter.Connection.ConnectionString = ConnectionString
        StudentTableAdapter.Connection.ConnectionString = ConnectionString
        KeyCnt = 0
        EKeys.Text = ""

        ' In account mode lblName lists the selected account's students, which is why lblAcctStu
        ' reads "Students". In student mode it shows the student's account.
        If Acct Then
            'Account search
            If MainMenu.AcctActive.Checked Then
                optSelect.CheckedIndex = 0
            ElseIf MainMenu.AcctInactive.Checked Then
                optSelect.CheckedIndex = 1
            ElseIf MainMenu.AcctActiveInactive.Checked Then
                optSelect.CheckedIndex = 2
            ElseIf MainMenu.AcctProspect.Checked Then
                optSelect.CheckedIndex = 3
            ElseIf MainMenu.AcctAll.Checked Then
                optSelect.CheckedIndex = 4
            End If

            Me.Text = "Find Account"
            FindFrame.Text = "Accounts"
            lblAcctStu.Text = "Students"
            AcctGrid.Visible = True
            StuGrid.Visible = False

            ' Finds the row the caller asked for by ID. If no row matches, nothing is selected,
            ' but the grid still takes focus.
            For Each row As UltraGridRow In AcctGrid.Rows
                If row.Cells("AcctID").Value = ID Then
                    'Need to select row for Key movement
                    AcctGrid.ActiveRow = row
                    AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                    row.Selected = True
                    Exit For
                End If
            Next
            AcctGrid.Focus()
            Exit Sub
        End If

        'Student search
        If MainMenu.StuActive.Checked Then
            optSelect.CheckedIndex = 0
        ElseIf MainMenu.StuInactive.Checked Then
            optSelect.CheckedIndex = 1
        ElseIf MainMenu.StuActiveInactive.Checked Then
            optSelect.CheckedIndex = 2
        ElseIf MainMenu.StuProspect.Checked Then
            optSelect.CheckedIndex = 3
        ElseIf MainMenu.StuAll.Checked Then
            optSelect.CheckedIndex = 4
        End If

        Me.Text = "Find Student"
        FindFrame.Text = "Students"
        lblAcctStu.Text = "Account"
        StuGrid.Visible = True
        AcctGrid.Visible = False

        For Each row As UltraGridRow In StuGrid.Rows
            If row.Cells("StuID").Value = ID Then
                'Need to select row for Key movement
                StuGrid.ActiveRow = row
                StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                row.Selected = True
                Exit For
            End If
        Next
        StuGrid.Focus()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub AcctGrid_AfterRowActivate(sender As System.Object, e As System.EventArgs) Handles AcctGrid.AfterRowActivate
        ' getAcctStuNames returns a count and leaves the first names in m_StuFName. They are
        ' joined with ", " and the trailing separator is cut off. For example, "Ann" and "Bo" give
        ' "Ann, Bo, ", which is 9 characters, so Left keeps 7 and the label reads "Ann, Bo". A
        ' count of 0 makes the loop run from 0 to -1, so the label stays empty.
        Dim A As New _accountManager
        lblName.Text = ""
        Dim i As Integer
        Dim Cnt As Integer = A.getAcctStuNames(CInt(AcctGrid.ActiveRow.Cells("AcctID").Value)) - 1
        For i = 0 To Cnt
            lblName.Text &= A.m_StuFName(i) & ", "
        Next
        If lblName.Text.Length > 2 Then lblName.Text = Microsoft.VisualBasic.Left(lblName.Text, lblName.Text.Length - 2)
    End Sub

    Private Sub AcctGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles AcctGrid.ClickCell
        EKeys.Text = ""         'Make sure that ClickCellButton works w/o reset confusion (If key pressed before click
        KeyCnt = 0              'Then need to clear keys and reset count
    End Sub

    Private Sub AcctGrid_ClickCellButton(sender As System.Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AcctGrid.ClickCellButton
        ' The ID comes from the row that owns the clicked button, not from the active row.
        ID = CInt(e.Cell.Row.Cells("AcctID").Value)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub AcctGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles AcctGrid.KeyDown
        ' Moving with the navigation keys drops the typed prefix, so the next letter starts a
        ' fresh search instead of extending the old one.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            EKeys.Text = ""         'Make sure that ClickCellButton works w/o reset confusion (If key pressed before click
            KeyCnt = 0              'Then need to clear keys and reset count
        End If
        ' Enter accepts the active row. The Nothing check stops this from failing when no row is
        ' active.
        If e.KeyCode = Keys.Enter AndAlso AcctGrid.ActiveRow IsNot Nothing Then
            ID = CInt(AcctGrid.ActiveRow.Cells("AcctID").Value)
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub AcctGrid_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles AcctGrid.KeyPress
        ' Letters, digits, apostrophe, comma and space extend the prefix. The first key replaces
        ' whatever EKeys held, so typing s then m gives "S" and then "SM".
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "," Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                EKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                EKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            If EKeys.Text.Length > 0 Then
                EKeys.Text = Mid(EKeys.Text, 1, EKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other key is swallowed by setting it to Chr(0), and the method returns without
            ' searching.
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        ' Takes the first row whose upper-cased name is greater than or equal to the prefix. With
        ' rows "SANDS" and "SMITH" and prefix "SM", the scan stops at SMITH, so it lands on the
        ' right row only when the rows are in name order. An empty prefix matches the first row. A
        ' prefix beyond every name leaves the selection unchanged.
        For Each row As UltraGridRow In AcctGrid.Rows
            If (row.Cells("AcctName").Value).ToString.ToUpper >= EKeys.Text Then
                ' The old selection is cleared so only the jumped-to row stays selected.
                AcctGrid.Selected.Rows.Clear()
                AcctGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                AcctGrid.ActiveRow = row
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    Private Sub StuGrid_AfterRowActivate(sender As System.Object, e As System.EventArgs) Handles StuGrid.AfterRowActivate
        ' In student mode the label shows the active student's account name.
        lblName.Text = CStr(StuGrid.ActiveRow.Cells("AcctName").Value)
    End Sub

    Private Sub StuGrid_ClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StuGrid.ClickCell
        EKeys.Text = ""         'Make sure that ClickCellButton works w/o reset confusion (If key pressed before click
        KeyCnt = 0              'Then need to clear keys and reset count
    End Sub


    Private Sub StuGrid_ClickCellButton(sender As System.Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuGrid.ClickCellButton
        ' Same as the account grid, but the ID is read from the StuID column.
        ID = CInt(e.Cell.Row.Cells("StuID").Value)
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub StuGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles StuGrid.KeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            EKeys.Text = ""         'Make sure that ClickCellButton works w/o reset confusion (If key pressed before click
            KeyCnt = 0              'Then need to clear keys and reset count
        End If

        ' Enter returns the active student's ID, guarded the same way as in the account grid.
        If e.KeyCode = Keys.Enter AndAlso StuGrid.ActiveRow IsNot Nothing Then
            ID = CInt(StuGrid.ActiveRow.Cells("StuID").Value)
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Same prefix logic as AcctGrid_KeyPress, but it matches against the StuName column.
    ''' </summary>
    Private Sub StuGrid_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles StuGrid.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "," Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                EKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                EKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            If EKeys.Text.Length > 0 Then
                EKeys.Text = Mid(EKeys.Text, 1, EKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        For Each row As UltraGridRow In StuGrid.Rows
            If (row.Cells("StuName").Value).ToString.ToUpper >= EKeys.Text Then
                StuGrid.Selected.Rows.Clear()
                StuGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                StuGrid.ActiveRow = row
                row.Selected = True
                Exit For
            End If
        Next
    End Sub

    Private Sub optSelect_ValueChanged(sender As Object, e As System.EventArgs) Handles optSelect.ValueChanged
        ' Index to query mapping: 0, 1 and 3 call FillBy2 with 0, 1 and 2; index 2 calls FillBy3;
        ' index 4 calls FillBy1. Each fill targets the shared DB_MainMenu dataset table.
        If Acct Then
            'Account info requested
            Select Case optSelect.CheckedIndex
                Case 0
                    AcctGrid.Text = "Active Accounts"
                    AccountTableAdapter.FillBy2(DB_MainMenu.Account, 0)
                Case 1
                    AcctGrid.Text = "Inactive Accounts"
                    AccountTableAdapter.FillBy2(DB_MainMenu.Account, 1)
                Case 2
                    AcctGrid.Text = "Active & Inactive Accounts"
                    AccountTableAdapter.FillBy3(DB_MainMenu.Account)
                Case 3
                    AcctGrid.Text = "Prospect Accounts"
                    AccountTableAdapter.FillBy2(DB_MainMenu.Account, 2)
                Case 4
                    AcctGrid.Text = "All Accounts"
                    AccountTableAdapter.FillBy1(DB_MainMenu.Account)
            End Select
            ' Refilling changes the rows, so the typed prefix is reset and typing starts a new
            ' search.
            KeyCnt = 0
            EKeys.Text = ""
            AcctGrid.Focus()
            Exit Sub
        End If

        'Student info requested
        Select Case optSelect.CheckedIndex
            Case 0
                StuGrid.Text = "Active Students"
                StudentTableAdapter.FillBy2(DB_MainMenu.Student, 0)
            Case 1
                StuGrid.Text = "Inactive Students"
                StudentTableAdapter.FillBy2(DB_MainMenu.Student, 1)
            Case 2
                StuGrid.Text = "Active & Inactive Students"
                StudentTableAdapter.FillBy3(DB_MainMenu.Student)
            Case 3
                StuGrid.Text = "Prospect Students"
                StudentTableAdapter.FillBy2(DB_MainMenu.Student, 2)
            Case 4
                StuGrid.Text = "All Students"
                StudentTableAdapter.FillBy1(DB_MainMenu.Student)
        End Select
        ' Refilling changes the rows, so the typed prefix is reset and typing starts a new search.
        KeyCnt = 0
        EKeys.Text = ""
        StuGrid.Focus()
    End Sub
End Class

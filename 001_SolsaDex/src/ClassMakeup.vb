Imports Infragistics.Win.UltraWinGrid

Public Class ClassMakeup
    Public ADate As Date
    Private KeyCnt As Integer = 0

    Private Sub ClassMakeup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ctl
        ' Fonts are only ever scaled down, never up.
        If oGlobal.FontScale < 1.0 Then
            For Each ctl In Me.Controls
                ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If


        ' Takes its position from the Classes form, whose roster grid is read below, so that form
        ' must already be loaded.
        Me.Top = Classes.Top
        Me.Left = Classes.Left

        StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StudentTableAdapter.FillBy2(Me.DB_MainMenu.Student, 0)

        ' Hide students already on class roster
        Dim RosterRows As RowEnumerator = Classes.ClRosterGrid.Rows.GetEnumerator
        While RosterRows.MoveNext
            ' Exits at the first matching row, so each roster StuID hides at most one student row.
            Dim StuID As Integer = RosterRows.Current.Cells("StuID").Value
            Dim StudentRows As RowEnumerator = StudentGrid.Rows.GetEnumerator
            While StudentRows.MoveNext
                Dim Row As UltraGridRow = StudentRows.Current
                If Row.Cells("StuID").Value = StuID Then
                    Row.Hidden = True
                    Exit While
                End If
            End While
        End While


        StudentGrid.Focus()
    End Sub

    Private Sub StudentGrid_ClickCell(sender As Object, e As ClickCellEventArgs) Handles StudentGrid.ClickCell
        StuKeys.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub StudentGrid_ClickCellButton(sender As Object, e As CellEventArgs) Handles StudentGrid.ClickCellButton
        If e.Cell.Column.Key = "MakeUp" Then
            Dim ClassManager As New _classManager
            ClassManager.addClAttend(oGlobal.SchID,
                                     oGlobal.ClID,
                               e.Cell.Row.Cells("StuID").Value,
                               e.Cell.Row.Cells("AcctID").Value,
                               ADate,
                               "M"c)
            MsgBox("Makeup recorded for " & e.Cell.Row.Cells("StuName").Value, vbOKOnly + vbInformation, "Record Makeup")

            StuKeys.Text = ""
            KeyCnt = 0

            StudentGrid.Focus()
        End If
    End Sub

    Private Sub StudentGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles StudentGrid.KeyDown
        ' Navigation keys restart the typed search.
        If e.KeyCode = Keys.Up Or
            e.KeyCode = Keys.Down Or
            e.KeyCode = Keys.PageUp Or
            e.KeyCode = Keys.PageDown Then
            StuKeys.Text = ""
            KeyCnt = 0
        End If
    End Sub

    Private Sub StudentGrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles StudentGrid.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or
            e.KeyChar = "-" Or
            e.KeyChar = "(" Or
            e.KeyChar = ")" Or
            e.KeyChar = " " Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                StuKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                StuKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = Chr(8) Then
            ' Backspace on empty text does nothing, which keeps KeyCnt equal to the text length.
            If StuKeys.Text.Length > 0 Then
                StuKeys.Text = Mid(StuKeys.Text, 1, StuKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other character is swallowed so the grid never acts on it, and no search runs.
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        Dim StudentRows As RowEnumerator = StudentGrid.Rows.GetEnumerator
        While StudentRows.MoveNext
            Dim Row As UltraGridRow = StudentRows.Current
            ' The first visible row whose upper-cased name sorts at or after the typed text gets selected,
            ' so the jump relies on the grid being in name order. For example, typing "SM" lands
            ' on "SMITH" or on the next name after it. If no name qualifies, the selection is left
            ' alone.
            If Not Row.Hidden AndAlso Row.Cells("StuName").Value.ToString().ToUpper() >= StuKeys.Text Then
                StudentGrid.Selected.Rows.Clear()
                StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(Row)
                StudentGrid.ActiveRow = Row
                Row.Selected = True
                Exit Sub
            End If
        End While

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

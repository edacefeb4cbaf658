Public Class ClassMakeup
    ''' <summary>
    ''' Set by the caller before showing. The title shows RecordAttendance.ADate, but the makeup is
    ''' saved with this value.
    ''' </summary>
    Public ADate As Date

    Private Sub ClassMakeup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If oGlobal.FontScale < 1.0 Then
            For Each ctrl In Me.Controls
                ctrl.font = New System.Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
            StudentGrid.Font = New System.Drawing.Font(StudentGrid.Font.Name, StudentGrid.Font.Size * oGlobal.FontScale)
        End If
        If oGlobal.ScreenSize <> 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.Top = RecordAttendance.Top
        Me.Left = RecordAttendance.Left

        Me.Text = "Record Makeup for: " & RecordAttendance.ADate.Text
        Me.StudentTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.StudentTableAdapter.Fill(Me.DB_ChkIn.Student)

        For Each dr In RecordAttendance.DB_ChkIn.ClRoster.Rows
            Dim stuID As Integer = dr("StuID")
            For Each gr As Infragistics.Win.UltraWinGrid.UltraGridRow In StudentGrid.Rows
                ' Hides students already on the class roster. Only the first row matching each
                ' StuID is hidden.
                If gr.Cells("StuID").Value = stuID Then
                    gr.Hidden = True
                    Exit For
                End If
            Next
        Next
        StudentGrid.Focus()

    End Sub

    Dim KeyCnt As Integer = 0

    Private Sub StudentGrid_ClickCell(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles StudentGrid.ClickCell
        StuKeys.Text = ""
        KeyCnt = 0

    End Sub

    Private Sub StudentGrid_ClickCellButton(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StudentGrid.ClickCellButton
        If e.Cell.Column.Key = "MakeUp" Then
            Dim chkinMgr As New _chkinManager
            chkinMgr.addClAttend(oGlobal.SchID, oGlobal.ClID,
                                 e.Cell.Row.Cells("StuID").Value, e.Cell.Row.Cells("AcctID").Value, ADate, "M"c)
            MsgBox("Makeup recorded for " & e.Cell.Row.Cells("StuName").Value, MsgBoxStyle.Information, "Record Makeup")
            StuKeys.Text = ""
            KeyCnt = 0
            StudentGrid.Focus()
        End If

    End Sub

    Private Sub StudentGrid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StudentGrid.KeyDown
        ' Arrow and page keys restart the typed search.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            StuKeys.Text = ""
            KeyCnt = 0
        End If

    End Sub

    Private Sub StudentGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StudentGrid.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                StuKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                StuKeys.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            ' Backspace on empty text does nothing, so KeyCnt never goes below zero.
            If StuKeys.Text.Length > 0 Then
                StuKeys.Text = Mid(StuKeys.Text, 1, StuKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Any other key is swallowed and leaves the selection where it is.
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In StudentGrid.Rows
            ' Stops on the first row, in display order, whose upper-cased name sorts at or after
            ' the typed text. This lands on the intended name only if rows are in ascending name
            ' order. Roster-hidden rows are skipped. Typing "SM" with no "SM" names stops on
            ' the next name after it, such as "SNOW".
            If Not row.Hidden AndAlso row.Cells("StuName").Value.ToString.ToUpper >= StuKeys.Text Then
                StudentGrid.Selected.Rows.Clear()
                StudentGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                StudentGrid.ActiveRow = row
                row.Selected = True
                Exit Sub
            End If
        Next

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class

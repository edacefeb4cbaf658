' Saves the staff record being edited when the form closes, then returns to the main menu's tab
' and releases the form's data objects. FormClosing runs SaveStaff, which writes only when
' UpdateOK is set. FormClosed cleans up only when FormClose is True. Both work on the first row of
' DB_Staff.Staff.
Imports MailBee

Partial Public Class Staff
    Inherits System.Windows.Forms.Form

    Private Sub SaveStaff()
        Dim StaffMgr As New _staffManager
        Dim p As Integer

        If UpdateOK Then
            ' If only dashes, parentheses and spaces remain, the number is stored as an empty
            ' string, e.g. "(   )   -" becomes "".
            If Phone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Staff.Staff.Item(0).Phone = ""
            Else
                DB_Staff.Staff.Item(0).Phone = Phone.Text

            End If
            If WorkPhone.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Staff.Staff.Item(0).WorkPhone = ""
            Else
                DB_Staff.Staff.Item(0).WorkPhone = WorkPhone.Text
            End If
            If Cell.Text.Replace("-", "").Replace("(", "").Replace(")", "").Trim.Length = 0 Then
                DB_Staff.Staff.Item(0).Cell = ""
            Else
                DB_Staff.Staff.Item(0).Cell = Cell.Text
            End If
            ' Stored as the combo's index, so -1 when nothing is selected.
            DB_Staff.Staff.Item(0).StaffType = StfType.SelectedIndex
            StaffMgr.saveStaff(DB_Staff.Staff.Item(0))
            ' StaffID is read after saveStaff, so the notes are saved under the row's current ID.
            p = DB_Staff.Staff.Item(0).StaffID
            StaffMgr.saveStaffNotes(p, Notes.Text)

        End If

    End Sub

    Private Sub Staff_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If FormClose = True Then
            MainMenu.MainMenuTabs.SelectTab(4)
            MainMenu.Show()

            StaffTableAdapter.Dispose()
            StaffClassTableAdapter.Dispose()
            StaffHoursTableAdapter.Dispose()
            StaffHoursTypeTableAdapter.Dispose()
            StaffQualTableAdapter.Dispose()
            DB_Staff.Dispose()
            Me.Dispose()

            GC.Collect()
        End If
    End Sub
    Private Sub Staff_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saving runs here, before FormClosed disposes DB_Staff.
        SaveStaff()
    End Sub

    Private Sub Staff_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Leave
        MainMenu.Show()
    End Sub
End Class

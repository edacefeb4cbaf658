' Handles the main menu's button and grid events: it opens the online registration, mailing code
' and e-mail lookup dialogs, re-sorts the account and student grids, records right clicks on the
' class grid, and disposes the form's components. Each dialog is shown modally and disposed once
' it closes. The e-mail lookups pass the chosen ID through oGlobal, then show the Account or
' Student form and hide this menu. Both sort handlers wait for MMLoaded and reset the shared
' KeyCnt counter.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub btnOLReg_Click(sender As System.Object, e As System.EventArgs) Handles btnOLReg.Click

        ' In demo mode the flag is set with no prompt. Otherwise the trial message appears only
        ' when module_OLReg is False, and demo_OLReg is set to match.
        If oGlobal.Demo Then
            oGlobal.demo_OLReg = True
        Else
            If oGlobal.module_OLReg = False Then
                Dim info As Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo = New Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo()
                info.Buttons = System.Windows.Forms.MessageBoxButtons.OK
                info.Icon = System.Windows.Forms.MessageBoxIcon.None
                info.Caption = "DanceWorks 6 Online Registration"
                info.TextFormatted = "Online Registration module is in trial mode." & _
                                     "<br/>" & _
                                     "<br/>Would you like to purchase Online Registration?" & _
                                     "<br/><a  href = 'www.akadasoftware.example/store/index.php/cPath/22?osCsid=5f7e5b77a7d2d8e9282e4cedbb553065'> Click here</a>"
                UltraMessageBoxManager1.ShowMessageBox(info)
                oGlobal.demo_OLReg = True
            Else
                oGlobal.demo_OLReg = False
            End If
        End If
        ' Reached on every path. The menu is shown again after the dialog closes and is disposed.
        OnlineRegistration.ShowDialog()
        OnlineRegistration.Dispose()
        Show()
    End Sub

    Private Sub AcctSortOpt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctSortOpt.ValueChanged
        ' Does nothing until MMLoaded is set, so value changes before then neither sort the grid
        ' nor move focus.
        If MMLoaded Then

            SortAcctGrid()
            ' Rows(0) would fail on an empty grid, so the selection and active row are reset only
            ' when rows exist.
            If AccountGrid.Rows.Count > 0 Then
                Me.AccountGrid.Selected.Rows.Clear()
                AccountGrid.ActiveRow = AccountGrid.Rows(0)
            End If
            ' Clears the key count and typed keys so that a key search starts fresh against the
            ' new sort order.
            KeyCnt = 0
            AcctKeys.Text = ""

            Me.AccountGrid.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the account handler, applied to the student grid. It also resets the shared
    ''' KeyCnt.
    ''' </summary>
    Private Sub StuSortOpt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuSortOpt.ValueChanged
        If MMLoaded Then

            SortStuGrid()
            If StudentGrid.Rows.Count > 0 Then
                Me.StudentGrid.Selected.Rows.Clear()
                StudentGrid.ActiveRow = StudentGrid.Rows(0)
            End If
            KeyCnt = 0
            StuKeys.Text = ""

            Me.StudentGrid.Focus()
        End If
    End Sub

    Private Sub btnStuMailCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStuMailCode.Click
        ' The Acct flag tells the dialog which kind of record it works on: False from this button,
        ' True from the account button.
        AddMailCode.Acct = False
        AddMailCode.ShowDialog()
        AddMailCode.Dispose()

    End Sub
	Private Sub btnAcctMailCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctMailCode.Click
		AddMailCode.Acct = True
		AddMailCode.ShowDialog()
		AddMailCode.Dispose()
	End Sub
    Private Sub btnAcctEMail_Click(sender As System.Object, e As System.EventArgs) Handles btnAcctEMail.Click
        FindEMail.Acct = True
        ' The ID is read before Dispose. On OK it goes to oGlobal.AcctID, the first tab is
        ' selected, and the menu hides while Account shows.
        If FindEMail.ShowDialog() = DialogResult.OK Then
            oGlobal.AcctID = FindEMail.ID
            FindEMail.Dispose()
            Account.Show()
            MainMenuTabs.SelectTab(0)
            Me.Hide()
        Else
            FindEMail.Dispose()
        End If
    End Sub

	Private Sub btnStuEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStuEMail.Click
        ' set form for searching for students
        FindEMail.Acct = False
        ' The student version of the account lookup: on OK the ID is stored in oGlobal.StuID and
        ' the Student form opens.
        If FindEMail.ShowDialog() = DialogResult.OK Then
            oGlobal.StuID = FindEMail.ID
            FindEMail.Dispose()
            Student.Show()
            MainMenuTabs.SelectTab(0)
            Me.Hide()
        Else
            FindEMail.Dispose()
        End If
	End Sub

    Private Sub ClassGrid_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ClassGrid.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Records which button made the last click. Any button other than the right one clears
            ' the flag.
            ClassGridRightClick = True
        Else
            ClassGridRightClick = False
        End If

    End Sub

    Private Sub ReSize1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReSize1.Disposed

    End Sub

    Private Sub MainMenu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose runs even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

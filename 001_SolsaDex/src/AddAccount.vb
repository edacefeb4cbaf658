' Dialog that collects a last name, first name and status, warns about existing accounts with the
' same names under oGlobal.SchID, and then adds the account. On success the new ID goes into
' oGlobal.AcctID and the dialog closes with OK; Cancel closes without adding.
Imports Infragistics.Win.UltraWinGrid
Public Class AddAccount
    Private Sub AddAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim accounts As New _accountManager
        ' Fonts only shrink: each direct child control gets its font at size times scale, so 10pt
        ' at 0.8 becomes 8pt.
        If oGlobal.FontScale < 1 Then
            For Each obj In Me.Controls
                obj.font = New Font(CStr(obj.font.name), obj.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Call CenterToParent()
        Me.BackColor = oGlobal.BackColor
    End Sub

#Region "winform events"
    Private Sub LName_TextChanged(sender As Object, e As EventArgs) Handles LName.TextChanged
        ' Add is enabled only while a last name is typed.
        If LName.TextLength > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dialogresult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim iStatus As Integer
        Dim accounts As New _accountManager
        Dim acct As AcctRec
        Dim iDups As Integer, sDupList As String
        acct = New AcctRec
        'Check for a valid First Name--if not set it to "-"
        If FName.TextLength = 0 Then
            FName.Text = "-"
        End If
        'Make sure that a valid status was Selected
        If AcctActive.Checked Then
            ' If no status option is checked, iStatus keeps its default 0, the same as Active.
            iStatus = 0
        ElseIf AcctInactive.Checked Then
            iStatus = 1
        ElseIf AcctProspect.Checked Then
            iStatus = 2
        End If
        'check for dup names before adding 
        iDups = accounts.chkAccount(oGlobal.SchID, LName.Text, FName.Text)
        If iDups > 0 Then
            sDupList = accounts.getDupAccts(oGlobal.SchID, LName.Text, FName.Text)
            ' Answering No leaves the dialog open and adds nothing.
            If MsgBox(CStr(iDups) & " duplicates found." & vbCrLf & sDupList & vbCrLf &
                      "Do you want to add this account anyway?", vbQuestion + vbYesNo, "Add Account") = vbNo Then Exit Sub
        End If
        'Add the account and send back the acctID value
        oGlobal.AcctID = accounts.addAccount(oGlobal.SchID, FName.Text, LName.Text, iStatus)
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub


#End Region

End Class

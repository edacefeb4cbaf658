''' <summary>
''' Attaches one chosen mail code to every checked row of either an account grid or a student grid.
''' Acct must be set before the form loads: Load uses it to pick which table to fill and which grid
''' to show, and the Add handler uses it again to pick the manager call. Load first scales the form,
''' then sets all three adapters to the shared connection string and fills the mail code list.
''' </summary>
Public Class AddMailCode
    Public Acct As Boolean
    Private Sub AddMailCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk here; a scale of 0.8 turns a 10 point font into 8 point.
        If oGlobal.FontScale < 1.0 Then
            For Each cntrl As Object In Me.Controls
                cntrl.font = New Drawing.Font(CStr(cntrl.font.name), cntrl.font.size * oGlobal.FontScale)
            Next
        End If

        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()

        With MailCodeTableAdapter.Connection
            .ConnectionString = oGlobal.ConnectionString
        End With

        With AccountTableAdapter.Connection
            .ConnectionString = oGlobal.ConnectionString
        End With

        With StudentTableAdapter.Connection
            .ConnectionString = oGlobal.ConnectionString
        End With

        MailCodeTableAdapter.Fill(Me.DB_Post.MailCode)

        If Acct Then
            Me.Text = "Add Mail Code to Selected Accounts"
            Try
                AccountTableAdapter.Fill(Me.DB_Post.Account, 0)

            Catch ex As Exception
                AccountTableAdapter.Fill(Me.DB_Post.Account, 0)
            End Try
            AcctGrid.Visible = True
            StuGrid.Visible = False
        Else
            Me.Text = "Add Mail Code to Selected Students"
            StudentTableAdapter.Fill(Me.DB_Post.Student, 0)
            StuGrid.Visible = True
            AcctGrid.Visible = False
        End If
    End Sub

    Private Sub AvailableMCGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AvailableMCGrid.ClickCellButton
        ' Only the Add column reacts. The mail code comes from the clicked row and is applied once
        ' for each row whose Select cell is True.
        If e.Cell.Column.Key = "Add" Then
            If Acct Then
                Dim AM As New _accountManager
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AcctGrid.Rows
                    If CType(row.Cells("Select").Value, Boolean) Then
                        AM.addAcctMailCode(oGlobal.SchID, CType(row.Cells("AcctID").Value, Integer), CType(e.Cell.Row.Cells("MailCode").Value, String))
                    End If
                Next
            Else
                Dim SM As New _studentManager
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In StuGrid.Rows
                    If CType(row.Cells("Select").Value, Boolean) Then
                        ' Student rows supply both AcctID and StuID to the student call.
                        SM.addStuMailCode(oGlobal.SchID, CType(row.Cells("AcctID").Value, Integer), CType(row.Cells("StuID").Value, Integer), CType(e.Cell.Row.Cells("MailCode").Value, String))
                    End If
                Next
            End If
            ' After any Add click the button reads Exit, but it still only closes the form.
            btnCancel.Text = "Exit"
        End If
    End Sub

    Private Sub AvailableMCGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AvailableMCGrid.InitializeLayout
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class

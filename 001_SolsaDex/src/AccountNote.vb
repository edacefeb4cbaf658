''' <summary>
''' Shows the account's note; the caller puts it in AcctNote before ShowDialog. Nothing is read
''' back.
''' </summary>
Public Class AccountNote

    Private Sub AccountNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Account Note"
        Me.BackColor = oGlobal.ColorDialog
        AcctNote.SelectionStart = 0
        AcctNote.SelectionLength = 0
    End Sub

End Class

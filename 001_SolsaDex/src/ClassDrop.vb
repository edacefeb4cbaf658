''' <summary>
''' Modal comment dialog: Load scales fonts as CheckUpdate does, then clears and focuses the Comment
''' box. OK and Cancel set DialogResult before closing, so a caller using ShowDialog can tell which
''' button ended it.
''' </summary>
Public Class ClassDrop
    Private Sub ClassDrop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If oGlobal.FontScale < 1 Then
            For Each ctrl In Controls
                ctrl.font = New Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        ' Each load starts with an empty comment.
        Comment.Text = ""
        Comment.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class

''' <summary>
''' Shown when an e-mail of a batch run could not be sent. The caller puts the recipient and the
''' mail server's answer in EmailError and reads the answer from ShowDialog, compared as a
''' MsgBoxResult: Retry sends to the same recipient again, Cancel stops the whole run and Skip
''' (Ignore) goes on with the next recipient.
''' </summary>
Public Class EmailErrorDialog

    Private Sub EmailErrorDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - E-Mail Error"
        Me.BackColor = oGlobal.ColorDialog
        ' The message stays unselected, so the buttons answer the keyboard.
        EmailError.SelectionStart = 0
        EmailError.SelectionLength = 0
        btnSkip.Select()
    End Sub

End Class

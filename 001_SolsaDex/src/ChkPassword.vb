''' <summary>
''' Asks for the password that opens an option the user's rights do not include. The caller names
''' the option in oGlobal.ModuleName before ShowDialog and reads oGlobal.AccessOK after it.
''' Deleting a payment takes the school's Delete Payment password (School.OPassword); every other
''' option takes the System Password (School.SPassword). Both are set in Setup System > Passwords;
''' a password the school has not set opens nothing.
''' </summary>
Public Class ChkPassword

    Private Sub ChkPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing the dialog any other way than with the right password leaves access refused.
        oGlobal.AccessOK = False
        Me.Text = Application.ProductName & " - Password"
        Me.BackColor = oGlobal.ColorDialog
        lblModule.Text = oGlobal.ModuleName
        PassWord.Text = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim SchoolPassword As String
        If oGlobal.ModuleName = "Delete Payment" Then
            SchoolPassword = oGlobal.School.OPassword
        Else
            SchoolPassword = oGlobal.School.SPassword
        End If
        If SchoolPassword Is Nothing Then SchoolPassword = ""

        If SchoolPassword.Trim.Length = 0 Then
            MsgBox("No password is set up for '" & oGlobal.ModuleName & "'." & vbCr & _
                   "Please ask the administrator for access.", MsgBoxStyle.Information, "Password")
            Me.Close()
            Exit Sub
        End If

        ' Text compare, as the database compares the login password.
        If StrComp(PassWord.Text, SchoolPassword, CompareMethod.Text) = 0 Then
            oGlobal.AccessOK = True
            Me.Close()
        Else
            MsgBox("Invalid Password.", MsgBoxStyle.Exclamation, "Password")
            PassWord.Text = ""
            PassWord.Select()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        oGlobal.AccessOK = False
        Me.Close()
    End Sub

End Class

' Partial form code for the discount and payment controls of an online registration account.
' DiscAmount is the shared value: the discount list and the discount text box both format it, and
' the text box parses it back when it loses focus. The enter-payment button fills the EnterPayment
' dialog from the first DB_Account row and shows it modally. If TID is positive afterwards, the
' ApplyPayment dialog opens. The upper-case check box rewrites the name and address fields in
' capitals.
Partial Public Class OnlineRegAcct
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reformats the current DiscAmount for the newly chosen mode. Indexes outside 0 to 2, such as
    ''' -1 when nothing is selected, leave the text unchanged.
    ''' </summary>
    Private Sub DiscountList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountList.SelectedIndexChanged
        Select Case DiscountList.SelectedIndex
            Case 0 'None
                DiscountTextBox.Text = "0.00"
            Case 1 'Flat Rate    
                DiscountTextBox.Text = FormatNumber(DiscAmount, 2)
            Case 2 'Percentage
                DiscountTextBox.Text = FormatPercent(DiscAmount, 3)
        End Select
    End Sub
    ''' <summary>
    ''' Selecting the whole text on entry lets the first keystroke replace the formatted value
    ''' instead of appending to it.
    ''' </summary>
    Private Sub DiscountTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountTextBox.GotFocus
        Me.DiscountTextBox.Select(0, Me.DiscountTextBox.TextLength)
    End Sub

    Private Sub DiscountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountTextBox.KeyPress
        'This will only EAT the Key Pressed if it is not a Number
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            ' Only digits, the decimal point and backspace get through. A minus sign or a typed
            ' "%" is discarded, so a trailing "%" only comes from FormatPercent.
            e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub DiscountTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountTextBox.LostFocus
        If DiscountTextBox.Text.EndsWith("%") AndAlso IsNumeric(DiscountTextBox.Text.TrimEnd("%"c)) Then
            ' Text already shown as a percent is read back as its fraction.
            DiscAmount = CSng(DiscountTextBox.Text.TrimEnd("%"c)) / 100
        ElseIf Not IsNumeric(DiscountTextBox.Text) Then
            ' Empty or unparseable text resets the discount to zero rather than raising a
            ' conversion error.
            DiscAmount = 0
        Else
            DiscAmount = CSng(DiscountTextBox.Text)
        End If
        ' The text is rewritten in the mode's own format, so the value shown always matches what
        ' DiscAmount now holds.
        Select Case DiscountList.SelectedIndex
            Case 0 'None
                DiscountTextBox.Text = "0.00"
            Case 1 'Flat Rate    
                DiscountTextBox.Text = FormatNumber(DiscAmount, 2)
            Case 2 'Percentage
                ' Whole-number entries are taken as percents. For example, typing 15 gives 0.15,
                ' shown as "15.000%". A typed 0.5 stays 0.5 and shows as "50.000%".
                If DiscAmount > 1 Then DiscAmount = DiscAmount / 100
                DiscountTextBox.Text = FormatPercent(DiscAmount, 3)
        End Select
    End Sub

    Private Sub chkDiscount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDiscount.CheckedChanged
        If chkDiscount.Checked Then
            ' A true school DiscType picks flat rate, otherwise percentage. Changing SelectedIndex
            ' raises SelectedIndexChanged, which formats the text box.
            If oGlobal.School.DiscType Then
                DiscountList.SelectedIndex = 1
            Else
                DiscountList.SelectedIndex = 2
            End If
        End If
    End Sub

    Private Sub btnEnterPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterPayment.Click
        ' Keeps the caller's AcctID so it can be put back at the end, since AcctID is overwritten
        ' with the row's ID for the dialogs.
        Dim xAcctID As Integer = AcctID
        Dim DB_Acct As Global.SolsaDex.DB_Account.AccountRow = DB_Account.Account(0)


        'Save a few Accounts already called in Screen
        AcctID = DB_Acct.AcctID
        ' A stored card is reused only when isEVO is set and the token contains a dash. Otherwise
        ' the card fields start blank.
        If isEVO And InStr(DB_Acct.CCToken, "-") > 0 Then
            CCType = DB_Acct.CCType
            EnterPayment.CCToken = DB_Acct.CCToken
            EnterPayment.CCardExp = DB_Acct.CCExpire
            ' Only the last four characters of CCTrail are shown, behind dots.
            EnterPayment.CCNo.Text = "...." & Strings.Right(DB_Acct.CCTrail, 4)
            EnterPayment.CCExp.Text = DB_Acct.CCExpire
            EnterPayment.CCFName.Text = DB_Acct.CCFName
            EnterPayment.CCLName.Text = DB_Acct.CCLName
            ' Each optional billing column is read inside its own Try. If reading one throws, for
            ' example a typed row on a null value, only that box is left blank.
            Try
                EnterPayment.CCAddress.Text = DB_Acct.CCAddress
            Catch ex As Exception
                EnterPayment.CCAddress.Text = ""
            End Try

            Try
                EnterPayment.CCCity.Text = DB_Acct.CCCity
            Catch ex As Exception
                EnterPayment.CCCity.Text = ""
            End Try

            Try
                EnterPayment.CCState.Text = DB_Acct.CCState
            Catch ex As Exception
                EnterPayment.CCState.Text = ""
            End Try

            Try
                EnterPayment.CCZip.Text = DB_Acct.CCZip
            Catch ex As Exception
                EnterPayment.CCZip.Text = ""
            End Try

            Try
                EnterPayment.CCCVV.Text = DB_Acct.CCCVV
            Catch ex As Exception
                EnterPayment.CCCVV.Text = ""
            End Try
        Else
            CCType = 0
            EnterPayment.CCToken = ""
            EnterPayment.CCardExp = ""
            EnterPayment.CCNo.Text = ""
            EnterPayment.CCExp.Text = ""
            EnterPayment.CCCVV.Text = ""
            ' Without a reusable card, the billing name and address are prefilled from the account
            ' holder's own details.
            EnterPayment.CCFName.Text = DB_Acct.FName
            EnterPayment.CCLName.Text = DB_Acct.LName
            EnterPayment.CCAddress.Text = DB_Acct.Address
            EnterPayment.CCCity.Text = DB_Acct.City
            EnterPayment.CCState.Text = DB_Acct.State
            EnterPayment.CCZip.Text = DB_Acct.ZipCode
        End If
        'EnterPayment -------------------------------------------------
        DB_Acct = Nothing

        ' The flag is set before the modal ShowDialog so the dialog can act on it. The dialog is
        ' disposed once it closes.
        EnterPayment.isOnlineReg = True
        EnterPayment.ShowDialog()
        EnterPayment.Dispose()
        Dim AcctManager As New _accountManager()

        If TID > 0 Then 'Okay I Applied a payment Now ask to go pay on more
            With ApplyPayment
                ' ApplyPayment is filled from the same first account row and from the form's name
                ' and e-mail fields.
                .AcctID = DB_Account.Account(0).AcctID
                .TAcctName.Text = AField0.Text & " " & AField1.Text
                .TAcctNo.Text = DB_Account.Account(0).AcctID.ToString
                .TAcctDate.Text = DB_Account.Account(0).DateReg.ToShortDateString
                .TAcctStat.Text = "Active"
                ' The balance is read after the payment dialog has closed, using AcctID, which
                ' still holds the row's ID here.
                .TAcctBalance.Text = FormatNumber(AcctManager.getAcctBalance(AcctID), 2)
                .AcctFName = AField0.Text
                .AcctEMail = AField7.Text
            End With
            ' Hiding this button keeps ApplyPayment from opening another payment entry from inside
            ' this flow.
            ApplyPayment.btnEnterPayment.Visible = False
            ApplyPayment.ShowDialog()
            ApplyPayment.Dispose()
        End If

        AcctID = xAcctID

    End Sub

    ''' <summary>
    ''' This only capitalises. Unchecking does not restore the original casing. Enabling
    ''' btnAcctUpdate makes the update button available after the text changes.
    ''' </summary>
    Private Sub chkUpperCase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpperCase.CheckedChanged

        If chkUpperCase.Checked Then
            btnAcctUpdate.Enabled = True
            AField0.Text = AField0.Text.ToUpper
            AField1.Text = AField1.Text.ToUpper
            AField2.Text = AField2.Text.ToUpper
            AField3.Text = AField3.Text.ToUpper
            AField5.Text = AField5.Text.ToUpper
            AField8.Text = AField8.Text.ToUpper
            AField11.Text = AField11.Text.ToUpper
            AField14.Text = AField14.Text.ToUpper
            AField16.Text = AField16.Text.ToUpper
            AField18.Text = AField18.Text.ToUpper
            AField20.Text = AField20.Text.ToUpper
            StuName1.Text = StuName1.Text.ToUpper
            StuName2.Text = StuName2.Text.ToUpper
            StuName3.Text = StuName3.Text.ToUpper
            StuName4.Text = StuName4.Text.ToUpper
            StuName5.Text = StuName5.Text.ToUpper
            StuName6.Text = StuName6.Text.ToUpper
        End If
    End Sub
End Class

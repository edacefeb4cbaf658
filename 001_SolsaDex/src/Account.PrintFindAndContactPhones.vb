' The handlers carry amounts from one field to the next, open dialogs from the account screen, and
' manage the phone fields. The CT10–CT12 boxes are reformatted to two decimals when they lose
' focus, written to DB_Account.Account(0), and followed by CTSum; CTLast holds the last value so
' the next empty box can start with it. Some buttons first check a permission flag on oGlobal and
' fall back to ChkPassword, whose outcome is read from oGlobal.AccessOK. Each phone box starts
' with oGlobal.School.DefaultAreaCode when empty, puts the caret after the area code, and on
' leaving checks that enough characters were entered for its mask.
Imports Infragistics.Win.UltraWinGrid
Imports LarcomAndYoung.Windows.Forms

Partial Public Class Account
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Non-numeric or blank text becomes "0.00", so CDec never sees invalid text. The value is then
    ''' stored in both CTLast and the account row before totals are recomputed.
    ''' </summary>
    Private Sub CT10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT10.LostFocus
        If IsNumeric(Me.CT10.Text) Then
            ' FormatNumber to 2 places gives the text that later GotFocus handlers read back with
            ' CDec; for example "12.5" becomes "12.50".
            CT10.Text = FormatNumber(CDec(CT10.Text), 2)
        Else
            CT10.Text = "0.00"
        End If
        ' CTLast is shared with CT11_GotFocus, which copies it into CT11 when that box is still
        ' zero.
        CTLast = CDec(CT10.Text)
        DB_Account.Account(0).CT10 = CTLast
        ' CTSum runs only after the row field is updated, so the total includes the value just
        ' entered.
        CTSum()
    End Sub

    ''' <summary>
    ''' If the box is still zero on entry, it takes the previous field's amount, so repeated amounts
    ''' need not be retyped. Any nonzero amount is left alone.
    ''' </summary>
    Private Sub CT11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT11.GotFocus
        ' CDec needs the text to be numeric already; the LostFocus handler keeps that true by
        ' writing "0.00" for anything else.
        If CDec(CT11.Text) = 0 Then CT11.Text = FormatNumber(CTLast, 2)
        ' Selecting all lets typing replace the carried amount in one go instead of adding to it.
        CT11.SelectAll()
    End Sub
    Private Sub CT11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT11.KeyPress
        ' Only digits, a period and backspace pass; any other key has its character replaced. More
        ' than one period can still get through, and "1.2.3" fails IsNumeric on LostFocus and
        ' becomes "0.00".
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ""
        End If
    End Sub
    ''' <summary>
    ''' Works like CT10_LostFocus but writes the row's CT11 field. Because it updates CTLast, CT12
    ''' can start with CT11's amount.
    ''' </summary>
    Private Sub CT11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT11.LostFocus
        If IsNumeric(CT11.Text) Then
            CT11.Text = FormatNumber(CDec(CT11.Text), 2)
        Else
            CT11.Text = "0.00"
        End If
        CTLast = CDec(CT11.Text)
        DB_Account.Account(0).CT11 = CTLast
        CTSum()
    End Sub

    ''' <summary>
    ''' Prefills from CTLast, which after CT11 loses focus holds CT11's value. Leaving CT11 at zero
    ''' therefore passes zero on, not CT10's amount.
    ''' </summary>
    Private Sub CT12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT12.GotFocus
        If CDec(CT12.Text) = 0 Then CT12.Text = FormatNumber(CTLast, 2)
        CT12.SelectAll()
    End Sub
    Private Sub CT12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CT12.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = ""
        End If
    End Sub
    ''' <summary>
    ''' Last field in the chain. It still sets CTLast, so whichever CT box gets focus next and reads
    ''' CTLast starts from CT12's amount.
    ''' </summary>
    Private Sub CT12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CT12.LostFocus
        If IsNumeric(CT12.Text) Then
            CT12.Text = FormatNumber(CDec(CT12.Text), 2)
        Else
            CT12.Text = "0.00"
        End If
        CTLast = CDec(CT12.Text)
        DB_Account.Account(0).CT12 = CTLast
        CTSum()
    End Sub

    Private Sub btnAccountScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAccountScreen.Click
        Me.AcctTab.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The password dialog runs only when the user lacks the e-mail permission flag. Being denied
    ''' leaves the e-mail screen unopened.
    ''' </summary>
    Private Sub btnEMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        If oGlobal.AccF_EMail = False Then
            ' ModuleName is set before the dialog opens, so it is already in place while
            ' ChkPassword runs.
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        ' The account's address is copied into the recipient box before the dialog is shown.
        EMailScrn.ToList.Text = Me.EMail.Text
        EMailScrn.ShowDialog()
        EMailScrn.Dispose()
    End Sub
    Private Sub btnPrintConf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintConf.Click
        ' Saving first means the record under oGlobal.AcctID holds this form's edits when the
        ' confirmation dialog opens.
        SaveAccount(oGlobal.AcctID)
        PrintConfirm.ShowDialog()
        PrintConfirm.Dispose()
    End Sub
    Private Sub btnPrintRecpt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintRecpt.Click
        ' Uses the same permission-or-password gate as e-mail, keyed on the e-payment flag.
        If oGlobal.AccF_EPayment = False Then
            oGlobal.ModuleName = "Print Receipt"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        ' A receipt needs a chosen transaction; without an active grid row the handler stops
        ' before touching oGlobal.PmtID.
        If TransGrid.ActiveRow Is Nothing Then
            MsgBox("Please select a transaction.", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The transaction's TID goes through oGlobal.PmtID, while name and e-mail are set directly
        ' on the PrintReceipt form.
        oGlobal.PmtID = TransGrid.ActiveRow.Cells("TID").Value
        PrintReceipt.AcctFName = FName.Text
        PrintReceipt.AcctEMail = EMail.Text
        ' Only the first character of the TType cell is passed, so "Cash" and "Check" would both
        ' give "C".
        PrintReceipt.PmtType = Strings.Left(TransGrid.ActiveRow.Cells("TType").Value, 1)
        PrintReceipt.ShowDialog()
        PrintReceipt.Dispose()
    End Sub
    Private Sub btnPrintReg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintReg.Click
        PrintRegistration.ShowDialog()
        PrintRegistration.Dispose()
    End Sub
    Private Sub btnPrintStmt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintStmt.Click
        PrintStatement.ShowDialog()
        PrintStatement.Dispose()
    End Sub
    Private Sub btnPrintCoupon_Click(sender As Object, e As EventArgs) Handles btnPrintCoupon.Click
        PrintCoupon.ShowDialog()
        PrintCoupon.Dispose()
    End Sub
    ''' <summary>
    ''' Second button that runs the same statement printing path.
    ''' </summary>
    Private Sub btnPrintStmt1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintStmt1.Click
        Call btnPrintStmt_Click(sender, e)
    End Sub
    Private Sub btnPrintTrans_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintTrans.Click
        PrintAcctTrans.ShowDialog()
        PrintAcctTrans.Dispose()
    End Sub
    Private Sub btnViewTransactions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnViewTransactions.Click
        ' When permission is denied, the tab control is set back to the account screen, so the
        ' transactions tab is never left showing.
        If oGlobal.AccF_VTrans = False Then
            oGlobal.ModuleName = "View Transactions"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then
                AcctTab.SelectedIndex = 0
                Exit Sub
            End If
        End If
        ' Tab index 1 is shown only after the permission flag or the password check passes.
        AcctTab.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Puts today's date and "- " on a new first line of the notes, ahead of the existing text, and
    ''' puts the caret after the dash.
    ''' </summary>
    Private Sub btnInsertDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsertDate.Click
        Notes.Text = Now.Date.ToShortDateString & "- " & vbCrLf & Notes.Text
        ' InStr is 1-based and returns the position of the first "- "; adding 1 gives the 0-based
        ' index just past it. With an 8-character date, InStr returns 9 and the caret goes to 10,
        ' right after "- ".
        Notes.SelectionStart = InStr(Notes.Text, "- ") + 1
        Notes.SelectionLength = 0
        Notes.Focus()
    End Sub
    Private Sub btnFindAccount1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindAccount1.Click
        Call btnFindAccount_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Opens the finder in account mode, starting at the current account. On OK the form is
    ''' reloaded with the chosen account.
    ''' </summary>
    Private Sub btnFindAccount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFindAccount.Click
        FindAcctStu.Acct = True
        FindAcctStu.ID = oGlobal.AcctID
        If FindAcctStu.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Saving must happen before AcctID is overwritten, because SaveAccount is given the
            ' old ID here.
            SaveAccount(oGlobal.AcctID)
            ' The chosen ID is read before Dispose, while the dialog's state is still there.
            oGlobal.AcctID = FindAcctStu.ID
            FindAcctStu.Dispose()
            FormClose = True
            ' FormClose is set before Account_Load runs again, and the load then fills the form
            ' for the new oGlobal.AcctID.
            Call Account_Load(sender, e)
        Else
            FindAcctStu.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Opens the finder in student mode. On OK it saves this account and switches to the Student
    ''' form for the chosen student.
    ''' </summary>
    Private Sub btnFindStudent_Click(sender As Object, e As EventArgs) Handles btnFindStudent.Click
        FindAcctStu.Acct = False
        ' The search starts at the first listed student, or 0 when the account has no student
        ' rows.
        If StudentGrid.Rows.Count > 0 Then
            FindAcctStu.ID = StudentGrid.Rows(0).Cells("StuID").Value
        Else
            FindAcctStu.ID = 0
        End If
        If FindAcctStu.ShowDialog = Windows.Forms.DialogResult.OK Then
            oGlobal.StuID = FindAcctStu.ID
            FindAcctStu.Dispose()
            ' The account is saved under its own AcctID, and StuID is already set for the Student
            ' form.
            SaveAccount(oGlobal.AcctID)
            ' Both flags are set before Me.Close, so they are in place when this form's closing
            ' events run.
            FormSaved = True
            FormClose = False
            Student.Show()
            Me.Close()
        Else
            FindAcctStu.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' When the box holds only the area code, a click puts the caret after it. With a 3-character
    ''' code, the stripped length is 3 and the caret goes to 4.
    ''' </summary>
    Private Sub P1Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Phone.Click
        ' Removing parentheses, spaces and dashes leaves only the typed characters, which are
        ' compared to the area code length.
        If P1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            P1Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub
    ''' <summary>
    ''' On entry, an empty box gets the default area code and the caret goes after it, ready for the
    ''' local number.
    ''' </summary>
    Private Sub P1Phone_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Phone.Enter
        If P1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            P1Phone.Text = oGlobal.School.DefaultAreaCode
            P1Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    ''' <summary>
    ''' Leaves an untouched field blank and rejects short numbers; focus is sent back to the field
    ''' until the number is long enough or cleared.
    ''' </summary>
    Private Sub P1Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Phone.LostFocus
        ' If only the prefilled area code is left, the box is cleared, so entering and leaving
        ' without typing saves no number.
        If P1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P1Phone.Text = ""
        Dim Len As Integer = P1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            ' Masks that start with a 7-digit local pattern need at least 7 characters; every
            ' other mask needs at least 10. For example, 6 characters under a "(###) ###-####"
            ' mask show the message.
            If Strings.Left(P1Phone.Mask, 8) = "###-####" Or Strings.Left(P1Phone.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    ' Refocusing and exiting keeps the user in the field until the number is fixed
                    ' or cleared.
                    P1Phone.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P1Phone.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement as P1Phone_Click, for the first contact's work number.
    ''' </summary>
    Private Sub P1Work_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Work.Click
        If P1Work.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            P1Work.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub
    ''' <summary>
    ''' Same area-code prefill as P1Phone_Enter.
    ''' </summary>
    Private Sub P1Work_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Work.Enter
        If P1Work.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            P1Work.Text = oGlobal.School.DefaultAreaCode
            P1Work.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub

    ''' <summary>
    ''' Same clear-or-validate rule as P1Phone_LostFocus, applied to the work number.
    ''' </summary>
    Private Sub P1Work_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Work.LostFocus
        If P1Work.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P1Work.Text = ""
        Dim Len As Integer = P1Work.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(P1Work.Mask, 8) = "###-####" Or Strings.Left(P1Work.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P1Work.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P1Work.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' For an empty cell box, the user is asked whether it matches the home number before any
    ''' prefill.
    ''' </summary>
    Private Sub P1Cell_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Cell.Enter
        If P1Cell.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            If MsgBox("Cell Phone same as Home Phone?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Cell Phone") = MsgBoxResult.Yes Then
                ' The home box's text is copied with its formatting and then fully selected, so it
                ' can be typed over at once. If home is empty, the cell stays empty and the
                ' question comes back on the next entry.
                P1Cell.Text = P1Phone.Text
                P1Cell.SelectAll()
            Else
                ' If the numbers differ, the box falls back to the area-code prefill with the
                ' caret after it and nothing selected.
                P1Cell.Text = oGlobal.School.DefaultAreaCode
                P1Cell.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
                P1Cell.SelectionLength = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rule as P1Phone_LostFocus. A cell number copied from home passes or fails exactly as
    ''' home did, provided both boxes use the same mask.
    ''' </summary>
    Private Sub P1Cell_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1Cell.LostFocus
        If P1Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P1Cell.Text = ""
        Dim Len As Integer = P1Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(P1Cell.Mask, 8) = "###-####" Or Strings.Left(P1Cell.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P1Cell.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P1Cell.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Second contact's home number, using the same click, enter and leave handling as the first
    ''' contact's.
    ''' </summary>
    Private Sub P2Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Phone.Click
        If P2Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            P2Phone.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub
    Private Sub P2Phone_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Phone.Enter
        If P2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            P2Phone.Text = oGlobal.School.DefaultAreaCode
            P2Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub

    ''' <summary>
    ''' Same clear-or-validate rule as P1Phone_LostFocus, applied to P2Phone.
    ''' </summary>
    Private Sub P2Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Phone.LostFocus
        If P2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P2Phone.Text = ""
        Dim Len As Integer = P2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(P2Phone.Mask, 8) = "###-####" Or Strings.Left(P2Phone.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Phone.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Phone.Focus() : Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Offers to copy P2Phone, the second contact's home number, not the first contact's.
    ''' </summary>
    Private Sub P2Cell_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Cell.Enter
        If P2Cell.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            If MsgBox("Cell Phone same as Home Phone?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Cell Phone") = MsgBoxResult.Yes Then
                P2Cell.Text = P2Phone.Text
                P2Cell.SelectAll()
            Else
                P2Cell.Text = oGlobal.School.DefaultAreaCode
                P2Cell.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
                P2Cell.SelectionLength = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same clear-or-validate rule as the other phone boxes, applied to P2Cell.
    ''' </summary>
    Private Sub P2Cell_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Cell.LostFocus
        If P2Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P2Cell.Text = ""
        Dim Len As Integer = P2Cell.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(P2Cell.Mask, 8) = "###-####" Or Strings.Left(P2Cell.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Cell.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Cell.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement as P1Phone_Click, for the second contact's work number.
    ''' </summary>
    Private Sub P2Work_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Work.Click
        If P2Work.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            P2Work.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub
    Private Sub P2Work_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Work.Enter
        If P2Work.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            P2Work.Text = oGlobal.School.DefaultAreaCode
            P2Work.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub
    ''' <summary>
    ''' Same length check as P1Phone_LostFocus, applied to P2Work.
    ''' </summary>
    Private Sub P2Work_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Work.LostFocus
        If P2Work.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then P2Work.Text = ""
        Dim Len As Integer = P2Work.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(P2Work.Mask, 8) = "###-####" Or Strings.Left(P2Work.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Work.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    P2Work.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement, for P2Cell.
    ''' </summary>
    Private Sub P2Cell_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2Cell.Click
        If P2Cell.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            P2Cell.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement as P1Phone_Click, applied to E1Phone.
    ''' </summary>
    Private Sub E1Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1Phone.Click
        If E1Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            E1Phone.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub

    ''' <summary>
    ''' Prefills on GotFocus rather than Enter. The caret is moved only when an area code exists, so
    ''' with an empty code the box is left as it is.
    ''' </summary>
    Private Sub E1Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1Phone.GotFocus
        If E1Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            E1Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.length > 0 Then E1Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.length
        End If
    End Sub
    ''' <summary>
    ''' Same clear-or-validate rule as P1Phone_LostFocus, applied to E1Phone.
    ''' </summary>
    Private Sub E1Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E1Phone.LostFocus
        If E1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then E1Phone.Text = ""
        Dim Len As Integer = E1Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(E1Phone.Mask, 8) = "###-####" Or Strings.Left(E1Phone.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E1Phone.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E1Phone.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement as E1Phone_Click, applied to E2Phone.
    ''' </summary>
    Private Sub E2Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2Phone.Click
        If E2Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            E2Phone.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub

    ''' <summary>
    ''' Same GotFocus prefill as E1Phone.
    ''' </summary>
    Private Sub E2Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2Phone.GotFocus
        If E2Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            E2Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.length > 0 Then E2Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.length
        End If
    End Sub

    ''' <summary>
    ''' Same length check as the other phone boxes, applied to E2Phone.
    ''' </summary>
    Private Sub E2Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E2Phone.LostFocus
        If E2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then E2Phone.Text = ""
        Dim Len As Integer = E2Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(E2Phone.Mask, 8) = "###-####" Or Strings.Left(E2Phone.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E2Phone.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E2Phone.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same caret placement as E1Phone_Click, applied to E3Phone.
    ''' </summary>
    Private Sub E3Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3Phone.Click
        If E3Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = oGlobal.School.DefaultAreaCode.length Then
            E3Phone.SelectionStart = oGlobal.School.DefaultAreaCode.length + 1
        End If
    End Sub

    ''' <summary>
    ''' Same GotFocus prefill as E1Phone, with the caret moved only when an area code exists.
    ''' </summary>
    Private Sub E3Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3Phone.GotFocus
        If E3Phone.text.replace("(", "").replace(" ", "").replace("-", "").replace(")", "").length = 0 Then
            E3Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.length > 0 Then E3Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.length

        End If
    End Sub

    ''' <summary>
    ''' Last phone box; leaving it blank or with only the area code clears it without a message.
    ''' </summary>
    Private Sub E3Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E3Phone.LostFocus
        If E3Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then E3Phone.Text = ""
        Dim Len As Integer = E3Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If Len > 0 Then
            If Strings.Left(E3Phone.Mask, 8) = "###-####" Or Strings.Left(E3Phone.Mask, 8) = "&&&&&&&&" Then
                If Len < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E3Phone.Focus() : Exit Sub
                End If
            Else
                If Len < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information)
                    E3Phone.Focus() : Exit Sub
                End If
            End If
        End If
    End Sub

End Class

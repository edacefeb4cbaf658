' Account form handlers for the fourth contact phone field, notes and envelope printing, the
' tuition-and-discount calculator, spreading custom tuition over twelve months, and the dirty
' flags that record edits. Tuition and discount edits flow from AnnualTuition through
' DiscountAmount_LostFocus into NetTuition, and btnCTDistribute_Click splits NetTuition into
' CT01–CT12 and the first row of DB_Account.Account. The two print handlers build a Crystal
' ReportDocument, filter it to oGlobal.AcctID, let the user pick a printer, then dispose the
' report. Field handlers set AcctChanged, CTChanged or NoteChanged. The custom tuition, card and
' notes handlers set theirs only while UpdateOK is True.
Imports System.Windows.Forms
Partial Public Class Account
    Inherits System.Windows.Forms.Form


    Private Sub E4Phone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles E4Phone.Click
        ' Counts only digits and other characters after stripping parentheses, spaces and dashes.
        ' If that count equals the default area code's length, only the prefilled area code is
        ' present, so the caret is placed just past it.
        If E4Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = oGlobal.School.DefaultAreaCode.Length Then
            ' The caret goes one position past the area code's length. With a three-digit area
            ' code it lands at index 4.
            E4Phone.SelectionStart = oGlobal.School.DefaultAreaCode.Length + 1
        End If
    End Sub


    Private Sub E4Phone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E4Phone.GotFocus
        ' An empty field (after stripping punctuation) is prefilled with the school's default area
        ' code when it takes focus. A field that already holds a number is left as is.
        If E4Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length = 0 Then
            E4Phone.Text = oGlobal.School.DefaultAreaCode
            If oGlobal.School.DefaultAreaCode.Length > 0 Then
                ' Skipped when the default area code is empty, so the caret stays where the
                ' control put it.
                E4Phone.SelectionStart = 1 + oGlobal.School.DefaultAreaCode.Length
            End If
        End If
    End Sub

    Private Sub E4Phone_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles E4Phone.LostFocus
        ' A field holding nothing but the untouched default area code is treated as empty. This
        ' keeps the prefill from GotFocus from being validated or kept as a number.
        If E4Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "") = oGlobal.School.DefaultAreaCode Then
            E4Phone.Text = ""
        End If
        ' Counts the characters left after stripping punctuation. An empty field passes without a
        ' check.
        Dim lc As Integer = E4Phone.Text.Replace("(", "").Replace(" ", "").Replace("-", "").Replace(")", "").Length
        If lc > 0 Then
            ' A mask beginning with seven-digit local form, or with eight ampersands, needs at
            ' least 7 characters. Any other mask needs at least 10, a full number with area code.
            If Strings.Left(E4Phone.Mask, 8) = "###-####" Or Strings.Left(E4Phone.Mask, 8) = "&&&&&&&&" Then
                If lc < 7 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    E4Phone.Focus()
                    Exit Sub
                End If
            Else
                If lc < 10 Then
                    MsgBox("Invalid Phone Number", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    E4Phone.Focus()
                    Exit Sub
                End If
            End If
        End If
    End Sub

    Private Sub btnPrintNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintNotes.Click
        ' The account is saved before the empty-notes check. Pressing the button saves the account
        ' even when nothing is printed.
        SaveAccount(oGlobal.AcctID)

        If Notes.Text.Length = 0 Then
            MsgBox("You have not entered any Account notes.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Account Note")
            Exit Sub
        End If
        ' The wait cursor is set and pending messages are pumped so the cursor shows before the
        ' report loads.
        UseWaitCursor = True
        Application.DoEvents()
        Dim rptDoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim prtSettings As New Drawing.Printing.PrinterSettings
        Dim prtSSettings As New Drawing.Printing.PageSettings
        Dim dlgPrint As New PrintDialog

        Try
        rptDoc.FileName = oGlobal.ReportPath & "acctnote.rpt"

        ' The report is limited to the current account's row by its AcctID.
        rptDoc.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID

        oGlobal.SetDBLogonForReport(rptDoc)


            dlgPrint.AllowSelection = False
            dlgPrint.AllowSomePages = False
            ' Nothing prints if the user cancels the dialog. The report is still disposed in
            ' Finally.
            If dlgPrint.ShowDialog = DialogResult.OK Then
                prtSettings = dlgPrint.PrinterSettings
                prtSSettings = dlgPrint.PrinterSettings.DefaultPageSettings

                rptDoc.PrintToPrinter(prtSettings, prtSSettings, False)
            End If
            dlgPrint.Dispose()
        Catch excep As Exception
            MsgBox(excep.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' Runs whether printing succeeded, failed or was cancelled. The wait cursor is reset
            ' after the Try because every exception is caught above.
            rptDoc.Dispose()
        End Try
        UseWaitCursor = False

    End Sub

    Private Sub btnPrintEnvelope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintEnvelope.Click
        Dim rptDoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim prtSettings As New Drawing.Printing.PrinterSettings
        Dim prtSSettings As New Drawing.Printing.PageSettings
        Dim dlgPrint As New PrintDialog
        ' The style adds OkCancel (1) and AbortRetryIgnore (2) into 3, the value of YesNoCancel,
        ' plus Question. The box therefore offers Yes, No and Cancel.
        Dim iMsg As MsgBoxResult = MsgBox("Print envelope for: " & FName.Text & " " & LName.Text & _
                                     vbCr & "with return address (Yes)" & _
                                     vbCr & "or without return address (No)", _
                                     MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, _
                                     "Print Envelope")
        ' On Cancel the dialog and report are disposed here because this exit comes before the Try
        ' and its Finally.
        If iMsg = MsgBoxResult.Cancel Then
            dlgPrint.Dispose()
            rptDoc.Dispose()
            Exit Sub
        End If
        UseWaitCursor = True
        Application.DoEvents()

        Try
        rptDoc.FileName = oGlobal.ReportPath & "envelopa.rpt"

        ' Yes keeps the return address (noreturn False), and No suppresses it (noreturn True).
        If iMsg = MsgBoxResult.Yes Then
            rptDoc.SetParameterValue("noreturn", False)
        Else
            rptDoc.SetParameterValue("noreturn", True)
        End If

        ' The remaining report parameters are fixed for a single account envelope with the full
        ' name and no account number or class name.
        rptDoc.SetParameterValue("nameonly", False)
        rptDoc.SetParameterValue("acctno", False)
        rptDoc.SetParameterValue("classname", False)
        rptDoc.SetParameterValue("labelsort", 0)
        rptDoc.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID

        oGlobal.SetDBLogonForReport(rptDoc)



            dlgPrint.AllowSelection = False
            dlgPrint.AllowSomePages = False
            If dlgPrint.ShowDialog = DialogResult.OK Then
                prtSettings = dlgPrint.PrinterSettings
                prtSSettings = dlgPrint.PrinterSettings.DefaultPageSettings
                ' Picks the first paper size the chosen printer reports with Kind 20 and stops
                ' looking. If none matches, the dialog's default page size is used unchanged.
                For Each ss As Object In prtSettings.PaperSizes
                    If ss.Kind = 20 Then
                        prtSSettings.PaperSize = ss
                        Exit For
                    End If
                Next
                rptDoc.PrintToPrinter(prtSettings, prtSSettings, False)
            End If
            dlgPrint.Dispose()
        Catch excep As Exception
            MsgBox(excep.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            rptDoc.Dispose()
        End Try
        UseWaitCursor = False
    End Sub

    Private Sub btnAcctNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcctNote.Click
        ' Copies the current notes into the AccountNote form before showing it modally. The form
        ' is disposed once it closes.
        AccountNote.AcctNote.Text = Notes.Text
        AccountNote.ShowDialog()
        AccountNote.Dispose()
    End Sub

    Private Sub btnCTClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCTClear.Click
        ' Clearing is confirmed first. Answering No leaves every custom tuition value untouched.
        Dim iMsg As MsgBoxResult = MsgBox("Are you sure that you want to clear custom tuition" & _
                                          vbCr & "fields for " & FName.Text & " " & LName.Text & "?", _
                                          MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                          "Clear Custom Tuition")
        If iMsg = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Only the first row of the Account table is cleared, including the annual CTuition and
        ' all twelve monthly amounts.
        With DB_Account.Account.Item(0)
            .CTuition = 0
            .CT01 = 0
            .CT02 = 0
            .CT03 = 0
            .CT04 = 0
            .CT05 = 0
            .CT06 = 0
            .CT07 = 0
            .CT08 = 0
            .CT09 = 0
            .CT10 = 0
            .CT11 = 0
            .CT12 = 0
        End With
        ' The on-screen fields are reloaded from the cleared row rather than being set directly.
        LoadCustomTuition()
    End Sub

    Private Sub AnnualTuition_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnnualTuition.GotFocus
        AnnualTuition.SelectAll()
    End Sub

    Private Sub AnnualTuition_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnnualTuition.KeyPress
        ' Only digits, a period and backspace (Chr(8)) get through. Any other key is replaced with
        ' Chr(0) so no character is typed. Text that is not numeric can still arrive, which
        ' LostFocus handles.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub AnnualTuition_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnnualTuition.LostFocus
        If IsNumeric(AnnualTuition.Text) Then
            ' Normalises to two decimals; anything not numeric becomes 0.00. The discount handler
            ' is then called so NetTuition reflects the new tuition.
            AnnualTuition.Text = FormatNumber(CDec(AnnualTuition.Text), 2)
        Else
            AnnualTuition.Text = "0.00"
        End If
        DiscountAmount_LostFocus(sender, e)
    End Sub

    Private Sub DiscountType_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountType.DropDownClosed
        ' Index 0 is a percentage discount and index 1 a fixed amount. Switching type resets the
        ' amount to a zero in the matching format before focus moves to it.
        Select Case DiscountType.SelectedIndex
            Case 0
                DiscountAmount.Text = FormatPercent(0, 3)
            Case 1
                DiscountAmount.Text = FormatNumber(0, 2)
        End Select
        DiscountAmount.Focus()
    End Sub

    Private Sub DiscountAmount_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountAmount.GotFocus
        DiscountAmount.SelectAll()
    End Sub

    Private Sub DiscountAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscountAmount.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    Private Sub DiscountAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiscountAmount.LostFocus
        ' Because the field displays percentages as text, text like "15.000%" is turned back into
        ' the fraction 0.15. Reformatting on each LostFocus then keeps the value the same.
        If DiscountAmount.Text.EndsWith("%") AndAlso IsNumeric(DiscountAmount.Text.TrimEnd("%"c)) Then
            ' Text already shown as a percent is read back as its fraction.
            DiscAmt = CSng(DiscountAmount.Text.TrimEnd("%"c)) / 100.0!
        ElseIf IsNumeric(DiscountAmount.Text) Then
            ' Bare numeric text is taken as typed. For a percentage it is scaled below, and for an
            ' amount it is used directly.
            DiscAmt = DiscountAmount.Text
        Else
            DiscAmt = 0
        End If
        Select Case DiscountType.SelectedIndex
            Case 0
                ' A percentage above 1 is read as whole percent. Typing 15 gives 0.15, but typing
                ' 0.5 stays 0.5 and means 50%.
                If DiscAmt > 1 Then
                    DiscAmt = DiscAmt / 100.0!
                End If
                DiscountAmount.Text = FormatPercent(DiscAmt, 3)
                ' Net is tuition times one minus the fraction. With 1,000.00 and 15% that is 1000
                ' × 0.85 = 850.00.
                NetTuition.Text = FormatNumber(CDbl(AnnualTuition.Text) * (1 - DiscAmt), 2)
            Case 1
                DiscountAmount.Text = FormatNumber(CDec(DiscAmt), 2)
                ' For a fixed amount, net is tuition minus the amount, so 1,000.00 with 150 gives
                ' 850.00. With no discount type selected, neither the text nor NetTuition changes.
                NetTuition.Text = FormatNumber(CDbl(AnnualTuition.Text) - DiscAmt, 2)
        End Select
    End Sub

    Private Sub btnCTDistribute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCTDistribute.Click
        ' The payment count and interval are both one more than their selected indexes. Their
        ' product must fit in twelve months so each payment lands in a different month. For
        ' example, 4 payments every 3 months passes, but 5 every 3 does not.
        If (NoofPayments.SelectedIndex + 1) * (PaymentInterval.SelectedIndex + 1) > 12 Then
            MsgBox("'Number of Payments' times 'Payment Interval' cannot be greater than 12", MsgBoxStyle.Question, "Distribute Custom Tuition")
            Exit Sub
        End If
        Dim lCust(11) As Decimal
        Dim jj As Integer

        For ii As Integer = 0 To 11
            lCust(ii) = 0
        Next
        ' Each payment is the net divided by the payment count, rounded to cents. The rounding
        ' loss is collected in dif.
        Dim av As Decimal = CDec(NetTuition.Text) / (NoofPayments.SelectedIndex + 1)
        av = System.Math.Round(av, 2)
        Dim dif As Decimal = CDec(NetTuition.Text)
        For ii As Integer = 0 To NoofPayments.SelectedIndex
            ' The month slot is the starting month plus ii payment intervals, wrapped modulo 12.
            ' Starting at index 10 with three monthly payments fills slots 10, 11 and 0.
            jj = CInt((ii * (PaymentInterval.SelectedIndex + 1) + StartingMonth.SelectedIndex)) Mod 12
            lCust(jj) = av
            dif = dif - av
        Next
        ' The rounding remainder goes onto the last payment written, which after wrapping can be
        ' an earlier slot in the array. For 1,000.00 over three months, av is 333.33 and dif is
        ' 0.01, so the last payment becomes 333.34.
        If dif <> 0 Then
            dif = System.Math.Round(dif, 2)
            lCust(jj) = av + dif
        End If
        ' Writing the boxes raises each CT TextChanged handler. CTChanged is therefore set when
        ' UpdateOK is True.
        CT01.Text = FormatNumber(lCust(0), 2)
        CT02.Text = FormatNumber(lCust(1), 2)
        CT03.Text = FormatNumber(lCust(2), 2)
        CT04.Text = FormatNumber(lCust(3), 2)
        CT05.Text = FormatNumber(lCust(4), 2)
        CT06.Text = FormatNumber(lCust(5), 2)
        CT07.Text = FormatNumber(lCust(6), 2)
        CT08.Text = FormatNumber(lCust(7), 2)
        CT09.Text = FormatNumber(lCust(8), 2)
        CT10.Text = FormatNumber(lCust(9), 2)
        CT11.Text = FormatNumber(lCust(10), 2)
        CT12.Text = FormatNumber(lCust(11), 2)
        ' The same amounts go into the first Account row, and months with no payment are stored as
        ' zero.
        With DB_Account.Account.Item(0)
            .CT01 = lCust(0)
            .CT02 = lCust(1)
            .CT03 = lCust(2)
            .CT04 = lCust(3)
            .CT05 = lCust(4)
            .CT06 = lCust(5)
            .CT07 = lCust(6)
            .CT08 = lCust(7)
            .CT09 = lCust(8)
            .CT10 = lCust(9)
            .CT11 = lCust(10)
            .CT12 = lCust(11)
        End With
        CTSum()
    End Sub

    Private Sub E1Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1Name.TextChanged
        ' The contact, parent and SSN text fields mark the account changed on every edit, with no
        ' UpdateOK check.
        AcctChanged = True
    End Sub

    Private Sub E1Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E2Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2Name.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E2Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E3Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3Name.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E3Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E4Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4Name.TextChanged
        AcctChanged = True
    End Sub

    Private Sub E4Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P1Cell_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1Cell.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P1Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1Name.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P1Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P1Work_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1Work.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P2Cell_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2Cell.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P2Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2Name.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P2Phone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2Phone.TextChanged
        AcctChanged = True
    End Sub

    Private Sub P2Work_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2Work.TextChanged
        AcctChanged = True
    End Sub

    Private Sub CCRecurr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCRecurr.SelectedIndexChanged
        ' Card recurrence changes count only while UpdateOK is True. Selections made while it is
        ' False do not mark the account changed.
        If UpdateOK = True Then AcctChanged = True
    End Sub

    Private Sub CCRDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCRDate.SelectedIndexChanged
        If UpdateOK = True Then AcctChanged = True
    End Sub

    Private Sub CT01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT01.TextChanged
        ' The twelve monthly custom tuition fields feed a separate CTChanged flag, and only while
        ' UpdateOK is True.
        If UpdateOK = True Then CTChanged = True
    End Sub

    Private Sub CT02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT02.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT03.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT04.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT05_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT05.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT06_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT06.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT07_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT07.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT08_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT08.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT09_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT09.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT10.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT11.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub
    Private Sub CT12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CT12.TextChanged
        If UpdateOK = True Then CTChanged = True
    End Sub

    Private Sub Notes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Notes.TextChanged
        ' Note edits set their own NoteChanged flag, separate from AcctChanged, and only while
        ' UpdateOK is True.
        If UpdateOK = True Then NoteChanged = True
    End Sub

    Private Sub AcctSSN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcctSSN.TextChanged
        AcctChanged = True
    End Sub


    Private Sub TransGrid_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TransGrid.MouseDown
        ' Records whether the last press on TransGrid was the right button, for other handlers to
        ' read afterward.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            isrightClick = True
        Else
            isrightClick = False
        End If
    End Sub


End Class

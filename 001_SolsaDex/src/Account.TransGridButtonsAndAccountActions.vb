' Runs the account form's transaction grid and its action buttons: the per-row Apply, Unapply and
' Delete cell buttons, the styling of each grid row, and the buttons that open the charge,
' payment, credit, student and account dialogs. Handlers pass data through oGlobal: they set
' AcctID, TID, ModuleName and the transaction fields before a modal dialog, and read AccessOK or
' TID after it closes. Each dialog is opened with ShowDialog and disposed right after. Most
' handlers then refill AcctTrans through the table adapter and call GetTransBalance, so the grid
' and the balance show what the dialog changed. Permission flags such as AccF_DTrans, AccF_ECharge
' and AccF_EPayment decide whether the user must first pass ChkPassword.
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Account
    Inherits System.Windows.Forms.Form


#Region "Transactions Tab"

    ''' <summary>
    ''' Dispatches on the key of the clicked column. Every branch that does not leave through Exit
    ''' Sub ends by refilling AcctTrans, following the show-deleted checkbox, and recomputing the
    ''' balance; the Apply branch does this too.
    ''' </summary>
    Private Sub TransGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TransGrid.ClickCellButton
        Dim lTransMgr As New _transManager
        Dim lTID As Integer
        Dim lVoidPmtAmt As Decimal = 0
        Dim lUnappliedAmount As Decimal
        Dim lBalance As Decimal
        Dim lAmount As Decimal

        'find the tear pair
        lTID = e.Cell.Row.Cells("TID").Value
        ' Amount and balance are rounded to two places so the equality tests below compare cents
        ' only.
        lBalance = Math.Round(e.Cell.Row.Cells("Balance").Value, 2)
        lAmount = Math.Round(e.Cell.Row.Cells("Amount").Value, 2)
        lUnappliedAmount = Math.Abs(lAmount)
        ' RemBalance starts as the unsigned remaining balance and grows by each voided amount. It
        ' is compared with lUnappliedAmount to see whether the whole amount has been freed.
        ' Example: Amount -100 and Balance -40 give lUnappliedAmount 100 and RemBalance 40; a void
        ' that returns 60 brings RemBalance to 100, which matches.
        Dim RemBalance As Decimal = Math.Abs(lBalance)

        If e.Cell.Column.Key = "Apply" Then
            ' Apply copies the row's details into oGlobal for the ApplyPayment dialog; TType keeps
            ' only its first letter.
            oGlobal.TID = lTID
            oGlobal.TType = Strings.Left(e.Cell.Row.Cells("TType").Value, 1)
            oGlobal.TDate = e.Cell.Row.Cells("TDate").Value
            oGlobal.TChkNo = e.Cell.Row.Cells("ChkNo").Value
            oGlobal.TDesc = e.Cell.Row.Cells("TDesc").Value
            oGlobal.TAmount = lAmount
            oGlobal.TBalance = lBalance
            ' ApplyPayment gets the account header texts and the first Account row; the
            ' registration date comes from the data row, not from a text box.
            With ApplyPayment
                .AcctID = oGlobal.AcctID
                .TAcctName.Text = FName.Text & " " & LName.Text
                .TAcctNo.Text = AcctNo.Text
                .TAcctDate.Text = DB_Account.Account.Rows(0).Item("DateReg")
                .TAcctStat.Text = AcctStat.Text
                .TAcctBalance.Text = AcctBalance.Text
                .AcctFName = FName.Text
                .AcctEMail = EMail.Text
                .AccountRecord = DB_Account.Account.Rows(0)
            End With
            ApplyPayment.ShowDialog()
            ApplyPayment.Dispose()
        ElseIf e.Cell.Column.Key = "Unapply" Then
            'do nothing if amount and balance are equal (nothing to unapply)
            If lAmount <> lBalance Then
                ' Runs only when amount and balance differ, i.e. some part is applied. The amount
                ' returned by voidTPairByPmt is passed negated to updateTransBalance.
                lVoidPmtAmt = lTransMgr.voidTPairByPmt(lTID, oGlobal.AcctID) 'void the transaction pair
                'update the transaction balance in the table
                lTransMgr.updateTransBalance(lTID, oGlobal.AcctID, -lVoidPmtAmt)
                'if this is a refund check for resultant payment so message can be displayed
                If Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "P" Then
                    ' For payments the voided amount is added back. If the result still falls
                    ' short of the full amount, part remains applied and the user is told the
                    ' refund must be deleted. Example: Amount 100, Balance 0, void returns 70, so
                    ' RemBalance is 70, not 100, and the message shows.
                    RemBalance += Math.Abs(lVoidPmtAmt)
                    If RemBalance <> lUnappliedAmount Then
                        MsgBox("This payment cannot be unapplied from the" & Chr(13) & _
                               "'Payment Refund' it is applied to." & Chr(13) & _
                               "The 'Payment Refund' must be deleted.", MsgBoxStyle.Information, "Unapply Payment")
                    End If
                End If
            End If
        ElseIf e.Cell.Column.Key = "Delete" Then
            ' lCCCharge marks a card payment: ccRecNo above zero, or an EVOTransID that is not
            ' null and not ".". Either one shows the message and leaves before any password check
            ' or deletion. The DBNull checks come first so a null cell is never compared.
            Dim lCCCharge As Boolean = False

            If Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "P" Then  'if a payment
                'if credit card number, display a message and exit sub 
                If Not IsDBNull(e.Cell.Row.Cells("ccRecNo").Value) Then
                    If e.Cell.Row.Cells("ccRecNo").Value > 0 Then lCCCharge = True
                End If
                'if cc transaction ID exits display warning unless Transaction imported (i.e. EVOTransID = ".") 
                If Not IsDBNull(e.Cell.Row.Cells("EVOTransID").Value) Then
                    If e.Cell.Row.Cells("EVOTransID").Value <> "." Then lCCCharge = True
                End If
                If lCCCharge Then
                    MsgBox("This credit card payment can not be removed" & Chr(13) & _
                           "from the batch and cannot be deleted." & Chr(13) & Chr(13) & _
                           "You should enter a Refund by clicking 'Enter Refund'" & Chr(13) & _
                           "then click 'Refund Payment Balance' and select this payment.", _
                           MsgBoxStyle.Information, "Cannot Delete Credit Card Payment")
                    Exit Sub
                End If

            End If
            ' Two separate prompts: one when the user lacks the delete-transactions flag, and one
            ' for every payment. A payment deleted without the flag therefore prompts twice. Each
            ' prompt leaves if AccessOK is false.
            If Not oGlobal.AccF_DTrans Then
                oGlobal.ModuleName = "Delete Transactions"
                ChkPassword.ShowDialog()
                ChkPassword.Dispose()
                If Not oGlobal.AccessOK Then Exit Sub
            End If
            If Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "P" Then
                oGlobal.ModuleName = "Delete Payment"
                ChkPassword.ShowDialog()
                ChkPassword.Dispose()
                If Not oGlobal.AccessOK Then Exit Sub
            End If
            'Confirm deletion of transaction
            Dim lTType As String = Strings.Left(e.Cell.Row.Cells("TType").Value, 1)
            Dim lTWord As String
            ' Maps the first TType letter to the word shown in the confirmation; any letter other
            ' than C, R or M is called Payment.
            Select Case lTType
                Case "C"
                    lTWord = "Charge"
                Case "R"
                    lTWord = "Refund"
                Case "M"
                    lTWord = "Credit"
                Case Else
                    lTWord = "Payment"
            End Select
            ' FormatNumber with -1 digits uses the regional default number of decimals; answering
            ' No leaves before anything is voided.
            If MsgBox("Delete " & lTWord & " on " & e.Cell.Row.Cells("TDate").Value & Chr(13) & _
                      "for " & FormatNumber(Math.Abs(e.Cell.Row.Cells("Amount").Value), -1), MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete " & lTWord) = MsgBoxResult.No Then Exit Sub
            'delete the transaction and reverse any payments or charges
            If RemBalance <> lUnappliedAmount Then
                If Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "C" Then
                    lVoidPmtAmt = lTransMgr.voidTPairByChg(lTID, oGlobal.AcctID)
                    'add the voided payment amount or the charge amount
                    RemBalance += Math.Abs(lVoidPmtAmt)
                ElseIf Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "P" Then
                    lVoidPmtAmt = lTransMgr.voidTPairByPmt(lTID, oGlobal.AcctID)
                    RemBalance += Math.Abs(lVoidPmtAmt)
                    ' Here the message only informs; the primary payment stays because the
                    ' equality check that follows fails.
                    If RemBalance <> lUnappliedAmount Then
                        MsgBox("This payment cannot be deleted until the" & Chr(13) & _
                               "'Payment Refund' it is applied to is deleted.", MsgBoxStyle.Information, "Delete Payment")
                    End If
                ElseIf Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "M" Then
                    lVoidPmtAmt = lTransMgr.voidTPairByPmt(lTID, oGlobal.AcctID)
                    RemBalance += Math.Abs(lVoidPmtAmt)
                ElseIf Strings.Left(e.Cell.Row.Cells("TType").Value, 1) = "R" Then
                    'void the associated charge
                    lVoidPmtAmt = lTransMgr.voidTPairByChg(lTID, oGlobal.AcctID)
                    'add the voided charge amount
                    RemBalance += Math.Abs(lVoidPmtAmt)
                End If
            End If
            'if balance OK, delete the primary transaction 
            If RemBalance = lUnappliedAmount Then lTransMgr.voidTransByID(e.Cell.Row.Cells("TID").Value, oGlobal.AcctID)
        End If
        ' This refill follows the show-deleted checkbox, while the other handlers always call
        ' FillNotVoid.
        If chkDisplayDeleted.Checked Then
            Me.AcctTransTableAdapter.FillAll(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        Else
            Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        End If

        GetTransBalance()
    End Sub

    Private Sub TransGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles TransGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Decides per data row which cell buttons show, how cells are colored, and what RefNo holds.
    ''' Non-data rows are left untouched.
    ''' </summary>
    Private Sub TransGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles TransGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' A TType ending in "V" hides all three buttons and turns the type text red. Other
            ' types are judged by the rules in the Else branch.
            If Strings.Right(e.Row.Cells("TType").Value, 1) = "V" Then
                e.Row.Cells("Apply").Hidden = True
                e.Row.Cells("Unapply").Hidden = True
                e.Row.Cells("Delete").Hidden = True
                e.Row.Cells("TType").Appearance.ForeColor = Color.Red
                e.Row.Cells("TType").ActiveAppearance.ForeColor = Color.Red
            Else
                ' Apply stays visible only on P or M rows with a negative balance, and those
                ' balances are shown in red. Every other row loses Apply.
                If (Strings.Left(e.Row.Cells("TType").Value, 1) = "P" Or Strings.Left(e.Row.Cells("TType").Value, 1) = "M") And _
                    e.Row.Cells("Balance").Value < 0 Then
                    e.Row.Cells("Balance").Appearance.ForeColor = Color.Red
                    e.Row.Cells("Balance").ActiveAppearance.ForeColor = Color.Red
                Else
                    e.Row.Cells("Apply").Hidden = True
                End If
                ' Unapply is hidden when nothing is applied (amount equals balance) and on refund
                ' rows; Delete is hidden for PosTrans rows.
                If e.Row.Cells("Amount").Value = e.Row.Cells("Balance").Value Or Strings.Left(e.Row.Cells("TType").Value, 1) = "R" Then e.Row.Cells("Unapply").Hidden = True
                If e.Row.Cells("PosTrans").Value = True Then e.Row.Cells("Delete").Hidden = True
                ' Not applies to the whole comparison here, so any type whose last letter is P
                ' loses Unapply and Delete unless its first letter is M.
                If Not Strings.Left(e.Row.Cells("TType").Value, 1) = "M" AndAlso Strings.Right(e.Row.Cells("TType").Value, 1) = "P" Then
                    e.Row.Cells("Unapply").Hidden = True : e.Row.Cells("Delete").Hidden = True
                End If
            End If

            ' Charges never offer Unapply and take RefNo from GlNo; all other types take it from
            ' ChkNo. The value is written into the grid cell.
            If Strings.Left(e.Row.Cells("TType").Value, 1) = "C" Then
                e.Row.Cells("Unapply").Hidden = True
                e.Row.Cells("RefNo").Value = e.Row.Cells("GlNo").Value
            Else
                e.Row.Cells("RefNo").Value = e.Row.Cells("ChkNo").Value
            End If

            ' A zero balance is hidden rather than shown as 0.
            If e.Row.Cells("Balance").Value = 0 Then
                e.Row.Cells("Balance").Hidden = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads AcctTrans to match the checkbox, then makes the last row active and scrolls it into
    ''' view. It does not recompute the balance.
    ''' </summary>
    Private Sub chkDisplayDeleted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisplayDeleted.CheckedChanged
        If chkDisplayDeleted.Checked Then
            Me.AcctTransTableAdapter.FillAll(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        Else
            Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        End If
        ' The count check keeps Rows(Count - 1) from being read on an empty grid.
        If ((Me.TransGrid.Rows.Count > 0)) Then
            Me.TransGrid.ActiveRow = Me.TransGrid.Rows(Me.TransGrid.Rows.Count - 1)
            Me.TransGrid.ActiveRowScrollRegion.ScrollRowIntoView(Me.TransGrid.ActiveRow)
        End If

    End Sub

#End Region

#Region "Accounts Tab"

    ''' <summary>
    ''' The student table is refilled before StudentGrid.Rows.Count is read. That count is written
    ''' both to the in-memory Account row and through SaveAcctNoStudents, so the two agree.
    ''' </summary>
    Private Sub btnAddStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStudent.Click
        AddStudents.ShowDialog()
        AddStudents.Dispose()
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        GetTransBalance()
        'refresh the students data table
        Me.StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)
        'update number of students in account record
        Me.DB_Account.Account(0).NoStudents = StudentGrid.Rows.Count
        Dim lAcctMgr As New _accountManager
        lAcctMgr.SaveAcctNoStudents(oGlobal.AcctID, StudentGrid.Rows.Count)
    End Sub

#End Region

#Region "ENTER TRANSACTION Buttons"

    ''' <summary>
    ''' Registration charge: ChgType "R" with billing cycle and monthly tuition both zero.
    ''' </summary>
    Private Sub btnRegistrationChg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrationChg.Click
        If Not oGlobal.AccF_ECharge Then
            oGlobal.ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then Exit Sub
        End If

        EnterRegTuitChg.OLReg = False
        EnterRegTuitChg.ChgType = "R"
        EnterRegTuitChg.AcctBillCycleNo = 0
        EnterRegTuitChg.AcctMTuition = 0
        EnterRegTuitChg.AcctID = oGlobal.AcctID
        EnterRegTuitChg.ShowDialog()
        EnterRegTuitChg.Dispose()
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        GetTransBalance()
    End Sub

    Private Sub btnTuitionChg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTuitionChg.Click
        If Not oGlobal.AccF_ECharge Then
            oGlobal.ModuleName = "Enter Charge"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then Exit Sub
        End If

        EnterRegTuitChg.OLReg = False
        EnterRegTuitChg.ChgType = "T"
        ' The billing cycle is the combo index plus one, so SelectedIndex 2 sends cycle 3.
        ' TuitionCalc index 5 or higher sends -1 in place of the account's MTuition.
        EnterRegTuitChg.AcctBillCycleNo = AcctBilling.SelectedIndex + 1
        If TuitionCalc.SelectedIndex < 5 Then
            EnterRegTuitChg.AcctMTuition = DB_Account.Account(0).MTuition
        Else
            EnterRegTuitChg.AcctMTuition = -1
        End If
        EnterRegTuitChg.AcctID = oGlobal.AcctID
        EnterRegTuitChg.ShowDialog()
        EnterRegTuitChg.Dispose()
        ' CTSum runs after the dialog and before the transaction refill.
        CTSum()
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        GetTransBalance()
    End Sub

    ''' <summary>
    ''' Recalculates tuition only for students whose Status is 0, passing each student's StuID and
    ''' TuitionSel.
    ''' </summary>
    Private Sub btnRecalculateTuition_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecalculateTuition.Click
        Dim lClsMgr As New _classManager
        For i = 0 To StudentGrid.Rows.Count - 1
            If StudentGrid.Rows(i).Cells("Status").Value = 0 Then
                lClsMgr.ReCalcTuition(oGlobal.SchID, oGlobal.AcctID, StudentGrid.Rows(i).Cells("StuID").Value, StudentGrid.Rows(i).Cells("TuitionSel").Value)
            End If
        Next
        'fill the students table
        Me.StudentTableAdapter.ClearBeforeFill = True
        ' ClearBeforeFill makes this refill replace the student rows instead of merging into them.
        Me.StudentTableAdapter.Fill(Me.DB_Account.Student, oGlobal.AcctID)
    End Sub

#End Region

#Region "ACCOUNT BUTTONS"

    ''' <summary>
    ''' Saves the current account first and keeps its ID. Only if AddAccount leaves a different
    ''' oGlobal.AcctID is FormClose set and Account_Load rerun for the new account.
    ''' </summary>
    Private Sub btnAddAccount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAccount.Click
        'save the existing values
        Dim lAcctID As Integer = oGlobal.AcctID
        SaveAccount(oGlobal.AcctID)
        AddAccount.ShowDialog()
        AddAccount.Dispose()
        If oGlobal.AcctID <> lAcctID Then
            'force the account data to be saved
            FormClose = True
            Account_Load(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The first prompt mentions students only when NoStudents is nonzero, and both prompts must be
    ''' answered Yes.
    ''' </summary>
    Private Sub btnDeleteAccount_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteAccount.Click
        'if there are no students, give different warning message
        Dim lAns As Integer
        If DB_Account.Account(0).NoStudents = 0 Then
            lAns = MsgBox(" Do you want to permanently delete account:" & vbNewLine & FName.Text & " " & LName.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Account")
        Else
            lAns = MsgBox(" Do you want to permanently delete account:" & vbNewLine & FName.Text & " " & LName.Text & " and all students in the account?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Account")
        End If
        If lAns = MsgBoxResult.Yes AndAlso MsgBox("Are you sure?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Account") = MsgBoxResult.Yes Then
            'delete the account details from the Accounts and students datatable
            Dim lAcctMgr As New _accountManager
            ' The next account is looked up after the delete, using the names still on the form,
            ' the current status index and MainMenu's sort option. If it returns 0, the previous
            ' account is tried.
            lAcctMgr.delAccount(oGlobal.AcctID)

            'get the ID of the next account in list based on the primary schedule driver sort option
            Dim lNextAcctID As Integer = lAcctMgr.getNextAcct(0, LName.Text, FName.Text, "Status=" & AcctStat.SelectedIndex.ToString, MainMenu.StuSortOpt.CheckedIndex)
            'if last person was highlighted, get the previous student
            If lNextAcctID = 0 Then lNextAcctID = lAcctMgr.getPrevAcct(0, LName.Text, FName.Text, "Status=" & AcctStat.SelectedIndex.ToString, MainMenu.StuSortOpt.CheckedIndex)
            ' FormClose is set before either reload or close. A resulting ID of 0 closes the form
            ' instead of loading.
            oGlobal.AcctID = lNextAcctID 'set the ID of the next student
            FormClose = True       'prevent saving Student record
            'if next account > 0 display the account info
            If oGlobal.AcctID > 0 Then
                Account_Load(sender, e)
            Else
                Me.Close()
            End If
        End If

    End Sub

#End Region

#Region "ADD/EDIT TRANSACTIONS BUTTONS"

    ''' <summary>
    ''' Needs AccF_EPayment or a passed prompt. After EnterPayment closes, a positive oGlobal.TID
    ''' opens ApplyPayment for that transaction and then refills again.
    ''' </summary>
    Private Sub btnEnterPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnterPayment.Click
        If Not oGlobal.AccF_EPayment Then
            oGlobal.ModuleName = "Enter Payment"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then Exit Sub
        End If
        EnterPayment.isOnlineReg = False
        EnterPayment.ShowDialog()
        EnterPayment.Dispose()
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        GetTransBalance()
        If oGlobal.TID > 0 Then
            'Apply Payments stuff
            With ApplyPayment
                .AcctID = oGlobal.AcctID
                ' Unlike the Apply cell button, the name and date come from the TAcctName and
                ' AcctDate text boxes.
                .TAcctName.Text = TAcctName.Text
                .TAcctNo.Text = AcctNo.Text
                .TAcctDate.Text = AcctDate.Text
                .TAcctStat.Text = AcctStat.Text
                .TAcctBalance.Text = AcctBalance.Text
                .AcctFName = FName.Text
                .AcctEMail = EMail.Text
                .AccountRecord = DB_Account.Account(0)
            End With
            ApplyPayment.ShowDialog()
            ApplyPayment.Dispose()
            Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        End If
        ' Runs whether or not ApplyPayment was shown.
        HighlightLastTransaction()
    End Sub

    ''' <summary>
    ''' A second button that reuses the same payment handler.
    ''' </summary>
    Private Sub btnEnterPayment1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnterPayment1.Click
        btnEnterPayment_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Uses the same AccF_EPayment flag as payments, under module name "Enter Credit". ApplyPayment
    ''' is opened with the same header fields, but AccountRecord is not set here.
    ''' </summary>
    Private Sub btnEnterCredit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnterCredit.Click
        If Not oGlobal.AccF_EPayment Then
            oGlobal.ModuleName = "Enter Credit"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then Exit Sub
        End If
        EnterCredit.ShowDialog()
        EnterCredit.Dispose()
        Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        GetTransBalance()
        If oGlobal.TID > 0 Then
            'Apply Payments stuff
            With ApplyPayment
                .AcctID = oGlobal.AcctID
                .TAcctName.Text = FName.Text & " " & LName.Text
                .TAcctNo.Text = AcctNo.Text
                .TAcctDate.Text = DB_Account.Account.Rows(0).Item("DateReg")
                .TAcctStat.Text = AcctStat.Text
                .TAcctBalance.Text = AcctBalance.Text
                .AcctFName = FName.Text
                .AcctEMail = EMail.Text
            End With
            ApplyPayment.ShowDialog()
            ApplyPayment.Dispose()
            Me.AcctTransTableAdapter.FillNotVoid(Me.DB_Account.AcctTrans, oGlobal.AcctID)
        End If
        HighlightLastTransaction()
    End Sub

#End Region

End Class

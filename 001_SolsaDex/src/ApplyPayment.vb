' Form that applies the open payment or credit held in oGlobal (TID, TType, TBalance) to an
' account's open charges, shown in TransGrid. Load fills the grid and the header fields from
' oGlobal. A grid Apply or Split button, or Auto Apply, then calls ApplyPmt for a row. ApplyPmt
' records the applied amounts through _transManager and subtracts them from the TBalance text box.
' That text box is the shared remaining balance that later calls and HideApplyButtons read back.
' After each apply the grid is refilled and the buttons are rechecked.
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Public Class ApplyPayment
    Inherits System.Windows.Forms.Form

#Region "  Declarations  "
    ''' <summary>
    ''' Account whose charges are loaded; Load and every refill pass it to FillCharges, so it must
    ''' be set before the form is shown.
    ''' </summary>
    Public AcctID As Integer
    Public AcctFName As String
    Public AcctEMail As String
    Public AccountRecord As DB_Account.AccountRow
#End Region

#Region "  Class Methods  "

    ''' <summary>
    ''' Splits one payment across a charge's net and its two taxes in proportion, then posts each
    ''' part. Example: ChgAmt 100, ChgBal 50, STax1 8, STax2 2 gives a fraction of 0.5, so 50 with
    ''' taxes 4 and 1 and net 45. PmtAmt 30 then gives a fraction of 0.6, so 30 with taxes 2.4 and
    ''' 0.6 and net 27. Net 27, tax 2.4 and tax 0.6 are posted, totalling 30.
    ''' </summary>
    Protected Sub ApplyPmt(ByVal PmtID As Integer, ByVal ChgID As Integer, ByVal PmtAmt As Decimal, ByVal ChgAmt As Decimal, ByVal ChgBal As Decimal, ByVal ChgDate As Date, ByVal STax1 As Decimal, ByVal STax2 As Decimal, ByVal POSTrans As Boolean)
        Dim tPmtAmt As Decimal = PmtAmt
        Dim t1 As New _transManager
        Dim lFrac As Single
        Dim lAmount As Decimal
        Dim lSTax1 As Decimal
        Dim lSTax2 As Decimal
        Dim lNet As Decimal
        Dim lApply As Decimal
        Dim lBCM As String
        Dim lTrans As New _transManager
        Dim AppDate As Date
        Dim PtTotal As Decimal

        ' Credit mode ("M") posts with code "M"; every other type posts with "N".
        If oGlobal.TType = "M" Then lBCM = "M" Else lBCM = "N"
        PtTotal = 0
        AppDate = oGlobal.TDate
        ' If the charge falls in a later month than the transaction date, the application is dated
        ' on the charge date instead.
        If DateDiff(DateInterval.Month, ChgDate, AppDate) < 0 Then AppDate = ChgDate

        ' First scale the full charge and its taxes down to the part still unpaid; a balance at or
        ' above the amount keeps everything.
        If ChgBal < ChgAmt Then
            lFrac = ChgBal / ChgAmt
        Else
            lFrac = 1
        End If
        lAmount = ChgAmt * CDbl(lFrac)
        lAmount = Math.Round(lAmount, 2)

        lSTax1 = Math.Round(STax1 * CType(lFrac, Single), 2)
        lSTax2 = Math.Round(STax2 * CType(lFrac, Single), 2)
        lNet = lAmount - lSTax1 - lSTax2

        ' Then scale again to the share the payment covers; a payment at or above the balance
        ' covers all of it.
        If tPmtAmt < ChgBal Then
            lFrac = tPmtAmt / ChgBal
        Else
            lFrac = 1
        End If
        lAmount = lAmount * CDbl(lFrac)
        lAmount = Math.Round(lAmount, 2)

        lSTax1 = Math.Round(lSTax1 * CType(lFrac, Single), 2)
        lSTax2 = Math.Round(lSTax2 * CType(lFrac, Single), 2)
        lNet = lAmount - lSTax1 - lSTax2

        ' Net is filled first, then tax 1, then tax 2, each limited by what is left of the
        ' payment. The pairs are tagged 0, 1 and 2 respectively.
        If tPmtAmt >= lNet Then lApply = lNet Else lApply = tPmtAmt
        If lApply > 0 Then
            tPmtAmt -= lApply
            PtTotal = PtTotal + lApply
            lTrans.addTransPair(oGlobal.SchID, AcctID, AppDate, ChgID, PmtID, lApply, lBCM, 0, POSTrans)
        End If

        If tPmtAmt >= lSTax1 Then lApply = lSTax1 Else lApply = tPmtAmt
        If lApply > 0 Then
            tPmtAmt -= lApply
            PtTotal = PtTotal + lApply
            lTrans.addTransPair(oGlobal.SchID, AcctID, AppDate, ChgID, PmtID, lApply, lBCM, 1, POSTrans)
        End If

        If tPmtAmt >= lSTax2 Then lApply = lSTax2 Else lApply = tPmtAmt
        If lApply > 0 Then
            tPmtAmt -= lApply
            PtTotal = PtTotal + lApply
            lTrans.addTransPair(oGlobal.SchID, AcctID, AppDate, ChgID, PmtID, lApply, lBCM, 2, POSTrans)
        End If

        ' Reduces the on-screen remaining balance, which callers read back as the amount still to
        ' apply.
        TBalance.Text = Format(CDec(Math.Round(CType(TBalance.Text, Decimal), 2)) - PtTotal, "Standard")
        ' The payment's balance rises by the applied total and the charge's balance falls by the
        ' same amount.
        lTrans.updateTransBalance(PmtID, AcctID, PtTotal)
        lTrans.updateTransBalance(ChgID, AcctID, -PtTotal)

    End Sub

    ''' <summary>
    ''' Once nothing remains to apply, disables Auto Apply and hides the per-row Apply and Split
    ''' buttons. With an empty grid only Auto Apply is disabled.
    ''' </summary>
    Protected Sub HideApplyButtons()
        Dim Row As UltraGridRow

        If CType(TBalance.Text, Decimal) = 0 Then
            btnAutoApply.Enabled = False
            For Each Row In TransGrid.Rows
                Row.Cells("Apply").Hidden = True
                Row.Cells("Split").Hidden = True
            Next
        End If

        If TransGrid.Rows.Count = 0 Then
            btnAutoApply.Enabled = False
        End If

    End Sub

#End Region

#Region "  Form Methods  "

    ''' <summary>
    ''' For payments at balance-forward schools, auto apply runs each time the form is activated.
    ''' </summary>
    Private Sub ApplyPayment_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If oGlobal.TType = "P" Then
            If oGlobal.School.BalFwd Then btnAutoApply_Click(sender, e)
        End If
    End Sub

    Private Sub ApplyPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shrinks the fonts of the form's top-level controls only when the scale is below 1.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If

        ' Sizes the form from a base of 800 by 504.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = 800 * oGlobal.ScreenSize
            Me.Height = 504 * oGlobal.ScreenSize
        End If
        Me.CenterToParent()

        ' Credits can only be applied row by row, so Auto Apply is hidden for them.
        If oGlobal.TType = "M" Then
            Me.Text = Application.ProductName & " -Apply Credit to Open Charges V" + Application.ProductVersion.ToString
            btnAutoApply.Visible = False
        Else
            Me.Text = Application.ProductName & " -Apply Payment to Open Charges V" + Application.ProductVersion.ToString
        End If

        AcctTransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, AcctID)

        TDate.Text = oGlobal.TDate.ToShortDateString
        TChkNo.Text = oGlobal.TChkNo
        TDesc.Text = oGlobal.TDesc
        ' Amounts are shown as absolute values, so a credit's negative total displays as positive.
        TAmount.Text = Format(Math.Abs(CType(oGlobal.TAmount, Decimal)), "###,##0.00")
        TBalance.Text = Format(Math.Abs(CType(oGlobal.TBalance, Decimal)), "###,##0.00")

        Call HideApplyButtons()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Asks before closing only while a balance remains and charges are listed; answering No
        ' keeps the form open.
        If CType(TBalance.Text, Decimal) <> 0 And TransGrid.Rows.Count > 0 Then
            If oGlobal.TType = "P" Then
                If MsgBox("Leave payment OPEN?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Apply Payment") = MsgBoxResult.No Then Exit Sub
            Else
                If MsgBox("Leave credit OPEN?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Apply Credit") = MsgBoxResult.No Then Exit Sub
            End If
        End If
        Me.Close()
    End Sub

#End Region

#Region "  Form Controls  "

    ''' <summary>
    ''' Handles both row buttons. Apply uses the whole remaining balance, and Split asks for an
    ''' amount.
    ''' </summary>
    Private Sub TransGrid_ClickCellButton(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles TransGrid.ClickCellButton
        Dim cID As Integer
        Dim cBalance As Decimal
        Dim cAmount As Decimal
        Dim cApply As Decimal = 0

        Dim ApplyAmount As String

        cID = e.Cell.Row.Cells("TID").Value
        cBalance = e.Cell.Row.Cells("Balance").Value
        cAmount = e.Cell.Row.Cells("Amount").Value

        If e.Cell.Column.Key = "Apply" Then
            cApply = CType(TBalance.Text, Decimal)

        ElseIf e.Cell.Column.Key = "Split" Then
            ApplyAmount = InputBox("Input the amount you want to apply to this charge.", "Apply Split", TBalance.Text)
            ' An empty reply, which includes Cancel, applies nothing.
            If ApplyAmount.Length = 0 Then Exit Sub
            If Not IsNumeric(ApplyAmount) Then
                MsgBox("Invalid input" & vbCr & "'" & ApplyAmount & "'", MsgBoxStyle.Information, "Apply Split")
                Exit Sub
            Else
                ' A split larger than the remaining balance is capped at that balance.
                If CType(ApplyAmount, Decimal) > CType(TBalance.Text, Decimal) Then
                    cApply = CType(TBalance.Text, Decimal)
                Else
                    cApply = CType(ApplyAmount, Decimal)
                End If
            End If
        End If

        Call ApplyPmt(oGlobal.TID, cID, cApply, cAmount, cBalance, CType(e.Cell.Row.Cells("TDate").Value, Date), CType(e.Cell.Row.Cells("STax1").Value, Decimal), CType(e.Cell.Row.Cells("STax2").Value, Decimal), CType(e.Cell.Row.Cells("POSTrans").Value, Boolean))

        ' When the second character of the row's TType is "C", the costume dialog opens for the
        ' account after the apply.
        If Mid(CType(e.Cell.Row.Cells("TType").Value, String), 2, 1) = "C" Then
            My.Forms.ApplyPaymentCostume.AcctID = AcctID
            My.Forms.ApplyPaymentCostume.ShowDialog()
            My.Forms.ApplyPaymentCostume.Dispose()
        End If

        ' Refills the grid so the changed balances show, then rechecks the buttons.
        AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, AcctID)
        Call HideApplyButtons()

    End Sub

    Private Sub TransGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles TransGrid.InitializeLayout
    End Sub

    ''' <summary>
    ''' For rows whose TType starts with "C", the GL number is shown in the RefNo column.
    ''' </summary>
    Private Sub TransGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles TransGrid.InitializeRow
        If e.Row.Cells.Count > 0 Then
            If Mid(CType(e.Row.Cells("TType").Value, String), 1, 1) = "C" Then
                e.Row.Cells("RefNo").Value = e.Row.Cells("GlNo").Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers the remaining balance to each charge in grid order. After each row the balance is
    ''' reread from TBalance, which ApplyPmt has reduced.
    ''' </summary>
    Private Sub btnAutoApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoApply.Click
        Dim PmtAmount As Single

        PmtAmount = CDec(Math.Round(CType(TBalance.Text, Double), 2))

        If PmtAmount > 0 Then
            Dim Row As UltraGridRow
            For Each Row In TransGrid.Rows
                Call ApplyPmt(oGlobal.TID, CType(Row.Cells("TID").Value, Integer), PmtAmount, CType(Row.Cells("Amount").Value, Decimal), CType(Row.Cells("Balance").Value, Decimal), CType(Row.Cells("TDate").Value, Date), CType(Row.Cells("STax1").Value, Decimal), CType(Row.Cells("STax2").Value, Decimal), CType(Row.Cells("POSTrans").Value, Boolean))
                PmtAmount = CDec(Math.Round(CType(TBalance.Text, Double), 2))
                ' Stops once less than a cent remains, so rounding leftovers are not spread over
                ' further rows.
                If PmtAmount < 0.009 Then
                    PmtAmount = 0
                    Exit For
                End If
            Next
            AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, AcctID)
        End If

        Call HideApplyButtons()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Unless electronic-payment access is set, the password dialog must set AccessOK before a
        ' receipt is printed.
        If Not oGlobal.AccF_EPayment Then
            oGlobal.ModuleName = "Print Receipt"
            My.Forms.ChkPassword.ShowDialog()
            My.Forms.ChkPassword.Dispose()
            If Not oGlobal.AccessOK Then Exit Sub
        End If
        ' The receipt form prints the payment identified by PmtID, which is set here to the
        ' current transaction.
        oGlobal.PmtID = oGlobal.TID

        My.Forms.PrintReceipt.AcctEMail = AcctEMail
        My.Forms.PrintReceipt.AcctFName = AcctFName
        My.Forms.PrintReceipt.PmtType = oGlobal.TType
        My.Forms.PrintReceipt.ShowDialog()
        My.Forms.PrintReceipt.Dispose()

    End Sub

    ''' <summary>
    ''' After the entry dialog closes, a TID above zero means a transaction is current, so the
    ''' header and grid are reloaded from oGlobal. Otherwise the fields are cleared and printing is
    ''' disabled.
    ''' </summary>
    Private Sub btnEnterPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterPayment.Click
        My.Forms.EnterPayment.isOnlineReg = False
        My.Forms.EnterPayment.ShowDialog()
        My.Forms.EnterPayment.Dispose()

        If oGlobal.TID > 0 Then
            AcctTransTableAdapter.FillCharges(Me.DB_Account.AcctTrans, AcctID)
            TDate.Text = oGlobal.TDate.ToShortDateString
            TChkNo.Text = oGlobal.TChkNo
            TDesc.Text = oGlobal.TDesc
            TAmount.Text = Format(Math.Abs(CType(oGlobal.TAmount, Decimal)), "###,##0.00")
            TBalance.Text = Format(Math.Abs(CType(oGlobal.TBalance, Decimal)), "###,##0.00")
            btnPrint.Enabled = True
            btnAutoApply.Enabled = True
            Call HideApplyButtons()
        Else
            TDate.Text = ""
            TChkNo.Text = ""
            TDesc.Text = ""
            TAmount.Text = "0.00"
            TBalance.Text = "0.00"
            btnPrint.Enabled = False
        End If

    End Sub

#End Region

End Class

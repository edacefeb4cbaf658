''' <summary>
''' Takes payments against one point-of-sale invoice (POSInv). It loads the payments already
''' recorded, adds them up, posts each new payment through _transManager.addPayment and then
''' refreshes the account balance. A card payment with EVO processing is charged first through
''' EVOSale, using card data that is keyed in, swiped through cs, or taken from the card on file in
''' the POS account row. The fields CCardNo, CCardExp, Track1, Track2, CCToken and isOnFile carry
''' card state from the entry handlers to btnEnter_Click, and PmtTypeList sets oGlobal.PmtKind,
''' isCreditCard and cardlength for the other handlers. The dialog stays open while TBalance is
''' positive and sets DialogResult to OK once payments cover the sale.
''' </summary>
Public Class POSPayment
    ''' <summary>
    ''' Swipe reader that receives every keystroke from CCNo_KeyPress; CCNo_TextChanged checks its
    ''' Done flag and resets it after copying the fields.
    ''' </summary>
    Private cs As New EasyPayDevices.CardSwipe
    ''' <summary>
    ''' Stays False until Load finishes, so SelectedIndexChanged events raised during setup do not
    ''' open the card panel or move focus.
    ''' </summary>
    Dim isLoaded As Boolean = False
    ''' <summary>
    ''' Set by btnUseCard_Click so btnEnter sends the "cof." prefix and keeps the stored token; a
    ''' new type selection clears it.
    ''' </summary>
    Dim isOnFile As Boolean = False
    ''' <summary>
    ''' Digit count a keyed card number must match in CCNo_LostFocus: 15 for the AMEX choice and 16
    ''' for the other card choices; non-card choices leave it unchanged.
    ''' </summary>
    Dim cardlength As Integer = 0
    Private Kind As String
    Private PmtTypeSave As Integer
    ''' <summary>
    ''' Invoice total minus the payments in the grid, recomputed by UpdatePmtGrid; a positive value
    ''' means the invoice is still short.
    ''' </summary>
    Private TBalance As Decimal = 0.0
    Public POSInv As Integer
    Dim CCToken As String
    Dim CCardNo As String
    Dim CCardExp As String
    Dim CCType As Integer
    Dim CC_CVV As String
    ''' <summary>
    ''' Raw swipe tracks, cleared when a number is keyed so an earlier swipe is not sent with it.
    ''' </summary>
    Dim Track1 As String = ""
    Dim Track2 As String = ""
    ''' <summary>
    ''' Refills the payment rows, publishes the first row's TID and the summed amount through
    ''' oGlobal, then recomputes TBalance. Example: total 50.00 and grid amounts 20.00 and 10.00
    ''' give TAmount "30.00" and TBalance 20.00. The amounts are positive because
    ''' PmtGrid_InitializeRow applies Math.Abs to each one.
    ''' </summary>
    Private Sub UpdatePmtGrid()
        TransTableAdapter.FillPOSPmts(Me.DB_Trans.Trans, POSInv, oGlobal.POSAcctID)
        If PmtGrid.Rows.Count > 0 Then
            oGlobal.TID = CInt(PmtGrid.Rows(0).Cells("TID").Value)
        Else
            oGlobal.TID = 0
        End If
        oGlobal.TType = "P"
        oGlobal.TDate = TDate.Value
        oGlobal.TChkNo = ChkNo.Text
        oGlobal.TDesc = TDesc.Text
        Dim sum As Decimal = 0.0
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In PmtGrid.Rows
            sum += CDec(row.Cells("Amount").Value)
        Next
        oGlobal.TAmount = FormatNumber(sum, 2)
        TBalance = CDec(POS.invTotalSale.Text) - CDec(oGlobal.TAmount)
        ' Use-card is enabled only with EVO on and a stored token that contains a hyphen.
        If oGlobal.isEVO = True And InStr(POS.DB_Account.Account.Item(0).CCToken, "-") > 0 Then
            btnUseCard.Enabled = True
        Else
            btnUseCard.Enabled = False
        End If
    End Sub
    Private Sub EnterPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up any recorded font scaling
        If oGlobal.FontScale < 1 Then
            ' Only the form's direct child controls are rescaled, and only when the scale is below
            ' 1; late binding on Object lets .font be read and set on any control type.
            For Each oControl As Object In Me.Controls
                With oControl
                    .font = New Font(CStr(.font.name), (.font.size * oGlobal.FontScale))
                End With
            Next
        End If
        If Not oGlobal.ScreenSize = 1.0 Then
            Width = CInt(Width * oGlobal.ScreenSize)
            Height = CInt(Height * oGlobal.ScreenSize)
        End If
        CenterToParent()
        ' The connection string must be set before the first fill.
        TransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        TransTableAdapter.FillPOSPmts(Me.DB_Trans.Trans, POSInv, oGlobal.POSAcctID)
        If oGlobal.isEVO = True And InStr(POS.DB_Account.Account.Item(0).CCToken, "-") > 0 Then
            btnUseCard.Enabled = True
        Else
            btnUseCard.Enabled = False
        End If
        ' Card state starts empty on each load; the "." token is replaced before any sale that
        ' does not use the card on file.
        CCardNo = ""
        CCardExp = ""
        CC_CVV = ""
        CCToken = "."
        CCType = 0
        UpdatePmtGrid()
        ' Remembers the starting payment type so btnEnter_Click can restore it after a partial
        ' payment.
        PmtTypeSave = PmtTypeList.SelectedIndex
        PBalance.Text = POS.AcctBalance.Text
        CSale.Text = TAmt.Text
        ' New balance is the previous account balance plus this sale, for example 12.50 + 30.00 =
        ' 42.50.
        NBalance.Text = FormatNumber(CDec(PBalance.Text) + CDec(CSale.Text), 2)
        ' Only a completed swipe or checking the box sets isPresent to True.
        oGlobal.isPresent = False
        isLoaded = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' With no recorded payments, TAmount is zeroed so the caller sees nothing paid.
        If PmtGrid.Rows.Count > 0 Then
            oGlobal.TID = CInt(PmtGrid.Rows(0).Cells("TID").Value)
        Else
            oGlobal.TID = 0
            oGlobal.TAmount = "0.00"
        End If
        Me.Close()
    End Sub

    Private Sub btnEnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim cMerch As String = oGlobal.School.CCMerchantNo
        Dim cTrans As New _transManager
        Dim cAcct As New _accountManager
        Dim cAuth As String = ""
        Dim CCTrans As String = ""
        Dim cRtrn As String = "."
        Dim cApprove As Decimal = 0.0
        ' Defaults keep the recorded payment from having blank text fields.
        If TDesc.TextLength = 0 Then TDesc.Text = "Payment"
        If ChkNo.TextLength = 0 Then ChkNo.Text = "Pmt"
        ' A zero amount skips charging and posting and only re-runs the balance check below.
        If CDec(TAmt.Text) > 0.0 Then
            Dim cErrText As String = ""
            Dim cResult As Boolean = False
            Dim cTransType As String = ""
            If oGlobal.isCreditCard = True And oGlobal.isEVO = True Then
                ' Both checks return before the button is disabled, so a rejected entry can be
                ' corrected and submitted again.
                If Me.CCExp.Text.Length <> 4 Then
                    MsgBox("Expiration Date is missing or invalid.", MsgBoxStyle.Information, "Enter Payment")
                    Me.CCExp.Focus()
                    Exit Sub
                End If
                If CCardNo.Length <> 16 And CCardNo.Length <> 15 Then
                    MsgBox("Credit Card Number is missing or invalid.", MsgBoxStyle.Information, "Enter Payment")
                    Me.CCNo.Focus()
                    Exit Sub
                End If
                ' Disabling Enter prevents a second submission, and DoEvents repaints the
                ' Processing label before the blocking sale call.
                btnEnter.Enabled = False
                Processing.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' The CCTrans prefix records the source: "cof." for the card on file with its
                ' token, "swp." for a swipe and "key." for keyed entry. The non-file paths clear
                ' the token so the sale uses the card data, and keyed or on-file sales mark the
                ' customer as not present.
                If isOnFile Then
                    CCTrans = "cof."
                    oGlobal.isPresent = False
                Else
                    CCToken = ""
                    If oGlobal.isSwipe Then
                        CCTrans = "swp."
                    Else
                        CCTrans = "key."
                        oGlobal.isPresent = False
                    End If
                End If
                ' After this call the code reads cAuth, cRtrn, cErrText, cApprove and cTransType
                ' as the outcome of the sale.
                cResult = cTrans.EVOSale(CCardNo, CCardExp, CCCVV.Text, CDec(TAmt.Text), Track1, Track2, CCFName.Text, CCLName.Text, CCAddress.Text, CCCity.Text, CCState.Text, CCZip.Text, CCToken, cAuth, cRtrn, cErrText, cApprove, cTransType)
                If cResult Then
                    CCTrans += cTransType
                    ' The authorization code is appended and the description cut to 25 characters.
                    TDesc.Text = Strings.Left(TDesc.Text & " -" & cAuth, 25)
                End If
            Else
                ' Non-card or non-EVO payments count as fully approved for the entered amount.
                cResult = True
                cApprove = CDec(TAmt.Text)
            End If
            ' A decline restores the controls and records nothing.
            If Not cResult Then   ' Payment failed
                MsgBox(cErrText & vbCr & "Please re-enter card data and try again.", MsgBoxStyle.Information, "Credit Card Declined")
                CCNo.Focus()
                btnEnter.Enabled = True
                Processing.Visible = False
                Exit Sub
            End If
            ' The approved amount is posted, not the entered one, so a partial approval records
            ' only what was charged.
            Dim cTransID As Integer = cTrans.addPayment( _
                                    oGlobal.SchID, oGlobal.POSAcctID, TDate.Value, _
                                    TDesc.Text, ChkNo.Text, cApprove, _
                                    oGlobal.PmtKind, CCTrans, CCardExp, cAuth, cRtrn, _
                                    True, _
                                    POSInv)
            cAcct.setAcctBalance(oGlobal.POSAcctID)
            If oGlobal.isCreditCard = True And oGlobal.isEVO = True Then
                ' Entered and approved amounts are compared to tell a full approval from a partial
                ' one.
                If CDec(TAmt.Text) = cApprove Then
                    MsgBox("Result: Approved" & vbCr & "Authorization: " & cAuth, MsgBoxStyle.Information, "Enter Payment")
                Else
                    MsgBox("Result: Partial Approvel for " & FormatCurrency(cApprove, 2) & _
                        vbCr & "Authorization: " & cAuth, MsgBoxStyle.Information, "Enter Payment")
                End If
            End If
        End If
        UpdatePmtGrid()
        ' Any shortfall keeps the dialog open. A zero or negative balance ends the dialog without
        ' closing the form (a hidden modal form would leave POS disabled under Mono).
        If TBalance > 0 Then
            ' On a shortfall the message is shown, the saved payment type is restored and the
            ' amount box is refilled with CSale minus the paid total, for example 30.00 - 20.00 =
            ' 10.00.
            lblPaymentTooSmall.Text = "Total payments for this POS invoice must be at least $" & POS.invTotalSale.Text
            lblPaymentTooSmall.Visible = True
            TAmt.Text = FormatNumber(TBalance, 2)
            Processing.Visible = False
            PmtTypeList.SelectedIndex = PmtTypeSave
            TAmt.Text = FormatNumber(CDec(CSale.Text) - CDec(oGlobal.TAmount), 2)
        Else
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
    Private Sub btnUseCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseCard.Click
        With POS.DB_Account.Account.Item(0)
            ' The type is selected first because its change handler resets the card fields and
            ' isOnFile, and the lines below then overwrite them. CCType 1 selects index 2, the
            ' AMEX entry.
            PmtTypeList.SelectedIndex = .CCType + 1
            CCFName.Text = .CCFName
            CCLName.Text = .CCLName
            CCAddress.Text = .CCAddress
            CCCity.Text = .CCCity
            CCState.Text = .CCState
            CCZip.Text = .CCZip
            CCardNo = .CCTrail
            CCardExp = .CCExpire
            CC_CVV = .CCCVV
            CCToken = .CCToken
        End With
        CCNo.Text = "...." & Strings.Right(CCardNo, 4)
        CCExp.Text = CCardExp
        CCCVV.Text = CC_CVV
        ' Locking the panel and the type list keeps the on-file card from being edited before
        ' submission.
        chkCustomerPresent.Checked = False
        CCPanel.Enabled = False
        isOnFile = True
        btnUseCard.Enabled = False
        PmtTypeList.Enabled = False
        TAmt.Focus()
    End Sub
    Private Sub ChkNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkNo.GotFocus
        ChkNo.SelectAll()
    End Sub
    Private Sub TDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub
    Private Sub TAmt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.Click
        TAmt.SelectAll()
    End Sub
    Private Sub TAmt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.Enter
        TAmt.SelectAll()
    End Sub
    Private Sub TAmt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Enter submits when allowed; codes 3 and 22 (Ctrl+C, Ctrl+V) pass through; any other key
        ' that is not a digit, dot or backspace is dropped by replacing it with Chr(0).
        If e.KeyChar = Chr(13) And btnEnter.Enabled Then
            btnEnter_Click(sender, e)
        ElseIf Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
        ElseIf Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8)) Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub TAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.LostFocus
        'Format the output if the input is a numeric value
        If IsNumeric(TAmt.Text) Then
            ' "Standard" gives two decimals with group separators, for example 1234.5 becomes
            ' "1,234.50"; non-numeric text becomes "0.00".
            TAmt.Text = Format(CDec(TAmt.Text), "Standard")
        Else
            TAmt.Text = "0.00"
        End If
    End Sub
    Private Sub TAmt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TAmt.TextChanged
        ' Enter is enabled only for a positive numeric amount, which also gates submitting by
        ' pressing Enter in TAmt.
        If TAmt.TextLength = 0 Or Not IsNumeric(TAmt.Text) Then
            btnEnter.Enabled = False
        Else
            If CDec(TAmt.Text) > 0.0 Then
                btnEnter.Enabled = True
            Else
                btnEnter.Enabled = False
            End If
        End If
    End Sub
    Private Sub PmtTypeList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PmtTypeList.SelectedIndexChanged
        ' Type choices are: Cash, Chk, Credit Card:(AMEX, DISCOVER, M / C, VISA
        Select Case PmtTypeList.SelectedIndex
            Case 0
                ChkNo.Text = "Cash"
                oGlobal.PmtKind = "$"
                oGlobal.isCreditCard = False
            Case 1
                ChkNo.Text = "Chk"
                oGlobal.PmtKind = "C"
                oGlobal.isCreditCard = False
            Case 2
                ChkNo.Text = "AMEX"
                oGlobal.PmtKind = "A"
                oGlobal.isCreditCard = True
                cardlength = 15
            Case 3
                ChkNo.Text = "DISC"
                oGlobal.PmtKind = "D"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 4
                ChkNo.Text = "M/C"
                oGlobal.PmtKind = "M"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 5
                ChkNo.Text = "VISA"
                oGlobal.PmtKind = "V"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case Else
                ChkNo.Text = "Other"
                oGlobal.PmtKind = "O"
                oGlobal.isCreditCard = False
        End Select
        ' The card panel opens only after load with EVO on and is prefilled from the account
        ' holder's name and address; otherwise every card field is blanked.
        If isLoaded And oGlobal.isCreditCard = True And oGlobal.isEVO Then
            CCPanel.Enabled = True
            CCNo.Text = ""
            CCExp.Text = ""
            With POS.DB_Account.Account.Item(0)
                CCFName.Text = .FName
                CCLName.Text = .LName
                CCAddress.Text = .Address
                CCCity.Text = .City
                CCState.Text = .State
                CCZip.Text = .ZipCode
            End With
            isOnFile = False
            CCNo.Focus()
        Else
            CCPanel.Enabled = False
            CCNo.Text = ""
            CCExp.Text = ""
            CCFName.Text = ""
            CCLName.Text = ""
            CCAddress.Text = ""
            CCCity.Text = ""
            CCState.Text = ""
            CCZip.Text = ""
            ChkNo.Focus()
        End If
    End Sub
    Private Sub CCNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNo.GotFocus
        ' Focus assumes typed entry, so a swipe must complete again before isSwipe is True.
        CCNo.SelectionStart = 0
        CCNo.SelectionLength = CCNo.TextLength
        oGlobal.isSwipe = False
    End Sub
    Private Sub CCNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CCNo.KeyPress
        ' Each keystroke goes to the reader; once it accepts one, MaxLength rises to 500 so the
        ' full track text fits.
        If cs.readCard(Convert.ToString(e.KeyChar), sender) Then
            CCNo.MaxLength = 500
        End If
    End Sub
    Private Sub CCNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNo.LostFocus
        ' The first digit overrides the listed brand: 3 AMEX, 4 VISA, 5 M/C, 6 DISC; other digits
        ' leave it as selected.
        Select Case Strings.Left(CCNo.Text, 1)
            Case "3"
                ChkNo.Text = "AMEX"
                oGlobal.PmtKind = "A"
            Case "4"
                ChkNo.Text = "VISA"
                oGlobal.PmtKind = "V"
            Case "5"
                ChkNo.Text = "M/C"
                oGlobal.PmtKind = "M"
            Case "6"
                ChkNo.Text = "DISC"
                oGlobal.PmtKind = "D"
        End Select
        If oGlobal.isSwipe = False Then
            ' Spaces and dashes are stripped, and the number is accepted only if its length equals
            ' cardlength; for example, a 16-digit VISA number typed in groups is stored whole and
            ' shown as "...." plus its last four digits.
            Dim TestNo As String = CCNo.Text.Trim.Replace(" ", "").Replace("-", "")
            If TestNo.Length = cardlength Then
                CCNo.Text = "...." & Strings.Right(TestNo, 4)
                oGlobal.isCreditCard = True
                CCardNo = TestNo
                CCardExp = ""
                Track1 = ""
                Track2 = ""
                CCExp.Focus()
            End If
        End If
    End Sub
    Private Sub CCNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCNo.TextChanged
        If oGlobal.isSwipe = False Then
            ' The swipe is detected by polling cs.Done on each text change; on completion the
            ' customer is marked present, the fields are copied and the reader is reset for the
            ' next swipe.
            If sender.GetType.ToString.IndexOf("TextBox") > 1 Then
                Dim txtBox As New TextBox
                txtBox = CType(sender, TextBox)
                If cs.Done Then
                    oGlobal.isSwipe = True
                    chkCustomerPresent.Checked = True
                    setSwipedFields()
                    cs.reset()
                    ChkNo.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub setSwipedFields()
        CCardNo = cs.AccountNo.Replace(" ", "").Trim
        ' Expiry is month followed by year, matching the MMYY form checked in btnEnter_Click.
        CCardExp = cs.ExpirationMonth & cs.ExpirationYear
        CCFName.Text = cs.FirstName
        CCLName.Text = cs.LastName
        CCAddress.Text = "" '  No address data from swipe
        CCCity.Text = ""
        CCState.Text = ""
        CCZip.Text = ""
        Track1 = cs.Track1
        Track2 = cs.Track2
        CCNo.Text = "...." & Strings.Right(CCardNo, 4)
        CCExp.Text = CCardExp
        CCCVV.Focus()
    End Sub
    Private Sub CCExp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CCExp.KeyPress
        ' Only digits and backspace are accepted.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = Chr(8)) Then e.KeyChar = Chr(0)
    End Sub
    Private Sub CCExp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCExp.LostFocus
        ' A short value only warns and leaves CCardExp unchanged; btnEnter_Click checks the length
        ' again.
        If CCExp.TextLength < 4 Then
            MsgBox("Card Expiration Date must be 'MMYY'.", MsgBoxStyle.Information, "Credit Card Data")
        Else
            CCardExp = CCExp.Text
        End If
    End Sub
    Private Sub CCCVV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CCCVV.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = Chr(8)) Then e.KeyChar = Chr(0)
    End Sub
    Private Sub CCCVV_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CCCVV.LostFocus
        ChkNo.Focus()
    End Sub
    Private Sub chkCustomerPresent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCustomerPresent.CheckedChanged
        ' Mirrors the box into oGlobal.isPresent, which the sale path reads.
        If chkCustomerPresent.Checked Then
            oGlobal.isPresent = True
        Else
            oGlobal.isPresent = False
        End If
    End Sub
    Private Sub PmtGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles PmtGrid.InitializeLayout
    End Sub
    Private Sub PmtGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles PmtGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' The displayed type joins Type, Kind and Status, and the amount is made positive so
            ' UpdatePmtGrid sums positive values.
            e.Row.Cells("TType").Value = e.Row.Cells("Type").Value + e.Row.Cells("Kind").Value + _
                e.Row.Cells("Status").Value
            e.Row.Cells("Amount").Value = Math.Abs(e.Row.Cells("Amount").Value)
        End If
    End Sub

End Class

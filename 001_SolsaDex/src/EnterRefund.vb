' Records a refund against an account or a POS invoice and, for card refunds when oGlobal.isEVO is
' set, sends it through _transManager.EVORefund before saving it with addRefund. Loading picks
' where the holder's name and address come from, and PmtTypeList then sets ChkNo, oGlobal.RefKind,
' oGlobal.isCreditCard and cardlength, which the card handlers and btnEnter_Click read later. Card
' data arrives either keyed (CCNo_LostFocus) or swiped (keystrokes passed to cs, finished in
' CCNo_TextChanged through setSwipedFields), and both paths fill CCardNo, CCardExp and the track
' fields. The two payment buttons open EnterRefundPmt and then read back the public Pmt* fields;
' when PmtTID is positive, the amount is capped and the refund can be tied to that payment.
Imports Chilkat

Public Class EnterRefund

    ''' <summary>
    ''' Every CCNo keystroke is handed to cs, and its Done flag, account, expiry, name and track
    ''' values are read once a swipe completes.
    ''' </summary>
    Private cs As New EasyPayDevices.CardSwipe
    ''' <summary>
    ''' Digit count a keyed card number must match: 15 for AMEX, 16 for the other card types. It
    ''' stays at its last value, or 0, for non-card types.
    ''' </summary>
    Private cardlength As Integer = 0
    ''' <summary>
    ''' Tax flag of the selected charge code; CalcTax receives it, and a positive value shows
    ''' RefTaxable.
    ''' </summary>
    Private Tax As Integer = 0
    Private ChkNo As String = ""
    Public AcctID As Integer
    Public PmtAmt As Decimal = 0
    Public PmtCCNo As String = ""
    Public PmtCCExp As String = ""
    ''' <summary>
    ''' Transaction id of a payment chosen in EnterRefundPmt, with 0 meaning none; a positive value
    ''' caps the amount at PmtAmt and triggers updateTransBalance.
    ''' </summary>
    Public PmtTID As Integer = 0
    ''' <summary>
    ''' "." marks that there is no original processor transaction; any other value makes the
    ''' transaction kind "ref.".
    ''' </summary>
    Public EVOTransID As String = "."
    ''' <summary>
    ''' A positive value means the caller supplies a POS invoice with a preset amount and tax rates,
    ''' so the charge-code inputs are hidden.
    ''' </summary>
    Public POSInv As Integer = 0
    Public RefTax1 As Decimal = 0
    Public RefTax2 As Decimal = 0
    ''' <summary>
    ''' When true, btnEnter_Click clears PmtTID before addRefund, so only the payment-balance path
    ''' keeps the refund linked and updates the balance.
    ''' </summary>
    Private SpecificPmt As Boolean = False

    Private CCToken As String = ""
    ''' <summary>
    ''' Full card digits, while CCNo shows only "...." plus the last four.
    ''' </summary>
    Private CCardNo As String = ""
    Private CCardExp As String = ""
    Private CC_CVV As String = ""
    Private Track1 As String = ""
    Private Track2 As String = ""

    Private FName As String
    Private LName As String
    Private Address As String = ""
    Private City As String = ""
    Private State As String = ""
    Private Zip As String = ""

    Private Sub EnterRefund_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object
        ' Fonts are only ever shrunk, never enlarged.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Width = Width * oGlobal.ScreenSize
            Height = Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.BackColor = oGlobal.ColorDialog
        ' The connection string must be set before Fill, or the adapter would use its design-time
        ' connection.
        Me.ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        Me.ChgCodeTableAdapter.Fill(Me.DB_ChgCode.ChgCode)
        ' Starting with no selection lets btnEnter_Click detect that no category was picked.
        ChgCodeList.SelectedIndex = -1

        ' Cleared so a caller reading oGlobal.TID after the form closes sees 0 unless addRefund
        ' ran.
        oGlobal.TID = 0
        If POSInv > 0 Then
            ' Account 10000 gets a fixed placeholder name and no address.
            If oGlobal.POSAcctID = 10000 Then
                FName = "Non School Customer"
                LName = "."
            Else
                With POS.DB_Account.Account(0)
                    FName = .FName
                    LName = .LName
                    Address = .Address
                    City = .City
                    State = .State
                    Zip = .ZipCode
                End With
            End If
            ' In POS mode the amount comes from the caller, so it is read-only and Enter is
            ' enabled at once. PmtTypeList is not set here, so RefKind and isCreditCard keep their
            ' prior values until a type is picked.
            ChgCodeList.Visible = False
            lblChgCodeList.Visible = False
            GLNo.Visible = False
            lblGLNo.Visible = False
            TAmt.ReadOnly = True
            btnEnter.Enabled = True
            RefTaxable.Visible = False
        Else
            With Account.DB_Account.Account(0)
                FName = .FName
                LName = .LName
                Address = .Address
                City = .City
                State = .State
                Zip = .ZipCode
            End With

            TDate.Value = Now.Date
            TDesc.Text = "Select Refund Category"
            TAmt.Text = "0.00"
            ' Index 1 is Check. Changing to it runs PmtTypeList_SelectedIndexChanged, which clears
            ' and disables the card panel; setting ChkNo covers the case where the index was
            ' already 1 and no change event fires.
            PmtTypeList.SelectedIndex = 1
            ChkNo = "Chk"
        End If
        CCFName.Text = FName
        CCLName.Text = LName
        CCAddress.Text = Address
        CCCity.Text = City
        CCState.Text = State
        CCZip.Text = Zip

        ' Resets swipe state so a swipe from an earlier use of the form is not carried in.
        oGlobal.isPresent = False
        oGlobal.isSwipe = False

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEnter_Click(sender As System.Object, e As System.EventArgs) Handles btnEnter.Click
        Dim trnMgr As New _transManager
        Dim acMgr As New _accountManager
        Dim Authorization As String = ""
        Dim TransKind As String = ""

        ' A category is demanded only when the list is shown and enabled, which excludes POS mode.
        If ChgCodeList.Visible And ChgCodeList.Enabled And ChgCodeList.SelectedIndex = -1 Then
            MsgBox("Refund Category is not selected.", MsgBoxStyle.Information, "Enter Refund")
            ChgCodeList.Focus()
            Exit Sub
        End If
        If TDesc.TextLength = 0 Then
            TDesc.Text = "Refund"
        End If

        If TDesc.TextLength > 0 Then
            Dim Msg As String = ""
            Dim Result As Boolean = True
            Dim TranAmt As Decimal
            Dim TaxRate1 As Single = 0
            Dim TaxRate2 As Single = 0

            ' POS refunds use the typed amount and the caller's rates; otherwise the result of
            ' CalcTax, not the typed amount, becomes TranAmt.
            If POSInv > 0 Then
                TranAmt = TAmt.Text
                TaxRate1 = RefTax1
                TaxRate2 = RefTax2
            Else
                TranAmt = trnMgr.CalcTax(CSng(TAmt.Text), Tax, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, TaxRate1, TaxRate2)
            End If

            If oGlobal.isCreditCard And oGlobal.isEVO Then
                Dim EVOCCNO As String = ""
                ' CCExp accepts only digits, so this requires exactly four digits.
                If CCExp.Text.Length <> 4 Then
                    MsgBox("Expiration Date is missing or invalid.", MsgBoxStyle.Information, "Enter Refund")
                    CCExp.Focus()
                    Exit Sub
                End If
                ' Masks all but the first six and last four digits; a 16-digit number becomes 6
                ' digits, 6 X's and 4 digits. A linked payment reuses the CCNo text loaded from
                ' PmtCCNo.
                If CCardNo.Length = 15 Or CCardNo.Length = 16 Then
                    If PmtTID > 0 Then
                        EVOCCNO = CCNo.Text
                    Else
                        EVOCCNO = Microsoft.VisualBasic.Left(CCardNo, 6) & StrDup(CCardNo.Length - 10, "X") & Microsoft.VisualBasic.Right(CCardNo, 4)
                    End If
                Else
                    MsgBox("Credit Card Number is missing or invalid.", MsgBoxStyle.Information, "Enter Refund")
                    CCNo.Focus()
                    Exit Sub
                End If
                If oGlobal.isEVO Then
                    ' Disabling Enter blocks a second submit, and DoEvents paints the Processing
                    ' label before the blocking call.
                    btnEnter.Enabled = False
                    Processing.Visible = True
                    Application.DoEvents()
                    ' The kind prefix records how the card was obtained: a referenced original
                    ' transaction, a swipe or keyed entry. The token is cleared for the
                    ' non-referenced cases.
                    If EVOTransID <> "." Then
                        TransKind = "ref."
                    Else
                        CCToken = ""
                        If oGlobal.isSwipe Then
                            TransKind = "swp."
                        Else
                            TransKind = "key."
                        End If
                    End If
                    oGlobal.PmtKind = oGlobal.RefKind
                    ' Authorization, EVOTransID and Msg are read after this call, for the
                    ' description, addRefund and the error message.
                    Result = trnMgr.EVORefund(CCardNo, CCardExp, "", TranAmt, Track1, Track2, CCFName.Text, CCLName.Text, CCAddress.Text,
                                         CCCity.Text, CCState.Text, CCZip.Text, CCToken, Authorization, EVOTransID, Msg)
                    If Result Then
                        ' The masked number is appended, for example "swp." followed by the masked
                        ' digits. The description is cut to 25 characters including " -" and the
                        ' authorization.
                        TransKind += EVOCCNO
                        CCExp.Text = CCardExp
                        TDesc.Text = Microsoft.VisualBasic.Left(TDesc.Text & " -" & Authorization, 25)
                    End If
                End If
            End If

            ' Result starts True, so non-card refunds go straight to recording; on failure Enter
            ' is enabled again and the form stays open.
            If Result = False Then
                MsgBox("Refund Error: " & Msg, MsgBoxStyle.Information, "Enter Refund")
                Processing.Visible = False
                btnEnter.Enabled = True
                Exit Sub
            End If
            If SpecificPmt Then
                PmtTID = 0
            End If
            ' The new transaction id is left in oGlobal.TID for the caller.
            oGlobal.TID = trnMgr.addRefund(oGlobal.SchID, AcctID, TDate.Value, TDesc.Text, GLNo.Text, ChkNo, TranAmt, TaxRate1, TaxRate2,
                                           oGlobal.RefKind, TransKind, CCExp.Text, Authorization, EVOTransID, POSInv, PmtTID)
            If PmtTID > 0 Then
                trnMgr.updateTransBalance(PmtTID, AcctID, TranAmt)
            End If
            If oGlobal.isCreditCard And oGlobal.isEVO Then
                MsgBox("Result: Approved" & vbCr & "Authorization: " & Authorization, MsgBoxStyle.Information, "Enter Refund")
            Else
                MsgBox("Refund Recorded.", MsgBoxStyle.Information, "Enter Refund")
            End If
        End If
        Me.Close()
    End Sub

    Private Sub TDesc_GotFocus(sender As Object, e As System.EventArgs) Handles TDesc.GotFocus
        TDesc.SelectAll()
    End Sub

    Private Sub TDesc_TextChanged(sender As System.Object, e As System.EventArgs) Handles TDesc.TextChanged

    End Sub


    Private Sub TAmt_GotFocus(sender As Object, e As System.EventArgs) Handles TAmt.GotFocus
        TAmt.SelectAll()
    End Sub

    Private Sub TAmt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Only digits, the decimal point and backspace reach the box.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub TAmt_LostFocus(sender As Object, e As System.EventArgs) Handles TAmt.LostFocus
        Dim trnMgr As New _transManager
        If IsNumeric(TAmt.Text) Then
            If PmtTID > 0 Then
                ' Caps a linked refund at the original payment; with PmtAmt 25 and 40 typed, the
                ' box is reset to 25 and refocused.
                If CSng(TAmt.Text) > CSng(PmtAmt) Then
                    MsgBox("Refund cannot be more than the" & vbCr & "amount of the original payment.", MsgBoxStyle.Information, "Refund Specific Payment")
                    TAmt.Text = PmtAmt
                    TAmt.Focus()
                End If
            End If
            ' "Standard" gives two decimals with grouping, so "1234.5" becomes "1,234.50".
            TAmt.Text = Format(TAmt.Text, "Standard")
        Else
            TAmt.Text = "0.00"
        End If
    End Sub

    Private Sub TAmt_TextChanged(sender As Object, e As System.EventArgs) Handles TAmt.TextChanged
        ' Enter is enabled only for a numeric amount greater than zero.
        If TAmt.TextLength = 0 Or (Not IsNumeric(TAmt.Text)) Then
            btnEnter.Enabled = False
        Else
            If CDec(TAmt.Text) > 0 Then
                btnEnter.Enabled = True
            Else
                btnEnter.Enabled = False
            End If
        End If
    End Sub

    Private Sub PmtTypeList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PmtTypeList.SelectedIndexChanged
        ' The index order is Cash, Check, AMEX, DISC, M/C, VISA; anything else is Other.
        Select Case PmtTypeList.SelectedIndex
            Case 0
                ChkNo = "Cash"
                oGlobal.RefKind = "$"c
                oGlobal.isCreditCard = False
            Case 1
                ChkNo = "Chk"
                oGlobal.RefKind = "C"c
                oGlobal.isCreditCard = False
            Case 2
                ChkNo = "AMEX"
                oGlobal.RefKind = "A"c
                oGlobal.isCreditCard = True
                cardlength = 15
            Case 3
                ChkNo = "DISC"
                oGlobal.RefKind = "D"c
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 4
                ChkNo = "M/C"
                oGlobal.RefKind = "M"c
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 5
                ChkNo = "VISA"
                oGlobal.RefKind = "V"c
                oGlobal.isCreditCard = True
                cardlength = 16
            Case Else
                ChkNo = "Other"
                oGlobal.RefKind = "O"c
                oGlobal.isCreditCard = False
        End Select
        ' Card types refill the holder fields from the loaded name and address. Other types clear
        ' and disable them, so no card data is kept.
        If oGlobal.isCreditCard Then
            CCPanel.Enabled = True
            CCNo.Text = ""
            CCExp.Text = ""
            CCFName.Text = FName
            CCLName.Text = LName
            CCAddress.Text = Address
            CCCity.Text = City
            CCState.Text = State
            CCZip.Text = Zip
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
            ChgCodeList.Focus()
        End If
    End Sub


    Private Sub CCNo_GotFocus(sender As Object, e As EventArgs) Handles CCNo.GotFocus
        CCNo.SelectionStart = 0
        CCNo.SelectionLength = CCNo.TextLength
        ' Treats new input as keyed until a swipe completes.
        oGlobal.isSwipe = False
    End Sub

    Private Sub CCNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CCNo.KeyPress
        If cs.readCard(Convert.ToString(e.KeyChar), sender) Then
            ' Once readCard returns True, the limit rises to 500 characters so swiped input is not
            ' cut off.
            CCNo.MaxLength = 500
        End If
    End Sub


    Private Sub CCNo_LostFocus(sender As Object, e As EventArgs) Handles CCNo.LostFocus
        If Not oGlobal.isSwipe Then
            ' Spaces and dashes are stripped, so "1234 5678-..." style input is counted by digits
            ' only. Text whose digit count differs from cardlength is left as typed, and CCardNo
            ' keeps its previous value.
            Dim Number As String = CCNo.Text.Trim.Replace(" ", "").Replace("-", "")
            If Number.Length() = cardlength Then
                Dim trnMgr As New _transManager
                CCNo.Text = "...." & Microsoft.VisualBasic.Right(Number, 4)
                oGlobal.isCreditCard = True
                CCardNo = Number
                ' Keyed entry has no track data, and the expiry must be re-entered in CCExp.
                CCardExp = ""
                Track1 = ""
                Track2 = ""
                CCExp.Focus()
            End If
        End If
    End Sub

    Private Sub CCNo_TextChanged(sender As Object, e As EventArgs) Handles CCNo.TextChanged
        If Not oGlobal.isSwipe Then
            ' Runs only for a TextBox sender and only until a swipe has been accepted, so the
            ' masked text set below does not re-trigger it.
            If sender.GetType.ToString.IndexOf("TextBox") > 1 Then
                Dim txtBox As New TextBox
                txtBox = sender
                If cs.Done Then
                    oGlobal.isSwipe = True
                    oGlobal.isPresent = True
                    setSwipedFields()
                    ' cs is reset after its values are copied, ready for the next swipe.
                    cs.reset()
                    TAmt.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub setSwipedFields()
        CCardNo = cs.AccountNo.Replace(" ", "").Trim
        ' The expiry is the month and year strings joined, in the four-character form
        ' btnEnter_Click checks.
        CCardExp = cs.ExpirationMonth & cs.ExpirationYear
        CCNo.Text = "...." & Microsoft.VisualBasic.Right(CCardNo, 4)
        CCExp.Text = CCardExp
        CCFName.Text = cs.FirstName
        CCLName.Text = cs.LastName
        ' A swipe supplies no address, so the address fields are blanked.
        CCAddress.Text = ""
        CCCity.Text = ""
        CCState.Text = ""
        CCZip.Text = ""
        Track1 = cs.Track1
        Track2 = cs.Track2
    End Sub


    Private Sub CCExp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CCExp.KeyPress
        If Not IsNumeric(e.KeyChar) Then e.KeyChar = vbNullChar
    End Sub

    Private Sub CCExp_LostFocus(sender As Object, e As EventArgs) Handles CCExp.LostFocus
        ' Only a four-character value reaches CCardExp; otherwise a warning shows, but focus is
        ' not forced back.
        If CCExp.TextLength = 4 Then
            CCardExp = CCExp.Text
        Else
            MsgBox("Card Expiration Date must be four digits.", MsgBoxStyle.Information, "Credit Card Data")
        End If
    End Sub

    Private Sub CCExp_TextChanged(sender As Object, e As EventArgs) Handles CCExp.TextChanged

    End Sub

    Private Sub CCState_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CCState.KeyPress
        ' State and zip input are forced to upper case as typed.
        e.KeyChar = UCase(e.KeyChar)
    End Sub

    Private Sub CCState_TextChanged(sender As Object, e As EventArgs) Handles CCState.TextChanged
    End Sub

    Private Sub CCZip_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CCZip.KeyPress
        e.KeyChar = UCase(e.KeyChar)

    End Sub

    Private Sub CCZip_TextChanged(sender As Object, e As EventArgs) Handles CCZip.TextChanged
    End Sub

    Private Sub ChgCodeList_DropDownClosed(sender As Object, e As EventArgs) Handles ChgCodeList.DropDownClosed
        Dim trnMgr As New _transManager
        ' The selected index is used directly as a row index into DB_ChgCode.ChgCode, which relies
        ' on the list showing rows in table order.
        Dim c As Integer = ChgCodeList.SelectedIndex
        If c > -1 Then
            GLNo.Text = DB_ChgCode.ChgCode(c).GLNo
            Tax = DB_ChgCode.ChgCode(c).Tax
            If Tax > 0 Then
                RefTaxable.Visible = True
            Else
                RefTaxable.Visible = False
            End If
            TDesc.Text = Microsoft.VisualBasic.Left(DB_ChgCode.ChgCode(c).ChgDesc & " Refund", 25)
            ' Payment-linked refunds keep their amount; SpecificPmt re-enables Enter, which
            ' btnSpecificPayment_Click disabled. Otherwise the charge code's default amount is
            ' filled in.
            If SpecificPmt Then
                btnEnter.Enabled = True
                TAmt.Focus()
            ElseIf PmtTID > 0 Then
                TAmt.Focus()
            Else
                TAmt.Text = FormatNumber(DB_ChgCode.ChgCode(c).Amount, 2)
                TDesc.Focus()
            End If
        End If
    End Sub

    Private Sub btnSpecificPayment_Click(sender As Object, e As EventArgs) Handles btnSpecificPayment.Click
        EnterRefundPmt.AcctID = AcctID
        ' OpenPmt False selects a single payment. Afterwards its card number and expiry replace
        ' the card fields, and a positive PmtTID locks the type and hides the card panel.
        EnterRefundPmt.OpenPmt = False
        EnterRefundPmt.ShowDialog()
        EnterRefundPmt.Dispose()
        CCNo.Text = PmtCCNo
        CCExp.Text = PmtCCExp
        CCardNo = PmtCCNo
        CCardExp = PmtCCExp
        If PmtTID > 0 Then
            SpecificPmt = True
            CCPanel.Visible = False
            PmtTypeList.Enabled = False
            btnPaymentBalance.Enabled = False
            btnSpecificPayment.Enabled = False
        End If
        ' Enter stays disabled until a category is chosen in ChgCodeList_DropDownClosed.
        btnEnter.Enabled = False
        ChgCodeList.Focus()
    End Sub

    Private Sub btnPaymentBalance_Click(sender As Object, e As EventArgs) Handles btnPaymentBalance.Click
        EnterRefundPmt.AcctID = AcctID
        ' OpenPmt True applies the refund to a payment balance; SpecificPmt stays False, so the
        ' link to PmtTID is kept and its balance is updated.
        EnterRefundPmt.OpenPmt = True
        EnterRefundPmt.ShowDialog()
        EnterRefundPmt.Dispose()
        CCNo.Text = PmtCCNo
        CCExp.Text = PmtCCExp
        CCardNo = PmtCCNo
        CCardExp = PmtCCExp
        If PmtTID > 0 Then
            SpecificPmt = False
            CCPanel.Visible = False
            PmtTypeList.Enabled = False
            btnPaymentBalance.Enabled = False
            btnSpecificPayment.Enabled = False
            TAmt.Focus()
        End If
    End Sub
End Class

Imports EasyPayDevices

''' <summary>
''' A payment-entry form that records a cash, check, other or credit-card payment against the
''' account held in Account.DB_Account.Account(0). Choosing a payment type sets oGlobal.PmtKind,
''' oGlobal.isCreditCard and the expected card length. Card data comes from typing into CCNo, a
''' swipe through the CardSwipe reader, or the card on file, and is kept in private fields while the
''' text boxes show only a masked number. On Enter, credit payments with EVO enabled go through
''' tManage.EVOSale before addPayment records the approved amount and the account balance is
''' recalculated. The result is published to the oGlobal.T* fields, which Load zeroes first, so a
''' cancelled form leaves TID at 0.
''' </summary>
Public Class EnterPayment
    ''' <summary>
    ''' Card reader parser: CCNo keypresses are fed to it, and its Done flag, checked in
    ''' CCNo_TextChanged, triggers setSwipedFields.
    ''' </summary>
    Dim cs As New CardSwipe()
    ''' <summary>
    ''' Stays False until the end of Load, so setting PmtTypeList.SelectedIndex during Load fires
    ''' SelectedIndexChanged without clearing or enabling the card panel.
    ''' </summary>
    Dim isLoaded As Boolean = False
    Dim isOnFile As Boolean = False
    ''' <summary>
    ''' Set to 15 for AMEX and 16 for the other card types; CCNo_LostFocus accepts a typed number
    ''' only when its digit count equals this, so no typed number is accepted before a card type is
    ''' chosen.
    ''' </summary>
    Dim cardlength As Integer = 0
    Dim Kind As String
    Public CCToken As String
    ''' <summary>
    ''' Holds the full number while CCNo shows "...." plus the last four; when the card on file is
    ''' used it holds the stored CCTrail instead.
    ''' </summary>
    Dim CCardNo As String = ""
    Public CCardExp As String
    Dim CC_CVV As String
    ''' <summary>
    ''' Filled only by a swipe and cleared when a number is typed, so EVOSale receives empty tracks
    ''' for keyed cards.
    ''' </summary>
    Dim Track1 As String = ""
    Dim Track2 As String = ""
    ''' <summary>
    ''' When True, Load takes the card type from oGlobal.CCType and treats the card as on file with
    ''' the card panel disabled.
    ''' </summary>
    Public isOnlineReg As Boolean

    Private Sub EnterPayment_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only scaled down; a FontScale of 1 or more leaves them unchanged.
        If oGlobal.FontScale < 1 Then
            ' resize controls
            For Each c In Me.Controls
                c.font = New System.Drawing.Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
        End If

        ' Scales the form itself, e.g. a ScreenSize of 0.8 turns a 500-pixel width into 400.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        btnUseCard.Enabled = False
        If Not isOnlineReg Then
            ' Card fields start empty; Use Card is offered only when EVO is on and the stored
            ' token contains a "-".
            With Account.DB_Account.Account(0)
                CCardNo = ""
                CCardExp = ""
                CC_CVV = ""
                CCToken = ""

                If oGlobal.isEVO And InStr(.CCToken, "-") > 0 Then
                    btnUseCard.Enabled = True
                End If
            End With
            oGlobal.isCreditCard = False
            ' Index 1 is Check; the resulting SelectedIndexChanged runs before isLoaded is set, so
            ' it only sets ChkNo and PmtKind.
            PmtTypeList.SelectedIndex = 1
            ChkNo.Text = "Chk"
        Else
            ' Stored card types 1 to 4 (AMEX, Discover, M/C, Visa, as numbered when a card is
            ' saved) map to list indexes 2 to 5.
            PmtTypeList.SelectedIndex = oGlobal.CCType + 1
            isOnFile = True
            CC_CVV = CCCVV.Text
            chkCustomerPresent.Checked = False
            CCPanel.Enabled = False
            TAmt.Focus()
        End If

        TDate.Value = Now.Date
        TDesc.Text = "Payment"
        TAmt.Text = "0.00"

        ' btnEnter fills these only after a payment is recorded, so any path that closes without
        ' one leaves TID at 0 and TType empty.
        oGlobal.TID = 0
        oGlobal.TType = ""
        oGlobal.TDate = TDate.Value
        oGlobal.TChkNo = ""
        oGlobal.TDesc = ""
        oGlobal.TAmount = 0
        oGlobal.TBalance = 0
        oGlobal.isPresent = False
        oGlobal.isSwipe = False
        isLoaded = True
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEnter_Click(sender As System.Object, e As System.EventArgs) Handles btnEnter.Click
        Dim MerchantNo As String = oGlobal.School.CCMerchantNo
        Dim tManage As New _transManager
        Dim aManage As New _accountManager
        Dim CCTrans As String = ""
        Dim CCDataKind As String = ""
        Dim wsTranStatus As String = ""
        Dim AVSresult As String = "."
        Dim TranResult As Boolean
        Dim TranAmt As Decimal = 0

        If TDesc.TextLength = 0 Then TDesc.Text = "Payment"
        If ChkNo.TextLength = 0 Then ChkNo.Text = "Pmt"
        ' A zero amount skips all recording and the form just closes; Enter is enabled only for a
        ' positive numeric amount, so CDec sees numeric text here.
        If CDec(TAmt.Text) > 0 Then
            ' CC Transaction
            Dim CCAuth As String = ""

            If oGlobal.isCreditCard And oGlobal.isEVO Then
                ' Checks the CCExp box text, not CCardExp; the number must be 15 or 16 digits,
                ' e.g. a keyed AMEX of 15.
                If CCExp.Text.Length <> 4 Then
                    MsgBox("Expiration Date is missing or invalid.", 64, "Enter Payment")
                    CCExp.Focus()
                    Exit Sub
                ElseIf Not (CCardNo.Length = 16 Or CCardNo.Length = 15) Then
                    MsgBox("Credit Card Number is missing or invalid.", 64, "Enter Payment")
                    CCNo.Focus()
                    Exit Sub
                Else
                    btnEnter.Enabled = False
                    Processing.Visible = True
                    ' Lets the Processing label and disabled button paint before the sale call
                    ' holds the UI thread.
                    System.Windows.Forms.Application.DoEvents()
                    '   Do CC stuff here
                    '   and return msg if not Ok
                    '   -- pass result in wsTranStatus --
                    If isOnFile Then
                        CCDataKind = "cof."
                    Else
                        CCToken = ""
                        If oGlobal.isSwipe Then
                            CCDataKind = "swp."
                        Else
                            CCDataKind = "key."
                        End If
                    End If

                    ' After the call the code treats CCAuth, TranAmt and CCTrans as the sale's
                    ' outcome and wsTranStatus as the decline text.
                    TranResult = tManage.EVOSale(CCardNo, CCardExp, CCCVV.Text,
                                                 TAmt.Text, Track1, Track2,
                                                 CCFName.Text, CCLName.Text,
                                                 CCAddress.Text, CCCity.Text, CCState.Text,
                                                 CCZip.Text, CCToken, CCAuth, AVSresult,
                                                 wsTranStatus, TranAmt, CCTrans)
                    If TranResult Then
                        ' E.g. "swp." followed by the transaction string CCTrans.
                        CCDataKind = CCDataKind & CCTrans
                        ' Appends the authorization and cuts to 25 characters, e.g. "Payment
                        ' -123456".
                        TDesc.Text = Strings.Left(TDesc.Text & " -" & CCAuth, 25)
                    End If
                End If
            Else
                ' Non-card payments, or cards without EVO, count as approved for the full typed
                ' amount.
                TranResult = True
                TranAmt = TAmt.Text
            End If

            ' On a decline nothing is recorded; the button and label are restored so the user can
            ' retry.
            If Not TranResult Then
                MsgBox(wsTranStatus & vbCr & "Please re-enter card data and try again.", 64, "Credit Card Declined")
                CCNo.Focus()
                btnEnter.Enabled = True
                Processing.Visible = False
                Exit Sub
            End If

            Dim pmtid As Integer
            ' Records TranAmt rather than the typed amount, so a partial approval is booked at the
            ' approved value before the balance is recalculated.
            pmtid = tManage.addPayment(oGlobal.SchID, oGlobal.AcctID, TDate.Value,
                                       TDesc.Text, ChkNo.Text, TranAmt, oGlobal.PmtKind,
                                       CCDataKind, CCardExp, CCAuth, AVSresult,
                                       False, 0)
            aManage.setAcctBalance(oGlobal.AcctID)

            If oGlobal.isCreditCard And oGlobal.isEVO Then
                ' E.g. 100.00 typed and 60.00 approved shows "Partial Approval for $60.00".
                If CDec(TAmt.Text) = TranAmt Then
                    MsgBox("Result: Approved" & vbCr & "Authorization: " & CCAuth, 64, "Enter Payment")
                Else
                    MsgBox("Result: Partial Approval for " & FormatCurrency(TranAmt, 2) & vbCr &
                            "Authorization: " & CCAuth, 64, "Enter Payment")
                End If
            End If

            oGlobal.TID = pmtid
            oGlobal.TType = "P"
            oGlobal.TDate = TDate.Value
            oGlobal.TChkNo = ChkNo.Text
            oGlobal.TDesc = TDesc.Text
            oGlobal.TAmount = TranAmt
            oGlobal.TBalance = TranAmt

            ' Card data is saved only when the box is checked and EVO is on.
            If chkSaveCard.Checked Then
                ' Save card data 
                Dim cid As Integer = 0
                Dim CCMonth As String
                Dim CCYear As String

                ' First digit to card type: 3→1 AMEX, 6→2 Discover, 5→3 M/C, 4→4 Visa; any other
                ' digit leaves 0.
                Select Case Strings.Left(CCardNo, 1)
                    Case "3" : cid = 1
                    Case "6" : cid = 2
                    Case "5" : cid = 3
                    Case "4" : cid = 4
                End Select

                ' CCardExp is MMYY, so "0927" gives month "09" and year "27".
                CCMonth = Strings.Left(CCardExp, 2)
                CCYear = Strings.Right(CCardExp, 2)

                If oGlobal.isEVO Then
                    Account.DB_Account.Account(0).CCToken = CCToken
                    Account.DB_Account.Account(0).CCConsentID = 0
                    Account.DB_Account.Account(0).CCType = cid
                    ' CCTrail stores CCTrans, not the card number; btnUseCard later reads it back
                    ' into CCardNo and shows its last four characters.
                    Account.DB_Account.Account(0).CCTrail = CCTrans
                    Account.DB_Account.Account(0).CCExpire = CCardExp
                    Account.DB_Account.Account(0).CCCVV = CCCVV.Text
                    Account.DB_Account.Account(0).CCFName = CCFName.Text
                    Account.DB_Account.Account(0).CCLName = CCLName.Text
                    Account.DB_Account.Account(0).CCAddress = CCAddress.Text
                    Account.DB_Account.Account(0).CCCity = CCCity.Text
                    Account.DB_Account.Account(0).CCState = CCState.Text
                    Account.DB_Account.Account(0).CCZip = CCZip.Text
                    ' must update acct tab form
                    Select Case cid
                        Case 1 : Account.CCCard.Text = "AMEX"
                        Case 2 : Account.CCCard.Text = "Discover"
                        Case 3 : Account.CCCard.Text = "M/C"
                        Case 4 : Account.CCCard.Text = "Visa"
                    End Select
                    Account.CCTrail.Text = "...." & Strings.Right(CCTrans, 4)
                    ' "09" converts to 9, selecting index 8.
                    Account.CCMonth.SelectedIndex = CCMonth - 1
                    ' A year missing from the list gives -1 from FindStringExact, leaving no year
                    ' selected.
                    Account.CCYear.SelectedIndex = Account.CCYear.FindStringExact(CCYear, 0)

                    Account.CCCVV.Text = CCCVV.Text
                    Account.CCName.Text = CCFName.Text & " " & CCLName.Text
                    Account.CCAddress.Text = CCAddress.Text
                    Account.CCCity.Text = CCCity.Text
                    Account.CCState.Text = CCState.Text
                    Account.CCZip.Text = CCZip.Text
                    Account.CCRecurr.Enabled = True
                    Account.CCRDate.Enabled = True
                    Account.AcctOptionsTab.Tabs.Item("CCard").Appearance.Image = Image.FromFile(Application.StartupPath & "/Icons/crcard.ico")
                    aManage.SaveAcctCCard(oGlobal.AcctID, Account.DB_Account.Account.Item(0))
                End If
            End If
        End If

        ' Reached after every successful path, including a zero amount.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the stored card, sets isOnFile so Enter tags the sale "cof." and keeps CCToken, and
    ''' locks the panel and type list so the on-file data isn't replaced.
    ''' </summary>
    Private Sub btnUseCard_Click(sender As System.Object, e As System.EventArgs) Handles btnUseCard.Click
        With Account.DB_Account.Account(0)
            PmtTypeList.SelectedIndex = .CCType + 1

            CCFName.Text = .CCFName
            CCLName.Text = .CCLName
            CCAddress.Text = .CCAddress
            CCCity.Text = .CCCity
            CCState.Text = .CCState
            CCZip.Text = .CCZip

            ' Enter's 15-or-16 length check is applied to this stored CCTrail value.
            CCardNo = .CCTrail
            CCardExp = .CCExpire
            CC_CVV = .CCCVV

            CCToken = .CCToken
            CCNo.Text = "...." & Strings.Right(CCardNo, 4)
            CCExp.Text = CCardExp
            CCCVV.Text = CC_CVV
        End With
        chkCustomerPresent.Checked = False
        CCPanel.Enabled = False
        isOnFile = True
        btnUseCard.Enabled = False
        PmtTypeList.Enabled = False
        TAmt.Focus()
    End Sub

    Private Sub ChkNo_Enter(sender As Object, e As System.EventArgs) Handles ChkNo.Enter
        ChkNo.SelectAll()
    End Sub
    Private Sub TDesc_Enter(sender As Object, e As System.EventArgs) Handles TDesc.Enter
        TDesc.SelectAll()
    End Sub

    Private Sub TAmt_Click(sender As Object, e As System.EventArgs) Handles TAmt.Click
        TAmt.SelectAll()
    End Sub
    Private Sub TAmt_Enter(sender As Object, e As System.EventArgs) Handles TAmt.Enter
        TAmt.SelectAll()
    End Sub
    Private Sub TAmt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TAmt.KeyPress
        ' Enter submits only while the button is enabled, i.e. for a positive amount.
        If e.KeyChar = Chr(13) And btnEnter.Enabled Then
            btnEnter_Click(sender, e)
            Exit Sub
        End If
        ' Codes 3 and 22 are Ctrl+C and Ctrl+V; otherwise only digits, the period and backspace
        ' are kept.
        If Not (Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22) Then
            ' KeyChar not Ctrl + C or Ctrl + V
            If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(8)) Then e.KeyChar = ""
        End If
    End Sub
    Private Sub TAmt_LostFocus(sender As System.Object, e As System.EventArgs) Handles TAmt.LostFocus
        If IsNumeric(TAmt.Text) Then
            ' "Standard" gives two decimals with separators, e.g. "1234.5" becomes "1,234.50";
            ' anything non-numeric resets to 0.00.
            TAmt.Text = Format(CDec(TAmt.Text), "Standard")
        Else
            TAmt.Text = "0.00"
        End If
    End Sub
    Private Sub TAmt_TextChanged(sender As Object, e As System.EventArgs) Handles TAmt.TextChanged
        If TAmt.TextLength = 0 Or Not IsNumeric(TAmt.Text) Then
            btnEnter.Enabled = False
        Else
            If CDec(TAmt.Text) > 0 Then
                btnEnter.Enabled = True
            Else
                btnEnter.Enabled = False
            End If
        End If
    End Sub

    Private Sub CCNo_GotFocus(sender As Object, e As System.EventArgs) Handles CCNo.GotFocus
        CCNo.SelectionStart = 0
        CCNo.SelectionLength = CCNo.TextLength
    End Sub
    Private Sub CCNo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CCNo.KeyPress
        ' Each key goes to the reader; when readCard returns True the limit is raised to 500 so
        ' longer reader input fits in the box.
        If cs.readCard(Convert.ToString(e.KeyChar), sender) Then CCNo.MaxLength = 500
    End Sub
    Private Sub CCNo_LostFocus(sender As Object, e As System.EventArgs) Handles CCNo.LostFocus
        ' The first digit sets the label and PmtKind regardless of the list, e.g. "4…" gives VISA
        ' and "V".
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

        ' Keyed path: spaces and dashes are stripped and the number is taken only if its length
        ' equals cardlength. Once masked, the text "....1234" is 8 characters, so a later
        ' LostFocus does not overwrite CCardNo.
        If Not oGlobal.isSwipe Then
            Dim cardNumber As String
            cardNumber = CCNo.Text.Trim.Replace(" ", "").Replace("-", "")
            If cardNumber.Length = cardlength Then
                CCNo.Text = "...." & Strings.Right(cardNumber, 4)
                oGlobal.isCreditCard = True
                CCardNo = cardNumber
                CCardExp = ""
                Track1 = ""
                Track2 = ""
                CCExp.Focus()
            End If
        End If
    End Sub
    Private Sub CCNo_TextChanged(sender As Object, e As System.EventArgs) Handles CCNo.TextChanged
        If Not oGlobal.isSwipe Then
            ' The type name "System.Windows.Forms.TextBox" contains "TextBox" well past index 1,
            ' so this passes for the CCNo box.
            If sender.GetType.ToString.IndexOf("TextBox") > 1 Then
                Dim newBox As New TextBox()
                Dim ontxt As TextBox

                ontxt = DirectCast(sender, TextBox)

                ' Once a swipe is complete, isSwipe stays True, so later edits skip both this
                ' handler and the keyed path in LostFocus.
                If cs.Done Then
                    oGlobal.isSwipe = True
                    chkCustomerPresent.Checked = True
                    setSwipedFields()
                    cs.reset()
                    TAmt.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub setSwipedFields()
        CCardNo = cs.AccountNo.Replace(" ", "").Trim
        ' Expiration is month followed by year; the address fields are emptied because the swipe
        ' supplies only the name.
        CCardExp = cs.ExpirationMonth & cs.ExpirationYear

        CCFName.Text = cs.FirstName
        CCLName.Text = cs.LastName
        CCAddress.Text = ""
        CCCity.Text = ""
        CCState.Text = ""
        CCZip.Text = ""
        Track1 = cs.Track1
        Track2 = cs.Track2

        CCNo.Text = "...." & Strings.Right(CCardNo, 4)
        CCExp.Text = CCardExp
        CCCVV.Focus()
    End Sub

    Private Sub CCExp_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CCExp.KeyPress
        ' Only digits and backspace are kept.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ChrW(8)) Then e.KeyChar = ""
    End Sub
    Private Sub CCExp_LostFocus(sender As System.Object, e As System.EventArgs) Handles CCExp.LostFocus
        ' A short entry warns but leaves CCardExp unchanged; btnEnter checks the length again.
        If CCExp.TextLength < 4 Then
            MsgBox("Card Expiration Date must be 'MMYY'.", 64, "Credit Card Data")
        Else
            CCardExp = CCExp.Text
        End If
    End Sub

    Private Sub CCCVV_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CCCVV.KeyPress
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ChrW(8)) Then e.KeyChar = ""
    End Sub
    Private Sub CCCVV_LostFocus(sender As System.Object, e As System.EventArgs) Handles CCCVV.LostFocus
        ChkNo.Focus()
    End Sub

    Private Sub PmtTypeList_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles PmtTypeList.SelectedIndexChanged
        ' List indexes: 0 Cash, 1 Check, 2 to 5 cards, anything else Other.
        Select Case PmtTypeList.SelectedIndex
            Case 0 ' Cash
                ChkNo.Text = "Cash"
                oGlobal.PmtKind = "$"
                oGlobal.isCreditCard = False
            Case 1 ' Check
                ChkNo.Text = "Chk"
                oGlobal.PmtKind = "C"
                oGlobal.isCreditCard = False
            Case 2 ' AMEX
                ChkNo.Text = "AMEX"
                oGlobal.PmtKind = "A"
                oGlobal.isCreditCard = True
                cardlength = 15
            Case 3 ' Discover
                ChkNo.Text = "DISC"
                oGlobal.PmtKind = "D"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 4 ' M/C
                ChkNo.Text = "M/C"
                oGlobal.PmtKind = "M"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case 5 ' Visa
                ChkNo.Text = "VISA"
                oGlobal.PmtKind = "V"
                oGlobal.isCreditCard = True
                cardlength = 16
            Case Else 'other
                ChkNo.Text = "Other"
                oGlobal.PmtKind = "O"
                oGlobal.isCreditCard = False
        End Select
        ' After Load and outside online registration, an EVO card type opens the panel prefilled
        ' from the account's name and address with isOnFile False; any other type clears and
        ' disables it.
        If isLoaded And Not isOnlineReg Then
            If oGlobal.isCreditCard And oGlobal.isEVO Then
                CCPanel.Enabled = True
                CCNo.Text = ""
                CCExp.Text = ""
                With Account.DB_Account.Account(0)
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
        End If
    End Sub

    Private Sub chkCustomerPresent_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkCustomerPresent.CheckedChanged
        ' Mirrors the checkbox into oGlobal.isPresent; a swipe checks it, while using the card on
        ' file clears it.
        If chkCustomerPresent.Checked Then
            oGlobal.isPresent = True
        Else
            oGlobal.isPresent = False
        End If
    End Sub
End Class

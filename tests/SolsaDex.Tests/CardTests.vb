Imports System.Reflection
Imports SolsaDex

''' <summary>
''' The card jobs against the stand-in processor that tests/run starts on 127.0.0.1:8732 (the endpoints are
''' in this project's App.config). The processor approves a card whose number passes the Luhn check and
''' whose expiry month has not passed, and declines any other. Each test has merchant profiles of its own,
''' so the captured-transactions view lists that test's transactions only.
''' </summary>
Public Class CardTests

    ''' <summary>
    ''' A sixteen-digit number that passes the Luhn check, so the processor approves it. The test
    ''' with a declined number changes only its last digit.
    ''' </summary>
    Private Const Visa As String = "4111111111111111"
    Private Const MasterCard As String = "5454545454545454"
    ''' <summary>
    ''' Three years ahead, so the card is never expired during a run. The format is MMyy, so Left(…,
    ''' 2) is the month and Right(…, 2) is the year; PutCardOnFile splits it that way and
    ''' SwipeAndPay swaps the halves into YYMM.
    ''' </summary>
    Private ReadOnly Expiry As String = Today.AddYears(3).ToString("MMyy")

    ''' <summary>
    ''' A new session whose school uses the card processor, as Setup System's test of the card settings
    ''' leaves it: the merchant profiles initialized at the processor, their ids in EVOSnap and "EVO" as the
    ''' school's processor. A new login then reads them.
    ''' </summary>
    Private Sub UseCardProcessor(ByVal Merchant As String)
        TestDb.NewSession()
        Dim Done As Boolean
        ' The merchant ids are built from the argument, so each test gets its own pair of
        ' profiles. The captured-transactions view depends on that to show one test's sales only.
        Ui.Run(Sub() Done = New _transManager().EVOInitializeMerchantProfile("CP-" & Merchant, "CNP-" & Merchant))
        Assert.True(Done)
        ' This UPDATE has no WHERE clause, so every EVOSnap row gets the service id and the two
        ' merchant ids just initialized at the processor.
        __DataBaseCore.ExecQuery("UPDATE EVOSnap SET ServiceID=?, MerchantIDCardPresent=?, MerchantIDCardNotPresent=?", oGlobal.EVOServiceID, "CP-" & Merchant, "CNP-" & Merchant)
        __DataBaseCore.ExecQuery("UPDATE School SET CCProcessor='EVO'")
        ' The settings are only read at login, which is why the new login comes after both
        ' UPDATEs. The asserts after it confirm the session picked them up.
        TestDb.LogIn()
        Assert.True(oGlobal.isEVO)
        Assert.Equal("CNP-" & Merchant, oGlobal.EVOMerchantIDCardNotPresent)
    End Sub

    ''' <summary>The Account form on a new account, as Go To Account opens it.</summary>
    Private Function OpenNewAccount(ByVal FName As String, ByVal LName As String) As Integer
        Dim Id As Integer = New _accountManager().addAccount(1, FName, LName, 0)
        ' Closing saves whatever account the form still shows, so it must happen while
        ' oGlobal.AcctID still names that account, before it is pointed at the new one.
        CloseAccount()
        oGlobal.AcctID = Id
        Ui.Run(Sub() SolsaDex.My.MyProject.Forms.Account.Show())
        Return Id
    End Function

    ''' <summary>Closes the Account form, which saves the account.</summary>
    Private Sub CloseAccount()
        Dim Acct As SolsaDex.Account = SolsaDex.My.MyProject.Forms.Account
        ' The form is a default instance that may never have been shown, so Close is only called
        ' when it is visible.
        If Acct.Visible Then Ui.Run(Sub() Acct.Close())
    End Sub

    ''' <summary>
    ''' A card typed on the account's Card on File tab, billed monthly on today's day, and saved; the
    ''' messages shown.
    ''' </summary>
    Private Function PutCardOnFile(ByVal CardNo As String, ByVal Expire As String) As List(Of String)
        Dim Acct As SolsaDex.Account = SolsaDex.My.MyProject.Forms.Account
        ' The Card on File controls live on this tab, so it is made active before any of them is
        ' filled in.
        Acct.AcctOptionsTab.Tabs("CCard").Active = True
        Acct.btnCardNew.PerformClick()
        Acct.CCCardNo.Text = CardNo
        ' Fires the card-number box's LostFocus handler, as tabbing out of it would, before the
        ' expiry is picked.
        Leave(Acct.CCCardNo)
        ' The month and year lists are searched for the exact two-digit text. For an expiry of
        ' "0528", the month is "05" and the year is "28".
        Acct.CCMonth.SelectedIndex = Acct.CCMonth.FindStringExact(Left(Expire, 2))
        Acct.CCYear.SelectedIndex = Acct.CCYear.FindStringExact(Right(Expire, 2))
        Acct.CCCVV.Text = "123"
        ' Position 1 is the choice CardOnFileGetsAToken expects to be stored as CCMonthly "True".
        Acct.CCRecurr.SelectedIndex = 1
        ' The list is read as day 1 at index 0, so on day 17 this picks index 16.
        ' CardOnFileGetsAToken then expects CCDate to equal Today.Day.
        Acct.CCRDate.SelectedIndex = Today.Day - 1
        Return Ui.Run(Sub() Acct.btnCardSave.PerformClick())
    End Function

    ''' <summary>The user leaves a box (tabs on when it has the focus): its LostFocus handler runs.</summary>
    Private Sub Leave(ByVal Box As Control)
        ' A focused box loses focus naturally when the selection moves to the next control, and
        ' that raises LostFocus through the normal event path.
        If Box.Focused Then
            Box.FindForm().SelectNextControl(Box, True, True, True, True)
        Else
            ' A box that does not have focus cannot lose it, so the protected OnLostFocus is
            ' invoked through reflection instead. That raises the same LostFocus event the form
            ' handles.
            GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Enter Payment with a card typed in; the message boxes it shows.</summary>
    Private Function PayByCard(ByVal CardNo As String, ByVal Expire As String, ByVal Amount As String) As List(Of String)
        Dim Pay As EnterPayment = SolsaDex.My.MyProject.Forms.EnterPayment
        Pay.isOnlineReg = False
        Pay.Show()
        ' Maps the card's first digit to a payment-type position: 3 gives 2, 6 gives 3, 5 gives 4
        ' and 4 gives 5. So Visa gives 5, MasterCard gives 4 and "6011…" gives 3. A digit not in
        ' the array gives -1, which leaves nothing selected.
        Pay.PmtTypeList.SelectedIndex = Array.IndexOf({"", "", "3", "6", "5", "4"}, Left(CardNo, 1))
        Pay.CCNo.Text = CardNo
        ' The number and the expiry each have their own LostFocus handler, so both are left in
        ' turn, in the order a user would type them.
        Leave(Pay.CCNo)
        Pay.CCExp.Text = Expire
        Leave(Pay.CCExp)
        Pay.CCCVV.Text = "123"
        Pay.TAmt.Text = Amount
        Return Ui.Run(Sub() Pay.btnEnter.PerformClick())
    End Function

    Private Function TransField(ByVal Id As Integer, ByVal Type As String, ByVal Field As String) As String
        ' ExecScalarStr reads the first row, and ORDER BY TID makes that the earliest transaction
        ' of the type. Tests compare the result with "" when no row exists. The field name is
        ' pasted into the SQL, so only column names from these tests are passed.
        Return __DataBaseCore.ExecScalarStr("SELECT " & Field & " FROM Trans WHERE AcctID=? AND Type=? ORDER BY TID", Id, Type)
    End Function

    Private Function IsTransactionId(ByVal Id As String) As Boolean
        ' The processor's transaction id is taken to be exactly 32 hex digits. Uri.IsHexDigit
        ' accepts both upper and lower case.
        Return Id.Length = 32 AndAlso Id.All(Function(C) Uri.IsHexDigit(C))
    End Function

    <Fact>
    Public Sub CardOnFileGetsAToken()
        UseCardProcessor("FILE")
        Dim Id As Integer = OpenNewAccount("Ann", "Smith")
        Assert.Equal({"Credit Card Number Saved"}, PutCardOnFile(MasterCard, Expiry))
        Assert.Equal("....5454", SolsaDex.My.MyProject.Forms.Account.CCTrail.Text)
        CloseAccount()
        Dim Card As Func(Of String, String) = Function(Field) __DataBaseCore.ExecScalarStr("SELECT " & Field & " FROM Account WHERE AcctID=?", Id)
        ' The token stored on the account must parse as a Guid. Guid.TryParse discards the parsed
        ' value here.
        Assert.True(Guid.TryParse(Card("CCToken"), Nothing))
        ' Only the last four digits survive in the stored trail. The twelve leading digits are
        ' replaced by X.
        Assert.Equal("XXXXXXXXXXXX5454", Card("CCTrail"))
        Assert.Equal(Expiry, Card("CCExpire"))
        Assert.Equal({"True", CStr(Today.Day)}, {Card("CCMonthly"), Card("CCDate")})
    End Sub

    <Fact>
    Public Sub CardPaymentIsRecordedWithTheProcessorsTransaction()
        UseCardProcessor("PAY")
        Dim Id As Integer = OpenNewAccount("Bob", "Jones")
        Dim Said As List(Of String) = PayByCard(Visa, Expiry, "25.00")
        Dim Auth As String = TransField(Id, "P", "CCAuth")
        ' The expected message embeds the authorization code read back from the recorded
        ' transaction, so the text shown and the stored row must agree.
        Assert.Equal({"Result: Approved" & vbCr & "Authorization: " & Auth}, Said)
        Assert.True(IsTransactionId(TransField(Id, "P", "EVOTransID")))
        ' Each entry path stores its own prefix before the masked number: key., ref., ccp. and
        ' swp. appear in these tests.
        Assert.Equal("key.XXXXXXXXXXXX1111", TransField(Id, "P", "CCard"))
        ' The new account has no charges, so a 25.00 payment leaves it 25.00 in credit.
        Assert.Equal(-25D, New _accountManager().getAcctBalance(Id))
    End Sub

    <Fact>
    Public Sub RefundOfACardPaymentIsRecordedWithItsOwnTransaction()
        UseCardProcessor("REF")
        Dim Id As Integer = OpenNewAccount("Cy", "Brown")
        PayByCard(Visa, Expiry, "30.00")
        Dim Refund As EnterRefund = OpenRefundOfPayment(Id)
        ' Picking the specific payment fills the refund amount with that payment's 30.00.
        Assert.Equal("30.00", Refund.TAmt.Text)
        Dim Said As List(Of String) = Ui.Run(Sub() Refund.btnEnter.PerformClick())
        Dim Sale As String = TransField(Id, "P", "EVOTransID"), Back As String = TransField(Id, "R", "EVOTransID")
        Assert.Equal({"Result: Approved" & vbCr & "Authorization: " & TransField(Id, "R", "CCAuth")}, Said)
        Assert.True(IsTransactionId(Back))
        ' The refund must carry its own processor transaction, not reuse the id of the sale it
        ' returns.
        Assert.NotEqual(Sale, Back)
        Assert.Equal("ref.XXXXXXXXXXXX1111", TransField(Id, "R", "CCard"))
        ' Only the size of the refund is checked; its sign is not asserted.
        Assert.Equal(30D, Math.Abs(CDec(TransField(Id, "R", "Amount"))))
    End Sub

    <Fact>
    Public Sub RecurringBatchChargesTheAccountsDue()
        UseCardProcessor("BATCH")
        Dim Due As Integer = OpenNewAccount("Dee", "Adams")
        PutCardOnFile(MasterCard, Expiry)
        Dim Expired As Integer = OpenNewAccount("Eve", "Baker")
        PutCardOnFile(Visa, Expiry)
        CloseAccount()
        ' The card was saved while valid, so its expiry is overwritten in the table with a month
        ' long past. The processor then declines it at batch time.
        __DataBaseCore.ExecQuery("UPDATE Account SET CCExpire='0120' WHERE AcctID=?", Expired)
        Dim Trans As New _transManager
        ' Due owes 60 and Expired owes 40, giving the 100.00 total the batch form shows.
        Trans.addCharge(1, Due, Today, "Tuition", "", 60D, "T", 0, False, 0, 0, 0, 0)
        Trans.addCharge(1, Expired, Today, "Tuition", "", 40D, "T", 0, False, 0, 0, 0, 0)

        Dim Batch As ProcessCCards = SolsaDex.My.MyProject.Forms.ProcessCCards
        Ui.Run(Sub() Batch.Show())
        ' Must match the billing day PutCardOnFile stored, which is today's day.
        Batch.CCDateList.SelectedIndex = Today.Day - 1
        Batch.ChgTypeList.SelectedIndex = 2
        Assert.Equal("100.00", Batch.TotalAmt.Text)
        Dim Said As List(Of String) = Ui.Run(Sub() Batch.btnProcess.PerformClick())

        ' Only the approved 60 is counted in the total; the declined 40 is not.
        Assert.EndsWith("Total Payments: 60.00", Said.Single)
        Assert.True(IsTransactionId(TransField(Due, "P", "EVOTransID")))
        Assert.Equal("ccp.XXXXXXXXXXXX5454", TransField(Due, "P", "CCard"))
        Assert.Equal(-60D, CDec(TransField(Due, "P", "Amount")))
        ' The charge's balance drops to 0 once the batch payment is applied to it.
        Assert.Equal(0D, CDec(TransField(Due, "C", "Balance")))
        ' No payment row exists for the declined card, so TransField returns "".
        Assert.Equal("", TransField(Expired, "P", "TID"))
        Assert.Equal(40D, CDec(TransField(Expired, "C", "Balance")))
        Assert.StartsWith("Approved - ", Batch.AccountGrid.Rows(0).Cells("Status").Value)
        Assert.Equal("Declined - Expired card", Batch.AccountGrid.Rows(1).Cells("Status").Value)
        ' One ccPayment row per account attempted, approved or declined.
        Assert.Equal(2, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ccPayment"))
    End Sub

    <Fact>
    Public Sub CapturedTransactionsViewListsTheCardPayments()
        UseCardProcessor("VIEW")
        OpenNewAccount("Fay", "Clark")
        PayByCard(Visa, Expiry, "12.50")
        PayByCard(MasterCard, Expiry, "7.25")
        Dim View As CCClose = SolsaDex.My.MyProject.Forms.CCClose
        Ui.Run(Sub() View.Show())
        Ui.Run(Sub() View.btnLoad.PerformClick())
        Assert.Equal(2, View.EVOGrid.Rows.Count)
        Dim First = View.EVOGrid.Rows(0)
        Assert.Equal("XXXXXXXXXXXX1111", First.Cells("CARD_NO").Value)
        Assert.Equal(12.5D, CDec(First.Cells("AMOUNT").Value))
        Assert.Equal("Visa", First.Cells("CARD_TYPE").Value)
        Assert.Equal("CNP-VIEW", First.Cells("MERCHID").Value)
        Assert.Equal("MasterCard", View.EVOGrid.Rows(1).Cells("CARD_TYPE").Value)
        ' 12.50 + 7.25 = 19.75.
        Assert.Equal("19.75", View.Balance.Text)

        ' Charges 29 more sales of 1.00 straight through _transManager, without the form.
        For i As Integer = 1 To 29
            Assert.True(New _transManager().EVOSale(Visa, Expiry, "123", 1D, "", "", "Fay", "Clark", "", "", "", "", "", "", "", "", 0D, ""))
        Next
        Ui.Run(Sub() View.btnLoad.PerformClick())
        ' The reload must list all 2 + 29 = 31 sales, and the balance becomes 19.75 + 29.00 =
        ' 48.75.
        Assert.Equal(31, View.EVOGrid.Rows.Count)
        Assert.Equal("48.75", View.Balance.Text)
    End Sub

    <Fact>
    Public Sub PointOfSaleCardPaymentIsRecorded()
        UseCardProcessor("POS")
        ' Stock is on hand and the list price is 18.50, the total the sale must show after the
        ' code is entered.
        Dim Item As New Product With {.ProdCode = "TIGHTS", .Description = "Tights", .Department = "", .Category = "", .Style = "",
                                      .Size = "", .Color = "", .OnHand = 5, .ListPrice = 18.5D, .LastSold = Today, .LastRec = Today}
        Call New _inventoryManager().addProduct(Item)
        Dim Sale As POS = SolsaDex.My.MyProject.Forms.POS
        Sale.Show()
        Sale.ProdCode.Text = "TIGHTS"
        Leave(Sale.ProdCode)
        Assert.Equal("18.50", Sale.invTotalSale.Text)
        ' The payment dialog is modal, so the swipe is queued with BeginInvoke. It then runs on
        ' the dialog's own message loop after the dialog is up.
        Dim Said As List(Of String) = Ui.Run(Sub() Sale.btnEnterPayment.PerformClick(),
                                             onForm:=Sub(Pay) Pay.BeginInvoke(New Action(Sub() SwipeAndPay(DirectCast(Pay, POSPayment)))))
        ' The point-of-sale payment is looked up under AcctID 10000 with a nonzero POSTrans.
        Dim TID As Integer = __DataBaseCore.ExecScalarI("SELECT TID FROM Trans WHERE AcctID=10000 AND Type='P' AND POSTrans<>0")
        ' Two messages are expected in order: the card approval, then the invoice recorded with no
        ' change due.
        Assert.Equal({"Result: Approved" & vbCr & "Authorization: " & TransField(10000, "P", "CCAuth"), "Point of Sale Invoice Recorded." & vbCr & "Change Amount: 0.00"}, Said)
        Assert.True(IsTransactionId(TransField(10000, "P", "EVOTransID")))
        Assert.Equal("swp.XXXXXXXXXXXX1881", TransField(10000, "P", "CCard"))
        ' The invoice header's PmtID must point at the payment transaction.
        Assert.Equal(TID, __DataBaseCore.ExecScalarI("SELECT PmtID FROM PInvHdr WHERE AcctID=10000"))
    End Sub

    ''' <summary>A card swiped through the reader in the payment dialog, then Enter.</summary>
    Private Sub SwipeAndPay(ByVal Pay As POSPayment)
        ' The same position PayByCard picks for a card number starting with 4.
        Pay.PmtTypeList.SelectedIndex = 5
        Dim KeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim YYMM As String = Right(Expiry, 2) & Left(Expiry, 2)
        ' Track 1 then track 2 of a card stripe in the usual reader layout, carrying the expiry as
        ' YYMM. Each character is fed to the box one at a time, as a reader sends keystrokes.
        For Each Key As Char In "%B4012888888881881^SMITH/ANN^" & YYMM & "101?;4012888888881881=" & YYMM & "101?"
            Dim e As New KeyPressEventArgs(Key)
            ' Raises the protected OnKeyPress through reflection, so the form's KeyPress handler
            ' sees each character.
            KeyPress.Invoke(Pay.CCNo, {e})
            ' When the handler does not mark a character handled, it is appended just as a typed
            ' key would be. Characters the handler swallows never reach the box.
            If Not e.Handled Then Pay.CCNo.AppendText(Key)
        Next
        Pay.btnEnter.PerformClick()
    End Sub

    <Fact>
    Public Sub OnlyWhatTheProcessorApprovesIsRecorded()
        UseCardProcessor("DECLINE")
        Dim Id As Integer = OpenNewAccount("Gus", "Dunn")
        ' Same approvable number as the other tests, but with an expiry month long past.
        Dim Said As List(Of String) = PayByCard(Visa, "0120", "15.00")
        Assert.Equal({"Result: Declined - Expired card" & vbCr & "Please re-enter card data and try again."}, Said)
        Assert.Equal("", TransField(Id, "P", "TID"))
        Dim Pay As EnterPayment = SolsaDex.My.MyProject.Forms.EnterPayment
        ' After a decline the form stays open with Enter enabled, so the card can be re-entered.
        ' And, not AndAlso, evaluates both sides.
        Assert.True(Pay.Visible And Pay.btnEnter.Enabled)
        Pay.Close()

        ' Beyond the card's credit limit (2500.00 at the stand-in) a part is approved, and only that part is paid.
        Said = PayByCard("6011111111111117", Expiry, "2600.00")
        ' FormatCurrency uses the current culture, the same one the form's message uses.
        Assert.Equal({"Result: Partial Approval for " & FormatCurrency(2500D, 2) & vbCr & "Authorization: " & TransField(Id, "P", "CCAuth")}, Said)
        ' The payment is recorded at the approved 2500, not the 2600 asked for.
        Assert.Equal(-2500D, CDec(TransField(Id, "P", "Amount")))

        Assert.Equal({"Unable to save credit card" & vbCr & "Declined - Invalid card number" & vbCr & "Card No: 4111111111111112 ExpDate: " & Expiry},
                     PutCardOnFile("4111111111111112", Expiry))
        ' The refused save leaves the account's CCToken as ".".
        Assert.Equal(".", __DataBaseCore.ExecScalarStr("SELECT CCToken FROM Account WHERE AcctID=?", Id))
    End Sub

    <Fact>
    Public Sub RefundCannotExceedThePayment()
        UseCardProcessor("LIMIT")
        Dim Id As Integer = OpenNewAccount("Hal", "Evans")
        PayByCard(Visa, Expiry, "20.00")
        Dim Refund As EnterRefund = OpenRefundOfPayment(Id)
        Refund.TAmt.Text = "35.00"
        ' Leaving the amount box checks it against the chosen payment: 35.00 is more than 20.00.
        Dim Said As List(Of String) = Ui.Run(Sub() Leave(Refund.TAmt))
        Assert.Equal({"Refund cannot be more than the" & vbCr & "amount of the original payment."}, Said)
        ' The amount is put back to the payment's 20.00.
        Assert.Equal("20.00", Refund.TAmt.Text)
        ' This refund of the full 20.00 goes through and is recorded.
        Ui.Run(Sub() Refund.btnEnter.PerformClick())

        ' The payment is still listed, but the processor refuses to give back more than it captured.
        Refund = OpenRefundOfPayment(Id)
        Said = Ui.Run(Sub() Refund.btnEnter.PerformClick())
        Assert.Equal({"Refund Error: Declined - Return exceeds the amount captured"}, Said)
        ' Only the first refund is recorded; the refused one adds no Trans row.
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM Trans WHERE AcctID=? AND Type='R'", Id))
        Refund.Close()
    End Sub

    <Fact>
    Public Sub SessionTokenIsRenewed()
        UseCardProcessor("SESSION")
        Dim Cards As New _transManager, Fresh As Boolean
        Dim First As String = oGlobal.EVOSessionToken
        ' A token signed on moments ago counts as fresh, so checkTokenExpire keeps it.
        Ui.Run(Sub() Fresh = Cards.checkTokenExpire())
        Assert.True(Fresh)
        Assert.Equal(First, oGlobal.EVOSessionToken)

        ' After 20 minutes the session is taken as expired and a new one is signed on.
        oGlobal.EVOSessionTokenDT = Now.AddMinutes(-21)
        Ui.Run(Sub() Fresh = Cards.checkTokenExpire())
        Assert.True(Fresh)
        Assert.NotEqual(First, oGlobal.EVOSessionToken)
        ' The new sign-on also resets the token time to now.
        Assert.True(DateDiff(DateInterval.Minute, oGlobal.EVOSessionTokenDT, Now) < 1)

        ' A session the processor no longer knows faults the request, which is made again after a new sign-on.
        oGlobal.EVOSessionToken = "ended"
        Dim Id As Integer = OpenNewAccount("Ida", "Ford")
        ' The payment is still approved, and the token is replaced along the way.
        Assert.StartsWith("Result: Approved", PayByCard(Visa, Expiry, "5.00").Single)
        Assert.NotEqual("ended", oGlobal.EVOSessionToken)
    End Sub

    ''' <summary>Enter Refund with the account's card payment picked through Refund Specific Payment and a category chosen.</summary>
    Private Function OpenRefundOfPayment(ByVal Id As Integer) As EnterRefund
        Dim Refund As EnterRefund = SolsaDex.My.MyProject.Forms.EnterRefund
        ' POSInv and AcctID are set before Show, so the form loads the account's own payments.
        Refund.POSInv = 0
        Refund.AcctID = Id
        Refund.Show()
        ' Clicks Select on the first row of the picker's payment grid. Each test's account has one
        ' card payment at that point, so row 0 is the one to pick.
        Ui.Run(Sub() Refund.btnSpecificPayment.PerformClick(), onForm:=Sub(Picker) ClickCell(DirectCast(Picker, EnterRefundPmt).PaymentGrid, "Select", 0))
        ' The pick is carried back to the refund form as PmtTID.
        Assert.True(Refund.PmtTID > 0)
        Refund.ChgCodeList.SelectedIndex = 1
        ' Setting SelectedIndex in code does not raise DropDownClosed, so the protected
        ' OnDropDownClosed is invoked through reflection to run the form's handler.
        GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Refund.ChgCodeList, {EventArgs.Empty})
        Return Refund
    End Function

End Class

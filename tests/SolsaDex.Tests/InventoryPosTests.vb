Imports SolsaDex

''' <summary>
''' Inventory and point of sale: products, stock, reports and labels through the Inventory form; sales at the point of
''' sale (opened directly, behind its trial check) for cash, on account and as returns, undone again, and closed out
''' for the day; its 30-day trial from the main menu and its receipt with no receipt printer chosen; then the rules of
''' tax, discount and payment that the sales rest on.
''' </summary>
Public Class InventoryPosTests

    ''' <summary>A product in a department of the tax code given (department "DEPTn"), with stock received.</summary>
    Private Shared Function Stock(ByVal code As String, ByVal price As Decimal, ByVal qty As Integer, ByVal tax As Integer) As Integer
        ' Each call first adds the department "DEPT" plus the tax code, then a product in it, so
        ' the product's tax follows that code; for tax code 1 with the school rates set by
        ' OpenPOS, a 25.00 item carries 1.50 tax.
        Dim inv As New _inventoryManager
        inv.addDept(1, "DEPT" & tax, "Dept", "1300", "5000", "4100", tax)
        Dim p As New Product
        ' newProduct fills p first; the code, description, department and list price are then set
        ' on it, and p.InvID is read only after addProduct has stored it.
        inv.newProduct(p)
        p.ProdCode = code
        p.Description = code & " item"
        p.Department = "DEPT" & tax
        p.ListPrice = price
        inv.addProduct(p)
        ' The opening receipt brings in qty units at half the list price as unit cost, so
        ' Stock("LEO", 25D, 10, 1) starts with 10 on hand at 12.50 average cost, the figure
        ' ReceiveAfterAdjustTotalsOneUnit expects.
        inv.addReceipt(1, p.InvID, Today, qty, price / 2, price, "Opening", price / 2)
        Return p.InvID
    End Function

    Private Shared Function OnHand(ByVal invID As Integer) As Integer
        ' Reads the count straight from the Inventory table, so the assertions see what was stored
        ' and not what a grid shows.
        Return __DataBaseCore.ExecScalarII("SELECT OnHand FROM Inventory WHERE InvID=?", invID)
    End Function

    ''' <summary>Point of sale with sales tax 1 at 6% and sales tax 2 at 2%.</summary>
    Private Shared Function OpenPOS() As POS
        ' The rates are set on the school already loaded in memory, before POS opens, so its
        ' totals use 6% and 2%.
        oGlobal.School.ST1Rate = 0.06F
        oGlobal.School.ST2Rate = 0.02F
        ' POS is the project's default form instance, shown here rather than created anew.
        Dim pos As POS = SolsaDex.My.MyProject.Forms.POS
        pos.Show()
        Application.DoEvents()
        Return pos
    End Function

    ''' <summary>A code scanned into the item box: the scanner ends it with Enter.</summary>
    Private Shared Sub Scan(ByVal pos As POS, ByVal code As String)
        TypeInto(pos.ProdCode, code)
        ' Raises the box's protected OnKeyPress through reflection with character 13, the Enter a
        ' scanner sends, so the POS handles the code as a scanned item.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pos.ProdCode, New Object() {New KeyPressEventArgs(ChrW(13))})
        Application.DoEvents()
    End Sub

    Private Shared Function Totals(ByVal pos As POS) As String()
        ' Sub-total, sales tax and total as the POS shows them, in that order, compared as text
        ' such as 25.00, 1.50 and 26.50.
        Return {pos.invSubTotal.Text, pos.InvSalesTax.Text, pos.invTotalSale.Text}
    End Function

    Private Shared Sub FindCustomer(ByVal pos As POS, ByVal acctID As Integer)
        ' The customer dialog is answered by making the account's row active and pressing OK;
        ' RowOf fails the test if the account is not listed.
        Ui.Run(AddressOf pos.btnFindCustomer.PerformClick, onForm:=
            Sub(f)
                Dim a As POSAccount = DirectCast(f, POSAccount)
                a.AccountGrid.ActiveRow = a.AccountGrid.Rows(RowOf(a.AccountGrid, "AcctID", acctID))
                a.btnOK.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Enter Payment: the amount is paid in cash (none: the payment screen is cancelled); other dialogs are cancelled.</summary>
    Private Shared Function Pay(ByVal pos As POS, Optional ByVal amount As String = Nothing) As List(Of String)
        ' Ui.Run returns the texts of the message boxes the click raised, so the last one holds
        ' the change or refund line.
        Return Ui.Run(AddressOf pos.btnEnterPayment.PerformClick, onForm:=
            Sub(f)
                Dim p As POSPayment = TryCast(f, POSPayment)
                If p Is Nothing Then
                    ' Any dialog other than the payment screen is closed with Cancel.
                    f.DialogResult = DialogResult.Cancel
                ElseIf amount Is Nothing Then
                    ' With no amount the payment screen is cancelled, which the POS answers with
                    ' "Payment is required to complete sale."
                    p.btnCancel.PerformClick()
                Else
                    ' The amount is typed as text; 30.00 against a 26.50 sale leaves 3.50 change.
                    p.TAmt.Text = amount
                    p.btnEnter.PerformClick()
                End If
            End Sub)
    End Function

    Private Shared Function Viewer() As String
        ' Text of the report viewer's first child, which the tests read as a "Report: " line with
        ' the report's path followed by "  name = value" lines for its parameters.
        Return SolsaDex.My.MyProject.Forms.ReportDisplay.CrystalReportViewer1.Controls(0).Text
    End Function

#Region "Jobs"

    <Fact>
    Public Sub AddsAProductAndReceivesStock()
        TestDb.NewSession()
        Dim inv As Inventory = SolsaDex.My.MyProject.Forms.Inventory
        inv.Show()
        Application.DoEvents()
        ' The department tab is index 3; taxable choice 1 shows later in the item dialog as "Sales
        ' Tax 1".
        inv.InventoryTab.SelectedIndex = 3
        inv.btnDepartmentNew.PerformClick()
        inv.Department.Text = "CLOTHES"
        inv.DeptDescription.Text = "Dance clothes"
        inv.InvGLAcct.Text = "1300"
        inv.CostGLAcct.Text = "5000"
        inv.SalesGLAcct.Text = "4100"
        inv.DeptTaxable.SelectedIndex = 1
        inv.btnDepartmentSave.PerformClick()
        ' The department grid now has two rows, CLOTHES beside the one already there.
        Assert.Equal(2, inv.DepartmentGrid.Rows.Count)

        inv.InventoryTab.SelectedIndex = 0
        Dim shown As String = Nothing
        ' The item dialog is filled inside onForm; shown keeps the department and tax it offered
        ' before any typing, and an empty said means no message box appeared.
        Dim said As List(Of String) = Ui.Run(AddressOf inv.btnItemNew.PerformClick, onForm:=
            Sub(f)
                Dim a As AddItem = DirectCast(f, AddItem)
                shown = a.Department.Text & "|" & a.Taxable.Text
                a.ProdCode.Text = "TUTU"
                a.Description.Text = "Pink tutu"
                a.OnHand.Text = "4"
                a.AvgCost.Text = "10.00"
                a.ListPrice.Text = "25.00"
                ' Add stores the item, then Cancel closes the dialog so Ui.Run can return.
                a.btnAdd.PerformClick()
                a.btnCancel.PerformClick()
            End Sub)
        Assert.Empty(said)
        Assert.Equal("CLOTHES|Sales Tax 1", shown)
        Assert.Equal("TUTU", inv.InventoryGrid1.ActiveRow.Cells("ProdCode").Value)
        Assert.Equal(4, inv.InventoryGrid1.ActiveRow.Cells("OnHand").Value)

        ' 6 more at 12.00 on 4 at 10.00: the average cost becomes (40 + 72) / 10.
        inv.InventoryTab.SelectedIndex = 1
        inv.btnReceive.PerformClick()
        ' TypeInto leaves each box on the next move; focusing the button lets UnitCost validate,
        ' which fills TotalCost with 6 x 12.00 = 72.00.
        TypeInto(inv.Qty, "6")
        TypeInto(inv.UnitCost, "12.00")
        inv.btnReceiveIssue.Focus()
        Assert.Equal("72.00", inv.TotalCost.Text)
        Press(inv.btnReceiveIssue)
        With inv.InventoryGrid2.ActiveRow
            Assert.Equal(10, .Cells("OnHand").Value)
            Assert.Equal(10, .Cells("TotalRec").Value)
            Assert.Equal(11.2D, CDec(.Cells("AvgCost").Value))
        End With
        ' The product's transaction grid lists two rows after the add and this receipt.
        Assert.Equal(2, inv.ProdTransGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub ShowsInventoryReportsAndLabels()
        TestDb.NewSession()
        Dim invID As Integer = Stock("TUTU", 25D, 10, 1)
        ' Marks three labels pending for the product; the label screen turns them into InvLabels
        ' rows.
        Call New _inventoryManager().updateProductLabels(invID, 3)
        Dim inv As Inventory = SolsaDex.My.MyProject.Forms.Inventory
        inv.Show()
        Application.DoEvents()
        inv.InventoryTab.SelectedIndex = 2
        ' Report choice 3 with DEPT1 selected opens invprtrn.rpt with that department as its
        ' parameter.
        inv.InventoryReports.CheckedIndex = 3
        inv.DeptGrid2.Rows(RowOf(inv.DeptGrid2, "Department", "DEPT1")).Selected = True
        Dim report As String = Nothing
        Ui.Run(AddressOf inv.btnDisplay.PerformClick, onForm:=Sub(f)
                                                                   report = Viewer()
                                                                   f.DialogResult = DialogResult.Cancel
                                                               End Sub)
        Assert.StartsWith("Report: " & oGlobal.ReportPath & "invprtrn.rpt", report)
        Assert.Contains("  Department = DEPT1", report)

        ' Three labels on a two-across sheet, starting at column 2, row 3.
        Dim labels As Integer = 0
        Ui.Run(AddressOf inv.btnPrintLabels.PerformClick, onForm:=
            Sub(f)
                Dim l As InventoryLabels = DirectCast(f, InventoryLabels)
                ' Label type 1 is the two-across sheet; starting at column 2, row 3 reaches the
                ' report as lstart = 8.
                l.MLType.CheckedIndex = 1
                l.LblCol.Value = 2
                l.LblRow.Value = 3
                l.btnDisplay.PerformClick()
                ' Counted while the dialog is up, after Display filled InvLabels and before Clear
                ' Labels sets the product's label count back to 0.
                labels = __DataBaseCore.ExecScalarII("SELECT COUNT(*) FROM InvLabels WHERE InvID=?", invID)
                report = Viewer()
                l.btnClearLabels.PerformClick()
                ' Closing the label dialog leaves the Inventory form open, as asserted below.
                l.Close()
            End Sub)
        Assert.Equal(3, labels)
        Assert.StartsWith("Report: " & oGlobal.ReportPath & "invlabel2.rpt", report)
        Assert.Contains("  lstart = 8", report)
        Assert.Equal(0, __DataBaseCore.ExecScalarII("SELECT Labels FROM Inventory WHERE InvID=?", invID))
        Assert.True(inv.Visible)
    End Sub

    <Fact>
    Public Sub CancelledLabelPrintKeepsTheLabels()
        TestDb.NewSession()
        Dim invID As Integer = Stock("TUTU", 25D, 10, 1)
        Call New _inventoryManager().updateProductLabels(invID, 3)
        Dim l As InventoryLabels = SolsaDex.My.MyProject.Forms.InventoryLabels
        l.Show()
        Application.DoEvents()
        ' The print dialog is answered with Cancel, so the three pending labels stay on the
        ' product.
        Ui.Run(AddressOf l.btnPrint.PerformClick, DialogResult.Cancel)
        l.Close()
        Assert.Equal(3, __DataBaseCore.ExecScalarII("SELECT Labels FROM Inventory WHERE InvID=?", invID))
    End Sub

    <Fact>
    Public Sub SellsForCashAndClosesOutTheDay()
        TestDb.NewSession()
        ' Five in stock at tax code 1, so one sale at 25.00 carries 6% tax.
        Dim invID As Integer = Stock("TUTU", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Assert.Equal("Non School Customer", pos.CustomerName.Text)
        Scan(pos, "TUTU")
        ' 25.00 plus 6% is 1.50, a total of 26.50.
        Assert.Equal({"25.00", "1.50", "26.50"}, Totals(pos))

        ' 30.00 tendered on 26.50 leaves 3.50 change, reported in the last message box.
        Dim said As List(Of String) = Pay(pos, "30.00")
        Assert.Contains("Change Amount: 3.50", said.Last())
        Assert.Equal("3.50", pos.InvChange.Text)
        ' After payment the form stays enabled for the next sale.
        Assert.True(pos.Enabled)

        Dim invoice As Integer = CInt(pos.InvoiceNo.Text)
        Assert.Equal(4, OnHand(invID))
        Assert.Equal(2650, DbInt("SELECT InvTotal*100 FROM PInvHdr WHERE InvoiceID=?", invoice))
        Assert.Equal(350, DbInt("SELECT Change*100 FROM PInvHdr WHERE InvoiceID=?", invoice))
        ' Amounts are compared in cents as integers; the cash sale's payment is stored on account
        ' 10000 as -26.50 and none of that account's transactions keeps an open balance.
        Assert.Equal(-2650, DbInt("SELECT Amount*100 FROM Trans WHERE AcctID=10000 AND Type='P' AND POSInv=?", invoice))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM Trans WHERE AcctID=10000 AND Balance<>0"))

        Dim shown As String() = Nothing
        ' Question boxes are answered No; OnDialog works the closeout screen once it is up, so the
        ' message its Closeout button shows is answered too.
        Dim said2 As List(Of String) = Ui.Run(AddressOf pos.CloseoutToolStripMenuItem.PerformClick, DialogResult.No, OnDialog(Of POSCloseout)(
            Sub(c)
                TypeInto(c.Drawer, "100.00")
                ' Drawer 100.00 plus 26.50 cash taken expects 126.50; a count of 126.00 gives
                ' over/short -0.50.
                TypeInto(c.CashCount, "126.00")
                shown = {c.InvoiceCount.Text, c.SalesTotal.Text, c.TaxTotal.Text, c.CashTaken.Text, c.CashExpected.Text, c.OverShort.Text}
                Press(c.btnCloseout)
                c.Close()
            End Sub))
        Assert.Equal({"1", "26.50", "1.50", "26.50", "126.50", "-0.50"}, shown)
        Assert.Contains("is saved", said2.Single())
        ' The closeout date and the drawer amount are saved on the school row.
        Assert.Equal(Today, __DataBaseCore.ExecScalarDate("SELECT Closeout FROM School WHERE SchID=1"))
        Assert.Equal(100, DbInt("SELECT Drawer FROM School WHERE SchID=1"))
    End Sub

    ''' <summary>On a machine whose culture writes a decimal comma, an invoice header is stored with its cents.</summary>
    <Fact>
    Public Sub InvoiceAmountsAreStoredUnderADecimalCommaCulture()
        TestDb.NewSession()
        ' The culture is restored in Finally, so a failing call cannot leave de-DE set for the
        ' tests that follow.
        Dim was As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Dim invoice As Integer
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            ' Under de-DE 26.5 is written 26,5; the header must still be stored as 2650, 150 and
            ' 350 cents.
            invoice = New _posManager().addPInvHdr(1, New PInvHdr With {.SchID = 1, .AcctID = 10000, .InvDate = Today, .PmtTotal = 30D, .InvTotal = 26.5D, .ST1 = 1.5D, .Change = 3.5D, .Status = "N"c})
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = was
        End Try
        Assert.Equal({2650, 150, 350}, {DbInt("SELECT InvTotal*100 FROM PInvHdr WHERE InvoiceID=?", invoice), DbInt("SELECT ST1*100 FROM PInvHdr WHERE InvoiceID=?", invoice), DbInt("SELECT Change*100 FROM PInvHdr WHERE InvoiceID=?", invoice)})
    End Sub

    <Fact>
    Public Sub ShowsPOSReports()
        TestDb.NewSession()
        Dim pos As POS = OpenPOS()
        Dim report As String = Nothing
        Ui.Run(AddressOf pos.ReportsToolStripMenuItem.PerformClick, onForm:=
            Sub(f)
                Dim r As POSReports = DirectCast(f, POSReports)
                ' Report choice 3 opens POSSTax.rpt with Detail = True and the school's SchID.
                r.POSReportType.CheckedIndex = 3
                r.btnDisplay.PerformClick()
                report = Viewer()
                r.Close()
            End Sub)
        Assert.StartsWith("Report: " & oGlobal.ReportPath & "POSSTax.rpt", report)
        Assert.Contains("  Detail = True", report)
        Assert.Contains("  SchID = 1", report)
    End Sub

    ''' <summary>
    ''' A sale on account charges the chosen account; an item brought back is credited to it; both move the stock.
    ''' </summary>
    <Fact>
    Public Sub SaleOnAccountIsChargedAndAReturnCredited()
        TestDb.NewSession()
        Dim invID As Integer = Stock("LEO", 25D, 5, 1)
        Dim acct As Integer = New _accountManager().addAccount(1, "Ann", "Smith", 0)
        Dim pos As POS = OpenPOS()
        FindCustomer(pos, acct)
        Scan(pos, "LEO")
        ' With a customer chosen the account button is enabled; the sale's 26.50 (25.00 + 1.50) is
        ' charged with its balance still open.
        Assert.True(pos.btnOnAccount.Enabled)
        pos.btnOnAccount.PerformClick()
        Assert.Equal(4, OnHand(invID))
        Assert.Equal(2650, DbInt("SELECT SUM(Balance)*100 FROM Trans WHERE AcctID=? AND Type='C'", acct))

        pos.btnCancelSale.PerformClick()
        FindCustomer(pos, acct)
        Scan(pos, "LEO")
        ' Clicking the line's Return cell turns it into a return: the totals go negative and the
        ' account button becomes Credit On Account.
        ClickCell(pos.InvoiceGrid, "Return", 0)
        Assert.Equal({"-25.00", "-1.50", "-26.50"}, Totals(pos))
        Assert.Equal("Credit On Account", pos.btnOnAccount.Text)
        Dim said As List(Of String) = Ui.Run(AddressOf pos.btnOnAccount.PerformClick)
        Assert.Contains("Credit Amount: 26.50", said.Single())
        ' Stock is back to 5, a Type 'M' credit of -26.50 is recorded, and the account nets to
        ' zero against the earlier 26.50 charge.
        Assert.Equal(5, OnHand(invID))
        Assert.Equal(-2650, DbInt("SELECT Amount*100 FROM Trans WHERE AcctID=? AND Type='M'", acct))
        Assert.Equal(0, DbInt("SELECT SUM(Balance)*100 FROM Trans WHERE AcctID=?", acct))
    End Sub

    <Fact>
    Public Sub ReturnForCashIsRefunded()
        TestDb.NewSession()
        Dim invID As Integer = Stock("LEO", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        ClickCell(pos.InvoiceGrid, "Return", 0)
        Assert.Equal("Process Return", pos.btnEnterPayment.Text)
        Dim asked As String = Nothing
        Dim said As List(Of String) = Ui.Run(AddressOf pos.btnEnterPayment.PerformClick, onForm:=OnDialog(Of EnterRefund)(
            Sub(r)
                ' The refund screen offers the full 26.50 of the returned item and its tax.
                asked = r.TAmt.Text
                Press(r.btnEnter)
            End Sub))
        Assert.Equal("26.50", asked)
        Assert.Contains("Refund Amount: 26.50", said.Last())
        Assert.Equal(6, OnHand(invID))
        ' The refund is a cash (Kind '$') Type 'R' transaction of -26.50 on account 10000.
        Dim refund As Integer = DbInt("SELECT TID FROM Trans WHERE AcctID=10000 AND Type='R' AND Kind='$' AND Amount=-26.5")
        Assert.NotEqual(0, refund)
        ' ChgID plus PmtID of the negative invoice must equal twice the refund's TID, as when both
        ' refer to that transaction.
        Assert.Equal(2 * refund, DbInt("SELECT ChgID+PmtID FROM PInvHdr WHERE InvTotal<0"))
    End Sub

    ''' <summary>A return whose refund is not entered is cancelled: the return is undone and its stock goes out again.</summary>
    <Fact>
    Public Sub CancelledReturnIsUndone()
        TestDb.NewSession()
        Dim invID As Integer = Stock("LEO", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        ClickCell(pos.InvoiceGrid, "Return", 0)
        ' Cancel on the refund screen leaves the return unrecorded, and the POS then offers Cancel
        ' Return.
        Dim said As List(Of String) = Ui.Run(AddressOf pos.btnEnterPayment.PerformClick, onForm:=OnDialog(Of EnterRefund)(Sub(r) Press(r.btnCancel)))
        Assert.Contains("Refund Not Recorded", said.Last())
        Assert.Equal("Cancel Return", pos.btnCancelSale.Text)
        pos.btnCancelSale.PerformClick()
        Assert.Equal(5, OnHand(invID))
        ' Neither an invoice header nor any line is left after the return is cancelled.
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM PInvHdr") + DbInt("SELECT COUNT(*) FROM PInvLines"))
    End Sub

    ''' <summary>
    ''' A sale left unpaid is cancelled; a paid invoice is deleted unless it went to QuickBooks; either way the stock
    ''' comes back and the money is undone.
    ''' </summary>
    <Fact>
    Public Sub CancelledOrDeletedSalesGiveBackStockAndMoney()
        TestDb.NewSession()
        Dim invID As Integer = Stock("LEO", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        ' Stock is already 4 when payment is refused; cancelling the sale brings it back to 5.
        Assert.Contains("Payment is required to complete sale.", Pay(pos))
        Assert.Equal(4, OnHand(invID))
        pos.btnCancelSale.PerformClick()
        Assert.Equal(5, OnHand(invID))
        ' No invoice header and no transaction remain after the cancel.
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM PInvHdr") + DbInt("SELECT COUNT(*) FROM Trans"))

        ' A header and line for SchID 2 under InvoiceID 1 check that numbering, payment and delete
        ' act on school 1's rows only.
        __DataBaseCore.ExecQuery("INSERT INTO PInvHdr (SchID, InvoiceID, AcctID, InvTotal, Status) VALUES (2, 1, 10000, 10, 'N')")
        __DataBaseCore.ExecQuery("INSERT INTO PInvLines (SchID, InvoiceID, InvLineNo, InvID, Qty, Status) VALUES (2, 1, 1, ?, 1, 'N')", invID)
        Scan(pos, "LEO")
        Pay(pos, "26.50")
        Dim invoice As Integer = CInt(pos.InvoiceNo.Text)
        ' Invoice number 1 is given to school 1 even though school 2 already has an invoice 1.
        Assert.Equal(1, invoice)
        ' School 2's header keeps PmtTotal 0 and PmtID 0, so the payment went to school 1's
        ' invoice.
        Assert.Equal("0|0", DbStr("SELECT PmtTotal || '|' || PmtID FROM PInvHdr WHERE SchID=2"))
        ' The invoice list is answered by clicking Select on its first row, which loads the
        ' invoice and shows its delete button.
        Ui.Run(AddressOf pos.DeleteInvoiceToolStripMenuItem.PerformClick, onForm:=Sub(f) ClickCell(DirectCast(f, POSInvList).InvoiceGrid, "Select", 0))
        Assert.True(pos.btnDeleteInvoice.Visible)
        Assert.Equal({"26.50", "0.00"}, {pos.InvPayment.Text, pos.InvChange.Text})

        ' Status 'P' marks the invoice as posted; deleting it is refused with a message and the
        ' stock stays at 4.
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET Status='P' WHERE InvoiceID=? AND SchID=1", invoice)
        Assert.Contains("posted", Ui.Run(AddressOf pos.btnDeleteInvoice.PerformClick).Single())
        Assert.Equal(4, OnHand(invID))
        __DataBaseCore.ExecQuery("UPDATE PInvHdr SET Status='N' WHERE InvoiceID=? AND SchID=1", invoice)
        pos.btnDeleteInvoice.PerformClick()
        Assert.Equal(5, OnHand(invID))
        ' Only school 2's header and line remain, and every transaction left has status 'V'.
        Assert.Equal("2 2", DbStr("SELECT (SELECT GROUP_CONCAT(SchID) FROM PInvHdr) || ' ' || (SELECT GROUP_CONCAT(SchID) FROM PInvLines)"))
        Assert.Equal(0, DbInt("SELECT COUNT(*) FROM Trans WHERE Status<>'V'"))
    End Sub

    ''' <summary>A charge read back for a payment keeps its cents, however large it is.</summary>
    <Fact>
    Public Sub ChargeReadBackForPaymentKeepsItsCents()
        TestDb.NewSession()
        ' The charge is added with an amount of 123456.78; reading it back must give the same
        ' Balance, cents included.
        Dim tid As Integer = New _transManager().addPOSCharge(10000, Today, "Costumes", "", 123456.78D, 0D, 0D, 1)
        Dim chg As New Trans
        Assert.True(New _transManager().getTransFromID(tid, chg))
        Assert.Equal(123456.78D, chg.Balance)
    End Sub

    ''' <summary>Cancelling a sale not yet recorded leaves alone the invoice another station stored under the number shown.</summary>
    <Fact>
    Public Sub CancellingAnUnrecordedSaleKeepsAnotherStationsInvoice()
        TestDb.NewSession()
        Stock("LEO", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        ' Another station's header is stored under the invoice number this POS shows, before this
        ' sale is recorded.
        __DataBaseCore.ExecQuery("INSERT INTO PInvHdr (SchID, InvoiceID, AcctID, InvTotal, Status) VALUES (1, ?, 10000, 10, 'N')", CInt(pos.InvoiceNo.Text))
        pos.btnCancelSale.PerformClick()
        Assert.Equal(1, DbInt("SELECT COUNT(*) FROM PInvHdr"))
    End Sub

    ''' <summary>On an unregistered install the first use of point of sale starts its 30-day trial: the notice tells its end,
    ''' which the licence file keeps, and POS opens.</summary>
    <Fact>
    Public Sub FirstPOSUseStartsTheTrial()
        TestDb.NewSession()
        Dim licence As SKCLNET.LFile = SolsaDex.My.MyProject.Forms.Login.LFile1
        ' Slot 1 of the licence file set to 0/0/0 is the state the first POS use reads as a trial
        ' not yet started.
        licence.SetUserDate(1, "0/0/0")
        Dim opened As Boolean = False
        Dim said As List(Of String) = Ui.Run(AddressOf Application.OpenForms.OfType(Of MainMenu)().Single().btnPOS.PerformClick,
                                             onForm:=OnDialog(Of POS)(Sub(p)
                                                                          opened = True
                                                                          p.Close()
                                                                      End Sub))
        Dim ends As Date = Today.AddDays(30)
        ' The end date, 30 days from today, is kept as month/day/year without leading zeros.
        Assert.Equal(ends.Month & "/" & ends.Day & "/" & ends.Year, licence.GetUserDate(1))
        ' The notice has two spaces before the date, which is in the short date format.
        Assert.StartsWith("Point-of-Sale module is in trial mode." & vbCrLf & "Your trial expires on  " & FormatDateTime(ends, DateFormat.ShortDate) & ".", said.Single())
        Assert.True(opened)
    End Sub

    ''' <summary>Once the trial's end date has passed, point of sale is refused.</summary>
    <Fact>
    Public Sub EndedPOSTrialIsRefused()
        TestDb.NewSession()
        Dim ended As Date = Today.AddDays(-1)
        ' The trial's end is set to yesterday in the same month/day/year form.
        SolsaDex.My.MyProject.Forms.Login.LFile1.SetUserDate(1, ended.Month & "/" & ended.Day & "/" & ended.Year)
        Dim opened As Boolean = False
        Dim said As List(Of String) = Ui.Run(AddressOf Application.OpenForms.OfType(Of MainMenu)().Single().btnPOS.PerformClick,
                                             onForm:=Sub(f)
                                                         ' Any form shown would set opened; the refused trial
                                                         ' must show none.
                                                         opened = True
                                                         f.Close()
                                                     End Sub)
        Assert.StartsWith("Point-of-Sale module trial period has expired.", said.Single())
        Assert.False(opened)
    End Sub

    ''' <summary>With Setup System saved and no receipt printer chosen ("None"), a sale's receipt goes to the printer
    ''' the print dialog offers.</summary>
    <Fact>
    Public Sub ReceiptPrintsWithNoReceiptPrinterChosen()
        TestDb.NewSession()
        Dim chosen As String = Nothing
        ' Setup System is opened from the main menu and left by its Main Menu button, which saves
        ' its settings.
        Ui.Run(AddressOf Application.OpenForms.OfType(Of MainMenu)().Single().MMSetupSystem.PerformClick, onForm:=OnDialog(Of SetupSystem)(
            Sub(ss)
                chosen = ss.PmtReceiptPrinter.Text
                ss.btnMainMenu.PerformClick()
            End Sub))
        ' Both the screen and the stored CData row read "None".
        Assert.Equal({"None", "None"}, {chosen, DbStr("SELECT ReceiptPtr FROM CData")})
        Stock("LEO", 25D, 5, 1)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        Pay(pos, "26.50")
        ' Ui.PrintedSince looks for printed output after this time, taken one second back.
        Dim since As Date = Date.UtcNow.AddSeconds(-1)
        ' The print dialog is answered OK, and no message box may appear.
        Dim said As List(Of String) = Ui.Run(AddressOf pos.btnPrintInvoice.PerformClick, onForm:=Sub(f) f.DialogResult = DialogResult.OK)
        Assert.Empty(said)
        Assert.NotNull(Ui.PrintedSince(since))
    End Sub

#End Region

#Region "Rules"

    ''' <summary>
    ''' Issuing takes stock out; a count adjustment sets the stock to the count and records the difference; a
    ''' department products use is not deleted.
    ''' </summary>
    <Fact>
    Public Sub IssuesAdjustsAndKeepsDepartmentsInUse()
        TestDb.NewSession()
        Dim invID As Integer = Stock("LEO", 25D, 10, 1)
        Dim inv As Inventory = SolsaDex.My.MyProject.Forms.Inventory
        inv.Show()
        Application.DoEvents()
        inv.InventoryTab.SelectedIndex = 1
        inv.btnIssue.PerformClick()
        TypeInto(inv.Qty, "3")
        ' Issuing 3 of the 10 leaves 7 on hand and 3 sold.
        Press(inv.btnReceiveIssue)
        Assert.Equal(7, inv.InventoryGrid2.ActiveRow.Cells("OnHand").Value)
        Assert.Equal(3, inv.InventoryGrid2.ActiveRow.Cells("TotalSold").Value)

        inv.btnAdjust.PerformClick()
        ' Adjust fills Qty with the current count, 7.
        Assert.Equal("7", inv.Qty.Text)
        TypeInto(inv.Qty, "5")
        Press(inv.btnReceiveIssue)
        Assert.Equal(5, OnHand(invID))
        Assert.Equal(5, New _inventoryManager().getReceiptTotal(invID))
        ' The adjustment receipt holds the difference, 5 - 7 = -2, so the receipt total equals the
        ' new count of 5.
        Assert.Equal(-2, __DataBaseCore.ExecScalarII("SELECT Quantity FROM InvReceipt WHERE InvID=? AND RType='A'", invID))

        inv.InventoryTab.SelectedIndex = 3
        Dim row As Integer = RowOf(inv.DepartmentGrid, "Department", "DEPT1")
        ' Clicking Delete on a department products still use is refused with a message, and its
        ' row stays.
        Assert.Contains("in use", Ui.Run(Sub() ClickCell(inv.DepartmentGrid, "Delete", row)).Single())
        Assert.Equal(1, __DataBaseCore.ExecScalarII("SELECT COUNT(*) FROM InvDepartment WHERE Department='DEPT1'"))
    End Sub

    ''' <summary>Receive after an Adjust left the count in the box: the total is one unit at the average cost.</summary>
    <Fact>
    Public Sub ReceiveAfterAdjustTotalsOneUnit()
        TestDb.NewSession()
        Stock("LEO", 25D, 10, 1)
        Dim inv As Inventory = SolsaDex.My.MyProject.Forms.Inventory
        inv.Show()
        Application.DoEvents()
        inv.InventoryTab.SelectedIndex = 1
        inv.btnAdjust.PerformClick()
        ' Adjust then Cancel leaves the count in Qty; Receive then totals one unit at the 12.50
        ' average cost (half the 25.00 price), not the count.
        inv.btnCancel.PerformClick()
        inv.btnReceive.PerformClick()
        Assert.Equal("12.50", inv.TotalCost.Text)
        Press(inv.btnReceiveIssue)
        ' Receiving that one unit at 12.50 keeps the average cost at 12.50.
        Assert.Equal(12.5D, CDec(inv.InventoryGrid2.ActiveRow.Cells("AvgCost").Value))
    End Sub

    ''' <summary>
    ''' The department's tax code decides the line's taxes (compound here: tax 2 also on tax 1); a tax-exempt sale has
    ''' none; a quantity typed into the line recomputes amount and tax; the invoice and its charge keep both taxes.
    ''' </summary>
    <Fact>
    Public Sub TaxFollowsTheDepartmentExemptionAndQuantity()
        TestDb.NewSession()
        ' Under tax code 4 LEO pays both taxes, tax 2 also on tax 1; BAG, tax code 3, is scanned
        ' while the sale is exempt.
        Stock("LEO", 25D, 5, 4)
        Stock("BAG", 10D, 5, 3)
        Dim pos As POS = OpenPOS()
        Scan(pos, "LEO")
        pos.chkTaxExempt.Checked = True
        Scan(pos, "BAG")
        pos.chkTaxExempt.Checked = False
        ' LEO 25.00: tax 1 is 1.50, tax 2 is 2% of 26.50 = 0.53; BAG 10.00 is untaxed; 35.00 +
        ' 2.03 = 37.03.
        Assert.Equal({"35.00", "2.03", "37.03"}, Totals(pos))

        EditCell(pos.InvoiceGrid, "Qty", 0, 2)
        ' Qty 2 on LEO: 50.00, tax 3.00 + 2% of 53.00 = 1.06, giving 4.06 and 64.06 with BAG.
        Assert.Equal({"60.00", "4.06", "64.06"}, Totals(pos))

        Assert.Contains("Change Amount: 0.00", Pay(pos, "64.06").Last())
        Dim invoice As Integer = CInt(pos.InvoiceNo.Text)
        Assert.Equal({300, 106}, {DbInt("SELECT ST1*100 FROM PInvHdr WHERE InvoiceID=?", invoice), DbInt("SELECT ST2*100 FROM PInvHdr WHERE InvoiceID=?", invoice)})
        ' The charge transaction keeps the same split of tax 1 and tax 2 as the invoice header.
        Assert.Equal({300, 106}, {DbInt("SELECT STax1*100 FROM Trans WHERE Type='C'"), DbInt("SELECT STax2*100 FROM Trans WHERE Type='C'")})
        Assert.Equal(0, DbInt("SELECT Tax FROM PInvLines WHERE ProdCode='BAG'"))
    End Sub

    ''' <summary>Tax exempt ticked after the items were scanned: the sale completed so is charged no tax.</summary>
    <Fact>
    Public Sub TaxExemptTickedAfterScanningTakesTheTaxOff()
        TestDb.NewSession()
        Stock("LEO", 25D, 5, 4)
        Dim acct As Integer = New _accountManager().addAccount(1, "Ann", "Smith", 0)
        Dim pos As POS = OpenPOS()
        FindCustomer(pos, acct)
        Scan(pos, "LEO")
        ' Ticked after scanning but before the sale on account completes; unticking afterwards
        ' leaves the recorded sale at 25.00 with no tax.
        pos.chkTaxExempt.Checked = True
        pos.btnOnAccount.PerformClick()
        pos.chkTaxExempt.Checked = False
        Assert.Equal({"25.00", "0.00", "25.00"}, Totals(pos))
        Assert.Equal(0, DbInt("SELECT (ST1+ST2)*100 FROM PInvHdr"))
        Assert.Equal(2500, DbInt("SELECT Amount*100 FROM Trans WHERE AcctID=? AND Type='C'", acct))
    End Sub

    ''' <summary>
    ''' The discount set up as a percent takes that share off the price; an amount typed at the sale takes that much
    ''' off; without the discount box the list price stands.
    ''' </summary>
    <Fact>
    Public Sub DiscountTakesPercentOrAmountOffThePrice()
        TestDb.NewSession()
        ' Tax code 0 department: the totals below carry no tax.
        Stock("LEO", 25D, 5, 0)
        Dim pos As POS = OpenPOS()
        Dim shown As String = Nothing
        Ui.Run(AddressOf pos.SetupToolStripMenuItem.PerformClick, onForm:=
            Sub(f)
                Dim s As POSSetup = DirectCast(f, POSSetup)
                ' Discount type 1 with 15 entered; leaving the box formats it as 15.000%, and
                ' saving stores 0.15 (15 when multiplied by 100).
                s.DiscType.SelectedIndex = 1
                TypeInto(s.DiscAmt, "15")
                s.ApplyChange.Focus()
                shown = s.DiscAmt.Text
                Press(s.btnSave)
            End Sub)
        Assert.Equal("15.000%", shown)
        Assert.Equal(15, DbInt("SELECT DiscAmt*100 FROM PConfig WHERE SchID=1"))

        pos.chkDiscount.Checked = True
        Assert.True(pos.DiscPercent.Checked)
        Scan(pos, "LEO")
        ' The second line uses an amount discount of 5.00, the third none.
        pos.DiscAmount.Checked = True
        TypeInto(pos.DiscAmt, "5")
        Scan(pos, "LEO")
        pos.chkDiscount.Checked = False
        Scan(pos, "LEO")
        ' Prices are 25.00 less 15% = 21.25, 25.00 - 5.00 = 20.00, and 25.00, summing to 66.25.
        Assert.Equal({21.25D, 20D, 25D}, pos.InvoiceGrid.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)().Select(Function(r) CDec(r.Cells("Price").Value)))
        Assert.Equal({"66.25", "0.00", "66.25"}, Totals(pos))
    End Sub

    ''' <summary>
    ''' A payment short of the sale keeps the payment screen open for the rest; on a school account set to keep the
    ''' excess, no change is given and the excess stays on the account.
    ''' </summary>
    <Fact>
    Public Sub ShortPaymentAsksForTheRestAndExcessStaysOnTheAccount()
        TestDb.NewSession()
        Stock("LEO", 25D, 5, 1)
        Dim acct As Integer = New _accountManager().addAccount(1, "Ann", "Smith", 0)
        ' ApplyChange=1 keeps any excess payment on the account instead of giving change.
        __DataBaseCore.ExecQuery("UPDATE PConfig SET ApplyChange=1 WHERE SchID=1")
        Dim pos As POS = OpenPOS()
        FindCustomer(pos, acct)
        Scan(pos, "LEO")
        Dim asked As String = Nothing
        Dim said As List(Of String) = Ui.Run(AddressOf pos.btnEnterPayment.PerformClick, onForm:=
            Sub(f)
                Dim p As POSPayment = TryCast(f, POSPayment)
                ' Dialogs other than the payment screen are cancelled.
                If p Is Nothing Then f.DialogResult = DialogResult.Cancel : Return
                ' 20.00 of 26.50 leaves 6.50 in the amount box with the too-small notice shown;
                ' the 10.00 that follows overpays by 3.50.
                p.TAmt.Text = "20.00"
                p.btnEnter.PerformClick()
                asked = p.TAmt.Text & "|" & p.lblPaymentTooSmall.Visible
                p.TAmt.Text = "10.00"
                p.btnEnter.PerformClick()
            End Sub)
        Assert.Equal("6.50|True", asked)
        Assert.Contains("Change Amount: 0.00", said.Last())
        Assert.Equal("30.00", pos.InvPayment.Text)
        ' Payments total -30.00, the charge's balance is closed, the account keeps -3.50, and its
        ' TransPair rows sum to 26.50, the part set against the charge.
        Assert.Equal(-3000, DbInt("SELECT SUM(Amount)*100 FROM Trans WHERE AcctID=? AND Type='P'", acct))
        Assert.Equal(0, DbInt("SELECT Balance*100 FROM Trans WHERE AcctID=? AND Type='C'", acct))
        Assert.Equal(-350, DbInt("SELECT SUM(Balance)*100 FROM Trans WHERE AcctID=?", acct))
        Assert.Equal(2650, DbInt("SELECT SUM(Amount)*100 FROM TransPair WHERE AcctID=?", acct))
    End Sub

#End Region

End Class

' Runs a point-of-sale screen that builds invoice lines in an in-memory table bound to a grid,
' totals them with two sales-tax parts, and records the result as an invoice, an on-account credit
' or a refund through the manager objects. Lines arrive from a scanned product code or the product
' lookup dialog, and every edit reruns TotalInvoice. TotalInvoice sets the button captions, and
' those captions then decide which branch the payment and cancel handlers take. CompleteSale
' writes the header first, then the lines and their inventory movements, then the charge. Several
' oGlobal fields carry state between this form and its dialogs: POSAcctID, TID, ChgID, TAmount and
' TBalance. POSInvoiceRecorded keeps the invoice from being written twice while payment is
' retried.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Public Class POS

    ''' <summary>
    ''' Zero for a sale being built on screen; a positive value is read after the invoice list
    ''' dialog closes, loads that stored invoice and hides the Delete and Return cell buttons in
    ''' InitializeRow.
    ''' </summary>
    Public POSInvoiceID As Integer
    ''' <summary>
    ''' A single object reused for every scanned line: ProdCode_LostFocus overwrites its fields and
    ''' then adds their values to InvLine as a new row.
    ''' </summary>
    Public oInvLine As New PInvLine
    ''' <summary>
    ''' Set by CompleteSale and cleared by newSale, so a payment or refund retried after a failed
    ''' dialog does not write the invoice again; btnCancelSale_Click only reverses records while it
    ''' is True.
    ''' </summary>
    Dim POSInvoiceRecorded As Boolean = False
    ''' <summary>
    ''' Starts as the number previewed by getInvoiceNo in newSale and is replaced by the ID that
    ''' addPInvHdr returns; all later header updates and dialogs use that returned ID.
    ''' </summary>
    Dim InvoiceID As Integer
    ''' <summary>
    ''' The two tax totals are rebuilt by TotalSalesTax on every TotalInvoice; CompleteSale copies
    ''' them to the header and the refund branch passes their absolute values to EnterRefund.
    ''' </summary>
    Dim invSalesTax1 As Decimal
    Dim invSalesTax2 As Decimal
    ''' <summary>
    ''' Output arguments for CalcTax in InvoiceGrid_AfterCellUpdate, holding the last row's two tax
    ''' parts.
    ''' </summary>
    Dim STax1 As Decimal
    Dim STax2 As Decimal
    ''' <summary>
    ''' Holds a money amount when the DiscAmount option is checked and a fraction (0.1 for 10%)
    ''' otherwise; loaded from the DiscAmt config column and changed in DiscAmt_LostFocus.
    ''' </summary>
    Public DiscountAmount As Single

    ''' <summary>
    ''' Row values are added by position in LoadInvoice and ProdCode_LostFocus, so their order must
    ''' match the column order set in POS_Load.
    ''' </summary>
    Public InvLine As New DataTable
    Dim InvLines As New DataSet

    ''' <summary>
    ''' Closing the form for any reason returns to the main menu with its first tab selected.
    ''' </summary>
    Private Sub POS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.MainMenuTabs.SelectTab(0)
        MainMenu.Show()
    End Sub

    Private Sub POS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oForm As Object
        ' Scaling only shrinks fonts and only for the form's direct child controls; late binding
        ' through Object lets any control type take the new font.
        If oGlobal.FontScale < 1 Then
            For Each oForm In Me.Controls
                oForm.font = New Font(CStr(oForm.font.name), oForm.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.Text = Application.ProductName & " -Point of Sale V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor

        ' Every adapter must point at the configured database before the first Fill below.
        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        PConfigTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        PInvHdrTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        PInvLinesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        PConfigTableAdapter.Fill(Me.DB_POS.PConfig, oGlobal.SchID)
        ' Row 0 must exist in PConfig for this school or the form fails to load.
        DiscountAmount = Me.DB_POS.PConfig.Rows(0)("DiscAmt")

        ' STax is the display sum of ST1 and ST2; totals are built from ST1 and ST2 alone, and the
        ' Tax column holds the integer flag passed to CalcTax.
        InvLine.Columns.Add("InvID", GetType(Integer))
        InvLine.Columns.Add("ProdCode", GetType(String))
        InvLine.Columns.Add("Description", GetType(String))
        InvLine.Columns.Add("Qty", GetType(Integer))
        InvLine.Columns.Add("Price", GetType(Decimal))
        InvLine.Columns.Add("Amount", GetType(Decimal))
        InvLine.Columns.Add("STax", GetType(Decimal))
        InvLine.Columns.Add("Cost", GetType(Decimal))
        InvLine.Columns.Add("Tax", GetType(Integer))
        InvLine.Columns.Add("Department", GetType(String))
        InvLine.Columns.Add("ST1", GetType(Decimal))
        InvLine.Columns.Add("ST2", GetType(Decimal))

        ' The grid is bound to the data set, so adding or deleting InvLine rows changes
        ' InvoiceGrid.Rows directly.
        InvLines.Tables.Add(InvLine)
        InvoiceGrid.DataSource = InvLines

        ' Clears the lines, resets the account and shows a fresh invoice number before the first
        ' scan.
        newSale()

    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close() 'Return to main menu
    End Sub

    Private Sub btnFindCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindCustomer.Click

        ' LoadAccount and TotalInvoice both read oGlobal.POSAcctID again after the dialog, so
        ' whatever account that global holds then is shown, and it decides whether Sale On Account
        ' can be enabled.
        POSAccount.ShowDialog()
        POSAccount.Dispose()

        Call LoadAccount()
        Call TotalInvoice()

        ' Two spaces trim to an empty code, so the LostFocus lookup ignores this text when focus
        ' later leaves the box.
        ProdCode.Text = "  " 'Position cursor in item code
        ProdCode.Focus()

    End Sub

    ''' <summary>
    ''' Fills the customer name and balance for oGlobal.POSAcctID; the discount and credit-limit
    ''' outputs are fetched but not used here.
    ''' </summary>
    Private Sub LoadAccount()
        Dim oAcct As New _accountManager
        Dim AcctDiscount As String = ""
        Dim AcctCrLimit As String = ""

        Call oAcct.GetAcctName(oGlobal.POSAcctID, CustomerName.Text, AcctDiscount, AcctCrLimit)
        ' Account 10000 is the walk-in account used by newSale, and it is always shown under this
        ' fixed name.
        If oGlobal.POSAcctID = 10000 Then
            CustomerName.Text = "Non School Customer"
        End If

        ' Left disabled here; TotalInvoice enables it only once there are lines and the account is
        ' not 10000.
        btnOnAccount.Visible = True
        btnOnAccount.Enabled = False

        AcctBalance.Text = FormatNumber(oAcct.getAcctBalance(oGlobal.POSAcctID), 2)

    End Sub

    ''' <summary>
    ''' Replaces the grid with a stored invoice's lines and shows its payment figures, for the
    ''' reprint and delete menus.
    ''' </summary>
    Private Sub LoadInvoice()
        Dim NewTaxSum As Decimal
        Dim i As Integer

        ' Rows are removed from the end backwards because each Delete on a newly added row drops
        ' it and shifts the later indices down.
        For i = InvLine.Rows.Count - 1 To 0 Step -1 'Delete existing grid
            InvLine.Rows(i).Delete()
        Next


        ' Row 0 of the header must exist for POSInvoiceID; no empty check is made here.
        PInvHdrTableAdapter.Fill(Me.DB_POS.PInvHdr, POSInvoiceID)
        InvoiceNo.Text = Format(POSInvoiceID, "000000")
        InvoiceDate.Value = Me.DB_POS.PInvHdr.Rows(0)("InvDate")
        ' PmtID 0 is shown as an on-account sale. A negative PmtTotal, which CompleteSale stores
        ' for non-Invoice sales as minus the change, shows a zero payment and that value as
        ' change: a PmtTotal of -12.50 displays Payment 0.00 and Change -12.50.
        If Me.DB_POS.PInvHdr.Rows(0)("PmtID") = 0 Then
            InvPayment.Text = "On Account"
            InvChange.Text = "0.00"
        Else
            If Me.DB_POS.PInvHdr.Rows(0)("PmtTotal") < 0 Then
                InvPayment.Text = "0.00"
                InvChange.Text = FormatNumber(Me.DB_POS.PInvHdr.Rows(0)("PmtTotal"), 2)
            Else
                InvPayment.Text = FormatNumber(Me.DB_POS.PInvHdr.Rows(0)("PmtTotal"), 2)
                InvChange.Text = FormatNumber(Me.DB_POS.PInvHdr.Rows(0)("Change"), 2)
            End If
        End If

        PInvLinesTableAdapter.Fill(Me.DB_POS.PInvLines, POSInvoiceID)

        For i = 0 To Me.DB_POS.PInvLines.Rows.Count - 1
            With Me.DB_POS.PInvLines.Rows(i)
                ' Stored lines keep only ST1 and ST2, so the display STax column is rebuilt as
                ' their sum.
                NewTaxSum = .Item("ST1") + .Item("ST2")
                InvLine.Rows.Add(.Item("InvID"), .Item("ProdCode"), .Item("Description"), .Item("Qty"), _
                    .Item("Price"), .Item("Amount"), NewTaxSum, .Item("Cost"), .Item("Tax"), .Item("Department"), _
                    .Item("ST1"), .Item("ST2"))
            End With
        Next

        'Select first row of grid
        If InvoiceGrid.Rows.Count > 0 Then
            ' TotalInvoice colours only the active row, so the first row is made active before
            ' totalling.
            InvoiceGrid.ActiveRow = InvoiceGrid.Rows(0)
        End If
        TotalInvoice()

    End Sub

    ''' <summary>
    ''' Resets the screen to an empty sale on the walk-in account, with buttons in their pre-scan
    ''' state; called on load, after cancel, and after a delete.
    ''' </summary>
    Private Sub newSale()
        Dim i As Integer
        Dim oPOS As New _posManager

        For i = InvLine.Rows.Count - 1 To 0 Step -1 'Delete existing grid
            InvLine.Rows(i).Delete()
        Next

        ' Account 10000 shows as "Non School Customer" in LoadAccount and keeps Sale On Account
        ' disabled in TotalInvoice.
        oGlobal.POSAcctID = 10000
        POSInvoiceID = 0
        ' This number is only a preview; CInt needs getInvoiceNo to return numeric text.
        ' CompleteSale replaces it with the ID from addPInvHdr.
        InvoiceNo.Text = oPOS.getInvoiceNo(oGlobal.SchID)
        InvoiceID = CInt(InvoiceNo.Text)
        InvoiceDate.Value = Now.Date
        ' Lets the next payment, on-account or refund action write a new invoice.
        POSInvoiceRecorded = False

        LoadAccount()

        invSubTotal.Text = "0.00"
        InvSalesTax.Text = "0.00"
        invTotalSale.Text = "0.00"
        InvPayment.Visible = True
        InvPayment.Text = "0.00"
        lblPayment.Text = "Payment"
        InvChange.Text = "0.00"
        lblChange.Text = "Change"
        lblChange.Visible = True
        InvChange.Visible = True

        invSalesTax1 = 0
        invSalesTax2 = 0

        btnFindCustomer.Visible = True
        btnFindCustomer.Enabled = True
        btnProductLookup.Visible = True
        btnProductLookup.Enabled = True
        btnEnterPayment.Text = "Enter Payment"
        btnEnterPayment.Visible = True
        ' Enter Payment and Cancel stay disabled until TotalInvoice finds at least one line.
        btnEnterPayment.Enabled = False
        btnOnAccount.Visible = True
        btnCancelSale.Text = "Cancel Sale"
        btnCancelSale.Visible = True
        btnCancelSale.Enabled = False
        btnPrintInvoice.Visible = False
        btnDeleteInvoice.Visible = False

        ProdCode.Text = "  " 'Position cursor in item code
        ProdCode.Focus()

    End Sub

    ''' <summary>
    ''' Recolours the active row, enables buttons by line count, recomputes the three totals, and
    ''' sets captions that switch the screen between sale and return mode.
    ''' </summary>
    Private Sub TotalInvoice()


        If Not IsNothing(InvoiceGrid.ActiveRow) Then
            ' A negative quantity marks a returned line, and its quantity, amount and tax cells
            ' are shown in red.
            If InvoiceGrid.ActiveRow.Cells("Qty").Value < 0 Then
                InvoiceGrid.ActiveRow.Cells("Qty").Appearance.ForeColor = Color.Red
                InvoiceGrid.ActiveRow.Cells("Qty").ActiveAppearance.ForeColor = Color.Red
                InvoiceGrid.ActiveRow.Cells("Amount").Appearance.ForeColor = Color.Red
                InvoiceGrid.ActiveRow.Cells("Amount").ActiveAppearance.ForeColor = Color.Red
                InvoiceGrid.ActiveRow.Cells("STax").Appearance.ForeColor = Color.Red
                InvoiceGrid.ActiveRow.Cells("STax").ActiveAppearance.ForeColor = Color.Red
            Else
                InvoiceGrid.ActiveRow.Cells("Qty").Appearance.ResetForeColor()
                InvoiceGrid.ActiveRow.Cells("Qty").ActiveAppearance.ResetForeColor()
                InvoiceGrid.ActiveRow.Cells("Amount").Appearance.ResetForeColor()
                InvoiceGrid.ActiveRow.Cells("Amount").ActiveAppearance.ResetForeColor()
                InvoiceGrid.ActiveRow.Cells("STax").Appearance.ResetForeColor()
                InvoiceGrid.ActiveRow.Cells("STax").ActiveAppearance.ResetForeColor()
            End If
        End If

        ' With no lines, all three action buttons are disabled; On Account needs a real customer
        ' as well as lines.
        If InvoiceGrid.Rows.Count > 0 Then
            btnEnterPayment.Enabled = True
            If oGlobal.POSAcctID <> 10000 Then
                btnOnAccount.Enabled = True
            End If
            btnCancelSale.Enabled = True
        Else
            btnEnterPayment.Enabled = False
            btnOnAccount.Enabled = False
            btnCancelSale.Enabled = False
        End If

        ' Totals are read from grid rows, so every shown line counts; for example amounts 10.00
        ' and 5.50 with ST1 0.93 and ST2 0.16 give subtotal 15.50, tax 1.09 and total 16.59.
        invSubTotal.Text = FormatNumber(TotalAmount(), 2)
        InvSalesTax.Text = FormatNumber(TotalSalesTax(), 2)
        ' Both parts are taken from their formatted text, so they are already rounded to two
        ' places before being added.
        invTotalSale.Text = FormatNumber(CDec(invSubTotal.Text) + CDec(InvSalesTax.Text), 2)

        ' These captions are what btnEnterPayment_Click and btnCancelSale_Click test, so a
        ' negative total turns Enter Payment into the refund path and Cancel into "Cancel Return".
        If CDec(invTotalSale.Text) >= 0 Then
            btnEnterPayment.Text = "Enter Payment"
            btnOnAccount.Text = "Sale On Account"
            btnOnAccount.Visible = True
            btnCancelSale.Text = "Cancel Sale"
        Else
            btnEnterPayment.Text = "Process Return"
            btnOnAccount.Text = "Credit On Account"
            btnOnAccount.Visible = True
            btnCancelSale.Text = "Cancel Return"

        End If
        ProdCode.Text = "  " 'Position cursor in item code
        ProdCode.Focus()

    End Sub
    ''' <summary>
    ''' Sums the Amount cell of every grid row; with no rows it returns 0.
    ''' </summary>
    Private Function TotalAmount() As Decimal
        Dim SumOfAmount As Decimal

        SumOfAmount = 0

        For i As Integer = 0 To InvoiceGrid.Rows.Count - 1
            SumOfAmount = SumOfAmount + InvoiceGrid.Rows(i).Cells("Amount").Value
        Next

        TotalAmount = SumOfAmount

    End Function

    ''' <summary>
    ''' Besides returning the total tax, this resets and refills invSalesTax1 and invSalesTax2, so
    ''' those fields are current only after TotalInvoice has run.
    ''' </summary>
    Private Function TotalSalesTax() As Decimal

        Dim SumOfTax As Decimal

        invSalesTax1 = 0
        invSalesTax2 = 0

        For i As Integer = 0 To InvoiceGrid.Rows.Count - 1
            invSalesTax1 += InvoiceGrid.Rows(i).Cells("ST1").Value
            invSalesTax2 += InvoiceGrid.Rows(i).Cells("ST2").Value
        Next

        SumOfTax = invSalesTax1 + invSalesTax2

        TotalSalesTax = SumOfTax

    End Function

    ''' <summary>
    ''' Writes the current screen as a stored invoice. SaleType "Invoice" stores the payment box and
    ''' posts a charge; any other value stores minus the change and posts no charge. The header goes
    ''' first because its returned ID keys the lines, inventory memos and charge.
    ''' </summary>
    Private Sub CompleteSale(ByVal SaleType As String)

        Dim oPInvHdr As New PInvHdr
        Dim oPInvLine As New PInvLine
        Dim oPOS As New _posManager
        Dim oInv As New _inventoryManager
        Dim oTrans As New _transManager

        ' A sale completed as tax exempt carries no tax on any line, as each line is stored with a
        ' tax flag of zero below.
        If chkTaxExempt.Checked Then
            ' Zeroing the tax cells and rerunning TotalInvoice makes the header's tax totals,
            ' taken from invSalesTax1 and invSalesTax2, come out as zero as well.
            For Each oRow As UltraGridRow In InvoiceGrid.Rows
                oRow.Cells("Tax").Value = 0
                oRow.Cells("ST1").Value = 0
                oRow.Cells("ST2").Value = 0
                oRow.Cells("STax").Value = 0
            Next
            Call TotalInvoice()
        End If

        oPInvHdr.SchID = oGlobal.SchID
        oPInvHdr.InvoiceID = 0
        oPInvHdr.InvDate = InvoiceDate.Value
        oPInvHdr.AcctID = oGlobal.POSAcctID
        oPInvHdr.ChgID = 0
        oPInvHdr.PmtID = 0
        ' For a return recorded with change 12.50 this stores PmtTotal -12.50, which LoadInvoice
        ' later shows as a zero payment.
        If SaleType = "Invoice" Then
            oPInvHdr.PmtTotal = CDec(InvPayment.Text)
        Else
            oPInvHdr.PmtTotal = -CDec(InvChange.Text)
        End If
        oPInvHdr.InvTotal = CDec(invTotalSale.Text)
        oPInvHdr.ST1 = invSalesTax1
        oPInvHdr.ST2 = invSalesTax2
        oPInvHdr.Discount = 0
        oPInvHdr.Change = CDec(InvChange.Text)
        ' Status "N" keeps the invoice deletable; btnDeleteInvoice_Click refuses any header whose
        ' status is "P".
        oPInvHdr.Status = "N"c

        ' The ID returned by addPInvHdr replaces the previewed number both in the field and on
        ' screen.
        InvoiceID = oPOS.addPInvHdr(oGlobal.SchID, oPInvHdr)
        oPInvHdr.InvoiceID = InvoiceID
        InvoiceNo.Text = Format(InvoiceID, "000000")

        Dim InvMemo As String

        If SaleType = "Invoice" Then
            InvMemo = "POS Inv. # " & InvoiceNo.Text
        Else
            InvMemo = "POS Ret. # " & InvoiceNo.Text
        End If

        oPInvLine.SchID = oGlobal.SchID
        oPInvLine.InvoiceID = InvoiceID
        oPInvLine.AcctID = oGlobal.POSAcctID
        oPInvLine.Status = "N"c
        For i As Integer = 0 To InvoiceGrid.Rows.Count - 1
            ' Line numbers start at 0 and follow grid order.
            oPInvLine.InvLineNo = i
            oPInvLine.InvID = InvoiceGrid.Rows(i).Cells("InvID").Value
            oPInvLine.ProdCode = InvoiceGrid.Rows(i).Cells("ProdCode").Value
            oPInvLine.Description = InvoiceGrid.Rows(i).Cells("Description").Value
            oPInvLine.Qty = InvoiceGrid.Rows(i).Cells("Qty").Value
            oPInvLine.Price = InvoiceGrid.Rows(i).Cells("Price").Value
            oPInvLine.Amount = InvoiceGrid.Rows(i).Cells("Amount").Value
            oPInvLine.Cost = InvoiceGrid.Rows(i).Cells("Cost").Value
            ' The stored tax flag is forced to 0 for exempt sales, matching the zeroed grid cells.
            If chkTaxExempt.Checked Then
                oPInvLine.Tax = 0
            Else
                oPInvLine.Tax = InvoiceGrid.Rows(i).Cells("Tax").Value
            End If
            oPInvLine.Department = InvoiceGrid.Rows(i).Cells("Department").Text
            oPInvLine.ST1 = InvoiceGrid.Rows(i).Cells("ST1").Value
            oPInvLine.ST2 = InvoiceGrid.Rows(i).Cells("ST2").Value
            oPOS.addPInvLine(oGlobal.SchID, oPInvLine)

            ' A positive quantity goes to addIssue as is, while zero or negative goes to
            ' addReceipt negated, so a returned line of -2 passes 2.
            If oPInvLine.Qty > 0 Then
                oInv.addIssue(oGlobal.SchID, oPInvLine.InvID, InvoiceDate.Value, oPInvLine.Qty, oPInvLine.Cost, oPInvLine.Price, InvMemo)
            Else
                oInv.addReceipt(oGlobal.SchID, oPInvLine.InvID, InvoiceDate.Value, -oPInvLine.Qty, oPInvLine.Cost, oPInvLine.Price, InvMemo, oPInvLine.Cost)
            End If

        Next

        ' Only an invoice posts a charge; its ID stays in oGlobal.ChgID for ApplyPmt and is
        ' written into the header with payment ID 0 until a payment is linked.
        If SaleType = "Invoice" Then
            oGlobal.ChgID = oTrans.addPOSCharge(oGlobal.POSAcctID, InvoiceDate.Value, "POS Inv. #" & Format(oPInvHdr.InvoiceID, "000000"), _
                oGlobal.School.ARAcct, CDec(invTotalSale.Text), oPInvHdr.ST1, oPInvHdr.ST2, InvoiceID)
            oPOS.updatePInvHdr(InvoiceID, oGlobal.ChgID, 0)
        End If

        ' Set last, after every write, so a retried payment skips all of the above.
        POSInvoiceRecorded = True


    End Sub

    ''' <summary>
    ''' Reverses a recorded sale or return, or simply resets the screen, depending on the caption
    ''' and the recorded flag; afterwards it always ends in newSale.
    ''' </summary>
    Protected Sub btnCancelSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelSale.Click

        Dim oAccount As New _accountManager
        Dim oTrans As New _transManager
        Dim oPOS As New _posManager
        Dim oInv As New _inventoryManager

        ' The memo is cut to 25 characters.
        Dim PmtMemo As String = Microsoft.VisualBasic.Left("POS Inv. #" & InvoiceNo.Text & " Cancel", 25)

        ' Any other caption ("New Sale", "Clear Screen") only resets the screen.
        ' Records are reversed only while the caption reads "Cancel Sale" or "Cancel Return" and
        ' this sale has been recorded.
        If (btnCancelSale.Text <> "Cancel Sale" And btnCancelSale.Text <> "Cancel Return") Or Not POSInvoiceRecorded Then
            newSale()
            Exit Sub
        End If

        'Get POSInvHdr data
        PInvHdrTableAdapter.Fill(Me.DB_POS.PInvHdr, CInt(InvoiceNo.Text))

        If Me.DB_POS.PInvHdr.Rows.Count > 0 Then
            With Me.DB_POS.PInvHdr.Rows(0)

                'Delete ChgID from Trans Table
                If .Item("ChgID") <> 0 Then
                    oTrans.voidTPairByChg(.Item("ChgID"), .Item("AcctID"))
                    oTrans.voidTransByID(.Item("ChgID"), .Item("AcctID"))
                    ExecQuery("DELETE FROM Trans WHERE TID=" & CInt(.Item("ChgID")) & " AND AcctID=" & CInt(.Item("AcctID")))
                End If

                'Delete PaymentID from Trans Table
                If .Item("PmtID") <> 0 Then
                    ' Payments are found by type P, status N, account and the POSInv link set by
                    ' the payment or refund dialogs.
                    Using rsPmt As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT TID, EVOTransID FROM Trans WHERE Type='P' and Status='N' and AcctID=" _
                    & CInt(.Item("AcctID")) & " and POSInv=" & CInt(.Item("InvoiceID")))
                        Do While rsPmt.Read
                            oTrans.voidTPairByPmt(rsPmt.Item("TID"), .Item("AcctID"))
                            ' A payment whose TID differs from the charge, on an EVO setup with an
                            ' EVOTransID other than ".", is kept and only reported. A refund
                            ' stores the same TID as both charge and payment, so it never takes
                            ' this branch.
                            If .Item("ChgID") <> rsPmt.Item("TID") AndAlso (oGlobal.isEVO And rsPmt.Item("EVOTransID") <> ".") Then
                                MsgBox("This credit card payment cannot be removed from the current batch." & Chr(13) & "You will have to enter a 'Refund' to this customer's credit card.", vbInformation, "Delete Payment")
                            Else
                                oTrans.voidTransByID(rsPmt.Item("TID"), .Item("AcctID"))
                                ExecQuery("DELETE FROM Trans WHERE TID=" & CInt(rsPmt.Item("TID")) & " AND AcctID=" & CInt(.Item("AcctID")))
                            End If


                        Loop
                    End Using
                End If

                ' The account balance is recomputed after every void and before the inventory is
                ' put back.
                Call oAccount.setAcctBalance(.Item("AcctID"))

                'Load POSInvLine data for POSInvHdr Rec
                PInvLinesTableAdapter.Fill(Me.DB_POS.PInvLines, .Item("InvoiceID"))

                ' Inventory is reversed line by line and dated today rather than on the invoice
                ' date: sold quantities go back through addReceipt and returned ones leave again
                ' through addIssue.
                For Each rowLine As SolsaDex.DB_POS.PInvLinesRow In Me.DB_POS.PInvLines.Rows

                    With rowLine
                        'Credit Inventory
                        If .Item("Qty") > 0 Then
                            oInv.addReceipt(.Item("SchID"), .Item("InvID"), Now.Date, .Item("Qty"), .Item("Cost"), .Item("Price"), PmtMemo, 0)
                        Else
                            oInv.addIssue(.Item("SchID"), .Item("InvID"), Now.Date, -.Item("Qty"), .Item("Cost"), .Item("Price"), PmtMemo)
                        End If

                    End With
                Next
                'Delete POSInvHdr Rec
                oPOS.deleteInvoice(.Item("InvoiceID"))


            End With
        End If

        newSale()

    End Sub

    ''' <summary>
    ''' Removes a stored invoice chosen from the list, identified by POSInvoiceID rather than the
    ''' number on screen, with the same voids and inventory reversal as cancelling.
    ''' </summary>
    Protected Sub btnDeleteInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteInvoice.Click

        Dim oAccount As New _accountManager
        Dim oTrans As New _transManager
        Dim oPOS As New _posManager
        Dim oInv As New _inventoryManager
        Dim PmtMemo As String = Microsoft.VisualBasic.Left("POS Inv. #" & InvoiceNo.Text & " Delete", 25)

        'Get POSInvHdr data
        PInvHdrTableAdapter.Fill(Me.DB_POS.PInvHdr, POSInvoiceID)

        ' Row 0 must exist for POSInvoiceID, which the delete menu ensures is positive before this
        ' button appears.
        With Me.DB_POS.PInvHdr.Rows(0)

            If .Item("Status") <> "P" Then 'Do not delete if previously posted to QB

                'Delete ChgID from Trans Table
                If .Item("ChgID") <> 0 Then
                    oTrans.voidTPairByChg(.Item("ChgID"), .Item("AcctID"))
                    oTrans.voidTransByID(.Item("ChgID"), .Item("AcctID"))
                End If

                'Delete PaymentID from Trans Table
                If .Item("PmtID") <> 0 Then
                    Using rsPmt As OleDb.OleDbDataReader = ExecQueryReturnDR("SELECT TID, EVOTransID FROM Trans WHERE Type='P' and Status='N' and AcctID=" _
                    & CInt(.Item("AcctID")) & " and POSInv=" & CInt(.Item("InvoiceID")))
                        Do While rsPmt.Read
                            oTrans.voidTPairByPmt(rsPmt.Item("TID"), .Item("AcctID"))
                            If .Item("ChgID") <> rsPmt.Item("TID") AndAlso (oGlobal.isEVO And rsPmt.Item("EVOTransID") <> ".") Then
                                MsgBox("This credit card payment cannot be removed from the current batch." & Chr(13) & "You will have to enter a 'Refund' to this customer's credit card.", vbInformation, "Delete Payment")
                            Else
                                oTrans.voidTransByID(rsPmt.Item("TID"), .Item("AcctID"))
                            End If
                        Loop
                    End Using
                End If

                Call oAccount.setAcctBalance(.Item("AcctID"))

                'Load POSInvLine data for POSInvHdr Rec
                PInvLinesTableAdapter.Fill(Me.DB_POS.PInvLines, .Item("InvoiceID"))

                For Each rowLine As SolsaDex.DB_POS.PInvLinesRow In Me.DB_POS.PInvLines.Rows

                    With rowLine
                        'Credit Inventory
                        If .Item("Qty") > 0 Then
                            oInv.addReceipt(.Item("SchID"), .Item("InvID"), Now.Date, .Item("Qty"), .Item("Cost"), .Item("Price"), PmtMemo, 0)
                        Else
                            oInv.addIssue(.Item("SchID"), .Item("InvID"), Now.Date, -.Item("Qty"), .Item("Cost"), .Item("Price"), PmtMemo)
                        End If

                    End With
                Next
                'Delete POSInvHdr Rec
                oPOS.deleteInvoice(.Item("InvoiceID"))

                ' The screen resets only after a successful delete; a refused delete leaves the
                ' loaded invoice shown.
                newSale()

            Else
                MsgBox("This POS Invoice has been posted" & Chr(13) & "to QuickBooks and cannot be deleted.", vbInformation, "Delete Invoice")
            End If

        End With

    End Sub

    ''' <summary>
    ''' Records the sale against the customer's account, or credits a return to it, and then locks
    ''' the screen until New Sale.
    ''' </summary>
    Protected Sub btnOnAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnAccount.Click

        Dim oAccount As New _accountManager
        Dim oTrans As New _transManager

        ' Zero change makes a return store PmtTotal and Change as 0, which LoadInvoice shows as
        ' 0.00 payment and 0.00 change.
        InvChange.Text = "0.00"

        ' If an earlier payment attempt already wrote the invoice, nothing is written again and
        ' only the screen is updated.
        If Not POSInvoiceRecorded Then
            ' Only a positive total counts as a sale; a total of exactly 0, which
            ' btnEnterPayment_Click can route here, takes the return branch and is credited as
            ' 0.00.
            If CDec(invTotalSale.Text) > 0 Then
                Call CompleteSale("Invoice")
            Else
                'Complete Return
                Call CompleteSale("Return")
                'Credit Account
                oGlobal.TID = oTrans.addCredit(oGlobal.SchID, oGlobal.POSAcctID, InvoiceDate.Value, _
                    "POS Ret. #" & Format(InvoiceID, "000000"), Math.Abs(CDec(invTotalSale.Text)), True, InvoiceID)
                Dim oPOS As New _posManager
                ' The credit TID is stored in the header's charge slot with payment ID 0, so
                ' LoadInvoice later shows this invoice as "On Account".
                oPOS.updatePInvHdr(InvoiceID, oGlobal.TID, 0)
                MsgBox("Point of Sale Credit Recorded." & Chr(13) & _
                    "Credit Amount: " & FormatNumber(Math.Abs(CDec(invTotalSale.Text)), 2), vbInformation + vbOKOnly, "Point of Sale Credit On Account")

            End If
        End If

        AcctBalance.Text = FormatNumber(oAccount.getAcctBalance(oGlobal.POSAcctID), 2)

        btnEnterPayment.Visible = False
        btnOnAccount.Visible = False
        btnFindCustomer.Visible = False
        btnProductLookup.Visible = False
        btnPrintInvoice.Visible = True
        ' With this caption, btnCancelSale_Click only resets the screen and no longer reverses the
        ' records.
        btnCancelSale.Text = "New Sale"
        btnCancelSale.Enabled = True
    End Sub

    ''' <summary>
    ''' Collects payment for a sale or a refund for a return, choosing by the caption TotalInvoice
    ''' set, then links the resulting transaction to the header.
    ''' </summary>
    Private Sub btnEnterPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterPayment.Click

        Dim PmtAmount As Decimal
        Dim BalAmount As Decimal
        Dim oPOS As New _posManager

        If btnEnterPayment.Text = "Enter Payment" Then

            ' A zero-total invoice may be recorded without payment by handing it to the on-account
            ' handler.
            If CDec(invTotalSale.Text) = 0 Then
                If MsgBox("This is a zero amount invoice" & Chr(13) & _
                    "Do you want to record this sale?" & Chr(13) & Chr(13) & _
                    "Click 'No' to enter a payment", vbQuestion + vbYesNo, "Zero Amount Sale") = vbYes Then
                    Call btnOnAccount_Click(sender, e)
                    Exit Sub
                End If
            End If


            ' The invoice is written before the payment dialog opens, because the dialog is given
            ' its InvoiceID through POSInv.
            If Not POSInvoiceRecorded Then
                Call CompleteSale("Invoice")
            End If

            ' Config is read again here so ApplyChange and PayType reflect any changes saved in
            ' setup.
            Dim oPConfig As New PConfig
            oPOS.getPConfig(oGlobal.SchID, oPConfig)

            POSPayment.TDate.Value = InvoiceDate.Value
            POSPayment.PmtTypeList.SelectedIndex = oPConfig.PayType
            POSPayment.TDesc.Text = "Payment-POS Inv. #" & InvoiceNo.Text
            POSPayment.TAmt.Text = FormatNumber(invTotalSale.Text, 2)
            ' The account row loaded here is used later to fill ApplyPayment.
            AccountTableAdapter.Fill(Me.DB_Account.Account, oGlobal.POSAcctID)
            POSPayment.POSInv = InvoiceID
            POSPayment.ShowDialog() 'Collect Payment Data

            '============= Process Payment (if any) ======================
            If oGlobal.TID = 0 Then 'If TID is zero, then cancel sale
                If oGlobal.POSAcctID = 10000 Then
                    MsgBox("Payment is required to complete sale.", vbInformation, "Enter Payment")
                Else
                    MsgBox("Please enter payment or click ""Sale On Account""" & Chr(13) & "to complete sale.", vbInformation, "Enter Payment")
                End If
                POSPayment.Close()
                Exit Sub
            End If

            ' The payment is linked to the header before the amount check, so a short payment
            ' stays linked even though the sale is not finished.
            oPOS.updatePInvHdr(InvoiceID, oGlobal.ChgID, oGlobal.TID)

            PmtAmount = oGlobal.TAmount
            If PmtAmount < CDec(invTotalSale.Text) Then
                MsgBox("Additional payment of " & FormatCurrency(CDec(invTotalSale.Text) - PmtAmount, 2) & " is required to complete sale.", vbInformation, "Enter Payment")
                POSPayment.Close()
                Exit Sub
            ElseIf PmtAmount = CDec(invTotalSale.Text) Then
                InvPayment.Text = FormatNumber(PmtAmount, 2)
                InvChange.Text = "0.00"
            ElseIf PmtAmount > CDec(invTotalSale.Text) Then
                Dim UseChange As Boolean = False
                InvPayment.Text = FormatNumber(PmtAmount, 2)
                InvChange.Text = "0.00"
                If oGlobal.isCreditCard Then
                    UseChange = False
                ElseIf oGlobal.POSAcctID = 10000 Or oPConfig.ApplyChange = 0 Then
                    UseChange = True
                ElseIf oPConfig.ApplyChange = 2 Then
                    If MsgBox("Apply excess payment to other charges?", vbQuestion + vbYesNo, "Enter Payment") = vbNo Then UseChange = True
                ElseIf oPConfig.ApplyChange = 1 Then
                    UseChange = False
                End If
                If UseChange Then
                    Dim oTrans As New _transManager
                    InvChange.Text = FormatNumber(PmtAmount - CDec(invTotalSale.Text), 2)
                    ' The payment is cut down to the sale total, and its stored balance is reduced
                    ' by that total, so that only the sale is applied.
                    oGlobal.TAmount = FormatNumber(CDec(invTotalSale.Text), 2)
                    oTrans.updatePmtAmountBalance(oGlobal.TID, oGlobal.POSAcctID, -CDec(invTotalSale.Text))
                    System.Windows.Forms.Application.DoEvents()
                End If
            End If

            ' ApplyPmt spreads each payment row across the charge and returns how much it applied.
            BalAmount = ApplyPmt(oGlobal.ChgID)

            ' Any amount left unapplied goes on to ApplyPayment: with ApplyChange 1, paying 20.00
            ' on 16.59 leaves 3.41; when change was given, TAmount equals the total and 0 is left.
            oGlobal.TBalance = FormatNumber(CDec(oGlobal.TAmount) - BalAmount, 2)


            POSPayment.Close()

            '============= Apply Remainder of Payment to Other Charges or Recharge to Account
            If CDec(oGlobal.TBalance) > 0 Then
                With ApplyPayment
                    .AcctID = oGlobal.POSAcctID
                    .TAcctName.Text = CustomerName.Text
                    .TAcctNo.Text = oGlobal.POSAcctID
                    .TAcctDate.Text = Me.DB_Account.Account(0).DateReg
                    ' Only status 0 and 1 set the status text; any other value leaves the dialog's
                    ' text as it was.
                    If Me.DB_Account.Account(0).Status = 0 Then
                        .TAcctStat.Text = "Active"
                    ElseIf Me.DB_Account.Account(0).Status = 1 Then
                        .TAcctStat.Text = "Inactive"
                    End If
                    .TAcctBalance.Text = AcctBalance.Text
                    .AcctFName = Me.DB_Account.Account(0).FName
                    .AcctEMail = Me.DB_Account.Account(0).EMail
                    .AccountRecord = Me.DB_Account.Account(0)
                End With

                ApplyPayment.ShowDialog()
                ApplyPayment.Close()

            End If

            btnCancelSale.Text = "New Sale"
            btnCancelSale.Enabled = True
            btnEnterPayment.Enabled = False
            btnOnAccount.Enabled = False
            btnFindCustomer.Enabled = False
            btnProductLookup.Enabled = False
            btnPrintInvoice.Visible = True

            MsgBox("Point of Sale Invoice Recorded." & Chr(13) & _
                   "Change Amount: " & FormatNumber(Math.Abs(CDec(InvChange.Text)), 2), vbInformation + vbOKOnly, "Point of Sale Invoice")

            'Process Return
        Else
            'Complete Return Trans
            If Not POSInvoiceRecorded Then
                ' "Refund" takes CompleteSale's non-Invoice branch, storing minus the change as
                ' payment total and posting no charge.
                Call CompleteSale("Refund")
            End If

            AccountTableAdapter.Fill(Me.DB_Account.Account, oGlobal.POSAcctID)
            EnterRefund.TDate.Value = InvoiceDate.Value
            EnterRefund.PmtTypeList.SelectedIndex = 0
            EnterRefund.TDesc.Text = "POS Ret. #" & InvoiceNo.Text
            ' The refund dialog gets positive amounts and tax parts even though the return total
            ' is negative.
            EnterRefund.TAmt.Text = FormatNumber(Math.Abs(CDec(invTotalSale.Text)), 2)
            EnterRefund.btnPaymentBalance.Enabled = False
            EnterRefund.btnSpecificPayment.Enabled = False
            EnterRefund.POSInv = InvoiceID
            EnterRefund.RefTax1 = Math.Abs(invSalesTax1)
            EnterRefund.RefTax2 = Math.Abs(invSalesTax2)
            EnterRefund.AcctID = oGlobal.POSAcctID

            EnterRefund.ShowDialog()
            EnterRefund.Close()

            ' A TID of 0 means the dialog recorded nothing; the return invoice stays written, and
            ' the next click skips CompleteSale.
            If oGlobal.TID = 0 Then

                MsgBox("Point of Sale Refund Not Recorded.", vbInformation, "Point of Sale Refund")
                Exit Sub
            Else
                ' The refund TID is stored as both charge and payment ID, which
                ' btnCancelSale_Click relies on when it compares the two.
                oPOS.updatePInvHdr(InvoiceID, oGlobal.TID, oGlobal.TID)

                ' Change shows the negative total, so a return of -16.59 stores payment 0 and
                ' change 16.59 below.
                InvChange.Text = invTotalSale.Text

                btnCancelSale.Text = "New Sale"
                btnCancelSale.Enabled = True
                btnEnterPayment.Enabled = False
                btnOnAccount.Enabled = False
                btnFindCustomer.Enabled = False
                btnProductLookup.Enabled = False
                btnPrintInvoice.Visible = True

                MsgBox("Point of Sale Refund Recorded." & Chr(13) & _
                       "Refund Amount: " & FormatNumber(Math.Abs(CDec(invTotalSale.Text)), 2), vbInformation + vbOKOnly, "Point of Sale Refund")

            End If

        End If

        ' Reached only after a completed payment or refund, since every failed path above exits
        ' first; both figures are stored as positive values.
        oPOS.updatePInvPmtAmt(InvoiceID, Math.Abs(CDec(InvPayment.Text)), Math.Abs(CDec(InvChange.Text)))

    End Sub

    ''' <summary>
    ''' Splits each payment row in POSPayment.PmtGrid across the charge ChgID, first over the part
    ''' without tax, then the first tax, then the second. Each piece is a pair tagged 0, 1 or 2. It
    ''' updates each payment's balance and the charge's balance, and returns the total applied.
    ''' </summary>
    Private Function ApplyPmt(ByVal ChgID As Integer) As Decimal

        Dim oTrans As New _transManager
        Dim SumOfApply As Decimal = 0
        Dim PairAmount As Decimal
        Dim Amt As Decimal
        Dim Bal As Decimal
        Dim C_Amt As Decimal
        Dim ST_Amt As Decimal

        Dim oGrid As UltraGridRow

        Dim ChgTrans As Trans = New Trans
        Dim ChgBalance As Decimal

        Dim oTrans2 As New _transManager

        Dim ApplyDate As Date
        Dim ApplyType As Char
        Dim IsPmt As Boolean
        Dim ApplyBalance As Decimal
        Dim ApplyTAX As Decimal
        Dim ApplyPercent As Single

        ' The charge is read once; ChgBalance is then reduced locally per payment row, and the
        ' stored balance is changed once after the loop.
        oTrans.getTransFromID(ChgID, ChgTrans)
        ChgBalance = ChgTrans.Balance

        'Main Loop
        For Each oGrid In POSPayment.PmtGrid.Rows
            ' oGlobal.PmtID is overwritten for each payment row and ends up holding the last one.
            oGlobal.PmtID = oGrid.Cells("TID").Value
            PairAmount = Math.Abs(oGrid.Cells("Amount").Value)
            ApplyDate = oGrid.Cells("TDate").Value
            IsPmt = True
            ApplyType = "N"c
            ApplyBalance = 0

            ' The charge's total and tax parts are scaled to its remaining balance; a charge of
            ' 16.59 with balance 16.59 keeps all of 16.59, 0.93 and 0.16, leaving ApplyTAX 15.50.
            If ChgBalance < ChgTrans.Amount Then
                ApplyPercent = ChgBalance / ChgTrans.Amount
            Else
                ApplyPercent = 1.0
            End If
            Bal = Math.Round(ChgTrans.Amount * ApplyPercent, 2)
            ST_Amt = Math.Round(ChgTrans.STax1 * ApplyPercent, 2)
            C_Amt = Math.Round(ChgTrans.STax2 * ApplyPercent, 2)
            ApplyTAX = Bal - ST_Amt - C_Amt

            ' The scaled parts are scaled again to the payment: a 10.00 payment gives a factor of
            ' about 0.6028, so Bal 10.00, ST_Amt 0.56, C_Amt 0.10 and ApplyTAX 9.34.
            If PairAmount < ChgBalance Then
                ApplyPercent = PairAmount / ChgBalance
            Else
                ApplyPercent = 1.0
            End If
            Bal = Math.Round(Bal * ApplyPercent, 2)
            ST_Amt = Math.Round(ST_Amt * ApplyPercent, 2)
            C_Amt = Math.Round(C_Amt * ApplyPercent, 2)
            ApplyTAX = Bal - ST_Amt - C_Amt

            ' Each part takes what the payment still has left, in this order: 9.34 leaves 0.66,
            ' then 0.56 leaves 0.10, then the last 0.10, for 10.00 applied.
            If PairAmount >= ApplyTAX Then
                Amt = ApplyTAX
            Else
                Amt = PairAmount
            End If

            If Amt > 0 Then
                PairAmount = PairAmount - Amt
                ApplyBalance = ApplyBalance + Amt
                oTrans2.addTransPair(oGlobal.SchID, oGlobal.POSAcctID, ApplyDate, ChgID, oGlobal.PmtID, Amt, _
                ApplyType, 0, IsPmt)
            End If

            'Apply State Tax 1
            If PairAmount >= ST_Amt Then
                Amt = ST_Amt
            Else
                Amt = PairAmount
            End If

            If Amt > 0 Then
                PairAmount = PairAmount - Amt
                ApplyBalance = ApplyBalance + Amt
                oTrans2.addTransPair(oGlobal.SchID, oGlobal.POSAcctID, ApplyDate, ChgID, oGlobal.PmtID, Amt, _
                ApplyType, 1, IsPmt)

            End If

            'Apply County Tax
            If PairAmount >= C_Amt Then
                Amt = C_Amt
            Else
                Amt = PairAmount
            End If

            If Amt > 0 Then
                PairAmount = PairAmount - Amt
                ApplyBalance = ApplyBalance + Amt
                oTrans2.addTransPair(oGlobal.SchID, oGlobal.POSAcctID, ApplyDate, ChgID, oGlobal.PmtID, Amt, _
                ApplyType, 2, IsPmt)
            End If

            ' Each payment's balance is reduced by the amount it applied.
            oTrans2.updateTransBalance(oGlobal.PmtID, oGlobal.POSAcctID, ApplyBalance)
            ChgBalance = ChgBalance - ApplyBalance
            SumOfApply = SumOfApply + ApplyBalance
        Next
        ' The charge balance drops by everything applied across all payment rows.
        oTrans2.updateTransBalance(ChgID, oGlobal.POSAcctID, -CDec(SumOfApply))

        ApplyPmt = SumOfApply

    End Function

    ''' <summary>
    ''' Prints the receipt for the invoice number on screen, using the 40- or 80-column report that
    ''' the config selects.
    ''' </summary>
    Protected Sub btnPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintInvoice.Click

        Dim rpt As New ReportDocument
        Dim ptrSettings As New PrinterSettings
        Dim pgSettings As New PageSettings


        Dim oPOS As New _posManager
        Dim oPConfig As New PConfig
        oPOS.getPConfig(oGlobal.SchID, oPConfig)


        Try
        If oPConfig.Rec40Col Then
            rpt.FileName = oGlobal.ReportPath & "POSRec40.rpt"
        Else
            rpt.FileName = oGlobal.ReportPath & "POSRec80.rpt"
        End If

        rpt.SetParameterValue("InvoiceID", CInt(InvoiceNo.Text))
        oGlobal.SetDBLogonForReport(rpt)

            ' The configured receipt printer is preselected only when it is installed; otherwise
            ' the dialog keeps its default printer.
            If PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(oGlobal.Computer.ReceiptPtr) Then pDialog.PrinterSettings.PrinterName = oGlobal.Computer.ReceiptPtr
            pDialog.PrinterSettings.Copies = oGlobal.Computer.ReceiptCopies
            pDialog.AllowSelection = False
            pDialog.AllowSomePages = False
            If pDialog.ShowDialog = DialogResult.OK Then
                ptrSettings = pDialog.PrinterSettings
                pgSettings = pDialog.PrinterSettings.DefaultPageSettings

                ' The number of extra copies is taken before Copies is forced to 1 below.
                Dim ptrCopies As Integer = pDialog.PrinterSettings.Copies - 1

                ' ptrSettings refers to the same PrinterSettings object as the dialog, so forcing
                ' Copies to 1 here makes the next print a single copy.
                If oPConfig.Rec40Col And oGlobal.Computer.TearBar Then pDialog.PrinterSettings.Copies = 1

                rpt.PrintToPrinter(ptrSettings, pgSettings, False)

                ' With a 40-column tear-bar receipt, each extra copy is offered one at a time;
                ' Copies 3 prints once and then asks up to twice, stopping at the first Cancel.
                If oPConfig.Rec40Col And oGlobal.Computer.TearBar Then
                    For i As Integer = 1 To ptrCopies
                        pDialog.PrinterSettings.Copies = 1
                        If MsgBox("Print copy of receipt?", vbOKCancel + vbQuestion, "Print Receipt") = MsgBoxResult.Ok Then
                            rpt.PrintToPrinter(ptrSettings, pgSettings, False)
                        Else
                            Exit For
                        End If
                    Next
                End If

            End If

        Catch ex As Threading.ThreadAbortException

        Catch ex As Exception
            ' A thread abort is ignored silently, while any other error is shown; the report is
            ' disposed either way.
            MsgBox(ex.Message, vbInformation, "Report Error")
        Finally
            rpt.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Any cell edit recomputes the row's amount as Qty × Price, then both tax parts from that
    ''' amount and the row's tax flag, and then refreshes the totals.
    ''' </summary>
    Private Sub InvoiceGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InvoiceGrid.AfterCellUpdate

        Dim oTrans As New _transManager

        e.Cell.Row.Cells("Amount").Value = e.Cell.Row.Cells("Qty").Value * e.Cell.Row.Cells("Price").Value

        oTrans.CalcTax(e.Cell.Row.Cells("Amount").Value, e.Cell.Row.Cells("Tax").Value, oGlobal.School.ST1Rate, _
            oGlobal.School.ST2Rate, STax1, STax2)
        e.Cell.Row.Cells("STax").Value = STax1 + STax2
        e.Cell.Row.Cells("ST1").Value = STax1
        e.Cell.Row.Cells("ST2").Value = STax2
        Call TotalInvoice()
    End Sub
    ''' <summary>
    ''' Handles the row buttons: Delete removes the table row at the grid row's index, and Return
    ''' negates the quantity, amount and all tax cells.
    ''' </summary>
    Protected Sub InvoiceGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InvoiceGrid.ClickCellButton

        Dim ColName As String = e.Cell.Column.Key

        If ColName = "Delete" Then
            Dim RowIndex As Integer = e.Cell.Row.Index
            InvLine.Rows(RowIndex).Delete() 'Delete selected invoice line
        ElseIf ColName = "Return" Then
            ' Negating twice restores the line, so a second click on Return undoes the first.
            e.Cell.Row.Cells("Qty").Value = -e.Cell.Row.Cells("Qty").Value
            e.Cell.Row.Cells("Amount").Value = -e.Cell.Row.Cells("Amount").Value
            e.Cell.Row.Cells("STax").Value = -e.Cell.Row.Cells("STax").Value
            e.Cell.Row.Cells("ST1").Value = -e.Cell.Row.Cells("ST1").Value
            e.Cell.Row.Cells("ST2").Value = -e.Cell.Row.Cells("ST2").Value
        End If
        Call TotalInvoice()

    End Sub
    Protected Sub InvoiceGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InvoiceGrid.InitializeLayout
    End Sub
    ''' <summary>
    ''' Lines of a stored invoice, loaded when POSInvoiceID is positive, get no Delete or Return
    ''' buttons.
    ''' </summary>
    Protected Sub InvoiceGrid_InitializeRow(ByVal sender As Object, ByVal e As InitializeRowEventArgs) Handles InvoiceGrid.InitializeRow
        If e.Row.IsDataRow And POSInvoiceID > 0 Then
            e.Row.Cells("Delete").Hidden = True
            e.Row.Cells("Return").Hidden = True
        End If
    End Sub
    ''' <summary>
    ''' Shows the discount options, with the initial choice taken from the DiscType config flag:
    ''' True selects an amount and False a percent.
    ''' </summary>
    Protected Sub chkDiscItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDiscount.CheckedChanged

        If chkDiscount.Checked Then
            DiscountFrame.Visible = True
            DiscAmount.Checked = Me.DB_POS.PConfig.Rows(0)("DiscType")
            DiscPercent.Checked = Not Me.DB_POS.PConfig.Rows(0)("DiscType")
        Else
            DiscountFrame.Visible = False
            ProdCode.Text = "  " 'Return focus to scanner code entry field
            ProdCode.Focus()
        End If

    End Sub

    Private Sub DiscAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscAmount.CheckedChanged
        If DiscAmount.Checked Then
            DiscAmt.Text = FormatNumber(DiscountAmount, 2)
            DiscAmt.Focus()
        End If
    End Sub

    Private Sub DiscPercent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscPercent.CheckedChanged
        If DiscPercent.Checked Then
            ' The fraction is shown as a percent with three decimals; 0.1 shows as 10.000%.
            DiscAmt.Text = FormatPercent(DiscountAmount, 3)
            DiscAmt.Focus()
        End If
    End Sub

    Private Sub DiscAmt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscAmt.GotFocus
        DiscAmt.Select(0, DiscAmt.TextLength)
    End Sub

    Private Sub DiscAmt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DiscAmt.KeyPress
        ' Accept only numbers and "." as input.
        If Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' The typed value is stored first, then normalised. Amount mode keeps it and shows two
    ''' decimals. Percent mode keeps values under 1 as fractions and divides 1 or more by 100, so 15
    ''' and 0.15 both become 15.000%.
    ''' </summary>
    Private Sub DiscAmt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscAmt.LostFocus
        If IsNumeric(DiscAmt.Text) Then DiscountAmount = DiscAmt.Text
        If DiscAmount.Checked Then
            DiscAmt.Text = FormatNumber(DiscountAmount, 2)
        ElseIf DiscountAmount < 1 Then
            DiscAmt.Text = FormatPercent(DiscountAmount, 3)
        Else
            DiscountAmount = DiscountAmount / 100
            DiscAmt.Text = FormatPercent(DiscountAmount, 3)
        End If

        ProdCode.Text = "  " 'Position cursor in item code
        ProdCode.Focus()

    End Sub

    ''' <summary>
    ''' After the lookup dialog closes, the last grid row is made active and scrolled into view, so
    ''' TotalInvoice colours that row.
    ''' </summary>
    Private Sub btnProductLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductLookup.Click

        Dim oInventory As New _inventoryManager

        ProdCode.Text = ""
        POSProduct.InvKeys.Text = ""
        POSProduct.KeyCnt = 0

        POSProduct.ShowDialog()
        POSProduct.Dispose()

        If InvoiceGrid.Rows.Count > 0 Then
            InvoiceGrid.ActiveRow = InvoiceGrid.Rows(InvoiceGrid.Rows.Count - 1)
            InvoiceGrid.ActiveRowScrollRegion.ScrollRowIntoView(InvoiceGrid.ActiveRow) 'Scroll to the bottom
        End If
        Call TotalInvoice()
    End Sub

    ''' <summary>
    ''' Runs the same caption and recorded-flag checks as the Cancel button.
    ''' </summary>
    Private Sub CancelSaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelSaleToolStripMenuItem.Click
        btnCancelSale_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A positive POSInvoiceID after the list dialog loads that invoice read-only; the caption
    ''' "Clear Screen" makes Cancel only reset the screen.
    ''' </summary>
    Private Sub RePrintInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RePrintInvoiceToolStripMenuItem.Click


        POSInvList.Text = "Select Invoice to Reprint"

        POSInvList.ShowDialog()
        POSInvList.Dispose()

        If POSInvoiceID > 0 Then
            Call LoadAccount()
            Call LoadInvoice()

            btnFindCustomer.Enabled = False
            btnProductLookup.Enabled = False
            btnEnterPayment.Enabled = False
            btnOnAccount.Enabled = False
            btnCancelSale.Text = "Clear Screen"
            btnCancelSale.Enabled = True
            btnPrintInvoice.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Same loading as reprint, but shows the Delete button in place of Print; that button acts on
    ''' POSInvoiceID.
    ''' </summary>
    Private Sub DeleteInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteInvoiceToolStripMenuItem.Click


        POSInvList.Text = "Select Invoice to Delete"

        POSInvList.ShowDialog()
        POSInvList.Dispose()

        If POSInvoiceID > 0 Then
            Call LoadAccount()
            Call LoadInvoice()

            btnFindCustomer.Enabled = False
            btnProductLookup.Enabled = False
            btnEnterPayment.Enabled = False
            btnOnAccount.Enabled = False
            btnPrintInvoice.Visible = False
            btnCancelSale.Text = "Clear Screen"
            btnCancelSale.Enabled = True
            btnDeleteInvoice.Visible = True
            btnDeleteInvoice.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' After setup, the config and discount are reloaded, replacing any discount typed on this
    ''' screen.
    ''' </summary>
    Private Sub SetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupToolStripMenuItem.Click

        POSSetup.ShowDialog()
        POSSetup.Dispose()

        PConfigTableAdapter.Fill(Me.DB_POS.PConfig, oGlobal.SchID)
        DiscountAmount = Me.DB_POS.PConfig.Rows(0)("DiscAmt")

    End Sub

    Private Sub CloseoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseoutToolStripMenuItem.Click

        POSCloseout.ShowDialog()
        POSCloseout.Dispose()

    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click

        POSReports.ShowDialog()
        POSReports.Dispose()

    End Sub

    Private Sub ProdCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdCode.Enter
        ProdCode.SelectAll()
    End Sub

    ''' <summary>
    ''' Enter runs the lookup at once through the LostFocus handler. Letters, digits, apostrophe,
    ''' hyphen, space and backspace pass through uppercased, and any other key is dropped by turning
    ''' it into Chr(0).
    ''' </summary>
    Private Sub ProdCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProdCode.KeyPress
        If e.KeyChar = vbCr Then 'Carriage Return
            Call ProdCode_LostFocus(sender, e)
        ElseIf Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " _
            Or e.KeyChar = vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        Else
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Turns the typed code into one new invoice line, or opens the product lookup prefilled with
    ''' the typed text when the code isn't found. Blank or two-space text is ignored.
    ''' </summary>
    Private Sub ProdCode_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdCode.LostFocus

        Dim oInventory As New _inventoryManager
        Dim oProduct As New Product
        Dim ColumnSum As Decimal
        Dim NewTaxSum As Decimal

        If ProdCode.Text.Trim.Length > 0 Then

            If oInventory.getProductFromProdCode(ProdCode.Text.Trim, oProduct) Then

                ' Each scan adds a new line of quantity 1; a repeated code becomes a separate row.
                oInvLine.Qty = 1  'Default Issue Qty
                oInvLine.InvID = oProduct.InvID
                oInvLine.ProdCode = oProduct.ProdCode
                oInvLine.Description = oProduct.Description
                If oProduct.OnSale Then
                    oInvLine.Price = oProduct.SalePrice
                Else
                    oInvLine.Price = oProduct.ListPrice
                End If
                ' An amount discount is subtracted and a percent discount is multiplied in, then
                ' the price is rounded: list price 12.00 gives 10.50 with 1.50 off, or 10.80 with
                ' 10% off.
                If chkDiscount.Checked Then
                    If DiscAmount.Checked Then
                        oInvLine.Price = CSng(oInvLine.Price) - DiscountAmount
                    Else
                        oInvLine.Price = CSng(oInvLine.Price) * (1 - DiscountAmount)
                    End If
                    oInvLine.Price = Math.Round(oInvLine.Price, 2)
                End If

                oInvLine.Amount = oInvLine.Price
                oInvLine.Cost = oProduct.AvgCost

                ' Exempt sales get tax flag 0; otherwise the flag comes from the product's
                ' department.
                If chkTaxExempt.Checked Then
                    oInvLine.Tax = 0
                Else
                    oInvLine.Tax = oInventory.getSTaxByDepartment(oProduct.Department)
                End If
                oInvLine.Department = oProduct.Department

                Dim oTrans As New _transManager
                ' Tax is computed on the unit price and then multiplied by the quantity, which is
                ' always 1 here.
                oTrans.CalcTax(oInvLine.Price, oInvLine.Tax, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, oInvLine.ST1, oInvLine.ST2)
                oInvLine.ST1 = oInvLine.ST1 * oInvLine.Qty
                oInvLine.ST2 = oInvLine.ST2 * oInvLine.Qty

                NewTaxSum = oInvLine.ST1 + oInvLine.ST2
                ColumnSum = oInvLine.Qty * oInvLine.Price

                InvLine.Rows.Add(oInvLine.InvID, oInvLine.ProdCode, oInvLine.Description, oInvLine.Qty, oInvLine.Price, ColumnSum, _
                    NewTaxSum, oInvLine.Cost, oInvLine.Tax, oInvLine.Department, oInvLine.ST1, oInvLine.ST2)

                If InvoiceGrid.Rows.Count > 0 Then
                    InvoiceGrid.ActiveRow = InvoiceGrid.Rows(InvoiceGrid.Rows.Count - 1)
                End If

            Else

                ' The lookup dialog is prefilled with the uppercased typed text and its length.
                POSProduct.InvKeys.Text = ProdCode.Text.Trim.ToUpper
                POSProduct.KeyCnt = ProdCode.Text.Trim.Length
                ProdCode.Text = ""

                POSProduct.ShowDialog()
                POSProduct.Dispose()

            End If

            ' The box is reset to two spaces, so focus leaving it next time does not repeat the
            ' lookup.
            Call TotalInvoice()
            ProdCode.Text = "  " 'Position cursor in item code
            ProdCode.Focus()
        End If

    End Sub

    Private Sub ProdCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProdCode.TextChanged


    End Sub

    ''' <summary>
    ''' Toggling exemption changes no existing line; only lines scanned afterwards get flag 0, and
    ''' CompleteSale zeroes all lines of an exempt sale.
    ''' </summary>
    Private Sub chkTaxExempt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTaxExempt.CheckedChanged
        ProdCode.Text = "  " 'Position cursor in item code
        ProdCode.Focus()
    End Sub
End Class

' Builds a transfer of payments, refunds, credit memos and product sales for the current school
' into an IIF file, in two steps driven by buttons. The load handler restores the last transfer
' history and proposes a date range and file name. The print button rebuilds the GLLink table for
' that range and shows or prints it as a Crystal report; it changes no posting status. The post
' button walks the same four sources in the same order, writes each one as a block of IIF lines,
' and marks the rows as posted ('P') so later runs skip them. Both steps filter on the SDate and
' EDate pickers.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO

''' <summary>
''' Form that runs the whole transfer; its dataset DB_GLLink holds the rows both button handlers
''' read.
''' </summary>
Public Class QBTransfer
    ''' <summary>
    ''' Reloads the school's transfer history. The load handler reads the first grid row to find
    ''' where the last transfer ended.
    ''' </summary>
    Private Sub LoadHistGrid()
        GLHistTableAdapter.Fill(DB_GLLink.GLHist, oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' Prepares the form in a fixed order. It scales the controls, points every table adapter at
    ''' the current database, reads the history, sets default dates, and then sets up the transfer
    ''' file path. The path depends on EDate, so EDate must be set first.
    ''' </summary>
    Private Sub QBTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim c As Object
        ' Shrinks fonts only when the scale is below 1; a scale of 1 or more leaves them
        ' unchanged. Only controls placed directly on the form are visited, so controls nested in
        ' containers keep their size.
        If oGlobal.FontScale < 1 Then
            For Each c In Me.Controls
                c.font = New System.Drawing.Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
        End If
        If Not oGlobal.ScreenSize = 1 Then
            Width = Width * oGlobal.ScreenSize
            Height = Height * oGlobal.ScreenSize
        End If
        CenterToParent()
        Text = Application.ProductName & " -Transfer Payments and Income to QuickBooks V" & Application.ProductVersion

        ' Each adapter must share the application's connection string before its first Fill.
        ' Otherwise the fills below would use the connection stored at design time.
        GLHistTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        TransTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        TransPairTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        PInvHdrTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        PInvLinesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        LoadHistGrid()

        ' With no history, the range starts on the first day of the current month. Otherwise it
        ' starts at the end date of the run found in the first grid row, whatever order the fill
        ' query returns.
        If GLHistGrid.Rows.Count = 0 Then
            LastTransfer.Text = "No G/L Transfer Has Been Done."
            SDate.Value = DateSerial(Now.Year, Now.Month, 1)
        Else
            LastTransfer.Text = "Last Transfer was: " & GLHistGrid.Rows(0).Cells("TransDate").Value
            ' Adding zero days leaves the date unchanged, so the new start date equals the
            ' previous run's ToDate.
            SDate.Value = DateAdd(DateInterval.Day, 0, GLHistGrid.Rows(0).Cells("ToDate").Value)
        End If
        EDate.Value = Now.Date
        Show()
        ' Only program code 1 gets a file path. Any other value disables browsing, and the path
        ' box shows a message instead of a path.
        If oGlobal.School.AcctProg = 1 Then 'QuickBooks
            AccountingProgram.Text = "QuickBooks"
            ' An empty saved path leaves just the bare file name, with no folder part. The file
            ' name is "DancWrks" plus the end date as two-digit year, month and day, plus ".iif".
            ' The browse dialog is then opened so the user picks a folder.
            If oGlobal.Computer.AcctLinkPath = "" Then
                AccountingPath.Text = "DancWrks" & Format(EDate.Value, "-yy-MM-dd") & ".iif"
                MsgBox("You must choose a folder to store the transfer file.", MsgBoxStyle.OkOnly, "Choose Folder for Transfer File")
                ' The handler is called directly here. The path box holds no backslash yet, so the
                ' dialog starts in the Documents folder under DBPath.
                btnBrowse_Click(sender, e)
            Else
                ' Keeps the saved path up to and including its last backslash and adds a new dated
                ' file name. The file part of the saved path is dropped.
                AccountingPath.Text = Mid(oGlobal.Computer.AcctLinkPath, 1, InStrRev(oGlobal.Computer.AcctLinkPath, "\")) & "DancWrks" & Format(EDate.Value, "-yy-MM-dd") & ".iif"
            End If
        Else
            AccountingProgram.Text = "No Accounting Program"
            AccountingPath.Text = "No transfer file can be produced."
            btnBrowse.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Lets the user choose where the IIF file goes. The dialog only chooses a name; it writes
    ''' nothing.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        OpenTransferFile.Title = "Select QuickBooks Interchange File Location"
        OpenTransferFile.Filter = "QuickBooks IIF Files|*.iif"
        ' InStrRev returns 0 when the path has no backslash. Mid with length 0 then gives "",
        ' which triggers the Documents fallback below.
        OpenTransferFile.InitialDirectory = Mid(AccountingPath.Text, 1, InStrRev(AccountingPath.Text, "\"))
        If OpenTransferFile.InitialDirectory = "" Then
            OpenTransferFile.InitialDirectory = oGlobal.DBPath + "\Documents"
        End If
        OpenTransferFile.FileName = "DancWrks" & Format(EDate.Value, "-yy-MM-dd") & ".iif"
        OpenTransferFile.AddExtension = True
        OpenTransferFile.DefaultExt = "iif"
        ' The file may not exist yet, so only its folder is checked.
        OpenTransferFile.CheckFileExists = False
        OpenTransferFile.CheckPathExists = True
        ' The dialog result is not tested. If the user cancels, FileName keeps the preset bare
        ' name, which has no backslash, so the check below leaves the path box unchanged.
        OpenTransferFile.ShowDialog()

        If OpenTransferFile.FileName.Length > 0 Then
            ' Accepts the choice only when it contains a folder part, so a bare name never
            ' replaces a full path.
            If Microsoft.VisualBasic.Left(OpenTransferFile.FileName, InStrRev(OpenTransferFile.FileName, "\")) <> "" Then
                AccountingPath.Text = OpenTransferFile.FileName
            End If
        End If
    End Sub

    Private Sub TDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDate.ValueChanged
        ' Keeps the folder part and renames the file for the new end date. A bare name with no
        ' backslash stays bare, and the post step relies on that to detect a missing folder.
        AccountingPath.Text = Mid(AccountingPath.Text, 1, InStrRev(AccountingPath.Text, "\")) & "DancWrks" & Format(EDate.Value, "-yy-MM-dd") & ".iif"
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Preview step. It wipes this school's GLLink rows and rebuilds them for the date range from
    ''' four sources: payments, refunds, credit memos or voids, and product invoices. It then
    ''' reports on them and enables the post step. Each addGLLink call gets a section code in its
    ''' second argument: 1–2 for payments, 4–5 for refunds, 3 for credit memos and 6–9 for product
    ''' sales. Trans and invoice statuses are left untouched.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim MyTransManager As New _transManager
        Dim MyPymtTransManager As New _transManager
        Dim GL As New GLManager
        Dim MyChgTrans As New Trans
        Dim BAcct As String = oGlobal.School.BankAcct
        Dim CDAcct As String = oGlobal.School.CustDepAcct
        Dim ARAcct As String = oGlobal.School.ARAcct
        Dim RFAcct As String = oGlobal.School.RefundAcct
        Dim DAcct As String = oGlobal.School.DiscountAcct
        Dim ChgAcct, ChgDesc, InvDesc As String
        Dim TypeNo As Integer = 0

        ' Disables step 1 and this button so the run cannot be started twice while DoEvents lets
        ' the form repaint.
        UseWaitCursor = True
        Step1.Enabled = False
        btnPrint.Enabled = False
        Processing.Visible = True
        ProgressBar1.Value = 1
        ProgressBar1.Visible = True
        ' RecCount holds the running count as text. Each section parses it with CInt and writes it
        ' back after every record.
        RecCount.Text = "0"   'Users will only see the last run.

        ' GLLink keeps only the latest preview. Earlier rows for this school are deleted before
        ' new ones are added.
        GL.deleteGLLink(oGlobal.SchID)
        ' Clears leftover 'T' marks first. During this run, pairs handled by the payment and
        ' refund sections are marked 'T', so the later FillByStatus("N") skips them and does not
        ' count them a second time as credit memos. The same reset runs again after the last
        ' section, so the preview leaves every pair pending for the post step.
        ExecQuery("UPDATE TransPair Set Status='N' Where Status='T' and SchID=" & oGlobal.SchID)

        '**********************CASH PAYMENT TRANSFERS*******************
        TransTableAdapter.Fill(DB_GLLink.Trans, "P", "N", oGlobal.SchID)
        'Now for each Payment transaction with a pending transaction Pair
        For Each oRow As DB_GLLink.TransRow In DB_GLLink.Trans
            ' The database query only filters on type, status and school, so the date range is
            ' applied here. DateValue drops the time, which makes both ends of the range
            ' inclusive.
            If SDate.Value <= DateValue(oRow.TDate) And DateValue(oRow.TDate) <= EDate.Value Then
                ' Maps the payment kind to a type number passed with the bank entry. Every kind
                ' other than "$", "C" and "O", including blank, falls to 3.
                Select Case oRow.Kind
                    Case "$"
                        TypeNo = 1  'Cash
                    Case "C"
                        TypeNo = 2  'Check
                    Case "O"
                        TypeNo = 4  'Money Order
                    Case Else
                        TypeNo = 3  ' ACH and Other
                End Select
                'Debit the Cash Transfer Account, (Always Negative: Money goes out)
                GL.addGLLink(oGlobal.SchID, 1, oRow.AcctID, oRow.TDate, BAcct, oRow.TDesc, Math.Abs(oRow.Amount), TypeNo, "Cash Transfer Account", oRow.TID)

                'Credit the Income Account for any open amount, (Increases Liability: Probably plus)
                If Math.Abs(oRow("Balance")) > 0.009 Then
                    ' An unapplied amount smaller than one cent is ignored. For example, a balance
                    ' of 0.004 adds no entry and 0.01 does. The balance keeps its sign.
                    GL.addGLLink(oGlobal.SchID, 2, oRow.AcctID, oRow.TDate, CDAcct, "Open Balance", oRow.Balance, 0, "Customer Deposit Account", oRow.TID)
                End If

                'Now for each pending transaction pair that represents funds spent or refunded
                TransPairTableAdapter.FillbyPmtID(DB_GLLink.TransPair, oRow.TID)
                ' Each pair links this payment to a charge it paid. The charge's account is chosen
                ' in this order: a POS charge goes to A/R, then sales tax 1, then sales tax 2,
                ' otherwise the charge's own GL number.
                For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
                    'First update the status of this item in the Trans table
                    MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                    If MyChgTrans.POSTrans = True Then
                        ChgAcct = ARAcct
                        ChgDesc = "Accounts Receivable Account"
                    ElseIf xRow.STax = 1 Then
                        ChgAcct = oGlobal.School.ST1Acct
                        ChgDesc = oGlobal.School.ST1Desc
                    ElseIf xRow.STax = 2 Then
                        ChgAcct = oGlobal.School.ST2Acct
                        ChgDesc = oGlobal.School.ST2Desc
                    Else
                        ChgAcct = MyChgTrans.GLNo
                        ChgDesc = ""
                    End If
                    'Debit the Liability Account for the amount transferred. (Always negative)
                    'Debit the Customer Deposit Account for amount spent. (Always negative)
                    GL.addGLLink(oGlobal.SchID, 2, oRow.AcctID, xRow.PDate, ChgAcct, MyChgTrans.TDesc, -xRow.Amount, 0, ChgDesc, xRow.ChgID)
                    'And update the transaction status of transaction pair.
                    MyTransManager.updateTransPairStatus(xRow.ChgID, oRow.TID, "T")
                Next
                'Set Progress Bar
                RecCount.Text = CInt(RecCount.Text) + 1
                ' The bar wraps every 100 records. The 250th record sets it to 50, and the 100th
                ' sets it to 0.
                ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                ' Lets the form repaint during the long loop. The buttons were disabled above, so
                ' they cannot be clicked again meanwhile.
                Application.DoEvents()
            End If
        Next
        ' Refills the same Trans table with refund rows ("R"), replacing the payment rows just
        ' processed.
        TransTableAdapter.Fill(DB_GLLink.Trans, "R", "N", oGlobal.SchID)
        '*****************************REFUND TRANSFERS******************************
        For Each oRow As DB_GLLink.TransRow In DB_GLLink.Trans
            'For Dates in Specified Range
            If SDate.Value <= DateValue(oRow.TDate) And DateValue(oRow.TDate) <= EDate.Value Then
                ' Refunds carry no payment type, so the type number is reset from the last
                ' payment.
                TypeNo = 0
                'Credit the Refund Account, (Always Positive: Money comes in)
                GL.addGLLink(oGlobal.SchID, 4, oRow.AcctID, oRow.TDate, RFAcct, oRow.TDesc, oRow.Amount, TypeNo, "Customer Refund Account", oRow.TID)

                'Now for each pending transaction pair
                TransPairTableAdapter.FillByChgID(DB_GLLink.TransPair, oRow.TID)
                ' Pairs are looked up by charge ID for refunds, unlike payments, which use the
                ' payment ID. Each pair found is marked 'T' with its own payment ID.
                For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
                    'First update the transaction pairing table
                    MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                    If MyChgTrans.POSTrans = True Then
                        ChgAcct = ARAcct
                        ChgDesc = "Accounts Receivable Account"
                    ElseIf xRow.STax = 1 Then
                        ChgAcct = oGlobal.School.ST1Acct
                        ChgDesc = oGlobal.School.ST1Desc
                    ElseIf xRow.STax = 2 Then
                        ChgAcct = oGlobal.School.ST2Acct
                        ChgDesc = oGlobal.School.ST2Desc
                    Else
                        ChgAcct = MyChgTrans.GLNo
                        ChgDesc = ""
                    End If
                    'Debit the Liability Account for the CR.CHG. amount refunded. (Always Positive)
                    GL.addGLLink(oGlobal.SchID, 5, oRow.AcctID, xRow.PDate, ChgAcct, oRow.TDesc, Math.Abs(xRow.Amount), 0, ChgDesc, xRow.ChgID)
                    'And update the transaction status of transaction pair.
                    MyTransManager.updateTransPairStatus(xRow.ChgID, xRow.PmtID, "T")
                Next
                'Set Progress Bar
                RecCount.Text = CInt(RecCount.Text) + 1
                ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                Application.DoEvents()
            End If
        Next

        '**********************CREDIT MEMO/VOID TRANSFERS*******************
        TransPairTableAdapter.FillByStatus(DB_GLLink.TransPair, "N")
        ' Only pairs still at 'N' reach this point: those not marked 'T' by the two sections
        ' above. Each becomes two entries of equal size and opposite sign. For example, an amount
        ' of 40 gives -40 to the customer deposit account and +40 to the charge's account.
        For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
            If SDate.Value <= DateValue(xRow.PDate) And DateValue(xRow.PDate) <= EDate.Value Then
                'Debit the Customer Deposit Account (Always negative)
                GL.addGLLink(oGlobal.SchID, 3, xRow.AcctID, xRow.PDate, CDAcct, "Transfer from Cust Dep", -xRow.Amount, 0, "Customer Deposit Account", xRow.PmtID)

                'Credit the Income of related transactions (Always Positive)
                MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                ' Here the POS flag comes from the pair row, not from the loaded charge as in the
                ' sections above.
                If xRow.POSTrans Then
                    InvDesc = "Apply to A/R Account"
                    ChgAcct = ARAcct
                    ChgDesc = "Accounts Receivable Account"
                Else
                    ' The description is cut to 25 characters, so a long charge description loses
                    ' its end.
                    InvDesc = Mid("Apply to " & MyChgTrans.TDesc, 1, 25)
                    If xRow.STax = 1 Then
                        ChgAcct = oGlobal.School.ST1Acct
                        ChgDesc = oGlobal.School.ST1Desc
                    ElseIf xRow.STax = 2 Then
                        ChgAcct = oGlobal.School.ST2Acct
                        ChgDesc = oGlobal.School.ST2Desc
                    Else
                        ChgAcct = MyChgTrans.GLNo
                        ChgDesc = ""
                    End If
                End If

                GL.addGLLink(oGlobal.SchID, 3, xRow.AcctID, xRow.PDate, ChgAcct, InvDesc, xRow.Amount, 0, ChgDesc, xRow.ChgID)
                'Set Progress Bar
                RecCount.Text = CInt(RecCount.Text) + 1
                ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                Application.DoEvents()
            End If
        Next

        '**********************PRODUCT SALES TRANSFERS*******************
        PInvHdrTableAdapter.Fill(DB_GLLink.PInvHdr, "N")
        ' Declared outside the loop; it holds the invoice total passed as the A/R amount.
        Dim PInvDisc As Decimal
        For Each oRow As DB_GLLink.PInvHdrRow In DB_GLLink.PInvHdr
            ' Invoice dates are compared without DateValue, so a time stored on InvDate can place
            ' an invoice on EDate outside the range.
            If SDate.Value <= oRow.InvDate And oRow.InvDate <= EDate.Value Then
                PInvDisc = oRow.InvTotal
                'Debit the Accounts Recievable account, (Always positive)
                GL.addGLLink(oGlobal.SchID, 6, oRow.AcctID, oRow.InvDate, ARAcct, "POS Invoice # " & oRow.InvoiceID.ToString, PInvDisc, 0, "Accounts Receivable Account", oRow.PmtID)

                'Debit the Accounts Receivable Account for Discount (Always Negative)
                If oRow.Discount <> 0 Then
                    ' The discount is passed with its stored sign; the tax lines below are
                    ' negated.
                    GL.addGLLink(oGlobal.SchID, 7, oRow.AcctID, oRow.InvDate, DAcct, "POS Discount", oRow.Discount, 0, "Discount Account", oRow.PmtID)
                End If

                'Debit the Account Receivable Account for Sales Tax  (Always Negative)
                If oRow.ST1 <> 0 Then
                    ' Each sales tax is entered only when it is non-zero, negated, against that
                    ' tax's own account.
                    GL.addGLLink(oGlobal.SchID, 7, oRow.AcctID, oRow.InvDate, oGlobal.School.ST1Acct, oGlobal.School.ST1Desc, -oRow.ST1, 0, oGlobal.School.ST1Desc, oRow.PmtID)
                End If
                If oRow.ST2 <> 0 Then
                    GL.addGLLink(oGlobal.SchID, 7, oRow.AcctID, oRow.InvDate, oGlobal.School.ST2Acct, oGlobal.School.ST2Desc, -oRow.ST2, 0, oGlobal.School.ST2Desc, oRow.PmtID)
                End If

                'For each item, credit the income and GOGs accounts
                PInvLinesTableAdapter.Fill(DB_GLLink.PInvLines, oRow.InvoiceID)
                ' For each invoice line the department supplies three GL accounts: sales, cost and
                ' inventory.
                Dim SalesGL, CostGL, InvGL, GLDesc As String
                For Each iRow As DB_GLLink.PInvLinesRow In DB_GLLink.PInvLines
                    ' A line whose department has no row falls back to the row named "None". The
                    ' code expects that row to exist, because row 0 is read right after.
                    InvDepartmentTableAdapter.FillByDept(DBaseINDataSet.InvDepartment, iRow.Department)
                    If DBaseINDataSet.InvDepartment.Rows.Count = 0 Then
                        InvDepartmentTableAdapter.FillByDept(DBaseINDataSet.InvDepartment, "None")
                    End If
                    SalesGL = DBaseINDataSet.InvDepartment(0).Item("SalesGLNo")
                    CostGL = DBaseINDataSet.InvDepartment(0).Item("CostGLNo")
                    InvGL = DBaseINDataSet.InvDepartment(0).Item("InvGLNo")
                    GLDesc = DBaseINDataSet.InvDepartment(0).Item("Description")
                    ' A quantity of zero or less marks a return. Its description gets a "Return-"
                    ' prefix before being cut to 25 characters.
                    If iRow.Qty > 0 Then
                        InvDesc = Mid(iRow.Description, 1, 25)
                    Else
                        InvDesc = Mid("Return-" & iRow.Description, 1, 25)
                    End If
                    'Credit the Sales Account
                    GL.addGLLink(oGlobal.SchID, 7, oRow.AcctID, oRow.InvDate, SalesGL, InvDesc, -iRow.Amount, 0, Mid("Sales -" & GLDesc, 1, 30), oRow.PmtID)
                    'Debit the COGS Account
                    If iRow.Cost > 0 Then
                        ' Cost entries are made only for a positive unit cost. For example,
                        ' quantity 2 at cost 3.50 puts 7.00 in COGS and -7.00 in inventory. A
                        ' return of quantity -1 at cost 5 reverses this: -5 in COGS and +5 in
                        ' inventory.
                        GL.addGLLink(oGlobal.SchID, 8, oRow.AcctID, oRow.InvDate, CostGL, InvDesc, iRow.Cost * iRow.Qty, 0, Mid("COGS -" & GLDesc, 1, 30), oRow.PmtID)
                        'Credit the Inventory Account
                        GL.addGLLink(oGlobal.SchID, 9, oRow.AcctID, oRow.InvDate, InvGL, InvDesc, -iRow.Cost * iRow.Qty, 0, Mid("Inventory -" & GLDesc, 1, 30), oRow.PmtID)
                    End If
                Next
                'Set Progress Bar
                RecCount.Text = CInt(RecCount.Text) + 1
                ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                Application.DoEvents()
            End If
        Next

        'And update the transaction status of all pending transaction pairs to transferred.
        ExecQuery("UPDATE TransPair Set Status='N' Where Status='T' and SchID=" & oGlobal.SchID)
        ' The 'T' marks were reverted just above, so nothing in this handler has changed any
        ' status that the post step reads.
        UseWaitCursor = False
        Processing.Visible = False
        ProgressBar1.Visible = False

        'Need a summary Report.
        If CInt(RecCount.Text) = 0 Then
            ' With nothing in range, the controls are re-enabled and the handler exits. No report
            ' is shown and step 2 stays hidden.
            MsgBox("There were no payments in the" & Chr(13) & "specified date range to transfer.", vbInformation, "QuickBooks Transfer")
            Step1.Enabled = True
            btnPrint.Enabled = True
            Exit Sub
        End If

        ' Step 1 turns black once the preview has produced records.
        Step1.ForeColor = System.Drawing.Color.Black

        'Print the Cash Transfer Journal
        Dim newrpt As New ReportDocument
        Dim pSetting As New System.Drawing.Printing.PrinterSettings
        Dim pageSettings As New System.Drawing.Printing.PageSettings
        Dim pdialog As New System.Windows.Forms.PrintDialog
        UseWaitCursor = True
        ' The report reads the GLLink table just rebuilt. The selection formula limits it to this
        ' school, and the two dates are passed as report parameters.
        newrpt.Load(oGlobal.ReportPath & "GlLink.rpt")
        oGlobal.SetDBLogonForReport(newrpt)
        newrpt.RecordSelectionFormula = "{GLLink.SchID}=" & oGlobal.SchID
        newrpt.SetParameterValue("SDate", SDate.Value)
        newrpt.SetParameterValue("EDate", EDate.Value)
        ' Yes opens the viewer; No opens the printer dialog.
        If MsgBox("Display or Print Report?" & Chr(13) & _
            "Click 'Yes' to Display" & Chr(13) & _
            "Click 'No' to Print", vbQuestion + vbYesNo, "Display / Print Report") = vbYes Then
            ReportDisplay.ShowReport(newrpt)
        Else
            ' Printing errors are shown as a message instead of ending the handler. A
            ' ThreadAbortException is caught and ignored.
            Try
                pdialog.AllowSelection = True
                pdialog.AllowSomePages = True
                If pdialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    pSetting = pdialog.PrinterSettings
                    pageSettings = pdialog.PrinterSettings.DefaultPageSettings
                    ' The user's printer and its default page settings are used. The third
                    ' argument, False, turns collation off.
                    newrpt.PrintToPrinter(pSetting, pageSettings, False)
                End If
            Catch tae As Threading.ThreadAbortException
            Catch ex As Exception
                MsgBox(ex.Message, vbInformation, "Report Error")
            Finally
                ' The report is disposed only in the print path. The display path passes it to the
                ' viewer instead.
                newrpt.Dispose()
            End Try
        End If
        ' The post step opens here, whether the report was displayed, printed, or the printer
        ' dialog was cancelled.
        Step2.Visible = True
        btnPostTransactions.Enabled = True
        UseWaitCursor = False
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Posting step. It writes the IIF file and marks rows as posted, in the same section order and
    ''' date filter as the preview. Because posted rows change from 'N' to 'P', they drop out of
    ''' every later fill that selects 'N'. The file is opened before any status is changed, so a
    ''' write-access failure leaves the data untouched.
    ''' </summary>
    Private Sub btnPostTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostTransactions.Click
        Dim DF As String = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        ' IIF dates follow the local short date pattern, reduced to two orders. A pattern starting
        ' with "d" gives "dd/MM/yyyy"; any other, such as "yyyy-MM-dd", gives "MM/dd/yyyy".
        If Microsoft.VisualBasic.Left(DF, 1).ToLower = "d" Then DF = "dd/MM/yyyy" Else DF = "MM/dd/yyyy"
        If MsgBox("Do you want to transfer these" & Chr(13) & _
            "Payments and Charges to QuickBooks?", vbQuestion + vbYesNo, "Transfer to QuickBooks") = vbYes Then
            ' A path box that equals the bare dated name means no folder was ever chosen. After
            ' the user confirms, the file is placed directly under DBPath.
            If AccountingPath.Text = "DancWrks" & Format(EDate.Value, "-yy-MM-dd") & ".iif" Then
                If MsgBox("No path specified for Transfer File. " & _
                    " Setting Transfer Path to:" & vbCr & vbCr & oGlobal.DBPath & "\" & AccountingPath.Text, _
                    vbOKCancel, "Setting Transfer Path") = vbCancel Then Exit Sub
                AccountingPath.Text = oGlobal.DBPath & "\" & AccountingPath.Text
            End If
            ' Only an existing file prompts for overwrite; the writer below replaces its contents
            ' rather than appending.
            If My.Computer.FileSystem.FileExists(AccountingPath.Text) Then
                If MsgBox("This will overwrite your previous transfer file" & vbCr & AccountingPath.Text & vbCr & _
                                   "please be sure that you have imported it into QuickBooks." & vbCr & vbCr & _
                                    "Do you want to continue?", vbQuestion + vbYesNo, "Transfer to QuickBooks") = vbNo Then Exit Sub
            End If

            Dim TransferFile As StreamWriter
            Try
                ' Any failure to open the file stops the post with a message and leaves every
                ' status unchanged.
                TransferFile = My.Computer.FileSystem.OpenTextFileWriter(AccountingPath.Text, False)
            Catch ex As Exception
                MsgBox("You do not have write access to: " & AccountingPath.Text & vbCr & _
                       "Please click the 'Browse' button to change" & vbCr & _
                       "the location of the Accounting Program Transfer File.", vbInformation, "No Write Access")
                Exit Sub
            End Try
            btnPostTransactions.Enabled = False
            ProgressBar1.Maximum = 100
            ProgressBar1.Visible = True
            Processing.Visible = True

            Dim MyTransManager As New _transManager
            Dim MyPymtTransManager As New _transManager
            Dim MyAcctManager As New _accountManager
            Dim MyChgTrans As New Trans
            Dim BAcct As String = oGlobal.School.BankAcct
            Dim CDAcct As String = oGlobal.School.CustDepAcct
            Dim ARAcct As String = oGlobal.School.ARAcct
            Dim RFAcct As String = oGlobal.School.RefundAcct
            Dim DAcct As String = oGlobal.School.DiscountAcct
            Dim FName, LName, SurName, [CDate], MDate, Amount, PayRef, PayDesc, DocNo, ChgAcct, InvDesc, PayMeth As String
            Dim HdrWritten As Boolean = False
            FName = ""
            LName = ""
            SurName = ""
            PayMeth = ""

            ' Assigning 0 to Text stores "0", so CInt can parse the count the same way as in the
            ' preview.
            RecCount.Text = 0

            ' Clears any 'T' marks left by an interrupted preview, so every unposted pair is seen
            ' as 'N' again.
            ExecQuery("UPDATE TransPair Set Status='N' Where Status='T' and SchID=" & oGlobal.SchID)
            TransTableAdapter.Fill(DB_GLLink.Trans, "P", "N", oGlobal.SchID)
            For Each oRow As DB_GLLink.TransRow In DB_GLLink.Trans
                If SDate.Value <= DateValue(oRow.TDate) And DateValue(oRow.TDate) <= EDate.Value Then
                    'Get payee name
                    MyAcctManager.GetAcctName(oRow.AcctID, FName, LName, SurName)
                    'Get Amount as String
                    Amount = Format(Math.Abs(oRow.Amount), "####0.00")
                    ' Rows with no check number use the fixed reference "Pmt" as the document
                    ' number.
                    If IsDBNull(oRow.ChkNo) Then
                        PayRef = "Pmt"
                    Else
                        PayRef = oRow.ChkNo
                    End If
                    ' Descriptions are wrapped in double quotes so commas in them do not split the
                    ' comma-separated fields.
                    PayDesc = Chr(34) & Trim(oRow.TDesc) & Chr(34)
                    'Get PayMethod Text based on transaction Kind
                    Select Case oRow.Kind
                        Case "$"
                            PayMeth = "Cash"
                        Case "C"
                            PayMeth = "Check"
                        Case "A"
                            PayMeth = "American Express"
                        Case "D"
                            PayMeth = "Discover"
                        Case "B"
                            PayMeth = "Diners Club"
                        Case "M"
                            PayMeth = "Master Card"
                        Case "V"
                            PayMeth = "Visa"
                        Case Else
                            PayMeth = "Other"
                    End Select

                    ' Uses the date order chosen at the start of this handler.
                    [CDate] = Format(oRow.TDate, DF)
                    ''BANKING ENTRIES FOR QUICKBOOKS 2016

                    TransferFile.WriteLine("!CUST,NAME,FIRSTNAME,LASTNAME")
                    ' Each payment writes its own header lines and customer record before its
                    ' transaction. The first name is written unquoted; the last name and surname
                    ' are quoted.
                    TransferFile.WriteLine("CUST," & FName & "," & Chr(34) & LName & Chr(34) & "," & Chr(34) & SurName & Chr(34))
                    TransferFile.WriteLine("!TRNS,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM,MEMO,CLEAR,TOPRINT,PAYMETH")
                    TransferFile.WriteLine("!SPL,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM,MEMO,CLEAR")
                    TransferFile.WriteLine("!ENDTRNS")
                    ' The bank line carries the payment's absolute amount. The split lines below
                    ' carry negative amounts, so the block sums to zero when the pairs plus the
                    ' open balance make up the payment.
                    TransferFile.WriteLine("TRNS,CASH SALE," & [CDate] & "," & BAcct & "," & FName & "," & Amount & "," & PayRef & "," & PayDesc & ",N,N," & PayMeth)

                    ' The same one-cent threshold as the preview. The payment ID is written in the
                    ' document number column.
                    If Math.Abs(oRow.Balance) > 0.009 Then
                        Amount = Format(oRow.Balance, "####0.00")
                        MDate = oRow.TID
                        TransferFile.WriteLine("SPL,CASH SALE," & [CDate] & "," & CDAcct & "," & FName & "," & Amount & "," & MDate & ",Customer Deposit,N")

                    End If

                    TransPairTableAdapter.FillbyPmtID(DB_GLLink.TransPair, oRow.TID)
                    For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
                        MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                        InvDesc = Chr(34) & Trim(MyChgTrans.TDesc) & Chr(34)
                        [CDate] = Format(xRow.PDate, DF)
                        ' Applied amounts are always written as negative, whatever sign is stored.
                        Amount = Format(-Math.Abs(xRow.Amount), "####0.00")
                        ' The document number column gets the POS invoice number for POS charges
                        ' and the charge ID for all others.
                        If MyChgTrans.POSTrans = True Then
                            ChgAcct = ARAcct
                            MDate = MyChgTrans.POSInv.ToString
                        Else
                            If xRow.STax = 1 Then
                                ChgAcct = oGlobal.School.ST1Acct
                            ElseIf xRow.STax = 2 Then
                                ChgAcct = oGlobal.School.ST2Acct
                            Else
                                ChgAcct = MyChgTrans.GLNo
                            End If
                            MDate = xRow.ChgID.ToString
                        End If
                        TransferFile.WriteLine("SPL,CASH SALE," & [CDate] & "," & ChgAcct & "," & FName & "," & Amount & "," & MDate & "," & InvDesc & ",N")
                        ' Only charges of type "C" are marked posted here; the pair itself is
                        ' marked posted in every case.
                        If MyChgTrans.Type = "C" Then
                            MyTransManager.updateTransStatus(xRow.ChgID, xRow.AcctID, "P")
                        End If
                        MyTransManager.updateTransPairStatus(xRow.ChgID, oRow.TID, "P")
                    Next
                    ' Closes this payment's transaction block before the payment itself is marked
                    ' posted.
                    TransferFile.WriteLine("ENDTRNS")
                    MyTransManager.updateTransStatus(oRow.TID, oRow.AcctID, "P")
                    'Set Progress Bar
                    RecCount.Text = CInt(RecCount.Text) + 1
                    ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                    Application.DoEvents()
                End If
            Next

            '***************************************REFUND TRANSFERS******************************************
            TransTableAdapter.Fill(DB_GLLink.Trans, "R", "N", oGlobal.SchID)
            For Each oRow As DB_GLLink.TransRow In DB_GLLink.Trans
                'For Dates in Specified Range
                If SDate.Value <= DateValue(oRow.TDate) And DateValue(oRow.TDate) <= EDate.Value Then
                    MyAcctManager.GetAcctName(oRow.AcctID, FName, LName, SurName)              'Get payee name
                    ' The refund amount is written with its stored sign. The split lines below use
                    ' absolute values.
                    Amount = Format(oRow.Amount, "####0.00")                                   'Get Amount as String
                    ' The refund's own POS flag picks the document number: the POS invoice for a
                    ' POS refund, otherwise the refund ID.
                    If oRow.POSTrans = True Then
                        ChgAcct = ARAcct
                        MDate = oRow.POSInv.ToString
                    Else
                        ChgAcct = oRow.GLNo
                        MDate = oRow.TID.ToString
                    End If
                    InvDesc = Chr(34) & Trim(oRow.TDesc) & Chr(34)
                    [CDate] = Format(oRow.TDate, DF)
                    TransferFile.WriteLine("!CUST,NAME,FIRSTNAME,LASTNAME")
                    TransferFile.WriteLine("CUST," & FName & "," & Chr(34) & LName & Chr(34) & "," & Chr(34) & SurName & Chr(34))
                    TransferFile.WriteLine("!TRNS,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM,MEMO,CLEAR,TOPRINT")
                    TransferFile.WriteLine("!SPL,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM,MEMO,CLEAR,QNTY")
                    TransferFile.WriteLine("!ENDTRNS")
                    ' The trailing ",N,N" fill the CLEAR and TOPRINT columns; there is no payment
                    ' method column for refunds.
                    TransferFile.WriteLine("TRNS,CASH REFUND," & [CDate] & "," & RFAcct & "," & FName & "," & Amount & "," & MDate & "," & InvDesc & ",N,N")
                    ' As in the preview, refund pairs are found by charge ID and marked using each
                    ' pair's own payment ID.
                    TransPairTableAdapter.FillByChgID(DB_GLLink.TransPair, oRow.TID)
                    For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
                        MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                        [CDate] = Format(xRow.PDate, DF)
                        Amount = Format(Math.Abs(xRow.Amount), "####0.00")
                        InvDesc = Chr(34) & Trim(MyChgTrans.TDesc) & Chr(34)
                        If MyChgTrans.POSTrans = True Then
                            ChgAcct = ARAcct
                            MDate = MyChgTrans.POSInv.ToString
                        Else
                            If xRow.STax = 1 Then
                                ChgAcct = oGlobal.School.ST1Acct
                            ElseIf xRow.STax = 2 Then
                                ChgAcct = oGlobal.School.ST2Acct
                            Else
                                ChgAcct = MyChgTrans.GLNo
                            End If

                            MDate = xRow.ChgID.ToString
                        End If
                        TransferFile.WriteLine("SPL,CASH REFUND," & [CDate] & "," & ChgAcct & "," & FName & "," & Amount & "," & MDate & "," & InvDesc & ",N")
                        ' The pair is marked 'P', so the credit memo section below no longer finds
                        ' it at 'N'.
                        MyTransManager.updateTransPairStatus(xRow.ChgID, xRow.PmtID, "P")
                    Next
                    ' The refund is marked posted before its block is closed; it does not change
                    ' the lines already written.
                    MyTransManager.updateTransStatus(oRow.TID, oRow.AcctID, "P")
                    TransferFile.WriteLine("ENDTRNS")
                    'Set Progress Bar
                    RecCount.Text = CInt(RecCount.Text) + 1
                    ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                    Application.DoEvents()
                End If
            Next

            '**************************************CREDIT MEMO/VOID TRANSFERS*******************************
            HdrWritten = False
            TransPairTableAdapter.FillByStatus(DB_GLLink.TransPair, "N")
            For Each xRow As DB_GLLink.TransPairRow In DB_GLLink.TransPair
                ' Pairs reaching this section were not used by any payment or refund above,
                ' because those were marked 'P'.
                If SDate.Value <= DateValue(xRow.PDate) And DateValue(xRow.PDate) <= EDate.Value Then
                    MyPymtTransManager.getTransFromID(xRow.ChgID, MyChgTrans)
                    MyAcctManager.GetAcctName(xRow.AcctID, FName, LName, SurName)              'Get payee name
                    [CDate] = Format(xRow.PDate, DF)                                            'Get Correct Date Format
                    Amount = Format(xRow.Amount, "####0.00")                                   'Get Amount as String
                    ' Each memo becomes one transaction of two lines with opposite amounts. For
                    ' example, 40 gives "40.00" on the deposit line and "-40.00" on the charge
                    ' line.
                    Dim NegAmount As String = Format(-xRow.Amount, "####0.00")                'Get -Amount as String
                    DocNo = xRow.PmtID.ToString                                                'DocNo as String
                    Dim StxNo As String = xRow.ChgID.ToString
                    If xRow.POSTrans = True Then
                        ChgAcct = ARAcct
                    Else
                        If xRow.STax = 1 Then
                            ChgAcct = oGlobal.School.ST1Acct
                        ElseIf xRow.STax = 2 Then
                            ChgAcct = oGlobal.School.ST2Acct
                        Else
                            ChgAcct = MyChgTrans.GLNo
                        End If
                    End If

                    ' All credit memo blocks share one shortened column layout, so its header is
                    ' written only before the first memo.
                    If Not HdrWritten Then
                        TransferFile.WriteLine("!TRNS,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM")
                        TransferFile.WriteLine("!SPL,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM")
                        TransferFile.WriteLine("!ENDTRNS")
                        HdrWritten = True
                    End If

                    'Debit the Customer Deposit Account for complete Amount Paid (Always negative)
                    TransferFile.WriteLine("TRNS,GENERAL JOURNAL," & [CDate] & "," & CDAcct & "," & FName & "," & Amount & "," & DocNo)
                    'Credit the Income of related transactions (Always Positive)
                    TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & ChgAcct & "," & FName & "," & NegAmount & "," & StxNo)
                    ' The charge and the pair are both marked posted after the block is written.
                    TransferFile.WriteLine("ENDTRNS")

                    'Update the Trans & transPair Table
                    MyTransManager.updateTransStatus(xRow.ChgID, xRow.AcctID, "P")
                    MyTransManager.updateTransPairStatus(xRow.ChgID, xRow.PmtID, "P")
                    'Set Progress Bar
                    RecCount.Text = CInt(RecCount.Text) + 1
                    ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                    Application.DoEvents()
                End If
            Next

            '***************************************PRODUCT SALES TRANSFERS*******************************
            HdrWritten = False
            ' Reset above, so product sales get their own header before the first invoice, even if
            ' the credit memo header was written.
            PInvHdrTableAdapter.Fill(DB_GLLink.PInvHdr, "N")
            For Each oRow As DB_GLLink.PInvHdrRow In DB_GLLink.PInvHdr
                If SDate.Value <= oRow.InvDate And oRow.InvDate <= EDate.Value Then
                    MyAcctManager.GetAcctName(oRow.AcctID, FName, LName, SurName)               'Get payee name
                    [CDate] = Format(oRow.InvDate, DF)                                            'Format date correctly
                    DocNo = oRow.InvoiceID.ToString                                                'Document No as POS Invoice No.
                    ' The quoted memo is built but never written; the lines below carry the
                    ' invoice ID as the document number instead.
                    InvDesc = Chr(34) & Mid("POS Invoice # " & oRow.InvoiceID.ToString, 1, 25) & Chr(34)
                    Amount = Format(oRow.InvTotal, "####0.00")

                    ' Invoice blocks use the same short layout as credit memos, with a header of
                    ' its own.
                    If Not HdrWritten Then
                        TransferFile.WriteLine("!TRNS,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM")
                        TransferFile.WriteLine("!SPL,TRNSTYPE,DATE,ACCNT,NAME,AMOUNT,DOCNUM")
                        TransferFile.WriteLine("!ENDTRNS")
                        HdrWritten = True
                    End If

                    'Debit the Accounts Recievable account, (Always positive)
                    TransferFile.WriteLine("TRNS,GENERAL JOURNAL," & [CDate] & "," & ARAcct & "," & FName & "," & Amount & "," & DocNo)

                    'Debit the Accounts Receivable Account for Discount (Always Negative)
                    If oRow.Discount <> 0 Then
                        ' Each optional split reuses Amount. The A/R line above has already been
                        ' written with the invoice total.
                        Amount = Format(oRow.Discount, "####0.00")        'Get Amount as String
                        TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & DAcct & "," & FName & "," & Amount & "," & DocNo)
                    End If

                    'Debit the Account Receivable Account for Sales Tax  (Always Negative)
                    If oRow.ST1 <> 0 Then
                        ' Sales tax splits are negated, matching the preview entries.
                        Amount = Format(-oRow.ST1, "####0.00")        'Get Amount as String
                        TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & oGlobal.School.ST1Acct & "," & FName & "," & Amount & "," & DocNo)
                    End If
                    If oRow.ST2 <> 0 Then
                        Amount = Format(-oRow.ST2, "####0.00")        'Get Amount as String
                        TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & oGlobal.School.ST2Acct & "," & FName & "," & Amount & "," & DocNo)
                    End If

                    'For each item, credit the income and GOGs accounts
                    PInvLinesTableAdapter.Fill(DB_GLLink.PInvLines, oRow.InvoiceID)
                    Dim SalesGL, CostGL, InvGL As String
                    For Each iRow As DB_GLLink.PInvLinesRow In DB_GLLink.PInvLines
                        ' Each line is marked posted before its split lines are written. A failure
                        ' partway through therefore leaves earlier lines of the same invoice
                        ' marked 'P'.
                        MyTransManager.updatePInvLineStatus(oRow.InvoiceID, iRow.InvLineNo, "P")
                        InvDepartmentTableAdapter.FillByDept(DBaseINDataSet.InvDepartment, iRow.Department)
                        If DBaseINDataSet.InvDepartment.Rows.Count = 0 Then
                            InvDepartmentTableAdapter.FillByDept(DBaseINDataSet.InvDepartment, "None")
                        End If
                        SalesGL = DBaseINDataSet.InvDepartment(0).Item("SalesGLNo")
                        CostGL = DBaseINDataSet.InvDepartment(0).Item("CostGLNo")
                        InvGL = DBaseINDataSet.InvDepartment(0).Item("InvGLNo")
                        'Credit the Sales Account
                        Amount = Format(-iRow.Amount, "#####0.00")      'Get Amount as String
                        ' Sales are written as negative amounts; a return with a negative amount
                        ' becomes positive.
                        TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & SalesGL & "," & FName & "," & Amount & "," & DocNo)
                        ' Cost splits appear only for a positive unit cost, with quantity times
                        ' cost as the amount. The COGS line is positive and the inventory line
                        ' negative when the quantity is positive.
                        If iRow.Cost > 0 Then
                            'Debit the COGS Account
                            Amount = Format(iRow.Cost * iRow.Qty, "####0.00")
                            TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & CostGL & "," & FName & "," & Amount & "," & DocNo)
                            'Credit the Inventory Account
                            Amount = Format(-iRow.Cost * iRow.Qty, "#####0.00")      'Get Amount as String
                            TransferFile.WriteLine("SPL,GENERAL JOURNAL," & [CDate] & "," & InvGL & "," & FName & "," & Amount & "," & DocNo)
                        End If
                    Next
                    ' One transaction block per invoice covers all its lines; the header is marked
                    ' posted after the block closes.
                    TransferFile.WriteLine("ENDTRNS")
                    MyTransManager.updatePInvHdrStatus(oRow.InvoiceID, "P")
                    RecCount.Text = CInt(RecCount.Text) + 1
                    ProgressBar1.Value = (CInt(RecCount.Text) Mod 100)
                    Application.DoEvents()
                End If
            Next
            'Alls done. Update Processing and AccountsTransferred indicators
            Processing.Visible = False
            ' Fills the bar to 100, the maximum set at the start of posting, since the wrapped
            ' count rarely ends there.
            ProgressBar1.Value = ProgressBar1.Maximum

            'Record history of transfer
            If CInt(RecCount.Text) > 0 Then                          'If no transactions, then don't bother with this.
                ' Only a run that wrote records is added to the history, so the next load starts
                ' at this EDate.
                TransferFile.Close()
                Dim MyGLManager As New GLManager
                ' Stores the range and today's date as a history row, then refills the table the
                ' grid is bound to.
                MyGLManager.addGLHist(oGlobal.SchID, SDate.Value, EDate.Value, Now.Date)
                GLHistTableAdapter.Fill(DB_GLLink.GLHist, oGlobal.SchID)
                LastTransfer.Text = "Last transfer was through: " & Format(EDate.Value, "Short Date")
                MsgBox("The Transfer File is complete." & vbCr & _
                       "Payments and Charges have been marked as posted." & vbCr & _
                       "Please import the Transfer File into QuickBooks.", vbInformation, "QuickBooks Transfer")
            Else
                ' An empty run still leaves the file created or emptied, because it was opened
                ' before any records were read.
                TransferFile.Close()
                MsgBox("There was nothing in the specified date range to transfer.", vbInformation, "QuickBooks Transfer")
            End If

            ' Step 2 is locked after one post, whatever the outcome. A new post needs a new
            ' preview, because the rows just posted no longer appear in the fills.
            Step2.Enabled = False
            Step2.ForeColor = System.Drawing.Color.Black
            Step3.Visible = True
            Step4.Visible = True
            GC.Collect()
        End If
    End Sub
End Class

' Runs a batch credit-card charge over accounts that have stored card tokens. The grid lists
' accounts whose card billing day matches the chosen day. Each row's Amount becomes that account's
' open balance for the chosen charge kind within the date range. Processing charges every row with
' a positive Amount through the EVO sale call, records the payment, spreads it over open charges
' oldest first and logs a result row for the report. The updated grid then drives receipt emailing
' or printing, and the three print buttons reprint the results for the processing date held in
' PDate.
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class ProcessCCards
    ''' <summary>
    ''' Stays False until the form's load handler has set the day list and the billing selector, so
    ''' the change events those settings raise do not refill the grid early.
    ''' </summary>
    Dim isLoaded As Boolean = False
    ''' <summary>
    ''' Processing date passed to the payment report: read from the ccPayment table at load, then
    ''' set to today after a run.
    ''' </summary>
    Dim PDate As DateTime
    ''' <summary>
    ''' Becomes 1 after a right-click on the process or email buttons and is passed to sendEMail;
    ''' nothing in this form sets it back to 0.
    ''' </summary>
    Dim LogFile As Integer = 0

    ''' <summary>
    ''' Refills the account grid for the billing day in CCDateList, but only when EVO is enabled and
    ''' the form has finished loading.
    ''' </summary>
    Private Sub loadAcctGrid()
        If Not isLoaded Then Exit Sub
        If IsNumeric(CCDateList.Text) AndAlso oGlobal.isEVO Then
            ' Index 0 of RecurringBilling selects the monthly token query; any other index uses
            ' the general token query. Both take the day number as their filter.
            If RecurringBilling.SelectedIndex = 0 Then
                ' A failed fill is tried once more with the same arguments; if the second attempt
                ' also fails, the exception goes to the caller.
                Try
                    AccountTableAdapter.FillByCCTokenMonthly(DB_Post.Account, CInt(CCDateList.Text))
                Catch ex As Exception
                    AccountTableAdapter.FillByCCTokenMonthly(DB_Post.Account, CInt(CCDateList.Text))
                End Try
            Else
                Try
                    AccountTableAdapter.FillByCCToken(DB_Post.Account, CInt(CCDateList.Text))
                Catch ex As Exception
                    AccountTableAdapter.FillByCCToken(DB_Post.Account, CInt(CCDateList.Text))
                End Try
            End If
        End If
        ' The label shows the row count after the fill, even when the fill was skipped.
        AccountsTotal.Text = " of " & AccountGrid.Rows.Count & " Accounts"
    End Sub
    ''' <summary>
    ''' Sets each row's Amount to that account's balance for one charge kind between FDate and
    ''' TDate, and sums these into TotalAmt.
    ''' </summary>
    Private Sub loadAcctAmtTotals()
        Dim oTrans As New _transManager
        Dim amt As Single = 0.0
        Dim total As Single = 0.0
        ' The charge kind is the first character of the selected text, which is the same rule
        ' ApplyPayment uses to filter charges.
        Dim chcode As Char = Strings.Left(ChgTypeList.Text, 1)

        If ChgTypeList.SelectedIndex >= 0 And isLoaded Then
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
                amt = oTrans.getChgBal(row.Cells("AcctID").Value, chcode, FDate.Value, TDate.Value)
                ' Writing the cell raises AfterCellUpdate, which sums the whole grid again each
                ' time; the explicit total below then sets the final figure.
                row.Cells("Amount").Value = FormatNumber(amt, 2)
                total += amt
            Next
            TotalAmt.Text = FormatNumber(total, 2)
            If AccountGrid.Rows.Count > 0 Then
                AccountGrid.ActiveRow = AccountGrid.Rows(0)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sizes and titles the form, hides the main menu and fills the day list with 1 to 31. It
    ''' defaults the date range to the current month so far, loads the grid and checks whether an
    ''' earlier run can be reprinted.
    ''' </summary>
    Private Sub ProcessCards_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ctl As Object
        ' Font scaling is applied only when the scale is below 1; larger values leave the designer
        ' fonts unchanged.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next ctl
        End If

        ' Size the form based on the screen resolution
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        MyBase.CenterToParent()

        Me.Text = Application.ProductName & "-Process Credit Card Payments V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog
        AccountsProcessed.Text = "Processed 0 "

        ' The form is shown before the main menu is hidden, so a window stays visible the whole
        ' time.
        Show()
        MainMenu.Hide()

        AccountTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ChgCodeTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        For d As Integer = 1 To 31
            CCDateList.Items.Add(d)
        Next
        CCDateList.SelectedIndex = 0

        ' Load date fields with the beginning of the current month and today
        FDate.Value = DateSerial(Now.Year, Now.Month, 1)
        TDate.Value = Now.Date
        PmtDesc.Text = MonthName(Month(TDate.Value), False) & " Payment"
        RecurringBilling.SelectedIndex = 0

        ' This flag is set only after the day list and billing selector are filled, so their
        ' change handlers skip loading; this single explicit call loads the grid instead.
        isLoaded = True
        loadAcctGrid()
        ' Processing stays disabled until a charge type is chosen, because
        ' ChgTypeList_SelectedIndexChanged is what turns it on.
        btnProcess.Enabled = False
        btnEmailReceipts.Enabled = False
        btnPrintAll.Enabled = False
        Application.DoEvents()

        ' PDate is set to the base date first, and the comparison below uses that same base date
        ' to tell whether a real processing date was read.
        PDate = #01/01/1900#
        PDate = ExecScalarDate("SELECT TOP 1 ProcDate FROM ccPayment WHERE SchID=" & oGlobal.SchID)

        ' DateDiff returns a negative value only when PDate is later than the base date, meaning a
        ' stored ccPayment date exists for this school, so its report can be reprinted.
        If DateDiff(DateInterval.Day, PDate, #01/01/1900#) < 0 Then
            btnPrintAll.Enabled = True
            btnPrintApproved.Enabled = True
            btnPrintDeclined.Enabled = True
            MsgBox("Process Credit Card Payments Report" & vbCr &
                   "for payments processed on " & PDate.ToShortDateString & vbCr &
                   "may be reprinted",
                   vbInformation, "Process Credit Card Payments")
        End If

        ' Setting the text directly shows a prompt without selecting an item, so SelectedIndex
        ' stays -1 and no amounts are loaded yet.
        ChgTypeList.Text = "Select Charge Type to be Paid"
        ChgTypeList.Focus()
    End Sub

    ''' <summary>
    ''' Because every edited cell triggers this handler, TotalAmt always reflects the current Amount
    ''' column, including the amounts written after processing.
    ''' </summary>
    Private Sub AccountGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AccountGrid.AfterCellUpdate
        ' Accumulate payment totals whenever a row value is updated
        Dim total As Single = Nothing
        For Each Row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
            total += CDec(Row.Cells("Amount").Value)
        Next
        TotalAmt.Text = FormatNumber(total, 2)
    End Sub

    Private Sub AccountGrid_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles AccountGrid.CellDataError
        ' A value that cannot be converted is replaced by the cell's previous value, and no error
        ' event or message is raised.
        e.RestoreOriginalValue = True ' deal with this error
        e.RaiseErrorEvent = False
    End Sub

    Private Sub AccountGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AccountGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Masks the card number down to its last four digits and marks expired cards in red.
    ''' </summary>
    Private Sub AccountGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles AccountGrid.InitializeRow
        If e.Row.IsDataRow = True Then
            ' For example, a trailing value ending in 4321 is shown as ....4321.
            e.Row.Cells("CardNo").Value = "...." & Strings.Right(e.Row.Cells("CCTrail").Value, 4)
            ' CCExpire holds the month in its first two characters and the year in its last two.
            ' Putting the year first gives a YYMM number, so numeric order matches time order: a
            ' card expiring in month 11 of year xx becomes xx11. That number is compared with the
            ' current year's last two digits followed by the zero-padded month, so a card counts
            ' as expired only after its expiry month has passed.
            If CInt(Strings.Right(e.Row.Cells("CCExpire").Value, 2) & Strings.Left(e.Row.Cells("CCExpire").Value, 2)) <
                CInt(Strings.Right(Today.Year.ToString, 2) & Today.Month.ToString.PadLeft(2, "0")) Then
                e.Row.Cells("CCExpire").Appearance.ForeColor = Color.Red
                e.Row.Cells("CCExpire").ActiveAppearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Charges each row with a positive Amount, one at a time. Approved charges are posted as
    ''' payments and applied to charges; every attempt, approved or declined, is logged through
    ''' CCManager for the report. Controls are locked for the whole run.
    ''' </summary>
    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Dim merchantNo As String = oGlobal.School.CCMerchantNo     ' merchant id
        Dim oTrans As New _transManager
        Dim oAccount As New _accountManager

        Dim ccMgr As New CCManager  ' Used to write information to ccPayment table
        Dim TotalPayments As Decimal = 0

        Dim ccID As String = ""         ' token
        Dim tnxID As String = ""        ' transaction id used for credit

        Dim appCode As String = ""      ' response info returned from charge
        Dim outDesc As String = ""      ' response from charge to store in DB
        Dim outCode As String = ""      ' response code from charge to store in DB
        Dim outAmt As Decimal = 0   ' amount approved by card issuer
        Dim pmtid As Integer        ' payment id from DB
        Dim loop_cnt As Integer = 0   ' record counter

        Dim acctname As String = ""
        Dim AcctID As Integer
        Dim Amount As Single
        Dim CardNo As String
        Dim ExpDate As String
        Dim ccType As String
        Dim payDesc As String

        If oGlobal.isEVO Then
            ProgressBar.Visible = True
            ProgressBar.Value = 0
            Processing.Visible = True

            PmtDesc.Enabled = False
            ChgTypeList.Enabled = False
            btnProcess.Enabled = False
            btnPrintAll.Enabled = False
            btnPrintApproved.Enabled = False
            btnPrintDeclined.Enabled = False
            btnMainMenu.Enabled = False
            btnEmailReceipts.Enabled = False

            Application.DoEvents()
            ' Clear out any prior work files
            ccMgr.clrCCPayment(oGlobal.SchID)
            oGlobal.isPresent = False
            loop_cnt = 0
            Try
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
                    ' Rows hidden by HideShowAccts are still visited here; only the Amount value
                    ' decides whether a card is charged.
                    If CSng(row.Cells("Amount").Value) > 0 Then
                        ' Select and Activate the current row in the Account Grid
                        AccountGrid.Selected.Rows.Clear()
                        AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                        AccountGrid.ActiveRow = row
                        row.Selected = True
                        Refresh()

                        AcctID = row.Cells("AcctID").Value
                        Amount = row.Cells("Amount").Value
                        ' The stored card reference has a "ccp." prefix, while the sale call gets
                        ' the trailing value without it.
                        CardNo = "ccp." & row.Cells("CCTrail").Value
                        ExpDate = row.Cells("CCExpire").Value
                        acctname = row.Cells("AcctName").Value
                        ccID = row.Cells("CCToken").Value
                        ccType = oAccount.getAcctCCType(AcctID)

                        ' Payment kind is the first character of the account's card type, and it
                        ' is stored in the shared global for use during the sale.
                        oGlobal.PmtKind = Strings.Left(ccType, 1)
                        ' Process credit card payment - send all required and available fields to CC processor
                        If oTrans.EVOSale(row.Cells("CCTrail").Value, ExpDate, "", Amount,
                                          "", "", row.Cells("FName").Value, row.Cells("LName").Value,
                                          "", "", "", "", ccID, tnxID, appCode, outDesc, outAmt, "") Then

                            ' Approved transaction
                            TotalPayments += outAmt

                            ' The description is cut to 25 characters, so a long PmtDesc can push
                            ' the transaction id partly or fully out of it.
                            payDesc = Strings.Left(PmtDesc.Text & " - " & tnxID, 25)
                            pmtid = oTrans.addPayment(oGlobal.SchID, AcctID, Today, payDesc, ccType,
                                                      outAmt, oGlobal.PmtKind, CardNo, ExpDate,
                                                      tnxID, appCode, False, 0)

                            ' The balance is recalculated before the 200 ms pause and before the
                            ' payment is applied to charges.
                            oAccount.setAcctBalance(AcctID)
                            Threading.Thread.Sleep(200)

                            ' Apply payment to charges
                            ApplyPayment(pmtid, AcctID)

                            ' Equal amounts count as fully approved; any other approved amount is
                            ' labelled partial, for example 50.00 requested and 30.00 approved.
                            If CType(outAmt, Single) = Amount Then
                                outCode = "Approved - " & tnxID
                            Else
                                outCode = "Partially Approved - " & tnxID
                            End If


                        Else
                            ' Transaction Not Approved - Decline Code
                            pmtid = 0
                            outAmt = 0
                            ' Removes the "Result: " prefix and turns carriage returns into
                            ' spaces, so the decline text fits on one line in the Status cell.
                            outCode = outDesc.Replace("Result: ", "")
                            outCode = outCode.Replace(vbCr, " ")
                        End If

                        row.Cells("PmtID").Value = pmtid
                        ' A declined row's Amount becomes 0. Later, HideShowAccts hides such rows
                        ' and receipt emailing skips them, because both check for Amount above 0.
                        row.Cells("Amount").Value = outAmt
                        row.Cells("Status").Value = outCode

                        ' The name, card digits, expiry and status are cut to 50, 4, 4 and 25
                        ' characters before they are stored for the report.
                        acctname = Strings.Left(acctname, 50)
                        CardNo = Strings.Right(row.Cells("CCTrail").Text, 4)
                        ExpDate = Strings.Left(ExpDate, 4)
                        outCode = Strings.Left(outCode, 25)

                        ccMgr.addCCPayment(oGlobal.SchID, acctname, CardNo, ExpDate, outAmt, outCode)

                        row.Selected = False
                        loop_cnt += 1
                        ' The bar restarts at 0 after every 100 accounts instead of climbing past
                        ' 99.
                        ProgressBar.Value = loop_cnt Mod 100

                        AccountsProcessed.Text = "Processed " & loop_cnt.ToString & " "
                        Refresh()
                    End If
                Next
            Catch ex As Exception
                ' A failure part-way through leaves earlier accounts already charged. The message
                ' names the account in progress, and End then closes the whole application without
                ' reaching the code that unlocks the controls.
                MsgBox("Processing interupted on the highlighted account." & vbCr &
                       "Please check the Account Transactions for '" & acctname & "'" & vbCr &
                       "and apply any open payment." & vbCr &
                       "Then you can start processing again." & vbCr & vbCr &
                       "Error message: ' " & ex.Message & " '" & vbCr &
                       "Call Stack:" & vbCr & ex.StackTrace & vbCr,
                       vbCritical, "Process Credit Card Payments")
                End
            End Try

            ProgressBar.Visible = False
            Processing.Visible = False
            MsgBox("The selected credit cards were processed" & vbCr &
                   "and payments were applied to the specified charges." & vbCr & vbCr &
                   "Detailed results for each card are shown in the Status column." & vbCr &
                   "Total Payments: " & FormatNumber(TotalPayments, 2), vbInformation, "Process Credit Card Payments")
            AccountGrid.Selected.Rows.Clear()
            If AccountGrid.Rows.Count > 0 Then
                AccountGrid.Rows(0).Selected = True
                AccountGrid.ActiveRow = AccountGrid.Rows(0)
                AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(AccountGrid.ActiveRow)
            End If

            PmtDesc.Enabled = True
            ChgTypeList.Enabled = True

            btnPrintAll.Enabled = True
            btnPrintApproved.Enabled = True
            btnPrintDeclined.Enabled = True
            btnMainMenu.Enabled = True
            btnEmailReceipts.Enabled = True

            ' Later print button clicks report on today's run.
            PDate = Now.Date


        End If

    End Sub

    Private Sub btnProcess_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnProcess.MouseDown
        ' To post contents of the Processing Log for problem solving purposes
        If e.Button = MouseButtons.Right Then LogFile = 1
    End Sub

    ''' <summary>
    ''' Unhides all rows, then, when Flag is True, hides rows whose Amount is 0 and counts the rest.
    ''' The button caption is switched to the opposite action.
    ''' </summary>
    Private Sub HideShowAccts(ByVal Flag As Boolean)
        Dim total As Integer = 0
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
            row.Hidden = False
        Next
        If Flag Then
            btnClearAccts.Text = "Show All Accounts"
            For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
                ' For example, among 10 accounts where 3 have Amount 0, the label reads " of 7
                ' Accounts".
                If row.Cells("Amount").Value = 0 Then
                    row.Hidden = True
                Else
                    total += 1
                End If
            Next
        Else
            btnClearAccts.Text = "Clear Accounts with Zero Payment Amounts"
            total = AccountGrid.Rows.Count
        End If

        AccountsTotal.Text = " of " & total & " Accounts"

    End Sub


    Private Sub btnClearAccts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAccts.Click
        ' The button caption doubles as the toggle state, so this text must match the caption set
        ' in HideShowAccts exactly.
        If btnClearAccts.Text = "Clear Accounts with Zero Payment Amounts" Then
            HideShowAccts(True)
        Else
            HideShowAccts(False)
        End If
    End Sub

    ''' <summary>
    ''' Choosing a charge type loads the amounts, hides zero-amount accounts and enables processing.
    ''' This is the only place in the form that turns on the process button.
    ''' </summary>
    Private Sub ChgTypeList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChgTypeList.SelectedIndexChanged
        If ChgTypeList.SelectedIndex >= 0 Then
            loadAcctAmtTotals()
            HideShowAccts(True)
            btnProcess.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Reloads the grid and hides zero-amount rows, but only after the form has finished loading.
    ''' </summary>
    Private Sub chkPmtGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If isLoaded Then
            loadAcctGrid()
            HideShowAccts(True)
        End If
    End Sub

    ''' <summary>
    ''' Changing the billing type or the billing day reloads the grid but leaves Amount values
    ''' untouched until a charge type or date change recalculates them.
    ''' </summary>
    Private Sub RecurringBilling_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringBilling.SelectedIndexChanged
        If isLoaded Then
            loadAcctGrid()
        End If
    End Sub

    Private Sub CCDateList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCDateList.SelectedIndexChanged
        If isLoaded Then
            loadAcctGrid()
        End If
    End Sub


    Private Sub FDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FDate.ValueChanged
        ' The description takes its month name from TDate, not FDate.
        PmtDesc.Text = MonthName(Month(TDate.Value), False) & " Payment"
        If ChgTypeList.SelectedIndex >= 0 Then
            loadAcctAmtTotals()
            HideShowAccts(True)
        End If

    End Sub

    Private Sub TDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.ValueChanged
        If ChgTypeList.SelectedIndex >= 0 Then
            loadAcctAmtTotals()
            HideShowAccts(True)
        End If
    End Sub

    ''' <summary>
    ''' Spreads a posted payment over the account's open charges, oldest first. For each charge it
    ''' pays the net part, then tax 1, then tax 2, each limited to what is left of the payment. The
    ''' payment's Balance is taken as negative and moves toward zero as amounts are applied.
    ''' </summary>
    Private Sub ApplyPayment(ByVal PmtID As Integer, ByVal AcctID As Integer)
        Dim AmtToPost As Single
        Dim Balance As Single
        Dim Tax1 As Single
        Dim Tax2 As Single
        Dim pct As Single
        Dim taxamt As Single
        Dim totTax As Single = 0
        Dim PstDate As Date

        Dim pmtTrans As New Trans
        Dim transMgr As New _transManager

        Dim tid As Integer
        Dim tdata As System.Data.OleDb.OleDbDataReader
        Dim oTrans As New _transManager
        Dim qry As New _transManager

        transMgr.getTransFromID(PmtID, pmtTrans)
        Balance = pmtTrans.Balance

        Dim strq As String
        ' "All" matches every charge kind; otherwise the kind is the first character of the charge
        ' type text, with quotes doubled for the SQL string.
        If ChgTypeList.Text = "All" Then
            strq = "where Type='C' and Balance>0"
        Else
            strq = "where Type='C' and Kind='" & Mid(ChgTypeList.Text, 1, 1).Replace("'", "''") & "' and Balance>0"
        End If
        ' Dates are written as MM/dd/yyyy using the invariant culture inside # delimiters, so the
        ' date literal does not depend on the PC's regional settings. Ordering by TDate makes the
        ' oldest charges get paid first.
        strq = strq & " and TDate>=#" & FDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and TDate<=#" & TDate.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and AcctID=" & AcctID & " order by TDate"
        tdata = oTrans.getTrans(strq)
        While tdata.Read
            tid = CInt(tdata.Item("TID"))
            PstDate = pmtTrans.TDate
            ' pct is the part of the charge still unpaid, and the net amount and both taxes are
            ' scaled by it. For example, Amount 110, STax1 8, STax2 2 and Balance 55 give pct 0.5,
            ' a net of 50, tax 1 of 4 and tax 2 of 1.
            pct = tdata.Item("Balance") / tdata.Item("Amount")
            AmtToPost = (tdata.Item("Amount") - tdata.Item("STax1") - tdata.Item("STax2")) * pct
            If AmtToPost < 0 Then AmtToPost = 0
            Tax1 = tdata.Item("STax1") * pct
            Tax2 = tdata.Item("STax2") * pct
            'Apply payment to the charge amount
            If Math.Abs(Balance) >= AmtToPost Then
                taxamt = AmtToPost
            Else
                taxamt = Math.Abs(Balance)
            End If
            If taxamt > 0 Then
                totTax += taxamt
                Balance = Balance + taxamt
                qry.updateTransBalance(tid, AcctID, -taxamt)
                ' The last numeric argument, 0, 1 or 2, marks whether the pair covers the net
                ' part, tax 1 or tax 2.
                qry.addTransPair(oGlobal.SchID, AcctID, PstDate, tid, PmtID, taxamt, "N", 0, False)
            End If

            'Apply tax1
            If Math.Abs(Balance) >= Tax1 Then
                taxamt = Tax1
            Else
                taxamt = Math.Abs(Balance)
            End If
            If taxamt > 0 Then
                totTax += taxamt
                Balance = Balance + taxamt
                qry.updateTransBalance(tid, AcctID, -taxamt)
                qry.addTransPair(oGlobal.SchID, AcctID, PstDate, tid, PmtID, taxamt, "N", 1, False)
            End If

            'Apply tax2
            If Math.Abs(Balance) >= Tax2 Then
                taxamt = Tax2
            Else
                taxamt = Math.Abs(Balance)
            End If
            If taxamt > 0 Then
                totTax += taxamt
                Balance = Balance + taxamt
                qry.updateTransBalance(tid, AcctID, -taxamt)
                qry.addTransPair(oGlobal.SchID, AcctID, PstDate, tid, PmtID, taxamt, "N", 2, False)
            End If

            ' Stops once less than a cent of the payment remains; this allows for rounding in the
            ' Single arithmetic.
            If Math.Abs(Balance) < 0.009 Then Exit While
        End While
        tdata.Close()
        ' One update adds the total applied back to the payment's balance after all the per-charge
        ' updates.
        qry.updateTransBalance(PmtID, AcctID, totTax)
    End Sub

    Private Sub SendReceipt(ByVal PmtID As Integer, ByVal AcctID As Integer)
    End Sub

    Private Sub ReceiptSetup()

    End Sub

    Private Sub btnEMailReceipts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEmailReceipts.MouseDown

        ' For troubleshooting purposes
        If e.Button = MouseButtons.Right Then LogFile = 1

    End Sub

    ''' <summary>
    ''' Emails a receipt for each row with a positive Amount that has an email address. Rows without
    ''' one can optionally be printed. Failed sends can be retried, skipped, or end the loop.
    ''' </summary>
    Private Sub btnEMailReceipts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailReceipts.Click
        Dim rec As New _mailManager
        Dim msg As String
        Dim attach As String = ""
        Dim prncnt As Integer
        Dim chgMgr As New ChgCodeManager
        Dim chg As New ChgCode
        Dim settings As New PrinterSettings
        Dim pSettings As New PageSettings       ' Printer setup resolution
        Dim dlg As New PrintDialog

        Dim result As String
        Dim mailResult As New _mailManager
        Dim mailMsg As String
        Dim mailBody As String
        Dim id As Integer
        Dim AcctID As Integer

        Dim notify As String = ""

        ' Stops before anything else if the school's email server is set to "notsetup" or "none"
        ' in any letter case.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup in DanceWorks." & vbCr &
                   "Go to Setup System and click on 'Setup Email'",
                   vbInformation, "Email Not Setup")
            Exit Sub
        End If

        btnMainMenu.Enabled = False

        If MsgBox("Do you want to print receipts for the" & vbCrLf &
                  "accounts that have no e-mail address?",
                  vbQuestion + vbYesNo, "E-Mail Receipts") = vbYes Then
            ' prncnt 1 means print receipts for accounts without an email address, using the
            ' chosen printer. prncnt 2 means no printing, either because the user said no or
            ' because the print dialog was cancelled.
            dlg.AllowSelection = True
            dlg.AllowSomePages = True
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                settings = dlg.PrinterSettings
                pSettings = dlg.PrinterSettings.DefaultPageSettings
                prncnt = 1
            Else
                prncnt = 2
            End If
        Else
            prncnt = 2  ' No Print
        End If

        mailMsg = oGlobal.School.SName & " Payment Receipt"                                 ' Subject
        ' Create e-mail body
        mailBody = oGlobal.School.EMailRec & vbCrLf & vbCrLf & oGlobal.School.EMailSig
        ' When notify is enabled, the school's own address is passed to sendEMail along with each
        ' message.
        If oGlobal.School.EMailNotify = 1 Then notify = oGlobal.School.SEMail

        'email takes minutes, so lets let user know to have "wet finger" on exit/close button.
        ProgressBar.Visible = True
        ProgressBar.Value = 0
        Processing.Visible = True
        Me.UseWaitCursor = True
        Application.DoEvents()

        Dim loopCount As Integer = 0
        Dim emailCount As Integer = 0
        Dim printCount As Integer = 0
        Dim badEmailCount As Integer = 0

        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
            AccountGrid.Selected.Rows.Clear()
            AccountGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
            AccountGrid.ActiveRow = row
            row.Selected = True
            Application.DoEvents()

            ' Select all accounts with an amount to be applied
            If row.Cells("Amount").Value > 0 Then
                id = row.Cells("PmtID").Value   ' TID for Payment
                AcctID = row.Cells("AcctID").Value
                ' Check if parent has an email address - If yes then send an email
                If String.IsNullOrWhiteSpace(Convert.ToString(row.Cells("EMail").Value)) = False Then
                    Dim greeting As String = row.Cells("FName").Value & " " & row.Cells("LName").Value & ":" & "<br />" & vbCrLf &
                             "<br />" & vbCrLf

                    msg = mailResult.WriteReceipt(AcctID, id, Now.Date)

                    ' The school's plain-text receipt header has its line breaks turned into HTML
                    ' breaks. It is placed before the receipt body, and the greeting goes in front
                    ' of both.
                    msg = Replace(mailBody, vbCrLf, "<br />" & vbCrLf) &
                          "<br />" & vbCrLf & msg

                    msg = greeting & msg

                    ' Try to send the e-mail message - if fails then give the option to skip the account or cancel processing
                    Do
                        result = mailResult.sendEMail(oGlobal.School.SEMail, row.Cells("EMail").Value, mailMsg,
                                               msg, oGlobal.School.EMailSrvr, oGlobal.School.EMailAcct,
                                               oGlobal.School.EMailPwrd, oGlobal.School.EMailPort, LogFile, 1, 1, notify,
                                               Nothing, "1", "1")

                        ' A send counts as delivered only when the returned text contains
                        ' "success".
                        If result.Contains("success") Then
                            emailCount += 1
                            Exit Do
                        Else
                            EmailErrorDialog.EmailError.Text = "Unable to email receipt to" & vbCr & row.Cells("FName").Value & " " & row.Cells("LName").Value & vbCr &
                                                                row.Cells("EMail").Value & vbCr & vbCr & result
                            Dim ans As MsgBoxResult = EmailErrorDialog.ShowDialog()
                            EmailErrorDialog.Dispose()

                            ' Retry waits 30 seconds and sends to the same account again. Cancel
                            ' leaves the account loop but still shows the summary. Any other
                            ' answer skips this account.
                            If ans = MsgBoxResult.Retry Then
                                Processing.Text = "Waiting 30 seconds to retry"
                                Application.DoEvents()

                                System.Threading.Thread.Sleep(30000)

                                Processing.Text = "Processing .  .  ."
                                Application.DoEvents()
                            ElseIf ans = MsgBoxResult.Cancel Then
                                Exit For
                            Else
                                Exit Do
                            End If
                        End If
                    Loop
                Else
                    badEmailCount += 1

                    If prncnt = 1 Then
                        Dim rpt As New ReportDocument
                        rpt.FileName = oGlobal.ReportPath & "receipt.rpt"
                        ' The receipt report is filtered to the payment's TID, which was stored in
                        ' the PmtID cell during processing.
                        rpt.RecordSelectionFormula = "{Payment.TID}=" & id
                        oGlobal.SetDBLogonForReport(rpt)
                        Try
                            rpt.PrintToPrinter(settings, pSettings, False)
                            printCount += 1
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
                        Finally
                            rpt.Dispose()
                        End Try
                    Else
                        ' When printing is off, the account name is added to the attach text
                        ' instead.
                        attach &= row.Cells("AcctName").Value & vbCrLf
                    End If
                End If

                ' The bar moves one step for each account handled and restarts at 0 after 99.
                ProgressBar.Value = (ProgressBar.Value + 1) Mod 100

                loopCount += 1
                ' This label now counts accounts handled in this email pass, replacing the earlier
                ' count of visible accounts.
                AccountsTotal.Text = " of " & loopCount.ToString & " Accounts"
                AccountsProcessed.Text = "EMailed " & emailCount.ToString & " "

                Application.DoEvents()
            End If
        Next

        ProgressBar.Visible = False
        Processing.Visible = False
        Me.UseWaitCursor = False
        Application.DoEvents()

        MsgBox("Accounts processed:  " & loopCount.ToString & vbCr &
               "Receipts emailed: " & emailCount.ToString & vbCr &
               "Accounts with no email address: " & badEmailCount.ToString & vbCr &
               "Receipts printed: " & printCount.ToString & vbCr,
               vbInformation, "Email Credit Card Receipts")
        btnMainMenu.Enabled = True
    End Sub

    ''' <summary>
    ''' The three print buttons use the same ccPayment report for this school and PDate. They differ
    ''' only in the Select parameter: "All", "App" or "Dec".
    ''' </summary>
    Private Sub btnPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        Dim mPrint As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim settings As New PrinterSettings
        Dim pSettings As New PageSettings       ' Printer setup resolution
        Dim dlg As New PrintDialog


        Me.UseWaitCursor = True
        lblLoading.Visible = True
        lblLoading.BringToFront()
        Application.DoEvents()

        Try
        mPrint.FileName = oGlobal.ReportPath & "ccPayment.rpt"
        mPrint.SetParameterValue("SchID", oGlobal.SchID)
        mPrint.SetParameterValue("ProcDate", PDate)
        mPrint.SetParameterValue("Select", "All")

        oGlobal.SetDBLogonForReport(mPrint)
            dlg.AllowSelection = True
            dlg.AllowSomePages = True
            ' Nothing is printed if the print dialog is cancelled, but the report document is
            ' still disposed in Finally.
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                settings = dlg.PrinterSettings
                pSettings = dlg.PrinterSettings.DefaultPageSettings
                mPrint.PrintToPrinter(settings, pSettings, False)
            End If
            dlg.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            mPrint.Dispose()
        End Try
        Me.UseWaitCursor = False
        lblLoading.Visible = False
        lblLoading.SendToBack()
        Application.DoEvents()
    End Sub

    Private Sub btnPrintApproved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintApproved.Click
        Dim mPrint As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim settings As New PrinterSettings
        Dim pSettings As New PageSettings       ' Printer setup resolution
        Dim dlg As New PrintDialog


        Me.UseWaitCursor = True
        lblLoading.Visible = True
        lblLoading.BringToFront()
        Application.DoEvents()

        Try
        mPrint.FileName = oGlobal.ReportPath & "ccPayment.rpt"
        mPrint.SetParameterValue("SchID", oGlobal.SchID)
        mPrint.SetParameterValue("ProcDate", PDate)
        ' "App" limits the report to approved results.
        mPrint.SetParameterValue("Select", "App")

        oGlobal.SetDBLogonForReport(mPrint)
            dlg.AllowSelection = True
            dlg.AllowSomePages = True
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                settings = dlg.PrinterSettings
                pSettings = dlg.PrinterSettings.DefaultPageSettings
                mPrint.PrintToPrinter(settings, pSettings, False)
            End If
            dlg.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            mPrint.Dispose()
        End Try
        Me.UseWaitCursor = False
        lblLoading.Visible = False
        lblLoading.SendToBack()
        Application.DoEvents()
    End Sub

    Private Sub btnPrintDeclined_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDeclined.Click
        Dim mPrint As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim settings As New PrinterSettings
        Dim pSettings As New PageSettings       ' Printer setup resolution
        Dim dlg As New PrintDialog


        Me.UseWaitCursor = True
        lblLoading.Visible = True
        lblLoading.BringToFront()
        Application.DoEvents()

        Try
        mPrint.FileName = oGlobal.ReportPath & "ccPayment.rpt"
        mPrint.SetParameterValue("SchID", oGlobal.SchID)
        mPrint.SetParameterValue("ProcDate", PDate)
        ' "Dec" limits the report to declined results.
        mPrint.SetParameterValue("Select", "Dec")

        oGlobal.SetDBLogonForReport(mPrint)
            dlg.AllowSelection = True
            dlg.AllowSomePages = True
            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                settings = dlg.PrinterSettings
                pSettings = dlg.PrinterSettings.DefaultPageSettings
                mPrint.PrintToPrinter(settings, pSettings, False)
            End If
            dlg.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            mPrint.Dispose()
        End Try
        Me.UseWaitCursor = False
        lblLoading.Visible = False
        lblLoading.SendToBack()
        Application.DoEvents()
    End Sub

End Class

' Runs the Reports form's tax-credit mailing, its display and print buttons, and the tab and
' option handlers that gate and reset report choices. EmailTaxCByMC walks the accounts under the
' selected mail code, e-mailing each one's tax-credit text and optionally printing a Crystal
' report for accounts with no address. btnDisplay_Click and btnPrint_Click both pass a new
' ReportDocument to a setup routine chosen by the selected report tab, apply database logon, then
' show or print the report and dispose it. ReportTab_SelectedTabChanged asks for the system
' password on restricted tabs before resetting that tab's options, and the class-list handlers
' keep the option checkboxes consistent with the chosen list type.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Math
Imports System.Net.Mail
Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After confirmation, sends one tax-credit e-mail per account under the mail code in the
    ''' active MailCodeGrid row, covering TaxFDate through TaxTDate. Accounts without an address are
    ''' printed only if the user answers Yes and accepts the print dialog. The EMailCount and
    ''' PrintCount labels hold the running totals as text and feed the closing summary.
    ''' </summary>
    Private Sub EmailTaxCByMC()
        Dim dtb As DataTable
        Dim row As Object
        Dim TaxCreditStr As String
        Dim paramName As String
        Dim i As Integer
        ' Used as a flag: 1 means print the accounts lacking e-mail, 2 means skip them.
        Dim PSize As Integer
        Dim TaxCSub As String
        Dim TaxCCC As String
        Dim School As School
        Dim MailManager As New _mailManager
        Dim EmailErr As String
        Dim NotifyEMail As String = ""
        Dim DefPrintSettings As New System.Drawing.Printing.PrinterSettings
        Dim DefPageSettings As New System.Drawing.Printing.PageSettings
        Dim PrintDialog As New PrintDialog
        Dim Result As MsgBoxResult

        Result = MsgBox("Email Tax Credit Reports to active accounts" & vbCr & _
                        "with a mail code of: " & MailCodeGrid.ActiveRow.Cells("MailCode").Value & " - " & MailCodeGrid.ActiveRow.Cells("Description").Value, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Email Confirmations")
        If Result = MsgBoxResult.Cancel Then Exit Sub

        ' OkCancel (1) plus AbortRetryIgnore (2) gives style 3, which is YesNoCancel, so this
        ' prompt returns Yes, No or Cancel.
        Result = MsgBox("Do you want to print tax credit reports for the" & vbCrLf & _
                            "accounts that have no e-mail address?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, "E-Mail Account Tax Credit reports")

        If Result = MsgBoxResult.Cancel Then Exit Sub

        If Result = MsgBoxResult.Yes Then
            PrintDialog.AllowSelection = True
            PrintDialog.AllowSomePages = True
            ' Cancelling the print dialog falls back to e-mail only instead of aborting the run.
            If PrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                DefPrintSettings = PrintDialog.PrinterSettings
                DefPageSettings = PrintDialog.PrinterSettings.DefaultPageSettings
                PSize = 1
            Else
                PSize = 2
            End If

        Else
            PSize = 2
        End If

        TaxCSub = "Your Tax Credit Report is below." & vbCrLf & vbCrLf & oGlobal.School.EMailSig

        AcctsProcessed.Value = 0
        EMailCount.Text = 0
        PrintCount.Text = 0
        UseWaitCursor = True
        EmailStatus.Visible = True
        Application.DoEvents()

        ' Loads DB_MainMenu.AccountMC with the accounts for the selected mail code; the loop below
        ' reads that table, so this fill must come first.
        Me.AccountMCTableAdapter.Fill(Me.DB_MainMenu.AccountMC, MailCodeGrid.ActiveRow.Cells("MailCode").Value)

        TaxCCC = oGlobal.School.SName & ": Tax Credit Report"

        For Each row In DB_MainMenu.AccountMC.Rows
            Dim AcctID As Integer = row("AcctID")
            ' The bar only cycles: with Mod 100 the value goes 98, 99, 0, 1 as accounts pass,
            ' showing activity rather than a true fraction.
            AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
            Application.DoEvents()
            ' Convert.ToString turns a DBNull address into an empty string, so null, empty and
            ' blank addresses all take the print branch.
            If String.IsNullOrWhiteSpace(Convert.ToString(row("EMail"))) = False Then
                TaxCSub = row("FName") & " " & row("LName") & ":" & vbCrLf & _
                vbCrLf & "Your Tax Credit Report is below." & vbCrLf & vbCrLf & oGlobal.School.EMailSig & vbCrLf & vbCrLf
                ' An empty result from WriteTaxC means the account is neither e-mailed nor
                ' printed.
                TaxCreditStr = MailManager.WriteTaxC(AcctID, TaxFDate.Value, TaxTDate.Value)
                If TaxCreditStr.Length > 0 Then
                    ' Repeats the send for the same account until it succeeds or the user picks
                    ' something other than Retry in the error dialog; each retry waits 30 seconds.
                    Do
                        With oGlobal.School
                            ' Once EMailNotify is 1, NotifyEMail keeps the school's address for
                            ' this and every later account in the run.
                            If .EMailNotify = 1 Then NotifyEMail = .SEMail
                            ' The greeting's CRLF breaks become <br /> tags before the tax-credit
                            ' text is appended, so the greeting keeps its line layout in the body.
                            EmailErr = MailManager.sendEMail(.SEMail, row("EMail"), TaxCCC, TaxCSub.Replace(vbCrLf, "<br />" & vbCrLf) & TaxCreditStr, .EMailSrvr, .EMailAcct, .EMailPwrd, .EMailPort, LogFile, True, True, NotifyEMail, Nothing, "1", "1")
                        End With
                        Me.UseWaitCursor = False
                        ' Success is detected only by the word "success" in the returned string;
                        ' any other text is shown to the user as the error.
                        If EmailErr.Contains("success") = True Then
                            ' Text is a string, so "0" += 1 relies on implicit conversion to add
                            ' numerically, giving "1".
                            EMailCount.Text += 1
                            Exit Do
                        Else
                            EmailErrorDialog.EmailError.Text = "Unable to email tax credit report to" & vbCr & row("FName") & " " & row("LName") & vbCr & row("EMail") & vbCr & vbCr & EmailErr
                            Result = EmailErrorDialog.ShowDialog
                            EmailErrorDialog.Dispose()
                            If Result = MsgBoxResult.Retry Then
                                Processing.Text = "Waiting 30 seconds to retry"
                                Application.DoEvents()
                                ' Sleeping on the UI thread freezes the form for the full 30
                                ' seconds; the DoEvents calls around it let the status text
                                ' repaint first.
                                System.Threading.Thread.Sleep(30000)
                                Processing.Text = "Processing .  .  ."
                                Application.DoEvents()
                            Else
                                Exit Do
                            End If

                        End If
                    Loop
                    ' Result still holds the error dialog's answer here, so choosing Cancel there
                    ' ends the whole run and goes straight to the summary.
                    If Result = MsgBoxResult.Cancel Then Exit For
                End If
            Else
                If PSize = 1 Then
                    Dim o4rpt As New ReportDocument
                    With o4rpt
                        Try
                        .FileName = oGlobal.ReportPath & "accttaxc.rpt"
                        .SetParameterValue("SDate", TaxFDate.Value)
                        .SetParameterValue("EDate", TaxTDate.Value)
                        .SummaryInfo.ReportTitle = "AccountTaxCredit"
                        ' ANDs the current account onto the selection formula stored in
                        ' accttaxc.rpt, so each printed copy covers one account with the printer
                        ' and page settings chosen once above.
                        .RecordSelectionFormula = .RecordSelectionFormula & " and {Account.AcctID}=" & AcctID
                        oGlobal.SetDBLogonForReport(o4rpt)

                            .PrintToPrinter(DefPrintSettings, DefPageSettings, False)
                            PrintCount.Text += 1
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
                        Finally
                            .Dispose()
                        End Try
                    End With
                End If
            End If
            Application.DoEvents()
        Next
Done:
        UseWaitCursor = False
        ' Fills the bar at the end, since the Mod 100 cycling leaves it at an arbitrary value.
        AcctsProcessed.Value = AcctsProcessed.Maximum
        MsgBox("Tax Credit Reports E-Mailed: " & EMailCount.Text & vbCr & "Tax Credit Reports Printed:  " & PrintCount.Text, MsgBoxStyle.Information, "E-Mailing Tax Credit Reports")
        EmailStatus.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the report for the selected tab and shows it modally in ReportDisplay; the report is
    ''' closed and disposed only after the viewer returns, including after an error message.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim Report As New ReportDocument
        oGlobal.AccessOK = True '** FROM OTHER SOURCES MUST CHECK PASSWORD IF NECESSARY

        Try
        ' Dispatch here is by tab index while ReportTab_SelectedTabChanged resets options by tab
        ' text, so reordering or renaming tabs means updating both. An index outside 0 to 8 runs
        ' no setup routine.
        Select Case ReportTab.SelectedTab.Index
            Case 0 ' Class Reports
                ClassReportSetup(Report)
            Case 1 'Attend Reports
                AttendReportSetup(Report)
            Case 2 ' Account Reports
                AccountReportSetup(Report)
            Case 3 'Student Reports
                StudentReportSetup(Report)
            Case 4 ' Labels
                LabelReportSetup(Report)
            Case 5 ' A/R Reports
                ARReportSetup(Report)
            Case 6 ' Statements
                StatementSetup(Report)
            Case 7 'Payment Reports
                PaymentReportSetup(Report)
            Case 8 'Incomes Reports
                IncomeReportSetup(Report)
        End Select
        oGlobal.SetDBLogonForReport(Report)
        ReportDisplay.CrystalReportViewer1.ReportSource = Report
        ReportDisplay.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
        End Try
        Report.Close()
        Report.Dispose()
        UseWaitCursor = False
        lblLoading.Visible = False
    End Sub

    ''' <summary>
    ''' Same tab dispatch as btnDisplay_Click, but sends the report to a printer chosen in a print
    ''' dialog; cancelling the dialog prints nothing.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim Report As New ReportDocument
        Dim DefPrintSettings As New System.Drawing.Printing.PrinterSettings
        Dim DefPageSettings As New System.Drawing.Printing.PageSettings
        Dim PrintDialog As New PrintDialog
        Dim EnvelopID As Integer
        Try
        Select Case ReportTab.SelectedTab.Index
            Case 0 ' Class Reports
                ClassReportSetup(Report)
            Case 1 'Attend Reports
                AttendReportSetup(Report)
            Case 2 ' Account Reports
                AccountReportSetup(Report)
            Case 3 'Student Reports
                StudentReportSetup(Report)
            Case 4 ' Labels
                LabelReportSetup(Report)
            Case 5 ' A/R Reports
                ARReportSetup(Report)
            Case 6 ' Statements
                StatementSetup(Report)
            Case 7 'Payment Reports
                PaymentReportSetup(Report)
            Case 8 'Incomes Reports
                IncomeReportSetup(Report)
        End Select
        oGlobal.SetDBLogonForReport(Report)

        ' InStr returns a 1-based position or 0, so any report whose file name contains "Envelop"
        ' gets the paper handling below.
        EnvelopID = InStr(Report.FileName, "Envelop")
            PrintDialog.AllowSelection = True
            PrintDialog.AllowSomePages = True
            If PrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                DefPrintSettings = PrintDialog.PrinterSettings
                DefPageSettings = PrintDialog.PrinterSettings.DefaultPageSettings
                If EnvelopID > 0 Then
                    ' Takes the first paper size of the chosen printer whose Kind is 20; if the
                    ' printer has none, the page settings keep its default paper.
                    For Each psize In DefPrintSettings.PaperSizes
                        If psize.Kind = 20 Then
                            DefPageSettings.PaperSize = psize
                            Exit For
                        End If
                    Next
                End If
                Report.PrintToPrinter(DefPrintSettings, DefPageSettings, False)

            End If
            ' This dispose sits inside the Try, so it is skipped when setup or printing throws.
            PrintDialog.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            Report.Close()
            Report.Dispose()
            DefPrintSettings = Nothing
            DefPageSettings = Nothing
        End Try
        UseWaitCursor = False
        lblLoading.Visible = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The e-mail button is offered only for account report option 6 together with the "No Classes"
    ''' registration form.
    ''' </summary>
    Private Sub RegFormList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegFormList.SelectedIndexChanged
        If AcctRepOpt6.Checked = True And RegFormList.SelectedItem = "No Classes" Then
            btnEMail.Visible = True
        Else
            btnEMail.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Gates tabs 5 through 8 behind the system password, then resets the newly selected tab's
    ''' options to their defaults.
    ''' </summary>
    Private Sub ReportTab_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportTab.SelectedTabChanged
        '***ACCESS CHECK***
        oGlobal.ModuleName = ""
        Select Case ReportTab.SelectedTab.Index
            Case 5
                If oGlobal.Accf_RepAR = False Then oGlobal.ModuleName = "A / R Reports"
            Case 6
                If oGlobal.AccF_RepStmts = False Then oGlobal.ModuleName = "Statements"
            Case 7
                If oGlobal.AccF_RepPayment = False Then oGlobal.ModuleName = "Payment Reports"
            Case 8
                ' The charges/income tab needs both the charge and the income flag; lacking either
                ' triggers the password prompt.
                If oGlobal.AccF_RepCharge = False Or oGlobal.AccF_RepIncome = False Then oGlobal.ModuleName = "Charges/Income Reports"
        End Select

        If oGlobal.ModuleName <> "" Then
            ' The verdict is read from oGlobal.AccessOK right after the dialog closes.
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then
                ' A wrong password sends the user back to the first tab and skips the option reset
                ' below.
                ReportTab.SelectedTab = ReportTab.Tabs(0)
                MsgBox("System Password Incorrect", MsgBoxStyle.OkOnly, "System Password Error")
                Exit Sub
            End If
        End If
        '***ACCESS CHECK END ***
        OptionsTab.Visible = False
        ' Each tab starts with the e-mail button hidden; only the Statements branch shows it here,
        ' and for account reports RegFormList_SelectedIndexChanged can.
        btnEMail.Visible = False
        Select Case ReportTab.SelectedTab.Text
            Case "Class Lists"
                ClassListType.CheckedIndex = 0
            Case "Attendance Lists"
                AttendListTypeOpt.CheckedIndex = 0
            Case "Account Reports"
                AcctRepOpt0.Checked = True
                AcctSelOpt1.Checked = True
                AcctStatusList.SelectedIndex = 1
                RegFormList.SelectedIndex = 0
                ConfChk1.Visible = False
                ConfChk2.Visible = False
                ConfChk3.Visible = False
                ConfChk4.Visible = False
                ZeroChk.Visible = False
                ConfOption.Visible = False
            Case "Student Reports"
                StuReportOpt.CheckedIndex = 0
                StuSelOpt1.Checked = True
                StuStatusList.SelectedIndex = 1
            Case "Mailing Labels"
                MLStatus.SelectedIndex = 1
                LabelTab.SelectTab(StuidentLabels)
                LabelTab_SelectedIndexChanged(sender, e)
            Case "A/R Reports"
                ARReportOpt.CheckedIndex = 0
                ARBillingFreqList.SelectedIndex = 0
            Case "Statements"
                StmtOpt.CheckedIndex = oGlobal.School.StmtType
                StmtChk1.Checked = False
                StmtChk2.Checked = oGlobal.School.StmtSNames
                StmtChk3.Checked = False
                StmtSelOpt1.Checked = True
                StmtFmtList.SelectedIndex = oGlobal.School.StmtFmt
                ' Default range runs from the first of last month to the last day of this month;
                ' in January, DateSerial rolls month 0 back to December 1 of the prior year.
                StmtSDate.Value = DateSerial(Now.Year, Now.Month - 1, 1)
                StmtEDate.Value = DateSerial(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))
                StmtNote.Text = oGlobal.School.StatementNote
                PayTerms.Text = oGlobal.School.PaymentTerms
                btnEMail.Visible = True
                btnEMail.Enabled = True
            Case "Payments/Credits"
                OptionsTab.Visible = True
                OptionsTab.SelectTab("Dates")
                ' The POS checkbox is shown only when the POS module is on, and is reset to
                ' unchecked either way.
                If oGlobal.module_POS = True Then chkIncludePOS.Visible = True
                chkIncludePOS.Checked = False
                PmtReportType.CheckedIndex = 0
                PmtSortOpt.CheckedIndex = 0
            Case "Charges/Income"
                ChgIncSetup()
                OptionsTab.Visible = True
                OptionsTab.SelectTab("Dates")
                If oGlobal.module_POS = True Then chkIncludePOS.Visible = True
                chkIncludePOS.Checked = False
                ChgOpt0.Checked = True

        End Select
    End Sub

    '***CLASS LIST***
    Private Sub ClassListType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassListType.ValueChanged
        ' Starts with every option disabled and unchecked, then the branches below re-enable only
        ' what the chosen list type uses.
        ClOptPhone.Enabled = False
        ClOptPhone.Checked = False
        ClOptGrade.Enabled = False
        ClOptGrade.Checked = False
        ClOptWait.Enabled = False
        ClOptWait.Checked = False
        ClOptTuition.Enabled = False
        ClOptTuition.Checked = False
        ClOptPageBrk.Enabled = False
        ClOptPageBrk.Checked = False
        ClOptCLNames.Enabled = False
        ClOptCLNames.Checked = False
        StuLastFirst1.Enabled = False
        StuLastFirst1.Checked = False
        OptionsTab.Visible = False
        ClassSchedGroup.Visible = False
        ' Types 0 and 1 show the class schedule selector; type 1 also opens the DayList options
        ' page, and types 2 and up the ClassList page.
        If ClassListType.Value = 0 Then
            ClassSchedGroup.Visible = True
        ElseIf ClassListType.Value = 1 Then
            ClassSchedGroup.Visible = True
            OptionsTab.Visible = True
            OptionsTab.SelectTab("DayList")
        Else
            OptionsTab.Visible = True
            OptionsTab.SelectTab("ClassList")
            ClassGrid.Focus()
            Select Case ClassListType.Value
                Case 2 ' membership list
                    ClOptTuition.Enabled = True
                    ClOptPageBrk.Enabled = True
                    ClOptCLNames.Enabled = True
                Case 3 ' student list
                    ' Type 3 hides the options tab again right after it was shown, while its
                    ' checkboxes stay enabled.
                    OptionsTab.Visible = False
                    ClOptTuition.Enabled = True
                    ClOptPageBrk.Enabled = True
                    ClOptCLNames.Enabled = True
                Case 4 ' staff list
                    ClOptPageBrk.Enabled = True
                Case 5 ' waiting list
                    ClOptWait.Enabled = True
                    ClOptPageBrk.Enabled = True
                    StuLastFirst1.Enabled = True
                    StuLastFirst1.Checked = True
                Case 6 ' sign-in sheet
                    ClOptPhone.Enabled = True
                    ClOptGrade.Enabled = True
                    ' For sign-in sheets and registration forms the page break is checked but left
                    ' disabled, so the user cannot clear it.
                    ClOptPageBrk.Checked = True
                    StuLastFirst1.Enabled = True
                    StuLastFirst1.Checked = True
                Case 7 'Registration Form
                    ClOptPageBrk.Checked = True
                    StuLastFirst1.Enabled = True
                    StuLastFirst1.Checked = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Keeps class-list names and tuition mutually exclusive: checking names clears and locks
    ''' tuition, clearing names unlocks it.
    ''' </summary>
    Private Sub ClOptCLNames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClOptCLNames.CheckedChanged
        If ClOptCLNames.Checked = True Then
            ClOptTuition.Checked = False
            ClOptTuition.Enabled = False
        Else
            ClOptTuition.Enabled = True
        End If
    End Sub

End Class

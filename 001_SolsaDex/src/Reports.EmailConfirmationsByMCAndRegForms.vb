' Two routines on the Reports form send per-account documents by email: account confirmations for
' the accounts loaded for a mail code, and registration forms for the rows of the account grid.
' Accounts with no email address can instead have the same document printed through Crystal
' Reports. Each routine asks about printing first and collects printer settings once. It then
' walks the accounts, joining a greeting and the school signature with HTML from _MailManager and
' sending it with the oGlobal.School SMTP settings; any failure opens an error dialog offering
' retry, skip or cancel. Both routines share the EMailCount and PrintCount text counters, the
' AcctsProcessed bar, the EmailStatus panel and LogFile, and both end with a summary box.
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.IO
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports SolsaDex.EasyPayWSCommunication
Imports MailBee
Imports MailBee.SmtpMail
Imports Newtonsoft.Json

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    ' Log file

#Region "Email Confirmations"

    ''' <summary>
    ''' Emails a confirmation to each account loaded for the mail code in MailCodeGrid's active row,
    ''' and prints one for accounts without an email address when printing was chosen. MailCodeGrid
    ''' must have an active row, because its cells are read before anything else happens.
    ''' </summary>
    Private Sub EMailConfsByMC()
        Dim accountRow As DataRow
        Dim myMailer As New _MailManager
        Dim ChgCodeMgr As New ChgCodeManager
        Dim ChgCodes As New ChgCode
        Dim MsgTitle As String
        Dim MsgText As String
        Dim AttachName As String
        Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings
        Dim PageSettings As New System.Drawing.Printing.PageSettings
        Dim PrintDialog1 As New PrintDialog
        Dim EMailSendText As String
        Dim CcAddr As String = ""

        ' Cancel here ends the routine before any counter, cursor or table is touched.
        If MsgBox("Email Confirmations to active accounts" & Chr(13) &
                  "with a mail code of: " & MailCodeGrid.ActiveRow.Cells("MailCode").Value & " - " &
                  MailCodeGrid.ActiveRow.Cells("Description").Value,
                  MsgBoxStyle.OkCancel Or MsgBoxStyle.Question,
                  "Email Confirmations") = MsgBoxResult.Cancel Then Exit Sub
        Dim PrintResult As MsgBoxResult

        ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the Yes/No/Cancel button set, so the
        ' answer is tested against Yes and Cancel; No means email only.
        PrintResult = MsgBox("Do you want to print confirmations for the" & Chr(13) &
                             Chr(10) & "accounts that have no e-mail address?",
                             MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question,
                             "E-Mail Account Confirmations")
        If PrintResult = MsgBoxResult.Cancel Then Exit Sub

        ' ReportPrint becomes 1 only when the user answers Yes and then confirms the print dialog;
        ' 2 means accounts without email are skipped.
        Dim ReportPrint As Integer
        If PrintResult = MsgBoxResult.Yes Then
            PrintDialog1.AllowSelection = True
            PrintDialog1.AllowSomePages = True
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' The chosen printer and page settings are captured once and reused for every
                ' report printed in the loop.
                PrinterSettings = PrintDialog1.PrinterSettings
                PageSettings = PrintDialog1.PrinterSettings.DefaultPageSettings
                ReportPrint = 1
            Else
                ReportPrint = 2
            End If
        Else
            ReportPrint = 2
        End If

        MsgTitle = oGlobal.School.SName + ": Account Confirmation"

        ' The counters live in Text properties as strings; "+= 1" below relies on VB converting
        ' "3" to a number and back, so the text becomes "4".
        AcctsProcessed.Value = 0

        EMailCount.Text = 0
        PrintCount.Text = 0

        ' DoEvents lets the wait cursor and status panel paint before the long loop occupies the
        ' UI thread.
        Me.UseWaitCursor = True
        EmailStatus.Visible = True
        Application.DoEvents()

        ' AccountMC is refilled for the chosen mail code, and the loop reads this table, not a
        ' grid.
        Me.AccountMCTableAdapter.Fill(Me.DB_MainMenu.AccountMC, Me.MailCodeGrid.ActiveRow.Cells("MailCode").Value)

        ' The check boxes reach WriteCfirm in a different order (lPrint, lAll, lRequired,
        ' lRequire, lElect). ConfChk2 affects only the emailed version, because the printed report
        ' takes parameters from ConfChk1, 3 and 4 alone.
        Dim lAll As Boolean = Me.ConfChk1.Checked
        Dim lElect As Boolean = Me.ConfChk2.Checked
        Dim lRequired As Boolean = Me.ConfChk3.Checked
        Dim lRequire As Boolean = Me.ConfChk4.Checked

        Dim lPrint As Boolean
        ' ConfOption index 0 sets lPrint, and the same index selects acctcfrl.rpt in the print
        ' branch.
        If Me.ConfOption.CheckedIndex = 0 Then lPrint = True Else lPrint = False

        For Each accountMcRow In Me.DB_MainMenu.AccountMC.Rows

            Dim acctId As Integer = accountMcRow("AcctID")

            ' The bar wraps modulo 100 instead of tracking a total: after 150 accounts it shows
            ' 50.
            AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
            Application.DoEvents()

            ' Convert.ToString turns DBNull into an empty string, so a null, empty or whitespace
            ' address all go to the print branch.
            If Not String.IsNullOrWhiteSpace(Convert.ToString(accountMcRow("EMail"))) Then
                ' The confirmation HTML is built once per account, outside the retry loop, so each
                ' retry resends identical content.
                Dim mailstring As String = myMailer.WriteCfirm(oGlobal.SchID, acctId, lPrint, lAll, lRequired, lRequire, lElect)

                ' The loop repeats only on Retry. Success and skip leave it with Exit Do, and
                ' Cancel leaves the whole For.
                Do

                    With oGlobal.School
                        If .EMailNotify = 1 Then
                            CcAddr = .SEMail
                        End If
                        ' The greeting is plain text with CRLFs. Replacing each CRLF with "<br />"
                        ' plus CRLF turns "A B" + CRLF + CRLF into "A B<br />" + CRLF + "<br />" +
                        ' CRLF, and the confirmation HTML is appended after the signature.
                        MsgText = accountMcRow("FName") & " " & accountMcRow("LName") & vbCrLf &
                                  vbCrLf &
                                  oGlobal.School.EMailCon & vbCrLf &
                                  vbCrLf &
                                  oGlobal.School.EMailSig & vbCrLf

                        EMailSendText = myMailer.sendEMail(.SEMail,
                                                           accountMcRow("EMail"),
                                                           MsgTitle,
                                                           MsgText.Replace(vbCrLf, "<br />" + vbCrLf) + mailstring,
                                                           .EMailSrvr,
                                                           .EMailAcct,
                                                           .EMailPwrd,
                                                           .EMailPort,
                                                           LogFile,
                                                           True,
                                                           True,
                                                           CcAddr,
                                                           Nothing,
                                                           "1",
                                                           "1")
                    End With

                    ' Success is judged only by the case-sensitive substring "success" in
                    ' sendEMail's returned text; any other text is shown to the user as the error.
                    If EMailSendText.Contains("success") Then
                        EMailCount.Text += 1
                        Exit Do
                    Else
                        EmailErrorDialog.EmailError.Text = "Unable to email confirmation to" & Chr(13) &
                                                           accountMcRow("FName") & " " &
                                                           accountMcRow("LName") & Chr(13) &
                                                           accountMcRow("EMail") & Chr(13) &
                                                           Chr(13) & EMailSendText

                        ' Disposing the VB default form instance after each showing means the next
                        ' failure gets a freshly created dialog.
                        Dim resp As MsgBoxResult = EmailErrorDialog.ShowDialog()
                        EmailErrorDialog.Dispose()
                        Select Case resp
                            Case MsgBoxResult.Retry
                                Processing.Text = "Waiting 30 seconds to retry"
                                Application.DoEvents()
                                ' Sleep blocks the UI thread for the full 30 seconds; the DoEvents
                                ' just before it is what makes the waiting message visible.
                                System.Threading.Thread.Sleep(30000)
                                Processing.Text = "Processing .  .  ."
                                Application.DoEvents()
                            Case MsgBoxResult.Cancel
                                ' Cancel abandons the remaining accounts but still falls through
                                ' to the summary with the counts so far.
                                Exit For
                            Case Else
                                Exit Do
                        End Select
                    End If
                Loop

            Else
                If ReportPrint = 1 Then

                    Dim ConfRprt As New CrystalDecisions.CrystalReports.Engine.ReportDocument

                    ' The report file follows ConfOption: index 0 uses acctcfrl.rpt and index 1
                    ' uses acctcfrs.rpt.
                    If Me.ConfOption.CheckedIndex = 0 Then
                        ConfRprt.FileName = oGlobal.ReportPath + "acctcfrl.rpt"
                    Else
                        If Me.ConfOption.CheckedIndex = 1 Then ConfRprt.FileName = oGlobal.ReportPath + "acctcfrs.rpt"
                    End If

                    ' The parameters are the inverse of the check boxes; checking ConfChk1 passes
                    ' notuition = False.
                    ConfRprt.SetParameterValue("notuition", Not (Me.ConfChk1.Checked))
                    ConfRprt.SetParameterValue("nodescription", Not (Me.ConfChk3.Checked))
                    ConfRprt.SetParameterValue("norequirements", Not (Me.ConfChk4.Checked))

                    ' This appends to the selection formula saved in the report file, narrowing it
                    ' to one account; acctId 42 adds " and {Account.AcctID}=42".
                    ConfRprt.RecordSelectionFormula &= " and {Account.AcctID}=" & acctId

                    ' Logon is applied after the file and formula are set and before printing,
                    ' which is when the report reads the database.
                    oGlobal.SetDBLogonForReport(ConfRprt)

                    ' A print failure is reported and the loop moves on to the next account;
                    ' Finally releases the report either way.
                    Try
                        ConfRprt.PrintToPrinter(PrinterSettings, PageSettings, False)
                        PrintCount.Text += 1
                    Catch ep As Exception
                        MsgBox(ep.Message, MsgBoxStyle.Information, "Print Report Error")
                    Finally
                        ConfRprt.Dispose()
                    End Try

                End If
            End If
            Application.DoEvents()

        Next

        ' The bar is forced to Maximum so a finished run never looks partial after the modulo
        ' wrap.
        Me.UseWaitCursor = False
        AcctsProcessed.Value = AcctsProcessed.Maximum
        Application.DoEvents()

        MsgBox("Confirmations E-Mailed: " & Me.EMailCount.Text & Chr(13) & "Confirmations Printed:  " & Me.PrintCount.Text, MsgBoxStyle.Information, "E-Mail Account Confirmation")
        EmailStatus.Visible = False
    End Sub

#End Region

#Region "Registration Forms"

    ''' <summary>
    ''' Emails a registration form to accounts in AccountGrid, or prints one for accounts without an
    ''' email address when printing was chosen. Only the first account-selection option with the
    ''' status list at index 1 or 5 is accepted.
    ''' </summary>
    Private Sub EmailRegForm()

        Dim myAccountRow As DataRow
        Dim myMailer As New _MailManager
        Dim ChgCodeMgr As New ChgCodeManager
        Dim ChgCodes As New ChgCode
        Dim MsgTitle As String
        Dim MsgText As String
        Dim AttachName As String
        Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings
        Dim PageSettings As New System.Drawing.Printing.PageSettings
        Dim PrintDialog1 As New PrintDialog
        Dim EMailSendText As String
        Dim CcAddr As String = ""

        Dim PrintResult As MsgBoxResult
        ' The same Yes/No/Cancel button set as for confirmations (1 Or 2 = 3); Yes leads to the
        ' print dialog.
        PrintResult = MsgBox("Do you want to print registration forms for the" & Chr(13) &
                             Chr(10) & "accounts that have no e-mail address?",
                             MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question,
                             "E-Mail Registration Forms")
        If PrintResult = MsgBoxResult.Cancel Then Exit Sub

        Dim ReportPrint As Integer
        If PrintResult = MsgBoxResult.Yes Then
            PrintDialog1.AllowSelection = True
            PrintDialog1.AllowSomePages = True
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                PrinterSettings = PrintDialog1.PrinterSettings
                PageSettings = PrintDialog1.PrinterSettings.DefaultPageSettings
                ReportPrint = 1
            Else
                ReportPrint = 2
            End If
        Else
            ReportPrint = 2
        End If

        ' When True, the loop handles only grid rows the user has selected.
        Dim InactiveFlag As Boolean = False

        MsgText = "Your Registration Form is below" + Chr(13) + Chr(10) +
                  Chr(13) + Chr(10) +
                  oGlobal.School.EMailSig + Chr(13) + Chr(10) +
                  Chr(13) + Chr(10)

        AcctsProcessed.Value = 0

        EMailCount.Text = 0
        PrintCount.Text = 0

        Me.UseWaitCursor = True
        EmailStatus.Visible = True
        Application.DoEvents()

        ' Status index 1 reloads the Account table through FillBy2 with 0 and processes every row.
        ' Index 5 keeps the grid's current rows and processes only selected ones. The message
        ' names these two cases 'Active' and 'Individual'.
        If AcctSelOpt1.Checked Then
            Select Case AcctStatusList.SelectedIndex
                Case 1
                    InactiveFlag = False
                    Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 0)

                Case 5
                    InactiveFlag = True

                Case Else
                    MsgBox("Registration Forms may be e-mailed only" & Chr(13) &
                           "to 'Active' or 'Individual' accounts.",
                           MsgBoxStyle.Information,
                           "E-Mail Registration Forms")
                    ' Early exits restore the cursor before leaving.
                    Me.UseWaitCursor = False
                    Exit Sub
            End Select

        Else
            MsgBox("E-Mail Registration Forms by the selected option is not supported.",
                   MsgBoxStyle.Information,
                   "E-Mail Registration Forms")
            Me.UseWaitCursor = False
            Exit Sub
        End If

        MsgTitle = oGlobal.School.SName + ": Registration Forms"

        Dim AcctId As Integer
        ' The loop walks grid rows rather than the table, so the grid's current rows and selection
        ' decide who is processed.
        For Each accountRow As UltraGridRow In AccountGrid.Rows
            AcctId = accountRow.Cells("AcctID").Value
            ' AcctID 10000 is always skipped. With index 5 and two of five rows selected, only
            ' those two are handled.
            If Not (AcctId = 10000) AndAlso (Not (InactiveFlag) Or accountRow.Selected) Then

                AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
                Application.DoEvents()

                If Not String.IsNullOrWhiteSpace(Convert.ToString(accountRow.Cells("EMail").Value)) Then

                    ' The greeting is rebuilt for each account as name, colon, the fixed line and
                    ' the school signature, then converted to HTML at the send.
                    MsgText = accountRow.Cells("FName").Value & " " & accountRow.Cells("LName").Value & ":" & vbCrLf &
                              vbCrLf &
                              "Your Registration Form is below" & vbCrLf &
                              vbCrLf &
                              oGlobal.School.EMailSig & vbCrLf &
                              vbCrLf

                    Dim mailstring As String

                    ' RDate is used when RegDateChk is checked; otherwise 1 Jan 1900 is passed.
                    ' The print branch applies the same choice to the SDateReg report parameter.
                    If Me.RegDateChk.Checked = True Then
                        mailstring = myMailer.WriteRegNoClasses(AcctId,
                                                                Me.RDate.Value)
                    Else
                        mailstring = myMailer.WriteRegNoClasses(AcctId,
                                                                DateSerial(1900, 1, 1))
                    End If

                    Do

                        With oGlobal.School
                            If .EMailNotify = 1 Then
                                CcAddr = .SEMail
                            End If
                            EMailSendText = myMailer.sendEMail(.SEMail,
                                                               accountRow.Cells("EMail").Value,
                                                               MsgTitle,
                                                               MsgText.Replace(vbCrLf, "<br />" + vbCrLf) + mailstring,
                                                               .EMailSrvr,
                                                               .EMailAcct,
                                                               .EMailPwrd,
                                                               .EMailPort,
                                                               LogFile,
                                                               True,
                                                               True,
                                                               CcAddr,
                                                               Nothing,
                                                               "1",
                                                               "1")
                        End With

                        Me.UseWaitCursor = False

                        ' As with confirmations, success means the reply contains "success";
                        ' otherwise the user chooses retry, skip or cancel.
                        If EMailSendText.Contains("success") Then
                            EMailCount.Text += 1
                            Exit Do
                        Else
                            EmailErrorDialog.EmailError.Text = "Unable to email registration form to" & Chr(13) &
                                                               accountRow.Cells("FName").Value & " " &
                                                               accountRow.Cells("LName").Value & Chr(13) &
                                                               accountRow.Cells("EMail").Value & Chr(13) &
                                                               Chr(13) & EMailSendText

                            Dim resp As MsgBoxResult = EmailErrorDialog.ShowDialog()
                            EmailErrorDialog.Dispose()
                            Select Case resp
                                Case MsgBoxResult.Retry
                                    Processing.Text = "Waiting 30 seconds to retry"
                                    Application.DoEvents()
                                    System.Threading.Thread.Sleep(30000)
                                    Processing.Text = "Processing .  .  ."
                                    Application.DoEvents()
                                Case MsgBoxResult.Cancel
                                    ' Cancel stops the whole run but still shows the summary.
                                    Exit For
                                Case Else
                                    Exit Do
                            End Select
                        End If
                    Loop

                Else
                    If ReportPrint = 1 Then
                        Dim RegRprt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                        ' This single report file serves every printed registration form,
                        ' whichever status option was chosen.
                        RegRprt.FileName = oGlobal.ReportPath + "acctregc.rpt"
                        If Me.RegDateChk.Checked = True Then
                            RegRprt.SetParameterValue("SDateReg", Me.RDate.Value)
                        Else
                            RegRprt.SetParameterValue("SDateReg", DateSerial(1900, 1, 1))
                        End If
                        RegRprt.SummaryInfo.ReportTitle = "AccountRegistrationForm"

                        ' This narrows the report's saved formula to one account; AcctId 7 appends
                        ' " and {Account.AcctID}=7".
                        RegRprt.RecordSelectionFormula += " and {Account.AcctID}=" + CStr(AcctId)
                        oGlobal.SetDBLogonForReport(RegRprt)

                        ' Print errors are shown without stopping the run, and the report is
                        ' disposed whether or not printing succeeded.
                        Try
                            RegRprt.PrintToPrinter(PrinterSettings, PageSettings, False)
                            Me.PrintCount.Text += 1

                        Catch ep As Exception
                            MsgBox(ep.Message, MsgBoxStyle.Information, "Print Report Error")

                        Finally
                            RegRprt.Dispose()
                        End Try
                    End If
                End If

            End If
            Application.DoEvents()
        Next
        ' The bar is set to Maximum to mark completion, since its value wrapped modulo 100 during
        ' the loop.
        Me.UseWaitCursor = False
        AcctsProcessed.Value = AcctsProcessed.Maximum
        MsgBox("Registration Forms E-Mailed: " & Me.EMailCount.Text & Chr(13) & "Registration Forms Printed:  " & Me.PrintCount.Text, MsgBoxStyle.Information, "E-Mailing Registration Forms")

        EmailStatus.Visible = False

    End Sub

#End Region

End Class

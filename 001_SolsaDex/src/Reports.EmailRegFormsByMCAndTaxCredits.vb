' Sends each account a registration form or a tax credit report by e-mail, or prints a Crystal
' Reports copy for accounts with no e-mail address when the user asks for that. Both methods
' follow the same path. A Yes/No/Cancel prompt and an optional print dialog decide whether
' printing happens. The account rows are then walked one by one: a non-blank EMail field sends
' HTML text built by _mailManager through sendEMail, and a blank one prints a one-account report.
' Failed sends open EmailErrorDialog, where Retry waits and resends and Cancel ends the run. Both
' methods share the form's progress bar, count labels and status panel, which are reset at the
' start and summarised at the end.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mails a registration form to each account row loaded for the mail code in MailCodeGrid's
    ''' active row, or prints one when the row's EMail is blank. MailCodeGrid must have an active
    ''' row, since its cells are read before anything else happens.
    ''' </summary>
    Private Sub EmailRegFormByMC()
        Dim MC As String
        Dim MsgFailureType As MsgBoxResult
        Dim MailLogMgr As New _mailManager

        Dim PrintSettingsP As New Drawing.Printing.PrinterSettings
        Dim PageSettingsP As New Drawing.Printing.PageSettings
        Dim dlg As New PrintDialog
        Dim Suff As String

        Dim EmailSubject As String
        Dim EmailBody As String
        Dim EParasAtch As String
        Dim EParasList() As String

        Dim UserList As String = ""
        ' Cancel here leaves before any counter, cursor or table is touched.
        If MsgBox("Email Registration Forms to active accounts" & vbCr & _
                  "with a mail code of: " & _
                  MailCodeGrid.ActiveRow.Cells("MailCode").Value & " - " & _
                  MailCodeGrid.ActiveRow.Cells("Description").Value, _
                     MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Email Confirmations") = MsgBoxResult.Cancel Then Exit Sub

        ' The style flags add up to 35, which is Question plus the Yes/No/Cancel button set. The
        ' reply is therefore Yes, No or Cancel, so only Yes and Cancel are tested below.
        MsgFailureType = MsgBox("Do you want to print registration forms for the" & vbCrLf & _
                                    "accounts that have no e-mail address?", _
                                MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question + MsgBoxStyle.OkCancel, _
                                "E-Mail Account Registration Forms")
        If MsgFailureType = MsgBoxResult.Cancel Then Exit Sub

        ' PrintType 1 means accounts with a blank address are printed with the dialog's settings,
        ' and 2 means they are skipped. Answering No or cancelling the print dialog both give 2,
        ' so the run still e-mails.
        Dim PrintType As Integer
        If MsgFailureType = MsgBoxResult.Yes Then
            dlg.AllowSelection = True
            dlg.AllowSomePages = True

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintSettingsP = dlg.PrinterSettings
                PageSettingsP = dlg.PrinterSettings.DefaultPageSettings
                PrintType = 1
            Else
                PrintType = 2
            End If
        Else
            PrintType = 2
        End If

        EmailBody = "Your Registration Form is below." & vbCrLf & vbCrLf & _
                    oGlobal.School.EMailSig
        ' The count labels hold numbers as text and are later raised with +=, where VB converts
        ' the text, so "3" += 1 gives "4".
        AcctsProcessed.Value = 0
        EMailCount.Text = 0
        PrintCount.Text = 0

        ' DoEvents lets the wait cursor and the status panel paint before the table fill and the
        ' send loop block the form.
        Me.UseWaitCursor = True
        EmailStatus.Visible = True
        Application.DoEvents()

        ' The loop below reads this filled AccountMC table, keyed by the active row's mail code,
        ' not any grid.
        AccountMCTableAdapter.Fill(DB_MainMenu.AccountMC, MailCodeGrid.ActiveRow.Cells("MailCode").Value)

        EmailSubject = oGlobal.School.SName & ": Registration Form"

        For Each AcctMCRow In DB_MainMenu.AccountMC.Rows
            Dim AcctID As Integer = AcctMCRow("AcctID")
            Dim ThisAcct As School

            ' The bar value wraps with Mod 100, so the 150th account shows 50; it shows activity,
            ' not the share of work done.
            AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
            Application.DoEvents()

            ' Convert.ToString turns a DBNull EMail into an empty string, so null, empty and
            ' spaces-only addresses all go to the print branch.
            If Not String.IsNullOrWhiteSpace(Convert.ToString(AcctMCRow("EMail"))) Then
                ' do EMail Code
                EmailBody = AcctMCRow("FName") & " " & AcctMCRow("LName") & ":" & vbCrLf & vbCrLf & _
                            "Your Registration Form is below." & vbCrLf & vbCrLf & _
                            oGlobal.School.EMailSig & vbCrLf & vbCrLf

                ' The printed form at 163 uses the same rule, so the e-mailed and printed copies
                ' get the same date.
                If RegDateChk.Checked Then
                    EParasAtch = MailLogMgr.WriteRegNoClasses(AcctID, RDate.Value)
                Else
                    EParasAtch = MailLogMgr.WriteRegNoClasses(AcctID, DateSerial(1900, 1, 1))
                End If

                ' Each pass resends the same body to the same account. The loop ends on a success
                ' reply or on any dialog answer other than Retry.
                Dim DlgResult As MsgBoxResult
                Do While (True)
                    ' ThisAcct holds the school's settings, not the account's, and its sender
                    ' address, server, login and port feed sendEMail. When EMailNotify is 1, the
                    ' school address becomes UserList, which then stays set for every later
                    ' account.
                    ThisAcct = oGlobal.School
                    If ThisAcct.EMailNotify = 1 Then
                        UserList = ThisAcct.SEMail
                    End If

                    With ThisAcct
                        ' Line breaks in the text become "<br />" plus the break so they survive
                        ' in an HTML body. The string from WriteRegNoClasses is appended after the
                        ' signature, so the form travels in the message itself.
                        Suff = MailLogMgr.sendEMail(.SEMail, AcctMCRow("EMail"), _
                                                    EmailSubject, _
                                                    EmailBody.Replace(vbCrLf, "<br />" & vbCrLf) & EParasAtch, _
                                                    .EMailSrvr, .EMailAcct, _
                                                    .EMailPwrd, .EMailPort, _
                                                    LogFile, True, True, _
                                                    UserList)
                    End With
                    Me.UseWaitCursor = False

                    ' Success is judged only by the lowercase word "success" in the returned text.
                    ' Any other reply counts as a failure and is shown in the dialog.
                    If Suff.Contains("success") Then
                        EMailCount.Text += 1
                        Exit Do
                    Else
                        EmailErrorDialog.EmailError.Text = "Unable to email registration form to" & vbCr & _
                                                           AcctMCRow("FName") & " " & _
                                                           AcctMCRow("LName") & vbCr & _
                                                           AcctMCRow("EMail") & vbCr & _
                                                           vbCr & Suff

                        ' The dialog result is cast by number; Retry and Cancel have the same
                        ' values in DialogResult and MsgBoxResult.
                        DlgResult = CType(EmailErrorDialog.ShowDialog, MsgBoxResult)
                        ' Disposing the default instance is allowed because VB creates a fresh
                        ' EmailErrorDialog the next time it is used.
                        EmailErrorDialog.Dispose()
                        If DlgResult = MsgBoxResult.Retry Then
                            Processing.Text = "Waiting 30 seconds to retry"
                            Application.DoEvents()
                            ' The 30-second Sleep blocks the UI thread, which is why DoEvents runs
                            ' first so the waiting message is painted.
                            System.Threading.Thread.Sleep(30000)
                            Processing.Text = "Processing .  .  ."
                            Application.DoEvents()
                        Else
                            Exit Do
                        End If
                    End If
                Loop

                ' Cancel leaves the account loop, but the summary after it still reports the
                ' counts so far. Any other non-Retry answer moves on to the next account.
                If DlgResult = MsgBoxResult.Cancel Then Exit For

            Else
                ' Do Print Code
                If PrintType = 1 Then
                    ' One report document is created per printed account and is disposed in
                    ' Finally even when loading or printing fails.
                    Dim CrRptDoc As New ReportDocument

                    Try
                    CrRptDoc.FileName = oGlobal.ReportPath & "acctregc.rpt"

                    If RegDateChk.Checked Then
                        CrRptDoc.SetParameterValue("SDateReg", RDate.Value)
                    Else
                        CrRptDoc.SetParameterValue("SDateReg", DateSerial(1900, 1, 1))
                    End If

                    CrRptDoc.SummaryInfo.ReportTitle = "AccountRegistrationForm"

                    ' Appends to the selection formula saved in acctregc.rpt so that only this
                    ' account prints; for example, AcctID 42 adds " and {Account.AcctID}=42".
                    CrRptDoc.RecordSelectionFormula &= " and {Account.AcctID}=" & AcctID
                    ' The database logon is applied before PrintToPrinter, which is where the
                    ' report reads its data.
                    oGlobal.SetDBLogonForReport(CrRptDoc)
                        ' Prints to the printer chosen in the dialog, and the count rises only
                        ' after the call returns without an exception.
                        CrRptDoc.PrintToPrinter(PrintSettingsP, PageSettingsP, False)
                        PrintCount.Text += 1
                    Catch EX As Exception
                        ' A print failure shows its message, and the loop goes on with the next
                        ' account.
                        MsgBox(EX.Message, vbInformation + vbOKOnly, "Print Report Error")
                    Finally
                        CrRptDoc.Dispose()
                    End Try
                End If
            End If


            Application.DoEvents()
        Next

        Me.UseWaitCursor = False
        ' Fills the bar at the end, wherever the wrapping counter stopped.
        AcctsProcessed.Value = AcctsProcessed.Maximum

        MsgBox("Registration Forms E-Mailed: " & EMailCount.Text & vbCr & _
               "Registration Forms Printed:  " & PrintCount.Text, _
            vbInformation + vbOKOnly, "E-Mailing Registration Forms")
        EmailStatus.Visible = False

    End Sub

    ''' <summary>
    ''' E-mails tax credit reports for the TaxFDate to TaxTDate range to accounts shown in
    ''' AccountGrid, or prints them for blank addresses when asked. Only the first account-select
    ''' option is accepted, and only with status index 1 or 5.
    ''' </summary>
    Private Sub EmailTaxC()
        Dim MsgFailureType As MsgBoxResult
        Dim MailLogMgr As New _mailManager

        Dim CodeMgr As New ChgCodeManager
        Dim CodeValue As New ChgCode

        Dim PrintSettingsP As New Drawing.Printing.PrinterSettings
        Dim PageSettingsP As New Drawing.Printing.PageSettings
        Dim dlg As New PrintDialog
        Dim Suff As String

        Dim EmailSubject As String
        Dim EmailBody As String
        Dim EParasAtch As String
        Dim EParasList() As String

        Dim UserList As String = ""
        Dim AcctSelect As Integer


        ' When ActiveOnly is True, the loop handles only the rows selected in the grid.
        Dim ActiveOnly As Boolean = False

        ' Same flag sum as the registration prompt, so the reply is Yes, No or Cancel.
        MsgFailureType = MsgBox("Do you want to print tax credit reports for the" & vbCrLf & _
                                    "accounts that have no e-mail address?", _
                                MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question + MsgBoxStyle.OkCancel, _
                                "E-Mail Tax Credit reports")
        If MsgFailureType = MsgBoxResult.Cancel Then Exit Sub

        Dim PrintType As Integer
        If MsgFailureType = MsgBoxResult.Yes Then
            dlg.AllowSelection = True
            dlg.AllowSomePages = True

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintSettingsP = dlg.PrinterSettings
                PageSettingsP = dlg.PrinterSettings.DefaultPageSettings
                PrintType = 1
            Else
                PrintType = 2
            End If
        Else
            PrintType = 2
        End If

        EmailBody = "Your Tax Credit Report is below" & vbCrLf & vbCrLf & _
                    oGlobal.School.EMailSig & vbCrLf & vbCrLf
        AcctsProcessed.Value = 0
        EMailCount.Text = 0
        PrintCount.Text = 0

        Me.UseWaitCursor = True
        EmailStatus.Visible = True
        Application.DoEvents()

        ' Index 1 refills DB_MainMenu.Account through FillBy2 with argument 0 and then processes
        ' every grid row. Index 5 leaves the data as shown and processes selected rows only. Any
        ' other index, or the other select option, resets the cursor and exits.
        If AcctSelOpt1.Checked Then
            Select Case AcctStatusList.SelectedIndex
                Case 1  ' Active
                    ActiveOnly = False
                    AccountTableAdapter.FillBy2(DB_MainMenu.Account, 0)
                Case 5
                    ActiveOnly = True
                Case Else
                    MsgBox("Tax Credit reports may be e-mailed only" & vbCr & _
                            "to 'Active' or 'Individual' accounts.", _
                            MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "E-Mail Tax Credit reports")
                    Me.UseWaitCursor = False
                    Exit Sub
            End Select
        Else
            MsgBox("E-Mail Tax Credit reports by the selected option is not supported.", _
                    MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "E-Mail Tax Credit reports")
            Me.UseWaitCursor = False
            Exit Sub
        End If

        EmailSubject = oGlobal.School.SName & ": Tax Credit Report"

        Dim AcctID As Integer

        ' The loop walks AccountGrid rows rather than a table, so what the grid holds decides
        ' which accounts are seen.
        For Each row As UltraGridRow In AccountGrid.Rows
            AcctID = row.Cells("AcctID").Value

            ' The row with AcctID 10000 is always skipped: it is not mailed, printed or counted.
            If AcctID <> 10000 Then
                ' With ActiveOnly False every row passes; with True only the rows selected in the
                ' grid pass.
                If Not (ActiveOnly) Or row.Selected Then

                    AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
                    Application.DoEvents()

                    If Not String.IsNullOrWhiteSpace(Convert.ToString(row.Cells("EMail").Value)) Then

                        EmailBody = row.Cells("FName").Value & " " & row.Cells("LName").Value & ":" & vbCrLf & vbCrLf & _
                                    "Your Tax Credit Report is below" & vbCrLf & vbCrLf & _
                                    oGlobal.School.EMailSig & vbCrLf & vbCrLf

                        ' WriteTaxC gets the same two dates that the printed report receives as
                        ' SDate and EDate, so e-mailed and printed copies cover the same range.
                        EParasAtch = MailLogMgr.WriteTaxC(AcctID, TaxFDate.Value, TaxTDate.Value)

                        ' An empty result sends nothing and is not counted. Because this is the
                        ' address branch, that account is not printed either.
                        If EParasAtch.Length > 0 Then
                            Dim DlgResult As MsgBoxResult
                            Do While (True)
                                Dim ThisAcct As School = oGlobal.School

                                If ThisAcct.EMailNotify = 1 Then
                                    UserList = ThisAcct.SEMail
                                End If

                                With ThisAcct
                                    Suff = MailLogMgr.sendEMail(.SEMail, row.Cells("EMail").Value, _
                                                                EmailSubject, _
                                                                EmailBody.Replace(vbCrLf, "<br />" & vbCrLf) & EParasAtch, _
                                                                .EMailSrvr, .EMailAcct, _
                                                                .EMailPwrd, .EMailPort, LogFile, _
                                                                True, True, UserList)
                                End With
                                Me.UseWaitCursor = False

                                ' Success is tested the same way as for registration forms, by the
                                ' lowercase word "success" in the reply.
                                If Suff.Contains("success") Then
                                    EMailCount.Text += 1
                                    Exit Do
                                Else
                                    EmailErrorDialog.EmailError.Text = "Unable to email tax credit report to" & vbCr & _
                                                                       row.Cells("FName").Value & " " & _
                                                                       row.Cells("LName").Value & vbCr & _
                                                                       row.Cells("EMail").Value & vbCr & _
                                                                       vbCr & Suff

                                    DlgResult = CType(EmailErrorDialog.ShowDialog, MsgBoxResult)
                                    EmailErrorDialog.Dispose()
                                    If DlgResult = MsgBoxResult.Retry Then
                                        Processing.Text = "Waiting 30 seconds to retry"
                                        Application.DoEvents()
                                        System.Threading.Thread.Sleep(30000)
                                        Processing.Text = "Processing .  .  ."
                                        Application.DoEvents()
                                    Else
                                        Exit Do
                                    End If
                                End If
                            Loop

                            ' Cancel ends the whole run, and the summary below still shows the
                            ' counts reached.
                            If DlgResult = MsgBoxResult.Cancel Then Exit For
                        End If
                    Else
                        ' Do Print Code
                        If PrintType = 1 Then
                            Dim CrRptDoc As New ReportDocument

                            Try
                            CrRptDoc.FileName = oGlobal.ReportPath & "accttaxc.rpt"
                            CrRptDoc.SetParameterValue("SDate", TaxFDate.Value)
                            CrRptDoc.SetParameterValue("EDate", TaxTDate.Value)

                            CrRptDoc.SummaryInfo.ReportTitle = "AccountTaxCredit"

                            ' Narrows the formula saved in accttaxc.rpt to this one account in the
                            ' same way as the registration report.
                            CrRptDoc.RecordSelectionFormula &= " and {Account.AcctID}=" & AcctID
                            oGlobal.SetDBLogonForReport(CrRptDoc)
                                CrRptDoc.PrintToPrinter(PrintSettingsP, PageSettingsP, False)
                                PrintCount.Text += 1
                            Catch EX As Exception
                                MsgBox(EX.Message, vbInformation + vbOKOnly, "Print Report Error")
                            Finally
                                CrRptDoc.Dispose()
                            End Try
                        End If
                    End If
                End If
            End If

            Application.DoEvents()
        Next

        Me.UseWaitCursor = False
        ' Fills the bar, then reports the two counters that the loop raised.
        AcctsProcessed.Value = AcctsProcessed.Maximum

        MsgBox("Tax Credit Reports E-Mailed: " & EMailCount.Text & vbCr & _
               "Tax Credit Reports Printed:  " & PrintCount.Text, _
            vbInformation + vbOKOnly, "E-Mailing Tax Credit Reports")
        EmailStatus.Visible = False

    End Sub

End Class

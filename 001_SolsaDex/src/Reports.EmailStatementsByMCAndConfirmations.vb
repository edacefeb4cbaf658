' Emails per-account documents from the Reports form: statements for the accounts under the
' selected mail code, and account confirmations for the chosen accounts. Either routine can
' instead print a Crystal Reports copy for accounts with no e-mail address. Both follow the same
' order: ask about printing, optionally pick a printer, reset the counters and show the status
' panel, then loop over the accounts. In that loop each account is e-mailed with a retry dialog,
' or else printed. A summary box ends the run. Sender, server and message text come from
' oGlobal.School, and Application.DoEvents keeps the form repainting during the single-threaded
' loop.
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Emails a statement to each account under the mail code in the active row of MailCodeGrid,
    ''' which must have an active row. Accounts are included only when StmtSelection accepts them.
    ''' Accounts without an address are printed only if the user asked for printing and confirmed a
    ''' printer.
    ''' </summary>
    Private Sub EmailStmtsByMC()
        Dim EMailService As New _mailManager
        Dim ChgCodeServices As New ChgCodeManager
        Dim ChgCodeRcd As New ChgCode
        Dim PrtDoc As New System.Drawing.Printing.PrinterSettings
        Dim PDoc As New System.Drawing.Printing.PageSettings
        Dim PDProp As New System.Windows.Forms.PrintDialog
        Dim AcctNo As Integer
        Dim acRcd As Object
        Dim ErrMsg As String
        Dim strBody As String = ""
        Dim strSubj As String
        Dim strMsgTxt As String = ""
        Dim strPdfPath As String = ""
        Dim strFCHLBack As String = ""
        Dim Feedback As MsgBoxResult
        Dim blnPDF As Boolean
        ' "0000" means no specific charge was chosen; the print path builds the same "0000" for
        ' its GL filter.
        Dim strCharge As String = "0000"
        Dim strFee As String = "0000"
        ' 1 means print accounts that have no e-mail address to the chosen printer, and 2 means
        ' skip them; it is always set before the loop.
        Dim PrtStatus As Integer
        Dim LateFeeGLNo As String
        Const MC_LATEFEE As Integer = 2

        ' The late-fee GL number is looked up before any prompt, so it is ready for both the
        ' e-mail arguments and the report filter.
        ChgCodeServices.getChgCodeFromId(MC_LATEFEE, ChgCodeRcd)
        LateFeeGLNo = ChgCodeRcd.GLNo

        Feedback = MsgBox("Email Statements to active accounts" & vbCr & _
                          "with a mail code of: " & _
                          MailCodeGrid.ActiveRow.Cells("MailCode").Value & _
                          " - " & MailCodeGrid.ActiveRow.Cells("Description").Value, _
                          MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Email Statements")

        ' The first box offers only OK and Cancel, so anything but Cancel goes ahead.
        If Feedback <> MsgBoxResult.Cancel Then
            ' The style flags add up to Question (32) + AbortRetryIgnore (2) + OkCancel (1) = 35,
            ' which is Question with YesNoCancel (3). The user therefore sees Yes, No and Cancel.
            Feedback = MsgBox("Do you want to print statements for the" + vbCrLf + _
              "accounts that have no e-mail address?", MsgBoxStyle.Question + _
              MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel, "Email Statements")
            If Feedback <> MsgBoxResult.Cancel Then
                If Feedback = MsgBoxResult.Yes Then
                    PDProp.AllowSelection = True
                    PDProp.AllowSomePages = True
                    ' Cancelling the printer dialog still sends the e-mails; it only turns
                    ' printing off.
                    If PDProp.ShowDialog = Windows.Forms.DialogResult.OK Then
                        PrtDoc = PDProp.PrinterSettings
                        PDoc = PDProp.PrinterSettings.DefaultPageSettings
                        PrtStatus = 1
                    Else
                        PrtStatus = 2
                    End If
                Else
                    PrtStatus = 2
                End If
                strFCHLBack = oGlobal.School.EMailStm + vbCrLf + vbCrLf + oGlobal.School.EMailSig
                ' The counters are reset and DoEvents runs so the status panel paints before the
                ' blocking table fill.
                AcctsProcessed.Value = 0
                EMailCount.Text = 0
                PrintCount.Text = 0
                Me.UseWaitCursor = True
                EmailStatus.Visible = True
                Application.DoEvents()

                ' Loads the account rows for the selected mail code into DB_MainMenu.AccountMC,
                ' which the loop below walks.
                Me.AccountMCTableAdapter.Fill(Me.DB_MainMenu.AccountMC, _
                                              CStr(MailCodeGrid.ActiveRow.Cells("MailCode").Value))

                If StmtFmtList.SelectedIndex = 0 Then
                    blnPDF = False
                Else
                    blnPDF = True
                End If
                ' Maps the statement option to the type code passed to WriteStmt: 0 gives "", 1
                ' gives "B", and 2 or 3 give "C". Option 3 also narrows to one charge and,
                ' optionally, the late fee.
                If StmtOpt.Value = 0 Then
                    strMsgTxt = ""
                ElseIf StmtOpt.Value = 1 Then
                    strMsgTxt = "B"
                ElseIf StmtOpt.Value = 2 Then
                    strMsgTxt = "C"
                ElseIf StmtOpt.Value = 3 Then
                    strMsgTxt = "C"
                    If StmtChargeList.SelectedIndex > 0 Then
                        strCharge = StmtChargeList.SelectedValue
                    End If
                    If StmtChkLateFee.Checked Then strFee = LateFeeGLNo
                End If
                strSubj = oGlobal.School.SName + ": Account " + _
                          oGlobal.School.StmtTitle

                For Each acRcd In DB_MainMenu.AccountMC.Rows
                    AcctNo = acRcd("AcctID")
                    ' The progress bar cycles rather than filling: on the 100th account, (99 + 1)
                    ' Mod 100 returns it to 0. It shows activity, not a fraction done.
                    AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
                    Application.DoEvents()
                    If StmtSelection(AcctNo, strCharge) Then
                        ' Convert.ToString turns DBNull into an empty string, so a null address
                        ' and a blank one both fall through to the print branch. Accounts that
                        ' have an address are never printed.
                        If Not String.IsNullOrWhiteSpace(Convert.ToString(acRcd("EMail"))) Then
                            ' Rebuilt per account so the greeting carries the holder's name,
                            ' followed by the school's statement text and signature.
                            strFCHLBack = acRcd("FName") & " " & acRcd("LName") & ":" & vbCrLf & vbCrLf & oGlobal.School.EMailStm & vbCrLf & vbCrLf & _
                                oGlobal.School.EMailSig & vbCrLf
                            ' Whatever WriteStmt returns is appended to the message body when it
                            ' is sent.
                            strPdfPath = EMailService.WriteStmt(AcctNo, StmtSDate.Value, StmtEDate.Value, _
                             blnPDF, StmtChk2.Checked, strMsgTxt, _
                             strCharge, strFee, StmtNote.Text, PayTerms.Text)
                            ' Repeats the send for this account until it succeeds or the user
                            ' picks Ignore or Cancel in the error dialog.
                            While True
                                With oGlobal.School
                                    If .EMailNotify = 1 Then strBody = .SEMail
                                    ' Each CRLF in the greeting gets "<br />" put in front of it
                                    ' so the lines break in an HTML body. For example, "Ann Lee:"
                                    ' & vbCrLf becomes "Ann Lee:<br />" & vbCrLf.
                                    ErrMsg = EMailService.sendEMail(.SEMail, acRcd("EMail"), strSubj, _
                                                                    strFCHLBack.Replace(vbCrLf, "<br />" & vbCrLf) & _
                                                                    strPdfPath, _
                                                                    .EMailSrvr, .EMailAcct, .EMailPwrd, _
                                                                    .EMailPort, LogFile, True, True, strBody, _
                                                                    Nothing, "1", "1")
                                End With
                                Me.UseWaitCursor = False
                                ' A send counts as successful only when the returned text contains
                                ' the lowercase word "success". Text is coerced to a number,
                                ' incremented and stored back.
                                If ErrMsg.Contains("success") Then
                                    EMailCount.Text += 1
                                    Exit While
                                Else
                                    EmailErrorDialog.EmailError.Text = _
                                        "Unable to email statement to" & vbCr & _
                                        acRcd("FName") & " " & _
                                        acRcd("LName") & vbCr & _
                                        acRcd("EMail") & vbCr & _
                                        vbCr & ErrMsg
                                    Feedback = EmailErrorDialog.ShowDialog
                                    EmailErrorDialog.Dispose()
                                    ' Retry blocks the UI thread for 30 seconds. DoEvents runs
                                    ' before and after so the waiting label is actually painted.
                                    If Feedback = MsgBoxResult.Retry Then
                                        Processing.Text = "Waiting 30 seconds to retry"
                                        Application.DoEvents()
                                        System.Threading.Thread.Sleep(30000)
                                        Processing.Text = ("Processing .  .  .")
                                        Application.DoEvents()
                                    ElseIf Feedback = MsgBoxResult.Cancel Then
                                        ' Cancel abandons all remaining accounts, but the summary
                                        ' below still reports the counts so far.
                                        Exit For
                                    Else
                                        ' Any other choice skips only this account and moves on to
                                        ' the next.
                                        Exit While
                                    End If
                                End If
                            End While
                        ElseIf PrtStatus = 1 Then
                            ' Print Report
                            Dim LtrReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                            Dim selectstr As String = ""
                            Dim selfee As String = ""
                            ' The format choice selects the report file, matching the PDF flag
                            ' chosen for e-mail.
                            If StmtFmtList.SelectedIndex = 0 Then
                                LtrReport.FileName = oGlobal.ReportPath + "stmtrbal.rpt"
                            Else
                                LtrReport.FileName = oGlobal.ReportPath + "stmtibal.rpt"
                            End If
                            LtrReport.SetParameterValue("SDate", StmtSDate.Value)
                            LtrReport.SetParameterValue("EDate", StmtEDate.Value)
                            ' The report parameter is the inverse of the StmtChk2 value that is
                            ' passed directly to WriteStmt.
                            LtrReport.SetParameterValue("nostudents", Not StmtChk2.Checked)
                            LtrReport.SetParameterValue("StmtNote", StmtNote.Text)
                            LtrReport.SetParameterValue("PmtNote", PayTerms.Text)
                            LtrReport.SetParameterValue("ZipSort", False)
                            If StmtOpt.Value = 0 Then
                                LtrReport.SetParameterValue("Type", "")
                            ElseIf StmtOpt.Value = 1 Then
                                ' Abs includes credit balances as well as debits. The 0.009
                                ' threshold treats anything under a cent as zero, both here and
                                ' below.
                                selfee = " and Abs({Trans.Balance})>0.009"
                                LtrReport.SetParameterValue("Type", "B")
                            ElseIf StmtOpt.Value = 2 Then
                                selfee = " and ({Trans.Type}='C' and {Trans.Balance}>0.009)"
                                LtrReport.SetParameterValue("Type", "C")
                            ElseIf StmtOpt.Value = 3 Then
                                LtrReport.SetParameterValue("Type", "C")
                                ' Index 0 of the charge list means no specific charge, giving
                                ' "0000" to match the e-mail path.
                                If StmtChargeList.SelectedIndex = 0 Then
                                    selectstr = "0000"
                                Else
                                    selectstr = CStr(StmtChargeList.SelectedValue)
                                End If
                                If StmtChkLateFee.Checked Then
                                    ' Keeps transactions on either the chosen GL number or the
                                    ' late-fee GL number that still have a balance.
                                    selfee = " and ({Trans.GlNo}='" + selectstr + "' or " + _
                                             "{Trans.GlNo}='" + LateFeeGLNo + "') and {Trans.Balance}>0.009"
                                Else
                                    selfee = " and {Trans.GlNo}='" + selectstr + "' and {Trans.Balance}>0.009"
                                End If
                            End If
                            ' Extends the filter already stored in the .rpt file. For example,
                            ' account 1234 with option 1 appends " and {Account.AcctID}=1234 and
                            ' Abs({Trans.Balance})>0.009".
                            LtrReport.RecordSelectionFormula = LtrReport.RecordSelectionFormula + _
                                " and {Account.AcctID}=" + _
                                CStr(AcctNo) + selfee
                            ' Database logon is applied after the file and filter are set and
                            ' before printing.
                            oGlobal.SetDBLogonForReport(LtrReport)
                            Try
                                ' A failed print shows the error and the loop carries on.
                                ' PrintCount rises only on success, and Finally always releases
                                ' the report.
                                LtrReport.PrintToPrinter(PrtDoc, PDoc, False)
                                PrintCount.Text += 1
                            Catch ex As Exception
                                MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
                            Finally
                                LtrReport.Dispose()
                            End Try
                        End If
                    End If
                    Application.DoEvents()
                Next acRcd
                Me.UseWaitCursor = False
                ' Forces the bar to full at the end, since the Mod 100 cycling leaves it at an
                ' arbitrary point.
                AcctsProcessed.Value = AcctsProcessed.Maximum
                MsgBox("Statements E-Mailed: " + EMailCount.Text + vbCr + "Statements Printed:  " + PrintCount.Text, _
                       MsgBoxStyle.Information, "E-Mailing Statements")
                EmailStatus.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Emails account confirmations from AccountGrid, and optionally prints those for accounts
    ''' without an address. It supports only account selection by status, with the status list on
    ''' index 1 or 5.
    ''' </summary>
    Private Sub EMailConfirmations()
        Dim EMailService As New _mailManager
        Dim ChgCodeServices As New ChgCodeManager
        Dim ChgCodeRcd As New ChgCode
        Dim PrtDoc As New System.Drawing.Printing.PrinterSettings
        Dim PDoc As New System.Drawing.Printing.PageSettings
        Dim PDProp As New System.Windows.Forms.PrintDialog
        Dim AcctNo As Integer
        Dim ErrMsg As String
        Dim strBody As String = ""
        Dim strSubj As String
        Dim LtrStr As String
        Dim strFCHLBack As String = ""
        Dim PrtStatus As Integer
        Dim Feedback As MsgBoxResult
        Dim blnTransAll As Boolean
        Dim blnTransTotal As Boolean
        Dim blnPayments As Boolean
        Dim blnDescr As Boolean
        Dim blnReq As Boolean
        Dim blnActive As Boolean

        strFCHLBack = ""

        ' The same flag sum as the statement routine gives Yes/No/Cancel with a question icon.
        Feedback = MsgBox("Do you want to print confirmations for the" + vbCrLf + "accounts that have no e-mail address?", _
                                  MsgBoxStyle.Question + MsgBoxStyle.OkCancel + _
                                  MsgBoxStyle.AbortRetryIgnore, "Email Confirmations")
        If Feedback <> MsgBoxResult.Cancel Then
            If Feedback = MsgBoxResult.Yes Then
                PDProp.AllowSelection = True
                PDProp.AllowSomePages = True
                If PDProp.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PrtDoc = PDProp.PrinterSettings
                    PDoc = PDProp.PrinterSettings.DefaultPageSettings
                    PrtStatus = 1
                Else
                    PrtStatus = 2
                End If
            Else
                PrtStatus = 2
            End If
            ' One subject is shared by every confirmation sent in this run.
            strSubj = oGlobal.School.SName + ": Account Confirmation"

            AcctsProcessed.Value = 0
            EMailCount.Text = 0
            PrintCount.Text = 0
            Me.UseWaitCursor = True
            EmailStatus.Visible = True
            Application.DoEvents()

            ' Index 1 reloads the Account table through FillBy2 with 0 and processes every grid
            ' row. Index 5 keeps the current data and processes only the selected grid rows. Every
            ' other case restores the cursor and panel and returns before anything is sent.
            If AcctSelOpt1.Checked Then
                Select Case AcctStatusList.SelectedIndex
                    Case 1
                        blnActive = False
                        Me.AccountTableAdapter.FillBy2(Me.DB_MainMenu.Account, 0)
                    Case 5
                        blnActive = True
                    Case Else
                        MsgBox("Confirmation forms may be e-mailed only" + vbCr + _
                            "to 'Active' or 'Individual' accounts.", _
                            MsgBoxStyle.Information, "E-Mail Confirmations")
                        Me.UseWaitCursor = False
                        EmailStatus.Visible = False
                        Exit Sub
                End Select
            Else
                MsgBox("E-Mail Confirmations by the selected option is not supported.", _
                            MsgBoxStyle.Information, "E-Mail Confirmations")
                Me.UseWaitCursor = False
                EmailStatus.Visible = False
                Exit Sub
            End If

            ' ConfChk1 to ConfChk4 feed WriteCfirm. ConfChk2 (payments) affects only the e-mail,
            ' because the printed reports receive no payments parameter.
            blnTransTotal = ConfChk1.Checked
            blnPayments = ConfChk2.Checked
            blnDescr = ConfChk3.Checked
            blnReq = ConfChk4.Checked
            ' Option 0 requests all transactions and also picks acctcfrl.rpt when printing; option
            ' 1 picks acctcfrs.rpt.
            If ConfOption.CheckedIndex = 0 Then
                blnTransAll = True
            Else
                blnTransAll = False
            End If
            For Each AcctRow As UltraGridRow In AccountGrid.Rows
                AcctNo = AcctRow.Cells("AcctID").Value
                ' Account 10000 is always skipped. With index 1, blnActive is False so every other
                ' row passes; with index 5, only selected rows pass. Progress advances only for
                ' rows that pass this filter.
                If AcctNo <> 10000 AndAlso (Not blnActive Or AcctRow.Selected) Then
                    AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
                    Application.DoEvents()
                    If Not String.IsNullOrWhiteSpace(Convert.ToString(AcctRow.Cells("EMail").Value)) Then
                        ' The confirmation text is built once per account, before the retry loop,
                        ' and is reused on every retry.
                        LtrStr = EMailService.WriteCfirm _
                            (oGlobal.SchID, AcctNo, blnTransAll, _
                             blnTransTotal, blnDescr, blnReq, blnPayments)
                        While True
                            With oGlobal.School
                                If .EMailNotify = 1 Then strBody = .SEMail
                                ' Unlike the statement greeting, the name here has no trailing
                                ' colon, and the school's confirmation text replaces the statement
                                ' text.
                                strFCHLBack = AcctRow.Cells("FName").Value & " " & _
                                AcctRow.Cells("LName").Value & vbCrLf & vbCrLf & _
                                oGlobal.School.EMailCon & vbCrLf & vbCrLf & _
                                oGlobal.School.EMailSig & vbCrLf
                                ErrMsg = EMailService.sendEMail(.SEMail, AcctRow.Cells("EMail").Value, strSubj, _
                                                                strFCHLBack.Replace(vbCrLf, "<br />" & vbCrLf) & _
                                                                LtrStr, _
                                                                .EMailSrvr, .EMailAcct, .EMailPwrd, _
                                                                .EMailPort, LogFile, True, True, strBody, _
                                                                Nothing, "1", "1")
                            End With
                            ' Success, retry, cancel and skip work the same way as for statements.
                            ' Here the wait cursor stays on while each send is attempted.
                            If ErrMsg.Contains("success") Then
                                EMailCount.Text += 1
                                Exit While
                            Else
                                EmailErrorDialog.EmailError.Text = _
                                    "Unable to email confirmation to" & vbCr & _
                                    AcctRow.Cells("FName").Value & " " & _
                                    AcctRow.Cells("LName").Value & vbCr & _
                                    AcctRow.Cells("EMail").Value & vbCr & _
                                    vbCr & ErrMsg
                                Feedback = EmailErrorDialog.ShowDialog
                                EmailErrorDialog.Dispose()
                                If Feedback = MsgBoxResult.Retry Then
                                    Processing.Text = "Waiting 30 seconds to retry"
                                    Application.DoEvents()
                                    System.Threading.Thread.Sleep(30000)
                                    Processing.Text = ("Processing .  .  .")
                                    Application.DoEvents()
                                ElseIf Feedback = MsgBoxResult.Cancel Then
                                    ' Stops the whole account loop; the totals so far are still
                                    ' shown below.
                                    Exit For
                                Else
                                    Exit While
                                End If
                            End If
                        End While
                    ElseIf PrtStatus = 1 Then
                        ' Print Report
                        Dim LtrReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                        If ConfOption.CheckedIndex = 0 Then
                            LtrReport.FileName = oGlobal.ReportPath + "acctcfrl.rpt"
                        ElseIf ConfOption.CheckedIndex = 1 Then
                            LtrReport.FileName = oGlobal.ReportPath + "acctcfrs.rpt"
                        End If
                        ' Each report flag is the inverse of its checkbox: ticking ConfChk1 sends
                        ' notuition = False.
                        LtrReport.SetParameterValue("notuition", Not ConfChk1.Checked)
                        LtrReport.SetParameterValue("nodescription", Not ConfChk3.Checked)
                        LtrReport.SetParameterValue("norequirements", Not ConfChk4.Checked)
                        ' Adds this account's ID to the report file's existing selection formula,
                        ' for example " and {Account.AcctID}=1234".
                        LtrReport.RecordSelectionFormula = LtrReport.RecordSelectionFormula + _
                            " and {Account.AcctID}=" + _
                            CStr(AcctNo)
                        oGlobal.SetDBLogonForReport(LtrReport)
                        Try
                            ' Print errors are reported without stopping the loop, and the report
                            ' is disposed whether or not printing worked.
                            LtrReport.PrintToPrinter(PrtDoc, PDoc, False)
                            PrintCount.Text += 1
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
                        Finally
                            LtrReport.Dispose()
                        End Try
                    End If
                    Application.DoEvents()
                End If
            Next AcctRow
            Me.UseWaitCursor = False
            AcctsProcessed.Value = AcctsProcessed.Maximum
            ' DoEvents lets the full progress bar paint before the modal summary box blocks the
            ' form.
            Application.DoEvents()
            MsgBox("Confirmations E-Mailed: " + EMailCount.Text + vbCr + _
                    "Confirmations Printed:  " + PrintCount.Text, _
                   MsgBoxStyle.Information, "E-Mail Account Confirmation")
            EmailStatus.Visible = False
        End If

    End Sub

End Class

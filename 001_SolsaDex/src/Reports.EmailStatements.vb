' Emails an account statement to each selected account that has an e-mail address and can print a
' Crystal Reports statement for selected accounts without one. Options are read from the form's
' controls, the Account table is filled through the table adapter, and then the rows of
' AccountGrid are walked in order. For each row, StmtSelection decides whether the account is
' included, _mailManager.WriteStmt builds the statement text and sendEMail sends it. A failed send
' opens EmailErrorDialog, whose result retries after 30 seconds, skips the account or ends the
' run. The EMailCount and PrintCount labels keep the totals, which are reported when the loop
' finishes.
Partial Public Class Reports
    Inherits System.Windows.Forms.Form

    '###############################################################################################################################
    '       Module Name: Reports.vb
    '       Description: This is a Partial Class Module for the Reports Form
    '###############################################################################################################################
    '_________________________________________________________________________________________________________________________________
    '
    '   Subroutine: EmailStatements
    '
    '#################################################################################################################################
    Private Sub EmailStatements()
        ' sPeriod holds the statement text from WriteStmt, which is appended after each e-mail
        ' body; sMsg holds the send result, which is tested for "success".
        Dim sPeriod, sMsg As String
        Dim sStatus As String = ""
        Dim sType As String = ""
        ' Although named like a string, sNote is a Boolean: False for the first statement format,
        ' True for any other, and it is passed to WriteStmt.
        Dim sNote As Boolean
        Dim vAns As MsgBoxResult
        Dim iID As Integer
        Dim sSubject, sBody As String
        Dim chargeCode, lateFeeCode, lateFeeGLNo As String
        Dim GI As ChgCode
        Dim cManager As ChgCodeManager
        Dim mManager As _mailManager
        Dim prtSettings As System.Drawing.Printing.PrinterSettings
        Dim pageSettings As System.Drawing.Printing.PageSettings
        Dim prtDialog As PrintDialog
        ' iMode 1 prints statements for accounts without e-mail on the chosen printer; iMode 2
        ' skips those accounts.
        Dim iMode As Integer
        '
        mManager = New _mailManager
        '
        cManager = New ChgCodeManager
        GI = New ChgCode

        prtSettings = New System.Drawing.Printing.PrinterSettings
        pageSettings = New System.Drawing.Printing.PageSettings

        prtDialog = New PrintDialog
        ' "0000" is the default code handed to StmtSelection and WriteStmt; it changes only in the
        ' charge-code statement option below.
        chargeCode = "0000"
        lateFeeCode = "0000"
        '   Get the Late Fee GLNo (GI.Id=2)
        cManager.getChgCodeFromId(2, GI)
        lateFeeGLNo = GI.GLNo
        '
        If StmtSelOpt3.Checked Then
            MsgBox("E-Mail Statements by Class is not supported.", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "E-Mail Statements")
            Exit Sub
        End If
        '
        If StmtSelOpt7.Checked Then
            MsgBox("E-Mail Statements by Day is not supported.", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "E-Mail Statements")
            Exit Sub
        End If
        '
        vAns = MsgBox("Do you want to print statements for the" & vbCrLf & "accounts that have no e-mail address?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "E-Mail Account Statements")
        ' Cancel ends the routine with nothing sent. Yes offers a print dialog, and No goes
        ' straight to e-mail-only mode.
        If vAns <> vbCancel Then
            If vAns = vbYes Then
                prtDialog.AllowSelection = True
                prtDialog.AllowSomePages = True
                ' Closing the print dialog without OK still lets e-mailing go ahead, but without
                ' printing.
                If prtDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    prtSettings = prtDialog.PrinterSettings
                    pageSettings = prtDialog.PrinterSettings.DefaultPageSettings
                    iMode = 1
                Else
                    iMode = 2
                End If
            Else
                iMode = 2
            End If
            '
            sBody = oGlobal.School.EMailStm & vbCrLf & vbCrLf & oGlobal.School.EMailSig
            ' The counters are reset and the status panel is shown; DoEvents lets the form repaint
            ' before the long loop begins.
            AcctsProcessed.Value = 0
            EMailCount.Text = 0
            PrintCount.Text = 0
            Me.UseWaitCursor = True
            EmailStatus.Visible = True
            Application.DoEvents()
            '
            '   Fill the Account DataSet with the selected Accounts
            If StmtSelOpt1.Checked Then                             ' Individual Accounts
                ' FillBy2 with 0 or 1 loads the individual or "some accounts" set. The
                ' account-group option loads nothing here and instead uses only the rows selected
                ' in AccountGrid, as tested inside the loop.
                AccountTableAdapter.FillBy2(DB_MainMenu.Account, 0)
            ElseIf StmtSelOpt2.Checked Then                         ' Account Groups
            ElseIf StmtSelOpt5.Checked Then                         ' Selected "Some Accounts"
                AccountTableAdapter.FillBy2(DB_MainMenu.Account, 1)
            ElseIf StmtSelOpt6.Checked Then                         ' Selected Accounts with a specific billing cycle
                ' The billing cycle passed is the list index plus one; for example, the third
                ' entry (index 2) fills accounts with frequency 3.
                AccountTableAdapter.FillByBillingFreq(DB_MainMenu.Account, CShort(AcctBillingListBox.SelectedIndex + 1))
            End If
            '
            If StmtFmtList.SelectedIndex = 0 Then sNote = False Else sNote = True
            ' StmtOpt picks the transaction type sent to WriteStmt: 0 none, 1 "B", 2 "C", 3 "C"
            ' limited to the chosen charge code and, when checked, the late-fee GL number. The
            ' same four cases are turned into report selection formulas below.
            If StmtOpt.Value = 0 Then
                sType = ""
            ElseIf StmtOpt.Value = 1 Then
                sType = "B"
            ElseIf StmtOpt.Value = 2 Then
                sType = "C"
            ElseIf StmtOpt.Value = 3 Then
                sType = "C"
                ' With no charge selected, chargeCode stays "0000".
                If StmtChargeList.SelectedIndex >= 0 Then chargeCode = StmtChargeList.SelectedValue
                If StmtChkLateFee.Checked Then lateFeeCode = lateFeeGLNo
            End If

            sSubject = oGlobal.School.SName & ": Account " & oGlobal.School.StmtTitle

            For Each acctRow As Infragistics.Win.UltraWinGrid.UltraGridRow In AccountGrid.Rows
                iID = acctRow.Cells("AcctID").Value
                ' Account ID 10000 is never processed.
                If iID <> 10000 Then
                    If (StmtSelOpt2.Checked = False) Or acctRow.Selected Then
                        ' The progress value wraps at 100, so it shows activity rather than a
                        ' share of the total; for example, after 250 accounts it reads 50.
                        AcctsProcessed.Value = (AcctsProcessed.Value + 1) Mod 100
                        Application.DoEvents()
                        ' A False result skips the account completely, so it is neither e-mailed
                        ' nor printed.
                        If StmtSelection(iID, chargeCode) Then

                            ' Convert.ToString turns a null e-mail value into an empty string, so
                            ' such accounts fall through to the print branch.
                            If Not String.IsNullOrWhiteSpace(Convert.ToString(acctRow.Cells("EMail").Value)) Then
                                ' Build sBody from global "Beginning" and "Ending" messages
                                sBody = acctRow.Cells("FName").Value & " " & acctRow.Cells("LName").Value & ":" & vbCrLf & vbCrLf & oGlobal.School.EMailStm & vbCrLf & vbCrLf & oGlobal.School.EMailSig & vbCrLf
                                '
                                sPeriod = mManager.WriteStmt(iID, StmtSDate.Value, StmtEDate.Value,
                                                            sNote, StmtChk2.Checked, sType,
                                                            chargeCode, lateFeeCode, StmtNote.Text, PayTerms.Text)
                                '
                                Do
                                    With oGlobal.School
                                        If .EMailNotify = 1 Then
                                            sStatus = .SEMail
                                        End If
                                        ' Line breaks in the body become HTML breaks before the
                                        ' statement text is appended. sStatus is set to the school
                                        ' address only when EMailNotify is 1.
                                        sMsg = mManager.sendEMail(.SEMail, acctRow.Cells("EMail").Value, sSubject, sBody.Replace(vbCrLf, "<br />" & vbCrLf) & sPeriod,
                                                        .EMailSrvr, .EMailAcct, .EMailPwrd, .EMailPort, LogFile, True, True, sStatus, Nothing, "1", "1")
                                    End With
                                    Me.UseWaitCursor = False

                                    ' Success is judged only by the word "success" appearing in
                                    ' the returned message.
                                    If sMsg.Contains("success") Then
                                        EMailCount.Text += 1
                                        Exit Do
                                    Else
                                        EmailErrorDialog.EmailError.Text = "Unable to email statement to" & Chr(13) & acctRow.Cells("FName").Value & " " & acctRow.Cells("LName").Value &
                                                                            Chr(13) & acctRow.Cells("EMail").Value & Chr(13) & Chr(13) & sMsg
                                        ' Retry waits and loops to resend the same e-mail. Cancel
                                        ' leaves the For loop, so the summary is still shown. Any
                                        ' other choice jumps to NextAcct and skips this account.
                                        vAns = EmailErrorDialog.ShowDialog
                                        EmailErrorDialog.Dispose()
                                        If vAns = MsgBoxResult.Retry Then
                                            Processing.Text = "Waiting 30 seconds to retry"
                                            Application.DoEvents()
                                            ' The sleep blocks the form for 30 seconds, which is
                                            ' why DoEvents runs first so the waiting message
                                            ' appears.
                                            System.Threading.Thread.Sleep(30000)
                                            Processing.Text = "Processing .  .  ."
                                            Application.DoEvents()
                                        ElseIf vAns = MsgBoxResult.Cancel Then
                                            Exit For
                                        Else
                                            GoTo NextAcct
                                        End If
                                    End If
                                Loop
                            ElseIf iMode = 1 Then
                                ' Each printed account gets its own report document, which is
                                ' disposed in the Finally block.
                                Dim myReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
                                Dim chargeCodeIndex As String = ""
                                Dim rptSelect As String = ""

                                ' Format index 0 uses stmtrbal.rpt and any other index uses
                                ' stmtibal.rpt, the same split that sets sNote.
                                If StmtFmtList.SelectedIndex = 0 Then
                                    myReportDocument.FileName = oGlobal.ReportPath & "stmtrbal.rpt"
                                Else
                                    myReportDocument.FileName = oGlobal.ReportPath & "stmtibal.rpt"
                                End If

                                myReportDocument.SetParameterValue("SDate", StmtSDate.Value)
                                myReportDocument.SetParameterValue("EDate", StmtEDate.Value)
                                ' The report's "nostudents" parameter is the inverse of StmtChk2.
                                myReportDocument.SetParameterValue("nostudents", Not StmtChk2.Checked)
                                myReportDocument.SetParameterValue("StmtNote", StmtNote.Text)
                                myReportDocument.SetParameterValue("PmtNote", PayTerms.Text)
                                myReportDocument.SetParameterValue("ZipSort", False)
                                If (StmtOpt.Value = 0) Then
                                    myReportDocument.SetParameterValue("Type", "")
                                ElseIf StmtOpt.Value = 1 Then
                                    ' The 0.009 threshold treats balances under one cent as zero.
                                    rptSelect = " and Abs({Trans.Balance})>0.009"
                                    myReportDocument.SetParameterValue("Type", "B")
                                ElseIf StmtOpt.Value = 2 Then
                                    rptSelect = " and ({Trans.Type}='C' and {Trans.Balance}>0.009)"
                                    myReportDocument.SetParameterValue("Type", "C")
                                ElseIf StmtOpt.Value = 3 Then
                                    myReportDocument.SetParameterValue("Type", "C")
                                    ' Here list index 0 maps to "0000" rather than to its
                                    ' SelectedValue.
                                    If StmtChargeList.SelectedIndex = 0 Then
                                        chargeCodeIndex = "0000"
                                    Else
                                        chargeCodeIndex = StmtChargeList.SelectedValue
                                    End If
                                    If StmtChkLateFee.Checked = True Then
                                        rptSelect = " and ({Trans.GlNo}='" & chargeCodeIndex & "' or {Trans.GlNo}='" & lateFeeGLNo & "') and {Trans.Balance}>0.009"
                                    Else
                                        rptSelect = " and {Trans.GlNo}='" & chargeCodeIndex & "' and {Trans.Balance}>0.009"
                                    End If
                                End If
                                ' The filter is appended to the report's stored formula with a
                                ' leading " and", so the printout is limited to this account. For
                                ' example, account 42 with StmtOpt 1 adds " and
                                ' {Account.AcctID}=42 and Abs({Trans.Balance})>0.009".
                                myReportDocument.RecordSelectionFormula = myReportDocument.RecordSelectionFormula & " and {Account.AcctID}=" & iID & rptSelect
                                oGlobal.SetDBLogonForReport(myReportDocument)
                                Try
                                    ' A print error is shown and the loop goes on; PrintCount
                                    ' grows only when printing succeeds.
                                    myReportDocument.PrintToPrinter(prtSettings, pageSettings, False)
                                    PrintCount.Text += 1
                                Catch ex As Exception
                                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "Print Report Error")
                                Finally
                                    myReportDocument.Dispose()
                                End Try
                            End If
                        End If
                    End If
                End If
' Every row reaches this label, including accounts skipped from the error dialog.
NextAcct:
                Application.DoEvents()
            Next
            Me.UseWaitCursor = False
            ' The bar is set to full at the end whatever value the wrapping left it at.
            AcctsProcessed.Value = AcctsProcessed.Maximum
            MsgBox("Statements E-Mailed: " & EMailCount.Text & Chr(13) & "Statements Printed:  " & PrintCount.Text, MsgBoxStyle.Information, "E-Mailing Statements")
            EmailStatus.Visible = False
        End If
    End Sub
End Class

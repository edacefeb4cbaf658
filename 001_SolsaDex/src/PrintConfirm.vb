' Builds an account confirmation for the current account and either emails it or prints it through
' Crystal Reports. The ConfOption choice (long, short, postcard or 5x8 card) decides which of the
' four option boxes can be used and whether email is possible. Those boxes become flags for both
' paths. The email path first checks that the mail server is set up and that the user has access,
' then sends the message with the confirmation text from WriteCfirm added to the end. The print
' path loads one of four report files, limits it to the current account and prints it to the
' printer picked in a print dialog.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class PrintConfirm
    ''' <summary>
    ''' Passed to sendEMail as its log flag. A right mouse press on the email button sets it to 1,
    ''' and this form never sets it back.
    ''' </summary>
    Private LogFile As Integer = 0

    Private Sub PrintConfirm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only factors below 1 are applied, so the form can shrink but never grow. For example,
        ' with FontScale 0.8 a 10pt font becomes 8pt. Only controls placed directly on the form
        ' are changed, not controls inside containers.
        If oGlobal.FontScale < 1 Then
            For Each c In Me.Controls
                c.font = New Font(CStr(c.font.Name), c.font.Size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize < 1 Then
            ' With ScreenSize 0.75, an 800x600 form becomes 600x450.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If


        Me.CenterToParent()
        ConfOption.CheckedIndex = 0
        ' Fields are filled only when the To box is empty, so a value already placed there before
        ' the form loads is kept. The values are read from the Account form.
        If ToAddr.Text.Length = 0 Then
            ToAddr.Text = Account.EMail.Text
            Subject.Text = oGlobal.School.SName + ": Account Confirmation"
            Message.Text = Account.FName.Text + ":" + vbCrLf + vbCrLf + oGlobal.School.EMailCon + vbCrLf + vbCrLf + oGlobal.School.EMailSig + vbCrLf
            ' If the account has no address, the email controls are turned off.
            ' ConfOption_ValueChanged later copies ToAddr.Enabled to btnEMail, so the button stays
            ' off after the option changes.
            If String.IsNullOrWhiteSpace(Account.EMail.Text) Then
                ToAddr.Enabled = False
                Subject.Enabled = False
                Message.Enabled = False
                btnEMail.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnEMail_MouseDown(sender As Object, e As MouseEventArgs) Handles btnEMail.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            LogFile = 1
        End If
    End Sub

    Private Sub btnEMail_Click(sender As Object, e As EventArgs) Handles btnEMail.Click
        Dim mMgr As New _mailManager
        Dim EMCopy As String = ""
        Dim Success As String

        ' The server name is compared in lower case with the two markers that mean email is not
        ' configured.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup in DanceWorks." + vbCr + _
                   "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
            Exit Sub
        End If

        ' Users without the email access flag must pass the password dialog. ModuleName is set
        ' first, and AccessOK decides whether sending goes ahead.
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then
                Exit Sub
            End If
        End If

        Me.UseWaitCursor = True
        Dim Fmt, TuiAmnt, TIncName, ClsReq, ClsDesc As Boolean
        Dim InfoStr As String
        TuiAmnt = ConfChk1.Checked
        TIncName = ConfChk2.Checked
        ClsDesc = ConfChk3.Checked
        ClsReq = ConfChk4.Checked

        ' Only the long form (index 0) gives Fmt True. Short (index 1), the other option that
        ' allows email, gives False.
        If ConfOption.CheckedIndex = 0 Then
            Fmt = True
        Else
            Fmt = False
        End If
        InfoStr = mMgr.WriteCfirm(oGlobal.SchID, oGlobal.AcctID, _
                                  Fmt, TuiAmnt, ClsDesc, ClsReq, TIncName)

        With oGlobal.School
            ' The school's own address is copied in only when EMailNotify is 1. Otherwise EMCopy
            ' stays an empty string.
            If .EMailNotify = 1 Then
                EMCopy = .SEMail
            End If
            ' Each CRLF in the typed message becomes "<br />" plus CRLF so the line breaks still
            ' show in HTML. InfoStr is added after that conversion and is not changed.
            Success = mMgr.sendEMail(.SEMail, ToAddr.Text, Subject.Text, _
                Message.Text.Replace(vbCrLf, "<br />" + vbCrLf) + InfoStr, _
                .EMailSrvr, .EMailAcct, .EMailPwrd, .EMailPort, _
                LogFile, True, True, EMCopy, Nothing, "1", "1")
        End With
        Me.UseWaitCursor = False
        MsgBox(Success, MsgBoxStyle.Information, "Email Confirmation")
        Me.Close()

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Dim report As New ReportDocument()
        Dim thePrinterSettings As New System.Drawing.Printing.PrinterSettings()
        Dim thePageSettings As New System.Drawing.Printing.PageSettings()
        Dim thePrintDialog As New System.Windows.Forms.PrintDialog()

        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Try
        ' Maps the option to a report file: 0 long, 1 short, 2 postcard, 3 card.
        If ConfOption.CheckedIndex = 0 Then
            report.FileName = oGlobal.ReportPath & "acctcfrl.rpt"
        ElseIf ConfOption.CheckedIndex = 1 Then
            report.FileName = oGlobal.ReportPath & "acctcfrs.rpt"
        ElseIf ConfOption.CheckedIndex = 2 Then
            report.FileName = oGlobal.ReportPath & "acctcfrp.rpt"
        ElseIf ConfOption.CheckedIndex = 3 Then
            report.FileName = oGlobal.ReportPath & "acctcfrc.rpt"
        End If

        ' The report parameters are negated, so a checked box sends False to the matching "no…"
        ' parameter and that section is shown.
        report.SetParameterValue("notuition", Not ConfChk1.Checked)
        report.SetParameterValue("noteacher", Not ConfChk2.Checked)
        report.SetParameterValue("nodescription", Not ConfChk3.Checked)
        report.SetParameterValue("norequirements", Not ConfChk4.Checked)

        ' Adds an AND clause to the formula already stored in the report, so only the current
        ' AcctID is printed.
        report.RecordSelectionFormula &= " and {Account.AcctID}=" & oGlobal.AcctID
        oGlobal.SetDBLogonForReport(report)


            thePrintDialog.AllowSelection = True
            thePrintDialog.AllowSomePages = True

            ' Printing happens only on OK. If the user cancels, the code still reaches Finally and
            ' the form still closes.
            If (thePrintDialog.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                thePrinterSettings = thePrintDialog.PrinterSettings
                thePageSettings = thePrintDialog.PrinterSettings.DefaultPageSettings
                report.PrintToPrinter(thePrinterSettings, thePageSettings, False)
            End If
            thePrintDialog.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' The report is released on success, on error or on cancel. The Catch shows the error
            ' message, so the form closes in every case.
            report.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub ConfOption_ValueChanged(sender As Object, e As EventArgs) Handles ConfOption.ValueChanged

        ' Each change resets all four boxes: enabled, tuition (1) and teacher (2) checked,
        ' description (3) and requirements (4) unchecked. Each case then turns off what its layout
        ' cannot use.
        ConfChk1.Enabled = True
        ConfChk2.Enabled = True
        ConfChk3.Enabled = True
        ConfChk4.Enabled = True
        ConfChk1.Checked = True
        ConfChk2.Checked = True
        ConfChk3.Checked = False
        ConfChk4.Checked = False
        Select Case ConfOption.Value
            Case 0 'long form
                btnEMail.Enabled = ToAddr.Enabled
            Case 1 'short
                btnEMail.Enabled = ToAddr.Enabled
                ConfChk1.Enabled = False
                ConfChk1.Checked = False
            Case 2 'postcard
                ' Postcard and card can only be printed, so email is turned off for them.
                btnEMail.Enabled = False
                ConfChk3.Enabled = False
                ConfChk4.Enabled = False
            Case 3 '5x8 card
                btnEMail.Enabled = False
                ConfChk1.Enabled = False
                ConfChk2.Enabled = False
                ConfChk3.Enabled = False
                ConfChk4.Enabled = False
                ' The 5x8 card has a fixed choice: description only, and the user cannot change
                ' it.
                ConfChk2.Checked = False
                ConfChk3.Checked = True
        End Select
    End Sub

End Class

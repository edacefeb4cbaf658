''' <summary>
''' Lets the user print or email a registration form for the current account, choosing one of three
''' layouts in RegFormList and, optionally, a registration date. Load scales the window and fills
''' the email fields from the Account form and the school settings. Printing loads a Crystal Reports
''' file, filters it by account or by school, passes the date as the SDateReg parameter and sends it
''' to a printer the user picks. Emailing either exports that kind of report to an RTF attachment
''' or, for layout 1, adds text built by _mailManager to the body, then sends it with the school's
''' mail settings. A finished print or send closes the form.
''' </summary>
Public Class PrintRegistration

    Private Sub PrintRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only ever shrunk: a FontScale of 0.8 turns a 10 point font into 8 points, and
        ' a value of 1 or more leaves fonts unchanged. Controls are late-bound through Object, so
        ' each one must expose a font property.
        If oGlobal.FontScale < 1 Then
            Dim ctrl As Object
            For Each ctrl In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        ' The window follows the same rule: at 0.75 a 400 by 300 form becomes 300 by 225.
        If oGlobal.ScreenSize < 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        RegFormList.CheckedIndex = 0
        ToAddr.Text = Account.EMail.Text
        Subject.Text = oGlobal.School.SName & ": Registration Form"
        Message.Text = Account.FName.Text & ":" & vbCrLf & vbCrLf & oGlobal.School.EMailReg & vbCrLf & vbCrLf & oGlobal.School.EMailSig & vbCrLf
        RDate.Value = Now
        ' With no address on the account, the address, subject, message and email button are
        ' disabled, so only printing is left.
        If String.IsNullOrWhiteSpace(Account.EMail.Text) Then
            ToAddr.Enabled = False
            Subject.Enabled = False
            Message.Enabled = False
            btnEMail.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Passed to sendEMail as its logging argument. A right mouse press on the email button sets it
    ''' to 1, and nothing here sets it back to 0.
    ''' </summary>
    Dim LogFile As Integer = 0

    Private Sub btnEMail_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEMail.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            LogFile = 1
        End If
    End Sub

    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        Dim MailDir As New _mailManager
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim pd As New System.Drawing.Printing.PrinterSettings
        Dim pg As New System.Drawing.Printing.PageSettings
        Dim pDialog As New PrintDialog
        Dim erMsg As String = ""
        ' The setting is compared in lower case, so "NotSetup" or "NONE" also stop the send before
        ' any report work starts.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup in DanceWorks." & vbCr & "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
            Exit Sub
        End If
        ' Users without email access must pass the password dialog, which reports its outcome
        ' through oGlobal.AccessOK.
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        UseWaitCursor = True

        'Build the email message
        Select Case RegFormList.CheckedIndex
            Case 0
                Rpt.FileName = oGlobal.ReportPath & "acctregf.rpt"
                Rpt.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID
            ' Layout 1 has no report attachment. Its content comes back as text in erMsg, which is
            ' added to the end of the body. The 1/1/1900 date matches the report parameter used
            ' when no date is chosen.
            Case 1
                If RegDateChk.Checked Then
                    erMsg = MailDir.WriteRegNoClasses(oGlobal.AcctID, RDate.Value)
                Else
                    erMsg = MailDir.WriteRegNoClasses(oGlobal.AcctID, #1/1/1900#)
                End If
            Case 2
                Rpt.FileName = oGlobal.ReportPath & "acctregb.rpt"
                Rpt.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        End Select
        ' The array has two slots, but only index 0 is filled, and it holds an empty string when
        ' nothing is attached.
        Dim attach(1) As String
        If RegFormList.CheckedIndex <> 1 Then
            If RegDateChk.Checked Then
                Rpt.SetParameterValue("SDateReg", RDate.Value)
            Else
                Rpt.SetParameterValue("SDateReg", DateSerial(1900, 1, 1))
            End If
            oGlobal.SetDBLogonForReport(Rpt)
            Try
                ' Every send overwrites the same regform.rtf. If export fails, the error is shown
                ' and no email is sent.
                Rpt.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.RichText, oGlobal.DBPath & "\Documents\regform.rtf")
            Catch ex As Exception
                UseWaitCursor = False
                MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
                Exit Sub
            Finally
                Rpt.Dispose()
            End Try
            attach(0) = oGlobal.DBPath & "\Documents\regform.rtf"
        Else
            attach(0) = ""
        End If


        Dim cc As String = ""
        With oGlobal.School
            If .EMailNotify = 1 Then cc = .SEMail
            ' Line breaks become HTML breaks, so "Hi:" + CRLF is sent as "Hi:<br />" + CRLF. The
            ' school address is the sender and, when EMailNotify is 1, also the copy recipient.
            Dim Result As String = MailDir.sendEMail(.SEMail, ToAddr.Text, Subject.Text, Message.Text.Replace(vbCrLf, "<br />" & vbCrLf) & erMsg, .EMailSrvr,
            .EMailAcct, .EMailPwrd, .EMailPort, LogFile, True, True, cc, attach, "1", "1")
            UseWaitCursor = False
            ' The form closes after showing sendEMail's result text, whatever that text says.
            MsgBox(Result, MsgBoxStyle.Information, "Email Registration")
            Me.Close()
        End With
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim pd As New System.Drawing.Printing.PrinterSettings
        Dim pg As New System.Drawing.Printing.PageSettings
        Dim pDialog As New PrintDialog
        UseWaitCursor = True
        lblLoading.Visible = True
        ' Lets the loading label paint before loading the report blocks the UI thread.
        Application.DoEvents()

        ' Any failure while loading, logging on or printing is shown as a message, and the form
        ' still closes afterward.
        Try
        Select Case RegFormList.CheckedIndex
            Case 0
                Rpt.FileName = oGlobal.ReportPath & "acctregf.rpt"
                Rpt.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID
            Case 1
                ' Unlike emailing, layout 1 prints from its own report file.
                Rpt.FileName = oGlobal.ReportPath & "acctregc.rpt"
                Rpt.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID
            Case 2
                Rpt.FileName = oGlobal.ReportPath & "acctregb.rpt"
                Rpt.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID

        End Select

        If RegDateChk.Checked Then
            Rpt.SetParameterValue("SDateReg", RDate.Value)
        Else
            Rpt.SetParameterValue("SDateReg", DateSerial(1900, 1, 1))
        End If

        oGlobal.SetDBLogonForReport(Rpt)
            ' Only the whole report can be printed, and cancelling the dialog prints nothing.
            pDialog.AllowSelection = False
            pDialog.AllowSomePages = False
            If pDialog.ShowDialog() = DialogResult.OK Then
                pd = pDialog.PrinterSettings
                pg = pDialog.PrinterSettings.DefaultPageSettings
                Rpt.PrintToPrinter(pd, pg, False)
            End If
            pDialog.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            Rpt.Dispose()
        End Try
        lblLoading.Visible = False
        UseWaitCursor = False
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub RegFormList_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegFormList.ValueChanged

    End Sub
End Class

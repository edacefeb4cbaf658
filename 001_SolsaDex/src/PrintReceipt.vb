' Reprints or emails the receipt for the payment and account ids held in oGlobal, as a payment or
' refund receipt. The caller sets the public fields before showing the form, and on load the form
' prefills the email fields from them. Loading also shrinks fonts and the window by the global
' scale factors and preselects the 80- or 40-column layout from the computer's settings. Emailing
' appends a receipt from _mailManager to the message and sends it with the school's mail settings.
' Printing runs a report filtered to the payment, and both actions close the form when done.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class PrintReceipt
    Public CCard As String
    Public CCType As String
    Public CCAuth As String
    Public AcctEMail As String
    Public AcctFName As String
    Public PmtType As String
    ''' <summary>
    ''' Stays 0 unless the email button is pressed with the right mouse button; it is then passed to
    ''' sendEMail as 1.
    ''' </summary>
    Private LogFile As Integer = 0

    Private Sub PrintReceipt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Scaling only ever shrinks: a FontScale of 0.8 turns a 10-point font into 8 points on
        ' every top-level control.
        If oGlobal.FontScale < 1 Then
            Dim c As Object
            For Each c In Me.Controls
                c.font = New Drawing.Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize < 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        RDate.Value = Now().Date

        If oGlobal.Computer.Receipt80 Then
            Column80.Checked = True
        Else
            Column40.Checked = True
        End If

        ToAddr.Text = AcctEMail
        ' Any PmtType other than "P" gets the refund wording.
        If PmtType = "P" Then
            Subject.Text = oGlobal.School.SName & ": Payment Receipt"
            Message.Text = _
            AcctFName & ":" & vbCrLf & vbCrLf & _
            oGlobal.School.EMailRec & vbCrLf & vbCrLf & _
            oGlobal.School.EMailSig & vbCrLf
        Else
            Subject.Text = oGlobal.School.SName & ": Refund Receipt"
            Message.Text = _
            AcctFName & ":" & vbCrLf & vbCrLf & _
            "Your refund receipt is below." & vbCrLf & vbCrLf & _
            oGlobal.School.EMailSig & vbCrLf
        End If

        ' With a blank or whitespace-only address, every email field and the send button are
        ' disabled, so no send can start.
        If String.IsNullOrWhiteSpace(AcctEMail) Then
            ToAddr.Enabled = False
            Subject.Enabled = False
            Message.Enabled = False
            btnEMail.Enabled = False
        End If
    End Sub
    Private Sub btnEMail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEMail.MouseDown
        ' A right-button press does not raise Click, so this flag stays set for the next
        ' left-click send.
        If e.Button = Windows.Forms.MouseButtons.Right Then LogFile = 1
    End Sub
    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        Dim EMail As New _mailManager
        Dim oAlertAddress As String = ""

        ' The server setting is compared in lower case, and either marker value stops the send
        ' before any password prompt.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or _
            oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup in DanceWorks." & vbCr & _
                   "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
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
        ' The receipt is built for the current account and payment and the chosen date, then
        ' appended after the typed message.
        Dim strReceipt As String = EMail.WriteReceipt(oGlobal.AcctID, oGlobal.PmtID, RDate.Value)
        With oGlobal.School
            If .EMailNotify = 1 Then
                oAlertAddress = .SEMail
            End If
            ' Line breaks in the message become HTML breaks so it matches the receipt markup. The
            ' school address is the sender and, when EMailNotify is 1, also the alert address.
            Dim rc As String = EMail.sendEMail(.SEMail, ToAddr.Text, Subject.Text, _
                                          Message.Text.Replace(vbCrLf, "<br />" & vbCrLf) & strReceipt, .EMailSrvr, _
                                          .EMailAcct, .EMailPwrd, .EMailPort, LogFile, True, True, oAlertAddress, _
                                          Nothing, "1", "1")
            UseWaitCursor = False
            ' Whatever text sendEMail returns is shown, and the form closes either way.
            MsgBox(rc, MsgBoxStyle.Information, "Email Receipt")
        End With
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim oReport As New ReportDocument
        Dim PtrOptions As New Printing.PrinterSettings
        Dim pgSettings As New Printing.PageSettings
        Dim PtrDialog As New PrintDialog

        UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()

        Try
        If Column80.Checked Then
            oReport.FileName = oGlobal.ReportPath & "receipt.rpt"
        Else
            oReport.FileName = oGlobal.ReportPath & "receipt4.rpt"
        End If

        ' The selection formula limits the report to the row whose TID is the current payment id.
        oReport.RecordSelectionFormula = "{Payment.TID}=" & CStr(oGlobal.PmtID)

        oGlobal.SetDBLogonForReport(oReport)

            ' The saved receipt printer is preselected only if it is installed; otherwise the
            ' dialog keeps its default.
            If Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(oGlobal.Computer.ReceiptPtr) Then PtrDialog.PrinterSettings.PrinterName = oGlobal.Computer.ReceiptPtr
            PtrDialog.PrinterSettings.Copies = oGlobal.Computer.ReceiptCopies
            PtrDialog.AllowSelection = False
            PtrDialog.AllowSomePages = False
            If PtrDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                PtrOptions = PtrDialog.PrinterSettings
                pgSettings = PtrDialog.PrinterSettings.DefaultPageSettings
                ' The value counts copies beyond the first: 3 requested copies gives one print
                ' plus up to 2 prompted ones.
                Dim cpies As Integer = PtrDialog.PrinterSettings.Copies - 1
                ' PtrOptions refers to this same settings object, so on 40-column tear-bar
                ' printers the first print makes exactly one copy.
                If Column40.Checked And oGlobal.Computer.TearBar Then PtrDialog.PrinterSettings.Copies = 1
                oReport.PrintToPrinter(PtrOptions, pgSettings, False)
                If Column40.Checked And oGlobal.Computer.TearBar Then
                    For i As Integer = 1 To cpies
                        PtrDialog.PrinterSettings.Copies = 1
                        ' Each extra copy waits for OK, so the user can tear off the last one, and
                        ' Cancel skips any that remain.
                        If MsgBox("Print copy of receipt?", MsgBoxStyle.Question +
                             MsgBoxStyle.OkCancel, "Print Receipt") <> MsgBoxResult.Ok Then Exit For
                        oReport.PrintToPrinter(PtrOptions, pgSettings, False)
                    Next
                End If
            End If
            PtrDialog.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' Runs after success, cancel or a caught error, so the report is always closed before
            ' the form closes.
            oReport.Close()
            oReport.Dispose()
            oReport = Nothing
            PtrOptions = Nothing
            pgSettings = Nothing
        End Try
        lblLoading.Visible = False
        UseWaitCursor = False
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

' Prints a coupon book for the current account from a Crystal Reports template. On load, the form
' shrinks its fonts and window by the global scale factors, centers itself, and fills in today's
' date and the school's coupon note. Printing loads the report, passes the form's values as
' parameters, limits records to the current account, applies the database logon and prints to a
' printer the user picks. The form then closes whether printing succeeded, failed or was
' cancelled.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Public Class PrintCoupon

    Private Sub PrintCoupon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Scaling applies only when the factor is below 1, so fonts are never enlarged; for
        ' example, a 10-point font at scale 0.8 becomes 8 points.
        If oGlobal.FontScale < 1 Then
            For Each o In Me.Controls
                o.font = New Font(CStr(o.font.name), o.font.size * oGlobal.FontScale)
            Next
        End If

        If oGlobal.ScreenSize < 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()
        SDate.Value = Now.Date
        CouponNote.Text = oGlobal.School.CouponNote
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim crReportDocument As New ReportDocument
        Dim crPrinterSettings As New PrinterSettings
        Dim crPageSettings As New PageSettings
        Dim promptPrinterSetting As New PrintDialog

        UseWaitCursor = True
        lblLoading.Visible = True
        ' Lets the wait cursor and loading label repaint before the slow report load blocks the UI
        ' thread.
        Application.DoEvents()

        Try
        crReportDocument.FileName = oGlobal.ReportPath & "coupbook.rpt"

        'Set the report parameters.
        crReportDocument.SetParameterValue("Date0", SDate.Value)
        crReportDocument.SetParameterValue("CouponNote", CouponNote.Text)
        crReportDocument.SetParameterValue("Coupons", Coupons.Value)
        crReportDocument.SetParameterValue("Interval", Interval.Value)
        crReportDocument.SetParameterValue("Front", chkFrontCover.Checked)
        crReportDocument.SetParameterValue("Back", chkBackCover.Checked)

        ' With an AcctID of 42, this yields the formula {Account.AcctID}=42.
        crReportDocument.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID

        'Set the logon information for the report
        oGlobal.SetDBLogonForReport(crReportDocument)

            'prompt the user to select a printer first
            promptPrinterSetting.AllowSelection = True
            promptPrinterSetting.AllowSomePages = True

            ' If the dialog is cancelled, nothing is printed, but the form still closes below.
            If promptPrinterSetting.ShowDialog() = Windows.Forms.DialogResult.OK Then
                crPrinterSettings = promptPrinterSetting.PrinterSettings
                crPageSettings = promptPrinterSetting.PrinterSettings.DefaultPageSettings
                crReportDocument.PrintToPrinter(crPrinterSettings, crPageSettings, False)
            End If

            promptPrinterSetting.Dispose()
        Catch ex As Exception
            'If there is an error, display the message
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            'Do cleanup
            crReportDocument.Dispose()
        End Try

        ' Reached after an error as well, because the Catch block shows the message and carries
        ' on.
        lblLoading.Visible = False
        UseWaitCursor = False

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

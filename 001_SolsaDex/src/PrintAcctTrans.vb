Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing

''' <summary>
''' Dialog that shows or prints the transaction report for the account in oGlobal.AcctID, choosing
''' between two report files from the TranOptions choice.
''' </summary>
Public Class PrintAcctTrans

    ''' <summary>
    ''' Fonts and form size are scaled only when the global factors are below 1, so factors of 1 or
    ''' more keep the designed layout; e.g. a ScreenSize of 0.8 turns an 800-wide form into 640.
    ''' </summary>
    Private Sub PrintAcctTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oControl As Object

        If oGlobal.FontScale < 1 Then
            For Each oControl In Me.Controls
                ' Each control gets a new Font because a font's size cannot be changed in place;
                ' the calls are late-bound through Object.
                oControl.font = New System.Drawing.Font(CStr(oControl.font.name), oControl.font.size * oGlobal.FontScale)
            Next
        End If

        'Resize Form
        If oGlobal.ScreenSize < 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()

        ' Index 0 selects accttran.rpt in both the Display and Print handlers.
        TranOptions.CheckedIndex() = 0
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        Me.lblLoading.Visible = True

        ' Lets the wait cursor and loading label paint before the report load blocks the UI
        ' thread.
        Application.DoEvents()

        Dim rptDepTran As New ReportDocument

        Try
        If TranOptions.CheckedIndex = 0 Then
            rptDepTran.FileName = oGlobal.ReportPath & "accttran.rpt"
        Else
            rptDepTran.FileName = oGlobal.ReportPath & "accttrnd.rpt"
        End If

        If Account.chkDisplayDeleted.Checked = True Then
            ' When deleted items are shown, every transaction for the account is selected;
            ' otherwise rows with status 'V' are left out.
            rptDepTran.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID
        Else
            rptDepTran.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID & " and {Trans.Status}<>'V'"
        End If

        ' Runs before the report reaches the viewer or printer so the report can connect to its
        ' database.
        oGlobal.SetDBLogonForReport(rptDepTran)

        ReportDisplay.CrystalReportViewer1.ReportSource = rptDepTran

        ' The viewer is modal, so the Finally block closes the report only after the viewer is
        ' dismissed.
        ReportDisplay.ShowDialog()

        ReportDisplay.Dispose()
        Finally
        ' With no Catch, any load error still propagates after this cleanup.
        rptDepTran.Close()
        rptDepTran.Dispose()
        rptDepTran = Nothing

        Me.lblLoading.Visible = False
        Me.UseWaitCursor = False
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        Me.lblLoading.Visible = True

        Application.DoEvents()

        Dim rptDepTran As New ReportDocument
        Dim PrinterSettings As New PrinterSettings
        Dim PageSettings As New PageSettings
        Dim pDialog As New PrintDialog

        Try
        If TranOptions.CheckedIndex = 0 Then
            rptDepTran.FileName = oGlobal.ReportPath & "accttran.rpt"
        Else
            rptDepTran.FileName = oGlobal.ReportPath & "accttrnd.rpt"
        End If

        If Account.chkDisplayDeleted.Checked = True Then
            rptDepTran.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID
        Else
            rptDepTran.RecordSelectionFormula = "{Account.AcctID}=" & oGlobal.AcctID & " and {Trans.Status}<>'V'"
        End If

        oGlobal.SetDBLogonForReport(rptDepTran)

            With pDialog
                .AllowSelection = True
                .AllowSomePages = True

                ' The report prints only on OK; cancelling skips straight to cleanup.
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PrinterSettings = .PrinterSettings
                    PageSettings = .PrinterSettings.DefaultPageSettings

                    rptDepTran.PrintToPrinter(PrinterSettings, PageSettings, False)
                End If
            End With

        Catch exp As System.Exception
            ' Errors from loading, logon or printing are reported here, and the form then still
            ' resets and closes.
            MsgBox(exp.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            rptDepTran.Dispose()
            pDialog.Dispose()
        End Try

        Me.UseWaitCursor = False

        Me.lblLoading.Visible = False

        ' The form closes after every print attempt, whether the report printed, was cancelled or
        ' failed.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

Imports CrystalDecisions.CrystalReports.Engine
''' <summary>
''' Prints or shows the attendance of the class oGlobal.ClID: the attendance list (clasatnd.rpt)
''' or the cross tab (clasctab.rpt), for the dates chosen or for all dates. The form's layout is
''' SolsaDex's PrintAttend.Designer.vb.
''' </summary>
Public Class PrintAttend

    Private Sub PrintAttend_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize <> 1 Then
            ' For example, with ScreenSize 1.25 a form 400 wide becomes 500 wide.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        ' Centering comes after the resize so that it uses the form's final size.
        Me.CenterToParent()
        ' The default range is the current month.
        ADateFrom.Value = DateSerial(Now.Year, Now.Month, 1)
        ' DaysInMonth gives the last day of the current month, for example 30 for a 30-day month.
        ADateTo.Value = DateSerial(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each click builds a fresh report, loads it, repoints its tables and prints it. The dialog
    ''' and the report are disposed in Finally, so they are released whether the user prints,
    ''' cancels or an error is shown.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' The report is loaded on the UI thread, so DoEvents lets the wait cursor and the loading
        ' label paint before that work holds the form.
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Dim myDialog As New PrintDialog
        Try
            AttendSetup(myReport)
            ' AttendSetup must run first because it sets FileName, and the tables that
            ' SetDBLogonForReport repoints come from the loaded file.
            oGlobal.SetDBLogonForReport(myReport)
            myDialog.AllowSelection = True
            myDialog.AllowSomePages = True
            ' The report goes to the printer only on OK; a cancel just falls through to the
            ' disposals.
            If myDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                myReport.PrintToPrinter(myDialog.PrinterSettings, myDialog.PrinterSettings.DefaultPageSettings, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            myDialog.Dispose()
            myReport.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' On success the report is left undisposed because the viewer on ReportDisplay keeps showing
    ''' it; it is disposed only when setup fails.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Try
            AttendSetup(myReport)
            oGlobal.SetDBLogonForReport(myReport)
            ReportDisplay.CrystalReportViewer1.ReportSource = myReport
            ReportDisplay.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            myReport.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub AttendSetup(ByRef myReport As ReportDocument)
        If optClassAttend.Checked Then
            myReport.FileName = oGlobal.ReportPath & "clasatnd.rpt"
        Else
            myReport.FileName = oGlobal.ReportPath & "clasctab.rpt"
        End If
        If chkAllDates.Checked Then
            ' All dates runs from 1900 to the end of the current year, so attendance dated after
            ' this year is not included.
            myReport.SetParameterValue("FromDate", #1/1/1900#)
            myReport.SetParameterValue("ToDate", DateSerial(Now.Year, 12, 31))
        Else
            myReport.SetParameterValue("FromDate", ADateFrom.Value)
            myReport.SetParameterValue("ToDate", ADateTo.Value)
        End If
        myReport.SetParameterValue("Sort", 0)    ' alphabetical
        ' Appends to the selection formula kept in the report file.
        myReport.RecordSelectionFormula &= " and {Class.ClID}=" & oGlobal.ClID
    End Sub

    ''' <summary>
    ''' The pickers are disabled while All dates is checked because AttendSetup ignores them then.
    ''' </summary>
    Private Sub chkAllDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllDates.CheckedChanged
        ADateFrom.Enabled = Not chkAllDates.Checked
        ADateTo.Enabled = Not chkAllDates.Checked
    End Sub

End Class

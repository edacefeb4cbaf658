' Lets the user pick an attendance report for a class or, when StuID is positive, a single
' student, as either an attendance list or a cross-tab, then prints or previews it with Crystal
' Reports. The caller sets StuID before the form loads, and Load uses it to relabel the options
' and lock the date choice. Both buttons call AttendSetup to choose the report file, parameters
' and record selection, then apply the database logon before printing or display.
Imports CrystalDecisions.CrystalReports.Engine
Public Class PrintAttend
    ''' <summary>
    ''' Zero selects class mode and any positive value selects student mode, so it must be set
    ''' before Load runs.
    ''' </summary>
    Public StuID As Integer = 0
    Private Sub PrintAttend_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are only shrunk, never enlarged, e.g. a 10pt control at scale 0.8 becomes 8pt.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        If oGlobal.ScreenSize > 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        ' Defaults to the whole current month, e.g. in February of a leap year from the 1st to the
        ' 29th.
        ADateFrom.Value = DateSerial(Now.Year, Now.Month, 1)
        ADateTo.Value = DateSerial(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))
        If StuID > 0 Then
            Me.Text = "Print Student Attendance"
            optClassAttend.Text = optClassAttend.Text.Replace("Class", "Student")
            optClassCTab.Text = optClassCTab.Text.Replace("Class", "Student")
            ' Checking this fires chkAllDates_CheckedChanged, which disables both date pickers.
            chkAllDates.Checked = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' Lets the label and wait cursor paint before the report load blocks the UI thread.
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Dim myPrintSettings As New Printing.PrinterSettings
        Dim myPageSettings As New Printing.PageSettings
        Dim myDialog As New PrintDialog
        Try
            AttendSetup(myReport)
            oGlobal.SetDBLogonForReport(myReport)
            myDialog.AllowSelection = True
            myDialog.AllowSomePages = True
            If myDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                myPrintSettings = myDialog.PrinterSettings
                myPageSettings = myDialog.PrinterSettings.DefaultPageSettings
                myReport.PrintToPrinter(myPrintSettings, myPageSettings, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' Runs whether the dialog was cancelled, printing succeeded or an exception was
            ' caught.
            myReport.Dispose()
            myDialog.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim myReport As New ReportDocument
        Try
        AttendSetup(myReport)
        oGlobal.SetDBLogonForReport(myReport)
        ReportDisplay.ShowReport(myReport)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            ' The report is only disposed on failure, because on success it has been passed to
            ' ReportDisplay.ShowReport.
            myReport.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub
    ''' <summary>
    ''' Picks one of four report files from StuID and optClassAttend. The student attendance list
    ''' returns early, so it gets no date or Sort parameters and its selection formula is replaced
    ''' rather than appended to.
    ''' </summary>
    Private Sub AttendSetup(ByRef myReport As ReportDocument)
        If StuID = 0 Then
            If optClassAttend.Checked Then
                myReport.FileName = oGlobal.ReportPath & "clasatnd.rpt"
            Else
                myReport.FileName = oGlobal.ReportPath & "clasctab.rpt"
            End If
        Else
            If optClassAttend.Checked Then
                myReport.FileName = oGlobal.ReportPath & "stuattnd.rpt"
                myReport.SetParameterValue("firstlast", True)
                myReport.SetParameterValue("listselection", "For: " & Student.FName.Text & " " & Student.LName.Text)
                myReport.RecordSelectionFormula = "{Student.StuID}=" & StuID
                Exit Sub
            Else
                myReport.FileName = oGlobal.ReportPath & "stuctab.rpt"
            End If
        End If
        If chkAllDates.Checked Then
            ' "All dates" runs from 1 January 1900 to 31 December of the current year.
            myReport.SetParameterValue("FromDate", #1/1/1900#)
            myReport.SetParameterValue("ToDate", DateSerial(Now.Year, 12, 31))
        Else
            myReport.SetParameterValue("FromDate", ADateFrom.Value)
            myReport.SetParameterValue("ToDate", ADateTo.Value)
        End If
        myReport.SetParameterValue("Sort", 0)    ' alphabetical
        If StuID = 0 Then
            ' Appends to the selection formula stored in the report file, narrowing it to the
            ' current class or student.
            myReport.RecordSelectionFormula &= " and {Class.ClID}=" & oGlobal.ClID
        Else
            myReport.RecordSelectionFormula &= " and {Student.StuID}=" & StuID
        End If
    End Sub

    Private Sub chkAllDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllDates.CheckedChanged
        If chkAllDates.Checked Then
            ADateFrom.Enabled = False
            ADateTo.Enabled = False
        Else
            ADateFrom.Enabled = True
            ADateTo.Enabled = True
        End If
    End Sub


    Private Sub optClassAttend_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optClassAttend.CheckedChanged
        ' The student attendance list ignores dates in AttendSetup, so the all-dates box is forced
        ' on and locked while that option is chosen.
        If optClassAttend.Checked And StuID > 0 Then
            chkAllDates.Checked = True
            chkAllDates.Enabled = False
        Else
            chkAllDates.Enabled = True
        End If
    End Sub
End Class

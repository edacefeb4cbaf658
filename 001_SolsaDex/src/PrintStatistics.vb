Imports CrystalDecisions.CrystalReports.Engine
Public Class PrintStatistics

    Private Sub PrintStatistics_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        Dim Ctl As Object

        ' Fonts are only ever shrunk. For example, 10pt at a 0.8 scale becomes 8pt.
        If oGlobal.FontScale < 1.0 Then

            ' Decrease the font size on the form controls.
            For Each Ctl In Me.Controls
                Ctl.font = New System.Drawing.Font(CStr(Ctl.font.name), Ctl.font.size * oGlobal.FontScale)
            Next
        End If

        If oGlobal.ScreenSize < 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If


        CenterToParent()

        SDate.Value = DateSerial(Now.Year, Now.Month, 1)   'First of this month
        EDate.Value = DateSerial(Now.Year, Now.Month, DateTime.DaysInMonth(Now.Year, Now.Month))  'Last of this month
        ' DateSerial rolls an out-of-range day into the next or previous month. DayOfWeek counts
        ' Sunday as 0, so Wednesday the 30th gives 30 + 5 - 3 = 32, which lands on Friday the 1st
        ' or 2nd of next month.
        EnrollDate.Value = DateSerial(Now.Year, Now.Month, Now.Day + 5 - Now.DayOfWeek)  'This week or last friday
        EnrollDate.Value = DateAdd(DateInterval.WeekOfYear, -5, EnrollDate.Value)    'Five weeks previous

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Dim MyReport As New ReportDocument
        Dim myPS As New Drawing.Printing.PrinterSettings
        Dim Pgs As New Drawing.Printing.PageSettings
        Dim Pd As New PrintDialog

        'Change mouse cursor
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' This lets the loading label paint before the report loads and blocks the form.
        Application.DoEvents()
        Try
            ' AttendSetup sets the report file first, so the logon is applied to the loaded report.
            AttendSetup(MyReport)
            oGlobal.SetDBLogonForReport(MyReport)

            Pd.AllowSelection = True
            Pd.AllowSomePages = True
            If Pd.ShowDialog() = DialogResult.OK Then      'This opens the common PrintDialog settings dialog
                myPS = Pd.PrinterSettings    ' takes the chosen options from the dialog 
                Pgs = Pd.PrinterSettings.DefaultPageSettings ' and puts that into your print params

                MyReport.PrintToPrinter(myPS, Pgs, False) ' then you print the report
            End If
        Catch Ex As Exception
            ' Just catch it, since we do not know whether the "User" interrupted or there was a serious error.
            MsgBox(Ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' The report is released whether printing finished, failed or was cancelled.
            MyReport.Dispose()
            Pd.Dispose()
        End Try

        'Change mouse cursor
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnDisplay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDisplay.Click
        Dim MyReport As New ReportDocument


        'Change mouse cursor
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        AttendSetup(MyReport)
        oGlobal.SetDBLogonForReport(MyReport)
        ' This report is not disposed here, because the viewer keeps using it after this method
        ' returns.
        ReportDisplay.ShowReport(MyReport)

        'Change mouse cursor
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub AttendSetup(ByRef myReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The indexes follow the item order set in the designer. An index outside 0 to 5 leaves
        ' the report with no file.
        Select Case optReport.CheckedIndex

            Case 0      '0=School Statistics
                myReport.FileName = oGlobal.ReportPath + "\SchStat0.rpt"


                myReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID

            ' Cases 1 and 2 share one report file and differ only in the Sort parameter. Cases 3
            ' and 4 differ only in Detail.
            Case 1      '1=Dropped Students by Date
                myReport.FileName = oGlobal.ReportPath + "\SchStat1.rpt"

                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Sort", 0)

            Case 2      '2=Dropped Students by Name
                myReport.FileName = oGlobal.ReportPath + "\SchStat1.rpt"

                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Sort", 1)

            Case 3      '3=Enrollment History Detailed
                myReport.FileName = oGlobal.ReportPath + "\SchStat2.rpt"
                myReport.SetParameterValue("SDate", EnrollDate.Value)
                myReport.SetParameterValue("Detail", True)

            Case 4      '4=Enrollment History Summary 
                myReport.FileName = oGlobal.ReportPath + "\SchStat2.rpt"
                myReport.SetParameterValue("SDate", EnrollDate.Value)
                myReport.SetParameterValue("Detail", False)

            Case 5      '5=Student Listing By Account Class Hours
                myReport.FileName = oGlobal.ReportPath + "\SchStat3.rpt"
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)

        End Select

    End Sub

    Private Sub optReport_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optReport.ValueChanged

        lblEnrollHistory.Visible = False
        EnrollDate.Visible = False
        DateFrame.Visible = False

        ' These groups must match the pickers AttendSetup reads: SDate/EDate for 1, 2 and 5,
        ' EnrollDate for 3 and 4, and none for 0.
        If optReport.CheckedIndex = 1 Or optReport.CheckedIndex = 2 Or optReport.CheckedIndex = 5 Then
            DateFrame.Visible = True
            SDate.Focus()
        ElseIf optReport.CheckedIndex = 3 Or optReport.CheckedIndex = 4 Then
            lblEnrollHistory.Visible = True
            EnrollDate.Visible = True
            EnrollDate.Focus()
        End If

    End Sub


End Class

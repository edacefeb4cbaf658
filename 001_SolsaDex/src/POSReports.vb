''' <summary>
''' Lets the user pick one of nine point-of-sale reports, set a date range or a grouping, and then
''' preview or print it. On load it scales itself from shared display settings, sits over the POS
''' window and defaults the range to the current month. Both buttons fill a new report document
''' through SetupPOSReports, which chooses the report file and parameters from the checked type, and
''' then pass it to the shared database logon before it is shown or printed. Type 8 is the one type
''' that uses the sort list instead of the dates.
''' </summary>
Public Class POSReports

    Private Sub POSReports_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fonts only ever shrink here; a scale of 1 or more leaves them unchanged. Me.Controls
        ' holds only top-level controls, so controls inside containers keep their font size.
        If oGlobal.FontScale < 1 Then
            For Each MyControl In Me.Controls
                ' Font access is late-bound, so each top-level control must expose font.name and
                ' font.size; a 10 point font at a scale of 0.8 becomes 8 points.
                MyControl.font = New Font(CStr(MyControl.font.name), MyControl.font.size * oGlobal.FontScale)
            Next
            Label1.Font = New Font(Label1.Font.Name, Label1.Font.Size * oGlobal.FontScale)
        End If

        If oGlobal.ScreenSize <> 1 Then
            ' Assigning the Double product to the Integer property rounds it, so a width of 600 at
            ' a scale of 1.25 becomes 750.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        ' The POS form must already be placed, because this form copies its top edge and centres
        ' itself across its width.
        Me.Top = POS.Top
        ' With POS.Left 100, POS.Width 800 and Me.Width 600, the left edge is 100 + (800 - 600) /
        ' 2 = 200.
        Me.Left = CInt(POS.Left + ((POS.Width - Me.Width) / 2))

        Me.Text = Application.ProductName & " -Point of Sale Reports V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        'Set To-From Dates To Beginning And Ending of Current Month  
        SDate.Value = DateSerial(Now.Year, Now.Month, 1)
        ' DaysInMonth supplies the last day, so a 30-day month ends on day 30 and February follows
        ' the leap-year rule.
        EDate.Value = DateSerial(Now.Year, Now.Month, DateTime.DaysInMonth(Now.Year, Now.Month))

        'Set POSReportType = Sales
        POSReportType.CheckedIndex = 0

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Close()
        Exit Sub

    End Sub

    Private Sub POSReportType_ValueChanged(sender As Object, e As EventArgs) Handles POSReportType.ValueChanged

        ' Index 8 is Low Stock, which takes no dates. Selecting the first sort entry makes sure
        ' GroupSort has a value when SetupPOSReports runs.
        If POSReportType.CheckedIndex = 8 Then
            DateGroup.Visible = False
            SortFrame.Visible = True
            SortList.SelectedIndex = 0
        Else
            DateGroup.Visible = True
            SortFrame.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each pair of indexes shares one report file: 0, 2, 4 and 6 set Detail to False and the odd
    ''' index after each sets it to True. Income and Low Stock pass the school name where the other
    ''' reports pass SchID.
    ''' </summary>
    Private Sub SetupPOSReports(ByRef myReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)

        Select Case POSReportType.CheckedIndex
            Case Is = 0 'Sales Report (Summary)
                myReport.FileName = oGlobal.ReportPath & "POSSales.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", False)
            Case Is = 1 'Sales Report (Detailed)
                myReport.FileName = oGlobal.ReportPath & "POSSales.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", True)
            Case Is = 2 'Sales Tax Report (Summary)
                myReport.FileName = oGlobal.ReportPath & "POSSTax.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", False)
            Case Is = 3 'Sales Tax Report (Detailed)
                myReport.FileName = oGlobal.ReportPath & "POSSTax.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", True)
            Case Is = 4 'Income Report (Summary)
                myReport.FileName = oGlobal.ReportPath & "POSIncom.rpt"
                myReport.SetParameterValue("SName", oGlobal.School.SName)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", False)
            Case Is = 5 'Income Report (Detailed)
                myReport.FileName = oGlobal.ReportPath & "POSIncom.rpt"
                myReport.SetParameterValue("SName", oGlobal.School.SName)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", True)
            Case Is = 6 'Profit Report (Summary)
                myReport.FileName = oGlobal.ReportPath & "POSProfit.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", False)
            Case Is = 7 'Profit Report (Detailed)
                myReport.FileName = oGlobal.ReportPath & "POSProfit.rpt"
                myReport.SetParameterValue("SchID", oGlobal.SchID)
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("Detail", True)
            Case Is = 8 'Low Stock Report
                myReport.FileName = oGlobal.ReportPath & "POSLowStk.rpt"
                myReport.SetParameterValue("SName", oGlobal.School.SName)
                myReport.SetParameterValue("GroupSort", SortList.Text)
        End Select

    End Sub

    Private Sub btnDisplay_Click(sender As Object, e As EventArgs) Handles btnDisplay.Click

        ' Setting the label and calling DoEvents lets it paint before report loading blocks the UI
        ' thread.
        lblLoading.Visible = True
        Application.DoEvents()

        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Try
        SetupPOSReports(myReport)

        'Issue ReportsDLL to Logon to DB
        oGlobal.SetDBLogonForReport(myReport)

        'Display the report
        ' The report is not disposed here because the viewer keeps it as its ReportSource. Show is
        ' not modal, so the label hides as soon as the window opens.
        ReportDisplay.ShowReport(myReport)
        Catch ex As Exception
            ' Only the failure path disposes the document here, because no viewer has taken it as
            ' its source.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            myReport.Dispose()
        End Try

        lblLoading.Visible = False

    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        lblLoading.Visible = True
        Application.DoEvents()

        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        ' These defaults are used only if the dialog returns OK, and then the dialog's settings
        ' replace them. A cancelled dialog prints nothing.
        Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
        Dim pageSettings As New System.Drawing.Printing.PageSettings()

        Dim printerDialog As New System.Windows.Forms.PrintDialog()

        Try
        SetupPOSReports(myReport)

        oGlobal.SetDBLogonForReport(myReport)


            printerDialog.AllowSelection = True
            printerDialog.AllowSomePages = True

            If (printerDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then

                printerSettings = printerDialog.PrinterSettings
                ' Page setup comes from the chosen printer's default page settings, not from a
                ' separate page dialog.
                pageSettings = printerDialog.PrinterSettings.DefaultPageSettings

                'Issue the print directly to the printer without previewing on screen.
                myReport.PrintToPrinter(printerSettings, pageSettings, False)

            End If

        Catch ex As Exception

            ' Print errors go to the console and are shown to the user.
            Console.WriteLine(ex.Message)
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            'Release report memory
            myReport.Dispose()

        End Try

        ' The label is hidden in every case, because the Catch block does not rethrow and Finally
        ' has already disposed the report.
        lblLoading.Visible = False

    End Sub

End Class

''' <summary>
''' Builds a Crystal Reports attendance sheet for the class in oGlobal.ClID and either prints it or
''' shows it in a viewer. The print and display handlers each create a new ReportDocument and pass
''' it to AttendSetup. AttendSetup picks the .rpt file, parameters and record selection from the
''' form's controls. oGlobal.SetDBLogonForReport is then applied before output. On load, fonts and
''' form size shrink when the global scale factors are below 1, and the attendance date defaults to
''' the first of the current month.
''' </summary>
Public Class PrintAttendSheets

    Private Sub PrintAttend_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Scaling only runs for factors below 1, so larger screens keep designer sizes. Each
        ' control is late-bound through Object and gets a new Font with the same name and a scaled
        ' size, e.g. 10pt at 0.8 becomes 8pt. The two-argument Font constructor gives regular
        ' style.
        If oGlobal.FontScale < 1 Then
            For Each ctl As Object In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If
        ' Width and height scale by the same factor, e.g. 600 wide at 0.75 becomes 450, before
        ' CenterToParent uses the new size.
        If oGlobal.ScreenSize < 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()
        ' DateSerial with day 1 gives the first day of the current month, whatever today's day is.
        ADateTo.Value = DateSerial(Now.Year, Now.Month, 1)
    End Sub
    Public ID As Integer

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim mypsSettings As New System.Drawing.Printing.PrinterSettings
        Dim myDefaultPageSettings As New System.Drawing.Printing.PageSettings
        Dim MsgUsr As String
        Dim MsgTitle As String

        Dim myPrintDialog As New PrintDialog

        Me.UseWaitCursor = True  'Set up wait cursor
        lblLoading.Visible = True
        ' DoEvents lets the loading label and wait cursor paint before the blocking report load
        ' starts.
        Application.DoEvents()

        Try
            'Call procedure to set sort, and formulas
            AttendSetup(myReport)

            'Set Database Logon
            oGlobal.SetDBLogonForReport(myReport)

            ' These flags let the user choose a selection or page range, and the chosen settings
            ' are passed to PrintToPrinter.
            myPrintDialog.AllowSelection = True
            myPrintDialog.AllowSomePages = True
            'Display the Print Dialog -> overrides report printer settings
            If myPrintDialog.ShowDialog() = DialogResult.OK Then
                'Set PrintSettings and PageSettings to that of Print Dialog
                mypsSettings = myPrintDialog.PrinterSettings
                myDefaultPageSettings = myPrintDialog.PrinterSettings.DefaultPageSettings
                'Print the report
                myReport.PrintToPrinter(mypsSettings, myDefaultPageSettings, False)
            End If

        Catch ex As Exception
            ' Any failure in setup, logon or printing is reported here. The Finally block still
            ' disposes the report and dialog, including when the user cancels the dialog.
            MsgUsr = ex.Message
            MsgTitle = "Print Report Error"
            MsgBox(MsgUsr, vbOKOnly Or vbInformation, MsgTitle)
        Finally
            myReport.Dispose()
            'Clean up:  Release print dialog resources
            myPrintDialog.Dispose()
        End Try

        ' These resets come after the Try block, so they also run after a caught error.
        lblLoading.Visible = False
        Me.UseWaitCursor = False

    End Sub

    Private Sub AttendSetup(ByRef myReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        '************************************************************************************************
        '*  Attend Sheets Setup                                                                         *
        '*                                                                                              *
        '*  Procedure Purpose:                                                                          *
        '*      To Get Values from dialog and setup the report for printing.                            *
        '************************************************************************************************

        'First find which Type radio button is selected, and set the report to that 
        'Check if Blank is needed then set the .rpt name
        Select Case AttendListTypeOpt.Value
            ' Option values 0 to 3 each select a report family. A checked AttendListChk picks the
            ' "bl" file and an unchecked one picks the "co" file. For example, value 2 with the
            ' box unchecked loads atnd17co.rpt.
            Case 0
                If AttendListChk.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "atnd10bl.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "atnd10co.rpt"
                End If
            Case 1
                If AttendListChk.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "atnd06bl.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "atnd06co.rpt"
                End If
            Case 2
                If AttendListChk.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "atnd17bl.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "atnd17co.rpt"
                End If
            Case 3
                If AttendListChk.Checked Then
                    myReport.FileName = oGlobal.ReportPath & "atnd01bl.rpt"
                Else
                    myReport.FileName = oGlobal.ReportPath & "atnd01co.rpt"
                End If

        End Select

        'Need to pass values to report
        'Sort value always equal to 0, because this involves only one class
        myReport.SetParameterValue("Sort", 0)

        'Check if Attendance date is selected
        If AttendDateChk.Checked = True Then
            ' If no attendance date is chosen, a fixed date of 1 January 1900 is passed to S
            ' instead.
            myReport.SetParameterValue("S", Me.ADateTo.Value)
        Else
            myReport.SetParameterValue("S", DateSerial(1900, 1, 1))
        End If

        ' Column options are only set for the "co" reports. The blank-list reports get only Sort
        ' and S. AttendChk1 to AttendChk15 map in order to the named boolean parameters.
        If AttendListChk.Checked = False Then
            myReport.SetParameterValue("sphone", AttendChk1.Checked)
            myReport.SetParameterValue("sage", AttendChk2.Checked)
            myReport.SetParameterValue("attend", AttendChk3.Checked)
            myReport.SetParameterValue("balance", AttendChk4.Checked)
            myReport.SetParameterValue("aphone", AttendChk5.Checked)
            myReport.SetParameterValue("snotes", AttendChk6.Checked)
            myReport.SetParameterValue("noblank", AttendChk7.Checked)
            myReport.SetParameterValue("birthdate", AttendChk8.Checked)
            myReport.SetParameterValue("grade", AttendChk9.Checked)
            myReport.SetParameterValue("allergy", AttendChk10.Checked)
            myReport.SetParameterValue("aname", AttendChk11.Checked)
            myReport.SetParameterValue("acctno", AttendChk12.Checked)
            myReport.SetParameterValue("cnotes", AttendChk13.Checked)
            myReport.SetParameterValue("nomax", AttendChk14.Checked)
            myReport.SetParameterValue("acell", AttendChk15.Checked)
        End If

        'Finally, create record selection formula
        myReport.RecordSelectionFormula = "{Class.ClID}=" & oGlobal.ClID


    End Sub

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True  'Set up wait cursor
        lblLoading.Visible = True
        Application.DoEvents()
        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Try
        'Call procedure to set sort, and formulas
        AttendSetup(myReport)

        'Set Database Logon
        oGlobal.SetDBLogonForReport(myReport)
        ' On success the report is handed to ReportDisplay and not disposed here. Only the Catch
        ' path disposes it.
        ReportDisplay.ShowReport(myReport)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Display Report Error")
            myReport.Dispose()
        End Try

        ' As in printing, the indicator is cleared after the Try, so it resets on both success and
        ' error.
        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

End Class

' Lets the user choose an attendance sheet layout and either print it to a chosen printer or open
' it in a viewer window. On load the form shrinks its fonts and resizes itself by global scale
' factors, then presets the date to the first of the current month. The print and display handlers
' build the report the same way: they pick a .rpt file from the layout option and list checkbox,
' set the Sort and S parameters, and pass the column checkboxes only for the non-blank layouts.
' They then limit records to the class in oGlobal.ClID and apply the database logon.
Imports SKCLNET.DataAccess
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Public Class PrintAttendSheets

    Private Sub PrintAttend_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctrl As Object
        ' Fonts are only scaled down; a FontScale of 1 or more leaves them unchanged. Only direct
        ' children of the form are visited, and late binding through Object reads each font. For
        ' example, a 10pt font with a scale of 0.8 becomes 8pt.
        If oGlobal.FontScale < 1 Then
            For Each ctrl In Me.Controls
                ctrl.font = New System.Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * (oGlobal.FontScale))
            Next
        End If
        ' A factor of 1.25 turns a 400-pixel width into 500.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * (oGlobal.ScreenSize)
            Me.Height = Me.Height * (oGlobal.ScreenSize)
        End If
        ' Centering comes after resizing so that it uses the final size.
        Me.CenterToParent()

        ' The day is forced to 1, so any day in March yields 1 March.
        ADateTo.Value = DateSerial(Now.Year, Now.Month, 1)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        lblLoading.Visible = True
        Me.UseWaitCursor = True
        ' Lets the label and the wait cursor paint before loading the report blocks the UI thread.
        Application.DoEvents()

        Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim myPrinterSettings As PrinterSettings = New PrinterSettings
        Dim myPageSettings As PageSettings = New PageSettings
        Dim printDialog As PrintDialog = New PrintDialog
        Try

        ' Values 0 to 3 choose the 10, 06, 17 or 01 report family, and AttendListChk picks the
        ' "bl" file over the "co" file. Any other value leaves FileName unset.
        Select Case AttendListTypeOpt.Value
            Case 0
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd10bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd10co.rpt"
                End If
            Case 1
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd06bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd06co.rpt"
                End If
            Case 2
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd17bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd17co.rpt"
                End If
            Case 3
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd01bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd01co.rpt"
                End If
        End Select

        rpt.SetParameterValue("Sort", 0)

        ' With the date filter off, 1 January 1900 is passed as S instead.
        If AttendDateChk.Checked Then
            rpt.SetParameterValue("S", ADateTo.Value)
        Else
            rpt.SetParameterValue("S", DateSerial(1900, 1, 1))
        End If

        ' The "bl" files receive only Sort and S. Each checkbox feeds, in order, one named column
        ' parameter of the "co" files.
        If Not AttendListChk.Checked Then

            rpt.SetParameterValue("sphone", AttendChk1.Checked)
            rpt.SetParameterValue("sage", AttendChk2.Checked)
            rpt.SetParameterValue("attend", AttendChk3.Checked)
            rpt.SetParameterValue("balance", AttendChk4.Checked)
            rpt.SetParameterValue("aphone", AttendChk5.Checked)
            rpt.SetParameterValue("snotes", AttendChk6.Checked)
            rpt.SetParameterValue("noblank", AttendChk7.Checked)
            rpt.SetParameterValue("birthdate", AttendChk8.Checked)
            rpt.SetParameterValue("grade", AttendChk9.Checked)
            rpt.SetParameterValue("allergy", AttendChk10.Checked)
            rpt.SetParameterValue("aname", AttendChk11.Checked)
            rpt.SetParameterValue("acctno", AttendChk12.Checked)
            rpt.SetParameterValue("cnotes", AttendChk13.Checked)
            rpt.SetParameterValue("nomax", AttendChk14.Checked)
        End If

        ' ClID is concatenated straight into the formula, so only that class's rows are read.
        rpt.RecordSelectionFormula = "{Class.ClID}=" & oGlobal.ClID

        ' Logon is applied after the file and parameters are set, before any output.
        oGlobal.SetDBLogonForReport(rpt)

            ' Selection and page ranges are disabled, so the whole report always prints.
            printDialog.AllowSelection = False
            printDialog.AllowSomePages = False

            ' Show the dialog and print with the chosen printer.
            If printDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' If the dialog is cancelled nothing prints, but Finally still disposes the
                ' report.
                myPrinterSettings = printDialog.PrinterSettings
                myPageSettings = printDialog.PrinterSettings.DefaultPageSettings
                rpt.PrintToPrinter(myPrinterSettings, myPageSettings, False)
            End If
        Catch Ex As Exception
            ' Any failure while loading, setting parameters or printing is shown here, and Finally
            ' still frees the dialog and the report.
            MsgBox(Ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ' Clean up the printer dialog.
            printDialog.Dispose()
            rpt.Dispose()
        End Try
        ' This runs after both success and error, restoring the form's idle state.
        lblLoading.Visible = False
        Me.UseWaitCursor = False

    End Sub

   
    ''' <summary>
    ''' Mirrors the print handler's file choice and parameters, so any change to either must be made
    ''' in both.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        lblLoading.Visible = True
        Me.UseWaitCursor = True
        Application.DoEvents()

        Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try

        Select Case AttendListTypeOpt.Value
            Case 0
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd10bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd10co.rpt"
                End If
            Case 1
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd06bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd06co.rpt"
                End If
            Case 2
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd17bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd17co.rpt"
                End If
            Case 3
                If AttendListChk.Checked Then
                    rpt.FileName = oGlobal.ReportPath & "atnd01bl.rpt"
                Else
                    rpt.FileName = oGlobal.ReportPath & "atnd01co.rpt"
                End If
        End Select

        rpt.SetParameterValue("Sort", 0)

        If AttendDateChk.Checked Then
            rpt.SetParameterValue("S", ADateTo.Value)
        Else
            rpt.SetParameterValue("S", DateSerial(1900, 1, 1))
        End If

        If Not AttendListChk.Checked Then

            rpt.SetParameterValue("sphone", AttendChk1.Checked)
            rpt.SetParameterValue("sage", AttendChk2.Checked)
            rpt.SetParameterValue("attend", AttendChk3.Checked)
            rpt.SetParameterValue("balance", AttendChk4.Checked)
            rpt.SetParameterValue("aphone", AttendChk5.Checked)
            rpt.SetParameterValue("snotes", AttendChk6.Checked)
            rpt.SetParameterValue("noblank", AttendChk7.Checked)
            rpt.SetParameterValue("birthdate", AttendChk8.Checked)
            rpt.SetParameterValue("grade", AttendChk9.Checked)
            rpt.SetParameterValue("allergy", AttendChk10.Checked)
            rpt.SetParameterValue("aname", AttendChk11.Checked)
            rpt.SetParameterValue("acctno", AttendChk12.Checked)
            rpt.SetParameterValue("cnotes", AttendChk13.Checked)
            rpt.SetParameterValue("nomax", AttendChk14.Checked)
        End If

        rpt.RecordSelectionFormula = "{Class.ClID}=" & oGlobal.ClID

        oGlobal.SetDBLogonForReport(rpt)

        ' The report is not disposed on success because the viewer keeps using it; it is disposed
        ' only on error.
        ReportDisplay.CrystalReportViewer1.ReportSource = rpt
        ReportDisplay.Show()
        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Information, "Display Report Error")
            rpt.Dispose()
        End Try
        lblLoading.Visible = False
        Me.UseWaitCursor = False

    End Sub
End Class

' Builds inventory reports from .rpt files and either shows them in a viewer dialog or sends them
' to a printer the user picks, and also opens the label-printing dialog. Both report buttons call
' InventoryReportSetup first, which picks the report file and fills its parameters from the report
' selector, the department grid, the product grid and the date pickers. Database logon is applied
' and the report is shown or printed only when setup returns True; otherwise the user is asked to
' select a department or product. Each handler closes and disposes its ReportDocument in a Finally
' block.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a report file and its parameters were set, and the callers skip logon
    ''' and output otherwise. A selector value outside 0 to 4 leaves the result False.
    ''' </summary>
    Private Function InventoryReportSetup(ByRef myReport As ReportDocument) As Boolean
        InventoryReportSetup = False
        ' Cases 0 and 2 need no grid selection, cases 1 and 3 need a department selected in
        ' DeptGrid2, and case 4 needs an active product row in InventoryGrid3.
        Select Case InventoryReports.Value
            Case 0 'by department
                myReport.FileName = oGlobal.ReportPath & "invbydep.rpt"
                myReport.SetParameterValue("SName", oGlobal.School.SName)
                InventoryReportSetup = True
            Case 1 'by category
                Dim selRow As Infragistics.Win.UltraWinGrid.UltraGridRow
                ' The loop runs at most once because Exit For takes only the first selected
                ' department, and with no selection the result stays False.
                For Each selRow In DeptGrid2.Selected.Rows
                    myReport.FileName = oGlobal.ReportPath & "invbycat.rpt"
                    myReport.SetParameterValue("SName", oGlobal.School.SName)
                    myReport.SetParameterValue("Department", DeptGrid2.Rows(selRow.Index).Cells("Department").Value)
                    InventoryReportSetup = True
                    Exit For
                Next
            Case 2 'by price
                myReport.FileName = oGlobal.ReportPath & "invbyprc.rpt"
                myReport.SetParameterValue("SName", oGlobal.School.SName)
                InventoryReportSetup = True
            Case 3 'by product
                Dim selRow As Infragistics.Win.UltraWinGrid.UltraGridRow
                For Each selRow In DeptGrid2.Selected.Rows
                    myReport.FileName = oGlobal.ReportPath & "invprtrn.rpt"
                    myReport.SetParameterValue("SName", oGlobal.School.SName)
                    myReport.SetParameterValue("Department", DeptGrid2.Rows(selRow.Index).Cells("Department").Value)
                    ' An empty PCode together with a department covers that department's products
                    ' between FDate and TDate, while case 4 uses the same file with an empty
                    ' Department and one product code.
                    myReport.SetParameterValue("PCode", "")
                    myReport.SetParameterValue("SDate", FDate.Value)
                    myReport.SetParameterValue("EDate", TDate.Value)
                    InventoryReportSetup = True
                    Exit For
                Next
            Case 4 'by date range
                If IsNothing(InventoryGrid3.ActiveRow) = False Then
                    ' Selecting the active row first makes it appear in Selected.Rows, so the loop
                    ' below finds it even when the user only clicked the row without selecting it.
                    InventoryGrid3.ActiveRow.Selected = True
                    Dim selRow As Infragistics.Win.UltraWinGrid.UltraGridRow
                    For Each selRow In InventoryGrid3.Selected.Rows
                        myReport.FileName = oGlobal.ReportPath & "invprtrn.rpt"
                        myReport.SetParameterValue("SName", oGlobal.School.SName)
                        myReport.SetParameterValue("Department", "")
                        myReport.SetParameterValue("PCode", InventoryGrid3.Rows(selRow.Index).Cells("ProdCode").Value)
                        myReport.SetParameterValue("SDate", FDate.Value)
                        myReport.SetParameterValue("EDate", TDate.Value)
                        InventoryReportSetup = True
                        Exit For
                    Next
                End If
        End Select
    End Function

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        ' DoEvents lets the wait cursor and the loading label paint before the slow report load
        ' blocks the UI thread.
        Me.UseWaitCursor = True : lblLoading.Visible = True
        Application.DoEvents()

        Dim myReport As New ReportDocument
        Try
            If InventoryReportSetup(myReport) Then
                oGlobal.SetDBLogonForReport(myReport)
                ReportDisplay.CrystalReportViewer1.ReportSource = myReport
                ReportDisplay.ShowDialog()
            Else
                MsgBox("Please select Department or Product", 64, "Display Inventory")
            End If
        Finally
            ' There is no Catch here, so a failure in setup or in the viewer still closes the
            ' report and resets the cursor before the exception moves on to the caller.
            myReport.Close() : myReport.Dispose()
            Me.UseWaitCursor = False : lblLoading.Visible = False
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        'Start the wait cursor, display the "Loading..." label, force a GUI update
        Me.UseWaitCursor = True : lblLoading.Visible = True
        Application.DoEvents()

        'Setup the report
        Dim myReport As New ReportDocument
        Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings
        Dim PageSettings As New System.Drawing.Printing.PageSettings
        Dim myPrintDialog As New PrintDialog

        Try
        If InventoryReportSetup(myReport) Then
            oGlobal.SetDBLogonForReport(myReport)
            'get the printer settings from the dialog
                myPrintDialog.AllowSelection = True
                myPrintDialog.AllowSomePages = True
                ' Cancelling the dialog skips printing without a message, and the report is still
                ' closed in Finally.
                If myPrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PrinterSettings = myPrintDialog.PrinterSettings
                    PageSettings = myPrintDialog.PrinterSettings.DefaultPageSettings
                    myReport.PrintToPrinter(PrinterSettings, PageSettings, False)
                End If

        Else
            MsgBox("Please select Department or Product", 64, "Print Inventory")
        End If
        Catch ex As Exception
                ' Print errors are written to the console and shown to the user, and the cursor and
                ' label are still restored below.
                Console.WriteLine(ex.Message)
                MsgBox(ex.Message, 16, "Print Inventory")
        Finally
                myReport.Close() : myReport.Dispose() : PageSettings = Nothing : PrinterSettings = Nothing
        End Try

        'Restore the wait cursor, make the "Loading..." label invisible, force a GUI update
        Me.UseWaitCursor = False : lblLoading.Visible = False
    End Sub

    Private Sub InventoryGrid3_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InventoryGrid3.InitializeLayout

    End Sub

    Private Sub btnPrintLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLabels.Click
        ' The form stays hidden while the label dialog is modal and reappears when it closes.
        ' Disposing the default instance means the next click opens a new one.
        Me.Hide()
        InventoryLabels.ShowDialog()
        InventoryLabels.Dispose()
        Me.Show()
    End Sub
End Class

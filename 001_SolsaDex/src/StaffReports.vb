' Lets the user pick one of eight staff reports, choose rows in the staff grid and set report
' options, then builds a Crystal ReportDocument to show on screen or send to a printer. The Load
' handler scales the form, points the table adapter at the shared connection string and fills the
' staff table that feeds the grid. Both buttons follow the same path: StaffReportSetup picks the
' report file and parameters from StaffOpt and the option controls, then SelectedStaff turns the
' grid selection into a record filter. The option handlers keep the visible controls and the label
' row and column limits matched to the chosen report.
Imports CrystalDecisions.CrystalReports.Engine
Public Class StaffReports

    Private Sub StaffReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object
        ' Scaling only ever shrinks: factors of 1.0 or more leave fonts and form size unchanged.
        If oGlobal.FontScale < 1.0F Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next

            ' The grid gets its own scaling step in addition to the loop over the form's controls.
            StaffGrid.Font = New Font(StaffGrid.Font.Name, StaffGrid.Font.Size * oGlobal.FontScale)

        End If

        If oGlobal.ScreenSize < 1.0F Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        Me.Text = Application.ProductName + " -Staff Reports V" + Application.ProductVersion

        ' The connection string must be set before Fill so the grid loads from the database held
        ' in oGlobal.
        StaffTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        StaffTableAdapter.Fill(DB_MainMenu.Staff)
    End Sub
    ''' <summary>
    ''' Sets the report file first, then its parameters, then the record filter. The StaffOpt values
    ''' 0 to 7 match the cases in StaffOpt_ValueChanged.
    ''' </summary>
    Private Sub StaffReportSetup(ByRef myReport As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Select Case StaffOpt.Value
            Case 0      'Phone List
                myReport.FileName = oGlobal.ReportPath + "stfphone.rpt"
                myReport.SetParameterValue("nophones", Not chkPhone.Checked)
                myReport.SetParameterValue("noaddress", Not chkAddress.Checked)
                myReport.SetParameterValue("noemail", Not chkEMail.Checked)
            Case 1      'Teacher Phone List
                myReport.FileName = oGlobal.ReportPath + "stfstdnt.rpt"
                myReport.SetParameterValue("noemail", Not chkEMail.Checked)
            Case 2      'Class Teachers
                myReport.FileName = oGlobal.ReportPath + "stfclass.rpt"
            Case 3      'Class / Roster
                myReport.FileName = oGlobal.ReportPath + "stfclasr.rpt"
            Case 4      'Time Card
                myReport.FileName = oGlobal.ReportPath + "stfhours.rpt"
                myReport.SetParameterValue("SDate", SDate.Value)
                myReport.SetParameterValue("EDate", EDate.Value)
                myReport.SetParameterValue("sortbytype", TimeCardGroupList.SelectedIndex = 1)
            Case 5      'Mailing Labels'
                If LabelOpt.CheckedIndex = 0 Then       'Avery 5160
                    myReport.FileName = oGlobal.ReportPath + "Label3T.rpt"
                    ' lstart counts down from 30, the 3 by 10 sheet size that
                    ' LabelOpt_ValueChanged allows. Column 1, row 1 gives 30; column 2, row 3
                    ' gives 30 - (10 + 2) = 18.
                    myReport.SetParameterValue("lstart", 30 - ((LblCol.Value - 1) * 10 + (LblRow.Value - 1)))
                    myReport.SetParameterValue("nameonly", chkNameOnly.Checked)
                    myReport.SetParameterValue("labelsort", LabelSortList.SelectedIndex)
                ElseIf LabelOpt.CheckedIndex = 1 Then   '5161
                    myReport.FileName = oGlobal.ReportPath + "Label2T.rpt"
                    ' The same count on a 2 by 10 sheet: column 2, row 1 gives 20 - 10 = 10.
                    myReport.SetParameterValue("lstart", 20 - ((LblCol.Value - 1) * 10 + (LblRow.Value - 1)))
                    myReport.SetParameterValue("nameonly", chkNameOnly.Checked)
                    myReport.SetParameterValue("labelsort", LabelSortList.SelectedIndex)
                ElseIf LabelOpt.CheckedIndex = 2 Then
                    myReport.FileName = oGlobal.ReportPath + "EnvelopT.rpt"
                    myReport.SetParameterValue("noreturn", False)
                    myReport.SetParameterValue("nameonly", chkNameOnly.Checked)
                    myReport.SetParameterValue("labelsort", LabelSortList.SelectedIndex)
                Else
                    myReport.FileName = oGlobal.ReportPath + "EnvelopT.rpt"
                    myReport.SetParameterValue("noreturn", True)
                    myReport.SetParameterValue("nameonly", chkNameOnly.Checked)
                    myReport.SetParameterValue("labelsort", LabelSortList.SelectedIndex)
                End If

            Case 6      'Staff ID Card
                myReport.FileName = oGlobal.ReportPath + "stfidcrd.rpt"
                ' The ID card sheet is 2 columns by 5 rows, as set in StaffOpt_ValueChanged.
                ' Column 2, row 5 gives 10 - (5 + 4) = 1.
                myReport.SetParameterValue("lstart", 10 - ((LblCol.Value - 1) * 5 + (LblRow.Value - 1)))

            Case 7      'Staff Registration Form
                myReport.FileName = oGlobal.ReportPath + "stfregb.rpt"

        End Select

        ' The registration form is filtered by school, not by staff. The time card keeps whatever
        ' selection formula the report file already has and adds the staff filter with "and".
        If StaffOpt.Value = 7 Then
            myReport.RecordSelectionFormula = "{School.SchID}=" & oGlobal.SchID
        ElseIf StaffOpt.Value = 4 Then
            myReport.RecordSelectionFormula += " and " & SelectedStaff()
        Else
            myReport.RecordSelectionFormula = SelectedStaff()
        End If

    End Sub
    ''' <summary>
    ''' Builds a Crystal selection formula from the grid. Rows 12 and 15 selected give "(
    ''' {Staff.StaffID}=12 OR {Staff.StaffID}=15 )".
    ''' </summary>
    Private Function SelectedStaff() As String
        Dim strReport As String = "( "

        If StaffGrid.Selected.Rows.Count > 0 Then
            Dim oEnum As Infragistics.Win.UltraWinGrid.RowEnumerator = StaffGrid.Selected.Rows.GetEnumerator
            While oEnum.MoveNext
                Dim oRow As Infragistics.Win.UltraWinGrid.UltraGridRow = oEnum.Current
                If oRow.Selected = True Then
                    strReport = strReport + "{Staff.StaffID}=" & oRow.Cells("StaffID").Value & " OR "
                End If
            End While
            ' Drops the trailing " OR " (four characters) and closes the bracket.
            strReport = Mid(strReport, 1, strReport.Length - 4) + " )"
        ElseIf strReport.Length = 2 Then
            strReport = "{Staff.StaffID}=" & StaffGrid.ActiveRow.Cells("StaffID").Value
        End If

        Return strReport
    End Function

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' DoEvents lets the loading label and wait cursor paint before the slow report load blocks
        ' the UI thread.
        Application.DoEvents()

        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Call StaffReportSetup(myReport)

        ' Database logon is applied after StaffReportSetup, once the report file has been set.
        oGlobal.SetDBLogonForReport(myReport)

        ReportDisplay.ShowReport(myReport)

        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()

        Dim myReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim myPrinterSettings As New System.Drawing.Printing.PrinterSettings
        Dim myDocSettings As New System.Drawing.Printing.PageSettings
        Dim dlgPrint As New PrintDialog

        ' Setup, logon and printing all sit inside the Try. Any failure is shown as a message box,
        ' and the report is disposed in Finally either way.
        Try
        Call StaffReportSetup(myReport)

        oGlobal.SetDBLogonForReport(myReport)
            'Display the dialog.
            dlgPrint.AllowSelection = True
            dlgPrint.AllowSomePages = True
            ' If the dialog is cancelled, nothing is printed and the code goes straight to
            ' cleanup.
            If dlgPrint.ShowDialog() = DialogResult.OK Then
                myPrinterSettings = dlgPrint.PrinterSettings
                myDocSettings = dlgPrint.PrinterSettings.DefaultPageSettings

                ' Envelope paper is chosen only for LabelOpt indexes 2 and 3.
                ' StaffOpt_ValueChanged resets LabelOpt to 0 whenever the report changes. If the
                ' printer lists no No. 10 envelope, the dialog's default paper size is kept.
                If LabelOpt.CheckedIndex = 2 Or LabelOpt.CheckedIndex = 3 Then
                    For Each oPaperSize As Object In myPrinterSettings.PaperSizes
                        If oPaperSize.Kind = System.Drawing.Printing.PaperKind.Number10Envelope Then
                            myDocSettings.PaperSize = oPaperSize
                            Exit For
                        End If
                    Next
                End If

                myReport.PrintToPrinter(myPrinterSettings, myDocSettings, False)
            End If

            dlgPrint.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            myReport.Dispose()
        End Try

        lblLoading.Visible = False
        Me.UseWaitCursor = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides every option group first, then shows only the ones the chosen report reads in
    ''' StaffReportSetup, with default values.
    ''' </summary>
    Private Sub StaffOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffOpt.ValueChanged
        PhoneListGroup.Visible = False
        TimeCardGroup.Visible = False
        MailingLabelGroup.Visible = False
        StartingLabelGroup.Visible = False

        LabelOpt.CheckedIndex = 0
        StartingLabelGroup.Visible = False

        Select Case StaffOpt.Value
            Case 0      'Phone List
                PhoneListGroup.Visible = True
                chkPhone.Visible = True
                chkAddress.Visible = True
                chkEMail.Visible = True
                chkPhone.Checked = True
                chkAddress.Checked = True
                chkEMail.Checked = True
            Case 1      'Teacher Phone List
                PhoneListGroup.Visible = True
                chkPhone.Visible = False
                chkAddress.Visible = False
                chkEMail.Visible = True
                chkEMail.Checked = True
            Case 2      'Class Teachers
            Case 3      'Class / Roster
            Case 4      'Time Card
                TimeCardGroup.Visible = True
                SDate.Value = Now.Date
                EDate.Value = Now.Date
                TimeCardGroupList.SelectedIndex = 0
            Case 5      'Mailing Labels'
                MailingLabelGroup.Visible = True
                chkNameOnly.Checked = False
                LabelSortList.SelectedIndex = 0
                LabelOpt.CheckedIndex = 0
                ' LabelOpt was already set to 0 by the reset above, so this call is made directly
                ' to apply the starting-label limits for the default Avery 5160 layout.
                Call LabelOpt_ValueChanged(sender, e)
            Case 6      'Staff ID Card
                StartingLabelGroup.Visible = True
                LblCol.Maximum = 2
                LblCol.Value = 1
                LblRow.Maximum = 5
                LblRow.Value = 1

            Case 7      'Staff Registration Form

        End Select

    End Sub

    ''' <summary>
    ''' The row and column maximums set here bound LblCol and LblRow, which keeps lstart in
    ''' StaffReportSetup within the sheet size. Envelopes (indexes 2 and 3) take no starting
    ''' position.
    ''' </summary>
    Private Sub LabelOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOpt.ValueChanged
        If LabelOpt.CheckedIndex = 0 Then
            StartingLabelGroup.Visible = True
            LblCol.Maximum = 3
            LblCol.Value = 1
            LblRow.Maximum = 10
            LblRow.Value = 1

        ElseIf LabelOpt.CheckedIndex = 1 Then
            StartingLabelGroup.Visible = True
            LblCol.Maximum = 2
            LblCol.Value = 1
            LblRow.Maximum = 10
            LblRow.Value = 1


        Else
            StartingLabelGroup.Visible = False
        End If
    End Sub

    Private Sub btnSelectClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectStaff.Click

        ' The button's own text holds the toggle state, so the caption strings must match exactly.
        If btnSelectStaff.Text = "Select All" Then
            btnSelectStaff.Text = "Clear All"
            Dim oEnum As Infragistics.Win.UltraWinGrid.RowEnumerator = StaffGrid.Rows.GetEnumerator

            While oEnum.MoveNext
                oEnum.Current.Selected = True
            End While

            ' Setting the active row to the first row gives SelectedStaff's fallback a row to use.
            StaffGrid.ActiveRow = StaffGrid.Rows(0)

        Else
            btnSelectStaff.Text = "Select All"

            StaffGrid.Selected.Rows.Clear()

        End If

    End Sub

    ''' <summary>
    ''' Fills the display columns for each data row as the grid loads it.
    ''' </summary>
    Private Sub StaffGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StaffGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Maps StaffType codes 0 to 4 to names. Any other code leaves SType as it is.
            Select Case e.Row.Cells("StaffType").Value
                Case 0
                    e.Row.Cells("SType").Value = "Teacher"
                Case 1
                    e.Row.Cells("SType").Value = "Assistant"
                Case 2
                    e.Row.Cells("SType").Value = "Office Staff"
                Case 3
                    e.Row.Cells("SType").Value = "Volunteer"
                Case 4
                    e.Row.Cells("SType").Value = "Other"
            End Select
            ' Joins the Teach and Assist values, so 3 and 1 display as "3 / 1".
            e.Row.Cells("Classes").Value = e.Row.Cells("Teach").Value & " / " & e.Row.Cells("Assist").Value
        End If
    End Sub
End Class

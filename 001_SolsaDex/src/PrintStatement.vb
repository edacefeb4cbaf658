Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Displays or prints the statement of the current account (oGlobal.AcctID) with the same
''' reports and choices as the Statements tab of Reports: running balance (stmtrbal.rpt) or item
''' balance (stmtibal.rpt), which transactions, the period, student names, statement note and
''' payment terms. The school's statement settings are the defaults.
''' </summary>
Public Class PrintStatement

    ''' <summary>
    ''' Fills the account line through GetAcctName's ByRef outputs, then loads the school's
    ''' statement settings as defaults.
    ''' </summary>
    Private Sub PrintStatement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim AcctMgr As New _accountManager
        Dim AcctName As String = "", FName As String = "", LName As String = ""

        Me.Text = Application.ProductName & " -Print Statement V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog
        AcctMgr.GetAcctName(oGlobal.AcctID, AcctName, FName, LName)
        AccountName.Text = "Account " & oGlobal.AcctID & "  " & AcctName

        With oGlobal.School
            ' A stored index outside the list falls back to 0. For example, a StmtFmt of 5 with
            ' two formats selects the first one; the same check guards StmtTypeList.
            StmtFmtList.SelectedIndex = If(.StmtFmt >= 0 And .StmtFmt < StmtFmtList.Items.Count, .StmtFmt, 0)
            StmtTypeList.SelectedIndex = If(.StmtType >= 0 And .StmtType < StmtTypeList.Items.Count, .StmtType, 0)
            StmtChk2.Checked = .StmtSNames
            StmtNote.Text = .StatementNote
            PayTerms.Text = .PaymentTerms
        End With
        ' From the start of the previous month to the end of this one, as on the Reports tab.
        StmtSDate.Value = DateSerial(Now.Year, Now.Month - 1, 1)
        ' DaysInMonth gives the last day, so the period ends on day 28 to 31 of this month. In
        ' January the start date above relies on DateSerial turning month 0 into December of the
        ' previous year.
        StmtEDate.Value = DateSerial(Now.Year, Now.Month, Date.DaysInMonth(Now.Year, Now.Month))
    End Sub

    ''' <summary>
    ''' The statement report of this account with the choices on screen.
    ''' </summary>
    Private Function StatementReport() As ReportDocument
        ' Every call builds a new ReportDocument that the caller must close or dispose. Format
        ' index 0 is the running balance report, and any other index is the item balance report.
        Dim Report As New ReportDocument
        Dim rptSelect As String = ""

        If StmtFmtList.SelectedIndex = 0 Then
            Report.FileName = oGlobal.ReportPath & "stmtrbal.rpt"
        Else
            Report.FileName = oGlobal.ReportPath & "stmtibal.rpt"
        End If
        Report.SetParameterValue("SDate", StmtSDate.Value)
        Report.SetParameterValue("EDate", StmtEDate.Value)
        ' The check box means "show student names", so its inverse is passed. A ticked box sends
        ' False.
        Report.SetParameterValue("nostudents", Not StmtChk2.Checked)
        Report.SetParameterValue("StmtNote", StmtNote.Text)
        Report.SetParameterValue("PmtNote", PayTerms.Text)
        Report.SetParameterValue("ZipSort", False)
        ' Type and the extra filter go together. The 0.009 threshold treats balances below one
        ' cent as settled, and Abs keeps open payments, whose balances are negative.
        Select Case StmtTypeList.SelectedIndex
            Case 1 'Open Charges and Payments
                rptSelect = " and Abs({Trans.Balance})>0.009"
                Report.SetParameterValue("Type", "B")
            Case 2 'Open Charges Only
                rptSelect = " and ({Trans.Type}='C' and {Trans.Balance}>0.009)"
                Report.SetParameterValue("Type", "C")
            Case Else 'All Charges and Payments
                Report.SetParameterValue("Type", "")
        End Select
        ' The account number and the type filter are appended as text to the report's own
        ' selection formula. With type 0, rptSelect stays empty, so only the account limits the
        ' rows.
        Report.RecordSelectionFormula = Report.RecordSelectionFormula & " and {Account.AcctID}=" & oGlobal.AcctID & rptSelect
        oGlobal.SetDBLogonForReport(Report)
        Return Report
    End Function

    ''' <summary>
    ''' DoEvents lets the loading label paint before the slow report build. The wait cursor is
    ''' cleared before the modal viewer opens, and Finally releases the report once the viewer
    ''' closes or an error is shown.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Dim Report As ReportDocument = Nothing
        Try
            Report = StatementReport()
            ReportDisplay.CrystalReportViewer1.ReportSource = Report
            lblLoading.Visible = False
            Me.UseWaitCursor = False
            ReportDisplay.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Report Error")
        Finally
            If Report IsNot Nothing Then
                Report.Close()
                Report.Dispose()
            End If
            lblLoading.Visible = False
            Me.UseWaitCursor = False
        End Try
    End Sub

    ''' <summary>
    ''' The report is built before the print dialog, so it is disposed in Finally whether the user
    ''' prints, cancels or hits an error.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim thePrintDialog As New PrintDialog
        Dim Report As ReportDocument = Nothing
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()
        Try
            Report = StatementReport()
            thePrintDialog.AllowSelection = True
            thePrintDialog.AllowSomePages = True
            If thePrintDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' The dialog's printer and page settings are used, with collation off.
                Report.PrintToPrinter(thePrintDialog.PrinterSettings, thePrintDialog.PrinterSettings.DefaultPageSettings, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            If Report IsNot Nothing Then Report.Dispose()
            thePrintDialog.Dispose()
            lblLoading.Visible = False
            Me.UseWaitCursor = False
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class

Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb

Partial Public Class Costume
    Inherits System.Windows.Forms.Form

#Region "Report Setup"

    ''' <summary>
    ''' Picks the report file of the chosen report tab and type and sets its parameters and record
    ''' selection formula. Returns False, after telling the user, when the report needs a class,
    ''' costume or vendor picked from the list and none is.
    ''' </summary>
    Private Function CostumeReportSetup(ByRef myReport As ReportDocument) As Boolean
        ' Selection carries the filter built by SelectedClasses, SelectedCostumes or
        ' SelectedVendor. Those helpers have already shown a message when they return an empty
        ' string, so each branch only needs to return False.
        Dim Selection As String
        ' Each branch sets FileName before calling SetParameterValue, because the parameters
        ' belong to the report file just loaded. Every branch also limits the rows through
        ' RecordSelectionFormula.
        Select Case ReportTab.SelectedIndex
            Case 0 'Costume Lists
                Select Case CostumeListType.CheckedIndex
                    Case 0
                        myReport.FileName = oGlobal.ReportPath & "costvend.rpt"
                        ' The school filter is built from oGlobal.SchID. The bare boolean field
                        ' keeps only vendors flagged as costume vendors.
                        myReport.RecordSelectionFormula = "{Vendor.SchID}=" & oGlobal.SchID & " and {Vendor.CostumeVendor}"
                    Case 1
                        myReport.FileName = oGlobal.ReportPath & "costlist.rpt"
                        myReport.RecordSelectionFormula = "{Costume.SchID}=" & oGlobal.SchID
                    Case 2
                        myReport.FileName = oGlobal.ReportPath & "costclas.rpt"
                        myReport.RecordSelectionFormula = "{Costume.SchID}=" & oGlobal.SchID
                    Case 3
                        myReport.FileName = oGlobal.ReportPath & "clascost.rpt"
                        myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID
                    Case 4
                        myReport.FileName = oGlobal.ReportPath & "clasnocs.rpt"
                        myReport.RecordSelectionFormula = "{Class.SchID}=" & oGlobal.SchID
                    ' Types 5 and 6 load the confirmation layout and type 7 loads the card layout.
                    ' All three share the price and size switches and the same POReport row
                    ' filter.
                    Case 5, 6, 7
                        If CostumeListType.CheckedIndex = 7 Then
                            myReport.FileName = oGlobal.ReportPath & "costcard.rpt"
                        Else
                            myReport.FileName = oGlobal.ReportPath & "costconf.rpt"
                            myReport.SetParameterValue("novendor", Not chkCostume2.Checked)
                            myReport.SetParameterValue("nomeasurements", Not chkCostume3.Checked)
                        End If
                        ' The report parameters are negative, so each "Include" box is inverted.
                        myReport.SetParameterValue("noprice", Not chkCostume0.Checked)
                        myReport.SetParameterValue("nosize", Not chkCostume1.Checked)
                        ' Only active accounts (Status 0) and POReport rows of Type 1 are kept.
                        ' The e-mail query in btnEMail_Click uses the same pair of conditions.
                        myReport.RecordSelectionFormula = "{Account.Status}=0 and {POReport.Type}=1"
                        ' Size index 0 is "NoSiz", a student the costume has no size for yet.
                        If CostumeListType.CheckedIndex = 5 And chkCostume4.Checked Then
                            myReport.RecordSelectionFormula &= " and {POReport.SizeIdx}=0"
                        End If
                        ' Types 6 and 7 are limited to the chosen classes, while type 5 covers
                        ' every active account.
                        If CostumeListType.CheckedIndex > 5 Then
                            Selection = SelectedClasses("{POReport.ClID}")
                            If Selection.Length = 0 Then Return False
                            myReport.RecordSelectionFormula &= " and " & Selection
                        End If
                    Case 8
                        ' Type 8 replaces the caller's document with the CostBal report class.
                        ' Because myReport is ByRef, the caller then logs on, shows and disposes
                        ' the CostBal instance.
                        myReport = New CostBal
                        Selection = SelectedClasses("{POReport.ClID}")
                        If Selection.Length = 0 Then Return False
                        myReport.RecordSelectionFormula = "{POReport.Type}=1 and " & Selection
                    Case Else
                        Return False
                End Select
                myReport.SummaryInfo.ReportTitle = "CostumeList"
            Case 1 'Measurements
                ' Unmeasured students are those with no measurement taken at all.
                Dim UnMeasured As String = " and {Student.Bust}=0 and {Student.Waist}=0 and {Student.Hips}=0 and {Student.Inseam}=0 and {Student.Girth}=0"
                Select Case MeasurementListType.CheckedIndex
                    ' Type 0 lists all active students of the school, and type 4 keeps only the
                    ' unmeasured ones.
                    Case 0, 4
                        myReport.FileName = oGlobal.ReportPath & "costsizs.rpt"
                        myReport.SetParameterValue("firstlast", True)
                        myReport.RecordSelectionFormula = "{Student.SchID}=" & oGlobal.SchID & " and {Student.Status}=0"
                        If MeasurementListType.CheckedIndex = 4 Then myReport.RecordSelectionFormula &= UnMeasured
                    Case 1, 2, 5
                        ' The class measurement list is the one the class screen prints; type 2
                        ' adds the definition of the costumes assigned to the class.
                        myReport.FileName = oGlobal.ReportPath & "costsizc.rpt"
                        myReport.SetParameterValue("firstlast", True)
                        myReport.SetParameterValue("classsort", ClSortOptR.Value)
                        ' The definition is shown only for type 2; types 1 and 5 pass True, so the
                        ' report leaves it out.
                        myReport.SetParameterValue("nodefinition", MeasurementListType.CheckedIndex <> 2)
                        Selection = SelectedClasses("{Class.ClID}")
                        If Selection.Length = 0 Then Return False
                        ' Here the filter is the class list alone, with no school condition. Type
                        ' 5 then appends the unmeasured test.
                        myReport.RecordSelectionFormula = Selection
                        If MeasurementListType.CheckedIndex = 5 Then myReport.RecordSelectionFormula &= UnMeasured
                    Case 3
                        myReport.FileName = oGlobal.ReportPath & "costwork.rpt"
                        myReport.SetParameterValue("classsort", ClSortOptR.Value)
                        Selection = SelectedClasses("{Class.ClID}")
                        If Selection.Length = 0 Then Return False
                        myReport.RecordSelectionFormula = Selection
                    Case Else
                        Return False
                End Select
                myReport.SummaryInfo.ReportTitle = "CostumeMeasurements"
            Case 2 'Labels
                ' Types 0 to 2 print on the 30-label sheet and types 3 to 5 on the 20-label sheet.
                ' For example, column 2, row 3 on the 30 sheet gives 30 - (10 + 2) = 18.
                If CostumeLabelType.CheckedIndex < 3 Then
                    myReport.FileName = oGlobal.ReportPath & "costlbl3.rpt"
                    ' The start position counts down each column of 10 from the chosen label to
                    ' the end of a 30-label sheet, as the recital labels do.
                    myReport.SetParameterValue("LStart", 30 - ((LabelColumn.Value - 1) * 10 + (LabelRow.Value - 1)))
                Else
                    myReport.FileName = oGlobal.ReportPath & "costlbl2.rpt"
                    ' On the 20-label sheet, column 1, row 1 gives 20 and column 2, row 1 gives
                    ' 10.
                    myReport.SetParameterValue("LStart", 20 - ((LabelColumn.Value - 1) * 10 + (LabelRow.Value - 1)))
                End If
                ' Mod 3 folds both sheet sizes onto one choice of source. Types 0 and 3 use
                ' classes, 1 and 4 use costumes (with a sort order), and 2 and 5 use the vendor.
                Select Case CostumeLabelType.CheckedIndex Mod 3
                    Case 0
                        Selection = SelectedClasses("{POReport.ClID}")
                    Case 1
                        myReport.SetParameterValue("labelsort", CostumeLabelSort.SelectedIndex)
                        Selection = SelectedCostumes()
                    Case Else
                        Selection = SelectedVendor()
                End Select
                If Selection.Length = 0 Then Return False
                ' Whatever the source, only Type 1 POReport rows are labelled.
                myReport.RecordSelectionFormula = "{POReport.Type}=1 and " & Selection
                myReport.SummaryInfo.ReportTitle = "CostumeLabels"
            Case 3 'Purchase Orders
                ' The three purchase order layouts differ only in file. All of them are filtered
                ' by the vendor row alone, with no Type condition.
                Select Case PurchaseOrderType.CheckedIndex
                    Case 0 : myReport.FileName = oGlobal.ReportPath & "costpow.rpt"
                    Case 1 : myReport.FileName = oGlobal.ReportPath & "costpod.rpt"
                    Case 2 : myReport.FileName = oGlobal.ReportPath & "costpos.rpt"
                    Case Else
                        Return False
                End Select
                Selection = SelectedVendor()
                If Selection.Length = 0 Then Return False
                myReport.RecordSelectionFormula = Selection
                myReport.SummaryInfo.ReportTitle = "CostumePurchaseOrder"
            Case Else
                Return False
        End Select
        Return True
    End Function

#End Region

#Region "Selected Records"

    ''' <summary>
    ''' The picked classes as "( Field=1 OR Field=2 )", or the active class when none is picked. An
    ''' empty string, after a message, when there is neither.
    ''' </summary>
    Private Function SelectedClasses(ByVal Field As String) As String
        SelectedClasses = ""
        If RepClassList.Selected.Rows.Count > 0 Then
            For Each bRow As UltraGridRow In RepClassList.Selected.Rows
                SelectedClasses = SelectedClasses & Field & "=" & bRow.Cells("ClID").Value & " OR "
            Next
            SelectedClasses = "( " & Mid(SelectedClasses, 1, Len(SelectedClasses) - 4) & " )"
        ElseIf Not IsNothing(RepClassList.ActiveRow) Then
            SelectedClasses = "( " & Field & "=" & RepClassList.ActiveRow.Cells("ClID").Value & " )"
        Else
            ' The result stays empty, and every caller returns False on an empty string.
            MsgBox("Please select one or more classes from the list.", MsgBoxStyle.Information, "Costume Reports")
        End If
    End Function

    ''' <summary>
    ''' This works the same way as SelectedClasses, but the field is fixed to {POReport.CostID} and
    ''' the values are read from the costume list. With no pick and no active row, it shows a
    ''' message and returns an empty string.
    ''' </summary>
    Private Function SelectedCostumes() As String
        SelectedCostumes = ""
        If RepCostumeList.Selected.Rows.Count > 0 Then
            For Each bRow As UltraGridRow In RepCostumeList.Selected.Rows
                SelectedCostumes = SelectedCostumes & "{POReport.CostID}=" & bRow.Cells("CostID").Value & " OR "
            Next
            SelectedCostumes = "( " & Mid(SelectedCostumes, 1, Len(SelectedCostumes) - 4) & " )"
        ElseIf Not IsNothing(RepCostumeList.ActiveRow) Then
            SelectedCostumes = "( {POReport.CostID}=" & RepCostumeList.ActiveRow.Cells("CostID").Value & " )"
        Else
            MsgBox("Please select one or more costumes from the list.", MsgBoxStyle.Information, "Costume Reports")
        End If
    End Function

    ''' <summary>
    ''' The active vendor row: one vendor's order, ordered or not yet ordered.
    ''' </summary>
    Private Function SelectedVendor() As String
        SelectedVendor = ""
        ' Only the active row counts; picked rows in the vendor grid are ignored. The row's
        ' Ordered value decides whether the report shows that vendor's ordered batch or its
        ' unordered batch.
        If Not IsNothing(RepVendorGrid.ActiveRow) Then
            SelectedVendor = "{POReport.VID}=" & RepVendorGrid.ActiveRow.Cells("VID").Value & " and {POReport.Ordered}=" & RepVendorGrid.ActiveRow.Cells("Ordered").Value
        Else
            MsgBox("Please select a vendor from the list.", MsgBoxStyle.Information, "Costume Reports")
        End If
    End Function

#End Region

#Region "Report Buttons"

    Private Sub btnDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        ' The wait cursor and loading label are cleared at the end whether or not the report was
        ' shown.
        Me.UseWaitCursor = True
        lblLoading.Visible = True
        ' Lets the wait cursor and loading label paint before the report loads.
        Application.DoEvents()

        ' A new document is made on each click. It is disposed at the end even when setup fails.
        Dim myReport As New ReportDocument
        If CostumeReportSetup(myReport) Then
            ' The logon is applied only after setup, so it acts on the file that setup chose,
            ' including the CostBal swap.
            oGlobal.SetDBLogonForReport(myReport)
            ReportDisplay.CrystalReportViewer1.ReportSource = myReport
            ' The viewer opens modally. Disposing its default instance afterwards means the next
            ' display gets a fresh viewer, and the report is closed once the viewer is gone.
            ReportDisplay.ShowDialog()
            ReportDisplay.Dispose()
            myReport.Close()
        End If
        myReport.Dispose()

        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim myReport As New ReportDocument
        Dim PrtSettings As New System.Drawing.Printing.PrinterSettings
        Dim PageSettings As New System.Drawing.Printing.PageSettings
        Dim DlgPrint As New PrintDialog

        Me.UseWaitCursor = True
        lblLoading.Visible = True
        Application.DoEvents()

        ' Print follows the same setup and logon path as Display, and only then asks for a
        ' printer.
        If CostumeReportSetup(myReport) Then
            oGlobal.SetDBLogonForReport(myReport)
            Try
                DlgPrint.AllowSelection = False
                DlgPrint.AllowSomePages = True
                ' Printing happens only when the user confirms the dialog; Cancel leaves the
                ' report unprinted.
                If DlgPrint.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    PrtSettings = DlgPrint.PrinterSettings
                    PageSettings = DlgPrint.PrinterSettings.DefaultPageSettings
                    myReport.PrintToPrinter(PrtSettings, PageSettings, False)
                End If
                DlgPrint.Dispose()
            Catch ex As Exception
                ' Errors from the dialog or from printing are shown as a message. The report is
                ' still disposed below.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
            End Try
        End If
        myReport.Dispose()

        lblLoading.Visible = False
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Picks every class in the list, or clears the picks again.
    ''' </summary>
    Private Sub btnSelectClasses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectClasses.Click
        ' The button's caption doubles as its state, so both captions must stay exactly "Select
        ' All" and "Clear All".
        If btnSelectClasses.Text = "Select All" Then
            For Each row As UltraGridRow In RepClassList.Rows
                row.Selected = True
            Next
            btnSelectClasses.Text = "Clear All"
        Else
            RepClassList.Selected.Rows.Clear()
            btnSelectClasses.Text = "Select All"
        End If
    End Sub

    ''' <summary>
    ''' A right-click turns on mail logging for the rest of this form's life.
    ''' </summary>
    Private Sub btnEMail_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEMail.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' LogFile is passed to every sendEMail call in btnEMail_Click. Nothing here sets it
            ' back.
            LogFile = 1
        End If
    End Sub

    ''' <summary>
    ''' E-mails the costume confirmation to every active account that has costumes and an e-mail
    ''' address, with the columns the Include boxes ask for.
    ''' </summary>
    Private Sub btnEMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEMail.Click
        Dim MailManager As New _mailManager
        Dim NotifyEMail As String = ""
        Dim Result As String
        Dim Body As String
        Dim Sent As Integer = 0
        Dim NotSent As Integer = 0

        ' The check ignores case, so "NotSetup" and "NONE" also stop the send.
        If oGlobal.School.EMailSrvr.ToLower = "notsetup" Or oGlobal.School.EMailSrvr.ToLower = "none" Then
            MsgBox("Your Email is not setup." + vbCr + _
                   "Go to Setup System and click on 'Setup Email'", MsgBoxStyle.Information, "Email Not Setup")
            Exit Sub
        End If
        ' Users without e-mail access must pass the password dialog, which reports its outcome
        ' through oGlobal.AccessOK.
        If oGlobal.AccF_EMail = False Then
            oGlobal.ModuleName = "Send EMail"
            ChkPassword.ShowDialog()
            ChkPassword.Dispose()
            If oGlobal.AccessOK = False Then Exit Sub
        End If
        If MsgBox("E-Mail costume confirmations to all active accounts?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "E-Mail Costume Confirmations") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.UseWaitCursor = True
        EMailProgress.Value = 0
        EMailProgress.Visible = True
        Application.DoEvents()

        ' The accounts are loaded into a table first, so this reader is closed before
        ' CostumeConfirmation opens its own reader for each account.
        Dim Accounts As New DataTable
        ' DISTINCT turns the many POReport rows per account into one row per account. The account
        ' name and address come along for the greeting and recipient.
        Using dr As OleDbDataReader = ExecQueryReturnDR("SELECT DISTINCT Account.AcctID, Account.FName, Account.LName, Account.EMail FROM Account INNER JOIN POReport ON Account.AcctID = POReport.AcctID " & _
                                                        "WHERE POReport.Type=1 AND Account.Status=0 ORDER BY Account.LName, Account.FName")
            Accounts.Load(dr)
        End Using

        For Each row As DataRow In Accounts.Rows
            ' The progress bar wraps through Mod, because the account count is not tied to
            ' Maximum. With a Maximum of 100, the value after 99 returns to 0.
            EMailProgress.Value = (EMailProgress.Value + 1) Mod EMailProgress.Maximum
            Application.DoEvents()
            ' Accounts with a null or blank address are skipped and counted as neither sent nor
            ' not sent.
            If Not IsDBNull(row("EMail")) AndAlso Not String.IsNullOrWhiteSpace(row("EMail")) Then
                Body = CostumeConfirmation(row("AcctID"))
                ' An empty body means the account has no rows to confirm, for example when
                ' chkCostume4 keeps only unsized rows. Such an account is skipped without being
                ' counted.
                If Body.Length > 0 Then
                    With oGlobal.School
                        ' Once EMailNotify is 1, the school address becomes the notify address for
                        ' this and every later message in the loop.
                        If .EMailNotify = 1 Then NotifyEMail = .SEMail
                        ' Only the greeting and signature have their line breaks turned into <br
                        ' /> tags; the HTML table is appended after that conversion.
                        Result = MailManager.sendEMail(.SEMail, row("EMail"), .SName & ": Costume Confirmation", _
                            (row("FName") & " " & row("LName") & ":" & vbCrLf & vbCrLf & .EMailSig & vbCrLf & vbCrLf).Replace(vbCrLf, "<br />" & vbCrLf) & Body, _
                            .EMailSrvr, .EMailAcct, .EMailPwrd, .EMailPort, LogFile, True, True, NotifyEMail, Nothing, "1", "1")
                    End With
                    ' A send counts as successful only when the returned text contains "success".
                    If Result.Contains("success") Then
                        Sent += 1
                    Else
                        NotSent += 1
                    End If
                End If
            End If
        Next

        EMailProgress.Visible = False
        Me.UseWaitCursor = False
        MsgBox("Costume confirmations e-mailed: " & Sent & vbCr & "Costume confirmations not sent: " & NotSent, MsgBoxStyle.Information, "E-Mail Costume Confirmations")
    End Sub

    ''' <summary>
    ''' The account's costumes as an HTML table, one row per student costume; empty when the
    ''' account has none to confirm.
    ''' </summary>
    Private Function CostumeConfirmation(ByVal AcctID As Integer) As String
        Dim Rows As New System.Text.StringBuilder
        ' The ? placeholder is bound to AcctID through ExecQueryReturnDR's extra argument.
        Dim sql As String = "SELECT StudentName, ClassName, CostumeName, VName, [Size], Price, Bust, Waist, Hips, Inseam, Girth FROM POReport WHERE Type=1 AND AcctID=?"
        ' This matches report type 5's SizeIdx=0 filter, so the e-mail and the printed
        ' confirmation list the same rows.
        If chkCostume4.Checked Then sql &= " AND SizeIdx=0"
        Using dr As OleDbDataReader = ExecQueryReturnDR(sql & " ORDER BY StudentName, ClassName, CostumeName", AcctID)
            While dr.Read
                ' Student, class and costume are always present. Size, price, vendor and
                ' measurements follow in that order, and the header built below must add its
                ' columns in the same order.
                Rows.Append("<tr><td>" & dr("StudentName") & "</td><td>" & dr("ClassName") & "</td><td>" & dr("CostumeName") & "</td>")
                If chkCostume1.Checked Then Rows.Append("<td>" & dr("Size") & "</td>")
                If chkCostume0.Checked Then Rows.Append("<td align=""right"">" & FormatNumber(dr("Price"), 2) & "</td>")
                If chkCostume2.Checked Then Rows.Append("<td>" & dr("VName") & "</td>")
                If chkCostume3.Checked Then
                    ' The five measurements share one cell, each with two decimals. For example,
                    ' 32.5 shows as "32.50".
                    Rows.Append("<td>" & Format(dr("Bust"), "#0.00") & " / " & Format(dr("Waist"), "#0.00") & " / " & Format(dr("Hips"), "#0.00") & _
                                " / " & Format(dr("Inseam"), "#0.00") & " / " & Format(dr("Girth"), "#0.00") & "</td>")
                End If
                Rows.Append("</tr>" & vbCrLf)
            End While
        End Using
        ' With no rows, the caller sends nothing, so no empty table is ever mailed.
        If Rows.Length = 0 Then Return ""

        Dim Header As String = "<table border=""1"" cellpadding=""3""><tr><th>Student</th><th>Class</th><th>Costume</th>"
        If chkCostume1.Checked Then Header &= "<th>Size</th>"
        If chkCostume0.Checked Then Header &= "<th>Price</th>"
        If chkCostume2.Checked Then Header &= "<th>Vendor</th>"
        If chkCostume3.Checked Then Header &= "<th>Bust / Waist / Hips / Inseam / Girth</th>"
        Return Header & "</tr>" & vbCrLf & Rows.ToString & "</table>"
    End Function

#End Region

#Region "Report Lists"

    Private Sub RepClassList_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RepClassList.InitializeLayout
        ' The active row uses the Windows caption colors, matching the other grids on this form.
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub RepCostumeList_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RepCostumeList.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub RepVendorGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles RepVendorGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' An order already placed has no Mark as Ordered button.
    ''' </summary>
    Private Sub RepVendorGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles RepVendorGrid.InitializeRow
        ' Only data rows carry the Ordered and MarkOrdered cells checked here.
        If e.Row.IsDataRow Then
            ' Any Ordered value above zero hides the button, so an order can be marked only while
            ' it is unordered.
            If e.Row.Cells("Ordered").Value > 0 Then
                e.Row.Cells("MarkOrdered").Hidden = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the vendor's costumes not yet ordered as ordered.
    ''' </summary>
    Private Sub RepVendorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles RepVendorGrid.ClickCellButton
        If e.Cell.Column.Key = "MarkOrdered" Then
            If MsgBox("Mark the costumes for " & e.Cell.Row.Cells("VName").Value & vbCr & "as ordered?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Mark as Ordered") = MsgBoxResult.Yes Then
                ' Only this vendor's rows with Ordered=0 change to 1. Rows already ordered are
                ' left as they are.
                ExecQuery("UPDATE POReport SET Ordered=1 WHERE VID=? AND Ordered=0", CInt(e.Cell.Row.Cells("VID").Value))
                PrevVendorName = ""
                ' The refill rebuilds the vendor rows, and InitializeRow then hides the button on
                ' the row that is now ordered.
                Me.POVendorsTableAdapter.Fill(Me.DB_Costume.POVendors)
            End If
        End If
    End Sub

#End Region

End Class

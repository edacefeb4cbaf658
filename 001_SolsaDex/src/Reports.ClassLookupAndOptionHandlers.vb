' Event handlers on the Reports form that react to keystrokes and option changes by reshaping
' which controls are shown, enabled or preset, and by reloading the class list. The class lookup
' keeps the typed text in ClassKeys and a running count in the form-level KeyCnt, then jumps to
' the first grid row whose sort column is at or past that text. ClSortOpt both picks the column
' compared and, on change, picks the table adapter query that refills the grid, so the two Select
' Case blocks must stay in step. The payment, charge/income and account handlers first return
' their controls to a common baseline and then apply their own changes, so that reset must come
' first.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports SolsaDex.DWDataDictionary
Imports PelsaLorWS
Imports MailBee.Mime
Imports MailBee.SmtpMail
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Reports
    Inherits System.Windows.Forms.Form

#Region "Class Lookup"

    ''' <summary>
    ''' Type-ahead search over ClassGrid. Letters, digits, apostrophe, hyphen, parentheses and space
    ''' are appended in upper case, backspace drops the last character, and any other key is
    ''' swallowed with no search run.
    ''' </summary>
    Private Sub ClassGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClassGrid.KeyPress
        Dim oRow As UltraGridRow

        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = " " Then
            ' When KeyCnt goes from 0 to 1, the label is replaced rather than appended, so
            ' leftover text is dropped. In this handler the count only decreases through
            ' backspace.
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                ClassKeys.Text = UCase(e.KeyChar)
            Else
                ClassKeys.Text &= UCase(e.KeyChar)
            End If
        ElseIf e.KeyChar = ChrW(Keys.Back) Then
            ' A backspace on empty text changes nothing. For example, "AB" becomes "A" and KeyCnt
            ' goes from 2 to 1.
            If ClassKeys.Text.Length > 0 Then
                ClassKeys.Text = Mid(ClassKeys.Text, 1, ClassKeys.Text.Length - 1)
                KeyCnt -= 1
            End If
        Else
            ' Setting the key to the default Char means the grid never sees the keystroke, and
            ' Exit Sub skips the search below.
            e.KeyChar = Nothing
            Exit Sub
        End If

        ' The loops below stop at the first row whose value is greater than or equal to the typed
        ' text. That row is the nearest match only while the grid is sorted ascending on the same
        ' column, which is what ClSortOpt_ValueChanged arranges.
        Select Case ClSortOpt.Value
            Case 0
                For Each oRow In ClassGrid.Rows
                    ' Cell values are upper-cased to match ClassKeys. For example, with "BA" typed
                    ' and rows "BALLET" then "JAZZ", "BALLET" is selected. If no row qualifies,
                    ' the current selection is left as it was.
                    If oRow.Cells("ClType").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ' Clearing the selection first leaves exactly one selected row, and the
                        ' scroll makes sure the match is visible as well as active.
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
            Case 1
                ' Day prefixes map to 1 (Monday) through 7 (Sunday). "T" gives 2, while "TH" gives
                ' 4. "S" gives Saturday because Sunday needs "SU". Text matching no case leaves
                ' DayNo at its previous value, so the jump uses the last recognised day.
                Select Case ClassKeys.Text
                    Case "M", "MO", "MON"
                        DayNo = 1
                    Case "T", "TU", "TUE"
                        DayNo = 2
                    Case "W", "WE", "WED"
                        DayNo = 3
                    Case "TH", "THU", "THR"
                        DayNo = 4
                    Case "F", "FR", "FRI"
                        DayNo = 5
                    Case "S", "SA", "SAT"
                        DayNo = 6
                    Case "SU", "SUN"
                        DayNo = 7
                End Select

                For Each oRow In ClassGrid.Rows
                    ' The comparison is numeric on ClDayNo, so the first class on or after the
                    ' chosen day is selected.
                    If oRow.Cells("ClDayNo").Value >= DayNo Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
            Case 2
                For Each oRow In ClassGrid.Rows
                    ' Same search as the type sort, against the instructor column.
                    If oRow.Cells("ClInstructor").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
            Case 3
                For Each oRow In ClassGrid.Rows
                    ' Same search as the type sort, against the key column.
                    If oRow.Cells("ClKey").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
            Case 4
                For Each oRow In ClassGrid.Rows
                    ' Same search as the type sort, against the level column.
                    If oRow.Cells("ClLevel").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
            Case 5
                For Each oRow In ClassGrid.Rows
                    ' Same search as the type sort, against the room column.
                    If oRow.Cells("ClRoom").Value.ToString.ToUpper >= ClassKeys.Text Then
                        ClassGrid.Selected.Rows.Clear()
                        ClassGrid.ActiveRow = oRow
                        ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(oRow)
                        oRow.Selected = True
                        Exit For
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Refills the Classes table with the query whose order matches the new sort option. The FillBy
    ''' suffixes do not follow the option numbers, so the mapping here must be kept alongside the
    ''' KeyPress search. Focus then returns to the grid so typing goes straight to the lookup.
    ''' </summary>
    Private Sub ClSortOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClSortOpt.ValueChanged
        Select Case ClSortOpt.Value
            Case 0
                Me.ClassesTableAdapter.FillBy0(Me.DB_MainMenu.Classes) 'Type,Description
            Case 1
                Me.ClassesTableAdapter.FillBy2(Me.DB_MainMenu.Classes) 'Day,Description
            Case 2
                Me.ClassesTableAdapter.FillBy6(Me.DB_MainMenu.Classes) 'Teacher
            Case 3
                Me.ClassesTableAdapter.FillBy4(Me.DB_MainMenu.Classes) 'Key
            Case 4
                Me.ClassesTableAdapter.FillBy5(Me.DB_MainMenu.Classes) 'Level
            Case 5
                Me.ClassesTableAdapter.FillBy7(Me.DB_MainMenu.Classes) 'Room
        End Select
        ClassGrid.Focus()
    End Sub

#End Region

#Region "Statement Routines"

    ''' <summary>
    ''' Only statement option 3 offers the late fee check box and the charge list. It resets them to
    ''' unchecked and to the first charge. Every other option hides or disables them and clears the
    ''' list selection with index -1.
    ''' </summary>
    Private Sub StmtOpt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StmtOpt.ValueChanged
        If StmtOpt.Value = 3 Then
            StmtChkLateFee.Visible = True
            StmtChkLateFee.Checked = False
            StmtChargeList.Enabled = True
            StmtChargeList.SelectedIndex = 0
        Else
            StmtChkLateFee.Visible = False
            StmtChargeList.Enabled = False
            StmtChargeList.SelectedIndex = -1
        End If
    End Sub

#End Region

#Region "Qutoe/Payment Routines"

    ''' <summary>
    ''' Restores every payment control to its default shown, enabled and checked state, then the
    ''' Select Case hides or locks what each report type does not use. Because the reset comes
    ''' first, switching types never carries over a previous type's changes.
    ''' </summary>
    Private Sub PmtReportType_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PmtReportType.ValueChanged
        DateGroup.Visible = True
        ' The include-POS box is offered only when the POS module is on, and it always starts
        ' unchecked.
        If oGlobal.module_POS Then chkIncludePOS.Visible = True Else chkIncludePOS.Visible = False
        chkIncludePOS.Checked = False
        PmtSortGroup.Visible = True
        PmtTypeGroup.Visible = True
        PmtChk0.Enabled = True
        PmtChk1.Enabled = True
        PmtChk2.Enabled = True
        PmtChk3.Enabled = True
        PmtChk4.Enabled = True
        PmtChk5.Enabled = True
        PmtChk0.Checked = True
        PmtChk1.Checked = True
        PmtChk2.Checked = True
        PmtChk3.Checked = True
        PmtChk4.Checked = True
        PmtChk5.Checked = True
        chkPmtDesc.Visible = True
        Select Case PmtReportType.Value
            ' Type 0 keeps the full default layout.
            Case 0
            Case 1
                DateGroup.Visible = False
            ' Type 2 drops payment type 5, the sort group and the description option.
            Case 2
                chkIncludePOS.Visible = False
                PmtChk5.Enabled = False
                PmtChk5.Checked = False
                PmtSortGroup.Visible = False
                chkPmtDesc.Visible = False
            Case 3
                chkIncludePOS.Visible = False
                ' Type 3 locks the type boxes. Boxes 0 to 2 stay checked and boxes 3 to 5 are
                ' unchecked, so the report always uses types 0 to 2 and the user cannot change
                ' that.
                PmtChk0.Enabled = False
                PmtChk1.Enabled = False
                PmtChk2.Enabled = False
                PmtChk3.Enabled = False
                PmtChk4.Enabled = False
                PmtChk5.Enabled = False
                PmtChk3.Checked = False
                PmtChk4.Checked = False
                PmtChk5.Checked = False
                PmtSortGroup.Visible = False
                chkPmtDesc.Visible = False
            Case 4
                chkIncludePOS.Visible = False
                PmtTypeGroup.Visible = False
                PmtSortGroup.Visible = False
                chkPmtDesc.Visible = False
            Case 5
                chkIncludePOS.Visible = False
                PmtTypeGroup.Visible = False
                PmtSortGroup.Visible = False
                chkPmtDesc.Visible = False
            ' Type 6 keeps the POS option but hides the payment type group, while type 7 also
            ' hides POS and the description option.
            Case 6
                PmtTypeGroup.Visible = False
            Case 7
                chkIncludePOS.Visible = False
                PmtTypeGroup.Visible = False
                chkPmtDesc.Visible = False

        End Select
    End Sub

#End Region

#Region "Charge/Income Routines"

    ''' <summary>
    ''' Common baseline for every charge and income option: date range shown, POS box unchecked, all
    ''' three charge code lists hidden and credits unchecked. When the POS module is off, the POS
    ''' box's visibility is not changed here.
    ''' </summary>
    Private Sub ChgIncSetup()
        DateGroup.Visible = True
        If oGlobal.module_POS Then chkIncludePOS.Visible = True
        chkIncludePOS.Checked = False
        ChgCodes0.Visible = False
        ChgCodes1.Visible = False
        ChgCodes2.Visible = False
        chkIncludeCredits.Checked = False
    End Sub

    ''' <summary>
    ''' Checked is not tested, so this runs both when the option is checked and when it is
    ''' unchecked. The baseline reset gives the same result each time.
    ''' </summary>
    Private Sub ChgOpt0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt0.CheckedChanged
        ChgIncSetup()
    End Sub

    Private Sub ChgOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt1.CheckedChanged
        ChgIncSetup()
    End Sub

    Private Sub ChgOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt2.CheckedChanged
        ChgIncSetup()
        ' Charge option 2 adds the first charge code list, preset to its first entry.
        ChgCodes0.Visible = True
        ChgCodes0.SelectedIndex = 0
    End Sub

    Private Sub ChgOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt3.CheckedChanged
        ChgIncSetup()
        ' Charge options 3 and 4 hide the date range after the baseline has shown it.
        DateGroup.Visible = False
    End Sub

    Private Sub ChgOpt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt4.CheckedChanged
        ChgIncSetup()
        DateGroup.Visible = False
    End Sub

    Private Sub ChgOpt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChgOpt5.CheckedChanged
        ChgIncSetup()
        DateGroup.Visible = False
        ' Charge option 5 hides the date range and shows the second charge code list, preset to
        ' its first entry.
        ChgCodes1.Visible = True
        ChgCodes1.SelectedIndex = 0
    End Sub

    Private Sub IncOpt0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncOpt0.CheckedChanged
        ChgIncSetup()
    End Sub

    Private Sub IncOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncOpt1.CheckedChanged
        ChgIncSetup()
    End Sub

    Private Sub IncOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncOpt2.CheckedChanged
        ChgIncSetup()
        ' Income option 2 shows the third charge code list, preset to its first entry.
        ChgCodes2.Visible = True
        ChgCodes2.SelectedIndex = 0
    End Sub

    Private Sub IncOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncOpt3.CheckedChanged
        ChgIncSetup()
    End Sub

    Private Sub IncOpt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncOpt4.CheckedChanged
        ChgIncSetup()
    End Sub

#End Region

#Region "Attendance Routines"

    ''' <summary>
    ''' Attendance option 0 uses a single date: the first day of the current month, with the
    ''' from-date and its labels hidden and the print options shown. Any other option uses a from/to
    ''' range covering the current month.
    ''' </summary>
    Private Sub AttendOptions_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttendOptions.ValueChanged
        If AttendOptions.Value = 0 Then
            AttendDateChk.Visible = True
            AttendDateChk.Checked = True
            ADateTo.Value = DateSerial(Now.Year, Now.Month, 1)
            ADateFrom.Visible = False
            lblADateTo.Visible = False
            lblADateFrom.Visible = False
            AttendPrintAll.Checked = True
            AttendPrintAll.Checked = True
            AttendPrintTeacher.Visible = True
            AttendPrintOptGroup.Visible = True
            AttendListTypeGroup.Visible = True
            ' The first list type is checked so the list report always has a type selected.
            AttendListTypeOpt.Items(0).CheckState = CheckState.Checked
        Else
            AttendDateChk.Visible = False
            ' Day 0 of the next month steps back to the last day of this month. For month 4 it
            ' gives day 30. For month 12, month 13 rolls into the next year and day 0 brings it
            ' back to the 31st of month 12.
            ADateTo.Value = DateSerial(Now.Year, Now.Month + 1, 0)
            ADateFrom.Visible = True
            ADateFrom.Value = DateSerial(Now.Year, Now.Month, 1)
            lblADateTo.Visible = True
            lblADateFrom.Visible = True
            AttendPrintTeacher.Visible = False
            AttendPrintOptGroup.Visible = False
            AttendListTypeGroup.Visible = False
        End If
    End Sub

#End Region

#Region "Account Routines"

    ''' <summary>
    ''' Baseline for every account report. It hides all report-specific extras, re-enables
    ''' AcctSelOpt2, hides AcctSelOpt3 and selects the second status entry. Each AcctRepOpt handler
    ''' calls this first and then reveals its own controls.
    ''' </summary>
    Private Sub AcctReportSetup()
        AcctRegGroup.Visible = False
        AcctSelOpt1.Checked = True
        AcctStatusList.SelectedIndex = 1
        ' Reports 4 and 13 remove "Individual" from the status list, and this line puts it back at
        ' the end for the others. The count test treats a list of fewer than 6 items as lacking
        ' it, so repeated calls do not add duplicates.
        If AcctStatusList.Items.Count < 6 Then AcctStatusList.Items.Add("Individual")
        CouponFrame.Visible = False
        ConfOption.Visible = False
        ConfChk1.Visible = False
        ConfChk2.Visible = False
        ConfChk3.Visible = False
        ConfChk4.Visible = False
        ZeroChk.Visible = False
        lblTuitionCalc.Visible = False
        TuitionCalc.Visible = False
        lblTaxFrom.Visible = False
        lblTaxTo.Visible = False
        TaxFDate.Visible = False
        TaxTDate.Visible = False
        ChgCodeGrid.Visible = False
        OptionsTab.Visible = False
        btnEMail.Visible = False
        AcctReportOptGroup.Visible = False
        AcctListOptGroup.Visible = False
        AcctSelOpt2.Enabled = True
        AcctSelOpt3.Visible = False
    End Sub

    ''' <summary>
    ''' The Checked test means only the newly selected report applies its layout. The report being
    ''' unchecked does nothing.
    ''' </summary>
    Private Sub AcctRepOpt0_ValueChanged(sender As Object, e As System.EventArgs) Handles AcctRepOpt0.CheckedChanged
        If AcctRepOpt0.Checked Then
            AcctReportSetup()
            AcctReportOptGroup.Visible = True
            AcctListOptGroup.Visible = True
            ' AcctSelOpt3 is shared by reports 0, 5, 6 and 9, each giving it its own label after
            ' the baseline hides it.
            AcctSelOpt3.Text = "No Email Address"
            AcctSelOpt3.Visible = True
        End If
    End Sub

    Private Sub AcctRepOpt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt1.CheckedChanged
        If AcctRepOpt1.Checked Then
            AcctReportSetup()
            AcctReportOptGroup.Visible = True
            ConfOption.Visible = True
            ' Confirmation letters start on the first ConfOption choice with all four check boxes
            ' offered, and they can be emailed.
            ConfOption.CheckedIndex = 0
            ConfChk1.Visible = True
            ConfChk2.Visible = True
            ConfChk3.Visible = True
            ConfChk4.Visible = True
            btnEMail.Visible = True
            btnEMail.Enabled = True
        End If
    End Sub

    Private Sub AcctRepOpt2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt2.CheckedChanged
        If AcctRepOpt2.Checked Then
            AcctReportSetup()
        End If
    End Sub

    Private Sub AcctRepOpt3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt3.CheckedChanged
        If AcctRepOpt3.Checked Then
            AcctReportSetup()
        End If
    End Sub

    Private Sub AcctRepOpt4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt4.CheckedChanged
        If AcctRepOpt4.Checked Then
            AcctReportSetup()
            OptionsTab.Visible = True
            ' The options tab is switched by tab name to the billing list, with its first entry
            ' preselected.
            OptionsTab.SelectTab("AcctBillingList")
            AcctBillingListBox.SelectedIndex = 0
            AcctReportOptGroup.Visible = True
            ConfChk1.Visible = True
            AcctSelOpt2.Enabled = False
            ' The removal has to follow AcctReportSetup, which would otherwise have re-added the
            ' entry.
            AcctStatusList.Items.Remove("Individual")
        End If
    End Sub

    Private Sub AcctRepOpt5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt5.CheckedChanged
        If AcctRepOpt5.Checked Then
            AcctReportSetup()
            AcctSelOpt3.Text = "By Billing Frequency"
            AcctSelOpt3.Visible = True
            ' Coupons default to today's date without a time part, and the note is loaded from the
            ' school settings.
            SDate.Value = Now().Date
            CouponNote.Text = oGlobal.School.CouponNote
            CouponFrame.Visible = True
        End If
    End Sub

    Private Sub AcctRepOpt6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt6.CheckedChanged
        If AcctRepOpt6.Checked Then
            AcctReportSetup()
            AcctSelOpt3.Text = "By Billing Frequency"
            AcctSelOpt3.Visible = True
            AcctRegGroup.Visible = True
            ' Registration forms start with the date filter on, dated today, using the first form.
            RegDateChk.Checked = True
            RDate.Value = Now().Date
            RegFormList.SelectedIndex = 0
        End If
    End Sub

    Private Sub AcctRepOpt7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt7.CheckedChanged
        If AcctRepOpt7.Checked Then
            AcctReportSetup()
        End If
    End Sub

    Private Sub AcctRepOpt8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt8.CheckedChanged
        If AcctRepOpt8.Checked Then
            AcctReportSetup()
        End If
    End Sub

    Private Sub AcctRepOpt9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt9.CheckedChanged
        If AcctRepOpt9.Checked Then
            AcctReportSetup()
            AcctSelOpt3.Text = "Expired Credit Cards"
            AcctSelOpt3.Visible = True
        End If
    End Sub

    Private Sub AcctRepOpt10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt10.CheckedChanged
        If AcctRepOpt10.Checked Then
            AcctReportSetup()
            ' Reports 10, 11 and 12 only change the baseline by disabling AcctSelOpt2.
            AcctSelOpt2.Enabled = False
        End If
    End Sub

    Private Sub AcctRepOpt11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt11.CheckedChanged
        If AcctRepOpt11.Checked Then
            AcctReportSetup()
            AcctSelOpt2.Enabled = False
        End If
    End Sub

    Private Sub AcctRepOpt12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt12.CheckedChanged
        If AcctRepOpt12.Checked Then
            AcctReportSetup()
            AcctSelOpt2.Enabled = False
        End If
    End Sub

    Private Sub AcctRepOpt13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt13.CheckedChanged
        If AcctRepOpt13.Checked Then
            AcctReportSetup()
            OptionsTab.Visible = True
            ' Report 13 opens the month list tab and adds the zero check and the tuition
            ' calculation choice, preset to its first entry.
            OptionsTab.SelectTab("MonthList")
            AcctReportOptGroup.Visible = True
            ConfChk1.Visible = True
            ZeroChk.Visible = True
            lblTuitionCalc.Visible = True
            TuitionCalc.Visible = True
            TuitionCalc.SelectedIndex = 0
            AcctSelOpt2.Enabled = False
            AcctStatusList.Items.Remove("Individual")
        End If
    End Sub

    Private Sub AcctRepOpt14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt14.CheckedChanged
        If AcctRepOpt14.Checked Then
            AcctReportSetup()
            AcctSelOpt2.Enabled = False
            lblTaxFrom.Visible = True
            lblTaxTo.Visible = True
            TaxFDate.Visible = True
            TaxTDate.Visible = True
            ' The tax date range defaults to the whole current calendar year, from month 1 day 1
            ' to month 12 day 31.
            TaxFDate.Value = DateSerial(Now.Year, 1, 1)
            TaxTDate.Value = DateSerial(Now.Year, 12, 31)
            ChgCodeGrid.Visible = True

            ' Each time this report is chosen, charge codes are re-ticked by kind: kinds "R" and
            ' "T" are checked and all others unchecked, which replaces any earlier manual choices.
            For Each oRow As UltraGridRow In ChgCodeGrid.Rows
                If oRow.Cells("Kind").Value = "R" Or
                    oRow.Cells("Kind").Value = "T" Then
                    oRow.Cells("Chk").Value = True
                Else
                    oRow.Cells("Chk").Value = False
                End If
            Next
            ' As with confirmations, the tax report offers the email button enabled.
            btnEMail.Visible = True
            btnEMail.Enabled = True
        End If
    End Sub

    Private Sub AcctRepOpt15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt15.CheckedChanged
        If AcctRepOpt15.Checked Then
            ' Reports 15 and 16 use the baseline layout unchanged.
            AcctReportSetup()
        End If
    End Sub

    Private Sub AcctRepOpt16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AcctRepOpt16.CheckedChanged
        If AcctRepOpt16.Checked Then
            AcctReportSetup()
        End If
    End Sub


#End Region

End Class

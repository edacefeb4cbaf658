' Runs the attendance tab, the bulk roster actions and the print buttons of the class form.
' AttendGrid lists the class's attendance dates from ClAttend1, filled by ClID. StuAttendGrid
' shows each student's attendance code for the date in ADate, from ClAttend filled by ClID and
' that date. Student edits are saved only while the AttendEditOK flag is set: the edit-mode and
' list close-up events set it, AfterCellUpdate writes through _classManager and refills, and then
' the flag is cleared. Reports are Crystal files under ReportPath, filtered to ClID and sent to a
' printer the user picks in a PrintDialog.
Imports SolsaDex.DB_ClassTableAdapters
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class Classes
    Inherits System.Windows.Forms.Form

#Region "Attendance"
    ''' <summary>
    ''' Only the Delete button column acts. After confirmation it removes the attendance for this
    ''' class and the row's date, refills the date list and reselects the same index. If the last
    ''' row was deleted, it steps back one row. For example, with 3 rows and index 2 deleted, Count
    ''' becomes 2, so index 1 is selected. Deleting the only row gives -1, so the student grid is
    ''' hidden instead.
    ''' </summary>
    Private Sub AttendGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AttendGrid.ClickCellButton
        If e.Cell.Column.Key = "Delete" Then
            Dim SelRowIdx As Integer
            SelRowIdx = e.Cell.Row.Index
            Dim ClMgr As New _classManager
            If MsgBox("Delete Attendance for: " & e.Cell.Row.Cells("ADate").Value & "?", vbQuestion + vbYesNo, "Delete Attendance") = vbYes Then
                ClMgr.delClAttend(ClID, e.Cell.Row.Cells("ADate").Value)
                Me.ClAttend1TableAdapter.Fill(Me.DB_Class.ClAttend1, ClID)
                If SelRowIdx = AttendGrid.Rows.Count Then
                    SelRowIdx = SelRowIdx - 1
                End If
                If SelRowIdx >= 0 Then
                    AttendGrid.ActiveRow = AttendGrid.Rows(SelRowIdx)
                Else
                    StuAttendGrid.Visible = False
                End If
            End If
        End If
    End Sub

    Private Sub AttendGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AttendGrid.InitializeLayout
        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    ''' <summary>
    ''' Picking a code from the dropdown sets AttendEditOK, so the AfterCellUpdate that follows
    ''' writes the change. A "P" code keeps normal colours and every other code shows red, matching
    ''' InitializeRow. The edited row is then made active and scrolled into view.
    ''' </summary>
    Private Sub StuAttendGrid_AfterCellListCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuAttendGrid.AfterCellListCloseUp
        Dim CellRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        AttendEditOK = True
        If Strings.Left(e.Cell.Text, 1) = "P" Then
            e.Cell.Appearance.ForeColor = Drawing.Color.Black
            e.Cell.ActiveAppearance.ForeColor = SystemColors.ActiveCaptionText
            e.Cell.ActiveAppearance.BackColor = SystemColors.ActiveCaption
        Else
            e.Cell.Appearance.ForeColor = Drawing.Color.Red
            e.Cell.ActiveAppearance.ForeColor = Drawing.Color.Red
        End If
        CellRow = e.Cell.Row
        StuAttendGrid.ActiveRow = CellRow
        StuAttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(CellRow)
    End Sub

    ''' <summary>
    ''' Nothing is written unless one of the edit events has set AttendEditOK first. The stored code
    ''' is the first character of the displayed text, so "Make Up" saves "M". This works because
    ''' each AttendList display text begins with its own code letter. ClAttend is refilled so the
    ''' grid shows the saved state, and the flag is cleared so later cell updates are not written.
    ''' </summary>
    Private Sub StuAttendGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuAttendGrid.AfterCellUpdate
        If AttendEditOK Then
            Dim ClAtndMgr As New _classManager
            Dim StuId As Integer = e.Cell.Row.Cells("StuID").Value
            Dim AttndCode As Char
            If e.Cell.Column.Key = "Attend" Then
                AttndCode = Mid(e.Cell.Text, 1, 1)
            End If
            ClAtndMgr.updateClAttend(StuId, ClID, ADate.Text, AttndCode)
            Me.ClAttendTableAdapter.Fill(Me.DB_Class.ClAttend, ClID, ADate.Text)
            AttendEditOK = False
        End If
    End Sub

    ''' <summary>
    ''' Clears the flag that BeforeExitEditMode set, so only the update committed while leaving edit
    ''' mode is saved.
    ''' </summary>
    Private Sub StuAttendGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles StuAttendGrid.AfterExitEditMode
        AttendEditOK = False
    End Sub

    Private Sub StuAttendGrid_AfterSortChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles StuAttendGrid.AfterSortChange
    End Sub

    ''' <summary>
    ''' Raised before the edit is committed, so the AfterCellUpdate for that commit sees the flag
    ''' set.
    ''' </summary>
    Private Sub StuAttendGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles StuAttendGrid.BeforeExitEditMode
        AttendEditOK = True
    End Sub

    ''' <summary>
    ''' A value the cell cannot accept is reverted silently, with no error dialog.
    ''' </summary>
    Private Sub StuAttendGrid_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles StuAttendGrid.CellDataError
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    Private Sub StuAttendGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuAttendGrid.InitializeLayout
        ' The Exists check builds the list only once per layout, so running the layout again does
        ' not add a duplicate "AttendList" key.
        If Not e.Layout.ValueLists.Exists("AttendList") Then
            Dim vl As Infragistics.Win.ValueList = e.Layout.ValueLists.Add("AttendList")

            ' Each item's display text starts with its data value. Saving and the red/black
            ' colouring both read only that first letter, so a new code must keep this pattern.
            vl.ValueListItems.Add("P", "Present")
            vl.ValueListItems.Add("A", "Absent")
            vl.ValueListItems.Add("C", "Cancelled")
            vl.ValueListItems.Add("E", "Excused")
            vl.ValueListItems.Add("H", "Holiday")
            vl.ValueListItems.Add("I", "Illness")
            vl.ValueListItems.Add("L", "Late")
            vl.ValueListItems.Add("M", "Make Up")
            vl.ValueListItems.Add("N", "Non Compliant")
            vl.ValueListItems.Add("O", "Out of Town")
            vl.ValueListItems.Add("S", "School Closed")
            vl.ValueListItems.Add("W", "Watching")
        End If

        ' Binding the column to the list turns Attend into a dropdown that shows the full words
        ' while the value stays the one-letter code.
        e.Layout.Bands(0).Columns("Attend").ValueList = e.Layout.ValueLists("AttendList")

        e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
        e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText
    End Sub

    Private Sub StuAttendGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StuAttendGrid.InitializeRow
        ' Attend is loaded from the Present column each time a row is initialised, and is then
        ' coloured: "P" in the normal text colour, any other code in red.
        e.Row.Cells("Attend").SetValue(e.Row.Cells("Present").Value, False)
        If e.Row.Cells("Attend").Value = "P" Then
            e.Row.Cells("Attend").Appearance.ForeColor = SystemColors.ControlText
            e.Row.Cells("Attend").ActiveAppearance.ForeColor = SystemColors.ActiveCaptionText
        Else
            e.Row.Cells("Attend").Appearance.ForeColor = Drawing.Color.Red
            e.Row.Cells("Attend").ActiveAppearance.ForeColor = Drawing.Color.Red
        End If
    End Sub

    ''' <summary>
    ''' A right-click over the Attend column counts the rows whose code is "P" and reports the
    ''' total, using the singular wording for exactly 1. GetContext gives Nothing when no column is
    ''' under the pointer, such as over empty grid space, so the count is skipped.
    ''' </summary>
    Private Sub StuAttendGrid_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StuAttendGrid.MouseDown
        Dim ColumnUnderMouse As Infragistics.Win.UltraWinGrid.UltraGridColumn

        If e.Button = Windows.Forms.MouseButtons.Right Then
            ColumnUnderMouse = StuAttendGrid.DisplayLayout.UIElement.ElementFromPoint(New Point(e.X, e.Y)).GetContext(GetType(Infragistics.Win.UltraWinGrid.UltraGridColumn))

            If Not IsNothing(ColumnUnderMouse) Then
                If ColumnUnderMouse.Key = "Attend" Then
                    Dim PresentCnt As Integer = 0
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In StuAttendGrid.Rows
                        If row.Cells("Attend").Value = "P" Then
                            PresentCnt = PresentCnt + 1
                        End If
                    Next

                    If PresentCnt = 1 Then
                        MsgBox("1 Student Present.", MsgBoxStyle.Information, "Class Attendance")
                    Else
                        MsgBox(PresentCnt & " Students Present.", MsgBoxStyle.Information, "Class Attendance")
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves ADate back 7 days and clears the current date selection. It then activates the
    ''' AttendGrid row whose date equals the new date. If no row matches, the student grid is loaded
    ''' straight for the new date and the list scrolls to its last row. With an empty AttendGrid,
    ''' only ADate changes.
    ''' </summary>
    Private Sub btnClassDatePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassDatePrev.Click
        ADate.Text = (CDate(ADate.Text).AddDays(-7)).ToShortDateString
        If Not IsNothing(AttendGrid.ActiveRow) Then
            AttendGrid.ActiveRow.Selected = False
            AttendGrid.ActiveRow = Nothing
        End If
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AttendGrid.Rows
            If row.Cells("ADate").Value = CDate(ADate.Text) Then
                AttendGrid.ActiveRow = row
                Exit For
            End If
        Next
        If AttendGrid.Rows.Count > 0 Then
            If IsNothing(AttendGrid.ActiveRow) Then
                Me.ClAttendTableAdapter.Fill(Me.DB_Class.ClAttend, ClID, CDate(ADate.Text))
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.Rows(AttendGrid.Rows.Count - 1))
            Else
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the previous-week handler, stepping ADate forward 7 days with the same matching,
    ''' loading and scrolling rules.
    ''' </summary>
    Private Sub btnClassDateNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassDateNext.Click
        ADate.Text = (CDate(ADate.Text).AddDays(7)).ToShortDateString
        If Not IsNothing(AttendGrid.ActiveRow) Then
            AttendGrid.ActiveRow.Selected = False
            AttendGrid.ActiveRow = Nothing
        End If
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AttendGrid.Rows
            If row.Cells("ADate").Value = CDate(ADate.Text) Then
                AttendGrid.ActiveRow = row
                Exit For
            End If
        Next

        If AttendGrid.Rows.Count > 0 Then
            If IsNothing(AttendGrid.ActiveRow) Then
                Me.ClAttendTableAdapter.Fill(Me.DB_Class.ClAttend, ClID, CDate(ADate.Text))
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.Rows(AttendGrid.Rows.Count - 1))
            Else
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds one attendance record for ADate for each roster row whose Status is 0, with the first
    ''' letter of the Present box as the code. It then refills the date list and selects the last
    ''' row, which the rest of the tab treats as the newest date.
    ''' </summary>
    Private Sub btnAttendSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendSave.Click
        Dim clMgr As New _classManager

        For Each curStu In Me.DB_Class.ClRoster.Rows
            If curStu.Status = 0 Then
                clMgr.addClAttend(SchID, ClID, curStu.StuID, curStu.AcctID, ADate.Text, Strings.Left(Present.Text, 1))
            End If
        Next

        Me.ClAttend1TableAdapter.Fill(Me.DB_Class.ClAttend1, ClID)
        If AttendGrid.Rows.Count > 0 Then
            AttendGrid.ActiveRow = AttendGrid.Rows(AttendGrid.Rows.Count - 1)
            AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
        End If
    End Sub

    ''' <summary>
    ''' Remembers the active date index, or 0 when none, before the ClassMakeup dialog runs. After
    ''' the dialog closes and the list is refilled, that index is selected again. The dialog is
    ''' disposed after closing, so the next click gets a fresh default instance.
    ''' </summary>
    Private Sub btnAttendMakeup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttendMakeup.Click
        Dim SelRowIdx As Integer

        If IsNothing(AttendGrid.ActiveRow) Then
            SelRowIdx = 0
        Else
            SelRowIdx = AttendGrid.ActiveRow.Index
        End If

        ClassMakeup.ADate = CDate(ADate.Text)
        ClassMakeup.ShowDialog()
        ClassMakeup.Dispose()

        Me.ClAttend1TableAdapter.Fill(Me.DB_Class.ClAttend1, ClID)
        If AttendGrid.Rows.Count > 0 Then
            AttendGrid.ActiveRow = AttendGrid.Rows(SelRowIdx)
            AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
        End If
    End Sub

    ''' <summary>
    ''' Finds the most recent day, today or earlier, whose weekday equals ClDayNo. ClDayNo is
    ''' compared directly with DayOfWeek, where Sunday is 0. Example: today is Thursday (4) and
    ''' ClDayNo is 2, so the offset is -2, which is Tuesday. With ClDayNo 5, the offset is 1, and
    ''' that becomes -6, last Friday. An offset of 0 keeps today.
    ''' </summary>
    Private Sub btnSetAttendDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAttendDate.Click
        Dim DayOffset As Integer

        DayOffset = DB_Class._Class(0).ClDayNo - Today.DayOfWeek
        If DayOffset > 0 Then
            DayOffset = DayOffset - 7
        End If
        ADate.Text = Today.AddDays(DayOffset).ToShortDateString

        ' The students for the new date are loaded only when the class already has attendance
        ' dates. The date selection is cleared first so no old date stays highlighted.
        If AttendGrid.Rows.Count > 0 Then
            If Not IsNothing(AttendGrid.ActiveRow) Then
                AttendGrid.ActiveRow.Selected = False
                AttendGrid.ActiveRow = Nothing
            End If
            Me.ClAttendTableAdapter.Fill(Me.DB_Class.ClAttend, ClID, CDate(ADate.Text))
            AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.Rows(AttendGrid.Rows.Count - 1))
        End If
    End Sub
#End Region


    ''' <summary>
    ''' After confirmation, each student in the roster grid is removed from the class. Their tuition
    ''' is recalculated from getStuTuitionSel, and their history entry for this class is stopped
    ''' with today's date and an empty string. The roster is reloaded only once the loop ends, so
    ''' the grid rows stay stable while being walked.
    ''' </summary>
    Private Sub btnDropAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDropAll.Click
        Dim StuID As Integer
        Dim AcctID As Integer
        Dim Tuition As Integer

        If MsgBox("Do you want to drop all students from this class?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Drop All Students") = MsgBoxResult.Yes Then
            Dim StuMgr As New _studentManager
            Dim ClMgr As New _classManager

            For Each StuRow As Infragistics.Win.UltraWinGrid.UltraGridRow In ClRosterGrid.Rows
                StuID = StuRow.Cells("StuID").Value
                AcctID = StuRow.Cells("AcctID").Value
                StuMgr.delStufromClass(StuID, ClID)

                Tuition = StuMgr.getStuTuitionSel(StuID)
                ClMgr.ReCalcTuition(SchID, AcctID, StuID, Tuition)

                StuMgr.updateStuHistoryStop(StuID, ClID, Now.Date, "")
            Next
            LoadClRoster()
        End If

    End Sub

    ''' <summary>
    ''' After confirmation, each roster student is marked inactive and their costumes for this class
    ''' are removed, then their tuition is recalculated. A positive return from removeStudentCostume
    ''' triggers a message for that student, whose text says paid or ordered costumes were kept. The
    ''' roster reloads once after the loop.
    ''' </summary>
    Private Sub btnInactivateAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInactivateAll.Click
        Dim StuID As Integer
        Dim AcctID As Integer
        Dim Tuition As Integer

        If MsgBox("Do you want to inactivate all students in this class?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Inactivate All Students") = MsgBoxResult.Yes Then
            Dim StuMgr As New _studentManager
            Dim ClMgr As New _classManager
            Dim CosMgr As New _costumeManager

            For Each StuRow As Infragistics.Win.UltraWinGrid.UltraGridRow In ClRosterGrid.Rows
                StuID = StuRow.Cells("StuID").Value
                AcctID = StuRow.Cells("AcctID").Value
                StuMgr.setStuInactive(StuID)
                If CosMgr.removeStudentCostume(StuID, ClID) > 0 Then
                    MsgBox("Costumes assigned to " & StuRow.Cells("StuName").Value & vbCr & "that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Make Student Inactive")
                End If
                Tuition = StuMgr.getStuTuitionSel(StuID)
                ClMgr.ReCalcTuition(SchID, AcctID, StuID, Tuition)
            Next
            LoadClRoster()
        End If

    End Sub

#Region "Print buttons"

    ''' <summary>
    ''' The dialog is disposed after it closes, so the next click opens a fresh default instance.
    ''' </summary>
    Private Sub btnPrintAttend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintAttend.Click
        PrintAttendSheets.ShowDialog()
        PrintAttendSheets.Dispose()
    End Sub
    ''' <summary>
    ''' Finding another class reuses the main-menu button's handler instead of its own logic.
    ''' </summary>
    Private Sub btnFindClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFindClass.Click
        btnMainMenu_Click(sender, e)
    End Sub

    ''' <summary>
    ''' StuID is set to 0 on the dialog before it is shown. The dialog is disposed afterwards, like
    ''' the other print dialogs.
    ''' </summary>
    Private Sub btnPrintClassAttend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintClassAttend.Click
        PrintAttend.StuID = 0
        PrintAttend.ShowDialog()
        PrintAttend.Dispose()
    End Sub

    ''' <summary>
    ''' SaveClass runs first so the report reads the notes as currently typed. An empty Notes box
    ''' stops here, before the wait cursor is turned on.
    ''' </summary>
    Private Sub btnPrintNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintNotes.Click
        Dim ClassNote As New ReportDocument
        Dim InvoicePSet As New System.Drawing.Printing.PrinterSettings
        Dim DocPSet As New System.Drawing.Printing.PageSettings
        Dim DlgSettings As New PrintDialog

        SaveClass()
        If Notes.Text.Length = 0 Then
            MsgBox("You have not entered any Class notes.", MsgBoxStyle.Information, "No Class Note")
            Exit Sub
        End If

        ' DoEvents lets the wait cursor appear before the report loads, which can take a moment.
        Me.UseWaitCursor = True
        Application.DoEvents()
        Try
        ' The report is limited to the current class through a Crystal record selection formula on
        ' Class.ClID, and database logon is applied before printing.
        ClassNote.FileName = ReportPath & "clasnote.rpt"
        ClassNote.RecordSelectionFormula = "{Class.ClID}=" & CStr(ClID)
        SetDBLogonForReport(ClassNote)
            DlgSettings.AllowSelection = False
            DlgSettings.AllowSomePages = False
            ' Page-range and selection options are turned off, so the whole report prints. The
            ' chosen printer's default page settings are used, and collation is passed as False.
            ' Cancelling the dialog prints nothing.
            If DlgSettings.ShowDialog() = Windows.Forms.DialogResult.OK Then
                InvoicePSet = DlgSettings.PrinterSettings
                DocPSet = DlgSettings.PrinterSettings.DefaultPageSettings
                ClassNote.PrintToPrinter(InvoicePSet, DocPSet, False)
            End If
            DlgSettings.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            ClassNote.Dispose()
        End Try
        Me.UseWaitCursor = False

    End Sub

    ''' <summary>
    ''' Same print flow as class notes, but with no save or empty check first. Three report
    ''' parameters are set before the ClID filter and logon.
    ''' </summary>
    Private Sub btnPrintMeasurementList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintMeasurementList.Click
        Dim CostumeMeasurementList As New ReportDocument
        Dim InvoicePSet As New System.Drawing.Printing.PrinterSettings
        Dim DocPSet As New System.Drawing.Printing.PageSettings
        Dim DlgSettings As New PrintDialog

        Me.UseWaitCursor = True
        Application.DoEvents()
        Try
        CostumeMeasurementList.FileName = ReportPath & "costsizc.rpt"
        CostumeMeasurementList.SetParameterValue("firstlast", True)
        CostumeMeasurementList.SetParameterValue("classsort", 0)
        CostumeMeasurementList.SetParameterValue("nodefinition", True)
        CostumeMeasurementList.RecordSelectionFormula = "{Class.ClID}=" & CStr(ClID)
        SetDBLogonForReport(CostumeMeasurementList)
            DlgSettings.AllowSelection = False
            DlgSettings.AllowSomePages = False
            If DlgSettings.ShowDialog() = Windows.Forms.DialogResult.OK Then
                InvoicePSet = DlgSettings.PrinterSettings
                DocPSet = DlgSettings.PrinterSettings.DefaultPageSettings
                CostumeMeasurementList.PrintToPrinter(InvoicePSet, DocPSet, False)
            End If
            DlgSettings.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
        Finally
            CostumeMeasurementList.Dispose()
        End Try
        Me.UseWaitCursor = False

    End Sub


#End Region

    ''' <summary>
    ''' Text typed into the teacher box that matches no list item leaves SelectedIndex at -1. That
    ''' case resets the box to the first item and keeps focus there until a listed teacher is
    ''' chosen. An empty box is allowed.
    ''' </summary>
    Private Sub ClTch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClTch.LostFocus
        If ClTch.SelectedIndex < 0 And ClTch.Text.Length > 0 Then
            MsgBox("Please select a teacher from the list", vbInformation, "Edit Class")
            ClTch.SelectedIndex = 0
            ClTch.Focus()
        End If
    End Sub

    Private Sub ChkRecital_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkRecital.CheckedChanged

    End Sub

    ''' <summary>
    ''' Same rule as the teacher box, applied to the first assistant.
    ''' </summary>
    Private Sub ClAst1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst1.LostFocus
        If ClAst1.SelectedIndex < 0 And ClAst1.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", vbInformation, "Edit Class")
            ClAst1.SelectedIndex = 0
            ClAst1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same list-only rule for the second assistant.
    ''' </summary>
    Private Sub ClAst2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst2.LostFocus
        If ClAst2.SelectedIndex < 0 And ClAst2.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", vbInformation, "Edit Class")
            ClAst2.SelectedIndex = 0
            ClAst2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same list-only rule for the third assistant.
    ''' </summary>
    Private Sub ClAst3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst3.LostFocus
        If ClAst3.SelectedIndex < 0 And ClAst3.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", vbInformation, "Edit Class")
            ClAst3.SelectedIndex = 0
            ClAst3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same list-only rule for the fourth assistant.
    ''' </summary>
    Private Sub ClAst4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClAst4.LostFocus
        If ClAst4.SelectedIndex < 0 And ClAst4.Text.Length > 0 Then
            MsgBox("Please select an assistant from the list", vbInformation, "Edit Class")
            ClAst4.SelectedIndex = 0
            ClAst4.Focus()
        End If
    End Sub
End Class

' Runs the class form's option tabs and its roster, wait list and measurement grids for the class
' in oGlobal.ClID. Selecting a tab refills that tab's table adapter and gets its controls ready.
' Roster edits reach the database only while the StatusUpdateOK and RecitalUpdateOK flags are set;
' the edit-mode and dropdown events raise and clear them. Each wait list change goes through the
' manager objects, then refills ClWaitList and calls setClWaitCount so the stored count matches.
' Measurement cells are checked for numbers while typing and before commit, and every committed
' change writes all five of the row's measurements.
Imports System.Configuration.Assemblies
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports CrystalDecisions.CrystalReports.Engine
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Classes
	Inherits System.Windows.Forms.Form

#Region " Class Options Tab "

	''' <summary>
	''' Tab data is loaded when the tab is selected rather than when the form opens, so each visit
	''' rereads the current class from the database.
	''' </summary>
	Private Sub ClassOptionsTab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassOptionsTab.SelectedTabChanged
		Dim ClassManager As New _classManager

		If ClassOptionsTab.SelectedTab.Key = "Roster" Then
			' Leaving for the Roster tab runs the group Done button handler with this event's
			' arguments, then hides the student picker and its active/inactive options.
			btnGroupDone_Click(sender, e)
			StudentGrid.Visible = False
			optActive.Visible = False
			optInactive.Visible = False
		ElseIf ClassOptionsTab.SelectedTab.Key = "WaitList" Then
			Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)
			' The count is recomputed after the refill so it matches the rows just loaded.
			ClassManager.setClWaitCount(oGlobal.ClID)
		ElseIf ClassOptionsTab.SelectedTab.Key = "Notes" Then
			Notes.Focus()
			' Puts the caret after the existing text so typing adds to the notes.
			Notes.SelectionStart = Notes.TextLength
		ElseIf ClassOptionsTab.SelectedTab.Key = "Measurements" Then
			Me.ClMeasurementsTableAdapter.Fill(Me.DB_Class.ClMeasurements, oGlobal.ClID)
			MeasurementGrid.Focus()
		ElseIf ClassOptionsTab.SelectedTab.Key = "Costumes" Then
			Me.ClCostumeTableAdapter.Fill(Me.DB_Class.ClCostume, oGlobal.ClID)
		ElseIf ClassOptionsTab.SelectedTab.Key = "Recital" Then
			' The same rule holds for all four songs: a length box is enabled only when its song
			' title has text, and an empty length then defaults to "00:00"; with no title, the
			' length is blanked and disabled.
			If CType(ClSong1.TextLength, Integer) > 0 Then
				If ClSLen1.TextLength = 0 Then
					ClSLen1.Text = "00:00"
				End If
				ClSLen1.Enabled = True
			Else
				ClSLen1.Text = ""
				ClSLen1.Enabled = False
			End If
			If CType(ClSong2.TextLength, Integer) > 0 Then
				If ClSLen2.TextLength = 0 Then
					ClSLen2.Text = "00:00"
				End If
				ClSLen2.Enabled = True
			Else
				ClSLen2.Text = ""
				ClSLen2.Enabled = False
			End If
			If CType(ClSong3.TextLength, Integer) > 0 Then
				If ClSLen3.TextLength = 0 Then
					ClSLen3.Text = "00:00"
				End If
				ClSLen3.Enabled = True
			Else
				ClSLen3.Text = ""
				ClSLen3.Enabled = False
			End If
			If CType(ClSong4.TextLength, Integer) > 0 Then
				If ClSLen4.TextLength = 0 Then
					ClSLen4.Text = "00:00"
				End If
				ClSLen4.Enabled = True
			Else
				ClSLen4.Text = ""
				ClSLen4.Enabled = False
			End If
			' The song checks above read the text boxes as they stand before this fill.
			Me.ClRecitalTableAdapter.Fill(Me.DB_Class.ClRecital, oGlobal.ClID)
		ElseIf ClassOptionsTab.SelectedTab.Key = "Requirements" Then
			ClRequirements.Focus()
			ClRequirements.SelectionStart = ClRequirements.TextLength
		ElseIf ClassOptionsTab.SelectedTab.Key = "Attendance" Then
			' With no attendance rows yet, the date defaults to the most recent class day on or
			' before today.
			If AttendGrid.Rows.Count = 0 Then
				StuAttendGrid.Visible = False
				Dim DayDiff As Integer
				' Class day number minus today's DayOfWeek (Sunday is 0). Class day 1 with today
				' Wednesday (3) gives -2, two days back; class day 5 gives 2, which the next step
				' turns into -5, last Friday; the same day gives 0, today.
				DayDiff = CType(CType(Me.DB_Class._Class(0).ClDayNo, Double) - CType(Today.DayOfWeek, Integer), Integer)
				If DayDiff > 0 Then
					DayDiff -= 7
				End If
				ADate.Text = Today.AddDays(DayDiff).ToShortDateString()
			Else
				StuAttendGrid.Visible = True
				' With rows present, the last attendance row is made active and scrolled into
				' view.
				AttendGrid.ActiveRow = AttendGrid.Rows(AttendGrid.Rows.Count - 1)
				AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
			End If
			Present.SelectedIndex = 0
		End If
	End Sub

#End Region

#Region " Class Roster Options "

	Private Sub ClRosterGrid_AfterCellListCloseUp(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRosterGrid.AfterCellListCloseUp
		' Closing the Status dropdown arms the update handler and reenters edit mode so the choice
		' is committed.
		StatusUpdateOK = True
		ClRosterGrid.PerformAction(UltraGridAction.EnterEditMode)
	End Sub

	''' <summary>
	''' Acts on Status and Recital changes only while the matching flag is set; other column updates
	''' are ignored.
	''' </summary>
	Private Sub ClRosterGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRosterGrid.AfterCellUpdate
		Dim CostumeManager As New _costumeManager
		Dim StudentManager As New _studentManager

		' Toggle active.inactive students
		Dim StuID As Integer = CType(e.Cell.Row.Cells("StuID").Value, Integer)
		' Status uses the ActiveList values, where 0 is Active and 1 is Inactive.
		If StatusUpdateOK And e.Cell.Column.Key = "Status" Then
			If e.Cell.Value = 0 Then
				' Make student active
				StudentManager.setStuActive(StuID)
				' Making the student active also makes the student's account active.
				StudentManager.setAcctActive(CType(e.Cell.Row.Cells("AcctID").Value, Integer))
			Else
				' Make student inactive
				StudentManager.setStuInactive(StuID)
				' A result above 0 means some costumes were kept; the message says these are paid
				' for or ordered.
				Dim t_StuInactive As Integer = CostumeManager.removeStudentCostume(StuID, oGlobal.ClID)
				If t_StuInactive > 0 Then
					MsgBox("Costumes assigned to " & e.Cell.Row.Cells("StuName").Value & vbCr & "that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Make Student Inactive")
				End If
			End If

			' The edited row is held before the roster reload so it can be made active again.
			' StatusUpdateOK is cleared afterwards so that updates caused by the reload don't
			' toggle status again.
			Dim t_Row As UltraGridRow = e.Cell.Row
			LoadClRoster()
			ClRosterGrid.ActiveRow = t_Row
			StatusUpdateOK = False
		End If


		' Toggle student performing in recital
		If RecitalUpdateOK And e.Cell.Column.Key = "Recital" Then
			StudentManager.updateClRosterRecital(StuID, oGlobal.ClID, CType(e.Cell.Row.Cells("Recital").Value, Boolean))
			' Only unchecking Recital removes costumes; checking it just stores the flag.
			If Not e.Cell.Row.Cells("Recital").Value Then
				' If student is being removed from recital, then remove from costume order
				Dim t_NoRecital As Integer = CostumeManager.removeStudentCostume(StuID, oGlobal.ClID)
				If t_NoRecital > 0 Then
					MsgBox("Costumes assigned to " & e.Cell.Row.Cells("StuName").Value & vbCr & _
						"that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Clear Recital Participation")
				End If
			End If
		End If

	End Sub

	Private Sub ClRosterGrid_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClRosterGrid.AfterExitEditMode
		' Clearing both flags after an edit keeps programmatic cell changes from writing to the
		' database.
		RecitalUpdateOK = False
		StatusUpdateOK = False
	End Sub

	Private Sub ClRosterGrid_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles ClRosterGrid.BeforeExitEditMode
		' Set just before an edit is committed, so the AfterCellUpdate that follows is allowed to
		' write.
		RecitalUpdateOK = True
		StatusUpdateOK = True
	End Sub

	Private Sub ClRosterGrid_CellDataError(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles ClRosterGrid.CellDataError
		' Bad input quietly reverts to the old value, with no error dialog.
		e.RestoreOriginalValue = True
		e.RaiseErrorEvent = False
	End Sub

	Private Sub ClRosterGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ClRosterGrid.ClickCellButton
		' FormClose is cleared and oGlobal.StuID set before the Student form is shown and this
		' form closes.
		If e.Cell.Column.Key = "View" Then
			FormClose = False
			oGlobal.StuID = CType(e.Cell.Row.Cells("StuID").Value, Integer)
			Student.Show()
			Me.Close()
		ElseIf e.Cell.Column.Key = "Drop" Then
			' Turns "Last, First" into "First Last": for "Smith, Jane" the comma is at 6, Mid from
			' 8 gives "Jane" and Left 5 gives "Smith". The name needs a comma followed by one
			' space.
			Dim StuName As String = Mid(e.Cell.Row.Cells("StuName").Text, InStr(e.Cell.Row.Cells("StuName").Text, ",") + 2) + " " + Microsoft.VisualBasic.Left(e.Cell.Row.Cells("StuName").Text, InStr(e.Cell.Row.Cells("StuName").Text, ",") - 1)
			If MsgBox("Are you sure you want to drop" & vbCr & StuName & " from class?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Drop Student") = MsgBoxResult.Yes Then
				Dim StudentManager As New _studentManager
				Dim ClassManager As New _classManager

				Dim StuID As Integer = CType(e.Cell.Row.Cells("StuID").Value, Integer)
				' The student leaves the roster first, and tuition is then recalculated for the
				' account using the student's tuition selection.
				StudentManager.delStufromClass(StuID, oGlobal.ClID)
				Dim StuTtimeID As Integer = StudentManager.getStuTuitionSel(StuID)
				ClassManager.ReCalcTuition(oGlobal.SchID, CType(e.Cell.Row.Cells("AcctID").Value, Integer), StuID, StuTtimeID)
				' Show Pop-up Form to enter discontinue date and reason
				If ClassDrop.ShowDialog() = DialogResult.OK Then
					StudentManager.updateStuHistoryStop(StuID, oGlobal.ClID, Now.Date, Microsoft.VisualBasic.Left(ClassDrop.Comment.Text, 255))
				Else
					StudentManager.delStuHistory(StuID, oGlobal.ClID)
				End If
				ClassDrop.Dispose()
				' Delete any Outstanding Costume Orders
				Dim CostumeManager As New _costumeManager
				Dim t_Drop As Integer = CostumeManager.removeStudentCostume(StuID, oGlobal.ClID)
				If t_Drop > 0 Then
					MsgBox("Costumes assigned to " & e.Cell.Row.Cells("StuName").Value & vbCr & "that have been paid for or ordered" & vbCr & "were not removed.", MsgBoxStyle.Information, "Drop Class")
				End If
				' Refill RosterGrid
				LoadClRoster()
				' Check is space has opened in class with students on the wait list
				' Advise staff how many openings
				If ClassManager.chkClassSpaceandWaitList(oGlobal.ClID) Then
					MsgBox("Space is available in" & vbCr & "Class: " & ClType.Text & "Level: " & ClLevel.Text & vbCr & "for wait listed students.", MsgBoxStyle.Information, "Space Available")
				End If
			End If
		End If
	End Sub

	Private Sub ClRosterGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClRosterGrid.InitializeLayout
		' The value list is created once per layout, and the Status column is bound to it on every
		' layout.
		If Not e.Layout.ValueLists.Exists("ActiveList") Then
			Dim Active As Infragistics.Win.ValueList = e.Layout.ValueLists.Add("ActiveList")
			Active.ValueListItems.Add(0, "Active")
			Active.ValueListItems.Add(1, "Inactive")
		End If
		e.Layout.Bands(0).Columns("Status").ValueList = e.Layout.ValueLists("ActiveList")

		' Set colors for current Row
		e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
		e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText

	End Sub

	''' <summary>
	''' Status text is colored by value; values other than 0 and 1 keep their current color.
	''' </summary>
	Private Sub ClRosterGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClRosterGrid.InitializeRow
		If e.Row.Cells.Count > 0 Then
			If e.Row.Cells("Status").Value = 0 Then
				e.Row.Cells("Status").Appearance.ForeColor = oGlobal.ColorActive
				e.Row.Cells("Status").ActiveAppearance.ForeColor = oGlobal.ColorActive
			ElseIf e.Row.Cells("Status").Value = 1 Then
				e.Row.Cells("Status").Appearance.ForeColor = oGlobal.ColorInactive
				e.Row.Cells("Status").ActiveAppearance.ForeColor = oGlobal.ColorInactive
			End If
		End If
	End Sub

#End Region

#Region " Class WaitList Options "

	''' <summary>
	''' Wait list buttons: View opens the student, Edit opens the entry dialog, Enroll moves the
	''' student into the class, and Delete removes the entry.
	''' </summary>
	Private Sub WaitListGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles WaitListGrid.ClickCellButton
		If e.Cell.Column.Key = "View" Then
			FormClose = False
			oGlobal.StuID = CType(e.Cell.Row.Cells("StuID").Value.ToString, Integer)
			Student.Show()
			Me.Close()
		ElseIf e.Cell.Column.Key = "Edit" Then
			' The dialog is filled from the row, and after it closes the wait list is refilled to
			' show any changes.
			ClassWaitList.EditWaitList = True
			ClassWaitList.WaitID = CType(e.Cell.Row.Cells("WaitID").Value.ToString, Integer)
			ClassWaitList.WDate.Value = CType(e.Cell.Row.Cells("WaitDate").Value, Date)
			ClassWaitList.CName.Text = e.Cell.Row.Cells("CName").Value
			ClassWaitList.PName.Text = e.Cell.Row.Cells("PName").Value
			ClassWaitList.PhoneNumber = e.Cell.Row.Cells("Phone").Value
			ClassWaitList.Notes.Text = e.Cell.Row.Cells("Notes").Value
			ClassWaitList.ShowDialog()
			ClassWaitList.Dispose()
			Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)

		ElseIf e.Cell.Column.Key = "Enroll" Then
			Dim AcctManager As New _accountManager
			Dim StudentManager As New _studentManager
			Dim ClassManager As New _classManager
			Dim t_TuitionTime As Integer
			Dim t_Discount As Boolean

			Dim StuID As Integer = CType(e.Cell.Row.Cells("StuID").Value, Integer)
			' t_TuitionTime and t_Discount are passed here and later used for the tuition
			' calculation and the student's tuition time.
			Dim AcctID As Integer = ClassManager.getStudentAcctID(StuID, t_TuitionTime, t_Discount)
			' Check if student is already enrolled in this class
			If StudentManager.chkStuInClass(StuID, oGlobal.ClID) Then
				MsgBox(e.Cell.Row.Cells("cName").Value & vbCr & "is already enrolled in this class", MsgBoxStyle.Information, "Enroll Student")
			Else
				' Check for Schedule Conflicts
				Dim t_Class As New ClassRec
				ClassManager.getClassFromID(oGlobal.ClID, t_Class)
				Dim t_Conflict As String = StudentManager.chkStuClConflict(t_Class, StuID)
				' "F" means no conflict; any other string describes the clashing classes and is
				' shown to the user.
				If t_Conflict <> "F" Then
					Dim t_Ans As MsgBoxResult = MsgBox(t_Class.ClType & " level: " & t_Class.ClLevel & " on " & t_Class.ClDay & " at " & t_Class.ClStart & vbCr & _
						"conflicts with:" & vbCr & t_Conflict & vbCr & _
						"Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enroll Conflict")
					If t_Ans = MsgBoxResult.No Then
						Exit Sub
					End If
				End If
				' Check if class is full, if full, check if student should be added to existing wait list
				If t_Class.ClCur >= t_Class.ClMax Then
					Dim t_ClFull As MsgBoxResult = MsgBox(t_Class.ClType & " level: " & t_Class.ClLevel & " on " & t_Class.ClDay & " at " & t_Class.ClStart & vbCr & _
						"currently has " & t_Class.ClCur & " students enrolled and " & t_Class.ClWait & " students on the class waitlist." & vbCr & "Do you want to enroll anyway?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Class is full.")
					If t_ClFull = MsgBoxResult.No Then
						Dim t_Ans As MsgBoxResult = MsgBox("Do you want to add this student to the Wait List?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Add to Wait List")
						If t_Ans = MsgBoxResult.Yes Then
							' Student and account names are cut to 30 characters, and the entry is
							' noted "Class Full".
							Dim StuName As String = Microsoft.VisualBasic.Mid(e.Cell.Row.Cells("StuName").Value, 1, 30)
							Dim AcctName As String = Microsoft.VisualBasic.Mid(e.Cell.Row.Cells("AcctName").Value, 1, 30)
							Dim Phone As String = e.Cell.Row.Cells("Phone").Value
							ClassManager.addClWaitList(oGlobal.SchID, StuID, AcctID, oGlobal.ClID, Now(), StuName, AcctName, Phone, "Class Full")
							ClassManager.setClWaitCount(oGlobal.ClID)
							Exit Sub
						Else
							Exit Sub
						End If
					End If
				End If
				' No Schedule Conflict and no Class Full Condition
				StudentManager.delStufromWaitList(StuID, oGlobal.ClID)
				Dim t_DiscType As Boolean = oGlobal.School.DiscType
				Dim t_DiscAmount As Single = oGlobal.School.DiscAmount
				Dim t_row As New ClRoster
				t_row.Tuition = ClassManager.CalcTuition(oGlobal.SchID, AcctID, StuID, oGlobal.ClID, t_TuitionTime, t_Discount, t_DiscType, t_DiscAmount)
				t_row.SchID = oGlobal.SchID
				t_row.ClID = oGlobal.ClID
				t_row.StuID = StuID
				t_row.AcctID = AcctID
				' ClRID 0 marks a new roster row for addClRoster.
				t_row.ClRID = 0
				t_row.Length = t_Class.ClLength
				t_row.Edit = False
				t_row.Recital = t_row.Recital
				t_row.Discount = t_Discount
				t_row.DType = t_DiscType
				t_row.DAmount = t_DiscAmount
				ClassManager.addClRoster(t_row)
				LoadClRoster()
				StudentManager.addStuHistory(StuID, AcctID, t_Class)
				StudentManager.setStuTuitionTime(StuID, t_TuitionTime)
				AcctManager.setAcctTimeTuition(AcctID)
				Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)
				ClassManager.setClWaitCount(oGlobal.ClID)
				Exit Sub
			End If
		ElseIf e.Cell.Column.Key = "Delete" Then
			' Deletes by WaitID, then refills and recounts the same way as the other wait list
			' changes.
			If MsgBox("Delete WaitList Entry for" & vbCr & e.Cell.Row.Cells("CName").Value & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete WaitList Entry") = MsgBoxResult.Yes Then
				Dim ClassManager As New _classManager
				Dim StudentManager As New _studentManager

				StudentManager.delWaitListbyID(CType(e.Cell.Row.Cells("WaitID").Value, Integer), oGlobal.ClID)
				Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)
				ClassManager.setClWaitCount(oGlobal.ClID)
			End If
		End If
	End Sub

	Private Sub WaitListGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles WaitListGrid.InitializeLayout
		e.Layout.Bands(0).Override.ActiveRowAppearance.BackColor = SystemColors.ActiveCaption
		e.Layout.Bands(0).Override.ActiveRowAppearance.ForeColor = SystemColors.ActiveCaptionText

	End Sub

	''' <summary>
	''' NoteFlg is derived from whether Notes has text, so the grid can flag rows with notes.
	''' </summary>
	Private Sub WaitListGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles WaitListGrid.InitializeRow
		If e.Row.Cells.Count > 0 Then
			If e.Row.Cells("Notes").Value.ToString.Length > 0 Then
				e.Row.Cells("NoteFlg").Value = True
			Else
				e.Row.Cells("NoteFlg").Value = False
			End If
			' StuID 0 means the entry has no linked student. Its name is shown in orange, and View
			' and Enroll, which both need a StuID, are hidden.
			If e.Row.Cells("StuID").Value = 0 Then
				e.Row.Cells("CName").Appearance.ForeColor = Color.Orange
				e.Row.Cells("CName").ActiveAppearance.ForeColor = Color.Orange
				e.Row.Cells("View").Hidden = True
				e.Row.Cells("Enroll").Hidden = True
			End If
		End If
	End Sub

	''' <summary>
	''' An empty grid gets a message and no report.
	''' </summary>
	Private Sub btnPrintWaitList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintWaitList.Click
		If WaitListGrid.Rows.Count > 0 Then
			Me.UseWaitCursor = True
			lblLoading.Visible = True
			' Lets the wait cursor and loading label paint before the report loads.
			Application.DoEvents()

			Dim ClassWaitRpt As New ReportDocument
			Dim ClassWaitPrtSetup As New System.Drawing.Printing.PrinterSettings
			Dim ClassWaitPageSetup As New System.Drawing.Printing.PageSettings
			Dim ClassWaitPrintDlg As New PrintDialog

			' Setup Class Wait List Report
			Try
			ClassWaitRpt.FileName = oGlobal.ReportPath & "claswait.rpt"
			ClassWaitRpt.SetParameterValue("pagebreak", False)
			ClassWaitRpt.SetParameterValue("Title", "Class Wait List - Selected Class")
			ClassWaitRpt.SetParameterValue("sortorder", "Class Name")
			' The selection formula limits the report to the current class.
			ClassWaitRpt.RecordSelectionFormula = "{Class.ClID}=" & oGlobal.ClID
			oGlobal.SetDBLogonForReport(ClassWaitRpt)

				' Print Class Wait List Report
				ClassWaitPrintDlg.AllowSelection = False
				ClassWaitPrintDlg.AllowSomePages = False
				If ClassWaitPrintDlg.ShowDialog = DialogResult.OK Then
					ClassWaitPrtSetup = ClassWaitPrintDlg.PrinterSettings
					ClassWaitPageSetup = ClassWaitPrintDlg.PrinterSettings.DefaultPageSettings
					ClassWaitRpt.PrintToPrinter(ClassWaitPrtSetup, ClassWaitPageSetup, False)
				End If
				ClassWaitPrintDlg.Dispose()
			Catch ex As Exception
				MsgBox(ex.Message, MsgBoxStyle.Information, "Print Report Error")
			Finally
				' The report document is disposed whether printing succeeds, is cancelled or
				' fails.
				ClassWaitRpt.Dispose()
			End Try

			lblLoading.Visible = False
			Me.UseWaitCursor = False
		Else
			MsgBox("There is no one in the Class Wait List", MsgBoxStyle.Information, "Print Class Wait List")
		End If
	End Sub

	''' <summary>
	''' Opens the dialog in add mode, then refills and recounts the wait list.
	''' </summary>
	Private Sub btnWaitListAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitListAdd.Click
		Dim ClassManager As New _classManager
		ClassWaitList.EditWaitList = False
		ClassWaitList.ShowDialog()
		ClassWaitList.Dispose()
		Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)
		ClassManager.setClWaitCount(oGlobal.ClID)
	End Sub

	Private Sub btnWaitListClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWaitListClear.Click
		If MsgBox("Clear all entries from Wait List?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete WaitList Entry") = MsgBoxResult.Yes Then
			Dim StudentManager As New _studentManager
			Dim ClassManager As New _classManager
			' Every row is deleted by its WaitID. The grid stays unchanged until the refill after
			' the loop, so the indexes stay valid.
			For Wait As Integer = 0 To WaitListGrid.Rows.Count - 1
				StudentManager.delWaitListbyID(CType(WaitListGrid.Rows(Wait).Cells("WaitID").Value, Integer), oGlobal.ClID)
			Next
			Me.ClWaitListTableAdapter.Fill(Me.DB_Class.ClWaitList, oGlobal.ClID)
			ClassManager.setClWaitCount(oGlobal.ClID)
		End If
	End Sub

#End Region

#Region " Class Measurements Options "

	''' <summary>
	''' Any committed change rewrites all five measurements for the row's student, not just the
	''' edited one.
	''' </summary>
	Private Sub MeasurementGrid_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.AfterCellUpdate
		Dim ClassManager As New _classManager
		Dim StuID As Integer = CType(e.Cell.Row.Cells("StuID").Value, Integer)
		Dim Bust As Single = CType(e.Cell.Row.Cells("Bust").Value, Single)
		Dim Hips As Single = CType(e.Cell.Row.Cells("Hips").Value, Single)
		Dim Waist As Single = CType(e.Cell.Row.Cells("Waist").Value, Single)
		Dim Inseam As Single = CType(e.Cell.Row.Cells("Inseam").Value, Single)
		Dim Girth As Single = CType(e.Cell.Row.Cells("Girth").Value, Single)
		ClassManager.updateStuMeasurements(StuID, Bust, Hips, Waist, Inseam, Girth)
	End Sub

	''' <summary>
	''' A non-numeric value arriving at commit is replaced with the cell's original value.
	''' </summary>
	Private Sub MeasurementGrid_BeforeCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles MeasurementGrid.BeforeCellUpdate
		If e.Cell.CanEnterEditMode Then
			If Not IsNumeric(e.NewValue) Then
				e.Cell.Value = e.Cell.OriginalValue
			End If
		End If
	End Sub

	''' <summary>
	''' Checked while typing: clearing a cell sets it to 0, and any other non-numeric text cancels
	''' the pending change.
	''' </summary>
	Private Sub MeasurementGrid_CellChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles MeasurementGrid.CellChange
		If Not IsNumeric(e.Cell.Text) Then
			If e.Cell.Text = "" Then
				e.Cell.Value = 0
			Else
				e.Cell.CancelUpdate()
			End If
		End If
	End Sub

#End Region

End Class

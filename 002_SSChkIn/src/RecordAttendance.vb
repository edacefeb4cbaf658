''' <summary>
''' Records per-student attendance for the class in oGlobal.ClID. AttendGrid lists the days that
''' already have attendance (ClAttend1), and StuAttendGrid lists each student's code for the date in
''' ADate (ClAttend). Changing ADate selects the matching day row, and activating that row loads and
''' shows the student grid. Saving creates records for the roster on that date and then reselects
''' it. Student edits are written back through _chkinManager only while AttendEditOK is set, and the
''' grid's edit events raise and clear that flag in a fixed order.
''' </summary>
Public Class RecordAttendance
    ''' <summary>
    ''' Weekday number compared with Today.DayOfWeek, where Sunday is 0, to pick the default date.
    ''' Set it before the form loads, because Load falls back to it when no attendance days exist.
    ''' </summary>
    Public ClDayNo As Integer = 0
    ''' <summary>
    ''' Gate that lets AfterCellUpdate write to the database only for user edits; it is raised by
    ''' closing the drop-down or by leaving edit mode, and cleared after each write.
    ''' </summary>
    Private AttendEditOK As Boolean = False

    Private Sub RecordAttendance_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' If font scale is less than 1.0 then resize screen items 
        '
        If oGlobal.FontScale < 1.0 Then
            For Each c In Me.Controls
                ' Each control on the form gets a new font at the scaled size, so 10 pt at scale
                ' 0.8 becomes 8 pt; the two grids are also scaled explicitly.
                c.font = New System.Drawing.Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
            Next
            AttendGrid.Font = New System.Drawing.Font(AttendGrid.Font.Name, AttendGrid.Font.Size * oGlobal.FontScale)
            StuAttendGrid.Font = New System.Drawing.Font(StuAttendGrid.Font.Name, StuAttendGrid.Font.Size * oGlobal.FontScale)
        End If
        '
        If oGlobal.ScreenSize <> 1.0 Then
            ' ScreenSize scales the whole form, so 1000 by 600 at 0.8 becomes 800 by 480.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        '
        Me.CenterToParent()
        '
        ' object setup 
        '
        Me.Text = "Student Staff Check In -Record Attendance V" & Application.ProductVersion
        ' Connection strings must be set before any Fill below runs.
        ClAttendTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClAttend1TableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClRosterTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        '
        'LOAD CLASS AND ROSTER TABLES
        '
        ClRosterTableAdapter.Fill(DB_ChkIn.ClRoster, oGlobal.ClID)
        ' AttendGrid shows these days, and the row count checked next depends on this fill.
        ClAttend1TableAdapter.Fill(DB_ChkIn.ClAttend1, oGlobal.ClID)
        ' if attendance record exists select last attendance day else set date to today
        '
        If AttendGrid.Rows.Count > 0 Then
            ' A placeholder is set first so the real date assigned below is always a text change
            ' and fires ADate_TextChanged.
            ADate.Text = "1/1/1900"
            AttendGrid.ActiveRow = AttendGrid.Rows(AttendGrid.Rows.Count - 1)
            AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendGrid.ActiveRow)
            ADate.Text = AttendGrid.ActiveRow.Cells("ADate").Value
        Else
            ' With no attendance yet, the default date comes from ClDayNo.
            btnSetAttendDate_Click(sender, e)
        End If
        ' The first letter of this combo's text becomes every student's code on save.
        Present.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub ADate_TextChanged(sender As Object, e As System.EventArgs) Handles ADate.TextChanged
        ' The student grid stays hidden unless a day row matching the new text is activated, and
        ' with no match no day row is left active.
        StuAttendGrid.Visible = False
        AttendGrid.ActiveRow = Nothing
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AttendGrid.Rows
            ' This is a text comparison, so it matches only if the cell value converts to the same
            ' string as the date text.
            If row.Cells("ADate").Value = ADate.Text Then
                AttendGrid.ActiveRow = row
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
                Exit For
            End If
        Next


    End Sub

    Private Sub AttendGrid_AfterRowActivate(sender As Object, e As System.EventArgs) Handles AttendGrid.AfterRowActivate
        ' keep lower grid date current
        If ADate.Text <> AttendGrid.ActiveRow.Cells("ADate").Value Then
            ADate.Text = AttendGrid.ActiveRow.Cells("ADate").Value
        End If

        '
        ClAttendTableAdapter.Fill(DB_ChkIn.ClAttend, oGlobal.ClID, ADate.Text)
        StuAttendGrid.Visible = True
    End Sub

    Private Sub AttendGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles AttendGrid.ClickCellButton
        ' Only the Delete button column removes a day. After confirmation, ClAttend1 is refilled
        ' so the day drops out of AttendGrid.
        If e.Cell.Column.Key = "Delete" Then
            Dim MyChkInMgr As New _chkinManager
            Dim oMsg As MsgBoxResult = MsgBox("Delete Attendance for: " & e.Cell.Row.Cells("ADate").Value & "?", _
                       vbQuestion + vbYesNo, _
                       "Delete Attendance")
            If oMsg = MsgBoxResult.Yes Then
                MyChkInMgr.delClAttend(oGlobal.ClID, e.Cell.Row.Cells("ADate").Value)
                ClAttend1TableAdapter.Fill(DB_ChkIn.ClAttend1, oGlobal.ClID)
            End If
        End If
    End Sub

    Private Sub StuAttendGrid_AfterCellListCloseUp(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuAttendGrid.AfterCellListCloseUp
        ' Closing the list marks the change as a user edit, so the AfterCellUpdate that follows
        ' saves it.
        AttendEditOK = True
        ' Present is drawn in black and every other code in red, the same colour rule
        ' InitializeRow uses.
        If Microsoft.VisualBasic.Left(e.Cell.Text, 1) = "P" Then
            e.Cell.Appearance.ForeColor = System.Drawing.Color.Black
            e.Cell.ActiveAppearance.ForeColor = System.Drawing.SystemColors.HighlightText
            e.Cell.ActiveAppearance.BackColor = System.Drawing.SystemColors.Highlight
        Else
            e.Cell.Appearance.ForeColor = System.Drawing.Color.Red
            e.Cell.ActiveAppearance.ForeColor = System.Drawing.Color.Red
        End If
        Dim targetRow As Infragistics.Win.UltraWinGrid.UltraGridRow = e.Cell.Row
        StuAttendGrid.ActiveRow = targetRow
        StuAttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(targetRow)
    End Sub

    Private Sub StuAttendGrid_AfterCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StuAttendGrid.AfterCellUpdate
        Dim myStuID As Integer
        Dim myAttend As Char
        ' Updates that arrive while the flag is clear are not written to the database.
        If AttendEditOK Then
            Dim MyChkinMgr As New _chkinManager
            myStuID = e.Cell.Row.Cells("StuID").Value
            If e.Cell.Column.Key = "Attend" Then
                ' The code is the first letter of the display text, so choosing "Make Up" stores
                ' "M".
                myAttend = Microsoft.VisualBasic.Left(e.Cell.Text, 1)
            End If
            MyChkinMgr.updateClAttend(myStuID, oGlobal.ClID, ADate.Text, myAttend)
            ' The student grid is refilled from the database, and the flag is then cleared so the
            ' refill cannot trigger another write.
            ClAttendTableAdapter.Fill(DB_ChkIn.ClAttend, oGlobal.ClID, ADate.Text)
            AttendEditOK = False
        End If
    End Sub

    Private Sub StuAttendGrid_AfterExitEditMode(sender As Object, e As System.EventArgs) Handles StuAttendGrid.AfterExitEditMode
        ' BeforeExitEditMode raises the flag, the commit's AfterCellUpdate saves the value, and
        ' this handler then clears the flag; if the order changes, edits are lost or saved twice.
        AttendEditOK = False
    End Sub

    Private Sub StuAttendGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles StuAttendGrid.BeforeExitEditMode
        AttendEditOK = True
    End Sub

    Private Sub StuAttendGrid_CellDataError(sender As Object, e As Infragistics.Win.UltraWinGrid.CellDataErrorEventArgs) Handles StuAttendGrid.CellDataError
        ' An invalid entry reverts to the old value without an error dialog.
        e.RestoreOriginalValue = True
        e.RaiseErrorEvent = False
    End Sub

    Private Sub StuAttendGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles StuAttendGrid.InitializeLayout
        'Check to see if the value list has already been added for the control.
        If Not e.Layout.ValueLists.Exists("AttendList") Then
            'Create a new value list that will be used to populate the
            'Attend column with the available attendance values.
            Dim newValueList As Infragistics.Win.ValueList
            'Add the "AttendList" to the layout's ValueLists collection.
            newValueList = e.Layout.ValueLists.Add("AttendList")
            'Add the attendance values to the value list.
            newValueList.ValueListItems.Add("P", "Present")
            ' Every display text begins with its own code letter, which the Left(…, 1) calls
            ' depend on.
            newValueList.ValueListItems.Add("A", "Absent")
            newValueList.ValueListItems.Add("C", "Cancelled")
            newValueList.ValueListItems.Add("E", "Excused")
            newValueList.ValueListItems.Add("H", "Holiday")
            newValueList.ValueListItems.Add("I", "Illness")
            newValueList.ValueListItems.Add("L", "Late")
            newValueList.ValueListItems.Add("M", "Make Up")
            newValueList.ValueListItems.Add("N", "Non Compliant")
            newValueList.ValueListItems.Add("O", "Out of Town")
            newValueList.ValueListItems.Add("S", "School Closed")
            newValueList.ValueListItems.Add("W", "Watching")
        End If
        'Set the ValueList property of the column to the value list object.
        e.Layout.Bands(0).Columns("Attend").ValueList = e.Layout.ValueLists("AttendList")

    End Sub

    Private Sub StuAttendGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles StuAttendGrid.InitializeRow
        ' The stored Present code is copied into the Attend column, which holds the drop-down
        ' list, and its colour is set by the code.
        e.Row.Cells("Attend").SetValue(e.Row.Cells("Present").Value, False)
        If e.Row.Cells("Attend").Value = "P" Then
            e.Row.Cells("Attend").Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            e.Row.Cells("Attend").ActiveAppearance.ForeColor = System.Drawing.SystemColors.HighlightText
        Else
            e.Row.Cells("Attend").Appearance.ForeColor = System.Drawing.Color.Red
            e.Row.Cells("Attend").ActiveAppearance.ForeColor = System.Drawing.Color.Red
        End If
    End Sub


    Private Sub StuAttendGrid_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles StuAttendGrid.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Hit-tests the mouse point to find the column under it; the result is Nothing when no
            ' column is there.
            Dim clickedColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = CType(DirectCast(StuAttendGrid.DisplayLayout.UIElement, Infragistics.Win.UIElement).ElementFromPoint(New System.Drawing.Point(e.X, e.Y)).GetContext(GetType(Infragistics.Win.UltraWinGrid.UltraGridColumn)), Infragistics.Win.UltraWinGrid.UltraGridColumn)
            If Not IsNothing(clickedColumn) AndAlso clickedColumn.Key = "Attend" Then
                Dim count As Integer = 0
                For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In StuAttendGrid.Rows
                    ' Only "P" is counted, so Late or Make Up rows are not included. For example,
                    ' 7 "P" rows out of 10 reports "7 Students Present."
                    If row.Cells("Attend").Value = "P" Then
                        count += 1
                    End If
                Next
                If count = 1 Then
                    MsgBox("1 Student Present.", MsgBoxStyle.OkOnly, "Class Attendance")
                Else
                    MsgBox(CStr(count) & " Students Present.", MsgBoxStyle.OkOnly, "Class Attendance")
                End If
            End If
        End If
    End Sub

    Private Sub LoadClAttend()
        ' Fills ClAttend for the fixed date 1/1/1900, then activates each day row whose date
        ' differs from ADate, so the last such row stays active.
        ClAttendTableAdapter.Fill(DB_ChkIn.ClAttend, oGlobal.ClID, #1/1/1900#)
        For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In AttendGrid.Rows
            If DateDiff(DateInterval.Day, CDate(ADate.Text), CDate(row.Cells("ADate").Value)) <> 0 Then
                AttendGrid.ActiveRow = row
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(row)
            End If
        Next
    End Sub

    Private Sub btnClassDatePrev_Click(sender As System.Object, e As System.EventArgs) Handles btnClassDatePrev.Click
        If IsDate(ADate.Text) Then
            ' Steps back one week, so 3/14 becomes 3/7, and the TextChanged handler then selects
            ' that day if it exists. Text that is not a date is ignored.
            ADate.Text = (CDate(ADate.Text).AddDays(-7)).ToShortDateString
        End If
    End Sub

    Private Sub btnClassDateNext_Click(sender As System.Object, e As System.EventArgs) Handles btnClassDateNext.Click
        If IsDate(ADate.Text) Then
            ADate.Text = (CDate(ADate.Text).AddDays(7)).ToShortDateString
        End If
    End Sub

    Private Sub btnAttendSave_Click(sender As System.Object, e As System.EventArgs) Handles btnAttendSave.Click
        Dim MyChkInMgr As New _chkinManager
        ' create all of the class attendance records
        For Each oChkIn In DB_ChkIn.ClRoster.Rows
            ' Only roster rows with Status 0 get a record, and each gets the same code taken from
            ' the Present combo, so "Absent" gives "A".
            If oChkIn.Status = 0 Then
                MyChkInMgr.setClAttend(oGlobal.SchID, oGlobal.ClID, oChkIn.StuID, oChkIn.AcctID, _
                                ADate.Text, Microsoft.VisualBasic.Left(Present.Text, 1))
            End If
        Next
        ' ClAttend1 is refilled so a new date appears in AttendGrid. The date is then matched by
        ' day difference rather than text, and the student grid is loaded directly.
        ClAttend1TableAdapter.Fill(DB_ChkIn.ClAttend1, oGlobal.ClID)
        For Each AttendRow As Infragistics.Win.UltraWinGrid.UltraGridRow In AttendGrid.Rows
            If DateDiff(DateInterval.Day, CDate(ADate.Text), CDate(AttendRow.Cells("ADate").Value)) = 0 Then
                ClAttendTableAdapter.Fill(DB_ChkIn.ClAttend, oGlobal.ClID, ADate.Text)
                StuAttendGrid.Visible = True
                AttendGrid.ActiveRow = AttendRow
                AttendGrid.ActiveRowScrollRegion.ScrollRowIntoView(AttendRow)
                Exit For
            End If
        Next
    End Sub

    Private Sub btnAttendMakeup_Click(sender As System.Object, e As System.EventArgs) Handles btnAttendMakeup.Click
        ' The date is passed before the modal dialog opens. After the dialog is disposed, the
        ' student grid is refilled to show any makeup changes.
        ClassMakeup.ADate = ADate.Text
        ClassMakeup.ShowDialog()
        ClassMakeup.Dispose()
        ClAttendTableAdapter.Fill(DB_ChkIn.ClAttend, oGlobal.ClID, ADate.Text)
    End Sub

    Private Sub btnSetAttendDate_Click(sender As System.Object, e As System.EventArgs) Handles btnSetAttendDate.Click
        ' Gives the most recent occurrence of weekday ClDayNo, today included. With today Thursday
        ' (4) and ClDayNo 2, DL is -2; with ClDayNo 5, DL is 1, which becomes -6, the previous
        ' Friday.
        Dim DL As Integer = ClDayNo - CInt(Today.DayOfWeek)
        If DL > 0 Then DL -= 7
        ADate.Text = Today.AddDays(DL).ToShortDateString
    End Sub

    Private Sub btnPrintClassAttend_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintClassAttend.Click
        PrintAttend.ShowDialog()
        ' Disposing the default instance means the next print opens a new dialog.
        PrintAttend.Dispose()
    End Sub
End Class

' Drives the main staff screen after login. It loads the hours types, the staff list and the
' signed-in staff member's hours rows through table adapters that share one connection string. For
' a chosen date it lists the day's classes. Picking a class, or pressing Edit on an hours row,
' fills the start and end date, hour, minute and AM/PM pickers, and GetHours turns those pickers
' into the StaffHours duration. btnSave_Click adds or updates the entry through _chkinManager, and
' Delete removes it there; both refill the hours grid, and a save then resets the fields through
' btnCancel_Click. The shared fields carry state between these handlers, so their order matters.
Imports SSChkIn.oGlobal
Public Class MainMenu
    ''' <summary>
    ''' Holds -1 for the administrator login (StaffID 0); otherwise it holds the StaffType column of
    ''' the signed-in staff row. It picks the default entry type and decides whether a class list is
    ''' shown.
    ''' </summary>
    Private StaffType As Integer
    ''' <summary>
    ''' Key of the hours row opened with Edit; btnSave_Click passes it to updateStaffHours.
    ''' </summary>
    Private HourID As Integer
    ''' <summary>
    ''' Entry length in fractional hours, for example 90 minutes gives 1.5; the Save button is
    ''' enabled only while this is above zero.
    ''' </summary>
    Private StaffHours As Single
    ''' <summary>
    ''' While True, a change to a start picker is copied to the matching end picker. Changing an end
    ''' picker clears the flag, and btnCancel_Click sets it back.
    ''' </summary>
    Private SameHr As Boolean = True
    Private SameMin As Boolean = True
    Private SameAmPm As Boolean = True

    Private Sub MainMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the login credentials and shows the login form again, so logging off returns to a
        ' fresh sign-in.
        Login.UsernameTextBox.Text = ""
        Login.PasswordTextBox.Text = ""
        Login.Show()
        Login.UsernameTextBox.Focus()
        Me.Dispose()
    End Sub

    Private Sub MainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fonts are scaled only when the factor is below 1. The two grids get their fonts set
        ' separately after the loop over the form's controls.
        If FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            Me.ClassGrid.Font = New Font(Me.ClassGrid.Font.Name, Me.ClassGrid.Font.Size * oGlobal.FontScale)
            Me.HoursGrid.Font = New Font(Me.HoursGrid.Font.Name, Me.HoursGrid.Font.Size * oGlobal.FontScale)
        End If
        If ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        Me.CenterToParent()
        Me.Text = "Student Staff Check In -V" & Application.ProductVersion
        StaffTableAdapter.Connection.ConnectionString = ConnectionString
        StaffHoursTypeTableAdapter.Connection.ConnectionString = ConnectionString
        StaffHoursTableAdapter.Connection.ConnectionString = ConnectionString
        StaffClassesTableAdapter.Connection.ConnectionString = ConnectionString
        ' StaffHoursType must be filled before SetHoursType runs, because it selects the combo
        ' item by SelectedValue. Staff must be filled before the loop below searches it.
        Me.StaffHoursTypeTableAdapter.Fill(Me.DB_ChkIn.StaffHoursType)
        Me.StaffTableAdapter.Fill(Me.DB_ChkIn.Staff)
        Me.StaffHoursTableAdapter.Fill(Me.DB_ChkIn.StaffHours, oGlobal.StaffID)
        ' Both minute lists hold "00" to "59", so a list index equals its minute value; later code
        ' sets SelectedIndex straight from a minute number.
        SMin.Items.Clear()
        EMin.Items.Clear()
        For x As Integer = 0 To 59
            SMin.Items.Add(x.ToString("00"))
            EMin.Items.Add(x.ToString("00"))
        Next x
        ' StaffID 0 is the administrator: it gets no default entry type, and the hours-entry
        ' pickers, buttons and hours grid are hidden.
        If oGlobal.StaffID = 0 Then
            Me.StaffName.Text = "Administrator"
            StaffType = -1
            SetHoursType(StaffType)
            Me.HoursType.Enabled = False
            Me.Label8.Visible = False
            Me.Label9.Visible = False
            Me.Label10.Visible = False
            Me.Label11.Visible = False
            Me.SDate.Visible = False
            Me.SHr.Visible = False
            Me.SMin.Visible = False
            Me.SAmPm.Visible = False
            Me.EDate.Visible = False
            Me.EHr.Visible = False
            Me.EMin.Visible = False
            Me.EAmPm.Visible = False
            Me.Hours.Visible = False
            Me.HoursComment.Visible = False
            Me.btnCancel.Visible = False
            Me.btnSave.Visible = False
            Me.HoursGrid.Visible = False
        Else
            ' Non-administrators cannot open Setup. Their name and StaffType come from the
            ' matching Staff row.
            MenuSetup.Enabled = False
            For Each AllStaff In DB_ChkIn.Staff.Rows
                If AllStaff.Item("StaffID") = oGlobal.StaffID Then
                    StaffName.Text = AllStaff.Item("StaffName")
                    StaffType = AllStaff.Item("StaffType")
                    SetHoursType(StaffType)
                    Exit For
                End If
            Next
        End If
        Me.ClassGrid.Visible = True
        ClassDate.Value = Now.Date
        SDate.Value = Now.Date
        EDate.Value = Now.Date
        ' Resets the entry fields to today with the current time and a zero duration.
        btnCancel_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Maps a staff type to the default entry type selected in the HoursType combo: 0 gives value
    ''' 2, 1 gives value 1, any other non-negative type gives value 6, and -1 clears the selection.
    ''' A change of selection raises HoursType_SelectedIndexChanged, which reloads the class list.
    ''' </summary>
    Private Sub SetHoursType(ByVal StaffType As Integer)

        Select Case StaffType
            Case -1 'admin
                Me.HoursType.SelectedIndex = -1
            Case 0 'Teacher
                Me.HoursType.SelectedValue = 2
            Case 1 'Assistant
                Me.HoursType.SelectedValue = 1
            Case Else
                Me.HoursType.SelectedValue = 6
        End Select

    End Sub

    Private Sub MenuSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSetup.Click
        Setup.ShowDialog()
        ' Setup is disposed after its dialog closes, so the next open starts from a new instance.
        Setup.Dispose()
    End Sub

    Private Sub MenuCheckIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCheckIn.Click
        StudentCheckIn.ShowDialog()
        StudentCheckIn.Dispose()
        Me.Show()
    End Sub

    Private Sub ClassDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassDate.ValueChanged
        SetHoursType(StaffType)
        ' Called directly because selecting the same entry type raises no event, yet the class
        ' list must still be refilled for the new date's weekday.
        HoursType_SelectedIndexChanged(sender, e)
        SDate.Value = ClassDate.Value
    End Sub

    Private Sub SDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SDate.ValueChanged
        ' A new start date moves the end date with it; an entry ending on a later day must have
        ' its end date set after the start date.
        EDate.Value = SDate.Value
    End Sub

    Private Sub ClassGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClassGrid.AfterRowActivate
        ' Turns the class's start text such as "9:30 AM" into picker values. The colon sits at
        ' position 2, Mid from 3 for 2 gives "30", Left gives "9" and Right gives "AM", so SHr
        ' takes index 8, SMin index 30 and SAmPm index 0.
        SDate.Value = ClassDate.Value
        EDate.Value = ClassDate.Value
        Dim MyRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        Dim TempStr1, TempStr2, TempStr3 As String
        MyRow = ClassGrid.ActiveRow
        TempStr3 = Strings.Right(MyRow.Cells("ClStart").Text, 2)
        TempStr2 = Strings.Mid(MyRow.Cells("ClStart").Text, InStr(MyRow.Cells("ClStart").Text, ":") + 1, 2)
        TempStr1 = Strings.Left(MyRow.Cells("ClStart").Text, InStr(MyRow.Cells("ClStart").Text, ":") - 1)

        ' The hour list is treated as 1 to 12 in order, so hour h is at index h - 1 and 12 is at
        ' index 11.
        If TempStr1 = "12" Then
            SHr.SelectedIndex = 11
        Else
            SHr.SelectedIndex = CInt(TempStr1) - 1
        End If
        SMin.SelectedIndex = TempStr2
        If TempStr3.ToUpper = "PM" Then
            SAmPm.SelectedIndex = 1
        Else
            SAmPm.SelectedIndex = 0
        End If

        TempStr3 = Strings.Right(MyRow.Cells("ClStop").Text, 2)
        TempStr2 = Strings.Mid(MyRow.Cells("ClStop").Text, InStr(MyRow.Cells("ClStop").Text, ":") + 1, 2)
        TempStr1 = Strings.Left(MyRow.Cells("ClStop").Text, InStr(MyRow.Cells("ClStop").Text, ":") - 1)
        If TempStr1 = "12" Then
            EHr.SelectedIndex = 11
        Else
            EHr.SelectedIndex = CInt(TempStr1) - 1
        End If
        EMin.SelectedIndex = TempStr2
        If TempStr3.ToUpper = "PM" Then
            EAmPm.SelectedIndex = 1
        Else
            EAmPm.SelectedIndex = 0
        End If

        MyRow = Nothing
        ' Set False after both pickers are filled, so later start changes leave the class's end
        ' time in place.
        SameHr = False
        SameMin = False
        SameAmPm = False
        Dim i As Integer
        Dim r As Integer
        ' ClLength holds minutes. For 90, DivRem gives 1 remainder 30, shown as "1:30", and
        ' StaffHours becomes 1.5.
        i = Math.DivRem(CInt(ClassGrid.ActiveRow.Cells("ClLength").Value), 60, r)
        Hours.Text = i.ToString & ":" & Strings.Format(r, "00")

        StaffHours = (ClassGrid.ActiveRow.Cells("ClLength").Value) / 60

        Dim xRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        xRow = Me.ClassGrid.ActiveRow
        ' Builds a fixed-width comment from type, level, room, day and start time, padded to 9, 4,
        ' 4 and 4 characters.
        HoursComment.Text = xRow.Cells("ClType").Text.PadRight(9) & _
                            xRow.Cells("ClLevel").Text.PadRight(4) & _
                            xRow.Cells("ClRoom").Text.PadRight(4) & _
                            xRow.Cells("ClDay").Text.PadRight(4) & _
                            xRow.Cells("ClStart").Text
        xRow = Nothing
        ' A class pick always makes a new entry, so the button returns to "Save" even after an
        ' Edit.
        btnSave.Text = "Save"
        If StaffHours > 0 Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If

    End Sub

    Private Sub ClassGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClassGrid.InitializeLayout

    End Sub

    Private Sub ClassGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ClassGrid.InitializeRow
        ' Fills the SType display cell from the StaffType column: "T" shows Teacher and anything
        ' else shows Assistant. This happens only for non-administrators, and not when entry type
        ' 3 is selected.
        If e.Row.IsDataRow Then
            If StaffType > -1 Then
                If Me.HoursType.SelectedValue <> 3 Then
                    If e.Row.Cells("StaffType").Value = "T" Then
                        e.Row.Cells("SType").Value = "Teacher"
                    Else
                        e.Row.Cells("SType").Value = "Assistant"
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub HoursGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles HoursGrid.ClickCellButton
        ' Edit loads a saved row back into the pickers. DivRem by 12 turns a 24-hour value into
        ' hour and AM/PM: 15 gives 1 remainder 3, so index 2 (hour 3) and PM; 0 gives remainder 0,
        ' so 12 AM; 12 gives 12 PM.
        If e.Cell.Column.Key = "Edit" Then
            SDate.Value = e.Cell.Row.Cells("SDate").Value
            EDate.Value = e.Cell.Row.Cells("EDate").Value
            Dim i As Integer
            Dim r As Integer
            i = Math.DivRem(SDate.Value.Hour, 12, r)
            If r = 12 Or r = 0 Then
                SHr.SelectedIndex = 11
            Else
                SHr.SelectedIndex = r - 1
            End If
            SMin.SelectedIndex = SDate.Value.Minute
            SAmPm.SelectedIndex = i
            i = Math.DivRem(EDate.Value.Hour, 12, r)
            If r = 12 Or r = 0 Then
                EHr.SelectedIndex = 11
            Else
                EHr.SelectedIndex = r - 1
            End If
            EMin.SelectedIndex = EDate.Value.Minute
            EAmPm.SelectedIndex = i

            StaffHours = e.Cell.Row.Cells("Hours").Value
            ' Splits fractional hours into hours and minutes. 2.75 gives 2 and 45, shown as
            ' "2:45"; the minutes are rounded when converted to Integer.
            Dim RealHours As Integer = Math.Truncate(StaffHours)
            Dim RealMinutes As Integer = (StaffHours - RealHours) * 60
            Me.Hours.Text = Format(RealHours, "#0:") & RealMinutes.ToString("00")
            ' The entry type is found by matching the row's Description text against the combo's
            ' display text.
            Me.HoursType.SelectedIndex = Me.HoursType.FindStringExact(e.Cell.Row.Cells("Description").Text)
            Me.HoursComment.Text = e.Cell.Row.Cells("Comment").Value
            HourID = e.Cell.Row.Cells("HourID").Value
            ' The grid stays disabled until btnCancel_Click, so no other row can be picked while
            ' HourID is set. The "Update" caption is what tells btnSave_Click to update instead of
            ' add.
            HoursGrid.Enabled = False
            btnSave.Text = "Update"
            If StaffHours > 0 Then
                btnSave.Enabled = True
            Else
                btnSave.Enabled = False
            End If
        ElseIf e.Cell.Column.Key = "Delete" Then
            Dim response As Short
            ' Asks for confirmation, then deletes by HourID and refills the grid for the current
            ' staff member.
            response = MsgBox("Delete Hours Entry:" & Chr(13) & e.Cell.Row.Cells("SDate").Value & "  " & e.Cell.Row.Cells("Comment").Value, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If response = MsgBoxResult.Yes Then

                Dim xMan As New _chkinManager
                With xMan
                    .deleteStaffHours(e.Cell.Row.Cells("HourID").Value)
                End With
                xMan = Nothing
                StaffHoursTableAdapter.Fill(Me.DB_ChkIn.StaffHours, oGlobal.StaffID)
            End If
        End If
    End Sub

    Private Sub HoursGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles HoursGrid.InitializeLayout

    End Sub

    Private Sub HoursGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles HoursGrid.InitializeRow
        If e.Row.IsDataRow Then
            ' Builds display text. Hours 1.5 becomes "1:30". The "h:mm t" format shows times with
            ' a single-letter designator, such as "3:05 P".
            Dim Num As Integer = Math.Truncate(e.Row.Cells("Hours").Value)
            Dim Mins As Integer = (e.Row.Cells("Hours").Value - Num) * 60
            e.Row.Cells("HoursD").Value = Format(Num, "#0:") & Format(Mins, "00")
            e.Row.Cells("Start").Value = Format(e.Row.Cells("SDate").Value, "h:mm t")
            e.Row.Cells("End").Value = Format(e.Row.Cells("EDate").Value, "h:mm t")
        End If
    End Sub

    ''' <summary>
    ''' Builds start and end date-times from the picker texts; if either text does not parse, that
    ''' side falls back to the current time. The minute difference sets StaffHours and the Hours
    ''' text. Zero or negative minutes, for example an end before the start, give 0, "0:00" and a
    ''' disabled Save.
    ''' </summary>
    Private Sub GetHours()
        Dim AnSDate, AnEDate As DateTime
        AnSDate = Now
        AnEDate = Now
        If IsDate(SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & SAmPm.Text) Then AnSDate = SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & SAmPm.Text
        If IsDate(EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & EAmPm.Text) Then AnEDate = EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & EAmPm.Text
        Dim NumMin As Integer = DateDiff(DateInterval.Minute, AnSDate, AnEDate)
        If NumMin > 0 Then
            StaffHours = NumMin / 60
            ' Integer division keeps whole hours and Mod keeps the remainder: 90 minutes gives
            ' "1:30".
            Dim RWholeHours As Integer = NumMin \ 60
            Dim RMinutes As Integer = NumMin Mod 60
            Hours.Text = Format(RWholeHours, "#0:") & Format(RMinutes, "00")
            btnSave.Enabled = True
        Else
            StaffHours = 0
            Hours.Text = "0:00"
            btnSave.Enabled = False
        End If

    End Sub

    Private Sub Hours_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hours.GotFocus
        ' Recomputes from the pickers first, so the box shows the current span before the user
        ' types over it.
        GetHours()
        Me.Hours.SelectAll()

    End Sub

    Private Sub Hours_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Hours.KeyPress
        ' Allows only digits, backspace and colon; any other key is replaced by Chr(0) and so not
        ' entered.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = ":") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Normalises a typed duration and moves the end pickers to start plus that duration. Running
    ''' Replace twice collapses up to four colons into one. A bare number is read as hours ("45"
    ''' becomes "45:00"), and an empty box becomes ":00", so it is zero.
    ''' </summary>
    Private Sub Hours_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hours.LostFocus
        Dim tlen As Integer = 0
        Dim h As Integer = 0
        Dim m As Integer = 0
        StaffHours = 0
        Hours.Text = Hours.Text.Replace("::", ":")
        Hours.Text = Hours.Text.Replace("::", ":")
        If InStr(1, Hours.Text, ":") = 0 Then Hours.Text = Hours.Text & ":"

        If Hours.Text.Substring(Hours.TextLength - 1) = ":" Then Hours.Text = Hours.Text & "00"

        tlen = InStr(Hours.Text, ":")
        If tlen > 1 Then
            h = Hours.Text.Substring(0, tlen - 1)
        Else
            h = 0
        End If
        ' Minutes past 59 carry into hours: "1:90" gives 150 minutes, shown as "2:30", and
        ' StaffHours becomes 2.5.
        m = Val(Hours.Text.Substring(tlen))
        m = m + h * 60
        h = m \ 60
        m = m Mod 60
        Hours.Text = Format(h, "#0") & ":" & Format(m, "00")
        StaffHours = h + m / 60
        ' The end is computed by DateAdd, so it can pass midnight: 11:00 PM plus 2:00 gives 1:00
        ' AM and EDate moves to the next day. Setting the end pickers also runs GetHours and
        ' clears the Same flags.
        Dim dt As DateTime = DateAdd(DateInterval.Minute, h * 60 + m, CDate(SDate.Text & " " & SHr.Text & ":" & SMin.Text.PadRight(3) & SAmPm.Text))
        Dim r As Integer
        Dim i As Integer = Math.DivRem(dt.Hour, 12, r)
        If r = 12 Or r = 0 Then
            EHr.SelectedIndex = 11
        Else
            EHr.SelectedIndex = r - 1
        End If
        EMin.SelectedIndex = dt.Minute
        EAmPm.SelectedIndex = i
        EDate.Value = dt

        If StaffHours > 0 Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If
    End Sub

    Private Sub HoursComment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursComment.GotFocus
        HoursComment.SelectAll()

    End Sub

    ''' <summary>
    ''' Shows both attendance buttons, then resets start and end to the current time whenever a type
    ''' is selected, so the span starts at zero.
    ''' </summary>
    Private Sub HoursType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoursType.SelectedIndexChanged
        btnPrintAttendance.Visible = True
        btnRecordAttendance.Visible = True
        btnPrintAttendance.Enabled = True
        btnRecordAttendance.Enabled = True
        Dim i As Integer
        Dim r As Integer
        If Me.HoursType.SelectedIndex > -1 Then
            i = Math.DivRem(Now.Hour, 12, r)
            If r = 12 Or r = 0 Then
                SHr.SelectedIndex = 11
            Else
                SHr.SelectedIndex = r - 1
            End If
            SMin.SelectedIndex = Now.Minute
            SAmPm.SelectedIndex = i
            EHr.SelectedIndex = SHr.SelectedIndex
            EMin.SelectedIndex = SMin.SelectedIndex
            EAmPm.SelectedIndex = SAmPm.SelectedIndex
        End If
        ' Types 1 and 2 list this staff member's classes for the date's weekday, where Monday is 1
        ' and Sunday is 7. Type 3 uses FillAll and hides the SType and ClTchID columns.
        If Me.HoursType.SelectedValue = 1 Or Me.HoursType.SelectedValue = 2 Then
            Me.StaffClassesTableAdapter.Fill(Me.DB_ChkIn.StaffClasses, oGlobal.StaffID, Weekday(ClassDate.Value, FirstDayOfWeek.Monday))
            ClassGrid.DisplayLayout.Bands(0).Columns("SType").Hidden = False
            Me.ClassGrid.Visible = True
            ' With no classes there is nothing to pick or take attendance for, so the duration is
            ' cleared and the buttons are disabled.
            If Me.ClassGrid.Rows.Count = 0 Then
                Me.Hours.Text = "0:00"
                Me.HoursComment.Text = ""
                StaffHours = 0
                btnSave.Enabled = False
                btnPrintAttendance.Enabled = False
                btnRecordAttendance.Enabled = False
                Exit Sub
            End If
        ElseIf Me.HoursType.SelectedValue = 3 Then
            Me.StaffClassesTableAdapter.FillAll(Me.DB_ChkIn.StaffClasses, oGlobal.StaffID, Weekday(ClassDate.Value, FirstDayOfWeek.Monday))
            ClassGrid.DisplayLayout.Bands(0).Columns("SType").Hidden = True
            ClassGrid.DisplayLayout.Bands(0).Columns("ClTchID").Hidden = True
            Me.ClassGrid.Visible = True
            If Me.ClassGrid.Rows.Count = 0 Then
                Me.Hours.Text = "0:00"
                Me.HoursComment.Text = ""
                StaffHours = 0
                btnSave.Enabled = False
                btnPrintAttendance.Enabled = False
                btnRecordAttendance.Enabled = False
                Exit Sub
            End If
        Else
            ' For other types, the administrator sees FillAll with staff -1, while other staff get
            ' no class grid and no attendance buttons.
            If StaffType = -1 Then
                Me.StaffClassesTableAdapter.FillAll(Me.DB_ChkIn.StaffClasses, -1, Weekday(ClassDate.Value, FirstDayOfWeek.Monday))
                ClassGrid.DisplayLayout.Bands(0).Columns("SType").Hidden = True
                ClassGrid.DisplayLayout.Bands(0).Columns("ClTchID").Hidden = True
                Me.ClassGrid.Visible = True
            Else
                Me.ClassGrid.Visible = False
                btnPrintAttendance.Visible = False
                btnRecordAttendance.Visible = False
                StaffHours = 0
                Hours.Text = "0:00"
                HoursComment.Text = ""
                btnSave.Enabled = False
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim i As Integer
        Dim r As Integer
        ' Makes the newest hours row active and scrolls it into view.
        If HoursGrid.Rows.Count > 0 Then
            HoursGrid.ActiveRow = HoursGrid.Rows(HoursGrid.Rows.Count - 1)
            HoursGrid.ActiveRowScrollRegion.ScrollRowIntoView(HoursGrid.ActiveRow)
        End If
        SDate.Value = ClassDate.Value
        EDate.Value = ClassDate.Value
        i = Math.DivRem(Now.Hour, 12, r)
        If r = 12 Or r = 0 Then
            SHr.SelectedIndex = 11
        Else
            SHr.SelectedIndex = r - 1
        End If
        SMin.SelectedIndex = Now.Minute
        SAmPm.SelectedIndex = i
        EHr.SelectedIndex = SHr.SelectedIndex
        EMin.SelectedIndex = SMin.SelectedIndex
        EAmPm.SelectedIndex = SAmPm.SelectedIndex

        ' The flags are reset only after the end pickers are set, because those assignments raise
        ' the end handlers, which clear the flags.
        SameHr = True
        SameMin = True
        SameAmPm = True

        StaffHours = 0
        Hours.Text = "0:00"
        HoursComment.Text = ""
        ' Re-enables the hours grid locked by Edit; the "Save" caption makes the next save add a
        ' new row.
        HoursGrid.Enabled = True
        btnSave.Enabled = False
        btnSave.Text = "Save"

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim xMan As New _chkinManager() 'Initialize data module
        ' Rejects a save with no entry type, because the type's value is stored with the hours.
        If Me.HoursType.SelectedIndex < 0 Or Me.HoursType.SelectedIndex >= Me.HoursType.Items.Count Then
            MsgBox("Please select an entry" & vbCr & "from the 'Entry Type' dropdown", MsgBoxStyle.Information, "Save Hours Entry")
            Exit Sub
        End If
        ' StaffHours is recomputed from the pickers here, so a duration typed into Hours counts
        ' only through the end time set by Hours_LostFocus.
        GetHours()
        If StaffHours > 0 Then
            Dim AnSDate, AnEDate As DateTime
            AnSDate = Now
            AnEDate = Now
            If IsDate(SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & SAmPm.Text) Then AnSDate = SDate.Text & " " & SHr.Text & ":" & SMin.Text & " " & SAmPm.Text
            If IsDate(EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & EAmPm.Text) Then AnEDate = EDate.Text & " " & EHr.Text & ":" & EMin.Text & " " & EAmPm.Text
            ' The button caption set by Edit or by a reset decides between adding a row and
            ' updating the row in HourID.
            If btnSave.Text = "Save" Then
                xMan.addStaffHours(oGlobal.SchID, oGlobal.StaffID, AnSDate, AnEDate, StaffHours, HoursType.SelectedValue, HoursComment.Text)
            Else
                xMan.updateStaffHours(HourID, AnSDate, AnEDate, StaffHours, HoursType.SelectedValue, HoursComment.Text)
            End If
            Me.StaffHoursTableAdapter.Fill(Me.DB_ChkIn.StaffHours, oGlobal.StaffID)
            ' Refills the grid, then resets the fields for a new entry.
            btnCancel_Click(sender, e)
        Else
            MsgBox("Hours value cannot be zero.", MsgBoxStyle.Information, "Save/Update Staff Hours")
            Me.Hours.Focus()
        End If
        xMan = Nothing
    End Sub

    Private Sub btnLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogOff.Click
        Me.Close()
    End Sub


    Private Sub btnPrintAttendance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintAttendance.Click
        If ClassGrid.Rows.Count > 0 Then
            ' Stores the active class's ID in the shared ClID and copies its details to the print
            ' form before showing it.
            oGlobal.ClID = ClassGrid.ActiveRow.Cells("ClID").Value
            With PrintAttendSheets
                .ClType.Text = ClassGrid.ActiveRow.Cells("ClType").Value
                .ClDay.Text = ClassGrid.ActiveRow.Cells("ClDay").Value
                .ClStart.Text = ClassGrid.ActiveRow.Cells("ClStart").Value
                .ClDescription.Text = ClassGrid.ActiveRow.Cells("ClDescription").Value
            End With
            PrintAttendSheets.ShowDialog()
            PrintAttendSheets.Dispose()
        End If
    End Sub

    Private Sub btnRecordAttendance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRecordAttendance.Click
        If ClassGrid.Rows.Count > 0 Then
            oGlobal.ClID = ClassGrid.ActiveRow.Cells("ClID").Value
            With RecordAttendance
                .ClType.Text = ClassGrid.ActiveRow.Cells("ClType").Value
                .ClLevel.Text = ClassGrid.ActiveRow.Cells("ClLevel").Value
                .ClRoom.Text = ClassGrid.ActiveRow.Cells("ClRoom").Value
                .ClDay.Text = ClassGrid.ActiveRow.Cells("ClDay").Value
                .ClStart.Text = ClassGrid.ActiveRow.Cells("ClStart").Value
                .ClDescription.Text = ClassGrid.ActiveRow.Cells("ClDescription").Value
                .ClDayNo = ClassGrid.ActiveRow.Cells("ClDayNo").Value
            End With
            ' The main form is hidden while attendance is recorded and shown again when that
            ' dialog closes.
            Me.Hide()
            RecordAttendance.ShowDialog()
            Me.Show()
            RecordAttendance.Dispose()
        End If
    End Sub

    Private Sub SHr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SHr.LostFocus
        If IsNumeric(SHr.Text) = False Then
            ' A non-numeric or out-of-range typed hour falls back to the current hour's index: at
            ' 15:00, (15 + 11) Mod 12 gives 2, which is hour 3; at midnight or noon it gives 11,
            ' which is hour 12.
            SHr.SelectedIndex = (Now.Hour + 11) Mod 12
        ElseIf CInt(SHr.Text) < 1 Or CInt(SHr.Text) > 12 Then
            SHr.SelectedIndex = (Now.Hour + 11) Mod 12
        End If
    End Sub

    Private Sub SHr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SHr.SelectedIndexChanged
        ' Mirrors the start hour into the end hour until the end hour has been changed on its own,
        ' then recomputes the duration.
        If SameHr = True Then
            EHr.SelectedIndex = SHr.SelectedIndex
        End If
        GetHours()
    End Sub

    Private Sub SMin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SMin.LostFocus
        If IsNumeric(SMin.Text) = False Then
            ' Since minute indexes equal minute values, the current minute can be used directly as
            ' the fallback.
            SMin.SelectedIndex = Now.Minute
        ElseIf CInt(SMin.Text) < 0 Or CInt(SMin.Text) > 59 Then
            SMin.SelectedIndex = Now.Minute
        End If
    End Sub

    Private Sub SMin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SMin.SelectedIndexChanged
        If SameMin = True Then
            EMin.SelectedIndex = SMin.SelectedIndex
        End If
        GetHours()
    End Sub

    Private Sub SAmPm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SAmPm.LostFocus
        If SAmPm.SelectedIndex < 0 Or SAmPm.SelectedIndex > 1 Then
            ' Integer division of the hour by 12 gives 0 before noon and 1 from noon on.
            SAmPm.SelectedIndex = Now.Hour \ 12
        End If
    End Sub

    Private Sub SAmPm_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SAmPm.SelectedIndexChanged
        If SameAmPm = True Then
            EAmPm.SelectedIndex = SAmPm.SelectedIndex
        End If
        GetHours()
    End Sub

    Private Sub EHr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EHr.LostFocus
        If IsNumeric(EHr.Text) = False Then
            EHr.SelectedIndex = (Now.Hour + 11) Mod 12
        ElseIf CInt(EHr.Text) < 1 Or CInt(EHr.Text) > 12 Then
            EHr.SelectedIndex = (Now.Hour + 11) Mod 12
        End If
    End Sub

    Private Sub EHr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EHr.SelectedIndexChanged
        GetHours()
        ' Recomputes, then stops start-hour changes from overwriting this end hour.
        SameHr = False
    End Sub

    Private Sub EMin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMin.LostFocus
        If IsNumeric(EMin.Text) = False Then
            EMin.SelectedIndex = Now.Minute
        ElseIf CInt(EMin.Text) < 0 Or CInt(EMin.Text) > 59 Then
            EMin.SelectedIndex = Now.Minute
        End If
    End Sub

    Private Sub EMin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMin.SelectedIndexChanged
        GetHours()
        ' Recomputes, then stops start-minute changes from overwriting this end minute.
        SameMin = False
    End Sub

    Private Sub EAmPm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EAmPm.LostFocus
        If EAmPm.SelectedIndex < 0 Or EAmPm.SelectedIndex > 1 Then
            EAmPm.SelectedIndex = Now.Hour \ 12
        End If
    End Sub

    Private Sub EAmPm_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EAmPm.SelectedIndexChanged
        GetHours()
        ' Recomputes, then stops start AM/PM changes from overwriting this end value.
        SameAmPm = False
    End Sub
End Class

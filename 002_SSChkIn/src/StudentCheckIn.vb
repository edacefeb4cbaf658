' Runs a check-in station that reads student scan keys and records class attendance for the
' session. Settings from the first SChkIn row decide whether each class has a check-in window and
' how many minutes count as early or absent, and whether scans come from a serial port or are
' typed into ScanKey and ended with Enter. Each scan goes through GotScanKey, which finds the
' student's classes for the selected weekday, writes attendance and a log row, and then the log
' grid is refilled. Timer1 runs TimedAttendance to mark absences. Every handler that processes
' scans, prints or changes the date turns the timer off first, and only some paths turn it back
' on.
Imports SKCLNET
Public Class StudentCheckIn
    ''' <summary>
    ''' When True, a scan counts only inside each class's window, from ChkInAllowed minutes before
    ''' its start until its stop time. When False, a scan records attendance for every class the
    ''' student has that day.
    ''' </summary>
    Private ChkInEachClass As Boolean
    Private ChkInAllowed As Integer
    ''' <summary>
    ''' Minutes after a class start beyond which TimedAttendance marks students who have no
    ''' attendance as absent.
    ''' </summary>
    Private AbsentAfter As Integer
    ''' <summary>
    ''' The value "USB" means no serial reading is started, so scans must arrive as keystrokes in
    ''' ScanKey.
    ''' </summary>
    Private ComPort As String

    Private Sub StudentCheckIn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The timer is stopped and the port is closed here, which also ends the polling loop in
        ' ReadCommScanner when the form is closed by means other than Cancel.
        Timer1.Enabled = False
        If CommPort.IsOpen = True Then
            CommPort.Close()
        End If
    End Sub

    Private Sub StudentCheckIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Fonts are only scaled down, never up. Each font is rebuilt with the same name and a
        ' scaled size, for example size 10 at scale 0.8 gives 8.
        If oGlobal.FontScale < 1.0 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            ChkInGrid.Font = New Font(ChkInGrid.Font.Name, ChkInGrid.Font.Size * oGlobal.FontScale)
        End If

        If oGlobal.ScreenSize <> 1.0 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        CenterToParent()
        Me.Text = "Student Check In -V" & Application.ProductVersion

        SChkInLogTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        SChkInTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        StuClassTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        ClassesTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        SChkInTableAdapter.Fill(DB_ChkIn.SChkIn)
        ' Item(0) requires at least one settings row. Only the first row is read, and
        ' ReadCommScanner reads its port settings from the same row.
        With DB_ChkIn.SChkIn.Item(0)
            ChkInEachClass = .EachClass
            ChkInAllowed = .PriorTo
            AbsentAfter = .AbsentAfter
            ComPort = .ComPort
        End With

        SessionName.Text = oGlobal.SessionName
        ChkInDate.Value = Now.Date()
        ' The form is shown before the serial loop starts because ReadCommScanner does not return
        ' while the port stays open.
        Me.Show()

        MainMenu.Hide()

        If ComPort <> "USB" Then
            ReadCommScanner()
        End If
    End Sub

    Private Sub ChkInDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkInDate.CloseUp
        ' A day difference of 0 means the picked date is today. Scanning and the absence timer
        ' resume only then.
        If DateDiff("d", Now.Date, ChkInDate.Value) = 0 Then
            ScanKey.Focus()
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub ChkInDate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkInDate.DropDown
        Timer1.Enabled = False
    End Sub

    Private Sub ChkInDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkInDate.ValueChanged

        ' The timer is stopped for every date change and restarted only for today. Past or future
        ' dates are view-only, so ScanKey is disabled for them.
        Timer1.Enabled = False

        ChkInGrid.Text = oGlobal.SessionName & " - Student Check In Log for " & ChkInDate.Text

        If DateDiff("d", Now, ChkInDate.Value) = 0 Then
            ScanKey.Enabled = True
            Timer1.Enabled = True
        Else
            ScanKey.Enabled = False
        End If
        ' The log is filled for the picked date. The last row is then made active and scrolled
        ' into view so the latest entry shows.
        SChkInLogTableAdapter.Fill(DB_ChkIn.SChkInLog, ChkInDate.Value.Date)
        If ChkInGrid.Rows.Count > 0 Then
            ChkInGrid.ActiveRow = ChkInGrid.Rows(ChkInGrid.Rows.Count() - 1)
            ChkInGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChkInGrid.ActiveRow)
        End If

    End Sub

    Private Sub ChkInGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ChkInGrid.InitializeLayout
    End Sub

    Private Sub ChkInGrid_InitializePrint(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelablePrintEventArgs) Handles ChkInGrid.InitializePrint
        ' FitWidthToPages = 1 scales the grid so all columns fit on one page width.
        ' InitializePrintPreview sets the same layout, so the two should be changed together.
        e.DefaultLogicalPageLayoutInfo.FitWidthToPages = 1
        e.DefaultLogicalPageLayoutInfo.PageHeader = ControlChars.Tab & oGlobal.SessionName & " - Student Check In Log" & ControlChars.Tab & "Date: " & ChkInDate.Text
        e.DefaultLogicalPageLayoutInfo.PageHeaderHeight = 30
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageHeaderBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid

        e.DefaultLogicalPageLayoutInfo.PageFooter = ""
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 30
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageFooterBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid

        e.DefaultLogicalPageLayoutInfo.ClippingOverride = Infragistics.Win.UltraWinGrid.ClippingOverride.No
    End Sub

    Private Sub ChkInGrid_InitializePrintPreview(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CancelablePrintPreviewEventArgs) Handles ChkInGrid.InitializePrintPreview
        ' Same header, footer and clipping settings as InitializePrint, so the preview matches the
        ' printout.
        e.DefaultLogicalPageLayoutInfo.FitWidthToPages = 1
        e.DefaultLogicalPageLayoutInfo.PageHeader = ControlChars.Tab & oGlobal.SessionName & " - Student Check In Log" & ControlChars.Tab & "Date: " & ChkInDate.Text
        e.DefaultLogicalPageLayoutInfo.PageHeaderHeight = 30
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        e.DefaultLogicalPageLayoutInfo.PageHeaderAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageHeaderBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid

        e.DefaultLogicalPageLayoutInfo.PageFooter = ""
        e.DefaultLogicalPageLayoutInfo.PageFooterHeight = 30
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        e.DefaultLogicalPageLayoutInfo.PageFooterAppearance.FontData.SizeInPoints = 10
        e.DefaultLogicalPageLayoutInfo.PageFooterBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid

        e.DefaultLogicalPageLayoutInfo.ClippingOverride = Infragistics.Win.UltraWinGrid.ClippingOverride.No
    End Sub

    Private Sub ChkInGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ChkInGrid.InitializeRow
        ' Name and class are looked up for each data row as it is bound. A StuID of 0 gets a fixed
        ' text instead of a student lookup.
        If e.Row.IsDataRow Then
            Dim ciM As New _chkinManager
            If e.Row.Cells("StuID").Value = 0 Then
                e.Row.Cells("StuName").Value = "ScanKey Not Found"
            Else
                e.Row.Cells("StuName").Value = ciM.getStudentName(e.Row.Cells("StuID").Value)
            End If
            e.Row.Cells("Class").Value = getClassName(e.Row.Cells("ClID").Value)
        End If
    End Sub

    Private Function getClassName(ByVal ClID As Integer) As String
        ' The result is "No Class" for any ClID of 0 or less, which covers log rows written with
        ' ClID 0 when a student has no classes. Larger IDs are joined into the query text. This is
        ' an Integer, so only digits reach the SQL.
        Dim ClName As String = "No Class"
        If ClID > 0 Then
            ClName = __DataBaseCore.ExecScalarStr("SELECT ClType+' '+ClLevel+' '+ClDay+' '+ClStart AS ClName FROM Class WHERE ClID=" & ClID)
        End If
        Return ClName
    End Function

    Private Function EnterAttendance(ByVal StuID As Integer, ByVal AcctID As Integer, ByVal ClID As Integer, ByVal Present As String) As Integer
        Dim ciM As New _chkinManager
        Dim ReturnCode As Integer
        ' A student whose status is not 0 gets 2 without any attendance being written. Otherwise
        ' the result comes from addClAttend. GotScanKey logs the scan when the result is below 2,
        ' and TimedAttendance logs only when it is 0.
        If ciM.getStudentStatus(StuID) = 0 Then
            ReturnCode = ciM.addClAttend(oGlobal.SchID, ClID, StuID, AcctID, ChkInDate.Value, Present)
        Else
            ReturnCode = 2
        End If
        Return ReturnCode
    End Function

    Private Sub GotScanKey()
        Dim ciM As New _chkinManager
        Dim AttendanceCode As Integer
        Dim ClAttend As String
        Dim ClAttendDesc As String
        Dim CurrentDayNo As Integer
        Dim StuID As Integer = 0
        Dim AcctID As Integer = 0
        Dim StuName As String = ""
        Dim CurTime = Now()

        ' getStudentfromScanKey returns the student ID and fills StuName and AcctID by reference.
        ' An ID of 0 means no match, and in that case nothing is logged.
        StuID = ciM.getStudentfromScanKey(ScanKey.Text, StuName, AcctID)

        If StuID = 0 Then
            ChkInStatus.Student.Text = "ScanKey: " & ScanKey.Text
            ChkInStatus.Message.Text = "ScanKey not found in Student Table."
            ChkInStatus.ShowDialog()
            Exit Sub
        End If

        StuClassTableAdapter.Fill(DB_ChkIn.StuClass, StuID)
        ' A student with no class rows is logged with ClID 0, class time "0000" and a fixed
        ' message, then the method returns.
        If DB_ChkIn.StuClass.Rows.Count = 0 Then
            ChkInStatus.Student.Text = StuName
            ChkInStatus.Message.Text = "Not registered for classes."
            ChkInStatus.ShowDialog()
            ciM.addSChkInLog(DateValue(CurTime), CurTime, ScanKey.Text, StuID, 0, "0000", "Student has no classes today")
            Exit Sub
        End If

        ' ClDayNo numbers Monday as 1 through Sunday as 7, as the class setup stores it.
        CurrentDayNo = Weekday(ChkInDate.Value, FirstDayOfWeek.Monday)
        'AttendanceCode: 0=no classes for this day
        ' 1 = Attendance entered
        ' 2=too early to check in
        ' 3=too late to check in
        AttendanceCode = 0
        ' Code 1 overrides everything. Codes 2 and 3 are set only while the code is still 0, so
        ' the first reason found among the day's classes is the one shown. Code 1 also hides any
        ' message, even when EnterAttendance returns 2 and nothing is logged.
        For Each oRow In DB_ChkIn.StuClass.Rows
            If oRow.item("ClDayNo") = CurrentDayNo Then
                If ChkInEachClass Then
                    ' Minutes from now to the class start must be below ChkInAllowed. For example,
                    ' with ChkInAllowed 15 and a start at 18:00, a scan at 17:50 gives 10, which
                    ' is inside the window and Present. A scan at 17:30 gives 30, which is too
                    ' early (code 2). A scan at 18:10 gives -10, which is inside the window and
                    ' Late.
                    If DateDiff("n", TimeValue(CurTime), oRow.item("ClStart")) < ChkInAllowed Then
                        If DateDiff(DateInterval.Minute, TimeValue(CurTime), oRow.item("ClStart")) >= 0 Then
                            ClAttend = "P"
                            ClAttendDesc = "Present"
                        Else
                            ClAttend = "L"
                            ClAttendDesc = "Late"
                        End If
                        ' The class must not have stopped. For a class that stops at 19:00, a scan
                        ' at 18:10 gives 50, so attendance is entered. A scan at 19:05 gives -5,
                        ' which sets code 3 if no other class has set a code.
                        If DateDiff("n", TimeValue(CurTime), oRow.item("ClStop")) > 0 Then
                            AttendanceCode = 1
                            If EnterAttendance(StuID, AcctID, oRow.item("CLID"), ClAttend) < 2 Then
                                ciM.addSChkInLog(DateValue(CurTime), CurTime, ScanKey.Text, StuID, oRow.item("ClID"), oRow.item("ClTime"), ClAttendDesc)
                            End If
                        Else
                            If AttendanceCode = 0 Then
                                AttendanceCode = 3
                            End If
                        End If
                    Else
                        If AttendanceCode = 0 Then
                            AttendanceCode = 2
                        End If
                    End If
                Else
                    ' Without per-class windows, every class on this weekday is entered as Present
                    ' when its start is still ahead or exactly now, and as Late once it has
                    ' passed. The stop time is not checked.
                    AttendanceCode = 1
                    If DateDiff(DateInterval.Minute, TimeValue(CurTime), oRow.item("ClStart")) >= 0 Then
                        ClAttend = "P"
                        ClAttendDesc = "Present"
                    Else
                        ClAttend = "L"
                        ClAttendDesc = "Late"
                    End If
                    If EnterAttendance(StuID, AcctID, oRow.item("ClID"), ClAttend) < 2 Then
                        ciM.addSChkInLog(DateValue(CurTime), CurTime, ScanKey.Text, StuID, oRow.item("ClID"), oRow.item("ClTime"), ClAttendDesc)
                    End If
                End If
            End If
        Next

        If AttendanceCode = 0 Then
            ChkInStatus.Student.Text = StuName
            ChkInStatus.Message.Text = "You have no classes today."
            ChkInStatus.ShowDialog()
        ElseIf AttendanceCode = 2 Then
            ChkInStatus.Student.Text = StuName
            ChkInStatus.Message.Text = "You can check-in " & ChkInAllowed & " minutes prior to class."
            ChkInStatus.ShowDialog()
        ElseIf AttendanceCode = 3 Then
            'All classes have already ended
            ChkInStatus.Student.Text = StuName
            ChkInStatus.Message.Text = "Class has ended."
            ChkInStatus.ShowDialog()
        End If
    End Sub

    Private Sub ScanKey_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScanKey.GotFocus
        ' Selecting all the text lets the next scan replace whatever is in the box.
        ScanKey.SelectionStart = 0
        ScanKey.SelectionLength = ScanKey.Text.Length
    End Sub

    Private Sub ScanKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ScanKey.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The timer is paused so TimedAttendance does not run while a scan is processed. It is
            ' restarted after the log is refreshed.
            Timer1.Enabled = False
            GotScanKey()
            SChkInLogTableAdapter.Fill(DB_ChkIn.SChkInLog, ChkInDate.Value)
            If ChkInGrid.Rows.Count > 0 Then
                ChkInGrid.ActiveRow = ChkInGrid.Rows(ChkInGrid.Rows.Count() - 1)
                ChkInGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChkInGrid.ActiveRow)
            End If
            Timer1.Enabled = True
            ScanKey.Text = ""
            ScanKey.SelectionStart = 0
            ScanKey.SelectionLength = ScanKey.TextLength
            ScanKey.Focus()
        End If
    End Sub

    Private Sub ScanKey_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ScanKey.KeyPress
        ' Only digits and backspace are kept. Other characters are replaced with the null char,
        ' which stops them from being entered. Enter is handled in KeyDown, before this event.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = vbBack) Then
            e.KeyChar = ControlChars.NullChar
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is turned off for the run so no further tick starts TimedAttendance before
        ' this one has finished. The run can be re-entered through DoEvents in the serial loop.
        Timer1.Enabled = False
        TimedAttendance()
        Timer1.Enabled = True
        ScanKey.Text = ""
        ScanKey.SelectionStart = 0
        ScanKey.SelectionLength = ScanKey.TextLength
        ScanKey.Focus()
    End Sub

    Private Sub ReadCommScanner()

        If Not CommPort.IsOpen Then
            ' Port name, speed, framing and flow control all come from the first settings row. The
            ' port is opened only if it is not already open.
            CommPort.PortName = DB_ChkIn.SChkIn(0).ComPort
            CommPort.BaudRate = DB_ChkIn.SChkIn(0).BaudRate
            CommPort.Parity = DB_ChkIn.SChkIn(0).Parity
            CommPort.DataBits = DB_ChkIn.SChkIn(0).DataBits
            CommPort.StopBits = DB_ChkIn.SChkIn(0).StopBits
            CommPort.Handshake = DB_ChkIn.SChkIn(0).FlowControl
            CommPort.Open()
        End If

        Dim SerialBuf As String = ""
        ' The inner loop polls the port until it is closed. DoEvents lets button, timer and
        ' closing events run between polls, which is how Cancel or FormClosing end the loop. Any
        ' exception shows a message, closes the port and leaves both loops, so serial reading
        ' stops for the rest of this form's life.
        Do
            Try
                Do
                    If CommPort.BytesToRead > 0 Then
                        SerialBuf &= CommPort.ReadExisting
                    End If
                    ' A scan may arrive in several reads, so characters are collected until the
                    ' scanner's terminator (a control character) has been received.
                    If SerialBuf.Length > 0 AndAlso Char.IsControl(SerialBuf(SerialBuf.Length - 1)) Then
                        ScanKey.Text = SerialBuf
                        SerialBuf = ""
                        ' The last character read is dropped as the scanner's terminator. For
                        ' example, a read of "12345" plus one terminator character leaves "12345"
                        ' in the box. The buffer holds at least one character here, so the
                        ' length never goes below 0.
                        ScanKey.Text = Microsoft.VisualBasic.Left(ScanKey.Text, ScanKey.Text.Length - 1)
                        GotScanKey()
                        ScanKey.Text = ""
                        ' The log is refilled after each serial scan, the same as after an Enter
                        ' in ScanKey.
                        SChkInLogTableAdapter.Fill(DB_ChkIn.SChkInLog, ChkInDate.Value)
                        If ChkInGrid.Rows.Count > 0 Then
                            ChkInGrid.ActiveRow = ChkInGrid.Rows(ChkInGrid.Rows.Count() - 1)
                            ChkInGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChkInGrid.ActiveRow)
                        End If
                    End If
                    Application.DoEvents()
                Loop While CommPort.IsOpen
            Catch ex As Exception
                MsgBox("Serial Port Exception" & vbCr & ex.Message, MsgBoxStyle.Information)
                CommPort.Close()
                Exit Do
            End Try
        Loop While CommPort.IsOpen

    End Sub

    Private Sub TimedAttendance()
        ' Check for students who are scheduled to attend classes that have already started, but have no attendance entered.
        Dim ciM As New _chkinManager
        ' The local ScanKey string hides the form's ScanKey box within this method.
        Dim CurTime As DateTime
        Dim AttendanceCode As Integer
        Dim CurrentDayNo As Integer
        Dim ScanKey As String
        ' The weekday comes from the selected date, but the elapsed time comes from the current
        ' clock. The Classes query is filled with the day number as a string.
        CurrentDayNo = Weekday(ChkInDate.Value, FirstDayOfWeek.Monday)

        CurTime = Now
        ClassesTableAdapter.Fill(DB_ChkIn.Classes, CurrentDayNo.ToString)
        For Each CR In DB_ChkIn.Classes.Rows
            ' Each row is a student enrolled in a class on this weekday. Once the minutes since
            ' the start exceed AbsentAfter, an absence is entered. For example, with AbsentAfter
            ' 20 and a start at 18:00, a run at 18:25 gives 25 > 20, so the student is marked "A".
            ' A run at 18:15 gives 15, so nothing happens.
            If DateDiff("n", CR.Item("ClStart"), CurTime.ToShortTimeString) > AbsentAfter Then
                AttendanceCode = EnterAttendance(CR.Item("StuID"), CR.Item("AcctID"), CR.Item("ClID"), "A")
                ' The Absent entry is logged only when EnterAttendance returns 0. The scan key for
                ' the log is looked up from the student ID because no scan took place.
                If AttendanceCode = 0 Then
                    ScanKey = ciM.getScanKeyfromStuID(CR.Item("StuID"))
                    ciM.addSChkInLog(DateValue(CurTime), CurTime, ScanKey, CR.Item("StuID"), CR.Item("ClID"), CR.Item("ClTime"), "Absent")
                End If
            End If
        Next
        SChkInLogTableAdapter.Fill(DB_ChkIn.SChkInLog, ChkInDate.Value)
        If ChkInGrid.Rows.Count > 0 Then
            ChkInGrid.ActiveRow = ChkInGrid.Rows(ChkInGrid.Rows.Count() - 1)
            ChkInGrid.ActiveRowScrollRegion.ScrollRowIntoView(ChkInGrid.ActiveRow)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Timer1.Enabled = False
        ' The port is closed before Close so the polling loop in ReadCommScanner ends.
        If CommPort.IsOpen = True Then
            CommPort.Close()
        End If
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The absence timer is paused while the print dialog is open. It resumes, with focus back
        ' on ScanKey, only when the selected date is today.
        Timer1.Enabled = False
        PrintCheckIn.ShowDialog()
        PrintCheckIn.Dispose()
        If DateDiff("d", Now.Date, ChkInDate.Value) = 0 Then
            Timer1.Enabled = True
            ScanKey.Focus()
        End If
    End Sub
End Class

Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Class attendance from MainMenu's class list: entering the day's attendance (RecordAttendance), a makeup for a
''' student off the roster (ClassMakeup), and the attendance reports shown through the report viewer.
''' </summary>
Public Class AttendanceTests

    ''' <summary>Ballet (ClID 5) today with Doe and Roe on its roster, Zed off it; its teacher logged in, the class picked.</summary>
    Private Shared Sub Seed()
        ' Login creates the database in the new folder, so the rows below can only be added after
        ' the session starts, and they must be in place before LogIn opens MainMenu, which reads
        ' them.
        TestDb.NewSession()
        TestDb.AddStaff(3, "ANN", "PW1")
        ' ClTchID 3 and the StaffClass row tie Ballet to ANN. The class day is today's number, so
        ' Ballet is in the menu's class list for today.
        TestDb.AddClass(5, "Ballet", TestDb.DayNo(Today), "4:00pm", "5:00pm", 3)
        TestDb.AddStudent(1, "1234", "Doe", 5)
        TestDb.AddStudent(2, "5678", "Roe", 5)
        TestDb.AddStudent(3, "9012", "Zed")
        TestDb.LogIn("ANN", "PW1")
        ' Buttons such as Record Attendance act on the active class row, so Ballet, the only row,
        ' is made active here.
        TestDb.Menu().ClassGrid.ActiveRow = TestDb.Menu().ClassGrid.Rows(0)
    End Sub

    ''' <summary>
    ''' Pairs each shown row's name with its mark by position, so "Doe, Kim" and "Late" give "Doe,
    ''' Kim Late". Both columns come from the same non-hidden rows, so Zip drops nothing.
    ''' </summary>
    Private Shared Function Marks(ByVal Grid As UltraGrid) As String()
        Return Ui.Column(Grid, "StuName").Zip(Ui.Column(Grid, "Attend"), Function(n, a) n & " " & a).ToArray()
    End Function

    ''' <summary>
    ''' Single throws unless exactly one ReportDisplay is open. The viewer's first child control
    ''' carries the report as text, one item per CRLF-separated line. Empty entries are kept so that
    ''' element 0 stays the "Report:" line.
    ''' </summary>
    Private Shared Function Page() As String()
        Dim shown As ReportDisplay = Application.OpenForms.OfType(Of ReportDisplay)().Single()
        Return shown.CrystalReportViewer1.Controls(0).Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function

    ''' <summary>The mark chosen goes to each roster student without one; a code the kiosk recorded stays.</summary>
    <Fact>
    Public Sub AttendanceIsRecordedForRoster()
        Seed()
        ' Stores a kiosk-style 'L' for Doe before the form opens; AcctID 101 matches AddStudent's
        ' 100 + StuID. The test can then check that saving "Excused" leaves an existing code
        ' alone.
        __DataBaseCore.ExecQuery("INSERT INTO ClAttend (SchID, ClID, StuID, AcctID, ADate, Present) VALUES (1, 5, 1, 101, ?, 'L')", Today)
        Dim shown As String() = Nothing
        ' RecordAttendance is modal, so its controls are driven inside onForm. Ui.Run cancels the
        ' form afterwards if it is still open.
        Ui.Run(Sub() TestDb.Menu().btnRecordAttendance.PerformClick(), onForm:=
            Sub(f)
                Dim ra As RecordAttendance = CType(f, RecordAttendance)
                ' FindStringExact returns -1 when the item is missing, which would leave no mark
                ' picked.
                ra.Present.SelectedIndex = ra.Present.FindStringExact("Excused")
                ra.btnAttendSave.PerformClick()
                ' The marks are read after the save, while the form is still open.
                shown = Marks(ra.StuAttendGrid)
            End Sub)
        Assert.Equal("L", TestDb.Attendance(1, 5, Today))
        Assert.Equal("E", TestDb.Attendance(2, 5, Today))
        Assert.Equal({"Doe, Kim Late", "Roe, Kim Excused"}, shown)
        ' The menu is still shown after the attendance form has closed.
        Assert.True(TestDb.Menu().Visible)
    End Sub

    ''' <summary>A mark changed with the mouse in the list is stored, and the list shows the marks stored.</summary>
    <Fact>
    Public Sub MarkPickedFromTheListIsStoredAndShown()
        Seed()
        Dim shown As String() = Nothing
        Ui.Run(Sub() TestDb.Menu().btnRecordAttendance.PerformClick(), onForm:=
            Sub(f)
                Dim ra As RecordAttendance = CType(f, RecordAttendance)
                ' Saving with nothing picked stores the default mark for each roster student, so
                ' both have stored rows. Doe shows that mark as Present.
                ra.btnAttendSave.PerformClick()
                ' Roe's row is found by name rather than assumed. With two rows, 1 - roe is the
                ' other one: 0 becomes 1 and 1 becomes 0.
                Dim roe As Integer = ra.StuAttendGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) r.Cells("StuName").Text = "Roe, Kim").Index
                Ui.MouseOn(ra.StuAttendGrid, roe, "Attend")
                ' The grid's editing control exists only while the clicked cell is in edit, and it
                ' is a ComboBox.
                Dim list As ComboBox = CType(ra.StuAttendGrid.Controls.OfType(Of DataGridView)().Single().EditingControl, ComboBox)
                list.SelectedIndex = list.FindStringExact("Excused")
                ' Setting SelectedIndex does not raise DropDownClosed. Calling the protected
                ' OnDropDownClosed through reflection raises it as a user closing the list would.
                GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
                ' Clicking the other row's name cell moves the grid off the edited cell, so the
                ' changed mark is taken.
                Ui.MouseOn(ra.StuAttendGrid, 1 - roe, "StuName")
                shown = Marks(ra.StuAttendGrid)
            End Sub)
        Assert.Equal("E", TestDb.Attendance(2, 5, Today))
        Assert.Equal({"Doe, Kim Present", "Roe, Kim Excused"}, shown)
    End Sub

    ''' <summary>
    ''' A student off the roster is picked in ClassMakeup, which is opened from RecordAttendance;
    ''' the makeup is stored and shown.
    ''' </summary>
    <Fact>
    Public Sub MakeupIsRecordedForStudentOffRoster()
        Seed()
        Dim listed As String() = Nothing, shown As String() = Nothing
        ' Two modal forms arrive: first RecordAttendance, then ClassMakeup, which opens from its
        ' Makeup button. The makeup form is answered from RecordAttendance's message loop, so one
        ' handler branches on the form type.
        Dim said As List(Of String) = Ui.Run(Sub() TestDb.Menu().btnRecordAttendance.PerformClick(), onForm:=
            Sub(f)
                If TypeOf f Is ClassMakeup Then
                    Dim cm As ClassMakeup = CType(f, ClassMakeup)
                    ' The list is read before the click; only Zed, who is off Ballet's roster, is
                    ' expected in it.
                    listed = Ui.Column(cm.StudentGrid, "StuName")
                    Ui.ClickCellButton(cm.StudentGrid, cm.StudentGrid.Rows.Cast(Of UltraGridRow)().Single(Function(r) r.Cells("StuName").Text = "Zed, Kim").Index, "MakeUp")
                Else
                    Dim ra As RecordAttendance = CType(f, RecordAttendance)
                    ra.btnAttendMakeup.PerformClick()
                    ' PerformClick returns only after the modal ClassMakeup has closed, so the
                    ' grid read here comes after the makeup.
                    shown = Marks(ra.StuAttendGrid)
                End If
            End Sub)
        Assert.Equal({"Zed, Kim"}, listed)
        ' The message box's text comes back from the outer Run.
        Assert.Equal({"Makeup recorded for Zed, Kim"}, said)
        Assert.Equal("M", TestDb.Attendance(3, 5, Today))
        Assert.Equal({"Zed, Kim Make Up"}, shown)
    End Sub

    <Fact>
    Public Sub AttendanceSheetsShowTheClass()
        Seed()
        Dim title As String = Nothing
        Ui.Run(Sub() TestDb.Menu().btnPrintAttendance.PerformClick(), onForm:=
            Sub(f)
                Dim p As PrintAttendSheets = CType(f, PrintAttendSheets)
                ' The class fields are captured before any option changes, as the form first shows
                ' them.
                title = p.ClType.Text & " " & p.ClDay.Text & " " & p.ClStart.Text
                ' CheckedIndex 1 is the second list type; atnd06co.rpt is expected for it.
                p.AttendListTypeOpt.CheckedIndex = 1
                p.AttendChk1.Checked = True
                ' A fixed date literal is used so the report's S parameter can be compared with
                ' CStr of the same literal, formatted the same way on both sides.
                p.ADateTo.Value = #9/1/2024#
                p.btnDisplay.PerformClick()
            End Sub)
        ' WeekdayName counts from Monday, and DayNo maps Sunday to 7, so a Sunday gives the short
        ' name for day 7.
        Assert.Equal("Ballet " & WeekdayName(TestDb.DayNo(Today), True, FirstDayOfWeek.Monday) & " 4:00pm", title)
        Dim shown As String() = Page()
        Assert.Equal("Report: " & oGlobal.ReportPath & "atnd06co.rpt", shown(0))
        Assert.Contains("Selection formula: {Class.ClID}=5", shown)
        ' Report parameters are listed indented by two spaces as "name = value". The test ties
        ' AttendChk1, the only box checked, to sphone = True, while sage stays False.
        Assert.Contains("  S = " & CStr(#9/1/2024#), shown)
        Assert.Contains("  sphone = True", shown)
        Assert.Contains("  sage = False", shown)
    End Sub

    <Fact>
    Public Sub AttendanceSheetsPrintOnThePrinter()
        Seed()
        ' A second is subtracted so that a PDF filed right away still counts despite the time
        ' resolution of the file's write time.
        Dim since As Date = Date.UtcNow.AddSeconds(-1)
        Dim said As List(Of String) = Ui.Run(Sub() TestDb.Menu().btnPrintAttendance.PerformClick(), onForm:=
            Sub(f)
                If TypeOf f Is PrintAttendSheets Then
                    CType(f, PrintAttendSheets).btnPrint.PerformClick()
                Else
                    ' Any other modal form is answered OK so the print goes ahead.
                    f.DialogResult = DialogResult.OK
                End If
            End Sub)
        ' No message box appeared during printing.
        Assert.Empty(said)
        ' PrintedSince gives Nothing after about twenty seconds (100 tries at 200 ms) without a
        ' non-empty PDF.
        Assert.NotNull(Ui.PrintedSince(since))
    End Sub

    <Fact>
    Public Sub ClassAttendanceShowsTheDatesChosen()
        Seed()
        Ui.Run(Sub() TestDb.Menu().btnRecordAttendance.PerformClick(), onForm:=
            Sub(f)
                ' PrintAttend opens from RecordAttendance's print button. It is therefore handled
                ' inside the same Run, and it closes before RecordAttendance does.
                If TypeOf f Is PrintAttend Then
                    Dim p As PrintAttend = CType(f, PrintAttend)
                    ' The class option selects the clasctab.rpt report.
                    p.optClassCTab.Checked = True
                    p.ADateFrom.Value = #3/1/2024#
                    p.ADateTo.Value = #3/31/2024#
                    p.btnDisplay.PerformClick()
                Else
                    CType(f, RecordAttendance).btnPrintClassAttend.PerformClick()
                End If
            End Sub)
        Dim shown As String() = Page()
        Assert.Equal("Report: " & oGlobal.ReportPath & "clasctab.rpt", shown(0))
        ' EndsWith lets the formula carry other terms as long as the class filter comes last.
        Assert.EndsWith("{Class.ClID}=5", shown.Single(Function(l) l.StartsWith("Selection formula:")))
        Assert.Contains("  FromDate = " & CStr(#3/1/2024#), shown)
        Assert.Contains("  ToDate = " & CStr(#3/31/2024#), shown)
    End Sub

End Class

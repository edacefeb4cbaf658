''' <summary>
''' The kiosk (StudentCheckIn): a scan key marks the student's classes of the day; its minute timer marks those who
''' missed a class's start absent. Scans that record nothing tell the student why (ChkInStatus).
''' </summary>
Public Class CheckInTests

    ''' <summary>
    ''' The default StudentCheckIn is shown without a modal loop, so the test drives it directly.
    ''' DoEvents handles the messages posted while showing it before the test goes on.
    ''' </summary>
    Private Shared Function Kiosk() As StudentCheckIn
        Dim k As StudentCheckIn = Global.SSChkIn.My.MyProject.Forms.StudentCheckIn
        k.Show()
        Application.DoEvents()
        Return k
    End Function

    ''' <summary>Scans the key; returns what the kiosk told the student.</summary>
    Private Shared Function Scan(ByVal k As StudentCheckIn, ByVal Key As String) As List(Of String)
        ' ChkInStatus texts are added from onForm as each status form is handled. Any message-box
        ' texts that Run returns are appended after them.
        Dim said As New List(Of String)
        ' The key is placed in the box before Enter, because the KeyDown handler works from the
        ' box's text.
        k.ScanKey.Text = Key
        said.AddRange(Ui.Run(Sub() Ui.Press(k.ScanKey, Keys.Enter), onForm:=Sub(f) said.Add(CType(f, ChkInStatus).Message.Text)))
        Return said
    End Function

    ''' <summary>
    ''' The lines are sorted so that results don't depend on grid order; for example, "Doe, Kim
    ''' Absent" comes before "Doe, Kim Late".
    ''' </summary>
    Private Shared Function Logged(ByVal k As StudentCheckIn) As String()
        Return Ui.Column(k.ChkInGrid, "StuName").Zip(Ui.Column(k.ChkInGrid, "Comment"), Function(n, c) n & " " & c).OrderBy(Function(x) x).ToArray()
    End Function

    <Fact>
    Public Sub ScanMarksStudentPresent()
        TestDb.NewSession()
        ' Start and stop at 11:59pm keep the class from having started at any test time, so the
        ' scan counts as Present and not Late.
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "11:59pm", "11:59pm")
        TestDb.AddStudent(1, "1234", "Doe", 1)
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim menu As MainMenu = TestDb.Menu()
        Dim said As List(Of String) = Nothing, shown As String() = Nothing, left As String = Nothing
        ' Opened from the menu, the kiosk is modal, so the scan runs inside its loop.
        Ui.Run(Sub() menu.MenuCheckIn.PerformClick(), onForm:=
            Sub(f)
                Dim k As StudentCheckIn = CType(f, StudentCheckIn)
                said = Scan(k, "1234")
                shown = Logged(k)
                left = k.ScanKey.Text
            End Sub)
        Assert.Empty(said)
        Assert.Equal("P", TestDb.Attendance(1, 1, Today))
        Assert.Equal({"Doe, Kim Present"}, shown)
        ' The scan box is emptied after a scan, ready for the next key.
        Assert.Equal("", left)
        Assert.True(menu.Visible)
    End Sub

    ''' <summary>A class under way: the timer marks the roster absent once; a scan after the start turns the absence to
    ''' Late.</summary>
    <Fact>
    Public Sub LateAfterStartAbsentWithoutScan()
        TestDb.NewSession()
        ' AbsentAfter 0 gives no minutes after the start before the timer marks students absent.
        __DataBaseCore.ExecQuery("UPDATE SChkIn SET AbsentAfter=0")
        ' A 12:00am start means the class is under way whenever the test runs.
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "12:00am", "11:59pm")
        TestDb.AddStudent(1, "1234", "Doe", 1)
        TestDb.AddStudent(2, "5678", "Roe", 1)
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim k As StudentCheckIn = Kiosk()
        Ui.Tick(k.Timer1)
        ' A second tick must not add another absence: the log keeps one "Roe, Kim Absent".
        Ui.Tick(k.Timer1)
        Assert.Equal("A", TestDb.Attendance(2, 1, Today))
        Assert.Empty(Scan(k, "1234"))
        Assert.Equal("L", TestDb.Attendance(1, 1, Today))
        Assert.Equal("A", TestDb.Attendance(2, 1, Today))
        ' The log keeps Doe's Absent line beside the new Late one, while the stored code becomes
        ' L.
        Assert.Equal({"Doe, Kim Absent", "Doe, Kim Late", "Roe, Kim Absent"}, Logged(k))
    End Sub

    ''' <summary>Check-in for each class: a class is taken only from PriorTo minutes before its start until its stop.</summary>
    <Fact>
    Public Sub EachClassCheckInTakesOnlyClassUnderWay()
        TestDb.NewSession()
        ' EachClass turns on per-class check-in. PriorTo 0 opens a class only at its start, and
        ' the refusal text quotes that 0.
        __DataBaseCore.ExecQuery("UPDATE SChkIn SET EachClass=1, PriorTo=0")
        ' Ballet ends a minute after midnight and Tap starts at 11:59pm, so only Jazz, which spans
        ' the day, is under way.
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "12:00am", "12:01am")
        TestDb.AddClass(2, "Tap", TestDb.DayNo(Today), "11:59pm", "11:59pm")
        TestDb.AddClass(3, "Jazz", TestDb.DayNo(Today), "12:00am", "11:59pm")
        TestDb.AddStudent(1, "1111", "Doe", 1)
        TestDb.AddStudent(2, "2222", "Roe", 2)
        TestDb.AddStudent(3, "3333", "Poe", 3)
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim k As StudentCheckIn = Kiosk()
        Assert.Equal({"Class has ended."}, Scan(k, "1111"))
        Assert.Equal({"You can check-in 0 minutes prior to class."}, Scan(k, "2222"))
        Assert.Empty(Scan(k, "3333"))
        Assert.Equal("L", TestDb.Attendance(3, 3, Today))
        ' A single ClAttend row means the refused scans wrote nothing.
        Assert.Equal(1, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ClAttend"))
        Assert.Equal({"Poe, Kim Late"}, Logged(k))
    End Sub

    ''' <summary>An unknown key, a student without classes and one without a class today record no attendance.</summary>
    <Fact>
    Public Sub ScanWithoutClassTodayIsRefused()
        TestDb.NewSession()
        ' The only class is on tomorrow's day number, so Roe has classes but none today.
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today.AddDays(1)), "4:00pm", "5:00pm")
        TestDb.AddStudent(1, "1234", "Doe")
        TestDb.AddStudent(2, "5678", "Roe", 1)
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim k As StudentCheckIn = Kiosk()
        Assert.Equal({"ScanKey not found in Student Table."}, Scan(k, "9999"))
        Assert.Equal({"Not registered for classes."}, Scan(k, "1234"))
        Assert.Equal({"You have no classes today."}, Scan(k, "5678"))
        Assert.Equal(0, __DataBaseCore.ExecScalarI("SELECT COUNT(*) FROM ClAttend"))
        ' Only the student without classes leaves a log row; the unknown key and Roe's scan add
        ' none.
        Assert.Equal({"Doe, Kim Student has no classes today"}, Logged(k))
    End Sub

    ''' <summary>Print Check In Log prints the log's rows on the printer, text and all.</summary>
    <Fact>
    Public Sub CheckInLogPrintsItsText()
        TestDb.NewSession()
        TestDb.AddClass(1, "Ballet", TestDb.DayNo(Today), "11:59pm", "11:59pm")
        TestDb.AddStudent(1, "1234", "Doe", 1)
        TestDb.LogIn("ADMIN", "ADMIN")
        Dim since As Date = Date.UtcNow.AddSeconds(-1)
        Dim said As List(Of String) = Ui.Run(Sub() TestDb.Menu().MenuCheckIn.PerformClick(), onForm:=
            Sub(f)
                If TypeOf f Is StudentCheckIn Then
                    Scan(CType(f, StudentCheckIn), "1234")
                    CType(f, StudentCheckIn).btnPrint.PerformClick()
                ElseIf TypeOf f Is PrintCheckIn Then
                    CType(f, PrintCheckIn).btnPrint.PerformClick()
                Else
                    f.DialogResult = DialogResult.OK
                End If
            End Sub)
        Assert.Empty(said)
        Dim pdf As String = Ui.PrintedSince(since)
        ' The pause lets the spooler finish the file before it is read.
        Threading.Thread.Sleep(1000)
        ' The path is quoted so pdftotext handles spaces, and "-" sends the text to standard
        ' output, which is read to the end.
        Dim text As String = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Contains("Student Check In Log", text)
        Assert.Contains("Doe, Kim", text)
        Assert.Contains("Present", text)
    End Sub

End Class

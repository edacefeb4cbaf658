''' <summary>
''' A new session through the program's own start: the data folder setting points at a new temporary folder, the
''' Login form creates DBase01.accdb there from the shipped schema, and a user logs in through it. The rows a test
''' needs are added between the two, through the program's own database helpers.
''' </summary>
Public Module TestDb

    ''' <summary>Tears down the forms of a previous session and shows Login on a new data folder.</summary>
    Public Function NewSession() As String
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
            f.Dispose()
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SSChkInTest_" & Guid.NewGuid().ToString("N"))
        Global.SSChkIn.My.MySettings.Default.Item("DataPath") = dir
        Global.SSChkIn.My.MySettings.Default.Item("DBNumber") = 1
        Global.SSChkIn.My.MySettings.Default.Item("SchemaPath") = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema")
        Global.SSChkIn.My.MyProject.Forms.Login.Show()
        Application.DoEvents()
        Return dir
    End Function

    ''' <summary>Logs in through the Login form; returns the messages it showed.</summary>
    Public Function LogIn(ByVal User As String, ByVal Password As String) As List(Of String)
        Dim form As Login = Global.SSChkIn.My.MyProject.Forms.Login
        form.UsernameTextBox.Text = User
        form.PasswordTextBox.Text = Password
        Return Ui.Run(Sub() form.OK.PerformClick())
    End Function

    ''' <summary>The MainMenu the login opened.</summary>
    Public Function Menu() As MainMenu
        Return Application.OpenForms.OfType(Of MainMenu)().Single()
    End Function

    ''' <summary>The date's class day number as the class setup stores it: Monday 1 to Sunday 7.</summary>
    Public Function DayNo(ByVal Day As Date) As Integer
        Return If(Day.DayOfWeek = DayOfWeek.Sunday, 7, CInt(Day.DayOfWeek))
    End Function

    ''' <summary>A staff member with a check-in login: a teacher (StaffType 0) unless another type is given (1 assistant).</summary>
    Public Sub AddStaff(ByVal StaffID As Integer, ByVal Login As String, ByVal Password As String, Optional ByVal StaffType As Integer = 0)
        __DataBaseCore.ExecQuery("INSERT INTO Staff (SchID, StaffID, StaffType, LName, FName, Login, [Password]) VALUES (1, ?, ?, 'Smith', 'Ann', ?, ?)",
                                 StaffID, StaffType, Login, Password)
    End Sub

    ''' <summary>A class on day DayNo taught by staff member StaffID (0: none).</summary>
    Public Sub AddClass(ByVal ClID As Integer, ByVal Type As String, ByVal Day As Integer, ByVal Start As String, ByVal [Stop] As String,
                        Optional ByVal StaffID As Integer = 0)
        __DataBaseCore.ExecQuery("INSERT INTO Class (SchID, ClID, ClType, ClLevel, ClRoom, ClDay, ClTime, ClStart, ClStop, ClDescription, ClDayNo, ClLength, ClTchID) " &
                                 "VALUES (1, ?, ?, '1', 'A', ?, ?, ?, ?, ?, ?, ?, ?)", ClID, Type, WeekdayName(Day, True, FirstDayOfWeek.Monday),
                                 CDate(Start).ToString("HHmm"), Start, [Stop], Type & " 1", CStr(Day), CInt(DateDiff("n", CDate(Start), CDate([Stop]))), StaffID)
        If StaffID > 0 Then __DataBaseCore.ExecQuery("INSERT INTO StaffClass (SchID, StaffID, ClID, StaffType) VALUES (1, ?, ?, 'T')", StaffID, ClID)
    End Sub

    ''' <summary>An active student with a scan key, on the roster of the classes given.</summary>
    Public Sub AddStudent(ByVal StuID As Integer, ByVal ScanKey As String, ByVal LName As String, ByVal ParamArray ClIDs() As Integer)
        __DataBaseCore.ExecQuery("INSERT INTO Student (SchID, StuID, ScanKey, AcctID, LName, FName, Status) VALUES (1, ?, ?, ?, ?, 'Kim', 0)",
                                 StuID, ScanKey, 100 + StuID, LName)
        For Each id As Integer In ClIDs
            __DataBaseCore.ExecQuery("INSERT INTO ClRoster (SchID, ClID, StuID, AcctID) VALUES (1, ?, ?, ?)", id, StuID, 100 + StuID)
        Next
    End Sub

    ''' <summary>The attendance code of the student in the class on the day ("" when none).</summary>
    Public Function Attendance(ByVal StuID As Integer, ByVal ClID As Integer, ByVal Day As Date) As String
        Return __DataBaseCore.ExecScalarStr("SELECT Present FROM ClAttend WHERE StuID=? AND ClID=? AND ADate=?", StuID, ClID, Day.Date)
    End Function

End Module

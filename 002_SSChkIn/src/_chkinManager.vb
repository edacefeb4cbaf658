Imports System.Data.OleDb

''' <summary>
''' The check-in program's writes and look-ups on the session database: staff hours and their
''' types, staff logins, the check-in settings (SChkIn) and log (SChkInLog), class attendance
''' (ClAttend) and the student look-ups of the kiosk. Attendance dates are kept as whole days.
''' </summary>
Public Class _chkinManager

#Region "Staff"

    Public Sub addStaffHours(ByVal SchID As Integer, ByVal StaffID As Integer, ByVal SDate As Date, ByVal EDate As Date, ByVal Hours As Single, ByVal Type As Integer, ByVal Comment As String)
        Dim NewID As Integer = ExecScalarI("SELECT MAX(HourID) FROM StaffHours WHERE SchID=?", SchID) + 1
        ExecQuery("INSERT INTO StaffHours (SchID, StaffID, SDate, EDate, Hours, Type, Comment, HourID) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", _
                  SchID, StaffID, SDate, EDate, Hours, Type, Text(Comment), NewID)
    End Sub

    Public Sub updateStaffHours(ByVal HourID As Integer, ByVal SDate As Date, ByVal EDate As Date, ByVal Hours As Single, ByVal Type As Integer, ByVal Comment As String)
        ExecQuery("UPDATE StaffHours SET SDate=?, EDate=?, Hours=?, Type=?, Comment=? WHERE HourID=?", SDate, EDate, Hours, Type, Text(Comment), HourID)
    End Sub

    Public Sub deleteStaffHours(ByVal HourID As Integer)
        ExecQuery("DELETE FROM StaffHours WHERE HourID=?", HourID)
    End Sub

    ''' <summary>
    ''' The number of hour entries of the type.
    ''' </summary>
    Public Function checkStaffHoursType(ByVal Type As Integer) As Integer
        Return ExecScalarI("SELECT COUNT(HourID) FROM StaffHours WHERE Type=?", Type)
    End Function

    Public Sub addStaffHoursType(ByVal Type As Integer, ByVal Description As String)
        ExecQuery("INSERT INTO StaffHoursType (Type, Description) VALUES (?, ?)", Type, Left(Text(Description), 30))
    End Sub

    Public Sub updateStaffHoursType(ByVal Type As Integer, ByVal Description As String)
        ExecQuery("UPDATE StaffHoursType SET Description=? WHERE Type=?", Left(Text(Description), 30), Type)
    End Sub

    Public Sub deleteStaffHoursType(ByVal Type As Integer)
        ExecQuery("DELETE FROM StaffHoursType WHERE Type=?", Type)
    End Sub

    ''' <summary>
    ''' The login and password the staff member gives at Login.
    ''' </summary>
    Public Sub saveStaffLogin(ByVal StaffID As Integer, ByVal Login As String, ByVal Password As String)
        ExecQuery("UPDATE Staff SET Login=?, [Password]=? WHERE StaffID=?", Left(Text(Login), 15), Left(Text(Password), 15), StaffID)
    End Sub

#End Region

#Region "Check In"

    Public Sub updateSChkIn(ByVal EachClass As Boolean, ByVal PriorTo As Integer, ByVal AbsentAfter As Integer, ByVal ComPort As String, ByVal BaudRate As Integer, _
                            ByVal Parity As Integer, ByVal DataBits As Integer, ByVal StopBits As Integer, ByVal FlowControl As Integer)
        ExecQuery("UPDATE SChkIn SET EachClass=?, PriorTo=?, AbsentAfter=?, ComPort=?, BaudRate=?, Parity=?, DataBits=?, StopBits=?, FlowControl=? WHERE SchID=?", _
                  EachClass, PriorTo, AbsentAfter, Left(Text(ComPort), 10), BaudRate, Parity, DataBits, StopBits, FlowControl, oGlobal.SchID)
    End Sub

    ''' <summary>
    ''' Logs a scan or an absence: LogDate is the day, LogTime the moment, ClID 0 and ClTime "0000"
    ''' when there is no class.
    ''' </summary>
    Public Sub addSChkInLog(ByVal LogDate As Date, ByVal LogTime As Date, ByVal ScanKey As String, ByVal StuID As Integer, ByVal ClID As Integer, ByVal ClTime As String, ByVal Comment As String)
        ExecQuery("INSERT INTO SChkInLog (SchID, CDate, [Time], ScanKey, StuID, ClID, ClTime, Comment) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", _
                  oGlobal.SchID, LogDate.Date, LogTime, Left(Text(ScanKey), 6), StuID, ClID, Left(Text(ClTime), 4), Left(Text(Comment), 255))
    End Sub

    ''' <summary>
    ''' Deletes the log entries of the days before LogDate.
    ''' </summary>
    Public Sub clearSChkInLog(ByVal LogDate As Date)
        ExecQuery("DELETE FROM SChkInLog WHERE SchID=? AND CDate<?", oGlobal.SchID, LogDate.Date)
    End Sub

#End Region

#Region "Students"

    ''' <summary>
    ''' The StuID of the student with the scan key (0 when none has it), with the student's name
    ''' ("First Last") and account.
    ''' </summary>
    Public Function getStudentfromScanKey(ByVal ScanKey As String, ByRef StuName As String, ByRef AcctID As Integer) As Integer
        If Text(ScanKey).Trim = "" Then Return 0
        Using dr As OleDbDataReader = ExecQueryReturnDR("SELECT StuID, AcctID, FName, LName FROM Student WHERE SchID=? AND ScanKey=?", oGlobal.SchID, ScanKey.Trim)
            If dr.Read Then
                StuName = (Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))).Trim
                AcctID = CInt(dr.Item("AcctID"))
                Return CInt(dr.Item("StuID"))
            End If
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' "Last, First" of the student.
    ''' </summary>
    Public Function getStudentName(ByVal StuID As Integer) As String
        Using dr As OleDbDataReader = ExecQueryReturnDR("SELECT LName, FName FROM Student WHERE StuID=?", StuID)
            If dr.Read Then Return Text(dr.Item("LName")) & ", " & Text(dr.Item("FName"))
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' The student's Status: 0 active, 1 inactive; -1 when there is no such student.
    ''' </summary>
    Public Function getStudentStatus(ByVal StuID As Integer) As Integer
        Using dr As OleDbDataReader = ExecQueryReturnDR("SELECT Status FROM Student WHERE StuID=?", StuID)
            If dr.Read Then Return If(IsDBNull(dr.Item("Status")), 0, CInt(dr.Item("Status")))
        End Using
        Return -1
    End Function

    Public Function getScanKeyfromStuID(ByVal StuID As Integer) As String
        Return ExecScalarStr("SELECT ScanKey FROM Student WHERE StuID=?", StuID)
    End Function

#End Region

#Region "Attendance"

    ''' <summary>
    ''' Records the student's attendance code for the class on the day and returns 0. When the day
    ''' is recorded already it returns 1 and keeps the code, except that an Absent mark gives way
    ''' to a later check-in or makeup.
    ''' </summary>
    Public Function addClAttend(ByVal SchID As Integer, ByVal ClID As Integer, ByVal StuID As Integer, ByVal AcctID As Integer, ByVal ADate As Date, ByVal Present As String) As Integer
        Dim Code As String = Left(Text(Present), 1)
        Using dr As OleDbDataReader = ExecQueryReturnDR("SELECT Present FROM ClAttend WHERE ClID=? AND StuID=? AND ADate=?", ClID, StuID, ADate.Date)
            If dr.Read Then
                If Text(dr.Item("Present")) = "A" AndAlso Code <> "A" Then updateClAttend(StuID, ClID, ADate, Code)
                Return 1
            End If
        End Using
        ExecQuery("INSERT INTO ClAttend (SchID, ClID, StuID, AcctID, ADate, Present) VALUES (?, ?, ?, ?, ?, ?)", SchID, ClID, StuID, AcctID, ADate.Date, Code)
        Return 0
    End Function

    ''' <summary>
    ''' Enter Attendance for a roster student: the code is recorded when the student has none for
    ''' the day yet; codes already recorded (scanned or edited) stay.
    ''' </summary>
    Public Sub setClAttend(ByVal SchID As Integer, ByVal ClID As Integer, ByVal StuID As Integer, ByVal AcctID As Integer, ByVal ADate As Date, ByVal Present As String)
        If ExecScalarI("SELECT COUNT(StuID) FROM ClAttend WHERE ClID=? AND StuID=? AND ADate=?", ClID, StuID, ADate.Date) = 0 Then
            ExecQuery("INSERT INTO ClAttend (SchID, ClID, StuID, AcctID, ADate, Present) VALUES (?, ?, ?, ?, ?, ?)", SchID, ClID, StuID, AcctID, ADate.Date, Left(Text(Present), 1))
        End If
    End Sub

    Public Sub updateClAttend(ByVal StuID As Integer, ByVal ClID As Integer, ByVal ADate As Date, ByVal Present As String)
        ExecQuery("UPDATE ClAttend SET Present=? WHERE StuID=? AND ClID=? AND ADate=?", Left(Text(Present), 1), StuID, ClID, ADate.Date)
    End Sub

    ''' <summary>
    ''' Removes the whole class's attendance of the day.
    ''' </summary>
    Public Sub delClAttend(ByVal ClID As Integer, ByVal ADate As Date)
        ExecQuery("DELETE FROM ClAttend WHERE ClID=? AND ADate=?", ClID, ADate.Date)
    End Sub

#End Region

    Private Shared Function Text(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

End Class

Imports System.Data.OleDb

''' <summary>
''' Work on the Class table and the rows that hang from a class: the roster (ClRoster), the wait
''' list, attendance and the staff and room checks, with the tuition a roster place is charged.
''' ClDayNo is 1 Monday to 7 Sunday, ClTime the start as HHmm and ClLength the minutes.
''' Tuition follows the student's selection: 0 the class's own tuition; 1 and 2 the tuition table
''' by class count (the nth class costs that row's Amount, past the last row the last Amount) of
''' the student or of the account's active students; 3 and 4 the tuition table by weekly hours
''' (the band Start &lt; hours &lt;= Stop gives the monthly total, a class costs what it adds to
''' that total) of the student or of the account; 5 custom tuition kept on the account, 0 here.
''' Without table rows the class's own tuition applies.
''' </summary>
Public Class _classManager

    ' The columns a class save writes from a typed class row. ClCur and ClWait are counts kept by
    ' updateClCur and setClWaitCount.
    Private Shared ReadOnly ClassColumns() As String = {"ClType", "ClLevel", "ClRoom", "ClDay", "ClTime", "ClStop", "ClStart", "ClMax", "ClInstructor", "ClDescription", _
        "ClTuition", "ClDayNo", "ClLength", "ClSong1", "ClSong2", "ClSong3", "ClSong4", "ClSLen1", "ClSLen2", "ClSLen3", "ClSLen4", "ClKey", _
        "ClTchID", "ClAst1", "ClAst2", "ClAst3", "ClAst4", "Notes", "ClLAge", "ClUAge", "ClRequirements", "Recital"}

#Region "Class"

    ''' <summary>
    ''' Adds the class and returns its new ClID, one more than the highest in use; the ClID is also
    ''' written back to the record.
    ''' </summary>
    Public Function addClass(ByVal oClass As ClassRec) As Integer
        oClass.ClID = __DataBaseCore.ExecScalarI("SELECT MAX(ClID) FROM Class") + 1
        __DataBaseCore.ExecQuery("INSERT INTO Class (SchID, ClID, ClType, ClLevel, ClRoom, ClDay, ClTime, ClStop, ClStart, ClCur, ClMax, ClInstructor, ClDescription, ClTuition, ClDayNo, ClLength, " & _
            "ClSong1, ClSong2, ClSong3, ClSong4, ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClKey, ClTchID, ClAst1, ClAst2, ClAst3, ClAst4, Notes, ClLAge, ClUAge, ClRequirements, ClWait, Recital) " & _
            "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, 0, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 0, ?)", _
            oGlobal.SchID, oClass.ClID, Text(oClass.ClType), Text(oClass.ClLevel), Text(oClass.ClRoom), Text(oClass.ClDay), Text(oClass.ClTime), Text(oClass.ClStop), _
            Text(oClass.ClStart), oClass.ClMax, Left(Text(oClass.ClInstructor), 35), Text(oClass.ClDescription), CDec(oClass.ClTuition), CStr(oClass.ClDayNo), oClass.ClLength, _
            Text(oClass.ClSong1), Text(oClass.ClSong2), Text(oClass.ClSong3), Text(oClass.ClSong4), Text(oClass.ClSLen1), Text(oClass.ClSLen2), Text(oClass.ClSLen3), _
            Text(oClass.ClSLen4), Text(oClass.ClKey), oClass.ClTchID, oClass.ClAst1, oClass.ClAst2, oClass.ClAst3, oClass.ClAst4, Text(oClass.Notes), oClass.ClLAge, _
            oClass.ClUAge, Text(oClass.ClRequirements), oClass.Recital)
        Return oClass.ClID
    End Function

    ''' <summary>
    ''' Writes the edited class row (schedule, staff, tuition, songs, notes and recital flag).
    ''' </summary>
    Public Sub saveClass(ByVal ClID As Integer, ByVal ClassRow As DB_Class.ClassRow)
        saveClassRow(ClID, ClassRow)
    End Sub

    Public Sub saveClass1(ByVal ClID As Integer, ByVal ClassRow As DB_AddClasses.ClassesRow)
        saveClassRow(ClID, ClassRow)
    End Sub

    Public Sub updateClass(ByVal ClID As Integer, ByVal ClassRow As DB_Class.ClassRow)
        saveClassRow(ClID, ClassRow)
    End Sub

    ''' <summary>
    ''' Deletes the class with its roster, wait list, attendance, costume assignments, staff links
    ''' and running-order lines. The open history rows of its students are closed today and the
    ''' students' tuition is worked out again without it.
    ''' </summary>
    Public Sub deleteClass(ByVal ClID As Integer)
        Dim Students As New List(Of Integer())
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Student.StuID, Student.AcctID, Student.TuitionSel FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=?", ClID)
            While dr.Read
                Students.Add(New Integer() {CInt(dr.Item("StuID")), CInt(dr.Item("AcctID")), CInt(dr.Item("TuitionSel"))})
            End While
        End Using
        Dim Staff As New List(Of Integer)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT StaffID FROM StaffClass WHERE ClID=?", ClID)
            While dr.Read
                Staff.Add(CInt(dr.Item("StaffID")))
            End While
        End Using

        __DataBaseCore.ExecQuery("DELETE FROM ClRoster WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM ClWaitList WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM ClAttend WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM ClCostume WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM StaffClass WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM RecLines WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("UPDATE StuHistory SET ClID=0, Stop=? WHERE ClID=? AND (Stop IS NULL OR Stop=?)", Now.Date, ClID, #1/1/1900#)
        __DataBaseCore.ExecQuery("DELETE FROM Class WHERE ClID=?", ClID)

        Dim StaffMgr As New _staffManager
        For Each StaffID As Integer In Staff
            StaffMgr.updateStaffClassCount(StaffID, oGlobal.SchID)
        Next
        For Each Stu() As Integer In Students
            ReCalcTuition(oGlobal.SchID, Stu(1), Stu(0), Stu(2))
        Next
    End Sub

    ''' <summary>
    ''' Fills oClass from the class; False leaves it untouched when there is none.
    ''' </summary>
    Public Function getClassFromID(ByVal ClID As Integer, ByRef oClass As ClassRec) As Boolean
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Class WHERE ClID=?", ClID)
            If dr.Read Then
                oClass.SetFromDataReader(dr)
                Return True
            End If
        End Using
        Return False
    End Function

    ''' <summary>
    ''' Every class of the school in day and time order; the caller closes the reader.
    ''' </summary>
    Public Function getClass_DR(ByVal SchID As Integer) As OleDbDataReader
        Return __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Class WHERE SchID=? ORDER BY ClDayNo, ClTime, ClType, ClLevel, ClRoom", SchID)
    End Function

    Public Function getClassClType(ByVal ClID As Integer) As String
        Return __DataBaseCore.ExecScalarStr("SELECT ClType FROM Class WHERE ClID=?", ClID)
    End Function

    ''' <summary>
    ''' The class after the given one in the main menu's class order ClassSort (0 class, 1 day and
    ''' class, 2 day and time, 3 age, 4 key, 5 level, 6 teacher, 7 room); 0 when there is none.
    ''' </summary>
    Public Function getNextClass(ByVal ClID As Integer, ByVal ClassSort As Integer) As Integer
        Dim IDs As List(Of Integer) = classOrder(ClassSort)
        Dim i As Integer = IDs.IndexOf(ClID)
        If i >= 0 AndAlso i < IDs.Count - 1 Then Return IDs(i + 1)
        Return 0
    End Function

    Public Function getPrevClass(ByVal ClID As Integer, ByVal ClassSort As Integer) As Integer
        Dim IDs As List(Of Integer) = classOrder(ClassSort)
        Dim i As Integer = IDs.IndexOf(ClID)
        If i > 0 Then Return IDs(i - 1)
        Return 0
    End Function

    ''' <summary>
    ''' Takes the class out of the recital: no songs, no recital flag and no running-order lines.
    ''' </summary>
    Public Sub removeClassfromRecital(ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Class SET Recital=False, ClSong1='', ClSong2='', ClSong3='', ClSong4='', ClSLen1='', ClSLen2='', ClSLen3='', ClSLen4='' WHERE ClID=?", ClID)
        __DataBaseCore.ExecQuery("DELETE FROM RecLines WHERE ClID=?", ClID)
    End Sub

    ''' <summary>
    ''' The e-mail addresses of the class's active students, or of their accounts when Accounts is
    ''' True, each once, separated by the school's e-mail separator padded to two characters.
    ''' </summary>
    Public Function getClassEMailAddr(ByVal ClID As Integer, ByVal Accounts As Boolean) As String
        Dim SQL As String
        If Accounts Then
            SQL = "SELECT EMail FROM Account WHERE AcctID IN (SELECT Student.AcctID FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=? AND Student.Status=0) ORDER BY LName, FName"
        Else
            SQL = "SELECT Student.EMail FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=? AND Student.Status=0 ORDER BY Student.LName, Student.FName"
        End If
        Dim Addresses As New List(Of String)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR(SQL, ClID)
            While dr.Read
                Dim Address As String = Text(dr.Item("EMail")).Trim
                If Address.Length > 0 AndAlso Not Addresses.Contains(Address) Then Addresses.Add(Address)
            End While
        End Using
        Return String.Join(Text(oGlobal.School.EMailChr).PadRight(2), Addresses)
    End Function

    ''' <summary>
    ''' Stores a student's measurements; the class screens edit them in their measurement grids.
    ''' </summary>
    Public Sub updateStuMeasurements(ByVal StuID As Integer, ByVal Bust As Single, ByVal Hips As Single, ByVal Waist As Single, ByVal Inseam As Single, ByVal Girth As Single)
        __DataBaseCore.ExecQuery("UPDATE Student SET Bust=?, Hips=?, Waist=?, Inseam=?, Girth=? WHERE StuID=?", Bust, Hips, Waist, Inseam, Girth, StuID)
    End Sub

#End Region

#Region "Counts"

    Public Sub updateClCur(ByVal ClID As Integer, ByVal ClCur As Integer)
        __DataBaseCore.ExecQuery("UPDATE Class SET ClCur=? WHERE ClID=?", ClCur, ClID)
    End Sub

    ''' <summary>
    ''' Stores the number of wait list entries of the class in ClWait.
    ''' </summary>
    Public Sub setClWaitCount(ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Class SET ClWait=? WHERE ClID=?", __DataBaseCore.ExecScalarI("SELECT COUNT(WaitID) FROM ClWaitList WHERE ClID=?", ClID), ClID)
    End Sub

    ''' <summary>
    ''' ClSize is the number of active students in the class, WaitCount its wait list entries.
    ''' </summary>
    Public Sub getClassRosterCount(ByVal ClID As Integer, ByRef ClSize As Integer, ByRef WaitCount As Integer)
        ClSize = __DataBaseCore.ExecScalarI("SELECT COUNT(Student.StuID) FROM Student INNER JOIN ClRoster ON Student.StuID=ClRoster.StuID WHERE Student.Status=0 AND ClRoster.ClID=?", ClID)
        WaitCount = __DataBaseCore.ExecScalarI("SELECT COUNT(WaitID) FROM ClWaitList WHERE ClID=?", ClID)
    End Sub

    ''' <summary>
    ''' True when the class has room below ClMax and someone is on its wait list.
    ''' </summary>
    Public Function chkClassSpaceandWaitList(ByVal ClID As Integer) As Boolean
        Dim ClSize, WaitCount As Integer
        getClassRosterCount(ClID, ClSize, WaitCount)
        Return WaitCount > 0 AndAlso ClSize < __DataBaseCore.ExecScalarI("SELECT ClMax FROM Class WHERE ClID=?", ClID)
    End Function

#End Region

#Region "Conflicts"

    ''' <summary>
    ''' "OK", or after the teacher's name the classes the teacher already teaches or assists at an
    ''' overlapping time on the same day.
    ''' </summary>
    Public Function chkTeacherConflict(ByVal oClass As ClassRec) As String
        Return staffConflict(oClass, oClass.ClTchID)
    End Function

    Public Function chkAssistConflict(ByVal oClass As ClassRec, ByVal StaffID As Integer) As String
        Return staffConflict(oClass, StaffID)
    End Function

    ''' <summary>
    ''' "OK", or the classes held in the same room at an overlapping time on the same day.
    ''' </summary>
    Public Function chkClassConflict(ByVal oClass As ClassRec) As String
        If Text(oClass.ClRoom).Trim.Length = 0 Then Return "OK"
        Dim Conflicts As String = classConflicts(oClass, "ClRoom=?", Text(oClass.ClRoom))
        If Conflicts.Length = 0 Then Return "OK"
        Return "Room " & oClass.ClRoom & " is in use by:" & vbCr & Conflicts
    End Function

    ''' <summary>
    ''' The staff member's first and last name.
    ''' </summary>
    Public Function getClassAssistant(ByVal StaffID As Integer) As String
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName FROM Staff WHERE StaffID=?", StaffID)
            If dr.Read Then Return (Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))).Trim
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' The classes other than oClass that the Filter selects and that meet on its day at an
    ''' overlapping time, one line each ("" when none).
    ''' </summary>
    Friend Shared Function classConflicts(ByVal oClass As ClassRec, ByVal Filter As String, ByVal ParamArray Values() As Object) As String
        Dim Lines As New List(Of String)
        Dim Start As Integer = startMinutes(oClass.ClTime, oClass.ClStart)
        Dim Args As New List(Of Object)
        Args.Add(oClass.ClID)
        Args.AddRange(Values)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClType, ClLevel, ClDay, ClDayNo, ClTime, ClStart, ClLength FROM Class WHERE ClID<>? AND " & Filter & " ORDER BY ClDayNo, ClTime", Args.ToArray)
            While dr.Read
                If sameDay(CInt(Val(Text(dr.Item("ClDayNo")))), Text(dr.Item("ClDay")), oClass.ClDayNo, oClass.ClDay) Then
                    Dim OtherStart As Integer = startMinutes(Text(dr.Item("ClTime")), Text(dr.Item("ClStart")))
                    Dim OtherLength As Integer = 0
                    If Not IsDBNull(dr.Item("ClLength")) Then OtherLength = CInt(dr.Item("ClLength"))
                    If Start < OtherStart + Math.Max(OtherLength, 1) AndAlso OtherStart < Start + Math.Max(oClass.ClLength, 1) Then
                        Lines.Add(Text(dr.Item("ClType")) & " level: " & Text(dr.Item("ClLevel")) & " on " & Text(dr.Item("ClDay")) & " at " & Text(dr.Item("ClStart")).Trim)
                    End If
                End If
            End While
        End Using
        Return String.Join(vbCr, Lines)
    End Function

#End Region

#Region "Roster, wait list and attendance"

    ''' <summary>
    ''' Adds the roster place (its new CLRID is written back) and brings the class's enrolled count
    ''' up to date.
    ''' </summary>
    Public Sub addClRoster(ByVal oRoster As ClRoster)
        oRoster.ClRID = __DataBaseCore.ExecScalarI("SELECT MAX(CLRID) FROM ClRoster") + 1
        __DataBaseCore.ExecQuery("INSERT INTO ClRoster (CLRID, SchID, ClID, StuID, AcctID, Discount, DiscAmount, DiscType, Recital, Tuition, Edit, Length) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
            oRoster.ClRID, oRoster.SchID, oRoster.ClID, oRoster.StuID, oRoster.AcctID, oRoster.Discount, oRoster.DAmount, oRoster.DType, oRoster.Recital, _
            Math.Round(oRoster.Tuition, 2), oRoster.Edit, oRoster.Length)
        Dim ClSize, WaitCount As Integer
        getClassRosterCount(oRoster.ClID, ClSize, WaitCount)
        updateClCur(oRoster.ClID, ClSize)
    End Sub

    ''' <summary>
    ''' Adds a wait list entry: CName is the child's name, PName the parent's. StuID 0 is someone
    ''' who is not a student yet.
    ''' </summary>
    Public Sub addClWaitList(ByVal SchID As Integer, ByVal StuID As Integer, ByVal AcctID As Integer, ByVal ClID As Integer, ByVal WaitDate As Date, ByVal CName As String, ByVal PName As String, ByVal Phone As String, ByVal Notes As String)
        Dim newWaitID As Integer = __DataBaseCore.ExecScalarI("SELECT MAX(WaitID) FROM ClWaitList") + 1
        __DataBaseCore.ExecQuery("INSERT INTO ClWaitList (WaitID, SchID, StuID, AcctID, ClID, WaitDate, PName, CName, Phone, Notes) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
            newWaitID, SchID, StuID, AcctID, ClID, WaitDate, Left(Text(PName), 30), Left(Text(CName), 30), Left(Text(Phone), 14), Left(Text(Notes), 255))
        setClWaitCount(ClID)
    End Sub

    Public Sub updateClWaitList(ByVal WaitID As Integer, ByVal WaitDate As Date, ByVal CName As String, ByVal PName As String, ByVal Phone As String, ByVal Notes As String)
        __DataBaseCore.ExecQuery("UPDATE ClWaitList SET WaitDate=?, CName=?, PName=?, Phone=?, Notes=? WHERE WaitID=?", _
            WaitDate, Left(Text(CName), 30), Left(Text(PName), 30), Left(Text(Phone), 14), Left(Text(Notes), 255), WaitID)
    End Sub

    ''' <summary>
    ''' Records the student's attendance code for the class on the day (P present, M make-up, ...);
    ''' a code already recorded for that day is replaced.
    ''' </summary>
    Public Sub addClAttend(ByVal SchID As Integer, ByVal ClID As Integer, ByVal StuID As Integer, ByVal AcctID As Integer, ByVal ADate As Date, ByVal Present As String)
        If __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM ClAttend WHERE ClID=? AND StuID=? AND ADate=?", ClID, StuID, ADate.Date) > 0 Then
            updateClAttend(StuID, ClID, ADate, Present)
        Else
            __DataBaseCore.ExecQuery("INSERT INTO ClAttend (SchID, ClID, StuID, AcctID, ADate, Present) VALUES (?, ?, ?, ?, ?, ?)", SchID, ClID, StuID, AcctID, ADate.Date, Left(Text(Present), 1))
        End If
    End Sub

    Public Sub updateClAttend(ByVal StuID As Integer, ByVal ClID As Integer, ByVal ADate As Date, ByVal Present As String)
        __DataBaseCore.ExecQuery("UPDATE ClAttend SET Present=? WHERE StuID=? AND ClID=? AND ADate=?", Left(Text(Present), 1), StuID, ClID, ADate.Date)
    End Sub

    ''' <summary>
    ''' Removes the whole class's attendance of the day.
    ''' </summary>
    Public Sub delClAttend(ByVal ClID As Integer, ByVal ADate As Date)
        __DataBaseCore.ExecQuery("DELETE FROM ClAttend WHERE ClID=? AND ADate=?", ClID, ADate.Date)
    End Sub

    ''' <summary>
    ''' The student's account, filling the student's tuition selection and discount flag.
    ''' </summary>
    Public Function getStudentAcctID(ByVal StuID As Integer, ByRef TuitionSel As Integer, ByRef Discount As Boolean) As Integer
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT AcctID, TuitionSel, Discount FROM Student WHERE StuID=?", StuID)
            If dr.Read Then
                If Not IsDBNull(dr.Item("TuitionSel")) Then TuitionSel = CInt(dr.Item("TuitionSel"))
                Discount = Not IsDBNull(dr.Item("Discount")) AndAlso CBool(dr.Item("Discount"))
                Return CInt(dr.Item("AcctID"))
            End If
        End Using
        Return 0
    End Function

#End Region

#Region "Tuition"

    ''' <summary>
    ''' The monthly tuition of a new roster place of the student in the class, after the discount
    ''' (DiscType True: an amount off, False: a fraction off, a value above 1 read as percent).
    ''' </summary>
    Public Function CalcTuition(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal StuID As Integer, ByVal ClID As Integer, ByVal TuitionSel As Integer, ByVal Discount As Boolean, ByVal DiscType As Boolean, ByVal DiscAmount As Single) As Decimal
        Dim ClTuition As Decimal = 0
        Dim ClLength As Integer = 0
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClTuition, ClLength FROM Class WHERE ClID=?", ClID)
            If dr.Read Then
                If Not IsDBNull(dr.Item("ClTuition")) Then ClTuition = CDec(dr.Item("ClTuition"))
                If Not IsDBNull(dr.Item("ClLength")) Then ClLength = CInt(dr.Item("ClLength"))
            End If
        End Using
        ' The classes (and minutes) already counted: the student's own, or for the account
        ' selections those of every active student of the account.
        Dim Count As Integer = 0
        Dim Minutes As Integer = 0
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT StuID, ClID, Length FROM ClRoster WHERE " & rosterScope(TuitionSel), rosterValues(TuitionSel, AcctID, StuID))
            While dr.Read
                If Not (CInt(dr.Item("StuID")) = StuID AndAlso CInt(dr.Item("ClID")) = ClID) Then
                    Count += 1
                    If Not IsDBNull(dr.Item("Length")) Then Minutes += CInt(dr.Item("Length"))
                End If
            End While
        End Using
        Return applyDiscount(baseTuition(SchID, TuitionSel, ClTuition, Count + 1, Minutes, ClLength), Discount, DiscType, DiscAmount)
    End Function

    ''' <summary>
    ''' Works the tuition of the student's roster places out again in enrolment order (for the
    ''' account selections the places of all the account's active students), keeping places whose
    ''' tuition was set by hand, and brings the students' and the account's totals up to date.
    ''' </summary>
    Public Sub ReCalcTuition(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal StuID As Integer, ByVal TuitionSel As Integer)
        Dim Places As New List(Of RosterPlace)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClRoster.CLRID, ClRoster.StuID, ClRoster.Length, ClRoster.Edit, ClRoster.Discount, ClRoster.DiscType, ClRoster.DiscAmount, ClRoster.Tuition, Class.ClTuition " & _
            "FROM ClRoster INNER JOIN Class ON ClRoster.ClID=Class.ClID WHERE " & rosterScope(TuitionSel, "ClRoster.") & " ORDER BY ClRoster.CLRID", rosterValues(TuitionSel, AcctID, StuID))
            While dr.Read
                Dim Place As New RosterPlace
                Place.CLRID = CInt(dr.Item("CLRID"))
                Place.StuID = CInt(dr.Item("StuID"))
                Place.Length = CInt(Num(dr.Item("Length")))
                Place.Edit = Flag(dr.Item("Edit"))
                Place.Discount = Flag(dr.Item("Discount"))
                Place.DiscType = Flag(dr.Item("DiscType"))
                Place.DiscAmount = CSng(Num(dr.Item("DiscAmount")))
                Place.Tuition = Math.Round(Num(dr.Item("Tuition")), 2)
                Place.ClTuition = Num(dr.Item("ClTuition"))
                Places.Add(Place)
            End While
        End Using

        Dim Students As New List(Of Integer)
        Students.Add(StuID)
        Dim Count As Integer = 0
        Dim Minutes As Integer = 0
        For Each Place As RosterPlace In Places
            Count += 1
            ' A tuition set by hand stays; the place still counts for the ones after it.
            If Not Place.Edit Then
                Dim Tuition As Decimal = applyDiscount(baseTuition(SchID, TuitionSel, Place.ClTuition, Count, Minutes, Place.Length), Place.Discount, Place.DiscType, Place.DiscAmount)
                If Tuition <> Place.Tuition Then
                    __DataBaseCore.ExecQuery("UPDATE ClRoster SET Tuition=? WHERE CLRID=?", Tuition, Place.CLRID)
                End If
            End If
            Minutes += Place.Length
            If Not Students.Contains(Place.StuID) Then Students.Add(Place.StuID)
        Next

        Dim StuMgr As New _studentManager
        For Each Student As Integer In Students
            StuMgr.setStuTuitionTime(Student, TuitionSel)
        Next
        Dim AcctMgr As New _accountManager
        AcctMgr.setAcctTimeTuition(AcctID)
    End Sub

#End Region

#Region "Private"

    Private Sub saveClassRow(ByVal ClID As Integer, ByVal ClassRow As DataRow)
        Dim Names As New List(Of String)
        Dim Values As New List(Of Object)
        For Each Column As String In ClassColumns
            If ClassRow.Table.Columns.Contains(Column) Then
                Names.Add(Column)
                If Column = "ClDayNo" AndAlso Not IsDBNull(ClassRow.Item(Column)) Then
                    Values.Add(CStr(ClassRow.Item(Column)))
                Else
                    Values.Add(ClassRow.Item(Column))
                End If
            End If
        Next
        Values.Add(ClID)
        __DataBaseCore.ExecQuery("UPDATE Class SET " & String.Join("=?, ", Names) & "=? WHERE ClID=?", Values.ToArray)
    End Sub

    ''' <summary>
    ''' The ClIDs of the school's classes in the main menu's order.
    ''' </summary>
    Private Function classOrder(ByVal ClassSort As Integer) As List(Of Integer)
        Dim OrderBy As String
        Select Case ClassSort
            Case 0
                OrderBy = "ClType, ClLevel, ClRoom, ClDayNo, ClTime"
            Case 1
                OrderBy = "ClDayNo, ClType, ClLevel, ClRoom, ClTime"
            Case 3
                OrderBy = "ClLAge, ClDayNo, ClTime, ClType, ClLevel, ClRoom"
            Case 4
                OrderBy = "ClKey, ClDayNo, ClTime, ClType, ClLevel, ClRoom"
            Case 5
                OrderBy = "ClLevel, ClDayNo, ClTime, ClType, ClRoom"
            Case 6
                OrderBy = "ClInstructor, ClDayNo, ClTime, ClType, ClLevel, ClRoom"
            Case 7
                OrderBy = "ClRoom, ClDayNo, ClTime, ClType, ClLevel"
            Case Else
                OrderBy = "ClDayNo, ClTime, ClType, ClLevel, ClRoom"
        End Select
        Dim IDs As New List(Of Integer)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClID FROM Class WHERE SchID=? ORDER BY " & OrderBy & ", ClID", oGlobal.SchID)
            While dr.Read
                IDs.Add(CInt(dr.Item("ClID")))
            End While
        End Using
        Return IDs
    End Function

    Private Function staffConflict(ByVal oClass As ClassRec, ByVal StaffID As Integer) As String
        If StaffID = 0 Then Return "OK"
        Dim Conflicts As String = classConflicts(oClass, "(ClTchID=? OR ClAst1=? OR ClAst2=? OR ClAst3=? OR ClAst4=?)", StaffID, StaffID, StaffID, StaffID, StaffID)
        If Conflicts.Length = 0 Then Return "OK"
        Return " is scheduled for:" & vbCr & Conflicts
    End Function

    ''' <summary>
    ''' The roster places tuition counts for: the student's, or for the account selections (2, 4)
    ''' those of the account's active students and the student's own.
    ''' </summary>
    Private Shared Function rosterScope(ByVal TuitionSel As Integer, Optional ByVal Prefix As String = "") As String
        If TuitionSel = 2 OrElse TuitionSel = 4 Then
            Return "(" & Prefix & "StuID IN (SELECT StuID FROM Student WHERE AcctID=? AND Status=0) OR " & Prefix & "StuID=?)"
        End If
        Return Prefix & "StuID=?"
    End Function

    Private Shared Function rosterValues(ByVal TuitionSel As Integer, ByVal AcctID As Integer, ByVal StuID As Integer) As Object()
        If TuitionSel = 2 OrElse TuitionSel = 4 Then Return New Object() {AcctID, StuID}
        Return New Object() {StuID}
    End Function

    ''' <summary>
    ''' The tuition of a class taken as the Position-th class, or as adding Minutes to the
    ''' MinutesBefore already held, before any discount.
    ''' </summary>
    Private Function baseTuition(ByVal SchID As Integer, ByVal TuitionSel As Integer, ByVal ClTuition As Decimal, ByVal Position As Integer, ByVal MinutesBefore As Integer, ByVal Minutes As Integer) As Decimal
        Select Case TuitionSel
            Case 1, 2
                Dim Amount As Decimal
                If tableAmount(SchID, Position, Amount) Then Return Amount
            Case 3, 4
                Dim Before, After As Decimal
                If timeAmount(SchID, MinutesBefore, Before) AndAlso timeAmount(SchID, MinutesBefore + Minutes, After) Then Return After - Before
            Case 5
                Return 0
        End Select
        Return ClTuition
    End Function

    ''' <summary>
    ''' The Amount of the tuition-by-class row for the Position-th class, past the last row the
    ''' last row's; False when the table is empty.
    ''' </summary>
    Private Function tableAmount(ByVal SchID As Integer, ByVal Position As Integer, ByRef Amount As Decimal) As Boolean
        Dim Found As Boolean = False
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClNo, Amount FROM TuitionClass WHERE SchID=? ORDER BY ClNo", SchID)
            While dr.Read
                Found = True
                Amount = Num(dr.Item("Amount"))
                If CInt(dr.Item("ClNo")) >= Position Then Exit While
            End While
        End Using
        Return Found
    End Function

    ''' <summary>
    ''' The monthly total of the tuition-by-time band holding Minutes of class a week, past the last
    ''' band the last band's (no time costs nothing); False when the table is empty.
    ''' </summary>
    Private Function timeAmount(ByVal SchID As Integer, ByVal Minutes As Integer, ByRef Amount As Decimal) As Boolean
        Dim Found As Boolean = False
        Dim Hours As Double = Minutes / 60
        Amount = 0
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Start, Stop, Amount FROM TuitionTime WHERE SchID=? ORDER BY Start", SchID)
            While dr.Read
                Found = True
                Amount = Num(dr.Item("Amount"))
                If Hours <= CDbl(Num(dr.Item("Stop"))) Then Exit While
            End While
        End Using
        If Minutes <= 0 Then Amount = 0
        Return Found
    End Function

    Private Shared Function applyDiscount(ByVal Tuition As Decimal, ByVal Discount As Boolean, ByVal DiscType As Boolean, ByVal DiscAmount As Single) As Decimal
        If Discount Then
            If DiscType Then
                Tuition -= CDec(DiscAmount)
            Else
                Dim Fraction As Decimal = CDec(DiscAmount)
                If Fraction > 1 Then Fraction /= 100
                Tuition -= Tuition * Fraction
            End If
            If Tuition < 0 Then Tuition = 0
        End If
        Return Math.Round(Tuition, 2)
    End Function

    ''' <summary>
    ''' Minutes after midnight of a class start, from ClTime (HHmm) or else ClStart (" 9:30am").
    ''' </summary>
    Private Shared Function startMinutes(ByVal ClTime As String, ByVal ClStart As String) As Integer
        Dim t As String = Text(ClTime).Trim
        If t.Length = 4 AndAlso IsNumeric(t) Then Return CInt(Left(t, 2)) * 60 + CInt(Right(t, 2))
        Dim d As Date
        If Date.TryParse(Text(ClStart).Trim.Replace("am", " AM").Replace("pm", " PM"), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d.Hour * 60 + d.Minute
        Return 0
    End Function

    Private Shared Function sameDay(ByVal DayNo1 As Integer, ByVal Day1 As String, ByVal DayNo2 As Integer, ByVal Day2 As String) As Boolean
        If DayNo1 > 0 AndAlso DayNo2 > 0 Then Return DayNo1 = DayNo2
        Return String.Equals(Text(Day1).Trim, Text(Day2).Trim, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Class RosterPlace
        Public CLRID As Integer
        Public StuID As Integer
        Public Length As Integer
        Public Edit As Boolean
        Public Discount As Boolean
        Public DiscType As Boolean
        Public DiscAmount As Single
        Public Tuition As Decimal
        Public ClTuition As Decimal
    End Class

    Private Shared Function Flag(ByVal Value As Object) As Boolean
        Return Not IsDBNull(Value) AndAlso CBool(Value)
    End Function

    Private Shared Function Num(ByVal Value As Object) As Decimal
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        Return CDec(Value)
    End Function

    Private Shared Function Text(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

#End Region

End Class

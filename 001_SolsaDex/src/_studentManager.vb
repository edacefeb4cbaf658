Imports System.Data.OleDb

''' <summary>
''' Work on the Student table and the rows that hang from a student: class roster places, wait
''' list places, class history and mail codes. Status is 0 active, 1 inactive, 2 prospect; 1/1/1900
''' stands for an empty date. A history row is open (the student is still in the class) while its
''' Stop is 1/1/1900.
''' </summary>
Public Class _studentManager

    ' The columns each typed-row save writes, taken by name from the student row.
    Private Shared ReadOnly StudentColumns() As String = {"ScanKey", "AcctID", "LName", "FName", "Address", "City", "State", "ZipCode", "Phone", "Cell", "EMail", "SSN", "PrivateF", _
        "Status", "DateReg", "InactiveDate", "TuitionSel", "Gender", "Discount", "BirthDate", "School", "Grade", "YearStarted", "YearsAtSchool", "AcctName", _
        "PicturePath", "StudentFee", "StudentFeeAmount", "CardUses", "CardExpire", "CardClass1", "CardClass2"}
    Private Shared ReadOnly MedicalColumns() As String = {"DrName", "DrPhone", "Allergies", "OtherMed"}
    Private Shared ReadOnly MeasurementColumns() As String = {"Bust", "Hips", "Waist", "Inseam", "Girth"}

#Region "Student"

    ''' <summary>
    ''' Adds a student to the account with the account's address, phone, name and tuition
    ''' selection and returns the new StuID, one more than the highest in use. ScanKey is the StuID.
    ''' </summary>
    Public Function addStudent(ByVal AcctID As Integer, ByVal FName As String, ByVal LName As String, ByVal Status As Integer, ByVal Gender As Boolean, ByVal Discount As Boolean) As Integer
        Dim newStuID As Integer = __DataBaseCore.ExecScalarI("SELECT MAX(StuID) FROM Student") + 1
        Dim Address As String = "", City As String = "", State As String = "", ZipCode As String = "", Phone As String = "", AcctName As String = ""
        Dim TuitionSel As Integer = oGlobal.School.TuitionSelect
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName, Address, City, State, ZipCode, Phone, TuitionSel FROM Account WHERE AcctID=?", AcctID)
            If dr.Read Then
                Address = Text(dr.Item("Address"))
                City = Text(dr.Item("City"))
                State = Text(dr.Item("State"))
                ZipCode = Text(dr.Item("ZipCode"))
                Phone = Text(dr.Item("Phone"))
                AcctName = (Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))).Trim
                If Not IsDBNull(dr.Item("TuitionSel")) Then TuitionSel = CInt(dr.Item("TuitionSel"))
            End If
        End Using
        Dim InactiveDate As Date = #1/1/1900#
        If Status = 1 Then InactiveDate = Now.Date

        __DataBaseCore.ExecQuery("INSERT INTO Student (SchID, StuID, ScanKey, AcctID, LName, FName, Address, City, State, ZipCode, Phone, Cell, EMail, SSN, PrivateF, " & _
            "Status, DateReg, InactiveDate, TuitionSel, Gender, Discount, BirthDate, School, Grade, YearStarted, YearsAtSchool, AcctName, NoClasses, MTuition, ClassTime, " & _
            "Bust, Hips, Waist, Inseam, Girth, DrName, DrPhone, Allergies, OtherMed, PicturePath, StudentFee, StudentFeeAmount, CardUses, CardExpire, CardClass1, CardClass2, Notes) VALUES (" & _
            "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, '', '', '', False, ?, ?, ?, ?, ?, ?, ?, '', '', ?, 0, ?, 0, 0, 0, " & _
            "0, 0, 0, 0, 0, '', '', '', '', '', '<none>', 0, 0, ?, 0, 0, '')", _
            oGlobal.SchID, newStuID, CStr(newStuID), AcctID, Left(LName, 35), Left(FName, 20), Address, City, State, ZipCode, Phone, _
            Status, Now.Date, InactiveDate, TuitionSel, Gender, Discount, #1/1/1900#, CStr(Now.Year), Left(AcctName, 55), #1/1/1900#)
        Return newStuID
    End Function

    ''' <summary>
    ''' Writes every field of the record to the student.
    ''' </summary>
    Public Sub saveStudent(ByVal StuID As Integer, ByVal oStu As StuRec)
        Dim ScanKey As String = Text(oStu.ScanKey)
        If ScanKey.Length = 0 Then ScanKey = CStr(StuID)
        __DataBaseCore.ExecQuery("UPDATE Student SET ScanKey=?, AcctID=?, LName=?, FName=?, Address=?, City=?, State=?, ZipCode=?, Phone=?, Cell=?, EMail=?, SSN=?, PrivateF=?, " & _
            "Status=?, DateReg=?, InactiveDate=?, TuitionSel=?, Gender=?, Discount=?, BirthDate=?, School=?, Grade=?, YearStarted=?, YearsAtSchool=?, AcctName=?, " & _
            "NoClasses=?, MTuition=?, ClassTime=?, Bust=?, Hips=?, Waist=?, Inseam=?, Girth=?, DrName=?, DrPhone=?, Allergies=?, OtherMed=?, PicturePath=?, " & _
            "StudentFee=?, StudentFeeAmount=?, CardUses=?, CardExpire=?, CardClass1=?, CardClass2=?, Notes=? WHERE StuID=?", _
            ScanKey, oStu.AcctID, Text(oStu.LName), Text(oStu.FName), Text(oStu.Address), Text(oStu.City), Text(oStu.State), Text(oStu.ZipCode), Text(oStu.Phone), _
            Text(oStu.Cell), Text(oStu.EMail), Text(oStu.SSN), oStu.PrivateF, oStu.Status, oStu.DateReg, oStu.InactiveDate, oStu.TuitionSel, oStu.Gender, oStu.Discount, _
            oStu.BirthDate, Text(oStu.School), Text(oStu.Grade), Text(oStu.YearStarted), oStu.YearsAtSchool, Text(oStu.AcctName), oStu.NoClasses, oStu.MTuition, _
            oStu.ClassTime, oStu.Bust, oStu.Hips, oStu.Waist, oStu.Inseam, oStu.Girth, Text(oStu.DrName), Text(oStu.DrPhone), Text(oStu.Allergies), Text(oStu.OtherMed), _
            Text(oStu.PicturePath), Text(oStu.StudentFee), oStu.StudentFeeAmount, oStu.CardUses, oStu.CardExpire, oStu.CardClass1, oStu.CardClass2, Text(oStu.Notes), StuID)
    End Sub

    ''' <summary>
    ''' Writes the student's name, address, contact, status, school, tuition choice, fee and class
    ''' card from the row. Medical details, measurements, tuition totals and notes have their own
    ''' saves.
    ''' </summary>
    Public Sub saveStudent1(ByVal StuID As Integer, ByVal Stu As DB_Student.StudentRow)
        saveColumns(StuID, Stu, StudentColumns)
    End Sub

    Public Sub saveStuMedical(ByVal StuID As Integer, ByVal Stu As DB_Student.StudentRow)
        saveColumns(StuID, Stu, MedicalColumns)
    End Sub

    Public Sub saveStuMeasurements(ByVal StuID As Integer, ByVal Stu As DB_Student.StudentRow)
        saveColumns(StuID, Stu, MeasurementColumns)
    End Sub

    Public Sub saveStuTuition(ByVal StuID As Integer, ByVal MTuition As Decimal, ByVal ClassTime As Integer, ByVal NoClasses As Integer)
        __DataBaseCore.ExecQuery("UPDATE Student SET MTuition=?, ClassTime=?, NoClasses=? WHERE StuID=?", Math.Round(MTuition, 2), ClassTime, NoClasses, StuID)
    End Sub

    Public Function getStudentNotes(ByVal StuID As Integer) As String
        Return __DataBaseCore.ExecScalarStr("SELECT Notes FROM Student WHERE StuID=?", StuID)
    End Function

    Public Sub saveStuNotes(ByVal StuID As Integer, ByVal Notes As String)
        __DataBaseCore.ExecQuery("UPDATE Student SET Notes=? WHERE StuID=?", Text(Notes), StuID)
    End Sub

    ''' <summary>
    ''' The number of active and inactive students, the count the student limit applies to.
    ''' </summary>
    Public Function getStuCount() As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM Student WHERE Status<2")
    End Function

    ''' <summary>
    ''' "First Last" of the student.
    ''' </summary>
    Public Function getStuName(ByVal StuID As Integer) As String
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName FROM Student WHERE StuID=?", StuID)
            If dr.Read Then Return (Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))).Trim
        End Using
        Return ""
    End Function

    Public Function getStuAcctID(ByVal StuID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT AcctID FROM Student WHERE StuID=?", StuID)
    End Function

    ''' <summary>
    ''' "First Last" of the account holder of the student's account.
    ''' </summary>
    Public Function getStuAcctName(ByVal StuID As Integer) As String
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName, LName FROM Account WHERE AcctID=?", getStuAcctID(StuID))
            If dr.Read Then Return (Text(dr.Item("FName")) & " " & Text(dr.Item("LName"))).Trim
        End Using
        Return ""
    End Function

    Public Function getStuAcctPhone(ByVal AcctID As Integer) As String
        Return __DataBaseCore.ExecScalarStr("SELECT Phone FROM Account WHERE AcctID=?", AcctID)
    End Function

    ''' <summary>
    ''' The number of classes the student is enrolled in.
    ''' </summary>
    Public Function getStuClassCount(ByVal StuID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(ClID) FROM ClRoster WHERE StuID=?", StuID)
    End Function

    Public Function getStuTuitionSel(ByVal StuID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT TuitionSel FROM Student WHERE StuID=?", StuID)
    End Function

    ''' <summary>
    ''' Brings the student's class count, weekly minutes and monthly tuition up to the roster. The
    ''' monthly tuition counts only for an active student whose selection is below custom (5).
    ''' </summary>
    Public Sub setStuTuitionTime(ByVal StuID As Integer, ByVal TuitionSel As Integer)
        Dim NoClasses As Integer = 0
        Dim ClassTime As Integer = 0
        Dim Tuition As Decimal = 0
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Tuition, Length FROM ClRoster WHERE StuID=?", StuID)
            While dr.Read
                NoClasses += 1
                If Not IsDBNull(dr.Item("Length")) Then ClassTime += CInt(dr.Item("Length"))
                If Not IsDBNull(dr.Item("Tuition")) Then Tuition += CDec(dr.Item("Tuition"))
            End While
        End Using
        If __DataBaseCore.ExecScalarI("SELECT Status FROM Student WHERE StuID=?", StuID) <> 0 OrElse TuitionSel >= 5 Then Tuition = 0
        saveStuTuition(StuID, Tuition, ClassTime, NoClasses)
    End Sub

    Public Sub setStuActive(ByVal StuID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Student SET Status=0, InactiveDate=? WHERE StuID=?", #1/1/1900#, StuID)
    End Sub

    Public Sub setStuInactive(ByVal StuID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Student SET Status=1, InactiveDate=? WHERE StuID=?", Now.Date, StuID)
    End Sub

    Public Sub setAcctActive(ByVal AcctID As Integer)
        __DataBaseCore.ExecQuery("UPDATE Account SET Status=0, InactiveDate=? WHERE AcctID=?", #1/1/1900#, AcctID)
    End Sub

    ''' <summary>
    ''' The next student after the given one in last name, first name, StuID order among those
    ''' matching Filter; 0 when there is none.
    ''' </summary>
    Public Function getNextStu(ByVal StuID As Integer, ByVal LName As String, ByVal FName As String, ByVal Filter As String) As Integer
        Return findStu(StuID, LName, FName, Filter, True)
    End Function

    Public Function getPrevStu(ByVal StuID As Integer, ByVal LName As String, ByVal FName As String, ByVal Filter As String) As Integer
        Return findStu(StuID, LName, FName, Filter, False)
    End Function

#End Region

#Region "Classes and wait list"

    Public Function chkStuInClass(ByVal StuID As Integer, ByVal ClID As Integer) As Boolean
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM ClRoster WHERE StuID=? AND ClID=?", StuID, ClID) > 0
    End Function

    Public Function chkStuOnWaitList(ByVal StuID As Integer, ByVal ClID As Integer) As Boolean
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM ClWaitList WHERE StuID=? AND ClID=?", StuID, ClID) > 0
    End Function

    ''' <summary>
    ''' The student's other classes that meet on the class's day at an overlapping time, one line
    ''' each; "F" when there is none.
    ''' </summary>
    Public Function chkStuClConflict(ByVal oClass As ClassRec, ByVal StuID As Integer) As String
        Dim Conflicts As String = _classManager.classConflicts(oClass, "ClID IN (SELECT ClID FROM ClRoster WHERE StuID=?)", StuID)
        If Conflicts.Length = 0 Then Return "F"
        Return Conflicts
    End Function

    ''' <summary>
    ''' Takes the student out of the class and brings the class's enrolled count up to date.
    ''' </summary>
    Public Sub delStufromClass(ByVal StuID As Integer, ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM ClRoster WHERE StuID=? AND ClID=?", StuID, ClID)
        Dim ClMgr As New _classManager
        Dim ClSize, WaitCount As Integer
        ClMgr.getClassRosterCount(ClID, ClSize, WaitCount)
        ClMgr.updateClCur(ClID, ClSize)
    End Sub

    Public Sub delStufromWaitList(ByVal StuID As Integer, ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM ClWaitList WHERE StuID=? AND ClID=?", StuID, ClID)
        Dim ClMgr As New _classManager
        ClMgr.setClWaitCount(ClID)
    End Sub

    Public Sub delWaitListbyID(ByVal WaitID As Integer, ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM ClWaitList WHERE WaitID=?", WaitID)
        Dim ClMgr As New _classManager
        ClMgr.setClWaitCount(ClID)
    End Sub

    Public Sub updateClRosterRecital(ByVal StuID As Integer, ByVal ClID As Integer, ByVal Recital As Boolean)
        __DataBaseCore.ExecQuery("UPDATE ClRoster SET Recital=? WHERE StuID=? AND ClID=?", Recital, StuID, ClID)
    End Sub

    ''' <summary>
    ''' Sets a tuition by hand: the roster place is marked edited, so a recalculation keeps it, and
    ''' the student's monthly tuition follows.
    ''' </summary>
    Public Sub updateClRosterTuition(ByVal StuID As Integer, ByVal ClID As Integer, ByVal Tuition As Decimal)
        __DataBaseCore.ExecQuery("UPDATE ClRoster SET Tuition=?, Edit=True WHERE StuID=? AND ClID=?", Math.Round(Tuition, 2), StuID, ClID)
        setStuTuitionTime(StuID, getStuTuitionSel(StuID))
    End Sub

#End Region

#Region "History and mail codes"

    ''' <summary>
    ''' Opens a history row for the class from today; the AcctID is not part of the history.
    ''' </summary>
    Public Sub addStuHistory(ByVal StuID As Integer, ByVal AcctID As Integer, ByVal oClass As ClassRec)
        Dim newHistID As Integer = __DataBaseCore.ExecScalarI("SELECT MAX(HistID) FROM StuHistory") + 1
        Dim ClassText As String = Text(oClass.ClType) & " " & Text(oClass.ClLevel) & " " & Text(oClass.ClDay) & " " & Text(oClass.ClStart).Trim
        __DataBaseCore.ExecQuery("INSERT INTO StuHistory (SchID, HistID, StuID, ClID, Start, Stop, Class, Comment) VALUES (?, ?, ?, ?, ?, ?, ?, '')", _
            oGlobal.SchID, newHistID, StuID, oClass.ClID, Now.Date, #1/1/1900#, Left(ClassText, 30))
    End Sub

    ''' <summary>
    ''' Closes the student's open history row of the class on StopDate with the comment.
    ''' </summary>
    Public Sub updateStuHistoryStop(ByVal StuID As Integer, ByVal ClID As Integer, ByVal StopDate As Date, ByVal Comment As String)
        __DataBaseCore.ExecQuery("UPDATE StuHistory SET Stop=?, Comment=? WHERE StuID=? AND ClID=? AND (Stop IS NULL OR Stop=?)", StopDate, Left(Text(Comment), 255), StuID, ClID, #1/1/1900#)
    End Sub

    ''' <summary>
    ''' Removes the student's open history row of the class, as if the student had never been in it.
    ''' </summary>
    Public Sub delStuHistory(ByVal StuID As Integer, ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM StuHistory WHERE StuID=? AND ClID=? AND (Stop IS NULL OR Stop=?)", StuID, ClID, #1/1/1900#)
    End Sub

    ''' <summary>
    ''' Gives the student the mail code unless the student already has it.
    ''' </summary>
    Public Sub addStuMailCode(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal StuID As Integer, ByVal MCode As String)
        If __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM StuMail WHERE StuID=? AND MCode=?", StuID, MCode) = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO StuMail (SchID, AcctID, StuID, MCode) VALUES (?, ?, ?, ?)", SchID, AcctID, StuID, MCode)
        End If
    End Sub

#End Region

#Region "Private"

    Private Sub saveColumns(ByVal StuID As Integer, ByVal Stu As DataRow, ByVal Columns() As String)
        Dim Names As New List(Of String)
        Dim Values As New List(Of Object)
        For Each Column As String In Columns
            If Stu.Table.Columns.Contains(Column) Then
                Names.Add(Column)
                Values.Add(Stu.Item(Column))
            End If
        Next
        If Names.Count = 0 Then Exit Sub
        Values.Add(StuID)
        __DataBaseCore.ExecQuery("UPDATE Student SET " & String.Join("=?, ", Names) & "=? WHERE StuID=?", Values.ToArray)
    End Sub

    ''' <summary>
    ''' The neighbour in last name, first name, StuID order: the first student whose key comes
    ''' after (or, going back, before) the given one.
    ''' </summary>
    Private Function findStu(ByVal StuID As Integer, ByVal LName As String, ByVal FName As String, ByVal Filter As String, ByVal Forward As Boolean) As Integer
        Dim Compare As String = If(Forward, ">", "<")
        Dim Order As String = If(Forward, "", " DESC")
        If String.IsNullOrWhiteSpace(Filter) Then Filter = "Status<3"
        Return __DataBaseCore.ExecScalarI("SELECT TOP 1 StuID FROM Student WHERE " & Filter & " AND (LName" & Compare & "? OR (LName=? AND FName" & Compare & "?) OR (LName=? AND FName=? AND StuID" & Compare & "?)) " & _
            "ORDER BY LName" & Order & ", FName" & Order & ", StuID" & Order, Text(LName), Text(LName), Text(FName), Text(LName), Text(FName), StuID)
    End Function

    Private Shared Function Text(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

#End Region

End Class

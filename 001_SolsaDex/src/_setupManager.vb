''' <summary>
''' Maintains per-school setup lookup tables (account alerts, sources, fees, rooms, doctors,
''' schools, skills, tuition tiers and time bands, mail codes, charge codes and users) by building
''' SQL text and handing it to __DataBaseCore. Most lookups follow one pattern: an add method looks
''' for an existing row with the same name and inserts with the next ID only if none is found, a chk
''' method counts the rows that refer to the entry, a delete method removes the entry and clears or
''' removes those references, and an update method carries a rename into the dependent tables.
''' Account, Student, Class and Trans hold the lookup's text rather than its ID, so renames and
''' deletes are matched by text; skills are the exception and are linked by SkillID. Most tuition
''' changes are followed by a recalc pass that rewrites the ordering and running-total columns. Text
''' values have single quotes doubled, and Single and Decimal values are formatted with the
''' invariant culture before they are placed in the SQL.
''' </summary>
Public Class _setupManager
    'Members of this class perform specific work functions involving one database table and its related tables.
    'Methods that act upon other class's tables will be moved to the appropriate class.

    Public Function getActiveStudents(ByVal SchID As Integer) As OleDb.OleDbDataReader
        ' Active means Status=0. Rows are ordered by account and then by student, so all students
        ' of one account arrive together.
        Dim dr As OleDb.OleDbDataReader
        dr = __DataBaseCore.ExecQueryReturnDR("SELECT AcctID, StuID, TuitionSel FROM Student WHERE SchID=" & SchID & " and Status=0 ORDER BY AcctID,StuID")
        ' The reader is returned open. Like the readers used in the recalc methods below, it has
        ' to be closed once reading is done.
        Return dr
    End Function



#Region "Trans"


#End Region


    ''' <summary>
    ''' Saves the check-in settings for a school as a single new row; this method does not check for
    ''' an existing row first.
    ''' </summary>
    Public Sub addSChkin(ByVal SchID As Integer, ByVal EachClass As Boolean, ByVal PriorTo As Integer, ByVal AbsentAfter As Integer, ByVal ComPort As Integer, ByVal BaudRate As Integer, ByVal DataBits As Integer, ByVal Parity As Char, ByVal StopBits As Integer, ByVal FlowControl As Integer)
        ' Concatenating a Boolean produces the text True or False, so EachClass is stored as the
        ' quoted word; Parity is a single character and is also quoted.
        __DataBaseCore.ExecQuery("Insert into SChkin (SchID, EachClass, PriorTo, AbsentAfter, ComPort, BaudRate, DataBits, Parity, StopBits, FlowControl)Values (" & SchID & ", '" & EachClass & "', " & PriorTo & ", " & AbsentAfter & ", " & ComPort & ", " & BaudRate & ", " & DataBits & ", '" & Parity & "', " & StopBits & ", " & FlowControl & ")")
    End Sub

    ''' <summary>
    ''' The multiplier and discount are written with the invariant culture so the decimal separator
    ''' is always a dot; for example 1.5 never becomes 1,5 on a machine with a comma locale.
    ''' </summary>
    Public Sub addAcctBilling(ByVal SchID As Integer, ByVal CycleNo As Integer, ByVal Multiply As Single, ByVal DiscType As Boolean, ByVal DiscAmount As Single, ByVal CycleName As String)
        Dim newName As String
        ' Doubling single quotes keeps a name with an apostrophe inside the SQL string literal;
        ' Bob's Cycle is written as Bob''s Cycle.
        newName = Replace(CycleName, "'", "''")

        __DataBaseCore.ExecQuery("Insert into AcctBilling (SchID, CycleNo, Multiply, DiscType, DiscAmount, CycleName) Values (" & SchID & ", " & CycleNo & ", " & Multiply.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & DiscType & "', " & DiscAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", '" & newName & "')")
    End Sub

    ''' <summary>
    ''' Finds the row by CycleNo within the school and overwrites every other field. CycleNo itself
    ''' cannot be changed through this method.
    ''' </summary>
    Public Sub updateAcctBilling(ByVal SchID As Integer, ByVal CycleNo As Integer, ByVal Multiply As Single, ByVal DiscType As Boolean, ByVal DiscAmount As Single, ByVal CycleName As String)
        ' Here DiscType goes into the SQL as the bare word True or False, without quotes.
        __DataBaseCore.ExecQuery("Update AcctBilling Set Multiply=" & Multiply.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", DiscType=" & DiscType & ", DiscAmount=" & DiscAmount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", CycleName='" & CycleName.Replace("'", "''") & "' where CycleNo=" & CycleNo & " and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Adds an alert only when no row anywhere in AcctAlert already has exactly this text.
    ''' </summary>
    Public Sub addAcctAlert(ByVal SchID As Integer, ByVal Alert As String, ByVal Color As Integer, ByVal PopUp As Boolean)
        Dim isAlert As Integer
        Dim newAlert As String
        newAlert = Replace(Alert, "'", "''")

        ' The duplicate check and the MAX lookup below do not filter on SchID, so alert text and
        ' AlertID are compared across all schools.
        isAlert = __DataBaseCore.ExecScalarI("SELECT COUNT(AlertID) FROM AcctAlert where Alert='" & newAlert & "'")
        If isAlert = 0 Then
            Dim newAlertID As Integer

            ' The new ID is one more than the highest existing AlertID; for example, IDs 1, 2 and
            ' 7 give 8. Gaps left by deletions are not reused.
            newAlertID = __DataBaseCore.ExecScalarI("SELECT MAX(AlertID) FROM AcctAlert") + 1

            __DataBaseCore.ExecQuery("INSERT INTO AcctAlert (SchID, AlertID, Alert, Color, Popup) Values (" & SchID & ", " & newAlertID & ", '" & newAlert & "', " & Color & ", " & PopUp & ")")
        End If
    End Sub

    ''' <summary>
    ''' Returns how many accounts in the school carry this alert text; zero means the alert is not
    ''' in use there.
    ''' </summary>
    Public Function chkAcctAlert(ByVal Alert As String, ByVal SchID As Integer) As Integer
        Dim lockoutCount As Integer
        lockoutCount = __DataBaseCore.ExecScalarI("SELECT COUNT(AcctID) FROM Account WHERE Alert='" & Alert.Replace("'", "''") & "' and SchID=" & SchID)
        Return lockoutCount
    End Function

    ''' <summary>
    ''' The alert row is removed by ID, but accounts refer to the alert by its text, so the text is
    ''' needed to clear them.
    ''' </summary>
    Public Sub deleteAcctAlert(ByVal AlertID As Integer, ByVal Alert As String)
        __DataBaseCore.ExecQuery("DELETE FROM AcctAlert WHERE AlertID=" & AlertID)
        ' This clearing matches on text only and is not limited to one school.
        __DataBaseCore.ExecQuery("UPDATE Account SET Alert='' WHERE Alert='" & Alert.Replace("'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Renames an alert and changes its colour and popup flag. Returns False, and changes nothing,
    ''' when another alert already uses the new text.
    ''' </summary>
    Public Function updateAcctAlert(ByVal AlertID As Integer, ByVal Alert As String, ByVal Color As Integer, ByVal Popup As Boolean) As Boolean
        Dim newAlert As String
        Dim Check As Integer
        Dim oldAlert As String

        newAlert = Replace(Alert, "'", "''")

        ' Gets the ID of any alert that already has the new text. The code treats 0 as no match,
        ' and a match on this same AlertID counts as a rename to itself, for example when only the
        ' colour changes.
        Check = __DataBaseCore.ExecScalarI("SELECT AlertID FROM AcctAlert WHERE Alert='" & newAlert & "'")
        If Check = 0 Or Check = AlertID Then
            ' The old text must be read before AcctAlert is updated below; otherwise the old value
            ' would be lost and the accounts could not be found.
            oldAlert = (__DataBaseCore.ExecScalarStr("SELECT Alert FROM AcctAlert where AlertID=" & AlertID)).Replace("'", "''")
            ' Accounts are moved from the old text to the new text so they stay linked to the
            ' renamed alert.
            __DataBaseCore.ExecQuery("UPDATE Account SET Alert='" & newAlert & "' WHERE Alert='" & oldAlert & "'")
            __DataBaseCore.ExecQuery("UPDATE AcctAlert SET Alert='" & newAlert & "', Color=" & Color & ", Popup=" & Popup & " WHERE AlertID=" & AlertID)
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Adds a source to the school unless a source with the same text already exists there. The
    ''' value returned is 0 whether or not a row was inserted, so the return value does not tell the
    ''' caller which case occurred.
    ''' </summary>
    Public Function addAcctSource(ByVal SchID As Integer, ByVal Source As String) As Integer
        Dim nvrID, Check As Integer
        nvrID = 0

        Check = __DataBaseCore.ExecScalarI("SELECT COUNT(SourceID) FROM AcctSource where Source='" & Source.Replace("'", "''") & "' and SchID=" & SchID)
        If Check = 0 Then
            ' The next SourceID is counted per school: the school's highest ID plus one.
            nvrID = __DataBaseCore.ExecScalarI("SELECT MAX(SourceID) FROM AcctSource WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("INSERT INTO AcctSource (SchID, SourceID, Source) VALUES (" & SchID & ", " & nvrID & ", '" & Source.Replace("'", "''") & "')")
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Counts the school's accounts whose Source text matches; zero means the source is not in use.
    ''' </summary>
    Public Function chkAcctSource(ByVal Source As String, ByVal SchID As Integer) As Integer
        Dim ckcount As Integer
        ckcount = __DataBaseCore.ExecScalarI("Select Count(AcctID) from Account where Source='" & Source.Replace("'", "''") & "' and SchID=" & SchID)
        Return ckcount
    End Function

    ''' <summary>
    ''' Removes the source and then blanks the Source field of any account in the same school that
    ''' held its text.
    ''' </summary>
    Public Sub deleteAcctSource(ByVal SourceID As Integer, ByVal Source As String, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from AcctSource where SourceID=" & SourceID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Account Set Source='' where Source='" & Source.Replace("'", "''") & "' and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Returns False when a different source in the school already has the new text; otherwise it
    ''' renames the source and its accounts and returns True.
    ''' </summary>
    Public Function updateAcctSource(ByVal SchID As Integer, ByVal Source As String, ByVal SourceID As Integer) As Boolean
        Dim Check As Integer
        Dim oldSource As String

        ' A result of 0 (no match) or this SourceID itself lets the rename go ahead.
        Check = __DataBaseCore.ExecScalarI("SELECT SourceID FROM AcctSource WHERE Source='" & Source.Replace("'", "''") & "' and SchID=" & SchID)
        If Check = 0 Or Check = SourceID Then
            ' Reads the current text so that the accounts still holding it can be found and
            ' updated.
            oldSource = __DataBaseCore.ExecScalarStr("SELECT Source FROM AcctSource where SourceID=" & SourceID & " and SchID=" & SchID)
            oldSource = Replace(oldSource, "'", "''")
            __DataBaseCore.ExecQuery("Update Account Set Source='" & Source.Replace("'", "''") & "' where Source='" & oldSource & "' and SchID=" & SchID)
            __DataBaseCore.ExecQuery("Update AcctSource Set Source='" & Source.Replace("'", "''") & "' where SourceID=" & SourceID & " and SchID=" & SchID)
            Return True
        Else
            Return False
        End If
    End Function

#Region "AcctStuFee"

    ''' <summary>
    ''' Returns the FeeID of an existing fee with the same description, or 0 after inserting a new
    ''' one. A caller can therefore read 0 as "added".
    ''' </summary>
    Public Function addAcctStuFee(ByVal SchID As Integer, ByVal FeeDesc As String, ByVal Amount As Decimal) As Integer
        Dim ck, newFeeID As Integer
        ck = 0

        ck = __DataBaseCore.ExecScalarI("Select FeeID from AcctStuFee where FeeDesc='" & FeeDesc.Replace("'", "''") & "' and SchID=" & SchID)
        If ck = 0 Then
            ' New FeeIDs are counted per school as that school's highest FeeID plus one.
            newFeeID = __DataBaseCore.ExecScalarI("SELECT MAX(FeeID) FROM AcctStuFee WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into AcctStuFee (SchID, FeeID, FeeDesc, Amount) Values (" & SchID & ", " & newFeeID & ", '" & FeeDesc.Replace("'", "''") & "', " & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")")
        End If
        Return ck
    End Function

    ''' <summary>
    ''' The result is the number of accounts plus the number of students in the school that use this
    ''' fee description; for example, 3 accounts and 2 students give 5.
    ''' </summary>
    Public Function chkAcctStuFee(ByVal FeeDesc As String, ByVal SchID As Integer) As Integer
        Dim ckFee As Integer
        ckFee = __DataBaseCore.ExecScalarI("Select Count(AcctID) from Account where AccountFee='" & FeeDesc.Replace("'", "''") & "' and SchID=" & SchID) + __DataBaseCore.ExecScalarI("Select Count(StuID) from Student where StudentFee='" & FeeDesc.Replace("'", "''") & "' and SchID=" & SchID)
        Return ckFee
    End Function

    Public Sub deleteAcctStuFee(ByVal FeeID As Integer, ByVal FeeDesc As String, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from AcctStuFee where FeeID=" & FeeID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Account Set AccountFee='<none>', AccountFeeAmount=0 where AccountFee='" & FeeDesc.Replace("'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Student Set StudentFee='<none>', StudentFeeAmount=0 where StudentFee='" & FeeDesc.Replace("'", "''") & "' and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Always returns 0. The fee row is looked up by FeeID, so the new description is not checked
    ''' against other fees.
    ''' </summary>
    Public Function updateAcctStuFee(ByVal SchID As Integer, ByVal FeeDesc As String, ByVal Amount As Decimal, ByVal FeeID As Integer) As Integer
        Dim oldFeeDesc As String
        ' The old description is read first because accounts and students refer to the fee by its
        ' text.
        oldFeeDesc = __DataBaseCore.ExecScalarStr("Select FeeDesc from AcctStuFee where FeeID=" & FeeID & " and SchID=" & SchID)
        oldFeeDesc = Replace(oldFeeDesc, "'", "''")
        ' Only the description is carried over to accounts and students; their stored fee amounts
        ' are not changed here. The new Amount is written only to AcctStuFee.
        __DataBaseCore.ExecQuery("Update Account Set AccountFee='" & FeeDesc.Replace("'", "''") & "' where AccountFee='" & oldFeeDesc & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Student Set StudentFee='" & FeeDesc.Replace("'", "''") & "' where StudentFee='" & oldFeeDesc & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update AcctStuFee Set FeeDesc='" & FeeDesc.Replace("'", "''") & "' , Amount=" & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where FeeID=" & FeeID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "ClRoom"

    ''' <summary>
    ''' Returns the RoomID of an existing room with the same name, or 0 once a new room has been
    ''' inserted. Room IDs are counted per school.
    ''' </summary>
    Public Function addClRoom(ByVal SchID As Integer, ByVal Room As String, ByVal Desc As String) As Integer
        Dim newRoomID, ckRoom As Integer
        ckRoom = 0

        ckRoom = __DataBaseCore.ExecScalarI("Select RoomID from ClRoom where RoomName='" & Replace(Room, "'", "''") & "' and SchID=" & SchID)
        If ckRoom = 0 Then
            newRoomID = __DataBaseCore.ExecScalarI("SELECT MAX(RoomID) FROM ClRoom WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into ClRoom (SchID, RoomID, RoomName, Description) Values (" & SchID & ", " & newRoomID & ", '" & Replace(Room, "'", "''") & "', '" & Desc.Replace("'", "''") & "')")
        End If
        Return ckRoom
    End Function

    ''' <summary>
    ''' Counts the school's classes whose ClRoom text equals the room name; zero means no class is
    ''' scheduled in it.
    ''' </summary>
    Public Function chkClRoom(ByVal Room As String, ByVal SchID As Integer) As Integer
        Dim ckClass As Integer
        ckClass = __DataBaseCore.ExecScalarI("Select Count(ClID) from Class where ClRoom='" & Replace(Room, "'", "''") & "' and SchID=" & SchID)
        Return ckClass
    End Function

    ''' <summary>
    ''' Only the ClRoom row is removed; Class rows that name this room are not touched here.
    ''' </summary>
    Public Sub deleteClRoom(ByVal RoomID As Integer, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from ClRoom where RoomID=" & RoomID & " and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Renames a room and replaces its description, then moves every class in the school from the
    ''' old name to the new one. Always returns 0.
    ''' </summary>
    Public Function updateClRoom(ByVal SchID As Integer, ByVal RoomID As Integer, ByVal Room As String, ByVal Desc As String) As Integer
        Dim oldRoom As String
        oldRoom = Replace(Desc, "'", "''")

        ' The name currently stored is read before the ClRoom row changes, so that classes still
        ' using it can be matched.
        oldRoom = __DataBaseCore.ExecScalarStr("Select RoomName from ClRoom where RoomID=" & RoomID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Class Set ClRoom='" & Replace(Room, "'", "''") & "' where ClRoom='" & Replace(oldRoom, "'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update ClRoom Set RoomName='" & Replace(Room, "'", "''") & "', Description='" & Desc.Replace("'", "''") & "' where RoomID=" & RoomID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "StuDoctor"

    ''' <summary>
    ''' Returns the DoctorID of an existing doctor with the same name, or 0 after inserting a new
    ''' doctor with the next per-school ID.
    ''' </summary>
    Public Function addStuDoctor(ByVal SchID As Integer, ByVal Doctor As String, ByVal Phone As String) As Integer
        Dim ck As Integer
        ck = 0

        ck = __DataBaseCore.ExecScalarI("Select DoctorID from StuDoctor where Doctor='" & Doctor.Replace("'", "''") & "' and SchID=" & SchID)
        If ck = 0 Then
            Dim newDoctorID As Integer
            newDoctorID = __DataBaseCore.ExecScalarI("SELECT MAX(DoctorID) FROM StuDoctor WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into StuDoctor (SchID, DoctorID, Doctor, Phone) Values (" & SchID & ", " & newDoctorID & ", '" & Doctor.Replace("'", "''") & "', '" & Replace(Phone, "'", "''") & "')")
        End If
        Return ck
    End Function

    ''' <summary>
    ''' Students store the doctor by name in DrName, so usage is counted by matching that text
    ''' within the school.
    ''' </summary>
    Public Function chkStuDoctor(ByVal Doctor As String, ByVal SchID As Integer) As Integer
        Dim ckcount As Integer
        ckcount = __DataBaseCore.ExecScalarI("Select Count(StuID) from Student where DrName='" & Doctor.Replace("'", "''") & "' and SchID=" & SchID)
        Return ckcount
    End Function

    ''' <summary>
    ''' Along with removing the doctor, both the name and the phone are cleared on the students who
    ''' used that doctor.
    ''' </summary>
    Public Sub deleteStuDoctor(ByVal DoctorID As Integer, ByVal Doctor As String, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from StuDoctor where DoctorID=" & DoctorID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Student Set DrName='', DrPhone='' where DrName='" & Doctor.Replace("'", "''") & "' and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Always returns 0. The new name and phone are written to matching students first and then to
    ''' the StuDoctor row.
    ''' </summary>
    Public Function updateStuDoctor(ByVal SchID As Integer, ByVal Doctor As String, ByVal newPhone As String, ByVal DoctorID As Integer) As Integer
        Dim oldDoctor As String

        ' The old name is read first because students are matched on DrName, not on DoctorID.
        oldDoctor = __DataBaseCore.ExecScalarStr("Select Doctor from StuDoctor where DoctorID=" & DoctorID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Student Set DrName='" & Doctor.Replace("'", "''") & "', DrPhone='" & Replace(newPhone, "'", "''") & "' where DrName='" & oldDoctor.Replace("'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update StuDoctor Set Doctor='" & Doctor.Replace("'", "''") & "', Phone='" & Replace(newPhone, "'", "''") & "' where DoctorID=" & DoctorID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "StuSchool"

    ''' <summary>
    ''' Returns the SchoolID of an existing school with the same name, or 0 after inserting a new
    ''' one with the next per-school ID. SchID identifies the owning record; SchoolID identifies the
    ''' entry in this list.
    ''' </summary>
    Public Function addStuSchool(ByVal SchID As Integer, ByVal School As String) As Integer
        Dim ck As Integer
        ck = 0

        ck = __DataBaseCore.ExecScalarI("Select SchoolID from StuSchool where School='" & School.Replace("'", "''") & "' and SchID=" & SchID)
        If ck = 0 Then
            Dim newSchoolID As Integer
            newSchoolID = __DataBaseCore.ExecScalarI("SELECT MAX(SchoolID) FROM StuSchool WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into StuSchool (SchID, SchoolID, School) Values (" & SchID & ", " & newSchoolID & ", '" & School.Replace("'", "''") & "')")
        End If
        Return ck
    End Function

    ''' <summary>
    ''' Counts the students in this SchID whose School text matches.
    ''' </summary>
    Public Function chkStuSchool(ByVal School As String, ByVal SchID As Integer) As Integer
        Dim ckcount As Integer
        ckcount = __DataBaseCore.ExecScalarI("Select Count(StuID) from Student where School='" & School.Replace("'", "''") & "' and SchID=" & SchID)
        Return ckcount
    End Function

    ''' <summary>
    ''' Students that named this school have their School field set to an empty string.
    ''' </summary>
    Public Sub deleteStuSchool(ByVal SchoolID As Integer, ByVal School As String, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from StuSchool where SchoolID=" & SchoolID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update Student Set School='' where School='" & School.Replace("'", "''") & "' and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Always returns 0. Students are renamed by matching the previous text, which is read before
    ''' the StuSchool row changes.
    ''' </summary>
    Public Function updateStuSchool(ByVal SchID As Integer, ByVal School As String, ByVal SchoolID As Integer) As Integer
        Dim oldSchool As String

        oldSchool = __DataBaseCore.ExecScalarStr("Select School from StuSchool where SchoolID=" & SchoolID & " and SchID=" & SchID)

        __DataBaseCore.ExecQuery("Update Student Set School='" & School.Replace("'", "''") & "' where School='" & Replace(oldSchool, "'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Update StuSchool Set School='" & School.Replace("'", "''") & "' where SchoolID=" & SchoolID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "StuSkill"

    ''' <summary>
    ''' Skill names are stored in the Skills table, and StuSkill links students by SkillID. Returns
    ''' the existing SkillID, or 0 after inserting.
    ''' </summary>
    Public Function addStuSkill(ByVal SchID As Integer, ByVal Skill As String) As Integer
        Dim ckSkill, newSkillID As Integer
        ckSkill = 0

        ckSkill = __DataBaseCore.ExecScalarI("Select SkillID from Skills where SkillName='" & Skill.Replace("'", "''") & "' and SchID=" & SchID)
        If ckSkill = 0 Then
            newSkillID = __DataBaseCore.ExecScalarI("SELECT MAX(SkillID) FROM Skills WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into Skills (SchID, SkillID, SkillName) Values (" & SchID & ", " & newSkillID & ", '" & Skill.Replace("'", "''") & "')")
        End If
        Return ckSkill
    End Function

    ''' <summary>
    ''' This count matches on SkillID alone, with no school filter.
    ''' </summary>
    Public Function chkStuSkill(ByVal SkillID As Integer) As Integer
        Dim ckcount As Integer
        ckcount = __DataBaseCore.ExecScalarI("Select Count(StuID) from StuSkill where SkillID=" & SkillID)
        Return ckcount
    End Function

    ''' <summary>
    ''' Student links are removed before the skill itself. Removing both leaves no StuSkill rows
    ''' pointing at a SkillID that no longer exists.
    ''' </summary>
    Public Sub deleteStuSkill(ByVal SkillID As Integer, ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("Delete from StuSkill where SkillID=" & SkillID & " and SchID=" & SchID)
        __DataBaseCore.ExecQuery("Delete from Skills where SkillID=" & SkillID & " and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Because students refer to the skill by ID, a rename changes only the Skills row. Always
    ''' returns 0.
    ''' </summary>
    Public Function updateStuSkill(ByVal SkillID As Integer, ByVal Skill As String, ByVal SchID As Integer) As Integer
        __DataBaseCore.ExecQuery("Update Skills Set SkillName='" & Skill.Replace("'", "''") & "' where SkillID=" & SkillID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "TuitionClass"

    ''' <summary>
    ''' The new tier goes in with Total 0 and the ClNo given; the recalc pass that follows renumbers
    ''' the tiers and fills in Total.
    ''' </summary>
    Public Function addTuitionTbl(ByVal SchID As Integer, ByVal ClNo As Integer, ByVal Amount As Decimal) As Integer
        __DataBaseCore.ExecQuery("Insert into TuitionClass (SchID, ClNo, Amount, Total) Values (" & SchID & ", " & ClNo & ", " & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", 0)")
        recalcTuitionTbl(SchID)
        Return 0
    End Function

    ''' <summary>
    ''' After a deletion the remaining tiers are renumbered from 1 with no gaps, and their running
    ''' totals are rebuilt.
    ''' </summary>
    Public Sub deleteTuitionTbl(ByVal SchID As Integer, ByVal ClNo As Integer)
        __DataBaseCore.ExecQuery("Delete from TuitionClass where SchID=" & SchID & " and ClNo=" & ClNo)
        recalcTuitionTbl(SchID)
    End Sub

    ''' <summary>
    ''' Deletes every tier except ClNo 1 and returns the value ExecQuery gives back. Unlike add,
    ''' delete and update, this method does not run recalc afterwards.
    ''' </summary>
    Public Function clearTuitionTbl(ByVal SchID As Integer) As Integer
        Dim RCount As Integer
        RCount = __DataBaseCore.ExecQuery("DELETE FROM TuitionClass WHERE SchID=" & SchID & " and ClNo>1")
        Return RCount
    End Function

    ''' <summary>
    ''' Walks the school's tiers in ClNo order, setting ClNo to the row's position (1, 2, 3 and so
    ''' on) and Total to the sum of Amount up to and including that row. For example, amounts 50, 40
    ''' and 30 stored with ClNo 1, 2 and 4 become ClNo 1, 2 and 3 with totals 50, 90 and 120.
    ''' </summary>
    Public Sub recalcTuitionTbl(ByVal SchID As Integer)
        Dim Count, ClNo As Integer
        Dim Amount, Total As Decimal
        Dim dr As OleDb.OleDbDataReader

        Count = 0
        Total = 0

        dr = __DataBaseCore.ExecQueryReturnDR("Select ClNo, Amount from TuitionClass where SchID=" & SchID & " order by ClNo")
        While dr.Read
            ClNo = CInt(dr("ClNo"))
            Amount = CDec(dr("Amount"))

            Count = Count + 1
            Total = Total + Amount

            ' Each row is matched by its ClNo as it was before renumbering, which was read from
            ' the reader at the start of this pass.
            __DataBaseCore.ExecQuery("Update TuitionClass Set ClNo=" & Count & ", Total=" & Total.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where SchID=" & SchID & " and ClNo=" & ClNo)
        End While
        ' The reader stays open while the update statements run and is closed only after the last
        ' row has been read.
        dr.Close()
    End Sub

    ''' <summary>
    ''' Changes one tier's amount, then recalculates so the running totals of that tier and all
    ''' later tiers include the new amount. Always returns 0.
    ''' </summary>
    Public Function updateTuitionTbl(ByVal SchID As Integer, ByVal ClNo As Integer, ByVal Amount As Decimal) As Integer
        __DataBaseCore.ExecQuery("UPDATE TuitionClass SET Amount=" & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE SchID=" & SchID & " and ClNo=" & ClNo)
        recalcTuitionTbl(SchID)
        Return 0
    End Function

#End Region

#Region "TuitionTime"

    ''' <summary>
    ''' Inserts a time band exactly as given and returns 0. No recalc runs here, so the starts of
    ''' the bands are not realigned until a later clear, delete or update.
    ''' </summary>
    Public Function addTuitionTime(ByVal SchID As Integer, ByVal TStart As Single, ByVal TStop As Single, ByVal Amount As Decimal) As Integer
        Dim nvrID As Integer
        nvrID = 0
        __DataBaseCore.ExecQuery("INSERT INTO TuitionTime (SchID, Start, Stop, Amount) VALUES (" & SchID & ", " & TStart.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & TStop.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")")
        Return nvrID
    End Function

    ''' <summary>
    ''' Deletes every band whose Start is above 0, keeping the one that begins at 0, then runs
    ''' recalc on what remains.
    ''' </summary>
    Public Sub clearTuitionTime(ByVal SchID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM TuitionTime WHERE SchID=" & SchID & " and Start>0")
        recalcTuitionTime(SchID)
    End Sub

    ''' <summary>
    ''' A band is identified by its Start value within the school, so TStart has to match the stored
    ''' Single exactly.
    ''' </summary>
    Public Sub deleteTuitionTime(ByVal SchID As Integer, ByVal TStart As Single)
        __DataBaseCore.ExecQuery("DELETE FROM TuitionTime WHERE SchID=" & SchID & " and Start=" & TStart.ToString(System.Globalization.CultureInfo.InvariantCulture))
        recalcTuitionTime(SchID)
    End Sub

    ''' <summary>
    ''' Makes the bands continuous: in Start order, the first band starts at 0 and each later band
    ''' starts where the one before it stops. For example, bands (0, 1.5), (2, 3) and (3.5, 5) get
    ''' starts 0, 1.5 and 3.
    ''' </summary>
    Public Sub recalcTuitionTime(ByVal SchID As Integer)
        Dim NewStart, OldStart As Single
        Dim dr As OleDb.OleDbDataReader

        NewStart = 0

        dr = __DataBaseCore.ExecQueryReturnDR("SELECT Start, Stop FROM TuitionTime WHERE SchID=" & SchID & " order by Start")
        While dr.Read
            ' The stored Start is kept so the update can find the row before its Start is
            ' replaced.
            OldStart = CSng(dr("Start"))
            __DataBaseCore.ExecQuery("UPDATE TuitionTime SET Start=" & NewStart.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE SchID=" & SchID & " and Start=" & OldStart.ToString(System.Globalization.CultureInfo.InvariantCulture))
            ' Stop is read from the current reader row, which holds the values from before the
            ' update, and becomes the Start of the next band.
            NewStart = CSng(dr("Stop"))
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Changes a band's Stop and Amount. The recalc pass then moves the next band's Start to the
    ''' new Stop. Always returns 0.
    ''' </summary>
    Public Function updateTuitionTime(ByVal SchID As Integer, ByVal TStart As Single, ByVal TStop As Single, ByVal Amount As Decimal) As Integer
        __DataBaseCore.ExecQuery("UPDATE TuitionTime SET Stop=" & TStop.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", Amount=" & Amount.ToString(System.Globalization.CultureInfo.InvariantCulture) & " WHERE SchID=" & SchID & " and Start=" & TStart.ToString(System.Globalization.CultureInfo.InvariantCulture))
        recalcTuitionTime(SchID)
        Return 0
    End Function

#End Region

#Region "MailCode"

    ''' <summary>
    ''' Returns the count of existing rows with this code in the school: 0 means the code was
    ''' inserted, and anything else means it was already there and nothing was written.
    ''' </summary>
    Public Function addMailCode(ByVal SchID As Integer, ByVal MC As String, ByVal Desc As String) As Integer
        Dim ck As Integer
        ck = 0

        ck = __DataBaseCore.ExecScalarI("SELECT COUNT(MailCode) FROM MailCode WHERE MailCode='" & Replace(MC, "'", "''") & "' and SchID=" & SchID)
        If ck = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO MailCode (SchID, MailCode, Description) VALUES (" & SchID & ", '" & Replace(MC, "'", "''") & "', '" & Desc.Replace("'", "''") & "')")
        End If
        Return ck
    End Function

    ''' <summary>
    ''' The mail code text is the key. Removing it also deletes every AcctMail and StuMail row in
    ''' the school that uses the code, not just blanks it. Always returns 0.
    ''' </summary>
    Public Function deleteMailCode(ByVal SchID As Integer, ByVal MC As String) As Integer
        __DataBaseCore.ExecQuery("DELETE FROM MailCode WHERE MailCode='" & Replace(MC, "'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("DELETE FROM AcctMail WHERE MCode='" & Replace(MC, "'", "''") & "' and SchID=" & SchID)
        __DataBaseCore.ExecQuery("DELETE FROM StuMail WHERE MCode='" & Replace(MC, "'", "''") & "' and SchID=" & SchID)
        Return 0
    End Function

    ''' <summary>
    ''' Only the description can change; the code is the key that finds the row. Always returns 0.
    ''' </summary>
    Public Function updateMailCode(ByVal SchID As Integer, ByVal MC As String, ByVal Desc As String) As Integer
        __DataBaseCore.ExecQuery("UPDATE MailCode SET Description='" & Desc.Replace("'", "''") & "' WHERE MailCode='" & Replace(MC, "'", "''") & "' and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "ChgCode"

    ''' <summary>
    ''' GLNo must be unique within a school. Returns the ChgID of an existing code with that GLNo,
    ''' or 0 after inserting one with the school's highest ChgID plus one.
    ''' </summary>
    Public Function addChgCode(ByVal SchID As Integer, ByVal GLNo As String, ByVal ChgDesc As String, ByVal Kind As Char, ByVal Amt As Decimal, ByVal Tax As Integer) As Integer
        Dim newChgID, ck As Integer
        ck = __DataBaseCore.ExecScalarI("Select ChgID from ChgCode where GLNo='" & Replace(GLNo, "'", "''") & "' and SchID=" & SchID)
        If ck = 0 Then
            newChgID = __DataBaseCore.ExecScalarI("SELECT MAX(ChgID) FROM ChgCode WHERE SchID=" & SchID) + 1
            __DataBaseCore.ExecQuery("Insert into ChgCode (SchID, ChgID, GLNo, ChgDesc, Kind, Amount, Tax) Values (" & SchID & ", " & newChgID & ", '" & Replace(GLNo, "'", "''") & "', '" & ChgDesc.Replace("'", "''") & "', '" & Kind & "', " & Amt.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & Tax & ")")
        End If
        Return ck
    End Function

    ''' <summary>
    ''' Counts the school's Trans rows of Type C with this GL number. The lookup is by GlNo; the
    ''' ChgID argument plays no part in the query.
    ''' </summary>
    Public Function chkChgCode(ByVal SchID As Integer, ByVal ChgID As Integer, ByVal GlNo As String) As Integer
        Dim ckTrans As Integer
        ckTrans = __DataBaseCore.ExecScalarI("SELECT COUNT(TID) FROM Trans WHERE GlNo='" & Replace(GlNo, "'", "''") & "' and Type='C' and SchID=" & SchID)
        Return ckTrans
    End Function

    ''' <summary>
    ''' Only the charge code row is removed; Trans rows that carry its GL number are left as they
    ''' are.
    ''' </summary>
    Public Sub deleteChgCode(ByVal SchID As Integer, ByVal ChgID As Integer)
        __DataBaseCore.ExecQuery("Delete from ChgCode where ChgID=" & ChgID & " and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Returns 0 after updating, or the ChgID of the other code that already uses the new GLNo, in
    ''' which case nothing is written.
    ''' </summary>
    Public Function updateChgCode(ByVal SchID As Integer, ByVal ChgID As Integer, ByVal OldGLNo As String, ByVal GLNo As String, ByVal ChgDesc As String, ByVal Kind As Char, ByVal Amt As Decimal, ByVal Tax As Integer) As Integer
        Dim ck As Integer
        ck = __DataBaseCore.ExecScalarI("Select ChgID from ChgCode where GLNo='" & Replace(GLNo, "'", "''") & "' and SchID=" & SchID)
        ' A match on this same ChgID means the GL number is unchanged or belongs to this code, so
        ' the update is allowed.
        If ck = 0 Or ck = ChgID Then
            __DataBaseCore.ExecQuery("Update ChgCode set GLNo='" & Replace(GLNo, "'", "''") & "', ChgDesc='" & ChgDesc.Replace("'", "''") & "', Kind='" & Kind & "', Amount=" & Amt.ToString(System.Globalization.CultureInfo.InvariantCulture) & ", Tax=" & Tax & " where ChgID=" & ChgID & " and SchID=" & SchID)
            ' The caller supplies the previous GL number. Trans rows of Type C or R that carry it
            ' are moved to the new number so they stay tied to this code.
            __DataBaseCore.ExecQuery("Update Trans set GLNo='" & Replace(GLNo, "'", "''") & "' where (Type='C' or Type='R') and SchID=" & SchID & " and GLNo='" & Replace(OldGLNo, "'", "''") & "'")
            Return 0
        Else
            Return ck
        End If
    End Function

#End Region

#Region "Users"


    ''' <summary>
    ''' Inserts a user with the school's highest UserID plus one and returns that new ID. The name
    ''' is not checked for duplicates here; chkUserName gives the count of existing matches.
    ''' </summary>
    Public Function addUserName(ByVal SchID As Integer, ByVal UserName As String, ByVal Password As String, ByVal Email As String, ByVal Access As Integer) As Integer
        Dim newID As Integer
        newID = __DataBaseCore.ExecScalarI("SELECT MAX(UserID) FROM Users WHERE SchID=" & SchID) + 1
        __DataBaseCore.ExecQuery("INSERT INTO Users (SchID, UserID, Username, [Password], Email, Access) Values (" & SchID & ", " & newID & ", '" & Replace(UserName, "'", "''") & "', '" & Replace(Password, "'", "''") & "', '" & Replace(Email, "'", "''") & "', " & Access & ")")
        Return newID
    End Function

    ''' <summary>
    ''' Returns how many users in the school have this username; 0 means the name is free.
    ''' </summary>
    Public Function chkUserName(ByVal SchID As Integer, ByVal UserName As String) As Integer
        Dim ck As Integer
        ck = __DataBaseCore.ExecScalarI("SELECT COUNT(UserID) FROM Users WHERE Username='" & Replace(UserName, "'", "''") & "' and SchID=" & SchID)
        Return ck
    End Function

    Public Sub deleteUserName(ByVal SchID As Integer, ByVal UserID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM Users WHERE UserID=" & UserID & " and SchID=" & SchID)
    End Sub

    ''' <summary>
    ''' Looks up the ID for a username in the school. If more than one row matches, the scalar query
    ''' returns a single value from among them.
    ''' </summary>
    Public Function getUserID(ByVal SchID As Integer, ByVal UserName As String) As Integer
        Dim UserID As Integer
        UserID = __DataBaseCore.ExecScalarI("SELECT UserID FROM Users WHERE Username='" & Replace(UserName, "'", "''") & "' and SchID=" & SchID)
        Return UserID
    End Function

    ''' <summary>
    ''' The username cannot be changed here; only the password, email and access level of the user
    ''' found by UserID are rewritten. Always returns 0.
    ''' </summary>
    Public Function updateUserName(ByVal SchID As Integer, ByVal UserID As Integer, ByVal Password As String, ByVal Email As String, ByVal Access As Integer) As Integer
        __DataBaseCore.ExecQuery("UPDATE Users SET [Password]='" & Replace(Password, "'", "''") & "', Email='" & Replace(Email, "'", "''") & "', Access=" & Access & " WHERE UserID=" & UserID & " and SchID=" & SchID)
        Return 0
    End Function

#End Region

#Region "DataReaders"

    Public Function getChgCodes(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader
        ' Returns an open reader over the school's charge codes, which the caller has to close
        ' after reading.
        dr = __DataBaseCore.ExecQueryReturnDR("Select ChgID, GLNo, ChgDesc, Kind, Amount, Tax from ChgCode where SchID=" & SchID & " order by ChgNo")
        Return dr
    End Function

    Public Function getMailCodes(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader
        dr = __DataBaseCore.ExecQueryReturnDR("Select MailCode, Description from MailCode where SchID=" & SchID & " order by MailCode")
        Return dr
    End Function

    Public Function getTuitionClass(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader
        ' Rows come back in ClNo order with the running Total kept by recalcTuitionTbl, so each
        ' row's Total is the sum of its Amount and all earlier amounts.
        dr = __DataBaseCore.ExecQueryReturnDR("Select ClNo, Amount, Total from TuitionClass where SchID=" & SchID & " order by ClNo")
        Return dr
    End Function

    Public Function getTuitionTime(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader
        ' Ordered by Start. After recalcTuitionTime, each row's Start equals the previous row's
        ' Stop.
        dr = __DataBaseCore.ExecQueryReturnDR("Select Start, Stop, Amount from TuitionTime where SchID=" & SchID & " order by Start")
        Return dr
    End Function

    Public Function getUsers(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader
        ' Password is a bracketed column name in this SQL, as it is in the insert and update
        ' statements above.
        dr = __DataBaseCore.ExecQueryReturnDR("Select UserName, [Password], Email from Users where SchID=" & SchID & " order by UserName")
        Return dr
    End Function

#End Region

End Class

''' <summary>
''' Holds one staff member's record in StaffRec, filled from a reader row, and provides
''' _staffManager, whose methods build SQL text and pass it to shared query helpers to browse, add,
''' update and delete staff and their class links, hours and qualifications. Text values are
''' embedded by doubling each single quote inside a quoted literal. The Staff columns Teach and
''' Assist hold counts derived from StaffClass rows, so class links are added or removed through
''' addStaffClass or delStaffClass, which recount through updateStaffClassCount. New StaffID, HourID
''' and QualID values are one above the current maximum, read just before each insert.
''' </summary>
Public Class StaffRec
    Private m_SchID As Integer
    Private m_StaffID As Integer
    Private m_StaffType As Integer
    Private m_LName As String
    Private m_FName As String
    Private m_Address As String
    Private m_City As String
    Private m_State As String
    Private m_ZipCode As String
    Private m_EMail As String
    Private m_SSN As String
    Private m_Phone As String
    Private m_Cell As String
    Private m_WorkPhone As String
    Private m_Login As String
    Private m_Password As String
    Private m_Notes As String
    ''' <summary>
    ''' One flag per weekday; addStaff writes all seven as True, and saveStaff writes back whatever
    ''' the row object holds.
    ''' </summary>
    Private m_Mon As Boolean
    Private m_Tue As Boolean
    Private m_Wed As Boolean
    Private m_Thr As Boolean
    Private m_Fri As Boolean
    Private m_Sat As Boolean
    Private m_Sun As Boolean
    ''' <summary>
    ''' Mirror of the Staff columns that updateStaffClassCount fills with the number of 'T' and 'A'
    ''' StaffClass rows for this staff member.
    ''' </summary>
    Private m_Teach As Integer
    Private m_Assist As Integer

    ''' <summary>
    ''' Copies the reader's current row into the fields, so the caller must already have called Read
    ''' and got True; each column is converted implicitly to the field's type.
    ''' </summary>
    Public Sub SetFromDataReader(ByVal dr As OleDb.OleDbDataReader)
        m_SchID = dr.Item("SchId")
        m_StaffID = dr.Item("StaffID")
        m_StaffType = dr.Item("StaffType")
        m_LName = dr.Item("LName")
        m_FName = dr.Item("FName")
        m_Address = dr.Item("Address")
        m_City = dr.Item("City")
        m_State = dr.Item("State")
        m_ZipCode = dr.Item("ZipCode")
        m_EMail = dr.Item("EMail")
        m_SSN = dr.Item("SSN")
        m_Phone = dr.Item("Phone")
        m_Cell = dr.Item("Cell")
        m_WorkPhone = dr.Item("WorkPhone")
        m_Login = dr.Item("Login")
        m_Password = dr.Item("Password")
        m_Teach = dr.Item("Teach")
        m_Assist = dr.Item("Assist")
        m_Notes = dr.Item("Notes")
        m_Mon = dr.Item("Mon")
        m_Tue = dr.Item("Tue")
        m_Wed = dr.Item("Wed")
        m_Thr = dr.Item("Thr")
        m_Fri = dr.Item("Fri")
        m_Sat = dr.Item("Sat")
        m_Sun = dr.Item("Sun")
    End Sub

    Public Property SchID() As Integer
        Get
            Return m_SchID
        End Get
        Set(ByVal value As Integer)
            m_SchID = value
        End Set
    End Property

    Public Property StaffID() As Integer
        Get
            Return m_StaffID
        End Get
        Set(ByVal value As Integer)
            m_StaffID = value
        End Set
    End Property

    Public Property StaffType() As Integer
        Get
            Return m_StaffType
        End Get
        Set(ByVal value As Integer)
            m_StaffType = value
        End Set
    End Property

    Public Property LName() As String
        Get
            Return m_LName
        End Get
        Set(ByVal value As String)
            m_LName = value
        End Set
    End Property

    Public Property FName() As String
        Get
            Return m_FName
        End Get
        Set(ByVal value As String)
            m_FName = value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return m_Address
        End Get
        Set(ByVal value As String)
            m_Address = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return m_City
        End Get
        Set(ByVal value As String)
            m_City = value
        End Set
    End Property

    Public Property State() As String
        Get
            Return m_State
        End Get
        Set(ByVal value As String)
            m_State = value
        End Set
    End Property

    Public Property ZipCode() As String
        Get
            Return m_ZipCode
        End Get
        Set(ByVal value As String)
            m_ZipCode = value
        End Set
    End Property

    Public Property EMail() As String
        Get
            Return m_EMail
        End Get
        Set(ByVal value As String)
            m_EMail = value
        End Set
    End Property

    Public Property SSN() As String
        Get
            Return m_SSN
        End Get
        Set(ByVal value As String)
            m_SSN = value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal value As String)
            m_Phone = value
        End Set
    End Property

    Public Property Cell() As String
        Get
            Return m_Cell
        End Get
        Set(ByVal value As String)
            m_Cell = value
        End Set
    End Property

    Public Property WorkPhone() As String
        Get
            Return m_WorkPhone
        End Get
        Set(ByVal value As String)
            m_WorkPhone = value
        End Set
    End Property

    Public Property Login() As String
        Get
            Return m_Login
        End Get
        Set(ByVal value As String)
            m_Login = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal value As String)
            m_Password = value
        End Set
    End Property

    Public Property Teach() As Integer
        Get
            Return m_Teach
        End Get
        Set(ByVal value As Integer)
            m_Teach = value
        End Set
    End Property

    Public Property Assist() As Integer
        Get
            Return m_Assist
        End Get
        Set(ByVal value As Integer)
            m_Assist = value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return m_Notes
        End Get
        Set(ByVal value As String)
            m_Notes = value
        End Set
    End Property

    Public Property Mon() As Boolean
        Get
            Return m_Mon
        End Get
        Set(ByVal value As Boolean)
            m_Mon = value
        End Set
    End Property

    Public Property Tue() As Boolean
        Get
            Return m_Tue
        End Get
        Set(ByVal value As Boolean)
            m_Tue = value
        End Set
    End Property

    Public Property Wed() As Boolean
        Get
            Return m_Wed
        End Get
        Set(ByVal value As Boolean)
            m_Wed = value
        End Set
    End Property

    Public Property Thr() As Boolean
        Get
            Return m_Thr
        End Get
        Set(ByVal value As Boolean)
            m_Thr = value
        End Set
    End Property

    Public Property Fri() As Boolean
        Get
            Return m_Fri
        End Get
        Set(ByVal value As Boolean)
            m_Fri = value
        End Set
    End Property

    Public Property Sat() As Boolean
        Get
            Return m_Sat
        End Get
        Set(ByVal value As Boolean)
            m_Sat = value
        End Set
    End Property

    Public Property Sun() As Boolean
        Get
            Return m_Sun
        End Get
        Set(ByVal value As Boolean)
            m_Sun = value
        End Set
    End Property

End Class

''' <summary>
''' Data-access methods for staff; every method builds a complete SQL statement as a string and runs
''' it immediately, holding no state between calls.
''' </summary>
Public Class _staffManager

    ''' <summary>
    ''' Returns the StaffID just before the given one when Staff rows are ordered by LName, FName
    ''' and StaffID descending, scanning only rows whose LName is at or before the given name. With
    ''' StaffID 0 it returns the first row of that scan. It returns 0 when the given ID is not found
    ''' or is the last row.
    ''' </summary>
    Public Function getPrevStaff(ByVal StaffID As Integer, ByVal LName As String, ByVal FName As String) As Integer
        Dim newID As Integer = 0

        Dim myReader As OleDb.OleDbDataReader = ExecQueryReturnDR("Select StaffID, LName, FName from Staff where LName<='" & LName.Replace("'", "''") & "' order by LName desc, FName desc, StaffID desc")
        ' Example with rows Smith(7), Jones(3), Adams(5) in descending order: for StaffID 7, the
        ' loop reaches 7, the inner Read moves to Jones and the method returns 3.
        While myReader.Read()
            If StaffID = 0 Then
                newID = myReader.Item("StaffID")
                Exit While
            End If
            If myReader.Item("StaffID") = StaffID Then
                ' The inner Read steps one row past the match, and Exit While leaves the outer
                ' loop as well. If the match was the final row, this Read returns False, the outer
                ' loop's next Read also ends, and newID stays 0.
                Do While myReader.Read()
                    newID = myReader.Item("StaffID")
                    Exit While
                Loop
            End If
        End While
        ' The reader is closed on every path that reaches here, including after an early Exit
        ' While.
        myReader.Close()

        Return newID
    End Function

    ''' <summary>
    ''' Mirror of getPrevStaff with ascending order and LName at or after the given name, so it
    ''' returns the following StaffID, the first row for StaffID 0, or 0 at the end or when the ID
    ''' is absent.
    ''' </summary>
    Public Function getNextStaff(ByVal StaffID As Integer, ByVal LName As String, ByVal FName As String) As Integer
        Dim newID As Integer = 0
        Dim myReader As OleDb.OleDbDataReader = ExecQueryReturnDR("Select StaffID, LName, FName from Staff where LName>='" & LName.Replace("'", "''") & "' order by LName, FName, StaffID")
        While myReader.Read()
            If StaffID = 0 Then
                newID = myReader.Item("StaffID")
                Exit While
            End If
            If myReader.Item("StaffID") = StaffID Then
                Do While myReader.Read()
                    newID = myReader.Item("StaffID")
                    Exit While
                Loop
            End If
        End While
        myReader.Close()
        Return newID
    End Function

    ''' <summary>
    ''' Assigns the new StaffID onto the passed object before inserting, so the caller sees the
    ''' generated ID. Example: if the largest StaffID among SchID 1 rows is 41, the new staff member
    ''' gets 42.
    ''' </summary>
    Public Sub addStaff(ByRef oStaff As StaffRec)

        oStaff.StaffID = (ExecScalarI("SELECT MAX(StaffID) FROM Staff WHERE SchID=1") + 1)

        ' Besides the object's own values, the insert writes a single space for SSN, 0 for Teach
        ' and Assist, the literal text 'Notes' for Notes and True for all seven weekday flags.
        ' Phone, Cell and WorkPhone use the VB Replace function, the other text fields
        ' String.Replace.
        ExecQuery("INSERT INTO Staff (SchID,StaffID,StaffType,FName,LName,Address,City,State,ZipCode,SSN,EMail,Phone,Cell,WorkPhone,Login,[Password],Teach,Assist,Notes,Mon,Tue,Wed,Thr,Fri,Sat,Sun)" & _
                  vbTab & "VALUES (" & oStaff.SchID & ", " & oStaff.StaffID & ", " & oStaff.StaffType & ", '" & oStaff.FName.Replace("'", "''") & "', '" & oStaff.LName.Replace("'", "''") & "', '" & oStaff.Address.Replace("'", "''") & "', '" & oStaff.City.Replace("'", "''") & "', '" & oStaff.State.Replace("'", "''") & "', " & "'" & oStaff.ZipCode.Replace("'", "''") & "', ' ', '" & oStaff.EMail.Replace("'", "''") & "', '" & Replace(oStaff.Phone, "'", "''") & "', '" & Replace(oStaff.Cell, "'", "''") & "', '" & Replace(oStaff.WorkPhone, "'", "''") & "', '" & oStaff.Login.Replace("'", "''") & "', '" & oStaff.Password.Replace("'", "''") & "', " & 0 & ", " & 0 & ", 'Notes', True, True, True, True, True, True, True)")
    End Sub

    ''' <summary>
    ''' A StaffID of 0 skips the insert, but the recount still runs and itself does nothing for IDs
    ''' of 0 or below.
    ''' </summary>
    Public Sub addStaffClass(ByVal SchID As Integer, ByVal ClID As Integer, ByVal StaffID As Integer, ByVal StaffType As String)
        If Not StaffID = 0 Then
            ExecQuery("Insert into StaffClass (SchID, StaffID, ClID, StaffType) Values (" & SchID & "," & StaffID & "," & ClID & ",'" & Replace(StaffType, "'", "''") & "')")
        End If
        updateStaffClassCount(StaffID, SchID)
    End Sub

    ''' <summary>
    ''' Removes the link for this staff member and class, then recounts so the Staff row's Teach and
    ''' Assist stay equal to the remaining StaffClass rows.
    ''' </summary>
    Public Sub delStaffClass(ByVal SchID As Integer, ByVal ClID As Integer, ByVal OldID As Integer)
        If Not OldID = 0 Then
            ExecQuery("Delete from StaffClass where StaffID=" & OldID & " and ClID=" & ClID)
        End If
        updateStaffClassCount(OldID, SchID)
    End Sub

    ''' <summary>
    ''' Recomputes both cached counts from StaffClass within the given school, with 'T' rows giving
    ''' Teach and 'A' rows giving Assist, and writes them to the Staff row matched by StaffID alone.
    ''' Example: two 'T' links and one 'A' link set Teach=2, Assist=1.
    ''' </summary>
    Public Sub updateStaffClassCount(ByVal StaffID As Integer, ByVal SchID As Integer)
        If StaffID > 0 Then
            Dim TeachCount As Integer
            TeachCount = ExecScalarI("Select Count(StaffID) from StaffClass where StaffID=" & StaffID & " and SchID=" & SchID & " and StaffType='T'")
            Dim AssistCount As Integer
            AssistCount = ExecScalarI("Select Count(StaffID) from StaffClass where StaffID=" & StaffID & " and SchID=" & SchID & " and StaffType='A'")
            ExecQuery("Update Staff Set Teach=" & TeachCount & ", Assist=" & AssistCount & " where StaffID=" & StaffID)
        End If
    End Sub

    Public Sub addStaffHours(ByVal SchID As Integer, ByVal StaffID As Integer, ByVal SDate As String, ByVal EDate As String, ByVal Hours As Single, ByVal Type As Integer, ByVal Comment As String)
        ' The new HourID is one above the largest HourID among SchID 1 rows. SDate and EDate
        ' arrive here as strings and are quoted as given.
        Dim NewID As Integer = ExecScalarI("SELECT MAX(HourID) FROM StaffHours WHERE SchID=1") + 1
        ExecQuery("Insert into StaffHours (SchID, StaffID, SDate, EDate, Hours, Type, Comment, HourID) Values (" & SchID & "," & StaffID & ", '" & Replace(SDate, "'", "''") & "', '" & Replace(EDate, "'", "''") & "', " & Hours & ", " & Type & ", '" & Comment.Replace("'", "''") & "', " & NewID & ")")

    End Sub

    Public Sub addStaffQual(ByVal SchID As Integer, ByVal StaffID As Integer, ByVal Qual As String)
        ' The new QualID is one above the largest QualID among SchID 1 rows, following the same
        ' pattern as addStaff and addStaffHours.
        Dim NewID As Integer = ExecScalarI("SELECT MAX(QualID) FROM StaffQual WHERE SchID=1") + 1
        ExecQuery("Insert into StaffQual (SchID,QualID,StaffID,Qualification) Values (" & SchID & "," & NewID & "," & StaffID & ",'" & Qual.Replace("'", "''") & "')")
    End Sub

    ''' <summary>
    ''' Returns how many staff in the school have exactly this last and first name, so a result
    ''' above 0 means the name is already taken.
    ''' </summary>
    Public Function chkStaff(ByVal SchID As Integer, ByVal LName As String, ByVal FName As String) As Integer
        Dim Count As Integer
        Count = ExecScalarI("Select Count(StaffID) from Staff where SchID=" & SchID & " and LName='" & LName.Replace("'", "''") & "' and FName='" & FName.Replace("'", "''") & "'")
        Return Count
    End Function

    ''' <summary>
    ''' Counts this staff member's class links of one type across all schools; the Char is converted
    ''' to a one-character string for Replace.
    ''' </summary>
    Public Function countStaffClasses(ByVal StaffID As Integer, ByVal StaffType As Char) As Integer
        Return ExecScalarI("Select Count(StaffID) from StaffClass where StaffID=" & StaffID & " and StaffType='" & Replace(StaffType, "'", "''") & "'")
    End Function

    ''' <summary>
    ''' Clears every reference to the staff member in Class before deleting the staff row and its
    ''' StaffClass, StaffHours and StaffQual rows.
    ''' </summary>
    Public Sub deleteStaff(ByVal StaffID As Integer)
        ' ClInstructor must be reset before ClTchID. The next statement sets ClTchID to 0, after
        ' which this WHERE clause would match no rows and the instructor text would be left in
        ' place.
        ExecQuery("Update Class Set ClInstructor='<None>' where ClTchID=" & StaffID)
        ExecQuery("Update Class Set ClTchID=0 where ClTchID=" & StaffID)
        ExecQuery("Update Class Set ClAst1=0 where ClAst1=" & StaffID)
        ExecQuery("Update Class Set ClAst2=0 where ClAst2=" & StaffID)
        ExecQuery("Update Class Set ClAst3=0 where ClAst3=" & StaffID)
        ExecQuery("Update Class Set ClAst4=0 where ClAst4=" & StaffID)
        ExecQuery("Delete from Staff where StaffID=" & StaffID)
        ExecQuery("Delete from StaffClass where StaffID=" & StaffID)
        ExecQuery("Delete from StaffHours where StaffID=" & StaffID)
        ExecQuery("Delete from StaffQual where StaffID=" & StaffID)
    End Sub

    Public Sub deleteStaffHours(ByVal HourID As Integer)
        ExecQuery("Delete from StaffHours where HourID=" & HourID)
    End Sub

    Public Sub deleteStaffQual(ByVal QualID As Integer)
        ExecQuery("Delete from StaffQual where QualID=" & QualID)
    End Sub

    ''' <summary>
    ''' Writes every editable column of the typed row back to the Staff row matched by StaffID.
    ''' Notes and SchID are not touched here; notes are saved through saveStaffNotes.
    ''' </summary>
    Public Sub saveStaff(ByRef oStaff As DB_Staff.StaffRow)

        ' Boolean values are concatenated as the text True or False. Teach and Assist are written
        ' from the row object, so they overwrite the counts updateStaffClassCount stored unless
        ' the row holds current values.
        ExecQuery("UPDATE Staff SET StaffType=" & oStaff.StaffType & ", FName='" & oStaff.FName.Replace("'", "''") & "', " & _
                              " LName='" & oStaff.LName.Replace("'", "''") & "', Address='" & oStaff.Address.Replace("'", "''") & "', City='" & oStaff.City.Replace("'", "''") & "', " & _
                              "State='" & oStaff.State.Replace("'", "''") & "', ZipCode='" & oStaff.ZipCode.Replace("'", "''") & "', SSN='" & oStaff.SSN.Replace("'", "''") & "', EMail='" & _
                              oStaff.EMail.Replace("'", "''") & "', Phone='" & Replace(oStaff.Phone, "'", "''") & "', Cell='" & Replace(oStaff.Cell, "'", "''") & "', WorkPhone='" & Replace(oStaff.WorkPhone, "'", "''") & "', Login='" & _
                              oStaff.Login.Replace("'", "''") & "', [Password]='" & oStaff.Password.Replace("'", "''") & "', Teach=" & oStaff.Teach & "," & " Assist=" & oStaff.Assist & ", " & _
                              "Mon=" & oStaff.Mon & ", Tue=" & oStaff.Tue & ", Wed=" & oStaff.Wed & ", Thr=" & oStaff.Thr & ", Fri=" & oStaff.Fri & ", " & _
                              "Sat=" & oStaff.Sat & ", Sun=" & oStaff.Sun & " WHERE StaffID=" & oStaff.StaffID)
    End Sub

    ''' <summary>
    ''' Reads the Notes column separately from the rest of the record; what comes back for a missing
    ''' StaffID depends on ExecScalarStr.
    ''' </summary>
    Public Function getStaffNotes(ByVal StaffID As Integer) As String
        Dim Notes As String
        Notes = ExecScalarStr("SELECT Notes FROM Staff WHERE StaffID=" & StaffID)
        Return Notes
    End Function

    ''' <summary>
    ''' Notes is declared ByRef but is only read, so the caller's string is unchanged.
    ''' </summary>
    Public Sub saveStaffNotes(ByVal StaffID As Integer, ByRef Notes As String)
        ExecQuery("UPDATE Staff SET Notes='" & Notes.Replace("'", "''") & "' WHERE StaffID=" & StaffID)
    End Sub

    Public Sub updateStaffHours(ByVal HourID As Integer, ByVal SDate As Date, ByVal EDate As Date, ByVal Hours As Single, ByVal Type As Integer, ByVal Comment As String)
        ' SDate and EDate are Date values turned into text by VB's default Date-to-String
        ' conversion, which follows the current culture. Hours is a Single converted the same way.
        ExecQuery("Update StaffHours Set SDate='" & SDate & "', EDate='" & EDate & "', Hours=" & Hours & ", Type=" & Type & ", Comment='" & Comment.Replace("'", "''") & "' where HourID=" & HourID)
    End Sub

    Public Sub updateStaffQual(ByVal QualID As Integer, ByVal Qual As String)
        ' Replaces the text of one qualification in place; the QualID and StaffID stay as they
        ' were.
        ExecQuery("Update StaffQual Set Qualification='" & Qual.Replace("'", "''") & "' where QualID=" & QualID)
    End Sub

End Class

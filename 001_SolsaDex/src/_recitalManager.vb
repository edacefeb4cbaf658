''' <summary>
''' Reads and writes recital data through __DataBaseCore. Recital headers live in RecHdr and their
''' running-order lines in RecLines, both keyed by RecitalID, with LineNo ordering the lines.
''' RecitalT is a separate working list whose LineNo values the move and delete methods keep
''' gapless. Conflict rows and family participation flags are stored per school, and the four song
''' title/length pairs of each class are kept in Class columns. Methods that return a data reader
''' hand it back open, so the caller must read it and close it.
''' </summary>
Public Class _recitalManager
    Public Function addRecHdr(ByRef oRecHdr As RecHdr) As Integer
        ' The new ID is one above the current highest RecitalID across all schools: a table whose
        ' top ID is 17 gives 18. Because oRecHdr is passed ByRef, the caller's object carries the
        ' new ID as well as the return value.
        oRecHdr.RecitalID = __DataBaseCore.ExecScalarI("SELECT MAX(RecitalID) FROM RecHdr") + 1
        ' Quotes in the name are doubled before Mid keeps its first 50 characters. The two dates
        ' become text through VB's default Date-to-String conversion, so their format follows the
        ' current culture.
        __DataBaseCore.ExecQuery("INSERT INTO RecHdr (SchID, RecitalID, RecitalName, RecitalDate, RehearsalDate) VALUES (" & oRecHdr.SchID & ", " & oRecHdr.RecitalID & ", '" & Mid(oRecHdr.RecitalName.Replace("'", "''"), 1, 50) & "', '" & oRecHdr.RecitalDate & "', '" & oRecHdr.RehearsalDate & "')")
        Return oRecHdr.RecitalID
    End Function
    ''' <summary>
    ''' Stores one row that links a student to two class/song/sequence triples. Rows for a school
    ''' build up until clearRecitalConflict removes them all.
    ''' </summary>
    Public Sub addRecitalConflict(ByVal SchID As Integer, ByVal RecitalID As Integer, ByVal StuID As Integer, ByVal ClID1 As Integer, ByVal SongNo1 As Integer, ByVal ClID2 As Integer, ByVal SongNo2 As Integer, ByVal Seq1 As Integer, ByVal Seq2 As Integer)
        __DataBaseCore.ExecQuery("INSERT INTO RecitalConflict (SchID, RecitalID, StuID, ClID1, SongNo1, ClID2, SongNo2, Seq1, Seq2) VALUES (" & SchID & ", " & RecitalID & ", " & StuID & ", " & ClID1 & ", " & SongNo1 & ", " & ClID2 & ", " & SongNo2 & ", " & Seq1 & ", " & Seq2 & ")")
    End Sub
    ''' <summary>
    ''' Writes a RecitalT row with the same columns as RecLines but no SchID. LineNo is stored as
    ''' given, and moveSongDown, moveSongUP and delRecitalTLine later renumber it.
    ''' </summary>
    Public Sub addRecitalT(ByVal RecitalID As Integer, ByVal LineNo As Integer, ByVal ClID As Integer, ByVal SongLen As String, ByVal SongNo As Integer, ByVal SongTitle As String, ByVal Picture As Date, ByVal Rehearsal As Date, ByVal Lighting As String, ByVal SetChange As String)
        __DataBaseCore.ExecQuery("INSERT INTO RecitalT (RecitalID, LineNo, ClID, SongLen, SongNo, SongTitle, Picture, Rehearsal, Lighting, SetChange) VALUES (" & RecitalID & ", " & LineNo & ", " & ClID & ", '" & Replace(SongLen, "'", "''") & "', " & SongNo & ", '" & SongTitle.Replace("'", "''") & "', '" & Picture & "', '" & Rehearsal & "', '" & Lighting.Replace("'", "''") & "', '" & SetChange.Replace("'", "''") & "')")
    End Sub
    ''' <summary>
    ''' Every string field is quote-escaped before the insert, and the .Replace method throws on
    ''' Nothing. For that reason SongTitle, Lighting and SetChange must be set, which is why
    ''' copyRecLines turns database nulls into empty strings.
    ''' </summary>
    Public Sub addRecLine(ByRef oRecLine As RecLine)
        __DataBaseCore.ExecQuery("INSERT INTO RecLines (SchID, RecitalID, LineNo, ClID, SongLen, SongNo, SongTitle, Picture, Rehearsal, Lighting, SetChange) VALUES (" & oRecLine.SchID & ", " & oRecLine.RecitalID & ", " & oRecLine.LineNo & ", " & oRecLine.ClID & ", '" & Replace(oRecLine.SongLen, "'", "''") & "', " & oRecLine.SongNo & ", '" & oRecLine.SongTitle.Replace("'", "''") & "', '" & oRecLine.Picture & "', '" & oRecLine.Rehearsal & "', '" & oRecLine.Lighting.Replace("'", "''") & "', '" & oRecLine.SetChange.Replace("'", "''") & "')")
    End Sub
    ''' <summary>
    ''' Adds a RecitalFamily row through its own ADODB connection rather than __DataBaseCore. It
    ''' opens the table with an optimistic lock and fills each column by name, so the six booleans
    ''' go to Rec1 through Rec6 in order.
    ''' </summary>
    Public Sub addRecParticipation(ByVal SchID As Integer, ByVal AcctID As Integer, ByVal StuID As Integer, ByVal Rec1 As Boolean, ByVal Rec2 As Boolean, ByVal Rec3 As Boolean, ByVal Rec4 As Boolean, ByVal Rec5 As Boolean, ByVal Rec6 As Boolean)
        Dim ConStr As String = oGlobal.ConnectionString
        Dim Cn As New ADODB.Connection
        Cn.Mode = ADODB.ConnectModeEnum.adModeReadWrite
        Cn.Open(ConStr)
        Try
        Dim rs As New ADODB.Recordset
        rs.Open("RecitalFamily", Cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic, -1)
        rs.AddNew()
        rs.Fields("SchID").Value = SchID
        rs.Fields("AcctID").Value = AcctID
        rs.Fields("StuID").Value = StuID
        rs.Fields("Rec1").Value = Rec1
        rs.Fields("Rec2").Value = Rec2
        rs.Fields("Rec3").Value = Rec3
        rs.Fields("Rec4").Value = Rec4
        rs.Fields("Rec5").Value = Rec5
        rs.Fields("Rec6").Value = Rec6
        rs.Update()
        rs.Close()
        Finally
            ' Closing in Finally releases the connection even when AddNew or Update throws; the
            ' exception itself still reaches the caller.
            Cn.Close()
        End Try
        Cn = Nothing
    End Sub
    Public Sub clearRecitalConflict(ByVal SchID As Integer)
        ' Removes every conflict row for the school, whatever the recital. A caller rebuilding
        ' conflicts clears them first and then calls addRecitalConflict for each pair.
        __DataBaseCore.ExecQuery("DELETE FROM RecitalConflict WHERE SchID=" & SchID)
    End Sub
    ''' <summary>
    ''' Duplicates a recital's lines under newID, keeping SchID and LineNo from each source row so
    ''' the copy has the same running order. The same RecLine object is refilled on every pass, and
    ''' every field is set before addRecLine, so no value carries over from the previous row.
    ''' </summary>
    Public Sub copyRecLines(ByVal oldID As Integer, ByVal newID As Integer)

        Dim oRecLine As New RecLine
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM RecLines WHERE RecitalID=" & oldID & " ORDER BY LineNo")
        Do While dr.Read
            oRecLine.SchID = dr("SchID")
            oRecLine.RecitalID = newID
            oRecLine.LineNo = dr("LineNo")
            oRecLine.ClID = dr("ClID")
            ' Unlike the columns below, SongLen and SongNo are assigned without a null check, so
            ' every source row is expected to hold values in them.
            oRecLine.SongLen = dr("SongLen")
            oRecLine.SongNo = dr("SongNo")
            ' Null text columns become empty strings and null dates become 1/1/1900, so
            ' addRecLine's Replace calls always get a string.
            If IsDBNull(dr("SongTitle")) Then
                oRecLine.SongTitle = ""
            Else
                oRecLine.SongTitle = dr("SongTitle")
            End If
            If IsDBNull(dr("Picture")) Then
                oRecLine.Picture = #1/1/1900#
            Else
                oRecLine.Picture = dr("Picture")
            End If
            If IsDBNull(dr("Rehearsal")) Then
                oRecLine.Rehearsal = #1/1/1900#
            Else
                oRecLine.Rehearsal = dr("Rehearsal")
            End If
            If IsDBNull(dr("Lighting")) Then
                oRecLine.Lighting = ""
            Else
                oRecLine.Lighting = dr("Lighting")
            End If
            If IsDBNull(dr("SetChange")) Then
                oRecLine.SetChange = ""
            Else
                oRecLine.SetChange = dr("SetChange")
            End If
            addRecLine(oRecLine)
        Loop
        ' The reader stays open for the whole loop, so each addRecLine insert runs while it is
        ' still being read.
        dr.Close()
    End Sub
    Public Sub delRecitalByID(ByVal RecitalID As Integer)
        ' Removes the header and then its lines, matching only RecitalID.
        __DataBaseCore.ExecQuery("DELETE FROM RecHdr WHERE RecitalID=" & RecitalID)
        __DataBaseCore.ExecQuery("DELETE FROM RecLines WHERE RecitalID=" & RecitalID)
    End Sub
    Public Sub delRecitalT(ByVal RecitalID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM RecitalT")
    End Sub
    Public Sub delRecitalTLine(ByVal RecitalID As Integer, ByVal LineNo As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM RecitalT WHERE RecitalID=" & RecitalID & " and LineNo=" & LineNo)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=LineNo-1 WHERE RecitalID=" & RecitalID & " and LineNo>" & LineNo)
    End Sub
    Public Sub delRecLines(ByVal RecitalID As Integer)
        ' Unlike delRecitalByID, this keeps the header, so the lines can be rebuilt under the same
        ' RecitalID.
        __DataBaseCore.ExecQuery("DELETE FROM RecLines WHERE RecitalID=" & RecitalID)
    End Sub
    ''' <summary>
    ''' Returns True and fills oClass from the matching row. When no class has that ClID it returns
    ''' False and leaves oClass unchanged.
    ''' </summary>
    Public Function getClassFromID(ByVal ClID As Integer, ByRef oClass As ClassRec) As Boolean
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("Select * from Class where ClID=" & ClID)
        getClassFromID = False
        If dr.Read Then
            oClass.SetFromDataReader(dr)
            getClassFromID = True
        End If
        dr.Close()
    End Function
    ''' <summary>
    ''' The reader comes back open with rows sorted by AcctID; the caller must close it.
    ''' </summary>
    Public Function getRecitalFamily(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM RecitalFamily WHERE SchID=" & SchID & " order by AcctID")
        Return dr
    End Function
    Public Function getRecitalFamilyStudent(ByVal StuID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM RecitalFamily WHERE StuID=" & StuID)
        Return dr
    End Function
    Public Function getRecitalIDByName(ByVal RecitalName As String) As Integer
        ' The name is quote-escaped and must match exactly; the result is whatever ExecScalarI
        ' gives for the selected RecitalID.
        Dim RecitalID As Integer = __DataBaseCore.ExecScalarI("SELECT RecitalID FROM RecHdr WHERE RecitalName='" & RecitalName.Replace("'", "''") & "'")
        Return RecitalID
    End Function
    Public Function getRecitalsByStuID(ByVal StuID As Integer) As OleDb.OleDbDataReader
        ' Joins the student, song, line and header tables so each row is one appearance of the
        ' student, ordered by date, recital name and sequence.
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("Select RecName, RecDate, Seq, SongTitle from RecStudent inner join RecSong on RecStudent.SongID=RecSong.SongID inner join RecLines on RecSong.SongID=RecLines.SongID inner join RecHdr on RecLines.RecitalID=RecHdr.RecitalID where StuID=" & StuID & " order by RecDate,RecName,Seq")
        Return dr
    End Function
    ''' <summary>
    ''' Loads the header with that ID into the caller's oRecHdr through SetFromDataReader.
    ''' </summary>
    Public Sub getRecHdr(ByVal RecitalID As Integer, ByRef oRecHdr As RecHdr)
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM RecHdr WHERE RecitalID=" & RecitalID)
        dr.Read()
        oRecHdr.SetFromDataReader(dr)
        dr.Close()
    End Sub
    Public Function getRecHdrs(ByVal SchID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT RecitalID, RecitalName, RecitalDate FROM RecHdr WHERE SchID=" & SchID & " ORDER BY RecitalName, RecitalDate")
        Return dr
    End Function
    Public Function getRecLinesByID(ByVal RecitalID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM RecLines WHERE RecitalID=" & RecitalID & " ORDER BY LineNo")
        Return dr
    End Function
    Public Sub getRecSongByID(ByVal ClID As Integer, ByVal SongNo As Integer, ByRef Title As String, ByRef Len As String)
        ' SongNo picks one of four column pairs in Class, ClSong1/ClSLen1 through ClSong4/ClSLen4.
        ' Any other number runs no query and leaves Title and Len as the caller passed them. Title
        ' and length each cost a separate scalar query.
        Select Case SongNo
            Case 1
                Title = __DataBaseCore.ExecScalarStr("SELECT ClSong1 FROM  Class WHERE ClID=" & ClID)
                Len = __DataBaseCore.ExecScalarStr("SELECT ClSLen1 FROM Class WHERE ClID=" & ClID)
            Case 2
                Title = __DataBaseCore.ExecScalarStr("SELECT ClSong2 FROM  Class WHERE ClID=" & ClID)
                Len = __DataBaseCore.ExecScalarStr("SELECT ClSLen2 FROM Class WHERE ClID=" & ClID)
            Case 3
                Title = __DataBaseCore.ExecScalarStr("SELECT ClSong3 FROM  Class WHERE ClID=" & ClID)
                Len = __DataBaseCore.ExecScalarStr("SELECT ClSLen3 FROM Class WHERE ClID=" & ClID)
            Case 4
                Title = __DataBaseCore.ExecScalarStr("SELECT ClSong4 FROM  Class WHERE ClID=" & ClID)
                Len = __DataBaseCore.ExecScalarStr("SELECT ClSLen4 FROM Class WHERE ClID=" & ClID)
        End Select
    End Sub
    Public Function getRecitalStuIDByClass(ByVal ClID As Integer) As OleDb.OleDbDataReader
        ' Lists roster students flagged Recital=True whose Status is 0, sorted by last then first
        ' name. getRecitalStuIDByNextClass runs the same query through ExecQueryReturnDR2.
        ' getStudentsByClass uses the same filter but returns names and birth dates.
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT Student.StuID FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=" & ClID & " and ClRoster.Recital=True and Status=0 ORDER BY LName,FName")
        Return dr
    End Function
    Public Function getRecitalStuIDByNextClass(ByVal ClID As Integer) As OleDb.OleDbDataReader
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR2("SELECT Student.StuID FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=" & ClID & " and ClRoster.Recital=True and Status=0 ORDER BY LName,FName")
        Return dr
    End Function
    Public Function getStudentsByClass(ByVal ClID As Integer) As OleDb.OleDbDataReader
        ' StuName is built in SQL as first name, a space and last name.
        Dim dr As OleDb.OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT FName +' '+ LName as StuName, BirthDate FROM ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=" & ClID & " and ClRoster.Recital=True and Status=0 ORDER BY LName,FName")
        Return dr
    End Function
    Public Sub moveSongDown(ByVal RecitalID As Integer, ByVal LineNo As Integer)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=0 WHERE LineNo=" & LineNo & " and RecitalID=" & RecitalID)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=" & LineNo & " WHERE LineNo=" & LineNo + 1 & " and RecitalID=" & RecitalID)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=" & LineNo + 1 & " WHERE LineNo=0 and RecitalID=" & RecitalID)
    End Sub

    Public Sub moveSongUP(ByVal RecitalID As Integer, ByVal LineNo As Integer)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=0 WHERE LineNo=" & LineNo & " and RecitalID=" & RecitalID)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=" & LineNo & " WHERE LineNo=" & LineNo - 1 & " and RecitalID=" & RecitalID)
        __DataBaseCore.ExecQuery("UPDATE RecitalT SET LineNo=" & LineNo - 1 & " WHERE LineNo=0 and RecitalID=" & RecitalID)
    End Sub
    ''' <summary>
    ''' Changes only the picture date of one line, located by RecitalID and LineNo; the date is
    ''' written as text in the same way as in addRecLine.
    ''' </summary>
    Public Sub saveRecLinePicture(ByVal RecitalID As Integer, ByVal LineNo As Integer, ByVal Picture As Date)
        __DataBaseCore.ExecQuery("UPDATE RecLines SET Picture='" & Picture & "' WHERE RecitalID=" & RecitalID & " and LineNo=" & LineNo)
    End Sub
    Public Sub saveRecLineRehearsal(ByVal RecitalID As Integer, ByVal LineNo As Integer, ByVal Rehearsal As Date)
        __DataBaseCore.ExecQuery("UPDATE RecLines SET Rehearsal='" & Rehearsal & "' WHERE RecitalID=" & RecitalID & " and LineNo=" & LineNo)
    End Sub
    ''' <summary>
    ''' Both note columns are overwritten together, so the caller must pass the current value of
    ''' whichever one is not being changed.
    ''' </summary>
    Public Sub saveRecLineNotes(ByVal RecitalID As Integer, ByVal LineNo As Integer, ByVal Lighting As String, ByVal SetChange As String)
        __DataBaseCore.ExecQuery("UPDATE RecLines SET Lighting='" & Lighting.Replace("'", "''") & "', SetChange='" & SetChange.Replace("'", "''") & "' WHERE RecitalID=" & RecitalID & " and LineNo=" & LineNo)
    End Sub
    Public Function updateRecHdr(ByRef oRecHdr As RecHdr) As Integer
        ' Rewrites the name and both dates of the matching header. The name gets the same
        ' escape-then-truncate to 50 characters as in addRecHdr, and the ID is returned unchanged.
        __DataBaseCore.ExecQuery("UPDATE RecHdr SET RecitalName='" & Left(oRecHdr.RecitalName.Replace("'", "''"), 50) & "', RecitalDate='" & oRecHdr.RecitalDate & "', RehearsalDate='" & oRecHdr.RehearsalDate & "' WHERE RecitalID=" & oRecHdr.RecitalID)
        Return oRecHdr.RecitalID
    End Function
    Public Sub updateSongTitle(ByVal ClID As Integer, ByVal SongNo As Integer, ByVal SongTitle As String, ByVal SongLen As String)
        ' Escaping happens before Left, so the 60-character cap counts each doubled quote as two
        ' characters. SongLen is escaped but not shortened.
        Dim oSongTitle As String = Left(SongTitle.Replace("'", "''"), 60)
        ' SongNo 1 to 4 chooses which ClSong/ClSLen pair to write, matching getRecSongByID; any
        ' other value changes nothing.
        Select Case SongNo
            Case 1
                __DataBaseCore.ExecQuery("UPDATE Class SET ClSong1='" & oSongTitle & "', ClSLen1='" & Replace(SongLen, "'", "''") & "' WHERE ClID=" & ClID)
            Case 2
                __DataBaseCore.ExecQuery("UPDATE Class SET ClSong2='" & oSongTitle & "', ClSLen2='" & Replace(SongLen, "'", "''") & "' WHERE ClID=" & ClID)
            Case 3
                __DataBaseCore.ExecQuery("UPDATE Class SET ClSong3='" & oSongTitle & "', ClSLen3='" & Replace(SongLen, "'", "''") & "' WHERE ClID=" & ClID)
            Case 4
                __DataBaseCore.ExecQuery("UPDATE Class SET ClSong4='" & oSongTitle & "', ClSLen4='" & Replace(SongLen, "'", "''") & "' WHERE ClID=" & ClID)
        End Select
    End Sub

End Class

Imports System.Data.OleDb

''' <summary>
''' Costumes, their assignment to classes and students (ClCostume) and the purchase order built
''' from the assignments (POReport). A ClCostume row with StuID 0 gives the costume to every active
''' recital student of the class, one with a StuID to that student only. POReport holds one Type 0
''' row per costume and one Type 1 line per student, class and costume, with the student's size
''' from the vendor's size chart and the cost and price of the costume tier that size falls in.
''' EditClear marks a line 1 edited or 2 cleared by hand; such lines, and lines posted, paid or
''' ordered, keep their size and prices when sizes are worked out again.
''' </summary>
Public Class _costumeManager

    ''' <summary>
    ''' CostID 0 adds the costume with one more than the highest CostID, written back to the
    ''' record; any other CostID updates that costume and the copies of its details on the
    ''' purchase order.
    ''' </summary>
    Public Sub addupdateCostume(ByRef oCostume As Costumes)
        With oCostume
            If .CostID = 0 Then
                .CostID = __DataBaseCore.ExecScalarI("SELECT MAX(CostID) FROM Costume") + 1
                __DataBaseCore.ExecQuery("INSERT INTO Costume (SchID, CostID, CostumeName, CatalogNo, Color, PageNo, SizeTblNo, Quantity, CostumeFor, VID, VName, AllowDuplicate, " & _
                    "MaxSize1, MaxSize2, MaxSize3, MaxSize4, MaxSize5, MaxSize6, MaxSize7, Cost1, Cost2, Cost3, Cost4, Cost5, Cost6, Cost7, Price1, Price2, Price3, Price4, Price5, Price6, Price7) " & _
                    "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                    .SchID, .CostID, .CostumeName, .CatalogNo, .Color, .PageNo, .SizeTblNo, .Quantity, .CostumeFor, .VID, .VName, .AllowDuplicate, _
                    .MaxSize1, .MaxSize2, .MaxSize3, .MaxSize4, .MaxSize5, .MaxSize6, .MaxSize7, .Cost1, .Cost2, .Cost3, .Cost4, .Cost5, .Cost6, .Cost7, _
                    .Price1, .Price2, .Price3, .Price4, .Price5, .Price6, .Price7)
            Else
                __DataBaseCore.ExecQuery("UPDATE Costume SET CostumeName=?, CatalogNo=?, Color=?, PageNo=?, SizeTblNo=?, Quantity=?, CostumeFor=?, VID=?, VName=?, AllowDuplicate=?, " & _
                    "MaxSize1=?, MaxSize2=?, MaxSize3=?, MaxSize4=?, MaxSize5=?, MaxSize6=?, MaxSize7=?, Cost1=?, Cost2=?, Cost3=?, Cost4=?, Cost5=?, Cost6=?, Cost7=?, " & _
                    "Price1=?, Price2=?, Price3=?, Price4=?, Price5=?, Price6=?, Price7=? WHERE CostID=?", _
                    .CostumeName, .CatalogNo, .Color, .PageNo, .SizeTblNo, .Quantity, .CostumeFor, .VID, .VName, .AllowDuplicate, _
                    .MaxSize1, .MaxSize2, .MaxSize3, .MaxSize4, .MaxSize5, .MaxSize6, .MaxSize7, .Cost1, .Cost2, .Cost3, .Cost4, .Cost5, .Cost6, .Cost7, _
                    .Price1, .Price2, .Price3, .Price4, .Price5, .Price6, .Price7, .CostID)
                __DataBaseCore.ExecQuery("UPDATE POReport SET CostumeName=?, CatalogNo=?, Color=?, PageNo=?, SizeTblNo=?, Quantity=?, VID=?, VName=? WHERE CostID=?", _
                    .CostumeName, .CatalogNo, .Color, .PageNo, .SizeTblNo, .Quantity, .VID, .VName, .CostID)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Above 0 when the costume is in use: assigned to a class or a student, or on the purchase
    ''' order.
    ''' </summary>
    Public Function chkCostume(ByVal CostID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM ClCostume WHERE CostID=?", CostID) + _
               __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE CostID=? AND Type=1", CostID)
    End Function

    Public Sub deleteCostumeByID(ByVal CostID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM Costume WHERE CostID=?", CostID)
        __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE CostID=?", CostID)
    End Sub

    ''' <summary>
    ''' Assigns the costume to the class (StuID and AcctID 0) or to one student of it. An
    ''' assignment already made is not added twice.
    ''' </summary>
    Public Sub addClCostume(ByVal SchID As Integer, ByVal ClID As Integer, ByVal CostID As Integer, ByVal VID As Integer, ByVal StuID As Integer, ByVal AcctID As Integer)
        If __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM ClCostume WHERE ClID=? AND CostID=? AND StuID=?", ClID, CostID, StuID) = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO ClCostume (SchID, ClID, CostID, VID, StuID, AcctID) VALUES (?, ?, ?, ?, ?, ?)", SchID, ClID, CostID, VID, StuID, AcctID)
        End If
    End Sub

    ''' <summary>
    ''' Puts the costume on the purchase order for the student (StuID 0: every active recital
    ''' student of the class the costume is for, by CostumeFor 0 all, 1 girls, 2 boys), with the
    ''' size from the student's girth and the vendor's size chart and the cost and price of that
    ''' size. A student already on the order for this class gets the size and prices worked out
    ''' again from the current costume and measurements, unless the line was edited, cleared,
    ''' posted, paid or ordered. Without AllowDuplicate a student who has the costume for another
    ''' class is not given it again.
    ''' </summary>
    Public Sub addCostumeToClass(ByVal ClID As Integer, ByVal CostID As Integer, ByVal StuID As Integer)
        Dim oCostume As New Costumes
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Costume WHERE CostID=?", CostID)
            If Not dr.Read Then Exit Sub
            oCostume.SetFromDataReader(dr)
        End Using

        Dim ClassName As String = ""
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT ClType, ClLevel, ClDay, ClStart FROM Class WHERE ClID=?", ClID)
            If dr.Read Then ClassName = Left((dr("ClType").ToString & " " & dr("ClLevel").ToString & " " & dr("ClDay").ToString & " " & dr("ClStart").ToString).Trim, 30)
        End Using

        If __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE CostID=? AND Type=0", CostID) = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO POReport (SchID, Type, CostID, CostumeName, CatalogNo, Color, PageNo, SizeTblNo, Quantity, VID, VName, StuID, AcctID, ClID, Post, Paid, Ordered, EditClear, DateAdded) " & _
                "VALUES (?, 0, ?, ?, ?, ?, ?, ?, ?, ?, ?, 0, 0, 0, False, False, 0, 0, ?)", _
                oCostume.SchID, CostID, oCostume.CostumeName, oCostume.CatalogNo, oCostume.Color, oCostume.PageNo, oCostume.SizeTblNo, oCostume.Quantity, oCostume.VID, oCostume.VName, Now.Date)
        End If

        Dim dtStudents As New DataTable
        Dim SQL As String = "SELECT Student.StuID, Student.AcctID, Student.LName, Student.FName, Student.Gender, Student.Bust, Student.Waist, Student.Hips, Student.Inseam, Student.Girth FROM "
        If StuID = 0 Then
            SQL &= "ClRoster INNER JOIN Student ON ClRoster.StuID=Student.StuID WHERE ClRoster.ClID=? AND ClRoster.Recital=True AND Student.Status=0"
            If oCostume.CostumeFor = 1 Then SQL &= " AND Student.Gender=True"
            If oCostume.CostumeFor = 2 Then SQL &= " AND Student.Gender=False"
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR(SQL, ClID)
                dtStudents.Load(dr)
            End Using
        Else
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR(SQL & "Student WHERE Student.StuID=?", StuID)
                dtStudents.Load(dr)
            End Using
        End If

        For Each stu As DataRow In dtStudents.Rows
            Dim Girth As Single = NumberOrZero(stu("Girth"))
            Dim Size As String = ""
            Dim SizeIdx As Integer = 0
            Dim Cost As Decimal = 0
            Dim Price As Decimal = 0
            getStuSize(oCostume, Girth, Size, SizeIdx)
            getTierPrices(oCostume, SizeIdx, Cost, Price)

            If __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE Type=1 AND CostID=? AND StuID=? AND ClID=?", CostID, stu("StuID"), ClID) > 0 Then
                __DataBaseCore.ExecQuery("UPDATE POReport SET [Size]=?, SizeIdx=?, Cost=?, Price=?, Girth=?, Bust=?, Waist=?, Hips=?, Inseam=? " & _
                    "WHERE Type=1 AND CostID=? AND StuID=? AND ClID=? AND EditClear=0 AND Post=False AND Paid=False AND Ordered=0", _
                    Size, SizeIdx, Cost, Price, Girth, NumberOrZero(stu("Bust")), NumberOrZero(stu("Waist")), NumberOrZero(stu("Hips")), NumberOrZero(stu("Inseam")), CostID, stu("StuID"), ClID)
            ElseIf oCostume.AllowDuplicate OrElse __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE Type=1 AND CostID=? AND StuID=?", CostID, stu("StuID")) = 0 Then
                __DataBaseCore.ExecQuery("INSERT INTO POReport (SchID, Type, CostID, CostumeName, CatalogNo, Color, PageNo, SizeTblNo, Quantity, VID, VName, StuID, AcctID, StudentName, Female, " & _
                    "Bust, Waist, Hips, Inseam, Girth, [Size], SizeIdx, Cost, Price, PricePosted, Post, Paid, Ordered, EditClear, ClID, ClassName, DateAdded) " & _
                    "VALUES (?, 1, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 0, False, False, 0, 0, ?, ?, ?)", _
                    oCostume.SchID, CostID, oCostume.CostumeName, oCostume.CatalogNo, oCostume.Color, oCostume.PageNo, oCostume.SizeTblNo, oCostume.Quantity, oCostume.VID, oCostume.VName, _
                    stu("StuID"), stu("AcctID"), Left(stu("LName").ToString & ", " & stu("FName").ToString, 57), Not IsDBNull(stu("Gender")) AndAlso CBool(stu("Gender")), _
                    NumberOrZero(stu("Bust")), NumberOrZero(stu("Waist")), NumberOrZero(stu("Hips")), NumberOrZero(stu("Inseam")), Girth, Size, SizeIdx, Cost, Price, ClID, ClassName, Now.Date)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Takes the costume off the class (StuID 0) or off one student of it, and off the purchase
    ''' order for the students it was given by that assignment. Lines paid for or ordered stay.
    ''' </summary>
    Public Sub removeCostumeFromClass(ByVal CostID As Integer, ByVal ClID As Integer, ByVal StuID As Integer, ByVal VID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM ClCostume WHERE CostID=? AND ClID=? AND StuID=? AND VID=?", CostID, ClID, StuID, VID)
        If StuID = 0 Then
            ' Students who also have the costume on their own keep it.
            __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE Type=1 AND CostID=? AND ClID=? AND Paid=False AND Ordered=0 AND StuID NOT IN (SELECT StuID FROM ClCostume WHERE CostID=? AND ClID=?)", _
                CostID, ClID, CostID, ClID)
        Else
            __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE Type=1 AND CostID=? AND ClID=? AND StuID=? AND Paid=False AND Ordered=0", CostID, ClID, StuID)
        End If
        removeEmptyCostumes()
    End Sub

    ''' <summary>
    ''' Takes the student's costumes of the class off the purchase order and the student's own
    ''' assignments in the class away. Returns the number of lines kept because they are paid for
    ''' or ordered.
    ''' </summary>
    Public Function removeStudentCostume(ByVal StuID As Integer, ByVal ClID As Integer) As Integer
        Dim Kept As Integer = __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE Type=1 AND StuID=? AND ClID=? AND (Paid=True OR Ordered>0)", StuID, ClID)
        __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE Type=1 AND StuID=? AND ClID=? AND Paid=False AND Ordered=0", StuID, ClID)
        __DataBaseCore.ExecQuery("DELETE FROM ClCostume WHERE StuID=? AND ClID=?", StuID, ClID)
        removeEmptyCostumes()
        Return Kept
    End Function

    ''' <summary>
    ''' Drops the class's lines of the costume for students no longer on the class roster, except
    ''' lines paid for or ordered.
    ''' </summary>
    Public Sub removePOReportforDroppedStudents(ByVal ClID As Integer, ByVal CostID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE Type=1 AND ClID=? AND CostID=? AND Paid=False AND Ordered=0 AND StuID NOT IN (SELECT StuID FROM ClRoster WHERE ClID=?)", ClID, CostID, ClID)
        removeEmptyCostumes()
    End Sub

    ''' <summary>
    ''' The cost and price of the costume tier a size index falls in: the first tier whose MaxSize
    ''' is the index or above, tier 7 past the last.
    ''' </summary>
    Public Sub getCostumePrices(ByVal CostID As Integer, ByVal SizeIdx As Integer, ByRef Cost As Decimal, ByRef Price As Decimal)
        Dim oCostume As New Costumes
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM Costume WHERE CostID=?", CostID)
            If Not dr.Read Then Exit Sub
            oCostume.SetFromDataReader(dr)
        End Using
        getTierPrices(oCostume, SizeIdx, Cost, Price)
    End Sub

    ''' <summary>
    ''' Writes a size, cost and price chosen by hand on the student's lines of the costume and marks
    ''' them edited.
    ''' </summary>
    Public Sub updatePOReport(ByVal CostID As Integer, ByVal StuID As Integer, ByVal Size As String, ByVal SizeIdx As Integer, ByVal Cost As Decimal, ByVal Price As Decimal)
        __DataBaseCore.ExecQuery("UPDATE POReport SET [Size]=?, SizeIdx=?, Cost=?, Price=?, EditClear=1 WHERE Type=1 AND CostID=? AND StuID=?", Left(Size, 5), SizeIdx, Cost, Price, CostID, StuID)
    End Sub

    ''' <summary>
    ''' Clears the student's line: no size, nothing to pay or charge, marked cleared.
    ''' </summary>
    Public Sub clearCostume(ByVal CostID As Integer, ByVal StuID As Integer, ByVal ClID As Integer)
        __DataBaseCore.ExecQuery("UPDATE POReport SET [Size]='NoSiz', SizeIdx=0, Cost=0, Price=0, EditClear=2 WHERE Type=1 AND CostID=? AND StuID=? AND ClID=?", CostID, StuID, ClID)
    End Sub

    ''' <summary>
    ''' Records whether the student's costume is paid for.
    ''' </summary>
    Public Sub markPaid(ByVal CostID As Integer, ByVal StuID As Integer, ByVal Paid As Boolean)
        __DataBaseCore.ExecQuery("UPDATE POReport SET Paid=? WHERE Type=1 AND CostID=? AND StuID=?", Paid, CostID, StuID)
    End Sub

    ''' <summary>
    ''' Marks a purchase order row posted: Type 1 the line of a student and class, with the price
    ''' charged; Type 0 (student and class 0) the costume itself.
    ''' </summary>
    Public Sub markPosted(ByVal CostID As Integer, ByVal StuID As Integer, ByVal ClID As Integer, ByVal Type As Integer)
        __DataBaseCore.ExecQuery("UPDATE POReport SET Post=True, PricePosted=Price WHERE CostID=? AND StuID=? AND ClID=? AND Type=?", CostID, StuID, ClID, Type)
    End Sub

#Region "Private"

    ''' <summary>
    ''' The student's size: for an accessory costume (size table -1) the costume's first MaxSize,
    ''' 0 NoSiz or 1 Acc; otherwise the smallest size of the vendor's chart whose girth reaches the
    ''' student's (the largest when none does), NoSiz when the student has no girth or the chart
    ''' no rows.
    ''' </summary>
    Private Sub getStuSize(ByVal oCostume As Costumes, ByVal Girth As Single, ByRef Size As String, ByRef SizeIdx As Integer)
        Size = "NoSiz"
        SizeIdx = 0
        If oCostume.SizeTblNo < 0 Then
            If oCostume.MaxSize1 = 1 Then
                Size = "Acc"
                SizeIdx = 1
            End If
            Exit Sub
        End If
        If Girth <= 0 Then Exit Sub
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT TOP 1 [Size], SizIdx FROM VSize WHERE VID=? AND TblNo=? AND Girth>=? ORDER BY Girth, SizIdx", oCostume.VID, oCostume.SizeTblNo, Girth)
            If dr.Read Then
                Size = dr("Size")
                SizeIdx = dr("SizIdx")
                Exit Sub
            End If
        End Using
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT TOP 1 [Size], SizIdx FROM VSize WHERE VID=? AND TblNo=? ORDER BY Girth DESC, SizIdx DESC", oCostume.VID, oCostume.SizeTblNo)
            If dr.Read Then
                Size = dr("Size")
                SizeIdx = dr("SizIdx")
            End If
        End Using
    End Sub

    Private Sub getTierPrices(ByVal oCostume As Costumes, ByVal SizeIdx As Integer, ByRef Cost As Decimal, ByRef Price As Decimal)
        With oCostume
            Dim MaxSize() As Integer = {.MaxSize1, .MaxSize2, .MaxSize3, .MaxSize4, .MaxSize5, .MaxSize6, .MaxSize7}
            Dim Costs() As Decimal = {.Cost1, .Cost2, .Cost3, .Cost4, .Cost5, .Cost6, .Cost7}
            Dim Prices() As Decimal = {.Price1, .Price2, .Price3, .Price4, .Price5, .Price6, .Price7}
            For i As Integer = 0 To 6
                Cost = Costs(i)
                Price = Prices(i)
                If SizeIdx <= MaxSize(i) Then Exit For
            Next
        End With
    End Sub

    ''' <summary>
    ''' Removes the Type 0 row of every costume that has no student line left.
    ''' </summary>
    Private Sub removeEmptyCostumes()
        __DataBaseCore.ExecQuery("DELETE FROM POReport WHERE Type=0 AND CostID NOT IN (SELECT CostID FROM POReport WHERE Type=1)")
    End Sub

    Private Function NumberOrZero(ByVal Value As Object) As Single
        If IsDBNull(Value) Then Return 0
        Return CSng(Value)
    End Function

#End Region

End Class

Imports System.Data.OleDb

''' <summary>
''' Vendors and their costume size charts (VSize rows: a girth and its size, per table number 0 to
''' 2). Both live in the session database.
''' </summary>
Public Class _vendorManager

    ''' <summary>
    ''' The new VID is one more than the highest VID, e.g. 11 gives 12. It is written back to the
    ''' ByRef record.
    ''' </summary>
    Public Sub addVendor(ByRef oVendor As Vendorrecord)
        oVendor.VID = __DataBaseCore.ExecScalarI("SELECT MAX(VID) FROM Vendor") + 1
        __DataBaseCore.ExecQuery("INSERT INTO Vendor (SchID, VID, CostumeVendor, CustNo, Name, Contact, Address, City, State, ZipCode, Phone, Fax, SalesTax, OrderDate, PictureDate, ReqDate, Notes, EMail) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                                 oVendor.SchID, oVendor.VID, oVendor.CostumeVendor, oVendor.CustNo, oVendor.Name, oVendor.Contact, oVendor.Address, oVendor.City, oVendor.State, oVendor.ZipCode, _
                                 oVendor.Phone, oVendor.Fax, oVendor.SalesTax, oVendor.OrderDate, oVendor.PictureDate, oVendor.ReqDate, oVendor.Notes, oVendor.EMail)
    End Sub

    Public Sub updateVendor(ByVal oVendor As DB_Vendor.VendorRow)
        __DataBaseCore.ExecQuery("UPDATE Vendor SET CostumeVendor=?, CustNo=?, Name=?, Contact=?, Address=?, City=?, State=?, ZipCode=?, Phone=?, Fax=?, SalesTax=?, OrderDate=?, PictureDate=?, ReqDate=?, Notes=?, EMail=? WHERE VID=?", _
                                 oVendor.CostumeVendor, oVendor.CustNo, oVendor.Name, oVendor.Contact, oVendor.Address, oVendor.City, oVendor.State, oVendor.ZipCode, oVendor.Phone, oVendor.Fax, _
                                 oVendor.SalesTax, oVendor.OrderDate, oVendor.PictureDate, oVendor.ReqDate, oVendor.Notes, oVendor.EMail, oVendor.VID)
    End Sub

    ''' <summary>
    ''' Removes the vendor together with its size charts.
    ''' </summary>
    Public Sub deleteVendorByID(ByVal VID As Integer)
        __DataBaseCore.ExecQuery("DELETE FROM Vendor WHERE VID=?", VID)
        __DataBaseCore.ExecQuery("DELETE FROM VSize WHERE VID=?", VID)
    End Sub

    ''' <summary>
    ''' The number of vendors of the school with exactly this name; above 0 means it is taken.
    ''' </summary>
    Public Function chkVendor(ByVal SchID As Integer, ByVal Name As String) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(VID) FROM Vendor WHERE SchID=? AND Name=?", SchID, Name)
    End Function

    ''' <summary>
    ''' The vendor after VID in name order, or 0 at the end. With VID 0 it is the first vendor
    ''' whose name is Name or after it.
    ''' </summary>
    Public Function getNextVendor(ByVal VID As Integer, ByVal Name As String) As Integer
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT VID, Name FROM Vendor WHERE Name>=? ORDER BY Name, VID", Name)
            Return findNext(dr, VID)
        End Using
    End Function

    ''' <summary>
    ''' The vendor before VID in name order, or 0 at the start. With VID 0 it is the last vendor
    ''' whose name is Name or before it.
    ''' </summary>
    Public Function getPrevVendor(ByVal VID As Integer, ByVal Name As String) As Integer
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT VID, Name FROM Vendor WHERE Name<=? ORDER BY Name DESC, VID DESC", Name)
            Return findNext(dr, VID)
        End Using
    End Function

    Public Sub addVSize(ByVal oVSize As VSize)
        __DataBaseCore.ExecQuery("INSERT INTO VSize (VID, TblNo, Girth, [Size], SizIdx) VALUES (?, ?, ?, ?, ?)", oVSize.VID, oVSize.TblNo, oVSize.Girth, oVSize.Size, oVSize.SizIdx)
    End Sub

    ''' <summary>
    ''' The row is found by vendor, table number and its old girth, so the girth itself may change.
    ''' </summary>
    Public Sub updateVSize(ByVal OldGirth As Single, ByVal oVSize As VSize)
        __DataBaseCore.ExecQuery("UPDATE VSize SET Girth=?, [Size]=?, SizIdx=? WHERE VID=? AND TblNo=? AND Girth=?", oVSize.Girth, oVSize.Size, oVSize.SizIdx, oVSize.VID, oVSize.TblNo, OldGirth)
    End Sub

    Public Sub deleteVSize(ByVal VID As Integer, ByVal TblNo As Integer, ByVal SizIdx As Integer, ByVal Girth As Single)
        __DataBaseCore.ExecQuery("DELETE FROM VSize WHERE VID=? AND TblNo=? AND SizIdx=? AND Girth=?", VID, TblNo, SizIdx, Girth)
    End Sub

    ''' <summary>
    ''' Walks the ordered rows: with VID 0 the first row's VID, otherwise the VID of the row after
    ''' the one holding VID; 0 when there is none.
    ''' </summary>
    Private Function findNext(ByVal dr As OleDbDataReader, ByVal VID As Integer) As Integer
        Do While dr.Read()
            If VID = 0 Then Return CInt(dr("VID"))
            If CInt(dr("VID")) = VID Then
                If dr.Read() Then Return CInt(dr("VID"))
                Return 0
            End If
        Loop
        Return 0
    End Function

End Class

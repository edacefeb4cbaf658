' Keeps a school's inventory: product rows in Inventory, the lookup lists (category, color,
' department, size, style), and stock movements in InvReceipt. Most methods build SQL text by
' concatenation, doubling single quotes inside string values, and run it through the
' __DataBaseCore scalar and query helpers. addIssue and addReceipt instead append the movement row
' through an ADODB recordset on the inventory connection, then adjust the product's totals through
' __DataBaseCore. Products and lookup lists are linked only by matching text, so the rename
' methods rewrite matching Inventory rows before the lookup row. getProductFromProdCode opens its
' own OleDb connection and keeps it in QIConn.
Option Explicit On

Imports System.Data.OleDb
Public Class _inventoryManager
	''' <summary>
	''' Holds the connection that getProductFromProdCode creates on each call; a new one replaces it
	''' every time.
	''' </summary>
	Private m_QIConn As OleDbConnection
#Region "Public Methods"
	''' <summary>
	''' Puts every field into a known starting state before a product is filled in and passed to
	''' addProduct. Setting the strings to "" rather than leaving them Nothing lets addProduct call
	''' Replace on each of them.
	''' </summary>
	Public Sub newProduct(ByRef oProd As Product)
		With oProd
			.SchID = oGlobal.SchID
			.InvID = 0
			.VID = 0
			.ProdCode = ""
			.Description = ""
			.Department = ""
			.Category = ""
			.Style = ""
			.Size = ""
			.Color = ""
			.OnHand = 0
			.MinQty = 0
			.OrderQty = 0
			.AvgCost = 0
			.ListPrice = 0
			.SalePrice = 0
			.TotalSold = 0
			.TotalRec = 0
			.OnSale = False
			.Tax = 0
			' Both dates start at 1/1/1900 instead of the Date type's default value.
			.LastSold = #1/1/1900#
			.LastRec = #1/1/1900#
			.Labels = 0
		End With
	End Sub
	''' <summary>
	''' Dates are written as quoted text using the default Date-to-String conversion. OnSale is
	''' written as the Boolean's text.
	''' </summary>
	Public Function addProduct(ByRef oInv As Product) As Integer
		' The new InvID is one more than the highest InvID in the school, e.g. 41 gives 42. It is
		' written back to oInv, which is ByRef, and also returned.
		oInv.InvID = __DataBaseCore.ExecScalarII("SELECT MAX(InvID) FROM Inventory WHERE SchID=" & oGlobal.SchID) + 1
		' SchID is written as oGlobal.SchID, whatever oInv.SchID holds.
		__DataBaseCore.ExecQueryI("INSERT INTO Inventory (SchID, InvID, VID, ProdCode, Description, Department, Category, Style, [Size], Color, OnHand, MinQty, OrderQty, AvgCost, ListPrice, SalePrice, TotalSold, TotalRec, OnSale, Tax, LastSold, LastRec, Labels) VALUES ( " & oGlobal.SchID & ", " & oInv.InvID & ", " & oInv.VID & ", '" & oInv.ProdCode.Replace("'", "''") & "', '" & oInv.Description.Replace("'", "''") & "', '" & oInv.Department.Replace("'", "''") & "', '" & oInv.Category.Replace("'", "''") & "', '" & oInv.Style.Replace("'", "''") & "', '" & oInv.Size.Replace("'", "''") & "', '" & oInv.Color.Replace("'", "''") & "', " & oInv.OnHand & ", " & oInv.MinQty & ", " & oInv.OrderQty & ", " & oInv.AvgCost & ", " & oInv.ListPrice & ", " & oInv.SalePrice & ", " & oInv.TotalSold & ", " & oInv.TotalRec & ", " & oInv.OnSale & ", " & oInv.Tax & ", '" & oInv.LastSold & "', '" & oInv.LastRec & "', " & oInv.Labels & " )")
		' This is the same value that was just stored in oInv.InvID.
		Return oInv.InvID
	End Function
	''' <summary>
	''' Looks for an existing row with the same school and name and inserts only when the count is
	''' zero. If the category already exists, its description stays unchanged.
	''' </summary>
	Public Function addCategory(ByVal SchID As Integer, ByVal Category As String, ByVal Desc As String) As Boolean
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Category) from InvCategory where SchID=" & SchID & " and Category='" & Category.Replace("'", "''") & "'")
		If tCount = 0 Then
			__DataBaseCore.ExecQueryI("Insert into InvCategory (SchID, Category, Description) values (" & SchID & ", '" & Category.Replace("'", "''") & "', '" & Desc.Replace("'", "''") & "')")
		End If
		' Returns True whether or not a row was inserted, so the caller cannot tell a new category
		' from an existing one.
		Return True
	End Function
	''' <summary>
	''' Uses the same check-then-insert pattern as addCategory. A duplicate color is silently
	''' skipped.
	''' </summary>
	Public Function addColor(ByVal SchID As Integer, ByVal Color As String) As Boolean
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Color) from InvColor where SchID=" & SchID & " and Color='" & Color.Replace("'", "''") & "'")
		If tCount = 0 Then
			__DataBaseCore.ExecQueryI("Insert into InvColor (SchID, Color) values (" & SchID & ", '" & Color.Replace("'", "''") & "')")
		End If
		Return True
	End Function
	''' <summary>
	''' Inserts a new department only. An existing department's GL numbers and Tax are not touched
	''' here; updateDept changes them.
	''' </summary>
	Public Function addDept(ByVal SchID As Integer, ByVal Dept As String, ByVal Desc As String, ByVal InvGL As String, ByVal CostGL As String, ByVal SaleGL As String, ByVal Tax As Integer) As Boolean
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Department) from InvDepartment where SchID=" & SchID & " and Department='" & Dept.Replace("'", "''") & "'")
		If tCount = 0 Then
			__DataBaseCore.ExecQueryI("Insert into InvDepartment (SchID, Department, Description, InvGLNo, CostGLNo, SalesGLNo, Tax) values (" & SchID & ", '" & Dept.Replace("'", "''") & "', '" & Desc.Replace("'", "''") & "', '" & InvGL.Replace("'", "''") & "', '" & CostGL.Replace("'", "''") & "', '" & SaleGL.Replace("'", "''") & "', " & Tax & ")")
		End If
		Return True
	End Function
	''' <summary>
	''' Records an 'A' row with Qty exactly as given, then replaces the stored OnHand with the
	''' OnHand argument instead of adding Qty to it. For example, Qty -3 with OnHand 7 stores -3 and
	''' sets 7, whatever the stock was before. AvgCost and ListPrice are overwritten with UCost and
	''' UPrice. The Inventory update filters by InvID only.
	''' </summary>
	Public Function addAdjust(ByVal SchID As Integer, ByVal InvID As Integer, ByVal RDate As Date, ByVal Qty As Integer, ByVal OnHand As Integer, ByVal UCost As Decimal, ByVal UPrice As Decimal, ByVal Desc As String) As Boolean
		__DataBaseCore.ExecQueryI("Insert into InvReceipt (SchID, InvID, RType, RDate, Quantity, UnitCost, UnitPrice, Description) values (" & SchID & ", " & InvID & ", 'A', '" & RDate & "', " & Qty & ", " & UCost & ", " & UPrice & ", '" & Desc.Replace("'", "''") & "')")
		__DataBaseCore.ExecQueryI("Update Inventory Set OnHand=" & OnHand & ", AvgCost=" & UCost & ", ListPrice=" & UPrice & " where InvID=" & InvID)
		Return True
	End Function
	''' <summary>
	''' Stores the issued quantity negated, so Qty 5 is saved as -5. getReceiptTotal can then net
	''' issues against receipts.
	''' </summary>
	Public Function addIssue(ByVal SchID As Integer, ByVal InvID As Integer, ByVal IDate As Date, ByVal Qty As Integer, ByVal UCost As Decimal, ByVal UPrice As Decimal, ByVal Desc As String) As Boolean
		Dim tConn As String = oGlobal.InventoryConnectionString
		Dim tCn1 As ADODB.Connection = New ADODB.Connection
		tCn1.Mode = ADODB.ConnectModeEnum.adModeReadWrite
		' The connection opens before the Try block, so if Open fails the exception propagates
		' without reaching the Finally.
		tCn1.Open(tConn)
		Try
		Dim iRecs As ADODB.Recordset
		iRecs = New ADODB.Recordset
		iRecs.ActiveConnection = tCn1
		iRecs.CursorType = ADODB.CursorTypeEnum.adOpenKeyset
		iRecs.LockType = ADODB.LockTypeEnum.adLockOptimistic
		iRecs.CursorLocation = ADODB.CursorLocationEnum.adUseServer
		' Opens the InvReceipt table as a server-side keyset cursor with optimistic locking, so
		' AddNew and Update can append a single row.
		iRecs.Open("InvReceipt")
		iRecs.AddNew()
		iRecs.Fields.Item("SchID").Value = SchID
		iRecs.Fields.Item("InvID").Value = InvID
		iRecs.Fields.Item("RType").Value = "I"
		iRecs.Fields.Item("RDate").Value = IDate
		iRecs.Fields.Item("Quantity").Value = -Qty
		iRecs.Fields.Item("UnitCost").Value = UCost
		iRecs.Fields.Item("UnitPrice").Value = UPrice
		iRecs.Fields.Item("Description").Value = Desc
		iRecs.Update()
		iRecs.Close()
		Finally
			' Closes the connection even when the insert throws. The exception then propagates,
			' and the Inventory update below does not run.
			tCn1.Close()
		End Try
		tCn1 = Nothing
		' Runs on the __DataBaseCore connection after the ADODB connection is closed. The two
		' writes are separate, so if this update fails, the InvReceipt row written above remains.
		' OnHand goes down by Qty and TotalSold goes up by Qty; for example, 20 on hand and Qty 5
		' gives 15.
		__DataBaseCore.ExecQueryI("Update Inventory Set LastSold='" & IDate & "', OnHand=OnHand-" & Qty & ", TotalSold=TotalSold+" & Qty & " where InvID=" & InvID)
		Return True
	End Function
	''' <summary>
	''' Follows the same steps as addIssue, but with type 'R' and Qty stored as a positive value.
	''' </summary>
	Public Function addReceipt(ByVal SchID As Integer, ByVal InvID As Integer, ByVal RDate As Date, ByVal Qty As Integer, ByVal UCost As Decimal, ByVal UPrice As Decimal, ByVal Desc As String, ByVal AvgCost As Decimal) As Boolean
		Dim tConn As String = oGlobal.InventoryConnectionString
		Dim tCn1 As ADODB.Connection = New ADODB.Connection
		tCn1.Mode = ADODB.ConnectModeEnum.adModeReadWrite
		tCn1.Open(tConn)
		Try
		Dim iRecs As ADODB.Recordset
		iRecs = New ADODB.Recordset
		iRecs.ActiveConnection = tCn1
		iRecs.CursorType = ADODB.CursorTypeEnum.adOpenKeyset
		iRecs.LockType = ADODB.LockTypeEnum.adLockOptimistic
		iRecs.CursorLocation = ADODB.CursorLocationEnum.adUseServer
		iRecs.Open("InvReceipt")
		iRecs.AddNew()
		iRecs.Fields.Item("SchID").Value = SchID
		iRecs.Fields.Item("InvID").Value = InvID
		iRecs.Fields.Item("RType").Value = "R"
		iRecs.Fields.Item("RDate").Value = RDate
		iRecs.Fields.Item("Quantity").Value = Qty
		iRecs.Fields.Item("UnitCost").Value = UCost
		iRecs.Fields.Item("UnitPrice").Value = UPrice
		iRecs.Fields.Item("Description").Value = Desc
		iRecs.Update()
		iRecs.Close()
		Finally
			tCn1.Close()
		End Try
		tCn1 = Nothing
		' OnHand and TotalRec both rise by Qty; for example, 15 on hand plus 10 received gives 25.
		__DataBaseCore.ExecQueryI("Update Inventory Set LastRec='" & RDate & "', OnHand=OnHand+" & Qty & ", TotalRec=TotalRec+" & Qty & " where InvID=" & InvID)
		' The average cost is not computed here; the caller supplies it. Passing 0 or less keeps
		' the stored AvgCost.
		If AvgCost > 0 Then
			__DataBaseCore.ExecQueryI("Update Inventory Set AvgCost=" & AvgCost & " where InvID=" & InvID)
		End If
		Return True
	End Function
	Public Function addSize(ByVal SchID As Integer, ByVal Size As String) As Boolean
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count([Size]) from InvSize where SchID=" & SchID & " and [Size]='" & Size.Replace("'", "''") & "'")
		If tCount = 0 Then
			__DataBaseCore.ExecQueryI("Insert into InvSize (SchID, [Size]) values (" & SchID & ", '" & Size.Replace("'", "''") & "')")
		End If
		Return True
	End Function
	Public Function addStyle(ByVal SchID As Integer, ByVal Style As String) As Boolean
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Style) from InvStyle where SchID=" & SchID & " and Style='" & Style.Replace("'", "''") & "'")
		If tCount = 0 Then
			__DataBaseCore.ExecQueryI("Insert into InvStyle (SchID, Style) values (" & SchID & ", '" & Style.Replace("'", "''") & "')")
		End If
		Return True
	End Function
	''' <summary>
	''' Counts products in Inventory, not rows in the lookup table, that use this category within
	''' the school. A result of 0 means no product refers to it.
	''' </summary>
	Public Function chkCategory(ByVal SchID As Integer, ByVal Category As String) As Integer
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Category) from Inventory where SchID=" & SchID & " and Category='" & Category.Replace("'", "''") & "'")
		Return tCount
	End Function
	Public Function chkColor(ByVal SchID As Integer, ByVal Color As String) As Integer
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Color) from Inventory where SchID=" & SchID & " and Color='" & Color.Replace("'", "''") & "'")
		Return tCount
	End Function
	Public Function chkDepartment(ByVal SchID As Integer, ByVal Dept As String) As Integer
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Department) from Inventory where SchID=" & SchID & " and Department='" & Dept.Replace("'", "''") & "'")
		Return tCount
	End Function
	''' <summary>
	''' Size is bracketed in every statement that names the column, here and in addSize, delSize and
	''' updateSize.
	''' </summary>
	Public Function chkSize(ByVal SchID As Integer, ByVal Size As String) As Integer
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count([Size]) from Inventory where SchID=" & SchID & " and [Size]='" & Size.Replace("'", "''") & "'")
		Return tCount
	End Function
	Public Function chkStyle(ByVal SchID As Integer, ByVal Style As String) As Integer
		Dim tCount As Integer
		tCount = __DataBaseCore.ExecScalarII("Select Count(Style) from Inventory where SchID=" & SchID & " and Style='" & Style.Replace("'", "''") & "'")
		Return tCount
	End Function
	''' <summary>
	''' Removes only the lookup row. Products keep their Category text.
	''' </summary>
	Public Sub delCategory(ByVal SchID As Integer, ByVal Category As String)
		__DataBaseCore.ExecQueryI("Delete from InvCategory where SchID=" & SchID & " and Category='" & Category.Replace("'", "''") & "'")
	End Sub
	Public Sub delColor(ByVal SchID As Integer, ByVal Color As String)
		__DataBaseCore.ExecQueryI("Delete from InvColor where SchID=" & SchID & " and Color='" & Color.Replace("'", "''") & "'")
	End Sub
	Public Sub delDept(ByVal SchID As Integer, ByVal Dept As String)
		__DataBaseCore.ExecQueryI("Delete from InvDepartment where SchID=" & SchID & " and Department='" & Dept.Replace("'", "''") & "'")
	End Sub
	''' <summary>
	''' Removes the product, its label rows and its whole receipt history. Each delete filters by
	''' InvID only, without SchID.
	''' </summary>
	Public Sub delProduct(ByVal InvID As Integer)
		__DataBaseCore.ExecQueryI("Delete from Inventory where InvID=" & InvID)
		__DataBaseCore.ExecQueryI("Delete from InvLabels where InvID=" & InvID)
		__DataBaseCore.ExecQueryI("Delete from InvReceipt where InvID=" & InvID)
	End Sub
	Public Sub delSize(ByVal SchID As Integer, ByVal Size As String)
		__DataBaseCore.ExecQueryI("Delete from InvSize where SchID=" & SchID & " and [Size]='" & Size.Replace("'", "''") & "'")
	End Sub
	Public Sub delStyle(ByVal SchID As Integer, ByVal Style As String)
		__DataBaseCore.ExecQueryI("Delete from InvStyle where SchID=" & SchID & " and Style='" & Style.Replace("'", "''") & "'")
	End Sub
	''' <summary>
	''' Adds up all movement rows for the item: receipts count positive, issues negative, and
	''' adjustments as passed to addAdjust. For example, receiving 10 and issuing 3 gives 7.
	''' </summary>
	Public Function getReceiptTotal(ByVal InvID As Integer) As Integer
		Dim tQty As Integer
		tQty = __DataBaseCore.ExecScalarII("SELECT SUM(Quantity) FROM InvReceipt WHERE InvID=" & InvID)
		Return tQty
	End Function
	''' <summary>
	''' Matches on the department name only, with no SchID condition.
	''' </summary>
	Public Function getSTaxByDepartment(ByVal Deptartment As String) As Integer
		Return __DataBaseCore.ExecScalarII("SELECT Tax FROM InvDepartment WHERE Department='" & Deptartment.Replace("'", "''") & "'")
	End Function
	''' <summary>
	''' Runs on the shared __DataBaseCore connection. Because of CloseConnection, closing the
	''' returned reader also closes that shared connection, so the caller must close it.
	''' </summary>
	Public Function ExecQueryReturnDR(ByVal sQuery As String) As OleDbDataReader
		Dim command As OleDbCommand = New OleDbCommand
		Try
			command.CommandText() = sQuery
			command.CommandType() = CommandType.Text
			command.Connection = SolsaDex.__DataBaseCore.Connection
			SolsaDex.__DataBaseCore.OpenConnection()
			Dim resultsDR As OleDbDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
			Return resultsDR
		Catch ex As Exception
			Throw ex
		End Try
	End Function
	Public Property QIConn() As OleDbConnection
		Get
			Return m_QIConn
		End Get
		Set(ByVal Value As OleDbConnection)
			m_QIConn = Value
		End Set
	End Property
	''' <summary>
	''' Creates a fresh connection from the inventory connection string on every call. Returns True
	''' and fills Product when a row matches.
	''' </summary>
	Public Function getProductFromProdCode(ByVal ProdCode As String, ByRef Product As Product) As Boolean
		Dim TestConnection As String
		Try
			Dim myComputer As String = System.Environment.MachineName
			TestConnection = oGlobal.InventoryConnectionString
			QIConn = New OleDbConnection(TestConnection)
		Catch ex As Exception
			' A failure to build the connection only shows a message box. Execution continues with
			' whatever QIConn held before.
			MsgBox(ex.Message)
		End Try
		Dim DR As OleDbDataReader
		Dim command As OleDbCommand = New OleDbCommand
		Try
			' The search text is upper-cased after quoting. There is no SchID condition.
			command.CommandText() = "Select * from Inventory where ProdCode='" & ProdCode.Replace("'", "''").ToUpper & "'"
			command.CommandType() = CommandType.Text
			command.Connection = QIConn
			QIConn.Open()
			DR = command.ExecuteReader(CommandBehavior.CloseConnection)
		Catch ex As Exception
			Throw ex
		End Try
		' Only the first matching row is loaded. Closing DR also closes QIConn, because of
		' CloseConnection. When no row matches, Product is left as it was.
		If DR.Read Then
			Product.SetFromDataReader(DR)
			DR.Close()
			Return True
		Else
			DR.Close()
			Return False
		End If
	End Function
	''' <summary>
	''' Writes the editable fields by InvID. OnHand, TotalSold, TotalRec, LastSold, LastRec, Labels
	''' and SchID are left alone; the movement methods and updateProductLabels maintain those.
	''' </summary>
	Public Sub updateProduct(ByRef Prod As Product)
		__DataBaseCore.ExecQueryI("UPDATE Inventory SET VID=" & Prod.VID & ", ProdCode='" & Prod.ProdCode.Replace("'", "''") & "', Description='" & Prod.Description.Replace("'", "''") & "', Department='" & Prod.Department.Replace("'", "''") & "', Category='" & Prod.Category.Replace("'", "''") & "', Style='" & Prod.Style.Replace("'", "''") & "', [Size]='" & Prod.Size.Replace("'", "''") & "', Color='" & Prod.Color.Replace("'", "''") & "', MinQty=" & Prod.MinQty & ", OrderQty=" & Prod.OrderQty & ", AvgCost=" & Prod.AvgCost & ", ListPrice=" & Prod.ListPrice & ", SalePrice=" & Prod.SalePrice & ", OnSale=" & Prod.OnSale & ", Tax=" & Prod.Tax & " WHERE InvID=" & Prod.InvID)
	End Sub
	''' <summary>
	''' Returns True when ExecQueryI returns a nonzero value.
	''' </summary>
	Public Function updateCategory(ByVal SchID As Integer, ByVal Category As String, ByVal Desc As String) As Boolean
		Return __DataBaseCore.ExecQueryI("Update InvCategory Set Description='" & Desc.Replace("'", "''") & "' where SchID=" & SchID & " and Category='" & Category.Replace("'", "''") & "'") <> 0
	End Function
	''' <summary>
	''' Renames the color on the school's products first, then on the lookup row. The result
	''' reflects only the lookup update.
	''' </summary>
	Public Function updateColor(ByVal SchID As Integer, ByVal oldColor As String, ByVal newColor As String) As Boolean
		__DataBaseCore.ExecQueryI("Update Inventory Set Color='" & newColor.Replace("'", "''") & "' where SchID=" & SchID & " and Color='" & oldColor.Replace("'", "''") & "'")
		Return __DataBaseCore.ExecQueryI("Update InvColor Set Color='" & newColor.Replace("'", "''") & "' where SchID=" & SchID & " and Color='" & oldColor.Replace("'", "''") & "'") <> 0
	End Function
	''' <summary>
	''' Copies the new Tax onto every product in the department, replacing any per-product Tax,
	''' before updating the department row. The department name itself is not changed.
	''' </summary>
	Public Function updateDept(ByVal SchID As Integer, ByVal Dept As String, ByVal Desc As String, ByVal InvGL As String, ByVal CostGL As String, ByVal SaleGL As String, ByVal Tax As Integer) As Boolean
		__DataBaseCore.ExecQueryI("UPDATE Inventory SET Tax=" & Tax & " WHERE SchID=" & SchID & " and Department='" & Dept.Replace("'", "''") & "'")
		Return __DataBaseCore.ExecQueryI("UPDATE InvDepartment SET Description='" & Desc.Replace("'", "''") & "', InvGLNo='" & InvGL.Replace("'", "''") & "', CostGLNo='" & CostGL.Replace("'", "''") & "', SalesGLNo='" & SaleGL.Replace("'", "''") & "', Tax=" & Tax & " WHERE SchID=" & SchID & " and Department='" & Dept.Replace("'", "''") & "'") <> 0
	End Function
	''' <summary>
	''' Sets the label count by InvID alone. The result is True when ExecQueryI returns a nonzero
	''' value.
	''' </summary>
	Public Function updateProductLabels(ByVal InvID As Integer, ByVal Labels As Integer) As Boolean
		Return __DataBaseCore.ExecQueryI("Update Inventory Set Labels=" & Labels & " where InvID=" & InvID) <> 0
	End Function
	''' <summary>
	''' Follows the same two-step rename as updateColor: products first, then the InvSize row.
	''' </summary>
	Public Function updateSize(ByVal SchID As Integer, ByVal oldSize As String, ByVal newSize As String) As Boolean
		__DataBaseCore.ExecQueryI("Update Inventory Set [Size]='" & newSize.Replace("'", "''") & "' where SchID=" & SchID & " and [Size]='" & oldSize.Replace("'", "''") & "'")
		Return __DataBaseCore.ExecQueryI("Update InvSize Set [Size]='" & newSize.Replace("'", "''") & "' where SchID=" & SchID & " and [Size]='" & oldSize.Replace("'", "''") & "'") <> 0
	End Function
	''' <summary>
	''' Follows the same two-step rename as updateColor, applied to Style.
	''' </summary>
	Public Function updateStyle(ByVal SchID As Integer, ByVal oldStyle As String, ByVal newStyle As String) As Boolean
		__DataBaseCore.ExecQueryI("Update Inventory Set Style='" & newStyle.Replace("'", "''") & "' where SchID=" & SchID & " and Style='" & oldStyle.Replace("'", "''") & "'")
		Return __DataBaseCore.ExecQueryI("Update InvStyle Set Style='" & newStyle.Replace("'", "''") & "' where SchID=" & SchID & " and Style='" & oldStyle.Replace("'", "''") & "'") <> 0
	End Function
#End Region
End Class

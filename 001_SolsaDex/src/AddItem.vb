' A Windows form that adds, copies or edits one inventory product. On load it fills the vendor and
' inventory lookup lists, then picks a mode from InvID: 0 opens a blank new item, -1 opens a copy
' prefilled from the public name fields, and any other value edits that item. The caller sets
' InvID, VID and the name fields before the form loads. btnAdd_Click builds a Product from the
' controls and hands it to _inventoryManager to add or update, then sets InvID from the Product's
' InvID. The field handlers filter keystrokes and reformat numbers on leaving; style, size and
' color can be added on the fly, while department and category must come from their lists.
Imports System.Data.SqlClient
Imports ADODB

Public Class AddItem
    ''' <summary>
    ''' Chooses the mode in AddItem_Load (0 add, -1 copy, otherwise the id to edit) and is
    ''' overwritten with the saved Product's InvID after each save, so the caller can read it back.
    ''' </summary>
    Public InvID As Integer
    ''' <summary>
    ''' Vendor id selected in VendorList when copying or editing; add mode ignores it and selects
    ''' the first vendor.
    ''' </summary>
    Public VID As Integer
    ''' <summary>
    ''' The name fields are matched exactly against the list text when copying or editing; only
    ''' style, size and color fall back to free text when no entry matches.
    ''' </summary>
    Public DeptName As String
    Public CatName As String
    Public StyleName As String
    Public SizeName As String
    Public ColorName As String
    ''' <summary>
    ''' Set once in AddItem_Load and read by btnAdd_Click to choose the add, copy or update branch.
    ''' </summary>
    Private ItemCmd As Integer = 0  '0=Add, 1= Copy, 2=Edit
    ''' <summary>
    ''' Holds the selected department's bound value and is saved as Product.Tax.
    ''' </summary>
    Private STaxIdx As Integer = 0

    ''' <summary>
    ''' Index 0 to 4 maps to the Taxable label text; any other value leaves the label unchanged.
    ''' </summary>
    Private Sub setSalesTax(ByVal STaxIdx As Integer)
        Select Case STaxIdx
            Case 0
                Taxable.Text = "Non Taxable"
            Case 1
                Taxable.Text = "Sales Tax 1"
            Case 2
                Taxable.Text = "Sales Tax 2"
            Case 3
                Taxable.Text = "Sales Tax 1 & 2"
            Case 4
                Taxable.Text = "Compound Sales Tax"
        End Select
    End Sub

    Private Sub AddItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object

        ' Fonts are only ever shrunk, for example a scale of 0.8 turns a 10 point font into 8
        ' point; a scale of 1 or more keeps the designer fonts. Only the form's direct child
        ' controls are visited.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If

        ' Vendors load through the main connection and the lookup lists through the inventory
        ' connection; each connection string is set before its Fill.
        VendorListTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString
        VendorListTableAdapter.Fill(DB_Vendor.VendorList)

        InvDepartmentTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvCategoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvStyleTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvSizeTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvColorTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString

        InvDepartmentTableAdapter.Fill(DBaseINDataSet.InvDepartment)
        InvCategoryTableAdapter.Fill(DBaseINDataSet.InvCategory)
        InvStyleTableAdapter.Fill(DBaseINDataSet.InvStyle)
        InvSizeTableAdapter.Fill(DBaseINDataSet.InvSize)
        InvColorTableAdapter.Fill(DBaseINDataSet.InvColor)

        BackColor = oGlobal.BackColor
        InvStatusFrame.Visible = False

        If InvID = 0 Then ' Add New Item
            ItemCmd = 0 'Add
            btnAdd.Text = "Add Item"
            ProdCode.Text = ""
            Description.Text = ""
            OnHand.Text = "0"
            MinQty.Text = "1"
            AvgCost.Text = "0.00"
            ListPrice.Text = "0.00"
            SalePrice.Text = "0.00"
            TotalSold.Text = "0"
            TotalRec.Text = "0"
            OnSale.Checked = False
            PrintLabels.Checked = False
            Department.SelectedIndex = 0
            ' The default department is the first entry whose text contains "clothes" in any
            ' letter case; if none matches, index 0 set just above stays selected.
            For I As Integer = 0 To (Department.Items.Count - 1)
                If Department.GetItemText(Department.Items(I)).ToLower.Contains("clothes") Then
                    Department.SelectedIndex = I
                    Exit For
                End If
            Next
            ' The other lookups start with no selection so the user picks each one.
            Category.SelectedIndex = -1
            Style.SelectedIndex = -1
            ISize.SelectedIndex = -1
            Color.SelectedIndex = -1
            If VendorList.Items.Count > 0 Then
                VendorList.SelectedIndex = 0
            End If
            ProdCode.Focus()
       Else ' Edit item
            ' Copy and edit both preselect the vendor and lookups from the fields set by the
            ' caller.
            VendorList.SelectedValue = VID

            Department.SelectedIndex = Department.FindStringExact(DeptName)
            Category.SelectedIndex = Category.FindStringExact(CatName)
            Style.SelectedIndex = Style.FindStringExact(StyleName)
            ' A style not in the list is kept as typed text; Style_LostFocus will then offer to
            ' add it.
            If Style.SelectedIndex = -1 Then Style.Text = StyleName
            ISize.SelectedIndex = ISize.FindStringExact(SizeName)
            If ISize.SelectedIndex = -1 Then ISize.Text = SizeName
            Color.SelectedIndex = Color.FindStringExact(ColorName)
            If Color.SelectedIndex = -1 Then Color.Text = ColorName

            ' Copy keeps the prefilled values but saves as a new product, so focus goes to the
            ' product code the user will likely change.
            If InvID = -1 Then 'Create Copy
                ItemCmd = 1 'Copy
                Me.Text = "Copy Item"
                btnAdd.Text = "Add Item"
                ProdCode.Focus()
            Else 'Edit
                Dim InvM As New _inventoryManager
                ItemCmd = 2 'Edit
                InvStatusFrame.Visible = True
                ' The on-hand quantity shown when editing is taken from the item's receipt total,
                ' and that shown value is what gets saved.
                OnHand.Text = InvM.getReceiptTotal(InvID)
                Me.Text = "Edit Item"
                btnAdd.Text = "Save Item"

                ' 1/1/1900 is the date stored for "never" (btnAdd_Click writes it into LastSold),
                ' so it is shown as blank.
                If LastSold.Value = #1/1/1900# Then
                    LastSold.Value = System.DBNull.Value
                End If
                If LastReceived.Value = #1/1/1900# Then
                    LastReceived.Value = System.DBNull.Value
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim InvM As New _inventoryManager
        Dim IO As New Product

        ' Product code is the only required field; an empty description is stored as "-".
        If ProdCode.TextLength = 0 Then
            MsgBox("Product Code is required.", vbInformation, "Add Item")
            ProdCode.Focus()
            Exit Sub
        End If
        If Description.TextLength = 0 Then
            Description.Text = "-"
        End If

        ' InvID starts at 0 here; the update branch replaces it with the id being edited.
        IO.SchID = oGlobal.SchID
        IO.InvID = 0
        IO.VID = VendorList.SelectedValue
        IO.ProdCode = ProdCode.Text
        IO.Description = Description.Text
        IO.Department = Department.Text
        IO.Category = Category.Text
        IO.Style = Style.Text
        IO.Size = ISize.Text
        IO.Color = Color.Text
        IO.MinQty = MinQty.Text
        IO.OrderQty = 1
        IO.AvgCost = AvgCost.Text
        IO.ListPrice = ListPrice.Text
        IO.SalePrice = SalePrice.Text
        IO.TotalSold = 0
        IO.TotalRec = IO.OnHand
        IO.OnSale = OnSale.Checked
        IO.Tax = STaxIdx
        IO.LastSold = #1/1/1900#
        IO.LastRec = Now.Date
        ' When labels are requested, one label is counted per unit on hand.
        If PrintLabels.Checked Then
            IO.Labels = OnHand.Text
        Else
            IO.Labels = 0
        End If
        ' New stock is not written to the product directly: the product is saved with OnHand 0 and
        ' the quantity entered is recorded as a receipt. For example, OnHand "5" with AvgCost 2.50
        ' adds the product with 0 on hand, then a receipt of 5 at 2.50.
        If ItemCmd = 0 Then 'Add new item to database
            IO.OnHand = 0
            InvM.addProduct(IO)
            ' OnHand_LostFocus keeps this text numeric, so CInt can read it.
            If CInt(OnHand.Text) > 0 Then
                InvM.addReceipt(oGlobal.SchID, IO.InvID, Now.Date, OnHand.Text, IO.AvgCost, IO.ListPrice, "New Product", IO.AvgCost)
            End If
            'Prepare form to add another item
            btnCancel.Text = "Exit"
            ' The form stays open in add mode for the next entry; quantities and prices are reset,
            ' but the product code, description, vendor and lookups are kept. ItemCmd stays 0, so
            ' the next click adds again.
            lblAddAnotherItem.Visible = True
            AvgCost.Text = "0.00"
            OnHand.Text = "0"
            MinQty.Text = "1"
            ListPrice.Text = "0.00"
            SalePrice.Text = "0.00"
            PrintLabels.Checked = False
            OnSale.Checked = False
            InvID = IO.InvID  'record last product
            ProdCode.Focus()

        ElseIf ItemCmd = 1 Then 'Copy existing item to database
            ' Copy saves exactly as add does, then closes instead of preparing another entry.
            IO.OnHand = 0
            InvM.addProduct(IO)
            If CInt(OnHand.Text) > 0 Then
                InvM.addReceipt(oGlobal.SchID, IO.InvID, Now.Date, OnHand.Text, IO.AvgCost, IO.ListPrice, "New Product", IO.AvgCost)
            End If
            InvID = IO.InvID
            Me.Close()
        Else 'Update Existing Item
            ' Update uses the id being edited and writes whatever on-hand value is shown.
            IO.InvID = InvID
            IO.OnHand = OnHand.Text
            InvM.updateProduct(IO)
            InvID = IO.InvID
            Me.Close()
        End If
    End Sub

    Private Sub Department_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Department.LostFocus
        ' A department typed but not found in the list is cleared and focus is returned; leaving
        ' the field blank is allowed.
        If Department.SelectedIndex < 0 And Department.Text.Length > 0 Then
            MsgBox("Department '" & Department.Text & "' is not defined." & vbCr & "Please select a Department from the list.", vbInformation, "Undefined Department")
            Department.SelectedIndex = -1
            Department.Text = ""
            Department.Focus()
        End If
    End Sub

    Private Sub Department_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Department.SelectedIndexChanged
        ' The department's bound value is used as the tax index, so changing department changes
        ' both the Taxable label and the tax saved.
        STaxIdx = Department.SelectedValue
        setSalesTax(STaxIdx)
    End Sub

    Private Sub OnHand_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnHand.GotFocus
        OnHand.SelectAll()
    End Sub

    Private Sub OnHand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OnHand.KeyPress
        ' Only digits and backspace get through; other keys become a null character so nothing is
        ' inserted. Pasted text is not filtered here, which is why OnHand_LostFocus checks
        ' IsNumeric.
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub OnHand_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnHand.LostFocus
        If IsNumeric(OnHand.Text) Then
            ' Formats with no decimals, so "12" stays "12" and non-numeric text resets to "0".
            OnHand.Text = FormatNumber(CInt(OnHand.Text), 0)
        Else
            OnHand.Text = "0"
        End If
    End Sub

    Private Sub AvgCost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AvgCost.GotFocus
        AvgCost.SelectAll()
    End Sub

    Private Sub AvgCost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AvgCost.KeyPress
        ' More than one dot can be typed; AvgCost_LostFocus then turns text such as "1.2.3" into
        ' "0.00".
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub AvgCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AvgCost.LostFocus
        If IsNumeric(AvgCost.Text) Then
            ' Rounds to two decimals, for example "12.5" becomes "12.50".
            AvgCost.Text = FormatNumber(CDec(AvgCost.Text), 2)
        Else
            AvgCost.Text = "0.00"
        End If
    End Sub

    Private Sub AvgCost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AvgCost.TextChanged

    End Sub

    Private Sub MinQty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinQty.GotFocus
        MinQty.SelectAll()
    End Sub

    Private Sub MinQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MinQty.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub MinQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinQty.LostFocus
        If IsNumeric(MinQty.Text) Then
            MinQty.Text = FormatNumber(CInt(MinQty.Text), 0)
        Else
            ' Non-numeric text resets to the default minimum of 1, the same value a new item
            ' starts with.
            MinQty.Text = "1"
        End If
    End Sub

    Private Sub MinQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinQty.TextChanged

    End Sub

    Private Sub ListPrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPrice.GotFocus
        ListPrice.SelectAll()
    End Sub

    Private Sub ListPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListPrice.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ListPrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPrice.LostFocus
        If IsNumeric(ListPrice.Text) Then
            ' Same two-decimal rule as AvgCost, with "0.00" as the reset value.
            ListPrice.Text = FormatNumber(CDec(ListPrice.Text), 2)
        Else
            ListPrice.Text = "0.00"
        End If
    End Sub

    Private Sub ListPrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPrice.TextChanged

    End Sub

    Private Sub SalePrice_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalePrice.GotFocus
        SalePrice.SelectAll()
    End Sub

    Private Sub SalePrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalePrice.KeyPress
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Microsoft.VisualBasic.vbBack) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub SalePrice_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalePrice.LostFocus
        ' Same two-decimal rule as AvgCost, with "0.00" as the reset value.
        If IsNumeric(SalePrice.Text) Then
            SalePrice.Text = FormatNumber(CDec(SalePrice.Text), 2)
        Else
            SalePrice.Text = "0.00"
        End If
    End Sub

    Private Sub SalePrice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalePrice.TextChanged

    End Sub

    Private Sub ProdCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdCode.GotFocus
        ProdCode.SelectAll()
    End Sub

    Private Sub ProdCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProdCode.KeyPress
        ' Product codes allow letters, digits, apostrophe, hyphen and space, and letters are
        ' forced to upper case as typed.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " Or e.KeyChar = Microsoft.VisualBasic.vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ProdCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdCode.TextChanged

    End Sub

    Private Sub Description_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Description.GotFocus
        Description.SelectAll()
    End Sub

    Private Sub Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Description.TextChanged

    End Sub

    Private Sub Style_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Style.LostFocus
        If Style.SelectedIndex < 0 And Style.Text.Length > 0 Then
            ' An unknown style can be added on the spot: after addStyle the table is refilled and
            ' the new entry is reselected by the text saved in S before the refill. Answering No
            ' clears the text and keeps focus here.
            If MsgBox("Style '" & Style.Text & "' is not defined." & vbCr & "Would you like to add it?", vbQuestion + vbYesNo, "Add Style?") = vbYes Then
                Dim S As String = Style.Text
                Dim InvM As New _inventoryManager
                InvM.addStyle(oGlobal.SchID, Style.Text)
                InvStyleTableAdapter.Fill(DBaseINDataSet.InvStyle)
                Style.SelectedIndex = Style.FindStringExact(S)
            Else
                Style.Text = ""
                Style.Focus()
            End If
        End If
    End Sub

    Private Sub Size_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ISize.LostFocus
        If ISize.SelectedIndex < 0 And ISize.Text.Length > 0 Then
            ' Same add-on-the-spot flow as Style_LostFocus, using addSize and the size table.
            If MsgBox("Size '" & ISize.Text & "' is not defined." & vbCr & "Would you like to add it?", vbQuestion + vbYesNo, "Add Size?") = vbYes Then
                Dim S As String = ISize.Text
                Dim InvM As New _inventoryManager
                InvM.addSize(oGlobal.SchID, ISize.Text)
                InvSizeTableAdapter.Fill(DBaseINDataSet.InvSize)
                ISize.SelectedIndex = ISize.FindStringExact(S)
            Else
                ISize.Text = ""
                ISize.Focus()
            End If
        End If
    End Sub

    Private Sub Color_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Color.LostFocus
        If Color.SelectedIndex < 0 And Color.Text.Length > 0 Then
            ' Same add-on-the-spot flow as Style_LostFocus, using addColor and the color table.
            If MsgBox("Color '" & Color.Text & "' is not defined." & vbCr & "Would you like to add it?", vbQuestion + vbYesNo, "Add Color?") = vbYes Then
                Dim S As String = Color.Text
                Dim InvM As New _inventoryManager
                InvM.addColor(oGlobal.SchID, Color.Text)
                InvColorTableAdapter.Fill(DBaseINDataSet.InvColor)
                Color.SelectedIndex = Color.FindStringExact(S)
            Else
                Color.Text = ""
                Color.Focus()
            End If
        End If
    End Sub

    Private Sub Category_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Category.LostFocus
        ' Categories cannot be added here; like departments, unknown text is cleared and focus
        ' returned.
        If Category.SelectedIndex < 0 And Category.Text.Length > 0 Then
            MsgBox("Category '" & Category.Text & "' is not defined." & vbCr & "Please select a category from the list.", vbInformation, "Undefined Category")
            Category.SelectedIndex = -1
            Category.Text = ""
            Category.Focus()
        End If
    End Sub

End Class

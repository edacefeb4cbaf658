' Maintains the inventory lookup lists (color, size, style, category, department) and opens the
' vendor and inventory item dialogs from this form. Each lookup list uses one frame for both new
' and edit entries. The caption of that frame's save button is the mode flag: "New" handlers set
' it to "Save" and grid Edit buttons set it to "Update", and the save handler reads it to choose
' an add or update call on _inventoryManager. The o-prefixed text boxes keep the value as it was
' before editing, so an update can name the row that is being renamed. After every write, the
' matching table adapter refills its DataSet table so the bound grid shows the change. KeyPress
' handlers limit what can be typed, and the item handlers reload the inventory grid and reselect
' the affected row by InvID.
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Edit button loads the row's value into Color and oColor and shows the frame in update
    ''' mode. The Delete button first asks chkColor how often the color is used under oGlobal.SchID,
    ''' and deletes it only when that count is zero.
    ''' </summary>
    Private Sub ColorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ColorGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            Color.Text = e.Cell.Row.Cells("Color").Value
            ' oColor keeps the value from before the edit. btnColorSave_Click passes it to
            ' updateColor as the old value, alongside the new text from Color.
            oColor.Text = Color.Text
            ' btnColorSave_Click tests this caption. Any text other than "Save" makes it call
            ' updateColor.
            btnColorSave.Text = "Update"
            ColorFrame.Text = "Edit Color"
            ColorFrame.Visible = True
            Color.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            Dim mgr As New _inventoryManager()
            Dim inUse As Integer
            ' Any nonzero result blocks the delete and shows the message below instead.
            inUse = mgr.chkColor(oGlobal.SchID, e.Cell.Row.Cells("Color").Value)
            If inUse = 0 Then
                mgr.delColor(oGlobal.SchID, e.Cell.Row.Cells("Color").Value)
                ' Refilling InvColor reloads the bound grid, so the deleted row disappears.
                InvColorTableAdapter.Fill(DBaseINDataSet.InvColor)
            Else
                MsgBox("Color is in use and cannot be deleted.", vbInformation, "Delete Color")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the color grid handler, but on the Size column, ISize/oSize, and chkSize/delSize.
    ''' </summary>
    Private Sub SizeGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles SizeGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            ISize.Text = e.Cell.Row.Cells("Size").Value
            oSize.Text = ISize.Text
            btnSizeSave.Text = "Update"
            SizeFrame.Text = "Edit Size"
            SizeFrame.Visible = True
            ISize.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            Dim mgr As New _inventoryManager()
            Dim inUse As Integer
            inUse = mgr.chkSize(oGlobal.SchID, e.Cell.Row.Cells("Size").Value)
            If inUse = 0 Then
                mgr.delSize(oGlobal.SchID, e.Cell.Row.Cells("Size").Value)
                InvSizeTableAdapter.Fill(DBaseINDataSet.InvSize)
            Else
                MsgBox("Size is in use and cannot be deleted.", vbInformation, "Delete Size")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like the color grid handler, but on the Style column, Style/oStyle, and
    ''' chkStyle/delStyle.
    ''' </summary>
    Private Sub StyleGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles StyleGrid.ClickCellButton
        If e.Cell.Column.Key = "Edit" Then
            Style.Text = e.Cell.Row.Cells("Style").Value
            oStyle.Text = Style.Text
            btnStyleSave.Text = "Update"
            StyleFrame.Text = "Edit Style"
            StyleFrame.Visible = True
            Style.Focus()
        ElseIf e.Cell.Column.Key = "Delete" Then
            Dim mgr As New _inventoryManager()
            Dim inUse As Integer
            inUse = mgr.chkStyle(oGlobal.SchID, e.Cell.Row.Cells("Style").Value)
            If inUse = 0 Then
                mgr.delStyle(oGlobal.SchID, e.Cell.Row.Cells("Style").Value)
                InvStyleTableAdapter.Fill(DBaseINDataSet.InvStyle)
            Else
                MsgBox("Style is in use and cannot be deleted.", vbInformation, "Delete Style")
            End If
        End If
    End Sub

    Private Sub btnColorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorCancel.Click
        ColorFrame.Visible = False
    End Sub

    ''' <summary>
    ''' An empty Color exits early and leaves the frame open for correction. Otherwise the caption
    ''' picks the call. Example: editing "Red" to "Blue" gives oColor "Red", Color "Blue" and
    ''' caption "Update", so updateColor(SchID, "Red", "Blue") runs. The frame then closes and
    ''' InvColor is refilled.
    ''' </summary>
    Private Sub btnColorSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorSave.Click
        Dim mgr As New _inventoryManager()
        If Color.TextLength = 0 Then
            MsgBox("Color must have a value.", vbInformation, "Save Color")
            Exit Sub
        ElseIf btnColorSave.Text = "Save" Then
            mgr.addColor(oGlobal.SchID, Color.Text)
        Else
            mgr.updateColor(oGlobal.SchID, oColor.Text, Color.Text)
        End If
        ColorFrame.Visible = False
        InvColorTableAdapter.Fill(DBaseINDataSet.InvColor)
    End Sub

    Private Sub btnSizeCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSizeCancel.Click
        SizeFrame.Visible = False
    End Sub

    ''' <summary>
    ''' Follows the same steps as btnColorSave_Click, using ISize as the new value and oSize as the
    ''' old one.
    ''' </summary>
    Private Sub btnSizeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSizeSave.Click
        Dim mgr As New _inventoryManager()
        If ISize.TextLength = 0 Then
            MsgBox("Size must have a value.", vbInformation, "Save Size")
            Exit Sub
        ElseIf btnSizeSave.Text = "Save" Then
            mgr.addSize(oGlobal.SchID, ISize.Text)
        Else
            mgr.updateSize(oGlobal.SchID, oSize.Text, ISize.Text)
        End If
        SizeFrame.Visible = False
        InvSizeTableAdapter.Fill(DBaseINDataSet.InvSize)
    End Sub

    Private Sub btnStyleCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStyleCancel.Click
        StyleFrame.Visible = False
    End Sub

    ''' <summary>
    ''' Follows the same steps as btnColorSave_Click, using Style as the new value and oStyle as the
    ''' old one.
    ''' </summary>
    Private Sub btnStyleSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStyleSave.Click
        Dim mgr As New _inventoryManager()
        If Style.TextLength = 0 Then
            MsgBox("Style must have a value.", vbInformation, "Save Style")
            Exit Sub
        ElseIf btnStyleSave.Text = "Save" Then
            mgr.addStyle(oGlobal.SchID, Style.Text)
        Else
            mgr.updateStyle(oGlobal.SchID, oStyle.Text, Style.Text)
        End If
        StyleFrame.Visible = False
        InvStyleTableAdapter.Fill(DBaseINDataSet.InvStyle)
    End Sub

    Private Sub btnCategoryCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategoryCancel.Click
        CategoryFrame.Visible = False
    End Sub

    Private Sub btnCategorySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategorySave.Click
        Dim mgr As New _inventoryManager()
        ' Both the code and the description must be non-empty.
        If Category.TextLength = 0 Or CatDescription.TextLength = 0 Then
            MsgBox("Category and Description fields must have a value.", vbInformation, "Save Category")
            Exit Sub
        ElseIf btnCategorySave.Text = "Save" Then
            mgr.addCategory(oGlobal.SchID, Category.Text, CatDescription.Text)
        Else
            ' Unlike color, size and style, update mode passes only the current Category text and
            ' no separate old value.
            mgr.updateCategory(oGlobal.SchID, Category.Text, CatDescription.Text)
        End If
        CategoryFrame.Visible = False
        InvCategoryTableAdapter.Fill(DBaseINDataSet.InvCategory)
    End Sub

    Private Sub btnDepartmentCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepartmentCancel.Click
        DepartmentFrame.Visible = False
    End Sub

    Private Sub btnDepartmentSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepartmentSave.Click
        Dim mgr As New _inventoryManager()
        ' All five text fields are required. The GL fields get padded on LostFocus, so a field
        ' that has been left keeps at least "0000" and passes this check.
        If Department.TextLength = 0 Or DeptDescription.TextLength = 0 Or InvGLAcct.TextLength = 0 Or CostGLAcct.TextLength = 0 Or SalesGLAcct.TextLength = 0 Then
            MsgBox("All Department fields must have a value.", vbInformation, "Save Department")
            Exit Sub
        ElseIf btnDepartmentSave.Text = "Save" Then
            ' DeptTaxable is passed as its SelectedIndex, an integer, not as its text. New
            ' departments start at index 0.
            mgr.addDept(oGlobal.SchID, Department.Text, DeptDescription.Text, InvGLAcct.Text, CostGLAcct.Text, SalesGLAcct.Text, DeptTaxable.SelectedIndex)
        Else
            mgr.updateDept(oGlobal.SchID, Department.Text, DeptDescription.Text, InvGLAcct.Text, CostGLAcct.Text, SalesGLAcct.Text, DeptTaxable.SelectedIndex)
        End If
        DepartmentFrame.Visible = False
        InvDepartmentTableAdapter.Fill(DBaseINDataSet.InvDepartment)
    End Sub

    Private Sub Department_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Department.KeyPress
        ' Letters and digits are uppercased, and backspace passes through unchanged. Any other key
        ' is replaced with Chr(0), so the typed character is not kept.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub DeptDescription_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DeptDescription.KeyPress
        ' Accepts letters, digits, space and backspace. Every other character is turned into
        ' Chr(0).
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " " Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub InvGLAcct_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InvGLAcct.KeyPress
        ' Char.IsNumber accepts digits, including other Unicode numeric characters, plus
        ' backspace. Nothing else is accepted.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub InvGLAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvGLAcct.LostFocus
        ' PadRight fills on the right up to four characters and never shortens. So "12" becomes
        ' "1200", "" becomes "0000", and "12345" stays as is.
        InvGLAcct.Text = InvGLAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub CostGLAcct_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CostGLAcct.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub CostGLAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CostGLAcct.LostFocus
        ' Pads CostGLAcct the same way as InvGLAcct.
        CostGLAcct.Text = CostGLAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub SalesGLAcct_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SalesGLAcct.KeyPress
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub SalesGLAcct_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalesGLAcct.LostFocus
        ' Pads SalesGLAcct the same way as InvGLAcct.
        SalesGLAcct.Text = SalesGLAcct.Text.PadRight(4, "0")
    End Sub

    Private Sub Category_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Category.KeyPress
        ' Uppercases letters and digits and lets backspace through, like the department code.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = vbBack Then
            e.KeyChar = Char.ToUpper(e.KeyChar)
            Exit Sub
        End If
        e.KeyChar = Chr(0)
    End Sub

    Private Sub CatDescription_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CatDescription.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " " Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Color_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Color.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " " Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Size_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ISize.KeyPress
        ' Besides letters, digits, space and backspace, size values may contain a hyphen, a period
        ' or a comma.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "-" Or e.KeyChar = "." Or e.KeyChar = "," Or e.KeyChar = " " Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Style_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Style.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " " Or e.KeyChar = vbBack Then Exit Sub
        e.KeyChar = Chr(0)
    End Sub

    Private Sub btnDepartmentNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDepartmentNew.Click
        ' Resets every department field and the taxable index, so no values from an earlier edit
        ' carry over into the new entry.
        btnDepartmentSave.Text = "Save"
        DepartmentFrame.Text = "New Department"
        DepartmentFrame.Visible = True
        Department.Text = ""
        DeptDescription.Text = ""
        InvGLAcct.Text = ""
        CostGLAcct.Text = ""
        SalesGLAcct.Text = ""
        DeptTaxable.SelectedIndex = 0
        ' Department is re-enabled here so a new code can be typed in.
        Department.Enabled = True
        Department.Focus()
    End Sub

    Private Sub btnCategoryNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategoryNew.Click
        ' Clears both category fields and re-enables Category before the frame is shown in add
        ' mode.
        btnCategorySave.Text = "Save"
        CategoryFrame.Text = "New Category"
        CategoryFrame.Visible = True
        Category.Text = ""
        CatDescription.Text = ""
        Category.Enabled = True
        Category.Focus()
    End Sub

    Private Sub btnColorNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorNew.Click
        btnColorSave.Text = "Save"
        ColorFrame.Text = "New Color"
        ColorFrame.Visible = True
        ' oColor is cleared so no old value from an earlier edit stays behind while in add mode.
        oColor.Text = ""
        Color.Text = ""
        Color.Focus()
    End Sub

    Private Sub btnSizeNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSizeNew.Click
        btnSizeSave.Text = "Save"
        SizeFrame.Text = "New Size"
        SizeFrame.Visible = True
        ' Clears oSize for the same reason as oColor in btnColorNew_Click.
        oSize.Text = ""
        ISize.Text = ""
        ISize.Focus()
    End Sub

    Private Sub btnStyleNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStyleNew.Click
        btnStyleSave.Text = "Save"
        StyleFrame.Text = "New Style"
        StyleFrame.Visible = True
        ' Clears oStyle for the same reason as oColor in btnColorNew_Click.
        oStyle.Text = ""
        Style.Text = ""
        Style.Focus()
    End Sub

    Private Sub VendorGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles VendorGrid.ClickCellButton
        ' Only the GoToVendor button does anything. The row's VID goes into oGlobal.VendorID
        ' before the modal Vendor dialog opens. This handler does not reload VendorList
        ' afterwards.
        If e.Cell.Column.Key = "GoToVendor" Then
            oGlobal.VendorID = e.Cell.Row.Cells("VID").Value
            Vendor.ShowDialog()
            Vendor.Dispose()
        End If
    End Sub

    Private Sub btnVendorNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendorNew.Click
        ' VendorList is refilled after the dialog closes, whether or not a vendor was added.
        AddVendor.ShowDialog()
        AddVendor.Dispose()
        VendorListTableAdapter.Fill(DB_Vendor.VendorList)
    End Sub

    Private Sub btnItemNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemNew.Click
        Dim InvID As Integer
        ' InvID is reset to 0 before the dialog opens, so a value above zero afterwards means an
        ' item was saved. The value is read before Dispose.
        AddItem.InvID = 0
        AddItem.ShowDialog()
        InvID = AddItem.InvID
        AddItem.Dispose()
        If InvID > 0 Then ' New Item was Saved
            ' Calls the category list's selection handler directly to reload the inventory grid.
            CategoryList1_SelectedIndexChanged(sender, e) ' Reload all Inventory
            Dim x As Infragistics.Win.UltraWinGrid.UltraGridRow
            For Each x In InventoryGrid1.Rows
                ' Scans the rows in order and stops at the first matching InvID. It clears the
                ' selection, makes that row active and scrolls it into view.
                If x.Cells("InvID").Value = InvID Then ' Highlight New Item
                    InventoryGrid1.Selected.Rows.Clear()
                    InventoryGrid1.ActiveRow = x
                    InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.ActiveRow)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub btnItemEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemEdit.Click
        Dim InvID As Object
        ' With no active row there is nothing to edit, so the handler returns without opening the
        ' dialog.
        If InventoryGrid1.ActiveRow Is Nothing Then Exit Sub
        InvID = InventoryGrid1.ActiveRow.Cells("InvID").Value
        ' A nonzero InvID on AddItem puts the dialog in edit mode for that row's item.
        AddItem.InvID = InvID
        With InventoryGrid1.ActiveRow.Cells
            AddItem.ProdCode.Text = .Item("ProdCode").Value
            AddItem.Description.Text = .Item("Description").Value
            AddItem.OnHand.Text = .Item("OnHand").Value
            AddItem.MinQty.Text = .Item("MinQty").Value
            ' FormatNumber with 2 fixes two decimals, so 3.5 shows as "3.50".
            AddItem.AvgCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
            AddItem.ListPrice.Text = FormatNumber(.Item("ListPrice").Value, 2)
            AddItem.SalePrice.Text = FormatNumber(.Item("SalePrice").Value, 2)
            AddItem.TotalSold.Text = .Item("TotalSold").Value
            AddItem.TotalRec.Text = .Item("TotalRec").Value
            AddItem.OnSale.Checked = .Item("OnSale").Value
            AddItem.LastSold.Value = .Item("LastSold").Value
            AddItem.LastReceived.Value = .Item("LastRec").Value
            AddItem.VID = .Item("VID").Value
            ' Convert.ToString turns a DBNull or Nothing cell into an empty string, so
            ' IsNullOrWhiteSpace catches missing values. A blank department becomes "None", while
            ' blank category, style, size and color become "".
            If String.IsNullOrWhiteSpace(Convert.ToString(.Item("Department").Value)) Then
                AddItem.DeptName = "None"
            Else
                AddItem.DeptName = .Item("Department").Value
            End If
            If String.IsNullOrWhiteSpace(Convert.ToString(.Item("Category").Value)) Then
                AddItem.CatName = ""
            Else
                AddItem.CatName = .Item("Category").Value
            End If
            If String.IsNullOrWhiteSpace(Convert.ToString(.Item("Style").Value)) Then
                AddItem.StyleName = ""
            Else
                AddItem.StyleName = .Item("Style").Value
            End If
            If String.IsNullOrWhiteSpace(Convert.ToString(.Item("Size").Value)) Then
                AddItem.SizeName = ""
            Else
                AddItem.SizeName = .Item("Size").Value
            End If
            If String.IsNullOrWhiteSpace(Convert.ToString(.Item("Color").Value)) Then
                AddItem.ColorName = ""
            Else
                AddItem.ColorName = .Item("Color").Value
            End If
        End With
        AddItem.ShowDialog()
        AddItem.Dispose()
        ' The grid reloads whether or not the dialog saved anything. The InvID read before the
        ' dialog opened is then used to reselect the same row.
        CategoryList1_SelectedIndexChanged(sender, e) ' Reload All Inventory
        Dim x As Infragistics.Win.UltraWinGrid.UltraGridRow
        For Each x In InventoryGrid1.Rows
            If x.Cells("InvID").Value = InvID Then ' Highlight Item
                InventoryGrid1.Selected.Rows.Clear()
                InventoryGrid1.ActiveRow = x
                InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.ActiveRow)
                Exit For
            End If
        Next
    End Sub

End Class

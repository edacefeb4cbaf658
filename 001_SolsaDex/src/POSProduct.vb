''' <summary>
''' Lets a cashier pick inventory items from a sortable, category-filtered grid and post them as
''' purchase or return lines onto the open POS form's line table. On load, the form scales itself,
''' loads the Inventory and InvCategory tables and fills the category and sort drop-downs, whose
''' change handlers reload and re-sort the grid. Typed letters build a type-ahead key in InvKeys,
''' counted by KeyCnt, that jumps to the first matching row in the ascending sorted column. Sorting,
''' arrow keys, category changes and posting a line all clear that key. SortByClicked stops the
''' grid's sort event from rewriting the SortBy drop-down while SortBy itself is setting the sort.
''' </summary>
Public Class POSProduct
    ''' <summary>
    ''' Number of characters typed into the type-ahead key; kept in step with InvKeys.Text, grows on
    ''' each accepted key and drops by one on Backspace.
    ''' </summary>
    Public KeyCnt As Integer = 0
    ''' <summary>
    ''' True only while SortBy_SelectedIndexChanged is changing sort indicators, so AfterSortChange
    ''' leaves the drop-down alone during that time.
    ''' </summary>
    Dim SortByClicked As Boolean = False

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub POSProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'THIS CODE "RESCALES" THE FORM BASED ON THE FONTSCALE VALUE
        If oGlobal.FontScale < 1 Then
            ' Only shrinks fonts, when FontScale is below 1; a scale of 0.8 turns a 10 pt font
            ' into 8 pt, keeping the font name.
            For Each ctl In Me.Controls
                ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If


        If oGlobal.ScreenSize <> 1 Then
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If

        Me.CenterToParent()
        ' Lines the bottom of this form up with the bottom of the POS form after centering it
        ' horizontally.
        Me.Top = POS.Bottom - Me.Height


        Me.BackColor = oGlobal.ColorDialog

        Me.InventoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        Me.InvCategoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        ' Both adapters get the inventory connection string first, so the fills run against the
        ' configured database.
        Me.InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        Me.InvCategoryTableAdapter.Fill(DBaseINDataSet.InvCategory)

        'FILL THE CATEGORY COMBO LIST BOX
        CategoryList.Items.Clear()
        ' "All" is always index 0; CategoryList_SelectedIndexChanged relies on this to choose the
        ' unfiltered fill.
        CategoryList.Items.Add("All")


        'THEN ADD CATEGORY ITEMS TO CATEGORY COMBO LIST BOX
        'GET THE INVENTORY CATEGORY LIST FOR THE CATEGROY COMBO LIST BOX

        'Then Loop Through Inventory Category Dataset
        For Each oRow As DBaseINDataSet.InvCategoryRow In DBaseINDataSet.InvCategory
            CategoryList.Items.Add(oRow.Category)
        Next

        ' Clear left the index at -1, so this change fires CategoryList_SelectedIndexChanged,
        ' which refills the grid with every item and activates the first row.
        CategoryList.SelectedIndex = 0


        ' Resets the shared line item on the POS form before any item is posted from this form.
        POS.oInvLine.InvID = 0
        SortByClicked = False

        'SET SORT INDICATOR
        SortBy.SelectedIndex = 0

        'MOVE TO FIRST ROW ON OR AFTER KEY CODE
        If InvKeys.Text.Length > 0 Then
            For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid.Rows
                ' Finds the first code that sorts after the key and activates the row just before
                ' it. With codes A1, B2, C3 and key "B", C3 is the first greater row, so B2
                ' becomes active. If row 0 is already greater, or no row is greater, the active
                ' row is left as it is.
                If r.Cells("ProdCode").Value.ToString.ToUpper > Me.InvKeys.Text.ToUpper Then

                    If r.Index > 0 Then
                        InventoryGrid.ActiveRow = InventoryGrid.Rows(r.Index - 1)
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid.ActiveRow)
                    End If
                    Exit For
                End If
            Next
        End If

        Me.InventoryGrid.Focus()
    End Sub

    Private Sub InventoryGrid_AfterSortChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles InventoryGrid.AfterSortChange
        InvKeys.Text = ""
        KeyCnt = 0


        ' Syncs the drop-down only for sorts started from a grid column header; the first sorted
        ' column found, in drop-down order ProdCode, Description, Department, Category, sets the
        ' index.
        If SortByClicked = False Then
            'SET SORT DROP DOWN ITEM TO MATCH SORTED COLUMN
            If InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy.SelectedIndex = 0
                Exit Sub
            End If

            If InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy.SelectedIndex = 1
                Exit Sub
            End If

            If InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy.SelectedIndex = 2
                Exit Sub
            End If

            If InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy.SelectedIndex = 3
                Exit Sub
            End If
        End If
    End Sub

    Private Sub InventoryGrid_ClickCell(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles InventoryGrid.ClickCell
        If e.Cell.Row.Index >= 0 And e.Cell.Row.Index < InventoryGrid.Rows.Count Then
            If e.Cell.Column.Key = "ListPrice" Then
                ' Shows the item's average cost as a tooltip on the list price, formatted to two
                ' decimals, so 3.456 shows as "Cost: 3.46". Any other cell clears the tooltip.
                Dim nCost As Decimal = InventoryGrid.ActiveRow.Cells("AvgCost").Value   '1-7-2010
                InventoryGrid.ActiveRow.ToolTipText = "Cost: " & FormatNumber(nCost, 2)
            Else
                InventoryGrid.ActiveRow.ToolTipText = ""
            End If
        End If
    End Sub
    Private Sub InventoryGrid_ClickCellButton(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InventoryGrid.ClickCellButton
        With POS.oInvLine
            If e.Cell.Column.Key = "Purchase" Then
                ' Qty is set only for the Purchase and Return buttons; a button in any other
                ' column keeps the Qty from the previous line.
                .Qty = 1
            ElseIf e.Cell.Column.Key = "Return" Then
                .Qty = -1
            End If

            .InvID = e.Cell.Row.Cells("InvID").Value
            .ProdCode = e.Cell.Row.Cells("ProdCode").Value
            .Description = e.Cell.Row.Cells("Description").Value

            ' The sale price replaces the list price only when the row's OnSale flag is set.
            If e.Cell.Row.Cells("OnSale").Value Then
                .Price = e.Cell.Row.Cells("SalePrice").Value
            Else
                .Price = e.Cell.Row.Cells("ListPrice").Value
            End If

            'CHECK TO SEE IF THERE IS A DISCOUNT
            If POS.chkDiscount.Checked Then
                ' DiscAmount checked means a fixed amount off the price; otherwise DiscountAmount
                ' is treated as a fraction, so a price of 10.00 with 0.15 becomes 8.50, rounded to
                ' cents.
                If POS.DiscAmount.Checked Then
                    .Price = .Price - POS.DiscountAmount
                Else
                    .Price = .Price * (1 - POS.DiscountAmount)
                End If
                .Price = Math.Round(.Price, 2)
            End If


            ' Amount holds the unit price after discount; the line total is worked out separately
            ' below as Qty times Price.
            .Amount = .Price                                        '1-23-2010
            .Cost = e.Cell.Row.Cells("AvgCost").Value


            'CHECK TO SEE IF TAX EXEMPT BOX IS CHECKED
            If POS.chkTaxExempt.Checked = True Then
                .Tax = 0
            Else
                'FIRST RESET TAX
                Dim oInventory As New _inventoryManager
                ' Tax here is the department's tax value, looked up afresh for each line unless
                ' the sale is tax exempt, in which case it is 0.
                .Tax = oInventory.getSTaxByDepartment(e.Cell.Row.Cells("Department").Value)
            End If


            .Department = e.Cell.Row.Cells("Department").Value

            'ADD STATE TAXES
            Dim oTrans As New _transManager
            oTrans.CalcTax(.Price, .Tax, oGlobal.School.ST1Rate, oGlobal.School.ST2Rate, .ST1, .ST2)
            ' ST1 and ST2 are scaled by Qty, so a return with Qty -1 posts negative state tax,
            ' just as its total is negative.
            .ST1 *= .Qty
            .ST2 *= .Qty
            Dim nTax As Decimal = .ST1 + .ST2
            Dim nTotal As Decimal = .Qty * .Price
            ' The values must stay in the column order of POS.InvLine; a return of an 8.50 item
            ' adds a line with Qty -1 and total -8.50.
            POS.InvLine.Rows.Add(.InvID, .ProdCode, .Description, .Qty, .Price, nTotal, nTax, .Cost, .Tax, .Department, .ST1, .ST2)

        End With

        ' Clears the type-ahead key after posting, so the next letters start a new search.
        InvKeys.Text = ""
        KeyCnt = 0
        Me.InventoryGrid.Focus()
    End Sub

    Private Sub InventoryGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles InventoryGrid.DoubleClick
    End Sub

    Private Sub InventoryGrid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InventoryGrid.KeyDown
        ' Row navigation keys end the current type-ahead search.
        If e.KeyCode = Windows.Forms.Keys.Up Or e.KeyCode = Windows.Forms.Keys.Down Or e.KeyCode = Windows.Forms.Keys.PageUp Or e.KeyCode = Windows.Forms.Keys.PageDown Then
            InvKeys.Text = ""
            KeyCnt = 0
        ElseIf e.KeyCode = Windows.Forms.Keys.Back Then
        End If
    End Sub
    Private Sub InventoryGrid_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryGrid.KeyPress
        ' Only letters, digits, apostrophe, hyphen and space extend the key, upper-cased;
        ' Backspace trims one character, and every other key is swallowed by clearing KeyChar and
        ' stops here.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " Then
            KeyCnt += 1
            If KeyCnt = 1 Then
                Me.InvKeys.Text = Char.ToUpper(e.KeyChar)
            Else
                Me.InvKeys.Text &= Char.ToUpper(e.KeyChar)
            End If

        ElseIf e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            If InvKeys.Text.Length > 0 Then
                InvKeys.Text = Mid(InvKeys.Text, 1, InvKeys.Text.Length - 1)
                KeyCnt -= 1

            End If
        Else
            e.KeyChar = Nothing
            Exit Sub
        End If


        'IF GRID IS SORTED BY A COLUMN THEN
        If InventoryGrid.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then

            If InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid.Rows
                    ' Because the grid is sorted ascending, the first value at or above the key is
                    ' the nearest match. With codes AA1, AB2, AC3 and key "AB", AB2 is selected;
                    ' if no value qualifies, the selection does not change.
                    If r.Cells("ProdCode").Value.ToString.ToUpper >= Me.InvKeys.Text Then
                        Me.InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRow = r
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                        r.Selected = True
                        Exit Sub
                    End If

                Next
            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then

                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid.Rows
                    ' Same search as for ProdCode, applied to the upper-cased description.
                    If r.Cells("Description").Value.ToString.ToUpper >= Me.InvKeys.Text Then

                        Me.InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRow = r
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                        r.Selected = True
                        Exit Sub
                    End If
                Next

            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then

                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid.Rows
                    ' Same search, comparing the department text.
                    If r.Cells("Department").Value.ToString.ToUpper >= Me.InvKeys.Text Then

                        Me.InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRow = r
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                        r.Selected = True
                        Exit Sub
                    End If
                Next

            ElseIf InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then

                For Each r As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid.Rows
                    ' Same search, comparing the category text.
                    If r.Cells("Category").Value.ToString.ToUpper >= Me.InvKeys.Text Then

                        Me.InventoryGrid.Selected.Rows.Clear()
                        InventoryGrid.ActiveRow = r
                        InventoryGrid.ActiveRowScrollRegion.ScrollRowIntoView(r)
                        r.Selected = True
                        Exit Sub
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub InventoryGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InventoryGrid.InitializeLayout

    End Sub

    Private Sub SortBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortBy.SelectedIndexChanged
        SortByClicked = True    '1-23-2010 

        'RESET SORT INDICATORS
        InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None

        'SET GRID SORT ORDER PER DROP DOWN ITEM
        Select Case SortBy.SelectedIndex
            ' Index order matches AfterSortChange: 0 ProdCode, 1 Description, 2 Department, 3
            ' Category, always ascending so type-ahead works.
            Case 0
                InventoryGrid.DisplayLayout.Bands(0).Columns("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 1
                InventoryGrid.DisplayLayout.Bands(0).Columns("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 2
                InventoryGrid.DisplayLayout.Bands(0).Columns("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 3
                InventoryGrid.DisplayLayout.Bands(0).Columns("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        End Select
        SortByClicked = False
        KeyCnt = 0
        InvKeys.Text = ""

        'MAKE SURE THERE IS A ROW ACTIVE
        If InventoryGrid.Rows.Count > 0 Then
            ' Activates the first row after the re-sort, so the keyboard and the Purchase and
            ' Return buttons act on a visible row.
            InventoryGrid.ActiveRow = InventoryGrid.Rows(0)
        End If

        Me.InventoryGrid.Focus()
    End Sub

    Private Sub CategoryList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryList.SelectedIndexChanged
        If CategoryList.SelectedIndex = 0 Then
            ' Index 0 is "All" and loads every item; any other index filters the Inventory table
            ' by the selected category text through FillBy.
            Me.InventoryTableAdapter.Fill(Me.DBaseINDataSet.Inventory)
        Else
            Me.InventoryTableAdapter.FillBy(DBaseINDataSet.Inventory, CategoryList.Text)
        End If

        ' A new row set makes the old type-ahead key meaningless, so it is cleared and the first
        ' row is activated.
        KeyCnt = 0
        InvKeys.Text = ""
        If InventoryGrid.Rows.Count > 0 Then
            InventoryGrid.ActiveRow = InventoryGrid.Rows(0)
        End If
        InventoryGrid.Focus()
    End Sub
End Class

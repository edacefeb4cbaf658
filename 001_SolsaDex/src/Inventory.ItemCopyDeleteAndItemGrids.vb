' Handles copying and deleting inventory items and keeps two item grids in step with sort choices,
' category filters and typed-key search. Copy and delete both reload through
' CategoryList1_SelectedIndexChanged, which refills DBaseINDataSet.Inventory, and then look up the
' row to make active. The form-level InvKeys1, InvKeys2 and KeyCnt hold the typed-search buffer,
' and each selection, sort or filter change clears them. SortByClicked is True while a SortBy
' handler changes sort indicators, so InventoryGrid1_AfterSortChange leaves SortBy1 alone for
' those changes. Activating a row in InventoryGrid2 loads that product's receipt rows and moves
' ProdTransGrid to its last row.
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    Private Sub btnItemCopy_Click(sender As System.Object, e As System.EventArgs) Handles btnItemCopy.Click
        Dim Ndx As Integer
        ' Copying needs a source row, so with no active row nothing happens and AddItem is never
        ' shown.
        If InventoryGrid1.ActiveRow Is Nothing Then Exit Sub

        ' InvID is set to -1 before the dialog opens and read back after it closes. Only a value
        ' above 0 afterwards is treated as the ID of a newly saved row.
        AddItem.InvID = -1
        With InventoryGrid1.ActiveRow.Cells
            AddItem.ProdCode.Text = .Item("ProdCode").Value
            AddItem.Description.Text = .Item("Description").Value
            AddItem.OnHand.Text = .Item("OnHand").Value
            AddItem.MinQty.Text = .Item("MinQty").Value
            ' The money fields are shown with two decimals, so an AvgCost of 12.5 appears as
            ' "12.50".
            AddItem.AvgCost.Text = FormatNumber(.Item("AvgCost").Value, 2)
            AddItem.ListPrice.Text = FormatNumber(.Item("ListPrice").Value, 2)
            AddItem.SalePrice.Text = FormatNumber(.Item("SalePrice").Value, 2)
            AddItem.TotalSold.Text = .Item("TotalSold").Value
            AddItem.TotalRec.Text = .Item("TotalRec").Value
            AddItem.OnSale.Checked = .Item("OnSale").Value
            AddItem.LastSold.Value = .Item("LastSold").Value
            AddItem.LastReceived.Value = .Item("LastRec").Value
            AddItem.VID = .Item("VID").Value
            ' Convert.ToString turns a DBNull cell into an empty string, so a missing or blank
            ' department becomes "None". The category, style, size and color checks below turn a
            ' missing or blank value into an empty string instead.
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
        ' The new ID must be read before Dispose releases the dialog.
        Ndx = AddItem.InvID
        AddItem.Dispose()
        If Ndx > 0 Then
            ' This reloads the grid with the current category filter and makes the first row
            ' active. It then scans for the row whose InvID matches the copy. If the copy falls
            ' outside the filter, no row matches and the first row stays active.
            CategoryList1_SelectedIndexChanged(sender, e)
            For Each Row As Infragistics.Win.UltraWinGrid.UltraGridRow In InventoryGrid1.Rows
                If Row.Cells.Item("InvID").Value = Ndx Then
                    ' Other selections are cleared so only the new item is highlighted once it
                    ' becomes active.
                    InventoryGrid1.Selected.Rows.Clear()
                    InventoryGrid1.ActiveRow = Row
                    InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.ActiveRow)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub btnItemDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnItemDelete.Click
        Dim Idx As Integer
        Dim ItemUse As _inventoryManager

        ItemUse = New _inventoryManager
        ' With no active row the delete is skipped. The manager object has already been created by
        ' this point.
        If InventoryGrid1.ActiveRow Is Nothing Then Exit Sub
        'Display warning about deleting item
        If MsgBox("Are you sure you want to delete" & vbCr & "' " & InventoryGrid1.ActiveRow.Cells.Item("Description").Value & " ' ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Product") = MsgBoxResult.Yes Then
            ' The position is saved before the reload. After the refill, whichever row now sits at
            ' that position becomes active, which is normally the row that followed the deleted
            ' one.
            Idx = InventoryGrid1.ActiveRow.Index
            ItemUse.delProduct(InventoryGrid1.ActiveRow.Cells.Item("InvID").Value)
            CategoryList1_SelectedIndexChanged(sender, e)
            ' If the last row was deleted, Idx equals the new count. For example, with 5 rows and
            ' index 4 deleted, 4 < 4 is false, so the first row chosen by the reload stays active.
            If (Idx < InventoryGrid1.Rows.Count And InventoryGrid1.Rows.Count > 0) Then
                InventoryGrid1.ActiveRow = InventoryGrid1.Rows(Idx)
                InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.ActiveRow)
            End If
        End If

    End Sub

    Private Sub InventoryGrid1_AfterSortChange(sender As System.Object, e As Infragistics.Win.UltraWinGrid.BandEventArgs) Handles InventoryGrid1.AfterSortChange
        'Reset Item Selection
        InvKeys1.Text = ""
        ' Any sort change restarts the typed-key search buffer.
        InvKeys2.Text = ""
        KeyCnt = 0

        ' This mapping runs only when the sort came from clicking a grid header. The columns are
        ' checked in the order ProdCode, Description, Department, Category, and the first one
        ' sorted in either direction sets SortBy1. If that changes SortBy1's index, its handler
        ' runs and re-applies that column in ascending order.
        If Not SortByClicked Then

            If InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or _
            InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy1.SelectedIndex = 0
                Exit Sub
            End If

            If InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or _
            InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy1.SelectedIndex = 1
                Exit Sub
            End If

            If InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or _
            InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy1.SelectedIndex = 2
                Exit Sub
            End If

            If InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Or _
            InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending Then
                SortBy1.SelectedIndex = 3
                Exit Sub
            End If

        End If

    End Sub

    Private Sub InventoryGrid1_ClickCell(sender As System.Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles InventoryGrid1.ClickCell
        ' Clicking in the first grid clears the second grid's selection, so only one grid shows
        ' selected rows at a time.
        InventoryGrid2.Selected.Rows.Clear()
        InvKeys1.Text = ""
        InvKeys2.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub InventoryGrid1_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InventoryGrid1.InitializeLayout

    End Sub

    Private Sub InventoryGrid1_InitializeRow(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles InventoryGrid1.InitializeRow
        ' OnHand is shown in red when it is strictly below MinQty. For example, 3 against 5 turns
        ' red, while 5 against 5 does not.
        If e.Row.IsDataRow Then 'Skip any group rows
            If e.Row.Cells.Item("OnHand").Value < e.Row.Cells.Item("MinQty").Value Then
                e.Row.Cells.Item("OnHand").Appearance.ForeColor = System.Drawing.Color.Red
            End If
        End If
    End Sub

    Private Sub InventoryGrid1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles InventoryGrid1.KeyDown
        'Reset Item Selection
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            InventoryGrid2.Selected.Rows.Clear()
            InvKeys1.Text = ""
            KeyCnt = 0
        End If

    End Sub

    Private Sub InventoryGrid1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles InventoryGrid1.KeyPress
        Dim Idx As Integer

        ' Letters, digits, apostrophes, hyphens and spaces are added to the search buffer in upper
        ' case. The first key after a reset replaces the buffer instead of appending to it.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = "'" Or e.KeyChar = "-" Or e.KeyChar = " " Then
            KeyCnt = KeyCnt + 1
            If KeyCnt = 1 Then
                InvKeys1.Text = Char.ToUpper(e.KeyChar)
            Else
                InvKeys1.Text &= Char.ToUpper(e.KeyChar)
            End If
        ElseIf e.KeyChar = vbBack Then
            If InvKeys1.Text.Length > 0 Then
                ' Backspace drops the last buffered character, so "BOL" becomes "BO". On an empty
                ' buffer it does nothing.
                InvKeys1.Text = Mid(InvKeys1.Text, 1, InvKeys1.Text.Length - 1)
                KeyCnt = KeyCnt - 1
            End If
        Else
            ' Any other key is swallowed by setting it to Chr(0), and no search runs.
            e.KeyChar = Chr(0)
            Exit Sub
        End If

        ' The search runs only when ProdCode, Description, Department or Category is sorted
        ' ascending, checked in that order. A descending sort or a sort on another column moves
        ' nothing.
        If InventoryGrid1.DisplayLayout.Bands(0).SortedColumns.Count > 0 Then
            If InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = _
            Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Idx = 0 To InventoryGrid1.Rows.Count - 1
                    ' The rows are scanned from the top and the first value whose upper-case form
                    ' compares greater than or equal to the buffer wins. For rows APPLE, BOLT and
                    ' CAP with buffer "BO", BOLT is chosen. If no row qualifies, the active row
                    ' does not change.
                    If InventoryGrid1.Rows(Idx).Cells("ProdCode").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid1.Selected.Rows.Clear()
                        ' The row is scrolled into view first, then made active and selected as
                        ' the only selected row in either grid.
                        InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.Rows(Idx))
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(Idx)
                        InventoryGrid1.Rows(Idx).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = _
            Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Idx = 0 To InventoryGrid1.Rows.Count - 1
                    If InventoryGrid1.Rows(Idx).Cells("Description").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.Rows(Idx))
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(Idx)
                        InventoryGrid1.Rows(Idx).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = _
            Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Idx = 0 To InventoryGrid1.Rows.Count - 1
                    If InventoryGrid1.Rows(Idx).Cells("Department").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.Rows(Idx))
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(Idx)
                        InventoryGrid1.Rows(Idx).Selected = True
                        Exit For
                    End If
                Next
            ElseIf InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = _
            Infragistics.Win.UltraWinGrid.SortIndicator.Ascending Then
                For Idx = 0 To InventoryGrid1.Rows.Count - 1
                    If InventoryGrid1.Rows(Idx).Cells("Category").Value.ToString.ToUpper >= InvKeys1.Text Then
                        InventoryGrid2.Selected.Rows.Clear()
                        InventoryGrid1.Selected.Rows.Clear()
                        InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.Rows(Idx))
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(Idx)
                        InventoryGrid1.Rows(Idx).Selected = True
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    Private Sub SortBy1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SortBy1.SelectedIndexChanged
        ' While this flag is True, AfterSortChange does not write the sort back to SortBy1.
        SortByClicked = True

        ' All four indicators are cleared first so the chosen column becomes the only one sorting
        ' this grid.
        InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None

        ' These indexes match the mapping in InventoryGrid1_AfterSortChange: 0 ProdCode, 1
        ' Description, 2 Department, 3 Category.
        Select Case SortBy1.SelectedIndex
            Case 0  'Item No
                InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 1  'Description
                InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 2  'Department
                InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 3  'Category
                InventoryGrid1.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        End Select

        SortByClicked = False

        'Reset Item Selection
        InvKeys1.Text = ""
        InvKeys2.Text = ""
        KeyCnt = 0

        ' Copying the index to SortBy2 fires its handler when the value differs, so the second
        ' grid gets the same sort. SortBy2 does not copy back to SortBy1.
        SortBy2.SelectedIndex = SortBy1.SelectedIndex

        ' This is guarded by the row count of the dataset table, not of the grid.
        If DBaseINDataSet.Inventory.Rows.Count > 0 Then
            InventoryGrid1.ActiveRow = InventoryGrid1.Rows(0)
        End If
        InventoryGrid1.Focus()
    End Sub

    Private Sub SortBy2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SortBy2.SelectedIndexChanged
        SortByClicked = True

        InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None
        InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None

        ' This uses the same index-to-column mapping as SortBy1 but applies it to InventoryGrid2.
        Select Case SortBy2.SelectedIndex
            Case 0  'Item No
                InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("ProdCode").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 1  'Description
                InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Description").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 2  'Department
                InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Department").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
            Case 3  'Category
                InventoryGrid2.DisplayLayout.Bands(0).Columns.Item("Category").SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        End Select

        SortByClicked = False

        'Reset Item Selection
        InvKeys1.Text = ""
        InvKeys2.Text = ""
        KeyCnt = 0

        If DBaseINDataSet.Inventory.Rows.Count > 0 Then
            InventoryGrid2.ActiveRow = InventoryGrid2.Rows(0)
        End If
        InventoryGrid2.Focus()
    End Sub

    Private Sub CategoryList1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CategoryList1.SelectedIndexChanged

        ' Index 0 loads every item with Fill. Any other index filters through FillBy by the list's
        ' displayed text. The copy and delete handlers call this method directly to reload after a
        ' change.
        If CategoryList1.SelectedIndex = 0 Then
            InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        Else
            InventoryTableAdapter.FillBy(DBaseINDataSet.Inventory, CategoryList1.Text)
        End If


        'Reset Item Selection
        InvKeys1.Text = ""
        InvKeys2.Text = ""
        KeyCnt = 0

        ' After the refill, the first row becomes active and the grid takes focus, ready for typed
        ' search.
        If InventoryGrid1.Rows.Count > 0 Then
            InventoryGrid1.ActiveRow = InventoryGrid1.Rows(0)
        End If
        InventoryGrid1.Focus()

    End Sub

    Private Sub CategoryList2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CategoryList2.SelectedIndexChanged
        ' Setting CategoryList1's index runs its reload only when the index actually changes. A
        ' single refill then serves both lists.
        CategoryList1.SelectedIndex = CategoryList2.SelectedIndex

        If InventoryGrid2.Rows.Count > 0 Then
            InventoryGrid2.ActiveRow = InventoryGrid2.Rows(0)
        End If
        ' Focus ends on the second grid, even though CategoryList1's handler focused the first.
        InventoryGrid2.Focus()

    End Sub

    Private Sub InventoryGrid2_BeforeRowActivate(sender As System.Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles InventoryGrid2.BeforeRowActivate
        Dim ID As Integer
        ' The receipt rows are loaded by the InvID of the row about to become active, before
        ' activation completes.
        ID = e.Row.Cells("InvID").Value
        InvReceiptTableAdapter.Fill(DBaseINDataSet.InvReceipt, ID)

        If ProdTransGrid.Rows.Count > 0 Then
            ' The last receipt row is made active and scrolled into view. With no receipts,
            ' ProdTransGrid is left untouched.
            ProdTransGrid.ActiveRow = ProdTransGrid.Rows(ProdTransGrid.Rows.Count - 1)
            ProdTransGrid.ActiveRowScrollRegion.ScrollRowIntoView(ProdTransGrid.ActiveRow)
        End If


    End Sub

    Private Sub InventoryGrid2_ClickCell(sender As System.Object, e As Infragistics.Win.UltraWinGrid.ClickCellEventArgs) Handles InventoryGrid2.ClickCell
        ' This mirrors the first grid's click: the first grid's selection is cleared and the typed
        ' search starts over.
        InventoryGrid1.Selected.Rows.Clear()
        InvKeys1.Text = ""
        InvKeys2.Text = ""
        KeyCnt = 0
    End Sub

    Private Sub InventoryGrid2_ClickCellButton(sender As System.Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles InventoryGrid2.ClickCellButton


    End Sub

    Private Sub InventoryGrid2_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles InventoryGrid2.InitializeLayout

    End Sub

    Private Sub InventoryGrid2_InitializeRow(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles InventoryGrid2.InitializeRow
        ' The low-stock colouring here follows the same rule as in the first grid.
        If e.Row.IsDataRow Then 'Skip any group rows
            If e.Row.Cells.Item("OnHand").Value < e.Row.Cells.Item("MinQty").Value Then
                e.Row.Cells.Item("OnHand").Appearance.ForeColor = System.Drawing.Color.Red
            End If
        End If
    End Sub

    Private Sub InventoryGrid2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles InventoryGrid2.KeyDown
        'Reset Item Selection
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageUp Or e.KeyCode = Keys.PageDown Then
            InventoryGrid1.Selected.Rows.Clear()
            InvKeys1.Text = ""
            InvKeys2.Text = ""
            KeyCnt = 0
        End If
    End Sub

End Class

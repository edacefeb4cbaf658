' The Inventory form hides the main menu while it is open, and on close it selects the menu's
' first tab and shows the menu again. On load it scales fonts and window size from global
' settings, points each table adapter at a connection string, fills the dataset tables, and builds
' both category lists from the loaded category rows. Switching tabs keeps the two item grids on
' the same row position, resets the report dates and hides the maintenance edit frames. Edit
' buttons in the department and category grids open a prefilled edit frame with the key locked.
' Delete buttons remove a record only when a usage check returns zero, then refill that table.
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs however the form closes, including through btnMainMenu, and undoes the
    ''' MainMenu.Hide done in Load.
    ''' </summary>
    Private Sub Inventory_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.MainMenuTabs.SelectTab(0)
        MainMenu.Show()
    End Sub

    Private Sub Inventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl As Object
        ' Fonts are only ever shrunk: a scale of 0.8 turns a 10-point font into 8 points, while a
        ' scale of 1 or more leaves every font as designed. Me.Controls holds only the form's
        ' direct children, so the grids and Label19 are scaled one by one below.
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ctl.font = New Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
            'Change control fonts in grids
            InventoryGrid1.Font = New Font(InventoryGrid1.Font.Name, InventoryGrid1.Font.Size * oGlobal.FontScale)
            InventoryGrid2.Font = New Font(InventoryGrid2.Font.Name, InventoryGrid2.Font.Size * oGlobal.FontScale)
            ProdTransGrid.Font = New Font(ProdTransGrid.Font.Name, ProdTransGrid.Font.Size * oGlobal.FontScale)
            InventoryGrid3.Font = New Font(InventoryGrid3.Font.Name, InventoryGrid3.Font.Size * oGlobal.FontScale)
            DeptGrid2.Font = New Font(DeptGrid2.Font.Name, DeptGrid2.Font.Size * oGlobal.FontScale)
            DepartmentGrid.Font = New Font(DepartmentGrid.Font.Name, DepartmentGrid.Font.Size * oGlobal.FontScale)
            CategoryGrid.Font = New Font(CategoryGrid.Font.Name, CategoryGrid.Font.Size * oGlobal.FontScale)
            ColorGrid.Font = New Font(ColorGrid.Font.Name, ColorGrid.Font.Size * oGlobal.FontScale)
            SizeGrid.Font = New Font(SizeGrid.Font.Name, SizeGrid.Font.Size * oGlobal.FontScale)
            StyleGrid.Font = New Font(StyleGrid.Font.Name, StyleGrid.Font.Size * oGlobal.FontScale)
            VendorGrid.Font = New Font(VendorGrid.Font.Name, VendorGrid.Font.Size * oGlobal.FontScale)
            Label19.Font = New Font(Label19.Font.Name, Label19.Font.Size * oGlobal.FontScale)
        End If

        ' A ScreenSize of 1.25 makes an 800 by 600 form 1000 by 750, with CInt rounding any
        ' fractional result.
        If oGlobal.ScreenSize <> 1 Then
            Me.Width = CInt(Me.Width * oGlobal.ScreenSize)
            Me.Height = CInt(Me.Height * oGlobal.ScreenSize)
        End If

        ' Centering comes after resizing, so the final size is what gets centered.
        CenterToParent()

        Me.Text = Application.ProductName & " -Inventory V" & Application.ProductVersion
        Me.BackColor = oGlobal.BackColor

        ' Connection strings must be set before the Fill calls below. Every inventory adapter uses
        ' InventoryConnectionString, while the vendor list uses the general ConnectionString.
        InventoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvDepartmentTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvCategoryTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvStyleTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvSizeTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvColorTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        InvReceiptTableAdapter.Connection.ConnectionString = oGlobal.InventoryConnectionString
        VendorListTableAdapter.Connection.ConnectionString = oGlobal.ConnectionString

        ' The InvCategory table must be filled before the loop further down, which reads its rows.
        InventoryTableAdapter.Fill(DBaseINDataSet.Inventory)
        InvDepartmentTableAdapter.Fill(DBaseINDataSet.InvDepartment)
        InvCategoryTableAdapter.Fill(DBaseINDataSet.InvCategory)
        InvStyleTableAdapter.Fill(DBaseINDataSet.InvStyle)
        InvSizeTableAdapter.Fill(DBaseINDataSet.InvSize)
        InvColorTableAdapter.Fill(DBaseINDataSet.InvColor)
        VendorListTableAdapter.Fill(DB_Vendor.VendorList)

        ' Set tab background colors
        InventoryTab.TabPages.Item("TabPage1").BackColor = SystemColors.Control
        InventoryTab.TabPages.Item("TabPage2").BackColor = SystemColors.Control
        InventoryTab.TabPages.Item("TabPage3").BackColor = SystemColors.Control
        InventoryTab.TabPages.Item("TabPage4").BackColor = SystemColors.Control
        InventoryTab.TabPages.Item("TabPage5").BackColor = SystemColors.Control

        ' Set category filter and SortBy lists
        CategoryList1.Items.Clear()
        ' Clearing first keeps the lists from growing duplicates. Each list gets "All" at index 0,
        ' then the categories in the order the table holds them.
        CategoryList2.Items.Clear()
        CategoryList1.Items.Add("All")
        CategoryList2.Items.Add("All")

        For Each row As DBaseINDataSet.InvCategoryRow In DBaseINDataSet.InvCategory
            CategoryList1.Items.Add(row.Category)
            CategoryList2.Items.Add(row.Category)
        Next row

        ' Index 0 is "All", so both category lists start unfiltered.
        CategoryList1.SelectedIndex = 0
        CategoryList2.SelectedIndex = 0
        SortBy1.SelectedIndex = 0
        SortBy2.SelectedIndex = 0

        ' The menu stays hidden until FormClosed shows it again.
        MainMenu.Hide()

        ' Default focus to Item list
        InventoryGrid1.Focus()
    End Sub

    Private Sub InventoryTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryTab.SelectedIndexChanged
        ' The tab indexes are 0 for the item list, 1 for receiving/issue, 2 for reports and 3 for
        ' maintenance; index 4 does nothing.
        Select Case InventoryTab.SelectedIndex
            Case 0
                ' Set active row in Inventory Grid

                If InventoryGrid1.Rows.Count > 0 Then
                    ' Rows are matched by position, not by item. If row 5 is active in
                    ' InventoryGrid2, row 5 becomes active here, and with no active row the first
                    ' row is used. This assumes both grids list the same rows in the same order.
                    If Not IsNothing(InventoryGrid2.ActiveRow) Then
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(InventoryGrid2.ActiveRow.Index)
                    Else
                        InventoryGrid1.ActiveRow = InventoryGrid1.Rows(0)
                    End If
                    InventoryGrid1.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid1.ActiveRow)
                End If

                ' Set focus to grid
                InventoryGrid1.Focus()

            Case 1
                ' Set active row in Receiving/Issue Grid
                RecIssueFrame.Visible = False

                ' This is the same position-based sync as the item tab, but in the other
                ' direction.
                If InventoryGrid2.Rows.Count > 0 Then
                    If Not IsNothing(InventoryGrid1.ActiveRow) Then
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(InventoryGrid1.ActiveRow.Index)
                    Else
                        InventoryGrid2.ActiveRow = InventoryGrid2.Rows(0)
                    End If
                    InventoryGrid2.ActiveRowScrollRegion.ScrollRowIntoView(InventoryGrid2.ActiveRow)
                End If

                ' Set focus to grid
                InventoryGrid2.Focus()

            Case 2
                ' Reports Tab

                ' Set first report as default
                InventoryReports.CheckedIndex = 0

                ' The date range defaults to the first of the current month through today; on the
                ' 17th, for example, it runs from the 1st to the 17th. Entering the tab always
                ' resets it, replacing any dates chosen earlier.
                FDate.Value = DateSerial(Now.Year, Now.Month, 1)
                TDate.Value = Now.Date

            Case 3 ' Department Maintenance
                ' Every maintenance edit frame starts hidden, so a frame only appears after an
                ' Edit button click.
                DepartmentFrame.Visible = False
                CategoryFrame.Visible = False
                ColorFrame.Visible = False
                SizeFrame.Visible = False
                StyleFrame.Visible = False
            Case 4

        End Select
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

    Private Sub DepartmentGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles DepartmentGrid.ClickCellButton
        ' The column key decides the action, and clicks in any other button column are ignored.
        If e.Cell.Column.Key = "Edit" Then

            With e.Cell.Row.Cells

                Department.Text = .Item("Department").Value
                DeptDescription.Text = .Item("Description").Value
                InvGLAcct.Text = .Item("InvGLNo").Value
                CostGLAcct.Text = .Item("CostGLNo").Value
                SalesGLAcct.Text = .Item("SalesGLNo").Value
                ' The stored Tax value is used directly as a list position, so it must match the
                ' order of the DeptTaxable items.
                DeptTaxable.SelectedIndex = .Item("Tax").Value

            End With

            ' The Department key cannot be changed while editing, and the save button reads Update
            ' rather than its usual label.
            Department.Enabled = False
            btnDepartmentSave.Text = "Update"
            DepartmentFrame.Text = "Edit Department"
            DepartmentFrame.Visible = True
            DeptDescription.Focus()

        ElseIf e.Cell.Column.Key = "Delete" Then
            ' The delete goes ahead only when chkDepartment reports 0 for this SchID and
            ' department. Any other result shows a message and leaves the data alone. After a
            ' delete, the table is refilled so the grid reflects the database.
            Dim oInvDept As New _inventoryManager

            ' Check for usage
            If oInvDept.chkDepartment(oGlobal.SchID, e.Cell.Row.Cells.Item("Department").Value) = 0 Then
                ' Not used - delete
                oInvDept.delDept(oGlobal.SchID, e.Cell.Row.Cells.Item("Department").Value)

                ' Update grid

                Me.InvDepartmentTableAdapter.Fill(DBaseINDataSet.InvDepartment)

            Else
                MsgBox("Department is in use and cannot be deleted.", MsgBoxStyle.Information, "Delete Department")
            End If

        End If
    End Sub

    Private Sub CategoryGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles CategoryGrid.ClickCellButton
        ' This follows the same Edit/Delete pattern as the department grid, but carries only
        ' Category and Description.
        If e.Cell.Column.Key = "Edit" Then

            With e.Cell.Row.Cells

                Category.Text = .Item("Category").Value
                CatDescription.Text = .Item("Description").Value

            End With

            Category.Enabled = False
            btnCategorySave.Text = "Update"
            CategoryFrame.Text = "Edit Category"
            CategoryFrame.Visible = True
            CatDescription.Focus()

        ElseIf e.Cell.Column.Key = "Delete" Then
            ' The usage check, delete and refill mirror the department case, keyed on the category
            ' value.
            Dim oInvCategory As New _inventoryManager

            ' Check for usage
            If oInvCategory.chkCategory(oGlobal.SchID, e.Cell.Row.Cells.Item("Category").Value) = 0 Then
                ' Not used - delete
                oInvCategory.delCategory(oGlobal.SchID, e.Cell.Row.Cells.Item("Category").Value)

                ' Update grid

                Me.InvCategoryTableAdapter.Fill(DBaseINDataSet.InvCategory)

            Else
                MsgBox("Category is in use and cannot be deleted.", MsgBoxStyle.Information, "Delete Category")
            End If

        End If

    End Sub

End Class

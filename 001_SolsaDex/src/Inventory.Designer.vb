Partial Class Inventory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Inventory", -1)
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvID")
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdCode", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department")
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn290 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn292 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Style")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn294 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn296 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn298 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnHand")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinQty")
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderQty")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvgCost")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListPrice")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalePrice")
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalSold")
        Dim UltraGridColumn313 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalRec")
        Dim UltraGridColumn315 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnSale")
        Dim UltraGridColumn317 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn319 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastSold")
        Dim UltraGridColumn321 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastRec")
        Dim UltraGridColumn323 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Labels")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.InventoryTab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnItemDelete = New System.Windows.Forms.Button()
        Me.btnItemCopy = New System.Windows.Forms.Button()
        Me.btnItemEdit = New System.Windows.Forms.Button()
        Me.CategoryList1 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SortBy1 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.InvKeys1 = New System.Windows.Forms.Label()
        Me.btnItemNew = New System.Windows.Forms.Button()
        Me.InventoryGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBaseINDataSet = New SolsaDex.DBaseINDataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnAdjust = New System.Windows.Forms.Button()
        Me.btnIssue = New System.Windows.Forms.Button()
        Me.btnReceive = New System.Windows.Forms.Button()
        Me.CategoryList2 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SortBy2 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.InvKeys2 = New System.Windows.Forms.Label()
        Me.RecIssueFrame = New System.Windows.Forms.GroupBox()
        Me.OnHand = New System.Windows.Forms.Label()
        Me.AvgCost = New System.Windows.Forms.Label()
        Me.UnitPrice = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnReceiveIssue = New System.Windows.Forms.Button()
        Me.invID = New System.Windows.Forms.Label()
        Me.PrintLabels = New System.Windows.Forms.CheckBox()
        Me.TotalCost = New System.Windows.Forms.TextBox()
        Me.UnitCost = New System.Windows.Forms.TextBox()
        Me.Qty = New System.Windows.Forms.TextBox()
        Me.Reference = New System.Windows.Forms.TextBox()
        Me.RDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.ProdCode = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.ProdTransGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.DateGroup = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.FDate = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnPrintLabels = New System.Windows.Forms.Button()
        Me.InventoryReports = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.InventoryGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DeptGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvDepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnStyleNew = New System.Windows.Forms.Button()
        Me.btnSizeNew = New System.Windows.Forms.Button()
        Me.btnColorNew = New System.Windows.Forms.Button()
        Me.btnCategoryNew = New System.Windows.Forms.Button()
        Me.btnDepartmentNew = New System.Windows.Forms.Button()
        Me.CategoryFrame = New System.Windows.Forms.GroupBox()
        Me.CatDescription = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCategoryCancel = New System.Windows.Forms.Button()
        Me.btnCategorySave = New System.Windows.Forms.Button()
        Me.Category = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DepartmentFrame = New System.Windows.Forms.GroupBox()
        Me.DeptTaxable = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SalesGLAcct = New System.Windows.Forms.TextBox()
        Me.CostGLAcct = New System.Windows.Forms.TextBox()
        Me.InvGLAcct = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Department = New System.Windows.Forms.TextBox()
        Me.btnDepartmentCancel = New System.Windows.Forms.Button()
        Me.btnDepartmentSave = New System.Windows.Forms.Button()
        Me.DeptDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StyleFrame = New System.Windows.Forms.GroupBox()
        Me.oStyle = New System.Windows.Forms.Label()
        Me.btnStyleCancel = New System.Windows.Forms.Button()
        Me.btnStyleSave = New System.Windows.Forms.Button()
        Me.Style = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StyleGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvStyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SizeFrame = New System.Windows.Forms.GroupBox()
        Me.oSize = New System.Windows.Forms.Label()
        Me.btnSizeCancel = New System.Windows.Forms.Button()
        Me.btnSizeSave = New System.Windows.Forms.Button()
        Me.ISize = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SizeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvSizeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorFrame = New System.Windows.Forms.GroupBox()
        Me.oColor = New System.Windows.Forms.Label()
        Me.btnColorCancel = New System.Windows.Forms.Button()
        Me.btnColorSave = New System.Windows.Forms.Button()
        Me.Color = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvColorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InvCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepartmentGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnVendorNew = New System.Windows.Forms.Button()
        Me.VendorGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VendorListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Vendor = New SolsaDex.DB_Vendor()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.InventoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InventoryTableAdapter()
        Me.InvCategoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter()
        Me.InvColorTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvColorTableAdapter()
        Me.InvDepartmentTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvDepartmentTableAdapter()
        Me.InvReceiptTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvReceiptTableAdapter()
        Me.InvSizeTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvSizeTableAdapter()
        Me.InvStyleTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvStyleTableAdapter()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.VendorListTableAdapter = New SolsaDex.DB_VendorTableAdapters.VendorListTableAdapter()
        Me.InventoryTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.InventoryGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.RecIssueFrame.SuspendLayout()
        CType(Me.RDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdTransGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.DateGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InventoryReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeptGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.CategoryFrame.SuspendLayout()
        Me.DepartmentFrame.SuspendLayout()
        Me.StyleFrame.SuspendLayout()
        CType(Me.StyleGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvStyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SizeFrame.SuspendLayout()
        CType(Me.SizeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvSizeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ColorFrame.SuspendLayout()
        CType(Me.ColorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvColorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryTab
        '
        Me.InventoryTab.Controls.Add(Me.TabPage1)
        Me.InventoryTab.Controls.Add(Me.TabPage2)
        Me.InventoryTab.Controls.Add(Me.TabPage3)
        Me.InventoryTab.Controls.Add(Me.TabPage4)
        Me.InventoryTab.Controls.Add(Me.TabPage5)
        Me.InventoryTab.Location = New System.Drawing.Point(0, 0)
        Me.InventoryTab.Margin = New System.Windows.Forms.Padding(4)
        Me.InventoryTab.Name = "InventoryTab"
        Me.InventoryTab.SelectedIndex = 0
        Me.InventoryTab.Size = New System.Drawing.Size(784, 536)
        Me.InventoryTab.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnItemDelete)
        Me.TabPage1.Controls.Add(Me.btnItemCopy)
        Me.TabPage1.Controls.Add(Me.btnItemEdit)
        Me.TabPage1.Controls.Add(Me.CategoryList1)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.SortBy1)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.InvKeys1)
        Me.TabPage1.Controls.Add(Me.btnItemNew)
        Me.TabPage1.Controls.Add(Me.InventoryGrid1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(776, 507)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inventory"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnItemDelete
        '
        Me.btnItemDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnItemDelete.Location = New System.Drawing.Point(288, 472)
        Me.btnItemDelete.Name = "btnItemDelete"
        Me.btnItemDelete.Size = New System.Drawing.Size(89, 27)
        Me.btnItemDelete.TabIndex = 4
        Me.btnItemDelete.Text = "Delete Item"
        Me.btnItemDelete.UseVisualStyleBackColor = False
        '
        'btnItemCopy
        '
        Me.btnItemCopy.BackColor = System.Drawing.SystemColors.Control
        Me.btnItemCopy.Location = New System.Drawing.Point(192, 472)
        Me.btnItemCopy.Name = "btnItemCopy"
        Me.btnItemCopy.Size = New System.Drawing.Size(88, 27)
        Me.btnItemCopy.TabIndex = 3
        Me.btnItemCopy.Text = "Copy Item"
        Me.btnItemCopy.UseVisualStyleBackColor = False
        '
        'btnItemEdit
        '
        Me.btnItemEdit.BackColor = System.Drawing.SystemColors.Control
        Me.btnItemEdit.Location = New System.Drawing.Point(104, 472)
        Me.btnItemEdit.Name = "btnItemEdit"
        Me.btnItemEdit.Size = New System.Drawing.Size(80, 27)
        Me.btnItemEdit.TabIndex = 2
        Me.btnItemEdit.Text = "Edit Item"
        Me.btnItemEdit.UseVisualStyleBackColor = False
        '
        'CategoryList1
        '
        Me.CategoryList1.DisplayMember = "Category"
        Me.CategoryList1.FormattingEnabled = True
        Me.CategoryList1.Location = New System.Drawing.Point(504, 424)
        Me.CategoryList1.Name = "CategoryList1"
        Me.CategoryList1.Size = New System.Drawing.Size(160, 24)
        Me.CategoryList1.TabIndex = 9
        Me.CategoryList1.ValueMember = "Category"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(392, 424)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 24)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Select Category:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SortBy1
        '
        Me.SortBy1.FormattingEnabled = True
        Me.SortBy1.Items.AddRange(New Object() {"Item Code", "Description", "Department", "Category"})
        Me.SortBy1.Location = New System.Drawing.Point(200, 424)
        Me.SortBy1.Name = "SortBy1"
        Me.SortBy1.Size = New System.Drawing.Size(160, 24)
        Me.SortBy1.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(136, 424)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 24)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Sort By:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvKeys1
        '
        Me.InvKeys1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.InvKeys1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvKeys1.Location = New System.Drawing.Point(16, 424)
        Me.InvKeys1.Name = "InvKeys1"
        Me.InvKeys1.Size = New System.Drawing.Size(88, 24)
        Me.InvKeys1.TabIndex = 5
        Me.InvKeys1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnItemNew
        '
        Me.btnItemNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnItemNew.Location = New System.Drawing.Point(16, 472)
        Me.btnItemNew.Name = "btnItemNew"
        Me.btnItemNew.Size = New System.Drawing.Size(80, 27)
        Me.btnItemNew.TabIndex = 1
        Me.btnItemNew.Text = "New Item"
        Me.btnItemNew.UseVisualStyleBackColor = False
        '
        'InventoryGrid1
        '
        Me.InventoryGrid1.DataSource = Me.InventoryBindingSource
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InventoryGrid1.DisplayLayout.Appearance = Appearance66
        Me.InventoryGrid1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn276.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn276.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn276.Header.VisiblePosition = 0
        UltraGridColumn276.Hidden = True
        UltraGridColumn276.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn276.Width = 30
        UltraGridColumn278.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn278.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn278.Header.VisiblePosition = 1
        UltraGridColumn278.Hidden = True
        UltraGridColumn278.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn278.Width = 29
        UltraGridColumn281.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn281.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn281.Header.VisiblePosition = 2
        UltraGridColumn281.Hidden = True
        UltraGridColumn281.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn281.Width = 14
        UltraGridColumn284.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance67.FontData.SizeInPoints = 8.0!
        UltraGridColumn284.CellAppearance = Appearance67
        UltraGridColumn284.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance68.FontData.SizeInPoints = 8.0!
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn284.Header.Appearance = Appearance68
        UltraGridColumn284.Header.Caption = "Item Code"
        UltraGridColumn284.Header.VisiblePosition = 3
        UltraGridColumn284.Width = 97
        UltraGridColumn286.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance69.FontData.SizeInPoints = 8.0!
        UltraGridColumn286.CellAppearance = Appearance69
        UltraGridColumn286.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance70.FontData.SizeInPoints = 8.0!
        Appearance70.TextHAlignAsString = "Center"
        UltraGridColumn286.Header.Appearance = Appearance70
        UltraGridColumn286.Header.VisiblePosition = 4
        UltraGridColumn286.Width = 140
        UltraGridColumn288.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance71.FontData.SizeInPoints = 8.0!
        UltraGridColumn288.CellAppearance = Appearance71
        UltraGridColumn288.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance72.FontData.SizeInPoints = 8.0!
        Appearance72.TextHAlignAsString = "Center"
        UltraGridColumn288.Header.Appearance = Appearance72
        UltraGridColumn288.Header.VisiblePosition = 5
        UltraGridColumn288.Width = 88
        UltraGridColumn290.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance73.FontData.SizeInPoints = 8.0!
        UltraGridColumn290.CellAppearance = Appearance73
        UltraGridColumn290.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.FontData.SizeInPoints = 8.0!
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn290.Header.Appearance = Appearance74
        UltraGridColumn290.Header.VisiblePosition = 6
        UltraGridColumn290.Width = 88
        UltraGridColumn292.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.FontData.SizeInPoints = 8.0!
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn292.CellAppearance = Appearance75
        UltraGridColumn292.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance76.FontData.SizeInPoints = 8.0!
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn292.Header.Appearance = Appearance76
        UltraGridColumn292.Header.VisiblePosition = 7
        UltraGridColumn292.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn292.Width = 64
        UltraGridColumn294.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance77.FontData.SizeInPoints = 8.0!
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn294.CellAppearance = Appearance77
        UltraGridColumn294.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance78.FontData.SizeInPoints = 8.0!
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn294.Header.Appearance = Appearance78
        UltraGridColumn294.Header.VisiblePosition = 8
        UltraGridColumn294.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn294.Width = 64
        UltraGridColumn296.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance79.FontData.SizeInPoints = 8.0!
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn296.CellAppearance = Appearance79
        UltraGridColumn296.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance80.FontData.SizeInPoints = 8.0!
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn296.Header.Appearance = Appearance80
        UltraGridColumn296.Header.VisiblePosition = 9
        UltraGridColumn296.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn296.Width = 64
        UltraGridColumn298.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance81.FontData.SizeInPoints = 8.0!
        Appearance81.TextHAlignAsString = "Right"
        UltraGridColumn298.CellAppearance = Appearance81
        UltraGridColumn298.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance82.FontData.SizeInPoints = 8.0!
        Appearance82.TextHAlignAsString = "Center"
        UltraGridColumn298.Header.Appearance = Appearance82
        UltraGridColumn298.Header.Caption = "Qty"
        UltraGridColumn298.Header.VisiblePosition = 10
        UltraGridColumn298.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn298.Width = 40
        UltraGridColumn301.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn301.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn301.Header.VisiblePosition = 11
        UltraGridColumn301.Hidden = True
        UltraGridColumn301.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn301.Width = 18
        UltraGridColumn303.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn303.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn303.Header.VisiblePosition = 12
        UltraGridColumn303.Hidden = True
        UltraGridColumn303.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn303.Width = 23
        UltraGridColumn305.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance83.FontData.SizeInPoints = 8.0!
        Appearance83.TextHAlignAsString = "Right"
        UltraGridColumn305.CellAppearance = Appearance83
        UltraGridColumn305.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn305.Format = "#,##0.00"
        Appearance84.FontData.SizeInPoints = 8.0!
        Appearance84.TextHAlignAsString = "Center"
        UltraGridColumn305.Header.Appearance = Appearance84
        UltraGridColumn305.Header.Caption = "Cost"
        UltraGridColumn305.Header.VisiblePosition = 13
        UltraGridColumn305.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn305.Width = 48
        UltraGridColumn307.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance85.FontData.SizeInPoints = 8.0!
        Appearance85.TextHAlignAsString = "Right"
        UltraGridColumn307.CellAppearance = Appearance85
        UltraGridColumn307.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn307.Format = "#,##0.00"
        Appearance86.FontData.SizeInPoints = 8.0!
        Appearance86.TextHAlignAsString = "Center"
        UltraGridColumn307.Header.Appearance = Appearance86
        UltraGridColumn307.Header.Caption = "Price"
        UltraGridColumn307.Header.VisiblePosition = 14
        UltraGridColumn307.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn307.Width = 48
        UltraGridColumn309.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn309.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn309.Header.VisiblePosition = 15
        UltraGridColumn309.Hidden = True
        UltraGridColumn309.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn309.Width = 27
        UltraGridColumn311.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn311.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn311.Header.VisiblePosition = 16
        UltraGridColumn311.Hidden = True
        UltraGridColumn311.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn311.Width = 23
        UltraGridColumn313.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn313.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn313.Header.VisiblePosition = 17
        UltraGridColumn313.Hidden = True
        UltraGridColumn313.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn313.Width = 23
        UltraGridColumn315.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn315.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn315.Header.VisiblePosition = 18
        UltraGridColumn315.Hidden = True
        UltraGridColumn315.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn315.Width = 23
        UltraGridColumn317.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn317.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn317.Header.VisiblePosition = 19
        UltraGridColumn317.Hidden = True
        UltraGridColumn317.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn317.Width = 18
        UltraGridColumn319.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn319.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn319.Header.VisiblePosition = 20
        UltraGridColumn319.Hidden = True
        UltraGridColumn319.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn319.Width = 29
        UltraGridColumn321.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn321.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn321.Header.VisiblePosition = 21
        UltraGridColumn321.Hidden = True
        UltraGridColumn321.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn321.Width = 29
        UltraGridColumn323.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn323.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn323.Header.VisiblePosition = 22
        UltraGridColumn323.Hidden = True
        UltraGridColumn323.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn323.Width = 18
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn276, UltraGridColumn278, UltraGridColumn281, UltraGridColumn284, UltraGridColumn286, UltraGridColumn288, UltraGridColumn290, UltraGridColumn292, UltraGridColumn294, UltraGridColumn296, UltraGridColumn298, UltraGridColumn301, UltraGridColumn303, UltraGridColumn305, UltraGridColumn307, UltraGridColumn309, UltraGridColumn311, UltraGridColumn313, UltraGridColumn315, UltraGridColumn317, UltraGridColumn319, UltraGridColumn321, UltraGridColumn323})
        UltraGridBand1.MaxRows = 6
        Me.InventoryGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InventoryGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.InventoryGrid1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance87.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance87.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance87.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid1.DisplayLayout.GroupByBox.Appearance = Appearance87
        Appearance88.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance88
        Me.InventoryGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid1.DisplayLayout.GroupByBox.Hidden = True
        Appearance89.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance89.BackColor2 = System.Drawing.SystemColors.Control
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance89.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance89
        Me.InventoryGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.InventoryGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InventoryGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance90
        Appearance91.BackColor = System.Drawing.SystemColors.Highlight
        Appearance91.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InventoryGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance91
        Me.InventoryGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InventoryGrid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InventoryGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InventoryGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance92
        Appearance93.BorderColor = System.Drawing.Color.Silver
        Appearance93.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InventoryGrid1.DisplayLayout.Override.CellAppearance = Appearance93
        Me.InventoryGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InventoryGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance94.BackColor = System.Drawing.SystemColors.Control
        Appearance94.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance94.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance94.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance94.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance94
        Appearance95.TextHAlignAsString = "Left"
        Me.InventoryGrid1.DisplayLayout.Override.HeaderAppearance = Appearance95
        Me.InventoryGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InventoryGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        Appearance96.BorderColor = System.Drawing.Color.Silver
        Me.InventoryGrid1.DisplayLayout.Override.RowAppearance = Appearance96
        Me.InventoryGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance97.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InventoryGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance97
        Me.InventoryGrid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.InventoryGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InventoryGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InventoryGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InventoryGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryGrid1.Location = New System.Drawing.Point(8, 16)
        Me.InventoryGrid1.Name = "InventoryGrid1"
        Me.InventoryGrid1.Size = New System.Drawing.Size(760, 408)
        Me.InventoryGrid1.TabIndex = 0
        Me.InventoryGrid1.Text = "Inventory Items"
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DBaseINDataSet
        '
        'DBaseINDataSet
        '
        Me.DBaseINDataSet.DataSetName = "DBaseINDataSet"
        Me.DBaseINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnAdjust)
        Me.TabPage2.Controls.Add(Me.btnIssue)
        Me.TabPage2.Controls.Add(Me.btnReceive)
        Me.TabPage2.Controls.Add(Me.CategoryList2)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.SortBy2)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.InvKeys2)
        Me.TabPage2.Controls.Add(Me.RecIssueFrame)
        Me.TabPage2.Controls.Add(Me.ProdTransGrid)
        Me.TabPage2.Controls.Add(Me.InventoryGrid2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(776, 507)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Receipts / Issues"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnAdjust
        '
        Me.btnAdjust.Location = New System.Drawing.Point(696, 256)
        Me.btnAdjust.Name = "btnAdjust"
        Me.btnAdjust.Size = New System.Drawing.Size(72, 27)
        Me.btnAdjust.TabIndex = 17
        Me.btnAdjust.Text = "Adjust"
        Me.btnAdjust.UseVisualStyleBackColor = True
        '
        'btnIssue
        '
        Me.btnIssue.Location = New System.Drawing.Point(624, 256)
        Me.btnIssue.Name = "btnIssue"
        Me.btnIssue.Size = New System.Drawing.Size(72, 27)
        Me.btnIssue.TabIndex = 15
        Me.btnIssue.Text = "Issue"
        Me.btnIssue.UseVisualStyleBackColor = True
        '
        'btnReceive
        '
        Me.btnReceive.Location = New System.Drawing.Point(552, 256)
        Me.btnReceive.Name = "btnReceive"
        Me.btnReceive.Size = New System.Drawing.Size(72, 27)
        Me.btnReceive.TabIndex = 14
        Me.btnReceive.Text = "Receive"
        Me.btnReceive.UseVisualStyleBackColor = True
        '
        'CategoryList2
        '
        Me.CategoryList2.DisplayMember = "Category"
        Me.CategoryList2.FormattingEnabled = True
        Me.CategoryList2.Location = New System.Drawing.Point(384, 256)
        Me.CategoryList2.Name = "CategoryList2"
        Me.CategoryList2.Size = New System.Drawing.Size(152, 24)
        Me.CategoryList2.TabIndex = 13
        Me.CategoryList2.ValueMember = "Category"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(272, 256)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 24)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Select Category:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SortBy2
        '
        Me.SortBy2.FormattingEnabled = True
        Me.SortBy2.Items.AddRange(New Object() {"Item Code", "Description", "Department", "Category"})
        Me.SortBy2.Location = New System.Drawing.Point(160, 256)
        Me.SortBy2.Name = "SortBy2"
        Me.SortBy2.Size = New System.Drawing.Size(104, 24)
        Me.SortBy2.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(96, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 24)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Sort By:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvKeys2
        '
        Me.InvKeys2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.InvKeys2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvKeys2.Location = New System.Drawing.Point(8, 256)
        Me.InvKeys2.Name = "InvKeys2"
        Me.InvKeys2.Size = New System.Drawing.Size(80, 24)
        Me.InvKeys2.TabIndex = 6
        Me.InvKeys2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RecIssueFrame
        '
        Me.RecIssueFrame.BackColor = System.Drawing.SystemColors.Control
        Me.RecIssueFrame.Controls.Add(Me.OnHand)
        Me.RecIssueFrame.Controls.Add(Me.AvgCost)
        Me.RecIssueFrame.Controls.Add(Me.UnitPrice)
        Me.RecIssueFrame.Controls.Add(Me.btnCancel)
        Me.RecIssueFrame.Controls.Add(Me.btnReceiveIssue)
        Me.RecIssueFrame.Controls.Add(Me.invID)
        Me.RecIssueFrame.Controls.Add(Me.PrintLabels)
        Me.RecIssueFrame.Controls.Add(Me.TotalCost)
        Me.RecIssueFrame.Controls.Add(Me.UnitCost)
        Me.RecIssueFrame.Controls.Add(Me.Qty)
        Me.RecIssueFrame.Controls.Add(Me.Reference)
        Me.RecIssueFrame.Controls.Add(Me.RDate)
        Me.RecIssueFrame.Controls.Add(Me.Description)
        Me.RecIssueFrame.Controls.Add(Me.ProdCode)
        Me.RecIssueFrame.Controls.Add(Me.Label17)
        Me.RecIssueFrame.Controls.Add(Me.Label18)
        Me.RecIssueFrame.Controls.Add(Me.Label16)
        Me.RecIssueFrame.Controls.Add(Me.Label12)
        Me.RecIssueFrame.Controls.Add(Me.lblTotal)
        Me.RecIssueFrame.Controls.Add(Me.Label14)
        Me.RecIssueFrame.Controls.Add(Me.lblUnit)
        Me.RecIssueFrame.Location = New System.Drawing.Point(48, 48)
        Me.RecIssueFrame.Name = "RecIssueFrame"
        Me.RecIssueFrame.Size = New System.Drawing.Size(672, 168)
        Me.RecIssueFrame.TabIndex = 2
        Me.RecIssueFrame.TabStop = False
        Me.RecIssueFrame.Text = "Receive Item"
        '
        'OnHand
        '
        Me.OnHand.AutoSize = True
        Me.OnHand.Location = New System.Drawing.Point(568, 80)
        Me.OnHand.Name = "OnHand"
        Me.OnHand.Size = New System.Drawing.Size(61, 17)
        Me.OnHand.TabIndex = 20
        Me.OnHand.Text = "OnHand"
        Me.OnHand.Visible = False
        '
        'AvgCost
        '
        Me.AvgCost.AutoSize = True
        Me.AvgCost.Location = New System.Drawing.Point(496, 80)
        Me.AvgCost.Name = "AvgCost"
        Me.AvgCost.Size = New System.Drawing.Size(60, 17)
        Me.AvgCost.TabIndex = 19
        Me.AvgCost.Text = "AvgCost"
        Me.AvgCost.Visible = False
        '
        'UnitPrice
        '
        Me.UnitPrice.AutoSize = True
        Me.UnitPrice.Location = New System.Drawing.Point(432, 80)
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.Size = New System.Drawing.Size(65, 17)
        Me.UnitPrice.TabIndex = 18
        Me.UnitPrice.Text = "UnitPrice"
        Me.UnitPrice.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(584, 136)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnReceiveIssue
        '
        Me.btnReceiveIssue.BackColor = System.Drawing.SystemColors.Control
        Me.btnReceiveIssue.Location = New System.Drawing.Point(488, 136)
        Me.btnReceiveIssue.Name = "btnReceiveIssue"
        Me.btnReceiveIssue.Size = New System.Drawing.Size(72, 27)
        Me.btnReceiveIssue.TabIndex = 16
        Me.btnReceiveIssue.Text = "Receive"
        Me.btnReceiveIssue.UseVisualStyleBackColor = False
        '
        'invID
        '
        Me.invID.AutoSize = True
        Me.invID.Location = New System.Drawing.Point(368, 80)
        Me.invID.Name = "invID"
        Me.invID.Size = New System.Drawing.Size(39, 17)
        Me.invID.TabIndex = 15
        Me.invID.Text = "InvID"
        Me.invID.Visible = False
        '
        'PrintLabels
        '
        Me.PrintLabels.Location = New System.Drawing.Point(208, 80)
        Me.PrintLabels.Name = "PrintLabels"
        Me.PrintLabels.Size = New System.Drawing.Size(152, 24)
        Me.PrintLabels.TabIndex = 12
        Me.PrintLabels.Text = "Print Labels for Item"
        Me.PrintLabels.UseVisualStyleBackColor = True
        '
        'TotalCost
        '
        Me.TotalCost.Enabled = False
        Me.TotalCost.Location = New System.Drawing.Point(336, 112)
        Me.TotalCost.MaxLength = 10
        Me.TotalCost.Name = "TotalCost"
        Me.TotalCost.Size = New System.Drawing.Size(96, 23)
        Me.TotalCost.TabIndex = 14
        Me.TotalCost.TabStop = False
        Me.TotalCost.Text = "0.00"
        Me.TotalCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitCost
        '
        Me.UnitCost.Location = New System.Drawing.Point(88, 112)
        Me.UnitCost.MaxLength = 10
        Me.UnitCost.Name = "UnitCost"
        Me.UnitCost.Size = New System.Drawing.Size(96, 23)
        Me.UnitCost.TabIndex = 13
        Me.UnitCost.Text = "0.00"
        Me.UnitCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Qty
        '
        Me.Qty.Location = New System.Drawing.Point(88, 80)
        Me.Qty.MaxLength = 10
        Me.Qty.Name = "Qty"
        Me.Qty.Size = New System.Drawing.Size(96, 23)
        Me.Qty.TabIndex = 11
        Me.Qty.Text = "1"
        Me.Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Reference
        '
        Me.Reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reference.Location = New System.Drawing.Point(336, 48)
        Me.Reference.Margin = New System.Windows.Forms.Padding(4)
        Me.Reference.MaxLength = 30
        Me.Reference.Name = "Reference"
        Me.Reference.Size = New System.Drawing.Size(328, 23)
        Me.Reference.TabIndex = 10
        '
        'RDate
        '
        Appearance98.TextHAlignAsString = "Center"
        Me.RDate.Appearance = Appearance98
        Me.RDate.AutoSize = False
        Me.RDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RDate.Location = New System.Drawing.Point(88, 48)
        Me.RDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RDate.Name = "RDate"
        Me.RDate.NullText = "        "
        Me.RDate.Size = New System.Drawing.Size(104, 24)
        Me.RDate.TabIndex = 9
        Me.RDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Description
        '
        Me.Description.Enabled = False
        Me.Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.Location = New System.Drawing.Point(336, 16)
        Me.Description.Margin = New System.Windows.Forms.Padding(4)
        Me.Description.MaxLength = 60
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(328, 23)
        Me.Description.TabIndex = 8
        Me.Description.TabStop = False
        Me.Description.Text = "Description"
        '
        'ProdCode
        '
        Me.ProdCode.Enabled = False
        Me.ProdCode.Location = New System.Drawing.Point(88, 16)
        Me.ProdCode.Margin = New System.Windows.Forms.Padding(4)
        Me.ProdCode.MaxLength = 20
        Me.ProdCode.Name = "ProdCode"
        Me.ProdCode.Size = New System.Drawing.Size(168, 23)
        Me.ProdCode.TabIndex = 7
        Me.ProdCode.TabStop = False
        Me.ProdCode.Text = "ProdCode"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(256, 16)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 24)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Description"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 16)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Item Code"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(256, 48)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 24)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Reference"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 24)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Quantity"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(248, 112)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(88, 24)
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "Total Cost"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 48)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 24)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Date"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(16, 112)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(72, 24)
        Me.lblUnit.TabIndex = 5
        Me.lblUnit.Text = "Unit Price"
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProdTransGrid
        '
        Me.ProdTransGrid.DataSource = Me.InvReceiptBindingSource
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Appearance99.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ProdTransGrid.DisplayLayout.Appearance = Appearance99
        Me.ProdTransGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddItem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddItem))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.OnHand = New System.Windows.Forms.TextBox
        Me.AvgCost = New System.Windows.Forms.TextBox
        Me.PrintLabels = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Description = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ProdCode = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.MinQty = New System.Windows.Forms.TextBox
        Me.ListPrice = New System.Windows.Forms.TextBox
        Me.SalePrice = New System.Windows.Forms.TextBox
        Me.OnSale = New System.Windows.Forms.CheckBox
        Me.Taxable = New System.Windows.Forms.Label
        Me.TotalSold = New System.Windows.Forms.Label
        Me.TotalRec = New System.Windows.Forms.Label
        Me.Department = New System.Windows.Forms.ComboBox
        Me.InvDepartmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBaseINDataSet = New SolsaDex.DBaseINDataSet
        Me.Category = New System.Windows.Forms.ComboBox
        Me.InvCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Style = New System.Windows.Forms.ComboBox
        Me.InvStyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ISize = New System.Windows.Forms.ComboBox
        Me.InvSizeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Color = New System.Windows.Forms.ComboBox
        Me.InvColorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorList = New System.Windows.Forms.ComboBox
        Me.VendorListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Vendor = New SolsaDex.DB_Vendor
        Me.InvDepartmentTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvDepartmentTableAdapter
        Me.InvCategoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter
        Me.InvColorTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvColorTableAdapter
        Me.InvSizeTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvSizeTableAdapter
        Me.InvStyleTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvStyleTableAdapter
        Me.VendorListTableAdapter = New SolsaDex.DB_VendorTableAdapters.VendorListTableAdapter
        Me.InvStatusFrame = New System.Windows.Forms.GroupBox
        Me.LastReceived = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.LastSold = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblAddAnotherItem = New System.Windows.Forms.Label
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvStyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvSizeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvColorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InvStatusFrame.SuspendLayout()
        CType(Me.LastReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LastSold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 482.0!
        Me.ReSize1.InitialHostContainerWidth = 728.0!
        Me.ReSize1.Tag = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(512, 448)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 24)
        Me.btnAdd.TabIndex = 27
        Me.btnAdd.Text = "Add Item"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(624, 448)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'OnHand
        '
        Me.OnHand.Location = New System.Drawing.Point(128, 296)
        Me.OnHand.MaxLength = 10
        Me.OnHand.Name = "OnHand"
        Me.OnHand.Size = New System.Drawing.Size(96, 23)
        Me.OnHand.TabIndex = 21
        Me.OnHand.Text = "0"
        Me.OnHand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AvgCost
        '
        Me.AvgCost.Location = New System.Drawing.Point(128, 264)
        Me.AvgCost.MaxLength = 10
        Me.AvgCost.Name = "AvgCost"
        Me.AvgCost.Size = New System.Drawing.Size(96, 23)
        Me.AvgCost.TabIndex = 20
        Me.AvgCost.Text = "0.00"
        Me.AvgCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PrintLabels
        '
        Me.PrintLabels.AutoSize = True
        Me.PrintLabels.Location = New System.Drawing.Point(232, 360)
        Me.PrintLabels.Name = "PrintLabels"
        Me.PrintLabels.Size = New System.Drawing.Size(153, 21)
        Me.PrintLabels.TabIndex = 25
        Me.PrintLabels.Text = "Print Labels for Item"
        Me.PrintLabels.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "In Stock"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 200)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Color"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(352, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vendor Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Description
        '
        Me.Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.Location = New System.Drawing.Point(128, 40)
        Me.Description.Margin = New System.Windows.Forms.Padding(4)
        Me.Description.MaxLength = 60
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(480, 23)
        Me.Description.TabIndex = 13
        Me.Description.Text = "Description"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Taxable"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Size"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 104)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Category"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 136)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Style"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Cost For One"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProdCode
        '
        Me.ProdCode.Location = New System.Drawing.Point(128, 8)
        Me.ProdCode.Margin = New System.Windows.Forms.Padding(4)
        Me.ProdCode.MaxLength = 20
        Me.ProdCode.Name = "ProdCode"
        Me.ProdCode.Size = New System.Drawing.Size(216, 23)
        Me.ProdCode.TabIndex = 11
        Me.ProdCode.Text = "ProdCode"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Department"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 40)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Description"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Item Code"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 24)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Minimum"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 360)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 24)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "List Price"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 392)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 24)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Sale Price"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MinQty
        '
        Me.MinQty.Location = New System.Drawing.Point(128, 328)
        Me.MinQty.MaxLength = 10
        Me.MinQty.Name = "MinQty"
        Me.MinQty.Size = New System.Drawing.Size(96, 23)
        Me.MinQty.TabIndex = 22
        Me.MinQty.Text = "0"
        Me.MinQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListPrice
        '
        Me.ListPrice.Location = New System.Drawing.Point(128, 360)
        Me.ListPrice.MaxLength = 10
        Me.ListPrice.Name = "ListPrice"
        Me.ListPrice.Size = New System.Drawing.Size(96, 23)
        Me.ListPrice.TabIndex = 23
        Me.ListPrice.Text = "0.00"
        Me.ListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SalePrice
        '
        Me.SalePrice.Location = New System.Drawing.Point(128, 392)
        Me.SalePrice.MaxLength = 10
        Me.SalePrice.Name = "SalePrice"
        Me.SalePrice.Size = New System.Drawing.Size(96, 23)
        Me.SalePrice.TabIndex = 24
        Me.SalePrice.Text = "0.00"
        Me.SalePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OnSale
        '
        Me.OnSale.AutoSize = True
        Me.OnSale.Location = New System.Drawing.Point(232, 392)
        Me.OnSale.Name = "OnSale"
        Me.OnSale.Size = New System.Drawing.Size(108, 21)
        Me.OnSale.TabIndex = 26
        Me.OnSale.Text = "Item On Sale"
        Me.OnSale.UseVisualStyleBackColor = True
        '
        'Taxable
        '
        Me.Taxable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Taxable.Location = New System.Drawing.Point(128, 232)
        Me.Taxable.Name = "Taxable"
        Me.Taxable.Size = New System.Drawing.Size(128, 24)
        Me.Taxable.TabIndex = 19
        Me.Taxable.Text = "Taxable"
        Me.Taxable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Taxable.UseMnemonic = False
        '
        'TotalSold
        '
        Me.TotalSold.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalSold.Location = New System.Drawing.Point(16, 40)
        Me.TotalSold.Name = "TotalSold"
        Me.TotalSold.Size = New System.Drawing.Size(80, 24)
        Me.TotalSold.TabIndex = 1
        Me.TotalSold.Text = "Label15"
        Me.TotalSold.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalRec
        '
        Me.TotalRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalRec.Location = New System.Drawing.Point(16, 88)
        Me.TotalRec.Name = "TotalRec"
        Me.TotalRec.Size = New System.Drawing.Size(80, 24)
        Me.TotalRec.TabIndex = 3
        Me.TotalRec.Text = "Label16"
        Me.TotalRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Department
        '
        Me.Department.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Department.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Department.DataSource = Me.InvDepartmentBindingSource
        Me.Department.DisplayMember = "Department"
        Me.Department.FormattingEnabled = True
        Me.Department.Location = New System.Drawing.Point(128, 72)
        Me.Department.MaxLength = 8
        Me.Department.Name = "Department"
        Me.Department.Size = New System.Drawing.Size(128, 24)
        Me.Department.TabIndex = 14
        Me.Department.ValueMember = "Tax"
        '
        'InvDepartmentBindingSource
        '
        Me.InvDepartmentBindingSource.DataMember = "InvDepartment"
        Me.InvDepartmentBindingSource.DataSource = Me.DBaseINDataSet
        '
        'DBaseINDataSet
        '
        Me.DBaseINDataSet.DataSetName = "DBaseINDataSet"
        Me.DBaseINDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Category
        '
        Me.Category.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Category.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Category.DataSource = Me.InvCategoryBindingSource
        Me.Category.DisplayMember = "Category"
        Me.Category.FormattingEnabled = True
        Me.Category.Location = New System.Drawing.Point(128, 104)
        Me.Category.MaxLength = 8
        Me.Category.Name = "Category"
        Me.Category.Size = New System.Drawing.Size(128, 24)
        Me.Category.TabIndex = 15
        Me.Category.ValueMember = "Category"
        '
        'InvCategoryBindingSource
        '
        Me.InvCategoryBindingSource.DataMember = "InvCategory"
        Me.InvCategoryBindingSource.DataSource = Me.DBaseINDataSet
        '
        'Style
        '
        Me.Style.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Style.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Style.DataSource = Me.InvStyleBindingSource
        Me.Style.DisplayMember = "Style"
        Me.Style.FormattingEnabled = True
        Me.Style.Location = New System.Drawing.Point(128, 136)
        Me.Style.MaxLength = 10
        Me.Style.Name = "Style"
        Me.Style.Size = New System.Drawing.Size(128, 24)
        Me.Style.TabIndex = 16
        '
        'InvStyleBindingSource
        '
        Me.InvStyleBindingSource.DataMember = "InvStyle"
        Me.InvStyleBindingSource.DataSource = Me.DBaseINDataSet
        '
        'ISize
        '
        Me.ISize.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ISize.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ISize.DataSource = Me.InvSizeBindingSource
        Me.ISize.DisplayMember = "Size"
        Me.ISize.FormattingEnabled = True
        Me.ISize.Location = New System.Drawing.Point(128, 168)
        Me.ISize.MaxLength = 10
        Me.ISize.Name = "ISize"
        Me.ISize.Size = New System.Drawing.Size(128, 24)
        Me.ISize.TabIndex = 17
        '
        'InvSizeBindingSource
        '
        Me.InvSizeBindingSource.DataMember = "InvSize"
        Me.InvSizeBindingSource.DataSource = Me.DBaseINDataSet
        '
        'Color
        '
        Me.Color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Color.DataSource = Me.InvColorBindingSource
        Me.Color.DisplayMember = "Color"
        Me.Color.FormattingEnabled = True
        Me.Color.Location = New System.Drawing.Point(128, 200)
        Me.Color.MaxLength = 10
        Me.Color.Name = "Color"
        Me.Color.Size = New System.Drawing.Size(128, 24)
        Me.Color.TabIndex = 18
        '
        'InvColorBindingSource
        '
        Me.InvColorBindingSource.DataMember = "InvColor"
        Me.InvColorBindingSource.DataSource = Me.DBaseINDataSet
        '
        'VendorList
        '
        Me.VendorList.DataSource = Me.VendorListBindingSource
        Me.VendorList.DisplayMember = "Name"
        Me.VendorList.FormattingEnabled = True
        Me.VendorList.Location = New System.Drawing.Point(456, 8)
        Me.VendorList.MaxLength = 35
        Me.VendorList.Name = "VendorList"
        Me.VendorList.Size = New System.Drawing.Size(256, 24)
        Me.VendorList.TabIndex = 12
        Me.VendorList.ValueMember = "VID"
        '
        'VendorListBindingSource
        '
        Me.VendorListBindingSource.DataMember = "VendorList"
        Me.VendorListBindingSource.DataSource = Me.DB_Vendor
        '
        'DB_Vendor
        '
        Me.DB_Vendor.DataSetName = "DB_Vendor"
        Me.DB_Vendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvDepartmentTableAdapter
        '
        Me.InvDepartmentTableAdapter.ClearBeforeFill = True
        '
        'InvCategoryTableAdapter
        '
        Me.InvCategoryTableAdapter.ClearBeforeFill = True
        '
        'InvColorTableAdapter
        '
        Me.InvColorTableAdapter.ClearBeforeFill = True
        '
        'InvSizeTableAdapter
        '
        Me.InvSizeTableAdapter.ClearBeforeFill = True
        '
        'InvStyleTableAdapter
        '
        Me.InvStyleTableAdapter.ClearBeforeFill = True
        '
        'VendorListTableAdapter
        '
        Me.VendorListTableAdapter.ClearBeforeFill = True
        '
        'InvStatusFrame
        '
        Me.InvStatusFrame.Controls.Add(Me.LastReceived)
        Me.InvStatusFrame.Controls.Add(Me.LastSold)
        Me.InvStatusFrame.Controls.Add(Me.Label18)
        Me.InvStatusFrame.Controls.Add(Me.Label17)
        Me.InvStatusFrame.Controls.Add(Me.Label16)
        Me.InvStatusFrame.Controls.Add(Me.Label15)
        Me.InvStatusFrame.Controls.Add(Me.TotalSold)
        Me.InvStatusFrame.Controls.Add(Me.TotalRec)
        Me.InvStatusFrame.Location = New System.Drawing.Point(400, 296)
        Me.InvStatusFrame.Name = "InvStatusFrame"
        Me.InvStatusFrame.Size = New System.Drawing.Size(304, 128)
        Me.InvStatusFrame.TabIndex = 29
        Me.InvStatusFrame.TabStop = False
        '
        'LastReceived
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.LastReceived.Appearance = Appearance7
        Me.LastReceived.AutoSize = False
        Me.LastReceived.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.LastReceived.Enabled = False
        Me.LastReceived.Location = New System.Drawing.Point(176, 88)
        Me.LastReceived.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.LastReceived.Name = "LastReceived"
        Me.LastReceived.NullText = "        "
        Me.LastReceived.Size = New System.Drawing.Size(104, 24)
        Me.LastReceived.TabIndex = 7
        Me.LastReceived.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'LastSold
        '
        Appearance14.TextHAlignAsString = "Center"
        Me.LastSold.Appearance = Appearance14
        Me.LastSold.AutoSize = False
        Me.LastSold.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.LastSold.Enabled = False
        Me.LastSold.Location = New System.Drawing.Point(176, 48)
        Me.LastSold.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.LastSold.Name = "LastSold"
        Me.LastSold.NullText = "        "
        Me.LastSold.Size = New System.Drawing.Size(104, 24)
        Me.LastSold.TabIndex = 5
        Me.LastSold.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(176, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 17)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Last Received"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(176, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 17)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Last Sold"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Total Received"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 17)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Total Sold"
        '
        'lblAddAnotherItem
        '
        Me.lblAddAnotherItem.AutoSize = True
        Me.lblAddAnotherItem.BackColor = System.Drawing.Color.LightYellow
        Me.lblAddAnotherItem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAddAnotherItem.Location = New System.Drawing.Point(296, 432)
        Me.lblAddAnotherItem.Name = "lblAddAnotherItem"
        Me.lblAddAnotherItem.Size = New System.Drawing.Size(209, 36)
        Me.lblAddAnotherItem.TabIndex = 30
        Me.lblAddAnotherItem.Text = "Item added." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You may add another item now."
        Me.lblAddAnotherItem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAddAnotherItem.Visible = False
        '
        'AddItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 482)
        Me.Controls.Add(Me.lblAddAnotherItem)
        Me.Controls.Add(Me.InvStatusFrame)
        Me.Controls.Add(Me.VendorList)
        Me.Controls.Add(Me.Color)
        Me.Controls.Add(Me.ISize)
        Me.Controls.Add(Me.Style)
        Me.Controls.Add(Me.Category)
        Me.Controls.Add(Me.Department)
        Me.Controls.Add(Me.Taxable)
        Me.Controls.Add(Me.OnSale)
        Me.Controls.Add(Me.SalePrice)
        Me.Controls.Add(Me.ListPrice)
        Me.Controls.Add(Me.MinQty)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.OnHand)
        Me.Controls.Add(Me.AvgCost)
        Me.Controls.Add(Me.PrintLabels)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ProdCode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Item"
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvStyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvSizeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvColorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InvStatusFrame.ResumeLayout(False)
        Me.InvStatusFrame.PerformLayout()
        CType(Me.LastReceived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LastSold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents OnHand As System.Windows.Forms.TextBox
    Friend WithEvents AvgCost As System.Windows.Forms.TextBox
    Friend WithEvents PrintLabels As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Description As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ProdCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OnSale As System.Windows.Forms.CheckBox
    Friend WithEvents SalePrice As System.Windows.Forms.TextBox
    Friend WithEvents ListPrice As System.Windows.Forms.TextBox
    Friend WithEvents MinQty As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Taxable As System.Windows.Forms.Label
    Friend WithEvents TotalRec As System.Windows.Forms.Label
    Friend WithEvents TotalSold As System.Windows.Forms.Label
    Friend WithEvents VendorList As System.Windows.Forms.ComboBox
    Friend WithEvents Color As System.Windows.Forms.ComboBox
    Friend WithEvents ISize As System.Windows.Forms.ComboBox
    Friend WithEvents Style As System.Windows.Forms.ComboBox
    Friend WithEvents Category As System.Windows.Forms.ComboBox
    Friend WithEvents Department As System.Windows.Forms.ComboBox
    Friend WithEvents InvDepartmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DBaseINDataSet As SolsaDex.DBaseINDataSet
    Friend WithEvents InvDepartmentTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvDepartmentTableAdapter
    Friend WithEvents InvCategoryTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter
    Friend WithEvents InvCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvColorTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvColorTableAdapter
    Friend WithEvents InvColorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvSizeTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvSizeTableAdapter
    Friend WithEvents InvSizeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvStyleTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvStyleTableAdapter
    Friend WithEvents InvStyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Vendor As SolsaDex.DB_Vendor
    Friend WithEvents VendorListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorListTableAdapter As SolsaDex.DB_VendorTableAdapters.VendorListTableAdapter
    Friend WithEvents InvStatusFrame As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LastReceived As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents LastSold As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents lblAddAnotherItem As System.Windows.Forms.Label
End Class

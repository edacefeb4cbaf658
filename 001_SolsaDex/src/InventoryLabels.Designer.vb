<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryLabels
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Inventory", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdCode")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Style")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnHand")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinQty")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderQty")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvgCost")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListPrice")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalePrice")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalSold")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalRec")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnSale")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastSold")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastRec")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Labels")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventoryLabels))
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBaseINDataSet = New SolsaDex.DBaseINDataSet()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.InventoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InventoryTableAdapter()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.InventoryGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.btnClearLabels = New System.Windows.Forms.Button()
        Me.btnShowLabels = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.MLTypeFrame = New System.Windows.Forms.GroupBox()
        Me.MLType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.LblFrame = New System.Windows.Forms.GroupBox()
        Me.LblCol = New System.Windows.Forms.NumericUpDown()
        Me.LblRow = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSalePrice = New System.Windows.Forms.CheckBox()
        Me.chkListPrice = New System.Windows.Forms.CheckBox()
        Me.chkDepartment = New System.Windows.Forms.CheckBox()
        Me.chkDescription = New System.Windows.Forms.CheckBox()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.CategoryList1 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SortBy1 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.InvKeys1 = New System.Windows.Forms.Label()
        Me.InvCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvCategoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter()
        Me.lblLoading = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MLTypeFrame.SuspendLayout()
        CType(Me.MLType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LblFrame.SuspendLayout()
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 528)
        Me.btnMainMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 13
        Me.btnMainMenu.Text = "Cancel"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'InventoryGrid
        '
        Me.InventoryGrid.DataSource = Me.InventoryBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InventoryGrid.DisplayLayout.Appearance = Appearance1
        Me.InventoryGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.TabStop = False
        UltraGridColumn1.Width = 30
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.TabStop = False
        UltraGridColumn2.Width = 29
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.TabStop = False
        UltraGridColumn3.Width = 14
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance2.FontData.SizeInPoints = 8.0!
        UltraGridColumn4.CellAppearance = Appearance2
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance3.FontData.SizeInPoints = 8.0!
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance3
        UltraGridColumn4.Header.Caption = "Item Code"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.TabStop = False
        UltraGridColumn4.Width = 85
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance4.FontData.SizeInPoints = 8.0!
        UltraGridColumn5.CellAppearance = Appearance4
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance5.FontData.SizeInPoints = 8.0!
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance5
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.TabStop = False
        UltraGridColumn5.Width = 128
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance6.FontData.SizeInPoints = 8.0!
        UltraGridColumn6.CellAppearance = Appearance6
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance7.FontData.SizeInPoints = 8.0!
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance7
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.TabStop = False
        UltraGridColumn6.Width = 128
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance8.FontData.SizeInPoints = 8.0!
        UltraGridColumn7.CellAppearance = Appearance8
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance9.FontData.SizeInPoints = 8.0!
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance9
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.TabStop = False
        UltraGridColumn7.Width = 128
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance10.FontData.SizeInPoints = 8.0!
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = Appearance10
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance11.FontData.SizeInPoints = 8.0!
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance11
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.TabStop = False
        UltraGridColumn8.Width = 56
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance12.FontData.SizeInPoints = 8.0!
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn9.CellAppearance = Appearance12
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance13.FontData.SizeInPoints = 8.0!
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance13
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.TabStop = False
        UltraGridColumn9.Width = 56
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance14.FontData.SizeInPoints = 8.0!
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance14
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance15.FontData.SizeInPoints = 8.0!
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance15
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.TabStop = False
        UltraGridColumn10.Width = 56
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance16.FontData.SizeInPoints = 8.0!
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance16
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance17.FontData.SizeInPoints = 8.0!
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance17
        UltraGridColumn11.Header.Caption = "On Hand"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.TabStop = False
        UltraGridColumn11.Width = 56
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.TabStop = False
        UltraGridColumn12.Width = 18
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.TabStop = False
        UltraGridColumn13.Width = 23
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance18.FontData.SizeInPoints = 8.0!
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance18
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn14.Format = "#,##0.00"
        Appearance19.FontData.SizeInPoints = 8.0!
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance19
        UltraGridColumn14.Header.Caption = "Cost"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.TabStop = False
        UltraGridColumn14.Width = 48
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance20.FontData.SizeInPoints = 8.0!
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn15.CellAppearance = Appearance20
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn15.Format = "#,##0.00"
        Appearance21.FontData.SizeInPoints = 8.0!
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance21
        UltraGridColumn15.Header.Caption = "Price"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.TabStop = False
        UltraGridColumn15.Width = 48
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.TabStop = False
        UltraGridColumn16.Width = 27
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.TabStop = False
        UltraGridColumn17.Width = 23
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.TabStop = False
        UltraGridColumn18.Width = 23
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.TabStop = False
        UltraGridColumn19.Width = 23
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.TabStop = False
        UltraGridColumn20.Width = 18
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.TabStop = False
        UltraGridColumn21.Width = 29
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.TabStop = False
        UltraGridColumn22.Width = 29
        Appearance22.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance22
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        UltraGridColumn23.Format = "##0"
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance23
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 56
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23})
        UltraGridBand1.MaxRows = 6
        Me.InventoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InventoryGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.InventoryGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.InventoryGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.InventoryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InventoryGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InventoryGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.SystemColors.Highlight
        Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InventoryGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance28
        Me.InventoryGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InventoryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InventoryGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InventoryGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.Override.CardAreaAppearance = Appearance29
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Appearance30.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InventoryGrid.DisplayLayout.Override.CellAppearance = Appearance30
        Me.InventoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Me.InventoryGrid.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        Appearance32.TextHAlignAsString = "Left"
        Me.InventoryGrid.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.InventoryGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InventoryGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Me.InventoryGrid.DisplayLayout.Override.RowAppearance = Appearance33
        Me.InventoryGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InventoryGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.InventoryGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.InventoryGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InventoryGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InventoryGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InventoryGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryGrid.Location = New System.Drawing.Point(8, 8)
        Me.InventoryGrid.Name = "InventoryGrid"
        Me.InventoryGrid.Size = New System.Drawing.Size(768, 400)
        Me.InventoryGrid.TabIndex = 0
        Me.InventoryGrid.Text = "Inventory Items"
        '
        'btnClearLabels
        '
        Me.btnClearLabels.AutoSize = True
        Me.btnClearLabels.Location = New System.Drawing.Point(8, 440)
        Me.btnClearLabels.Name = "btnClearLabels"
        Me.btnClearLabels.Size = New System.Drawing.Size(120, 27)
        Me.btnClearLabels.TabIndex = 6
        Me.btnClearLabels.Text = "Clear Labels"
        Me.btnClearLabels.UseVisualStyleBackColor = True
        '
        'btnShowLabels
        '
        Me.btnShowLabels.AutoSize = True
        Me.btnShowLabels.Location = New System.Drawing.Point(232, 528)
        Me.btnShowLabels.Name = "btnShowLabels"
        Me.btnShowLabels.Size = New System.Drawing.Size(216, 27)
        Me.btnShowLabels.TabIndex = 10
        Me.btnShowLabels.Text = "Show Only Labels to be Printed"
        Me.btnShowLabels.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(464, 528)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(93, 27)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "Print Labels"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'MLTypeFrame
        '
        Me.MLTypeFrame.Controls.Add(Me.MLType)
        Me.MLTypeFrame.Location = New System.Drawing.Point(160, 440)
        Me.MLTypeFrame.Name = "MLTypeFrame"
        Me.MLTypeFrame.Size = New System.Drawing.Size(160, 72)
        Me.MLTypeFrame.TabIndex = 7
        Me.MLTypeFrame.TabStop = False
        Me.MLTypeFrame.Text = "Label Type"
        '
        'MLType
        '
        Me.MLType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MLType.CheckedIndex = 0
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Avery 5160 3-Across"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Avery 5161 2-Across"
        Me.MLType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.MLType.ItemSpacingHorizontal = 24
        Me.MLType.ItemSpacingVertical = 8
        Me.MLType.Location = New System.Drawing.Point(8, 16)
        Me.MLType.Name = "MLType"
        Me.MLType.Size = New System.Drawing.Size(152, 56)
        Me.MLType.TabIndex = 0
        Me.MLType.Text = "Avery 5160 3-Across"
        '
        'LblFrame
        '
        Me.LblFrame.Controls.Add(Me.LblCol)
        Me.LblFrame.Controls.Add(Me.LblRow)
        Me.LblFrame.Controls.Add(Me.Label17)
        Me.LblFrame.Controls.Add(Me.Label14)
        Me.LblFrame.Location = New System.Drawing.Point(320, 440)
        Me.LblFrame.Name = "LblFrame"
        Me.LblFrame.Size = New System.Drawing.Size(160, 72)
        Me.LblFrame.TabIndex = 8
        Me.LblFrame.TabStop = False
        Me.LblFrame.Text = "Starting Label"
        '
        'LblCol
        '
        Me.LblCol.Location = New System.Drawing.Point(88, 24)
        Me.LblCol.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LblCol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LblCol.Name = "LblCol"
        Me.LblCol.Size = New System.Drawing.Size(64, 23)
        Me.LblCol.TabIndex = 3
        Me.LblCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LblCol.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblRow
        '
        Me.LblRow.Location = New System.Drawing.Point(8, 24)
        Me.LblRow.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LblRow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LblRow.Name = "LblRow"
        Me.LblRow.Size = New System.Drawing.Size(64, 23)
        Me.LblRow.TabIndex = 2
        Me.LblRow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LblRow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(88, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 20)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Column"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Row"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSalePrice)
        Me.GroupBox1.Controls.Add(Me.chkListPrice)
        Me.GroupBox1.Controls.Add(Me.chkDepartment)
        Me.GroupBox1.Controls.Add(Me.chkDescription)
        Me.GroupBox1.Location = New System.Drawing.Point(480, 440)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 72)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Label Options"
        '
        'chkSalePrice
        '
        Me.chkSalePrice.AutoSize = True
        Me.chkSalePrice.Checked = True
        Me.chkSalePrice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSalePrice.Location = New System.Drawing.Point(104, 48)
        Me.chkSalePrice.Name = "chkSalePrice"
        Me.chkSalePrice.Size = New System.Drawing.Size(91, 21)
        Me.chkSalePrice.TabIndex = 3
        Me.chkSalePrice.Text = "Sale Price"
        Me.chkSalePrice.UseVisualStyleBackColor = True
        '
        'chkListPrice
        '
        Me.chkListPrice.AutoSize = True
        Me.chkListPrice.Checked = True
        Me.chkListPrice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkListPrice.Location = New System.Drawing.Point(104, 24)
        Me.chkListPrice.Name = "chkListPrice"
        Me.chkListPrice.Size = New System.Drawing.Size(85, 21)
        Me.chkListPrice.TabIndex = 2
        Me.chkListPrice.Text = "List Price"
        Me.chkListPrice.UseVisualStyleBackColor = True
        '
        'chkDepartment
        '
        Me.chkDepartment.AutoSize = True
        Me.chkDepartment.Checked = True
        Me.chkDepartment.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDepartment.Location = New System.Drawing.Point(8, 48)
        Me.chkDepartment.Name = "chkDepartment"
        Me.chkDepartment.Size = New System.Drawing.Size(101, 21)
        Me.chkDepartment.TabIndex = 1
        Me.chkDepartment.Text = "Department"
        Me.chkDepartment.UseVisualStyleBackColor = True
        '
        'chkDescription
        '
        Me.chkDescription.AutoSize = True
        Me.chkDescription.Checked = True
        Me.chkDescription.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDescription.Location = New System.Drawing.Point(8, 24)
        Me.chkDescription.Name = "chkDescription"
        Me.chkDescription.Size = New System.Drawing.Size(98, 21)
        Me.chkDescription.TabIndex = 0
        Me.chkDescription.Text = "Description"
        Me.chkDescription.UseVisualStyleBackColor = True
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.Location = New System.Drawing.Point(568, 528)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(110, 27)
        Me.btnDisplay.TabIndex = 12
        Me.btnDisplay.Text = "Display Labels"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'CategoryList1
        '
        Me.CategoryList1.DisplayMember = "Category"
        Me.CategoryList1.FormattingEnabled = True
        Me.CategoryList1.Location = New System.Drawing.Point(512, 408)
        Me.CategoryList1.Name = "CategoryList1"
        Me.CategoryList1.Size = New System.Drawing.Size(160, 24)
        Me.CategoryList1.TabIndex = 5
        Me.CategoryList1.ValueMember = "Category"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(392, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 24)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Select Category:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SortBy1
        '
        Me.SortBy1.FormattingEnabled = True
        Me.SortBy1.Items.AddRange(New Object() {"Item Code", "Description", "Department", "Category"})
        Me.SortBy1.Location = New System.Drawing.Point(200, 408)
        Me.SortBy1.Name = "SortBy1"
        Me.SortBy1.Size = New System.Drawing.Size(160, 24)
        Me.SortBy1.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(136, 408)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 24)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Sort By:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvKeys1
        '
        Me.InvKeys1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.InvKeys1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvKeys1.Location = New System.Drawing.Point(16, 408)
        Me.InvKeys1.Name = "InvKeys1"
        Me.InvKeys1.Size = New System.Drawing.Size(88, 24)
        Me.InvKeys1.TabIndex = 1
        Me.InvKeys1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InvCategoryBindingSource
        '
        Me.InvCategoryBindingSource.DataMember = "InvCategory"
        Me.InvCategoryBindingSource.DataSource = Me.DBaseINDataSet
        '
        'InvCategoryTableAdapter
        '
        Me.InvCategoryTableAdapter.ClearBeforeFill = True
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(488, 504)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 14
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'InventoryLabels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.CategoryList1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.SortBy1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.InvKeys1)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MLTypeFrame)
        Me.Controls.Add(Me.LblFrame)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnShowLabels)
        Me.Controls.Add(Me.btnClearLabels)
        Me.Controls.Add(Me.InventoryGrid)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "InventoryLabels"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inventory Labels"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MLTypeFrame.ResumeLayout(False)
        CType(Me.MLType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LblFrame.ResumeLayout(False)
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents DBaseINDataSet As SolsaDex.DBaseINDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents InventoryGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnClearLabels As System.Windows.Forms.Button
    Friend WithEvents btnShowLabels As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSalePrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkListPrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkDepartment As System.Windows.Forms.CheckBox
    Friend WithEvents chkDescription As System.Windows.Forms.CheckBox
    Friend WithEvents MLTypeFrame As System.Windows.Forms.GroupBox
    Friend WithEvents MLType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents LblFrame As System.Windows.Forms.GroupBox
    Friend WithEvents LblCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents CategoryList1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SortBy1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents InvKeys1 As System.Windows.Forms.Label
    Friend WithEvents InvCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvCategoryTableAdapter As SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter
    Friend WithEvents lblLoading As System.Windows.Forms.Label
End Class

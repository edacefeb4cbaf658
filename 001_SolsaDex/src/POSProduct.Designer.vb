<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSProduct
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
        Dim GridAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Inventory", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdCode", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department")
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Style")
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnHand")
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinQty")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderQty")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvgCost")
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListPrice")
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalePrice")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalSold")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalRec")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnSale")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastSold")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastRec")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Labels")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Purchase", 0)
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Return", 1)
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSProduct))
        Me.InventoryGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DBaseINDataSet = New SolsaDex.DBaseINDataSet()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.InventoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InventoryTableAdapter()
        Me.InvKeys = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SortBy = New System.Windows.Forms.ComboBox()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CategoryList = New System.Windows.Forms.ComboBox()
        Me.InvCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvCategoryTableAdapter = New SolsaDex.DBaseINDataSetTableAdapters.InvCategoryTableAdapter()
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InventoryGrid
        '
        Me.InventoryGrid.DataSource = Me.InventoryBindingSource
        GridAppearance.BackColor = System.Drawing.SystemColors.Window
        GridAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InventoryGrid.DisplayLayout.Appearance = GridAppearance
        Me.InventoryGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.Width = 30
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn2.Width = 29
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 14
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance1.FontData.SizeInPoints = 8.0!
        appearance1.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = appearance1
        UltraGridColumn4.Header.Caption = "Item Code"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 93
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance2.FontData.SizeInPoints = 8.0!
        appearance2.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = appearance2
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 120
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance3.FontData.SizeInPoints = 8.0!
        appearance3.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = appearance3
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 104
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance4.FontData.SizeInPoints = 8.0!
        appearance4.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = appearance4
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Width = 80
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance5.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = appearance5
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance6.FontData.SizeInPoints = 8.0!
        appearance6.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = appearance6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn8.Width = 56
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance7.TextHAlignAsString = "Center"
        UltraGridColumn9.CellAppearance = appearance7
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance8.FontData.SizeInPoints = 8.0!
        appearance8.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = appearance8
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Width = 56
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance9.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = appearance9
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance10.FontData.SizeInPoints = 8.0!
        appearance10.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = appearance10
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 56
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance11.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = appearance11
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance12.FontData.SizeInPoints = 8.0!
        appearance12.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = appearance12
        UltraGridColumn11.Header.Caption = "Qty"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 40
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 18
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 23
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance13.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = appearance13
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn14.Format = "#,##0.00"
        appearance14.FontData.SizeInPoints = 8.0!
        appearance14.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = appearance14
        UltraGridColumn14.Header.Caption = "Cost"
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 48
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance15.TextHAlignAsString = "Right"
        UltraGridColumn15.CellAppearance = appearance15
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn15.Format = "#,##0.00"
        appearance16.FontData.SizeInPoints = 8.0!
        appearance16.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = appearance16
        UltraGridColumn15.Header.Caption = "Price"
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 48
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 27
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.Width = 23
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 23
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 23
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 18
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 29
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 29
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 18
        UltraGridColumn24.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance17.TextHAlignAsString = "Center"
        UltraGridColumn24.CellButtonAppearance = appearance17
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance18.TextHAlignAsString = "Center"
        UltraGridColumn24.Header.Appearance = appearance18
        UltraGridColumn24.Header.Caption = ""
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn24.NullText = "Purchase"
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn24.Width = 60
        UltraGridColumn25.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance19.TextHAlignAsString = "Center"
        UltraGridColumn25.CellButtonAppearance = appearance19
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn25.Header.Caption = ""
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn25.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn25.NullText = "Return"
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn25.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn25.Width = 52
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        UltraGridBand1.MaxRows = 6
        Me.InventoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InventoryGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.InventoryGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.GroupByBox.Appearance = appearance20
        appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid.DisplayLayout.GroupByBox.BandLabelAppearance = appearance21
        Me.InventoryGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid.DisplayLayout.GroupByBox.Hidden = True
        appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance22.BackColor2 = System.Drawing.SystemColors.Control
        appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid.DisplayLayout.GroupByBox.PromptAppearance = appearance22
        Me.InventoryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InventoryGrid.DisplayLayout.MaxRowScrollRegions = 1
        appearance23.BackColor = System.Drawing.SystemColors.Window
        appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InventoryGrid.DisplayLayout.Override.ActiveCellAppearance = appearance23
        appearance24.BackColor = System.Drawing.SystemColors.Highlight
        appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InventoryGrid.DisplayLayout.Override.ActiveRowAppearance = appearance24
        Me.InventoryGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InventoryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InventoryGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InventoryGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.Override.CardAreaAppearance = appearance25
        appearance26.BorderColor = System.Drawing.Color.Silver
        appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InventoryGrid.DisplayLayout.Override.CellAppearance = appearance26
        Me.InventoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InventoryGrid.DisplayLayout.Override.CellPadding = 0
        appearance27.BackColor = System.Drawing.SystemColors.Control
        appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid.DisplayLayout.Override.GroupByRowAppearance = appearance27
        appearance28.TextHAlignAsString = "Left"
        Me.InventoryGrid.DisplayLayout.Override.HeaderAppearance = appearance28
        Me.InventoryGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InventoryGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance29.BackColor = System.Drawing.SystemColors.Window
        appearance29.BorderColor = System.Drawing.Color.Silver
        Me.InventoryGrid.DisplayLayout.Override.RowAppearance = appearance29
        Me.InventoryGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InventoryGrid.DisplayLayout.Override.TemplateAddRowAppearance = appearance30
        Me.InventoryGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.InventoryGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InventoryGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InventoryGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InventoryGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryGrid.Location = New System.Drawing.Point(0, 0)
        Me.InventoryGrid.Name = "InventoryGrid"
        Me.InventoryGrid.Size = New System.Drawing.Size(784, 272)
        Me.InventoryGrid.TabIndex = 0
        Me.InventoryGrid.Text = "Inventory Items"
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
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(696, 276)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'InvKeys
        '
        Me.InvKeys.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.InvKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InvKeys.Location = New System.Drawing.Point(8, 272)
        Me.InvKeys.Name = "InvKeys"
        Me.InvKeys.Size = New System.Drawing.Size(88, 24)
        Me.InvKeys.TabIndex = 2
        Me.InvKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(128, 272)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Sort By:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SortBy
        '
        Me.SortBy.FormattingEnabled = True
        Me.SortBy.Items.AddRange(New Object() {"Item Code", "Description", "Department", "Category"})
        Me.SortBy.Location = New System.Drawing.Point(192, 272)
        Me.SortBy.Name = "SortBy"
        Me.SortBy.Size = New System.Drawing.Size(160, 24)
        Me.SortBy.TabIndex = 4
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 306.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(376, 272)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select Category:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CategoryList
        '
        Me.CategoryList.DisplayMember = "Category"
        Me.CategoryList.FormattingEnabled = True
        Me.CategoryList.Location = New System.Drawing.Point(496, 272)
        Me.CategoryList.Name = "CategoryList"
        Me.CategoryList.Size = New System.Drawing.Size(160, 24)
        Me.CategoryList.TabIndex = 6
        Me.CategoryList.ValueMember = "Category"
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
        'POSProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 306)
        Me.Controls.Add(Me.CategoryList)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SortBy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InvKeys)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.InventoryGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "POSProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Product"
        CType(Me.InventoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InventoryGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DBaseINDataSet As DBaseINDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As DBaseINDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InvKeys As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SortBy As System.Windows.Forms.ComboBox
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents CategoryList As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InvCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvCategoryTableAdapter As DBaseINDataSetTableAdapters.InvCategoryTableAdapter
End Class

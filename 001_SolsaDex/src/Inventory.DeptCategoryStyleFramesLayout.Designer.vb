Partial Class Inventory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim UltraGridBand43 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Inventory", -1)
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvID")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProdCode")
        Dim Appearance533 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance534 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance535 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department")
        Dim Appearance536 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance537 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Category")
        Dim Appearance538 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance539 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Style")
        Dim Appearance540 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance541 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance542 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance544 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnHand")
        Dim Appearance546 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance547 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MinQty")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderQty")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvgCost")
        Dim Appearance548 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance549 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ListPrice")
        Dim Appearance550 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance551 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalePrice")
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalSold")
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalRec")
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OnSale")
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastSold")
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastRec")
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Labels")
        Dim Appearance552 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance553 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance554 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance555 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance556 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance557 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance558 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance559 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance560 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance561 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance562 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance563 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand44 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InvDepartment", -1)
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Department", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance564 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance565 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvGLNo")
        Dim Appearance566 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance567 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostGLNo")
        Dim Appearance568 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance569 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SalesGLNo")
        Dim Appearance570 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance571 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance572 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance573 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance574 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance575 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance576 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance577 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance578 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance579 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance580 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance581 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance582 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance583 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand45 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("InvStyle", -1)
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Style")
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance584 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance585 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance586 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance587 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance588 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance589 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance590 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraGridColumn255.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn255.Header.VisiblePosition = 0
        UltraGridColumn255.Hidden = True
        UltraGridColumn255.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn255.Width = 30
        UltraGridColumn256.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn256.Header.VisiblePosition = 1
        UltraGridColumn256.Hidden = True
        UltraGridColumn256.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn256.Width = 29
        UltraGridColumn257.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn257.Header.VisiblePosition = 2
        UltraGridColumn257.Hidden = True
        UltraGridColumn257.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn257.Width = 14
        UltraGridColumn258.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance533.FontData.SizeInPoints = 8.0!
        UltraGridColumn258.CellAppearance = Appearance533
        Appearance534.FontData.SizeInPoints = 8.0!
        Appearance534.TextHAlignAsString = "Center"
        UltraGridColumn258.Header.Appearance = Appearance534
        UltraGridColumn258.Header.Caption = "Item Code"
        UltraGridColumn258.Header.VisiblePosition = 3
        UltraGridColumn258.Hidden = True
        UltraGridColumn258.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn258.Width = 98
        UltraGridColumn259.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance535.TextHAlignAsString = "Center"
        UltraGridColumn259.Header.Appearance = Appearance535
        UltraGridColumn259.Header.VisiblePosition = 4
        UltraGridColumn259.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn259.Width = 157
        UltraGridColumn260.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance536.FontData.SizeInPoints = 8.0!
        UltraGridColumn260.CellAppearance = Appearance536
        Appearance537.FontData.SizeInPoints = 8.0!
        Appearance537.TextHAlignAsString = "Center"
        UltraGridColumn260.Header.Appearance = Appearance537
        UltraGridColumn260.Header.VisiblePosition = 5
        UltraGridColumn260.Hidden = True
        UltraGridColumn260.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn260.Width = 84
        UltraGridColumn261.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance538.FontData.SizeInPoints = 8.0!
        UltraGridColumn261.CellAppearance = Appearance538
        Appearance539.FontData.SizeInPoints = 8.0!
        Appearance539.TextHAlignAsString = "Center"
        UltraGridColumn261.Header.Appearance = Appearance539
        UltraGridColumn261.Header.VisiblePosition = 6
        UltraGridColumn261.Hidden = True
        UltraGridColumn261.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn261.Width = 84
        UltraGridColumn262.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance540.TextHAlignAsString = "Center"
        UltraGridColumn262.CellAppearance = Appearance540
        Appearance541.TextHAlignAsString = "Center"
        UltraGridColumn262.Header.Appearance = Appearance541
        UltraGridColumn262.Header.VisiblePosition = 7
        UltraGridColumn262.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn262.Width = 80
        UltraGridColumn263.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance542.TextHAlignAsString = "Center"
        UltraGridColumn263.CellAppearance = Appearance542
        Appearance543.TextHAlignAsString = "Center"
        UltraGridColumn263.Header.Appearance = Appearance543
        UltraGridColumn263.Header.VisiblePosition = 8
        UltraGridColumn263.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn263.Width = 80
        UltraGridColumn264.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance544.TextHAlignAsString = "Center"
        UltraGridColumn264.CellAppearance = Appearance544
        Appearance545.TextHAlignAsString = "Center"
        UltraGridColumn264.Header.Appearance = Appearance545
        UltraGridColumn264.Header.VisiblePosition = 9
        UltraGridColumn264.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn264.Width = 80
        UltraGridColumn265.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance546.FontData.SizeInPoints = 8.0!
        Appearance546.TextHAlignAsString = "Right"
        UltraGridColumn265.CellAppearance = Appearance546
        Appearance547.FontData.SizeInPoints = 8.0!
        Appearance547.TextHAlignAsString = "Center"
        UltraGridColumn265.Header.Appearance = Appearance547
        UltraGridColumn265.Header.Caption = "Qty"
        UltraGridColumn265.Header.VisiblePosition = 10
        UltraGridColumn265.Hidden = True
        UltraGridColumn265.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn265.Width = 47
        UltraGridColumn266.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn266.Header.VisiblePosition = 11
        UltraGridColumn266.Hidden = True
        UltraGridColumn266.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn266.Width = 18
        UltraGridColumn267.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn267.Header.VisiblePosition = 12
        UltraGridColumn267.Hidden = True
        UltraGridColumn267.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn267.Width = 23
        UltraGridColumn268.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance548.FontData.SizeInPoints = 8.0!
        Appearance548.TextHAlignAsString = "Right"
        UltraGridColumn268.CellAppearance = Appearance548
        UltraGridColumn268.Format = "#,##0.00"
        Appearance549.FontData.SizeInPoints = 8.0!
        Appearance549.TextHAlignAsString = "Center"
        UltraGridColumn268.Header.Appearance = Appearance549
        UltraGridColumn268.Header.Caption = "Cost"
        UltraGridColumn268.Header.VisiblePosition = 13
        UltraGridColumn268.Hidden = True
        UltraGridColumn268.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn268.Width = 56
        UltraGridColumn269.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance550.FontData.SizeInPoints = 8.0!
        Appearance550.TextHAlignAsString = "Right"
        UltraGridColumn269.CellAppearance = Appearance550
        UltraGridColumn269.Format = "#,##0.00"
        Appearance551.FontData.SizeInPoints = 8.0!
        Appearance551.TextHAlignAsString = "Center"
        UltraGridColumn269.Header.Appearance = Appearance551
        UltraGridColumn269.Header.Caption = "Price"
        UltraGridColumn269.Header.VisiblePosition = 14
        UltraGridColumn269.Hidden = True
        UltraGridColumn269.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn269.Width = 56
        UltraGridColumn270.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn270.Header.VisiblePosition = 15
        UltraGridColumn270.Hidden = True
        UltraGridColumn270.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn270.Width = 27
        UltraGridColumn271.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn271.Header.VisiblePosition = 16
        UltraGridColumn271.Hidden = True
        UltraGridColumn271.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn271.Width = 23
        UltraGridColumn272.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn272.Header.VisiblePosition = 17
        UltraGridColumn272.Hidden = True
        UltraGridColumn272.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn272.Width = 23
        UltraGridColumn273.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn273.Header.VisiblePosition = 18
        UltraGridColumn273.Hidden = True
        UltraGridColumn273.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn273.Width = 23
        UltraGridColumn274.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn274.Header.VisiblePosition = 19
        UltraGridColumn274.Hidden = True
        UltraGridColumn274.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn274.Width = 18
        UltraGridColumn275.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn275.Header.VisiblePosition = 20
        UltraGridColumn275.Hidden = True
        UltraGridColumn275.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn275.Width = 29
        UltraGridColumn276.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn276.Header.VisiblePosition = 21
        UltraGridColumn276.Hidden = True
        UltraGridColumn276.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn276.Width = 29
        UltraGridColumn277.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn277.Header.VisiblePosition = 22
        UltraGridColumn277.Hidden = True
        UltraGridColumn277.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn277.Width = 18
        UltraGridBand43.Columns.AddRange(New Object() {UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277})
        UltraGridBand43.MaxRows = 6
        Me.InventoryGrid3.DisplayLayout.BandsSerializer.Add(UltraGridBand43)
        Me.InventoryGrid3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.InventoryGrid3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.InventoryGrid3.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance552.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance552.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance552.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance552.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid3.DisplayLayout.GroupByBox.Appearance = Appearance552
        Appearance553.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance553
        Me.InventoryGrid3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.InventoryGrid3.DisplayLayout.GroupByBox.Hidden = True
        Appearance554.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance554.BackColor2 = System.Drawing.SystemColors.Control
        Appearance554.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance554.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InventoryGrid3.DisplayLayout.GroupByBox.PromptAppearance = Appearance554
        Me.InventoryGrid3.DisplayLayout.MaxColScrollRegions = 1
        Me.InventoryGrid3.DisplayLayout.MaxRowScrollRegions = 1
        Appearance555.BackColor = System.Drawing.SystemColors.Window
        Appearance555.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InventoryGrid3.DisplayLayout.Override.ActiveCellAppearance = Appearance555
        Appearance556.BackColor = System.Drawing.SystemColors.Highlight
        Appearance556.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InventoryGrid3.DisplayLayout.Override.ActiveRowAppearance = Appearance556
        Me.InventoryGrid3.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InventoryGrid3.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InventoryGrid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InventoryGrid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance557.BackColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid3.DisplayLayout.Override.CardAreaAppearance = Appearance557
        Appearance558.BorderColor = System.Drawing.Color.Silver
        Appearance558.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InventoryGrid3.DisplayLayout.Override.CellAppearance = Appearance558
        Me.InventoryGrid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InventoryGrid3.DisplayLayout.Override.CellPadding = 0
        Appearance559.BackColor = System.Drawing.SystemColors.Control
        Appearance559.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance559.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance559.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance559.BorderColor = System.Drawing.SystemColors.Window
        Me.InventoryGrid3.DisplayLayout.Override.GroupByRowAppearance = Appearance559
        Appearance560.TextHAlignAsString = "Left"
        Me.InventoryGrid3.DisplayLayout.Override.HeaderAppearance = Appearance560
        Me.InventoryGrid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InventoryGrid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance561.BackColor = System.Drawing.SystemColors.Window
        Appearance561.BorderColor = System.Drawing.Color.Silver
        Me.InventoryGrid3.DisplayLayout.Override.RowAppearance = Appearance561
        Me.InventoryGrid3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.InventoryGrid3.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Appearance562.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InventoryGrid3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance562
        Me.InventoryGrid3.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.InventoryGrid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InventoryGrid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InventoryGrid3.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InventoryGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InventoryGrid3.Location = New System.Drawing.Point(352, 16)
        Me.InventoryGrid3.Name = "InventoryGrid3"
        Me.InventoryGrid3.Size = New System.Drawing.Size(416, 272)
        Me.InventoryGrid3.TabIndex = 2
        Me.InventoryGrid3.Text = "Inventory Items"
        Me.DeptGrid2.DataSource = Me.InvDepartmentBindingSource
        Appearance563.BackColor = System.Drawing.SystemColors.Window
        Appearance563.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.DeptGrid2.DisplayLayout.Appearance = Appearance563
        Me.DeptGrid2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn278.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn278.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn278.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance564.TextHAlignAsString = "Center"
        UltraGridColumn278.Header.Appearance = Appearance564
        UltraGridColumn278.Header.VisiblePosition = 0
        UltraGridColumn278.Width = 118
        UltraGridColumn279.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn279.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn279.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance565.TextHAlignAsString = "Center"
        UltraGridColumn279.Header.Appearance = Appearance565
        UltraGridColumn279.Header.VisiblePosition = 1
        UltraGridColumn279.Width = 183
        UltraGridColumn280.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn280.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance566.TextHAlignAsString = "Center"
        UltraGridColumn280.CellAppearance = Appearance566
        UltraGridColumn280.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance567.TextHAlignAsString = "Center"
        UltraGridColumn280.Header.Appearance = Appearance567
        UltraGridColumn280.Header.Caption = "Inventory"
        UltraGridColumn280.Header.VisiblePosition = 2
        UltraGridColumn280.Hidden = True
        UltraGridColumn280.Width = 72
        UltraGridColumn281.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn281.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance568.TextHAlignAsString = "Center"
        UltraGridColumn281.CellAppearance = Appearance568
        UltraGridColumn281.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance569.TextHAlignAsString = "Center"
        UltraGridColumn281.Header.Appearance = Appearance569
        UltraGridColumn281.Header.Caption = "Cost"
        UltraGridColumn281.Header.VisiblePosition = 3
        UltraGridColumn281.Hidden = True
        UltraGridColumn281.Width = 72
        UltraGridColumn282.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn282.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance570.TextHAlignAsString = "Center"
        UltraGridColumn282.CellAppearance = Appearance570
        UltraGridColumn282.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance571.TextHAlignAsString = "Center"
        UltraGridColumn282.Header.Appearance = Appearance571
        UltraGridColumn282.Header.Caption = "Sales"
        UltraGridColumn282.Header.VisiblePosition = 4
        UltraGridColumn282.Hidden = True
        UltraGridColumn282.Width = 72
        UltraGridColumn283.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn283.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn283.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn283.Header.VisiblePosition = 5
        UltraGridColumn283.Hidden = True
        UltraGridColumn283.Width = 36
        UltraGridColumn284.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn284.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn284.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn284.Header.VisiblePosition = 6
        UltraGridColumn284.Hidden = True
        UltraGridColumn284.Width = 36
        UltraGridBand44.Columns.AddRange(New Object() {UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284})
        UltraGridBand44.MaxRows = 6
        Me.DeptGrid2.DisplayLayout.BandsSerializer.Add(UltraGridBand44)
        Me.DeptGrid2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.DeptGrid2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.DeptGrid2.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance572.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance572.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance572.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance572.BorderColor = System.Drawing.SystemColors.Window
        Me.DeptGrid2.DisplayLayout.GroupByBox.Appearance = Appearance572
        Appearance573.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DeptGrid2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance573
        Me.DeptGrid2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.DeptGrid2.DisplayLayout.GroupByBox.Hidden = True
        Appearance574.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance574.BackColor2 = System.Drawing.SystemColors.Control
        Appearance574.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance574.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DeptGrid2.DisplayLayout.GroupByBox.PromptAppearance = Appearance574
        Me.DeptGrid2.DisplayLayout.MaxColScrollRegions = 1
        Me.DeptGrid2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance575.BackColor = System.Drawing.SystemColors.Window
        Appearance575.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeptGrid2.DisplayLayout.Override.ActiveCellAppearance = Appearance575
        Appearance576.BackColor = System.Drawing.SystemColors.Highlight
        Appearance576.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DeptGrid2.DisplayLayout.Override.ActiveRowAppearance = Appearance576
        Me.DeptGrid2.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.DeptGrid2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.DeptGrid2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DeptGrid2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance577.BackColor = System.Drawing.SystemColors.Window
        Me.DeptGrid2.DisplayLayout.Override.CardAreaAppearance = Appearance577
        Appearance578.BorderColor = System.Drawing.Color.Silver
        Appearance578.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DeptGrid2.DisplayLayout.Override.CellAppearance = Appearance578
        Me.DeptGrid2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.DeptGrid2.DisplayLayout.Override.CellPadding = 0
        Appearance579.BackColor = System.Drawing.SystemColors.Control
        Appearance579.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance579.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance579.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance579.BorderColor = System.Drawing.SystemColors.Window
        Me.DeptGrid2.DisplayLayout.Override.GroupByRowAppearance = Appearance579
        Appearance580.TextHAlignAsString = "Left"
        Me.DeptGrid2.DisplayLayout.Override.HeaderAppearance = Appearance580
        Me.DeptGrid2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DeptGrid2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance581.BackColor = System.Drawing.SystemColors.Window
        Appearance581.BorderColor = System.Drawing.Color.Silver
        Me.DeptGrid2.DisplayLayout.Override.RowAppearance = Appearance581
        Me.DeptGrid2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance582.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DeptGrid2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance582
        Me.DeptGrid2.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.DeptGrid2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DeptGrid2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DeptGrid2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DeptGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeptGrid2.Location = New System.Drawing.Point(448, 16)
        Me.DeptGrid2.Name = "DeptGrid2"
        Me.DeptGrid2.Size = New System.Drawing.Size(320, 208)
        Me.DeptGrid2.TabIndex = 1
        Me.DeptGrid2.Text = "Departments"
        '
        'InvDepartmentBindingSource
        '
        Me.InvDepartmentBindingSource.DataMember = "InvDepartment"
        Me.InvDepartmentBindingSource.DataSource = Me.DBaseINDataSet
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnStyleNew)
        Me.TabPage4.Controls.Add(Me.btnSizeNew)
        Me.TabPage4.Controls.Add(Me.btnColorNew)
        Me.TabPage4.Controls.Add(Me.btnCategoryNew)
        Me.TabPage4.Controls.Add(Me.btnDepartmentNew)
        Me.TabPage4.Controls.Add(Me.CategoryFrame)
        Me.TabPage4.Controls.Add(Me.DepartmentFrame)
        Me.TabPage4.Controls.Add(Me.StyleFrame)
        Me.TabPage4.Controls.Add(Me.StyleGrid)
        Me.TabPage4.Controls.Add(Me.SizeFrame)
        Me.TabPage4.Controls.Add(Me.SizeGrid)
        Me.TabPage4.Controls.Add(Me.ColorFrame)
        Me.TabPage4.Controls.Add(Me.ColorGrid)
        Me.TabPage4.Controls.Add(Me.CategoryGrid)
        Me.TabPage4.Controls.Add(Me.DepartmentGrid)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(776, 507)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Setup"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'btnStyleNew
        '
        Me.btnStyleNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnStyleNew.Location = New System.Drawing.Point(592, 480)
        Me.btnStyleNew.Name = "btnStyleNew"
        Me.btnStyleNew.Size = New System.Drawing.Size(80, 27)
        Me.btnStyleNew.TabIndex = 14
        Me.btnStyleNew.Text = "New"
        Me.btnStyleNew.UseVisualStyleBackColor = False
        '
        'btnSizeNew
        '
        Me.btnSizeNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnSizeNew.Location = New System.Drawing.Point(344, 480)
        Me.btnSizeNew.Name = "btnSizeNew"
        Me.btnSizeNew.Size = New System.Drawing.Size(80, 27)
        Me.btnSizeNew.TabIndex = 13
        Me.btnSizeNew.Text = "New"
        Me.btnSizeNew.UseVisualStyleBackColor = False
        '
        'btnColorNew
        '
        Me.btnColorNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnColorNew.Location = New System.Drawing.Point(88, 480)
        Me.btnColorNew.Name = "btnColorNew"
        Me.btnColorNew.Size = New System.Drawing.Size(80, 27)
        Me.btnColorNew.TabIndex = 12
        Me.btnColorNew.Text = "New"
        Me.btnColorNew.UseVisualStyleBackColor = False
        '
        'btnCategoryNew
        '
        Me.btnCategoryNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnCategoryNew.Location = New System.Drawing.Point(392, 168)
        Me.btnCategoryNew.Name = "btnCategoryNew"
        Me.btnCategoryNew.Size = New System.Drawing.Size(80, 27)
        Me.btnCategoryNew.TabIndex = 11
        Me.btnCategoryNew.Text = "New"
        Me.btnCategoryNew.UseVisualStyleBackColor = False
        '
        'btnDepartmentNew
        '
        Me.btnDepartmentNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnDepartmentNew.Location = New System.Drawing.Point(624, 8)
        Me.btnDepartmentNew.Name = "btnDepartmentNew"
        Me.btnDepartmentNew.Size = New System.Drawing.Size(80, 27)
        Me.btnDepartmentNew.TabIndex = 10
        Me.btnDepartmentNew.Text = "New"
        Me.btnDepartmentNew.UseVisualStyleBackColor = False
        '
        'CategoryFrame
        '
        Me.CategoryFrame.Controls.Add(Me.CatDescription)
        Me.CategoryFrame.Controls.Add(Me.Label11)
        Me.CategoryFrame.Controls.Add(Me.btnCategoryCancel)
        Me.CategoryFrame.Controls.Add(Me.btnCategorySave)
        Me.CategoryFrame.Controls.Add(Me.Category)
        Me.CategoryFrame.Controls.Add(Me.Label5)
        Me.CategoryFrame.Location = New System.Drawing.Point(16, 184)
        Me.CategoryFrame.Name = "CategoryFrame"
        Me.CategoryFrame.Size = New System.Drawing.Size(344, 112)
        Me.CategoryFrame.TabIndex = 3
        Me.CategoryFrame.TabStop = False
        Me.CategoryFrame.Text = "Edit Category"
        Me.CategoryFrame.Visible = False
        '
        'CatDescription
        '
        Me.CatDescription.Location = New System.Drawing.Point(120, 48)
        Me.CatDescription.MaxLength = 30
        Me.CatDescription.Name = "CatDescription"
        Me.CatDescription.Size = New System.Drawing.Size(200, 23)
        Me.CatDescription.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(120, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Description"
        '
        'btnCategoryCancel
        '
        Me.btnCategoryCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCategoryCancel.Location = New System.Drawing.Point(272, 80)
        Me.btnCategoryCancel.Name = "btnCategoryCancel"
        Me.btnCategoryCancel.Size = New System.Drawing.Size(64, 27)
        Me.btnCategoryCancel.TabIndex = 5
        Me.btnCategoryCancel.Text = "Cancel"
        Me.btnCategoryCancel.UseVisualStyleBackColor = False
        '
        'btnCategorySave
        '
        Me.btnCategorySave.BackColor = System.Drawing.SystemColors.Control
        Me.btnCategorySave.Location = New System.Drawing.Point(200, 80)
        Me.btnCategorySave.Name = "btnCategorySave"
        Me.btnCategorySave.Size = New System.Drawing.Size(64, 27)
        Me.btnCategorySave.TabIndex = 4
        Me.btnCategorySave.Text = "Save"
        Me.btnCategorySave.UseVisualStyleBackColor = False
        '
        'Category
        '
        Me.Category.Location = New System.Drawing.Point(16, 48)
        Me.Category.MaxLength = 10
        Me.Category.Name = "Category"
        Me.Category.Size = New System.Drawing.Size(88, 23)
        Me.Category.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Category"
        '
        'DepartmentFrame
        '
        Me.DepartmentFrame.Controls.Add(Me.DeptTaxable)
        Me.DepartmentFrame.Controls.Add(Me.Label10)
        Me.DepartmentFrame.Controls.Add(Me.Label9)
        Me.DepartmentFrame.Controls.Add(Me.Label8)
        Me.DepartmentFrame.Controls.Add(Me.Label7)
        Me.DepartmentFrame.Controls.Add(Me.SalesGLAcct)
        Me.DepartmentFrame.Controls.Add(Me.CostGLAcct)
        Me.DepartmentFrame.Controls.Add(Me.InvGLAcct)
        Me.DepartmentFrame.Controls.Add(Me.Label6)
        Me.DepartmentFrame.Controls.Add(Me.Department)
        Me.DepartmentFrame.Controls.Add(Me.btnDepartmentCancel)
        Me.DepartmentFrame.Controls.Add(Me.btnDepartmentSave)
        Me.DepartmentFrame.Controls.Add(Me.DeptDescription)
        Me.DepartmentFrame.Controls.Add(Me.Label4)
        Me.DepartmentFrame.Location = New System.Drawing.Point(8, 32)
        Me.DepartmentFrame.Name = "DepartmentFrame"
        Me.DepartmentFrame.Size = New System.Drawing.Size(696, 112)
        Me.DepartmentFrame.TabIndex = 1
        Me.DepartmentFrame.TabStop = False
        Me.DepartmentFrame.Text = "Edit Department"
        Me.DepartmentFrame.Visible = False
        '
        'DeptTaxable
        '
        Me.DeptTaxable.FormattingEnabled = True
        Me.DeptTaxable.Items.AddRange(New Object() {"Non-Taxable", "Sales Tax 1", "Sales Tax 2", "Sales Tax 1 & 2", "Compound Taxes"})
        Me.DeptTaxable.Location = New System.Drawing.Point(560, 48)
        Me.DeptTaxable.Name = "DeptTaxable"
        Me.DeptTaxable.Size = New System.Drawing.Size(121, 24)
        Me.DeptTaxable.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(560, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Taxable"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(488, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 34)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Sales" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G/L Acct"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(408, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 34)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Cost" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G/L Acct"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(328, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 34)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Inventory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G/L Acct"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SalesGLAcct
        '
        Me.SalesGLAcct.Location = New System.Drawing.Point(488, 48)
        Me.SalesGLAcct.MaxLength = 4
        Me.SalesGLAcct.Name = "SalesGLAcct"
        Me.SalesGLAcct.Size = New System.Drawing.Size(64, 23)
        Me.SalesGLAcct.TabIndex = 10
        Me.SalesGLAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CostGLAcct
        '
        Me.CostGLAcct.Location = New System.Drawing.Point(408, 48)
        Me.CostGLAcct.MaxLength = 4
        Me.CostGLAcct.Name = "CostGLAcct"
        Me.CostGLAcct.Size = New System.Drawing.Size(64, 23)
        Me.CostGLAcct.TabIndex = 9
        Me.CostGLAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InvGLAcct
        '
        Me.InvGLAcct.Location = New System.Drawing.Point(328, 48)
        Me.InvGLAcct.MaxLength = 4
        Me.InvGLAcct.Name = "InvGLAcct"
        Me.InvGLAcct.Size = New System.Drawing.Size(64, 23)
        Me.InvGLAcct.TabIndex = 8
        Me.InvGLAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Department"
        '
        'Department
        '
        Me.Department.Location = New System.Drawing.Point(8, 48)
        Me.Department.MaxLength = 8
        Me.Department.Name = "Department"
        Me.Department.Size = New System.Drawing.Size(88, 23)
        Me.Department.TabIndex = 6
        '
        'btnDepartmentCancel
        '
        Me.btnDepartmentCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnDepartmentCancel.Location = New System.Drawing.Point(488, 80)
        Me.btnDepartmentCancel.Name = "btnDepartmentCancel"
        Me.btnDepartmentCancel.Size = New System.Drawing.Size(64, 27)
        Me.btnDepartmentCancel.TabIndex = 13
        Me.btnDepartmentCancel.Text = "Cancel"
        Me.btnDepartmentCancel.UseVisualStyleBackColor = False
        '
        'btnDepartmentSave
        '
        Me.btnDepartmentSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnDepartmentSave.Location = New System.Drawing.Point(408, 80)
        Me.btnDepartmentSave.Name = "btnDepartmentSave"
        Me.btnDepartmentSave.Size = New System.Drawing.Size(64, 27)
        Me.btnDepartmentSave.TabIndex = 12
        Me.btnDepartmentSave.Text = "Save"
        Me.btnDepartmentSave.UseVisualStyleBackColor = False
        '
        'DeptDescription
        '
        Me.DeptDescription.Location = New System.Drawing.Point(112, 48)
        Me.DeptDescription.MaxLength = 30
        Me.DeptDescription.Name = "DeptDescription"
        Me.DeptDescription.Size = New System.Drawing.Size(200, 23)
        Me.DeptDescription.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(112, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Description"
        '
        'StyleFrame
        '
        Me.StyleFrame.Controls.Add(Me.oStyle)
        Me.StyleFrame.Controls.Add(Me.btnStyleCancel)
        Me.StyleFrame.Controls.Add(Me.btnStyleSave)
        Me.StyleFrame.Controls.Add(Me.Style)
        Me.StyleFrame.Controls.Add(Me.Label3)
        Me.StyleFrame.Location = New System.Drawing.Point(512, 352)
        Me.StyleFrame.Name = "StyleFrame"
        Me.StyleFrame.Size = New System.Drawing.Size(232, 112)
        Me.StyleFrame.TabIndex = 9
        Me.StyleFrame.TabStop = False
        Me.StyleFrame.Text = "Edit Style"
        Me.StyleFrame.Visible = False
        '
        'oStyle
        '
        Me.oStyle.AutoSize = True
        Me.oStyle.Location = New System.Drawing.Point(32, 80)
        Me.oStyle.Name = "oStyle"
        Me.oStyle.Size = New System.Drawing.Size(59, 17)
        Me.oStyle.TabIndex = 5
        Me.oStyle.Text = "Label13"
        Me.oStyle.Visible = False
        '
        'btnStyleCancel
        '
        Me.btnStyleCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnStyleCancel.Location = New System.Drawing.Point(152, 64)
        Me.btnStyleCancel.Name = "btnStyleCancel"
        Me.btnStyleCancel.Size = New System.Drawing.Size(64, 27)
        Me.btnStyleCancel.TabIndex = 3
        Me.btnStyleCancel.Text = "Cancel"
        Me.btnStyleCancel.UseVisualStyleBackColor = False
        '
        'btnStyleSave
        '
        Me.btnStyleSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnStyleSave.Location = New System.Drawing.Point(152, 32)
        Me.btnStyleSave.Name = "btnStyleSave"
        Me.btnStyleSave.Size = New System.Drawing.Size(64, 27)
        Me.btnStyleSave.TabIndex = 2
        Me.btnStyleSave.Text = "Save"
        Me.btnStyleSave.UseVisualStyleBackColor = False
        '
        'Style
        '
        Me.Style.Location = New System.Drawing.Point(16, 48)
        Me.Style.MaxLength = 10
        Me.Style.Name = "Style"
        Me.Style.Size = New System.Drawing.Size(120, 23)
        Me.Style.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Style"
        '
        'StyleGrid
        '
        Me.StyleGrid.DataSource = Me.InvStyleBindingSource
        Appearance583.BackColor = System.Drawing.SystemColors.Window
        Appearance583.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StyleGrid.DisplayLayout.Appearance = Appearance583
        Me.StyleGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn285.Header.VisiblePosition = 0
        UltraGridColumn285.Width = 117
        UltraGridColumn286.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn286.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance584.TextHAlignAsString = "Center"
        UltraGridColumn286.Header.Appearance = Appearance584
        UltraGridColumn286.Header.VisiblePosition = 1
        UltraGridColumn286.Hidden = True
        UltraGridColumn286.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn287.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn287.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance585.TextHAlignAsString = "Center"
        UltraGridColumn287.CellButtonAppearance = Appearance585
        UltraGridColumn287.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance586.TextHAlignAsString = "Center"
        UltraGridColumn287.Header.Appearance = Appearance586
        UltraGridColumn287.Header.Caption = ""
        UltraGridColumn287.Header.VisiblePosition = 2
        UltraGridColumn287.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn287.NullText = "Edit"
        UltraGridColumn287.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn287.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn287.Width = 48
        UltraGridColumn288.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn288.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance587.TextHAlignAsString = "Center"
        UltraGridColumn288.CellButtonAppearance = Appearance587
        UltraGridColumn288.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance588.TextHAlignAsString = "Center"
        UltraGridColumn288.Header.Appearance = Appearance588
        UltraGridColumn288.Header.Caption = ""
        UltraGridColumn288.Header.VisiblePosition = 3
        UltraGridColumn288.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn288.NullText = "Delete"
        UltraGridColumn288.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn288.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn288.Width = 56
        UltraGridBand45.Columns.AddRange(New Object() {UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288})
        UltraGridBand45.MaxRows = 6
        Me.StyleGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand45)
        Me.StyleGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.StyleGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StyleGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance589.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance589.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance589.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance589.BorderColor = System.Drawing.SystemColors.Window
        Me.StyleGrid.DisplayLayout.GroupByBox.Appearance = Appearance589
        Appearance590.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StyleGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance590
        Me.StyleGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.StyleGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance591.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance591.BackColor2 = System.Drawing.SystemColors.Control
        Appearance591.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance591.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StyleGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance591
        Me.StyleGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StyleGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance592.BackColor = System.Drawing.SystemColors.Window
        Appearance592.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StyleGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance592
    End Sub

End Class

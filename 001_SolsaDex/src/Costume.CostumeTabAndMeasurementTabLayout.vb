Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinEditors
Imports Chilkat

Partial Public Class Costume
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VendorList", -1)
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeVendor")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClMeasurements", -1)
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bust")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hips")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Waist")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inseam")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Girth")
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Update", 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SStatus", 1)
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'Price6
        '
        Me.Price6.Location = New System.Drawing.Point(208, 408)
        Me.Price6.MaxLength = 6
        Me.Price6.Name = "Price6"
        Me.Price6.Size = New System.Drawing.Size(56, 22)
        Me.Price6.TabIndex = 35
        Me.Price6.Text = "0.00"
        Me.Price6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost6
        '
        Me.Cost6.Location = New System.Drawing.Point(136, 408)
        Me.Cost6.MaxLength = 6
        Me.Cost6.Name = "Cost6"
        Me.Cost6.Size = New System.Drawing.Size(56, 22)
        Me.Cost6.TabIndex = 34
        Me.Cost6.Text = "0.00"
        Me.Cost6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize6
        '
        Me.MaxSize6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize6.FormattingEnabled = True
        Me.MaxSize6.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize6.Location = New System.Drawing.Point(8, 408)
        Me.MaxSize6.Name = "MaxSize6"
        Me.MaxSize6.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize6.TabIndex = 33
        '
        'Price5
        '
        Me.Price5.Location = New System.Drawing.Point(208, 376)
        Me.Price5.MaxLength = 6
        Me.Price5.Name = "Price5"
        Me.Price5.Size = New System.Drawing.Size(56, 22)
        Me.Price5.TabIndex = 32
        Me.Price5.Text = "0.00"
        Me.Price5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost5
        '
        Me.Cost5.Location = New System.Drawing.Point(136, 376)
        Me.Cost5.MaxLength = 6
        Me.Cost5.Name = "Cost5"
        Me.Cost5.Size = New System.Drawing.Size(56, 22)
        Me.Cost5.TabIndex = 31
        Me.Cost5.Text = "0.00"
        Me.Cost5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize5
        '
        Me.MaxSize5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize5.FormattingEnabled = True
        Me.MaxSize5.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize5.Location = New System.Drawing.Point(8, 376)
        Me.MaxSize5.Name = "MaxSize5"
        Me.MaxSize5.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize5.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(168, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(158, 16)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "* - indicates required field"
        '
        'btnCostumeCancel
        '
        Me.btnCostumeCancel.Location = New System.Drawing.Point(256, 464)
        Me.btnCostumeCancel.Name = "btnCostumeCancel"
        Me.btnCostumeCancel.Size = New System.Drawing.Size(75, 26)
        Me.btnCostumeCancel.TabIndex = 40
        Me.btnCostumeCancel.Text = "Cancel"
        Me.btnCostumeCancel.UseVisualStyleBackColor = True
        '
        'btnCostumeSave
        '
        Me.btnCostumeSave.Location = New System.Drawing.Point(176, 464)
        Me.btnCostumeSave.Name = "btnCostumeSave"
        Me.btnCostumeSave.Size = New System.Drawing.Size(75, 26)
        Me.btnCostumeSave.TabIndex = 39
        Me.btnCostumeSave.Text = "Save"
        Me.btnCostumeSave.UseVisualStyleBackColor = True
        '
        'Price4
        '
        Me.Price4.Location = New System.Drawing.Point(208, 344)
        Me.Price4.MaxLength = 6
        Me.Price4.Name = "Price4"
        Me.Price4.Size = New System.Drawing.Size(56, 22)
        Me.Price4.TabIndex = 29
        Me.Price4.Text = "0.00"
        Me.Price4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost4
        '
        Me.Cost4.Location = New System.Drawing.Point(136, 344)
        Me.Cost4.MaxLength = 6
        Me.Cost4.Name = "Cost4"
        Me.Cost4.Size = New System.Drawing.Size(56, 22)
        Me.Cost4.TabIndex = 28
        Me.Cost4.Text = "0.00"
        Me.Cost4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize4
        '
        Me.MaxSize4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize4.FormattingEnabled = True
        Me.MaxSize4.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize4.Location = New System.Drawing.Point(8, 344)
        Me.MaxSize4.Name = "MaxSize4"
        Me.MaxSize4.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize4.TabIndex = 27
        '
        'Price3
        '
        Me.Price3.Location = New System.Drawing.Point(208, 312)
        Me.Price3.MaxLength = 6
        Me.Price3.Name = "Price3"
        Me.Price3.Size = New System.Drawing.Size(56, 22)
        Me.Price3.TabIndex = 26
        Me.Price3.Text = "0.00"
        Me.Price3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost3
        '
        Me.Cost3.Location = New System.Drawing.Point(136, 312)
        Me.Cost3.MaxLength = 6
        Me.Cost3.Name = "Cost3"
        Me.Cost3.Size = New System.Drawing.Size(56, 22)
        Me.Cost3.TabIndex = 25
        Me.Cost3.Text = "0.00"
        Me.Cost3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize3
        '
        Me.MaxSize3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize3.FormattingEnabled = True
        Me.MaxSize3.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize3.Location = New System.Drawing.Point(8, 312)
        Me.MaxSize3.Name = "MaxSize3"
        Me.MaxSize3.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize3.TabIndex = 24
        '
        'Price2
        '
        Me.Price2.Location = New System.Drawing.Point(208, 280)
        Me.Price2.MaxLength = 6
        Me.Price2.Name = "Price2"
        Me.Price2.Size = New System.Drawing.Size(56, 22)
        Me.Price2.TabIndex = 23
        Me.Price2.Text = "0.00"
        Me.Price2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost2
        '
        Me.Cost2.Location = New System.Drawing.Point(136, 280)
        Me.Cost2.MaxLength = 6
        Me.Cost2.Name = "Cost2"
        Me.Cost2.Size = New System.Drawing.Size(56, 22)
        Me.Cost2.TabIndex = 22
        Me.Cost2.Text = "0.00"
        Me.Cost2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize2
        '
        Me.MaxSize2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize2.FormattingEnabled = True
        Me.MaxSize2.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize2.Location = New System.Drawing.Point(8, 280)
        Me.MaxSize2.Name = "MaxSize2"
        Me.MaxSize2.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize2.TabIndex = 21
        '
        'Price1
        '
        Me.Price1.Location = New System.Drawing.Point(208, 248)
        Me.Price1.MaxLength = 6
        Me.Price1.Name = "Price1"
        Me.Price1.Size = New System.Drawing.Size(56, 22)
        Me.Price1.TabIndex = 20
        Me.Price1.Text = "0.00"
        Me.Price1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cost1
        '
        Me.Cost1.Location = New System.Drawing.Point(136, 248)
        Me.Cost1.MaxLength = 6
        Me.Cost1.Name = "Cost1"
        Me.Cost1.Size = New System.Drawing.Size(56, 22)
        Me.Cost1.TabIndex = 19
        Me.Cost1.Text = "0.00"
        Me.Cost1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxSize1
        '
        Me.MaxSize1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MaxSize1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.MaxSize1.FormattingEnabled = True
        Me.MaxSize1.Items.AddRange(New Object() {"NoSiz", "Accessory"})
        Me.MaxSize1.Location = New System.Drawing.Point(8, 248)
        Me.MaxSize1.Name = "MaxSize1"
        Me.MaxSize1.Size = New System.Drawing.Size(112, 24)
        Me.MaxSize1.TabIndex = 18
        '
        'Quantity
        '
        Me.Quantity.Location = New System.Drawing.Point(280, 192)
        Me.Quantity.MaxLength = 5
        Me.Quantity.Name = "Quantity"
        Me.Quantity.Size = New System.Drawing.Size(48, 22)
        Me.Quantity.TabIndex = 17
        Me.Quantity.Text = "1"
        Me.Quantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CostumeFor
        '
        Me.CostumeFor.FormattingEnabled = True
        Me.CostumeFor.Items.AddRange(New Object() {"Girls and Boys", "Girls Only", "Boys Only"})
        Me.CostumeFor.Location = New System.Drawing.Point(160, 192)
        Me.CostumeFor.Name = "CostumeFor"
        Me.CostumeFor.Size = New System.Drawing.Size(112, 24)
        Me.CostumeFor.TabIndex = 16
        '
        'SizeTbl
        '
        Me.SizeTbl.FormattingEnabled = True
        Me.SizeTbl.Items.AddRange(New Object() {"Accessory", "Number Size Chart", "Letter Size Chart", "Boy's Size Chart"})
        Me.SizeTbl.Location = New System.Drawing.Point(8, 192)
        Me.SizeTbl.Name = "SizeTbl"
        Me.SizeTbl.Size = New System.Drawing.Size(144, 24)
        Me.SizeTbl.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(208, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Price *"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(136, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Cost *"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Maximum Size"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(280, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Qty"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(160, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Assign To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Size Table"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CostumeName
        '
        Me.CostumeName.Location = New System.Drawing.Point(8, 40)
        Me.CostumeName.MaxLength = 40
        Me.CostumeName.Name = "CostumeName"
        Me.CostumeName.Size = New System.Drawing.Size(320, 22)
        Me.CostumeName.TabIndex = 10
        '
        'CColor
        '
        Me.CColor.Location = New System.Drawing.Point(208, 96)
        Me.CColor.MaxLength = 10
        Me.CColor.Name = "CColor"
        Me.CColor.Size = New System.Drawing.Size(120, 22)
        Me.CColor.TabIndex = 13
        '
        'CatalogNo
        '
        Me.CatalogNo.Location = New System.Drawing.Point(88, 96)
        Me.CatalogNo.MaxLength = 10
        Me.CatalogNo.Name = "CatalogNo"
        Me.CatalogNo.Size = New System.Drawing.Size(112, 22)
        Me.CatalogNo.TabIndex = 12
        '
        'PageNo
        '
        Me.PageNo.Location = New System.Drawing.Point(8, 96)
        Me.PageNo.MaxLength = 5
        Me.PageNo.Name = "PageNo"
        Me.PageNo.Size = New System.Drawing.Size(64, 22)
        Me.PageNo.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Costume Name *"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(208, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Costume Color *"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(88, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Catalog No. *"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Page No.*"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AllowDuplicate
        '
        Me.AllowDuplicate.Location = New System.Drawing.Point(8, 128)
        Me.AllowDuplicate.Name = "AllowDuplicate"
        Me.AllowDuplicate.Size = New System.Drawing.Size(280, 48)
        Me.AllowDuplicate.TabIndex = 14
        Me.AllowDuplicate.Text = "More than one costume / accessory may " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "be ordered per student"
        Me.AllowDuplicate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AllowDuplicate.UseVisualStyleBackColor = True
        '
        'btnCostumeNew
        '
        Me.btnCostumeNew.Location = New System.Drawing.Point(288, 200)
        Me.btnCostumeNew.Name = "btnCostumeNew"
        Me.btnCostumeNew.Size = New System.Drawing.Size(104, 26)
        Me.btnCostumeNew.TabIndex = 2
        Me.btnCostumeNew.Text = "New Costume"
        Me.btnCostumeNew.UseVisualStyleBackColor = True
        '
        'CostumeVendorGrid
        '
        Me.CostumeVendorGrid.DataSource = Me.VendorListBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.CostumeVendorGrid.DisplayLayout.Appearance = Appearance2
        Me.CostumeVendorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn30.Header.VisiblePosition = 0
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance1.TextHAlignAsString = "Center"
        UltraGridColumn31.Header.Appearance = Appearance1
        UltraGridColumn31.Header.Caption = "Costume Vendor Name"
        UltraGridColumn31.Header.VisiblePosition = 1
        UltraGridColumn31.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(249, 0)
        UltraGridColumn31.Width = 200
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn32.Header.VisiblePosition = 2
        UltraGridColumn32.Hidden = True
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn30, UltraGridColumn31, UltraGridColumn32})
        UltraGridBand2.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand2.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.CostumeVendorGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.CostumeVendorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeVendorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.CostumeVendorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeVendorGrid.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeVendorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.CostumeVendorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeVendorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeVendorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.CostumeVendorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CostumeVendorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CostumeVendorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.CostumeVendorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.CostumeVendorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.CostumeVendorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.CostumeVendorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.CostumeVendorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.CostumeVendorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.CostumeVendorGrid.DisplayLayout.Override.CellAppearance = Appearance9
        Me.CostumeVendorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.CostumeVendorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeVendorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.CostumeVendorGrid.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.CostumeVendorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.CostumeVendorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.CostumeVendorGrid.DisplayLayout.Override.RowAppearance = Appearance12
        Me.CostumeVendorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CostumeVendorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.CostumeVendorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.CostumeVendorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CostumeVendorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CostumeVendorGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.CostumeVendorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostumeVendorGrid.Location = New System.Drawing.Point(8, 8)
        Me.CostumeVendorGrid.Name = "CostumeVendorGrid"
        Me.CostumeVendorGrid.Size = New System.Drawing.Size(264, 216)
        Me.CostumeVendorGrid.TabIndex = 0
        Me.CostumeVendorGrid.Text = "Costume Vendors"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ClFrame0)
        Me.TabPage3.Controls.Add(Me.MeasurementGrid)
        Me.TabPage3.Controls.Add(Me.ClassGrid)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(776, 507)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Enter Measurements"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ClFrame0
        '
        Me.ClFrame0.Controls.Add(Me.ClSortOpt0)
        Me.ClFrame0.Location = New System.Drawing.Point(176, 200)
        Me.ClFrame0.Name = "ClFrame0"
        Me.ClFrame0.Size = New System.Drawing.Size(424, 48)
        Me.ClFrame0.TabIndex = 2
        Me.ClFrame0.TabStop = False
        Me.ClFrame0.Text = "List Classes By"
        '
        'ClSortOpt0
        '
        Me.ClSortOpt0.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt0.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Class"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Day / Class"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Day / Time"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Key"
        Me.ClSortOpt0.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.ClSortOpt0.ItemSpacingHorizontal = 8
        Me.ClSortOpt0.Location = New System.Drawing.Point(24, 16)
        Me.ClSortOpt0.Name = "ClSortOpt0"
        Me.ClSortOpt0.Size = New System.Drawing.Size(376, 24)
        Me.ClSortOpt0.TabIndex = 0
        '
        'MeasurementGrid
        '
        Me.MeasurementGrid.DataSource = Me.ClMeasurementsBindingSource
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.MeasurementGrid.DisplayLayout.Appearance = Appearance20
        Me.MeasurementGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn33.Header.VisiblePosition = 0
        UltraGridColumn33.Hidden = True
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn34.Header.Appearance = Appearance18
        UltraGridColumn34.Header.Caption = "Student Name"
        UltraGridColumn34.Header.VisiblePosition = 2
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.Width = 148
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn35.Header.Appearance = Appearance19
        UltraGridColumn35.Header.VisiblePosition = 3
        UltraGridColumn35.Hidden = True
        UltraGridColumn35.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn37.CellAppearance = Appearance16
        UltraGridColumn37.Format = "#0.00"
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance17
        UltraGridColumn37.Header.VisiblePosition = 5
        UltraGridColumn37.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance14.TextHAlignAsString = "Right"
        UltraGridColumn38.CellAppearance = Appearance14
        UltraGridColumn38.Format = "#0.00"
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance15
        UltraGridColumn38.Header.VisiblePosition = 7
        UltraGridColumn38.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance77.TextHAlignAsString = "Right"
        UltraGridColumn39.CellAppearance = Appearance77
        UltraGridColumn39.Format = "#0.00"
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance78
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance79.TextHAlignAsString = "Right"
        UltraGridColumn36.CellAppearance = Appearance79
        UltraGridColumn36.Format = "#0.00"
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn36.Header.Appearance = Appearance76
        UltraGridColumn36.Header.VisiblePosition = 8
        UltraGridColumn36.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Appearance80.TextHAlignAsString = "Right"
        UltraGridColumn40.CellAppearance = Appearance80
        UltraGridColumn40.Format = "#0.00"
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance81
        UltraGridColumn40.Header.VisiblePosition = 9
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn10.CellButtonAppearance = Appearance58
        UltraGridColumn10.Header.Caption = ""
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn10.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn10.NullText = "Update"
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn10.Width = 60
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance59.TextVAlignAsString = "Middle"
        UltraGridColumn11.CellAppearance = Appearance59
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance60
        UltraGridColumn11.Header.Caption = "Status"
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 68
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn36, UltraGridColumn40, UltraGridColumn10, UltraGridColumn11})
        Me.MeasurementGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.MeasurementGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MeasurementGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.MeasurementGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance63.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.GroupByBox.Appearance = Appearance63
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MeasurementGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance64
        Me.MeasurementGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MeasurementGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance65.BackColor2 = System.Drawing.SystemColors.Control
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MeasurementGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance65
        Me.MeasurementGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MeasurementGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MeasurementGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.SystemColors.Highlight
        Appearance67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.MeasurementGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance67
        Me.MeasurementGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.MeasurementGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.MeasurementGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MeasurementGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.MeasurementGrid.DisplayLayout.Override.CellAppearance = Appearance69
        Me.MeasurementGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MeasurementGrid.DisplayLayout.Override.CellPadding = 0
        Appearance70.BackColor = System.Drawing.SystemColors.Control
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        Me.MeasurementGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance70
        Appearance71.TextHAlignAsString = "Left"
        Me.MeasurementGrid.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.MeasurementGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.MeasurementGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Me.MeasurementGrid.DisplayLayout.Override.RowAppearance = Appearance72
        Me.MeasurementGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MeasurementGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance73
        Me.MeasurementGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.MeasurementGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MeasurementGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MeasurementGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MeasurementGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeasurementGrid.Location = New System.Drawing.Point(96, 256)
        Me.MeasurementGrid.Name = "MeasurementGrid"
        Me.MeasurementGrid.Size = New System.Drawing.Size(576, 240)
        Me.MeasurementGrid.TabIndex = 1
        Me.MeasurementGrid.Text = "Student Measurements"
        '
        'ClMeasurementsBindingSource
        '
        Me.ClMeasurementsBindingSource.DataMember = "ClMeasurements"
        Me.ClMeasurementsBindingSource.DataSource = Me.DB_Class
        '
        'DB_Class
        '
        Me.DB_Class.DataSetName = "DB_Class"
        Me.DB_Class.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Appearance74.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance74
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class

Partial Class Costume
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("POReport", -1)
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Post")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAdded")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posted", 0)
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("POReport", -1)
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Post")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAdded")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posted", 0)
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn145Button As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PostCostume", 1)
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VendorList", -1)
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeVendor")
        Dim UltraGridColumn150Button As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PostVendor", 0)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48ClSortOpt2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance48ClassGrid As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraGridColumn121.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn121.Header.VisiblePosition = 5
        UltraGridColumn121.Hidden = True
        UltraGridColumn122.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn122.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance48.TextHAlignAsString = "Center"
        UltraGridColumn122.Header.Appearance = Appearance48
        UltraGridColumn122.Header.Caption = "Vendor Name"
        UltraGridColumn122.Header.VisiblePosition = 2
        UltraGridColumn122.Width = 176
        UltraGridColumn123.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn123.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn123.Header.Appearance = Appearance49
        UltraGridColumn123.Header.VisiblePosition = 0
        UltraGridColumn123.Hidden = True
        UltraGridColumn124.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn124.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn124.Header.Appearance = Appearance50
        UltraGridColumn124.Header.Caption = "Costume Name"
        UltraGridColumn124.Header.VisiblePosition = 3
        UltraGridColumn124.Width = 176
        UltraGridColumn125.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn125.Header.VisiblePosition = 6
        UltraGridColumn125.Hidden = True
        UltraGridColumn125.Width = 48
        UltraGridColumn126.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn126.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn126.Header.Appearance = Appearance51
        UltraGridColumn126.Header.VisiblePosition = 4
        UltraGridColumn126.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn126.Width = 72
        Appearance52.TextHAlignAsString = "Right"
        UltraGridColumn127.CellAppearance = Appearance52
        UltraGridColumn127.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn127.Header.Appearance = Appearance53
        UltraGridColumn127.Header.VisiblePosition = 7
        UltraGridColumn127.Width = 88
        UltraGridColumn128.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridColumn128.Header.VisiblePosition = 8
        UltraGridColumn128.Hidden = True
        UltraGridColumn141.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn141.CellAppearance = Appearance79
        UltraGridColumn141.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn141.Header.Appearance = Appearance80
        UltraGridColumn141.Header.VisiblePosition = 1
        UltraGridColumn141.NullText = ""
        UltraGridColumn141.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn141.Width = 56
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn141})
        UltraGridBand13.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand13.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand13.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.POCostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.POCostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.POCostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.POCostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance63.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.POCostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance63
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.POCostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance64
        Me.POCostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.POCostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance65.BackColor2 = System.Drawing.SystemColors.Control
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        Me.POCostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance65
        Me.POCostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.POCostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.POCostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.SystemColors.Highlight
        Appearance67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.POCostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance67
        Me.POCostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.POCostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.POCostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.POCostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        Me.POCostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.POCostumeGrid.DisplayLayout.Override.CellAppearance = Appearance69
        Me.POCostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.POCostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance70.BackColor = System.Drawing.SystemColors.Control
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        Me.POCostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance70
        Appearance71.TextHAlignAsString = "Left"
        Me.POCostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.POCostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.POCostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Me.POCostumeGrid.DisplayLayout.Override.RowAppearance = Appearance72
        Me.POCostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.POCostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance73
        Me.POCostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.POCostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.POCostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.POCostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.POCostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POCostumeGrid.Location = New System.Drawing.Point(16, 8)
        Me.POCostumeGrid.Name = "POCostumeGrid"
        Me.POCostumeGrid.Size = New System.Drawing.Size(584, 216)
        Me.POCostumeGrid.TabIndex = 0
        Me.POCostumeGrid.Text = "Costume List"
        '
        'POReportBindingSource
        '
        Me.POReportBindingSource.DataMember = "POReport"
        Me.POReportBindingSource.DataSource = Me.DB_Costume
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.btnUpdateSizes2)
        Me.TabPage6.Controls.Add(Me.optPostCostumeDesc)
        Me.TabPage6.Controls.Add(Me.ChgDate)
        Me.TabPage6.Controls.Add(Me.lblPostAmount)
        Me.TabPage6.Controls.Add(Me.lblPostCount)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.PostTab)
        Me.TabPage6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(776, 507)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Post Costume Charges"
        '
        'btnUpdateSizes2
        '
        Me.btnUpdateSizes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdateSizes2.Location = New System.Drawing.Point(600, 321)
        Me.btnUpdateSizes2.Name = "btnUpdateSizes2"
        Me.btnUpdateSizes2.Size = New System.Drawing.Size(164, 47)
        Me.btnUpdateSizes2.TabIndex = 18
        Me.btnUpdateSizes2.Text = "Update Sizes for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Costumes Assigned"
        Me.btnUpdateSizes2.UseVisualStyleBackColor = False
        '
        'optPostCostumeDesc
        '
        Me.optPostCostumeDesc.FormattingEnabled = True
        Me.optPostCostumeDesc.Items.AddRange(New Object() {"Class, Day, Time", "Costume Name, Class, Day, Time"})
        Me.optPostCostumeDesc.Location = New System.Drawing.Point(88, 336)
        Me.optPostCostumeDesc.Name = "optPostCostumeDesc"
        Me.optPostCostumeDesc.Size = New System.Drawing.Size(216, 24)
        Me.optPostCostumeDesc.TabIndex = 17
        '
        'ChgDate
        '
        Me.ChgDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ChgDate.Location = New System.Drawing.Point(356, 337)
        Me.ChgDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ChgDate.Name = "ChgDate"
        Me.ChgDate.Size = New System.Drawing.Size(108, 22)
        Me.ChgDate.TabIndex = 16
        Me.ChgDate.TabStop = False
        Me.ChgDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'lblPostAmount
        '
        Me.lblPostAmount.BackColor = System.Drawing.SystemColors.Control
        Me.lblPostAmount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPostAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPostAmount.Location = New System.Drawing.Point(272, 416)
        Me.lblPostAmount.Name = "lblPostAmount"
        Me.lblPostAmount.Size = New System.Drawing.Size(56, 24)
        Me.lblPostAmount.TabIndex = 6
        Me.lblPostAmount.Text = "0.00"
        Me.lblPostAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPostCount
        '
        Me.lblPostCount.BackColor = System.Drawing.SystemColors.Control
        Me.lblPostCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPostCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPostCount.Location = New System.Drawing.Point(88, 416)
        Me.lblPostCount.Name = "lblPostCount"
        Me.lblPostCount.Size = New System.Drawing.Size(56, 24)
        Me.lblPostCount.TabIndex = 5
        Me.lblPostCount.Text = "0"
        Me.lblPostCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(272, 376)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(161, 32)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Amount of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Costume Charges Posted"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(88, 376)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(161, 32)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Number of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Costume Charges Posted"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(352, 320)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Costume Charge Date"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 320)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Select Costume Charge Description"
        '
        'PostTab
        '
        Me.PostTab.Controls.Add(Me.PostCostume)
        Me.PostTab.Controls.Add(Me.PostVendor)
        Me.PostTab.Controls.Add(Me.PostClass)
        Me.PostTab.Location = New System.Drawing.Point(16, 16)
        Me.PostTab.Name = "PostTab"
        Me.PostTab.SelectedIndex = 0
        Me.PostTab.Size = New System.Drawing.Size(624, 288)
        Me.PostTab.TabIndex = 0
        '
        'PostCostume
        '
        Me.PostCostume.Controls.Add(Me.PostCostumeGrid)
        Me.PostCostume.Location = New System.Drawing.Point(4, 25)
        Me.PostCostume.Name = "PostCostume"
        Me.PostCostume.Padding = New System.Windows.Forms.Padding(3)
        Me.PostCostume.Size = New System.Drawing.Size(616, 259)
        Me.PostCostume.TabIndex = 0
        Me.PostCostume.Text = "Post By Costume"
        Me.PostCostume.UseVisualStyleBackColor = True
        '
        'PostCostumeGrid
        '
        Me.PostCostumeGrid.DataSource = Me.POReportBindingSource
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Appearance74.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PostCostumeGrid.DisplayLayout.Appearance = Appearance74
        Me.PostCostumeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn142.Header.VisiblePosition = 5
        UltraGridColumn142.Hidden = True
        UltraGridColumn142.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn143.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn143.Header.Appearance = Appearance81
        UltraGridColumn143.Header.Caption = "Vendor Name"
        UltraGridColumn143.Header.VisiblePosition = 2
        UltraGridColumn143.Hidden = True
        UltraGridColumn143.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn143.Width = 176
        UltraGridColumn144.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance82.TextHAlignAsString = "Center"
        UltraGridColumn144.Header.Appearance = Appearance82
        UltraGridColumn144.Header.VisiblePosition = 0
        UltraGridColumn144.Hidden = True
        UltraGridColumn144.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn145.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance83.TextHAlignAsString = "Center"
        UltraGridColumn145.Header.Appearance = Appearance83
        UltraGridColumn145.Header.Caption = "Costume Name"
        UltraGridColumn145.Header.VisiblePosition = 3
        UltraGridColumn145.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn145.Width = 176
        UltraGridColumn146.Header.VisiblePosition = 6
        UltraGridColumn146.Hidden = True
        UltraGridColumn146.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn146.Width = 48
        UltraGridColumn147.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance84.TextHAlignAsString = "Center"
        UltraGridColumn147.Header.Appearance = Appearance84
        UltraGridColumn147.Header.VisiblePosition = 4
        UltraGridColumn147.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn147.Width = 80
        Appearance85.TextHAlignAsString = "Right"
        UltraGridColumn148.CellAppearance = Appearance85
        Appearance86.TextHAlignAsString = "Center"
        UltraGridColumn148.Header.Appearance = Appearance86
        UltraGridColumn148.Header.Caption = "Date Added"
        UltraGridColumn148.Header.VisiblePosition = 7
        UltraGridColumn148.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn148.Width = 88
        UltraGridColumn149.Header.VisiblePosition = 8
        UltraGridColumn149.Hidden = True
        UltraGridColumn149.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn150.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance87.TextHAlignAsString = "Center"
        UltraGridColumn150.CellAppearance = Appearance87
        Appearance88.TextHAlignAsString = "Center"
        UltraGridColumn150.Header.Appearance = Appearance88
        UltraGridColumn150.Header.VisiblePosition = 1
        UltraGridColumn150.NullText = ""
        UltraGridColumn150.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn150.Width = 56
        UltraGridColumn145Button.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn145Button.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn145Button.CellButtonAppearance = Appearance36
        UltraGridColumn145Button.Header.Caption = ""
        UltraGridColumn145Button.Header.VisiblePosition = 9
        UltraGridColumn145Button.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn145Button.NullText = "Post Costume"
        UltraGridColumn145Button.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn145Button.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn145Button.Width = 120
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn145Button})
        UltraGridBand14.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand14.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand14.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.PostCostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.PostCostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostCostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.PostCostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance37.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.PostCostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance37
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostCostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance38
        Me.PostCostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostCostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance39.BackColor2 = System.Drawing.SystemColors.Control
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostCostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance39
        Me.PostCostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PostCostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostCostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.SystemColors.Highlight
        Appearance41.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.PostCostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance41
        Me.PostCostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.PostCostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.PostCostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PostCostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Me.PostCostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance42
        Appearance43.BorderColor = System.Drawing.Color.Silver
        Appearance43.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PostCostumeGrid.DisplayLayout.Override.CellAppearance = Appearance43
        Me.PostCostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PostCostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance44.BackColor = System.Drawing.SystemColors.Control
        Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance44.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.BorderColor = System.Drawing.SystemColors.Window
        Me.PostCostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance44
        Appearance45.TextHAlignAsString = "Left"
        Me.PostCostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance45
        Me.PostCostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PostCostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Me.PostCostumeGrid.DisplayLayout.Override.RowAppearance = Appearance46
        Me.PostCostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PostCostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance47
        Me.PostCostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PostCostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PostCostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PostCostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PostCostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostCostumeGrid.Location = New System.Drawing.Point(8, 8)
        Me.PostCostumeGrid.Name = "PostCostumeGrid"
        Me.PostCostumeGrid.Size = New System.Drawing.Size(536, 240)
        Me.PostCostumeGrid.TabIndex = 1
        Me.PostCostumeGrid.Text = "Costume List"
        '
        'PostVendor
        '
        Me.PostVendor.Controls.Add(Me.PostVendorGrid)
        Me.PostVendor.Location = New System.Drawing.Point(4, 25)
        Me.PostVendor.Name = "PostVendor"
        Me.PostVendor.Padding = New System.Windows.Forms.Padding(3)
        Me.PostVendor.Size = New System.Drawing.Size(616, 259)
        Me.PostVendor.TabIndex = 1
        Me.PostVendor.Text = "Post By Vendor"
        Me.PostVendor.UseVisualStyleBackColor = True
        '
        'PostVendorGrid
        '
        Me.PostVendorGrid.DataSource = Me.VendorListBindingSource
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PostVendorGrid.DisplayLayout.Appearance = Appearance89
        Me.PostVendorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn151.Header.VisiblePosition = 0
        UltraGridColumn151.Hidden = True
        UltraGridColumn151.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn152.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn152.Header.Appearance = Appearance25
        UltraGridColumn152.Header.Caption = "Vendor Name"
        UltraGridColumn152.Header.VisiblePosition = 1
        UltraGridColumn152.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(237, 0)
        UltraGridColumn152.Width = 160
        UltraGridColumn153.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn153.Header.VisiblePosition = 2
        UltraGridColumn153.Hidden = True
        UltraGridColumn153.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn150Button.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn150Button.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn150Button.CellButtonAppearance = Appearance26
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn150Button.Header.Appearance = Appearance27
        UltraGridColumn150Button.Header.Caption = ""
        UltraGridColumn150Button.Header.VisiblePosition = 3
        UltraGridColumn150Button.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn150Button.NullText = "Post Vendor"
        UltraGridColumn150Button.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn150Button.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn150Button.Width = 116
        UltraGridBand15.Columns.AddRange(New Object() {UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn150Button})
        UltraGridBand15.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand15.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand15.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.PostVendorGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.PostVendorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostVendorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.PostVendorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.PostVendorGrid.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostVendorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.PostVendorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostVendorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostVendorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.PostVendorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PostVendorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostVendorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.PostVendorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.PostVendorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.PostVendorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.PostVendorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PostVendorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Me.PostVendorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PostVendorGrid.DisplayLayout.Override.CellAppearance = Appearance34
        Me.PostVendorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PostVendorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.PostVendorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        Appearance48ClSortOpt2.TextHAlignAsString = "Left"
        Me.PostVendorGrid.DisplayLayout.Override.HeaderAppearance = Appearance48ClSortOpt2
        Me.PostVendorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.PostVendorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Me.PostVendorGrid.DisplayLayout.Override.RowAppearance = Appearance90
        Me.PostVendorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PostVendorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance91
        Me.PostVendorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PostVendorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PostVendorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PostVendorGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PostVendorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostVendorGrid.Location = New System.Drawing.Point(8, 8)
        Me.PostVendorGrid.Name = "PostVendorGrid"
        Me.PostVendorGrid.Size = New System.Drawing.Size(376, 248)
        Me.PostVendorGrid.TabIndex = 1
        Me.PostVendorGrid.Text = "Vendor List"
        '
        'PostClass
        '
        Me.PostClass.Controls.Add(Me.GroupBox1)
        Me.PostClass.Controls.Add(Me.PostClassGrid)
        Me.PostClass.Location = New System.Drawing.Point(4, 25)
        Me.PostClass.Name = "PostClass"
        Me.PostClass.Size = New System.Drawing.Size(616, 259)
        Me.PostClass.TabIndex = 2
        Me.PostClass.Text = "Post By Class"
        Me.PostClass.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ClSortOpt2)
        Me.GroupBox1.Location = New System.Drawing.Point(96, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 48)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "List Classes By"
        '
        'ClSortOpt2
        '
        Me.ClSortOpt2.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt2.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem2.DataValue = 0
        ValueListItem2.DisplayText = "Class"
        ValueListItem3.DataValue = 1
        ValueListItem3.DisplayText = "Day / Class"
        ValueListItem4.DataValue = 2
        ValueListItem4.DisplayText = "Day / Time"
        ValueListItem5.DataValue = 3
        ValueListItem5.DisplayText = "Key"
        Me.ClSortOpt2.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        Me.ClSortOpt2.ItemSpacingHorizontal = 8
        Me.ClSortOpt2.Location = New System.Drawing.Point(24, 16)
        Me.ClSortOpt2.Name = "ClSortOpt2"
        Me.ClSortOpt2.Size = New System.Drawing.Size(376, 24)
        Me.ClSortOpt2.TabIndex = 0
        '
        'PostClassGrid
        '
        Me.PostClassGrid.DataSource = Me.ClassesBindingSource
        Appearance48ClassGrid.BackColor = System.Drawing.SystemColors.Window
        Appearance48ClassGrid.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PostClassGrid.DisplayLayout.Appearance = Appearance48ClassGrid
        Me.PostClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class

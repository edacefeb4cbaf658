Partial Class Inventory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VendorList", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Name")
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeVendor")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoToVendor", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inventory))
        '
        'DepartmentGrid
        '
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Appearance84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DepartmentGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance84
        Appearance85.BackColor = System.Drawing.SystemColors.Highlight
        Appearance85.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.DepartmentGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance85
        Me.DepartmentGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.DepartmentGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.DepartmentGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DepartmentGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Me.DepartmentGrid.DisplayLayout.Override.CardAreaAppearance = Appearance86
        Appearance87.BorderColor = System.Drawing.Color.Silver
        Appearance87.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.DepartmentGrid.DisplayLayout.Override.CellAppearance = Appearance87
        Me.DepartmentGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.DepartmentGrid.DisplayLayout.Override.CellPadding = 0
        Appearance88.BackColor = System.Drawing.SystemColors.Control
        Appearance88.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance88.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance88.BorderColor = System.Drawing.SystemColors.Window
        Me.DepartmentGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance88
        Appearance89.TextHAlignAsString = "Left"
        Me.DepartmentGrid.DisplayLayout.Override.HeaderAppearance = Appearance89
        Me.DepartmentGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.DepartmentGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Me.DepartmentGrid.DisplayLayout.Override.RowAppearance = Appearance90
        Me.DepartmentGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DepartmentGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance91
        Me.DepartmentGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.DepartmentGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.DepartmentGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.DepartmentGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.DepartmentGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepartmentGrid.Location = New System.Drawing.Point(8, 8)
        Me.DepartmentGrid.Name = "DepartmentGrid"
        Me.DepartmentGrid.Size = New System.Drawing.Size(600, 152)
        Me.DepartmentGrid.TabIndex = 0
        Me.DepartmentGrid.Text = "Departments"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.btnVendorNew)
        Me.TabPage5.Controls.Add(Me.VendorGrid)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(776, 507)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Vendor"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnVendorNew
        '
        Me.btnVendorNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnVendorNew.Location = New System.Drawing.Point(424, 32)
        Me.btnVendorNew.Name = "btnVendorNew"
        Me.btnVendorNew.Size = New System.Drawing.Size(96, 27)
        Me.btnVendorNew.TabIndex = 10
        Me.btnVendorNew.Text = "New Vendor"
        Me.btnVendorNew.UseVisualStyleBackColor = False
        '
        'VendorGrid
        '
        Me.VendorGrid.DataSource = Me.VendorListBindingSource
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Appearance92.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.VendorGrid.DisplayLayout.Appearance = Appearance92
        Me.VendorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance93.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance93
        UltraGridColumn7.Header.Caption = "Vendor Name"
        UltraGridColumn7.Header.VisiblePosition = 1
        UltraGridColumn7.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(322, 0)
        UltraGridColumn7.Width = 200
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn8.Header.VisiblePosition = 2
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn9.CellButtonAppearance = Appearance2
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance94.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance94
        UltraGridColumn9.Header.Caption = ""
        UltraGridColumn9.Header.VisiblePosition = 3
        UltraGridColumn9.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn9.NullText = "View"
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn9.Width = 60
        Band2.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Band2.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        Band2.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Band2.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.VendorGrid.DisplayLayout.BandsSerializer.Add(Band2)
        Me.VendorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.VendorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.VendorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance95.ForeColor = System.Drawing.SystemColors.GrayText
        Me.VendorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance95
        Me.VendorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.VendorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance96.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance96.BackColor2 = System.Drawing.SystemColors.Control
        Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance96.ForeColor = System.Drawing.SystemColors.GrayText
        Me.VendorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance96
        Me.VendorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.VendorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance97.BackColor = System.Drawing.SystemColors.Window
        Appearance97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VendorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance97
        Appearance98.BackColor = System.Drawing.SystemColors.Highlight
        Appearance98.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.VendorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance98
        Me.VendorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.VendorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.VendorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.VendorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance99
        Appearance100.BorderColor = System.Drawing.Color.Silver
        Appearance100.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.VendorGrid.DisplayLayout.Override.CellAppearance = Appearance100
        Me.VendorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.VendorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance101.BackColor = System.Drawing.SystemColors.Control
        Appearance101.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance101.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance101.BorderColor = System.Drawing.SystemColors.Window
        Me.VendorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance101
        Appearance102.TextHAlignAsString = "Left"
        Me.VendorGrid.DisplayLayout.Override.HeaderAppearance = Appearance102
        Me.VendorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.VendorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance103.BackColor = System.Drawing.SystemColors.Window
        Appearance103.BorderColor = System.Drawing.Color.Silver
        Me.VendorGrid.DisplayLayout.Override.RowAppearance = Appearance103
        Me.VendorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance104.BackColor = System.Drawing.SystemColors.ControlLight
        Me.VendorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance104
        Me.VendorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.VendorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.VendorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.VendorGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.VendorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VendorGrid.Location = New System.Drawing.Point(8, 8)
        Me.VendorGrid.Name = "VendorGrid"
        Me.VendorGrid.Size = New System.Drawing.Size(400, 384)
        Me.VendorGrid.TabIndex = 9
        Me.VendorGrid.Text = "Vendor List"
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
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 536)
        Me.btnMainMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 1
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'InvCategoryTableAdapter
        '
        Me.InvCategoryTableAdapter.ClearBeforeFill = True
        '
        'InvColorTableAdapter
        '
        Me.InvColorTableAdapter.ClearBeforeFill = True
        '
        'InvDepartmentTableAdapter
        '
        Me.InvDepartmentTableAdapter.ClearBeforeFill = True
        '
        'InvReceiptTableAdapter
        '
        Me.InvReceiptTableAdapter.ClearBeforeFill = True
        '
        'InvSizeTableAdapter
        '
        Me.InvSizeTableAdapter.ClearBeforeFill = True
        '
        'InvStyleTableAdapter
        '
        Me.InvStyleTableAdapter.ClearBeforeFill = True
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
        'VendorListTableAdapter
        '
        Me.VendorListTableAdapter.ClearBeforeFill = True
        '
        'Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.InventoryTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Inventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inventory"
        Me.InventoryTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.InventoryGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBaseINDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.RecIssueFrame.ResumeLayout(False)
        Me.RecIssueFrame.PerformLayout()
        CType(Me.RDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdTransGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.DateGroup.ResumeLayout(False)
        Me.DateGroup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.InventoryReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeptGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvDepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.CategoryFrame.ResumeLayout(False)
        Me.CategoryFrame.PerformLayout()
        Me.DepartmentFrame.ResumeLayout(False)
        Me.DepartmentFrame.PerformLayout()
        Me.StyleFrame.ResumeLayout(False)
        Me.StyleFrame.PerformLayout()
        CType(Me.StyleGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvStyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SizeFrame.ResumeLayout(False)
        Me.SizeFrame.PerformLayout()
        CType(Me.SizeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvSizeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ColorFrame.ResumeLayout(False)
        Me.ColorFrame.PerformLayout()
        CType(Me.ColorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvColorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

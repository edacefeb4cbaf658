Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AcctSource", -1)
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SourceID")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Source")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand42 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoom", -1)
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RoomID")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RoomName")
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctAlertGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance41.TextHAlignAsString = "Left"
        Me.AcctAlertGrid.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.AcctAlertGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctAlertGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Me.AcctAlertGrid.DisplayLayout.Override.RowAppearance = Appearance42
        Me.AcctAlertGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctAlertGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.AcctAlertGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AcctAlertGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctAlertGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctAlertGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctAlertGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctAlertGrid.Location = New System.Drawing.Point(56, 304)
        Me.AcctAlertGrid.Name = "AcctAlertGrid"
        Me.AcctAlertGrid.Size = New System.Drawing.Size(248, 160)
        Me.AcctAlertGrid.TabIndex = 31
        Me.AcctAlertGrid.Text = "Account Alert Code List"
        Me.AcctAlertBindingSource.DataMember = "AcctAlert"
        Me.AcctAlertBindingSource.DataSource = Me.DB_Setup
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Location = New System.Drawing.Point(292, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 24)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Account Defaults"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcctSourceGrid
        '
        Me.AcctSourceGrid.DataSource = Me.AcctSourceBindingSource
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctSourceGrid.DisplayLayout.Appearance = Appearance44
        Me.AcctSourceGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn29.Header.Appearance = Appearance45
        UltraGridColumn29.Header.VisiblePosition = 0
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn30.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn30.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn30.Header.Appearance = Appearance46
        UltraGridColumn30.Header.VisiblePosition = 2
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn31.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance48.TextHAlignAsString = "Center"
        UltraGridColumn31.Header.Appearance = Appearance48
        UltraGridColumn31.Header.VisiblePosition = 3
        UltraGridColumn31.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn31.Width = 117
        UltraGridColumn32.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn32.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn32.CellButtonAppearance = Appearance49
        UltraGridColumn32.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance50.TextHAlignAsString = "Center"
        UltraGridColumn32.Header.Appearance = Appearance50
        UltraGridColumn32.Header.Caption = ""
        UltraGridColumn32.Header.VisiblePosition = 4
        UltraGridColumn32.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn32.NullText = "Edit"
        UltraGridColumn32.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn32.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn32.Width = 43
        UltraGridColumn33.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn33.CellButtonAppearance = Appearance47
        UltraGridColumn33.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance51
        UltraGridColumn33.Header.Caption = ""
        UltraGridColumn33.Header.VisiblePosition = 1
        UltraGridColumn33.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn33.NullText = "Delete"
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn33.Width = 69
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33})
        UltraGridBand11.MaxRows = 6
        Me.AcctSourceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.AcctSourceGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctSourceGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctSourceGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance52.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctSourceGrid.DisplayLayout.GroupByBox.Appearance = Appearance52
        Appearance53.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctSourceGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance53
        Me.AcctSourceGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctSourceGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance54.BackColor2 = System.Drawing.SystemColors.Control
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctSourceGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance54
        Me.AcctSourceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctSourceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctSourceGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.SystemColors.Highlight
        Appearance56.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctSourceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance56
        Me.AcctSourceGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctSourceGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AcctSourceGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctSourceGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Me.AcctSourceGrid.DisplayLayout.Override.CardAreaAppearance = Appearance57
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Appearance58.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctSourceGrid.DisplayLayout.Override.CellAppearance = Appearance58
        Me.AcctSourceGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AcctSourceGrid.DisplayLayout.Override.CellPadding = 0
        Appearance59.BackColor = System.Drawing.SystemColors.Control
        Appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance59.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance59.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctSourceGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance59
        Appearance60.TextHAlignAsString = "Left"
        Me.AcctSourceGrid.DisplayLayout.Override.HeaderAppearance = Appearance60
        Me.AcctSourceGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctSourceGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Me.AcctSourceGrid.DisplayLayout.Override.RowAppearance = Appearance61
        Me.AcctSourceGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance62.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctSourceGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance62
        Me.AcctSourceGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AcctSourceGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctSourceGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctSourceGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctSourceGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctSourceGrid.Location = New System.Drawing.Point(440, 304)
        Me.AcctSourceGrid.Name = "AcctSourceGrid"
        Me.AcctSourceGrid.Size = New System.Drawing.Size(248, 160)
        Me.AcctSourceGrid.TabIndex = 32
        Me.AcctSourceGrid.Text = "Account Source Code LIst"
        Me.AcctSourceBindingSource.DataMember = "AcctSource"
        Me.AcctSourceBindingSource.DataSource = Me.DB_Setup
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.GroupBox8)
        Me.TabPage26.Controls.Add(Me.GroupBox7)
        Me.TabPage26.Controls.Add(Me.GroupBox6)
        Me.TabPage26.Controls.Add(Me.GroupBox5)
        Me.TabPage26.Controls.Add(Me.GroupBox4)
        Me.TabPage26.Controls.Add(Me.GroupBox3)
        Me.TabPage26.Controls.Add(Me.Label23)
        Me.TabPage26.Location = New System.Drawing.Point(4, 25)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(752, 467)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "School Defaults"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.StmtTitle)
        Me.GroupBox8.Controls.Add(Me.StmtTypeList)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.StmtSNames)
        Me.GroupBox8.Controls.Add(Me.StmtFmtList)
        Me.GroupBox8.Location = New System.Drawing.Point(160, 344)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(432, 120)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Account Statements"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(104, 24)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Statement Title"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StmtTitle
        '
        Me.StmtTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "StmtTitle", True))
        Me.StmtTitle.Location = New System.Drawing.Point(128, 24)
        Me.StmtTitle.MaxLength = 100
        Me.StmtTitle.Name = "StmtTitle"
        Me.StmtTitle.Size = New System.Drawing.Size(296, 23)
        Me.StmtTitle.TabIndex = 0
        '
        'StmtTypeList
        '
        Me.StmtTypeList.FormattingEnabled = True
        Me.StmtTypeList.Items.AddRange(New Object() {"All Charges and Payments", "Open Charges and Payments", "Open Charges Only"})
        Me.StmtTypeList.Location = New System.Drawing.Point(128, 88)
        Me.StmtTypeList.Name = "StmtTypeList"
        Me.StmtTypeList.Size = New System.Drawing.Size(216, 24)
        Me.StmtTypeList.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 88)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 24)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Statement Type"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 24)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Statement Format"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StmtSNames
        '
        Me.StmtSNames.Location = New System.Drawing.Point(352, 56)
        Me.StmtSNames.Name = "StmtSNames"
        Me.StmtSNames.Size = New System.Drawing.Size(80, 56)
        Me.StmtSNames.TabIndex = 2
        Me.StmtSNames.Text = "Include Student Names"
        Me.StmtSNames.UseVisualStyleBackColor = True
        '
        'StmtFmtList
        '
        Me.StmtFmtList.FormattingEnabled = True
        Me.StmtFmtList.Items.AddRange(New Object() {"Running Balance", "Item Balance"})
        Me.StmtFmtList.Location = New System.Drawing.Point(128, 56)
        Me.StmtFmtList.Name = "StmtFmtList"
        Me.StmtFmtList.Size = New System.Drawing.Size(216, 24)
        Me.StmtFmtList.TabIndex = 1
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkHideAcct)
        Me.GroupBox7.Location = New System.Drawing.Point(160, 304)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(432, 40)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Display Account / Student Count"
        '
        'chkHideAcct
        '
        Me.chkHideAcct.Location = New System.Drawing.Point(8, 16)
        Me.chkHideAcct.Name = "chkHideAcct"
        Me.chkHideAcct.Size = New System.Drawing.Size(346, 21)
        Me.chkHideAcct.TabIndex = 0
        Me.chkHideAcct.Text = "Hide Number of Accounts and Number of Students"
        Me.chkHideAcct.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkBalFwd)
        Me.GroupBox6.Location = New System.Drawing.Point(160, 248)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Balance Forward Accounting"
        '
        'chkBalFwd
        '
        Me.chkBalFwd.Location = New System.Drawing.Point(8, 16)
        Me.chkBalFwd.Name = "chkBalFwd"
        Me.chkBalFwd.Size = New System.Drawing.Size(399, 38)
        Me.chkBalFwd.TabIndex = 0
        Me.chkBalFwd.Text = "Automatically apply payments to open charges (oldest first)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "until the payment balance is zero or no charges ar" & _
            "e left"
        Me.chkBalFwd.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LateChgAmt)
        Me.GroupBox5.Controls.Add(Me.LateChgType)
        Me.GroupBox5.Location = New System.Drawing.Point(160, 192)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Late Charge Method"
        '
        'LateChgAmt
        '
        Me.LateChgAmt.Location = New System.Drawing.Point(264, 24)
        Me.LateChgAmt.MaxLength = 8
        Me.LateChgAmt.Name = "LateChgAmt"
        Me.LateChgAmt.Size = New System.Drawing.Size(96, 23)
        Me.LateChgAmt.TabIndex = 2
        Me.LateChgAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LateChgType
        '
        Me.LateChgType.FormattingEnabled = True
        Me.LateChgType.Items.AddRange(New Object() {"Amount", "Percent"})
        Me.LateChgType.Location = New System.Drawing.Point(120, 24)
        Me.LateChgType.Name = "LateChgType"
        Me.LateChgType.Size = New System.Drawing.Size(121, 24)
        Me.LateChgType.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DiscAmount)
        Me.GroupBox4.Controls.Add(Me.DiscType)
        Me.GroupBox4.Location = New System.Drawing.Point(160, 136)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(432, 56)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Discount Method"
        '
        'DiscAmount
        '
        Me.DiscAmount.Location = New System.Drawing.Point(264, 24)
        Me.DiscAmount.MaxLength = 8
        Me.DiscAmount.Name = "DiscAmount"
        Me.DiscAmount.Size = New System.Drawing.Size(96, 23)
        Me.DiscAmount.TabIndex = 1
        Me.DiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DiscType
        '
        Me.DiscType.FormattingEnabled = True
        Me.DiscType.Items.AddRange(New Object() {"Amount", "Percent"})
        Me.DiscType.Location = New System.Drawing.Point(120, 24)
        Me.DiscType.Name = "DiscType"
        Me.DiscType.Size = New System.Drawing.Size(121, 24)
        Me.DiscType.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RegStu06)
        Me.GroupBox3.Controls.Add(Me.RegStu05)
        Me.GroupBox3.Controls.Add(Me.RegStu04)
        Me.GroupBox3.Controls.Add(Me.RegStu03)
        Me.GroupBox3.Controls.Add(Me.RegStu02)
        Me.GroupBox3.Controls.Add(Me.RegStu01)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Location = New System.Drawing.Point(160, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 80)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Registration Charge"
        '
        'RegStu06
        '
        Me.RegStu06.Location = New System.Drawing.Point(351, 53)
        Me.RegStu06.MaxLength = 5
        Me.RegStu06.Name = "RegStu06"
        Me.RegStu06.Size = New System.Drawing.Size(48, 23)
        Me.RegStu06.TabIndex = 11
        Me.RegStu06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegStu05
        '
        Me.RegStu05.Location = New System.Drawing.Point(351, 21)
        Me.RegStu05.MaxLength = 5
        Me.RegStu05.Name = "RegStu05"
        Me.RegStu05.Size = New System.Drawing.Size(48, 23)
        Me.RegStu05.TabIndex = 10
        Me.RegStu05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegStu04
        '
        Me.RegStu04.Location = New System.Drawing.Point(218, 53)
        Me.RegStu04.MaxLength = 5
        Me.RegStu04.Name = "RegStu04"
        Me.RegStu04.Size = New System.Drawing.Size(48, 23)
        Me.RegStu04.TabIndex = 9
        Me.RegStu04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegStu03
        '
        Me.RegStu03.Location = New System.Drawing.Point(218, 21)
        Me.RegStu03.MaxLength = 5
        Me.RegStu03.Name = "RegStu03"
        Me.RegStu03.Size = New System.Drawing.Size(48, 23)
        Me.RegStu03.TabIndex = 8
        Me.RegStu03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegStu02
        '
        Me.RegStu02.Location = New System.Drawing.Point(85, 53)
        Me.RegStu02.MaxLength = 5
        Me.RegStu02.Name = "RegStu02"
        Me.RegStu02.Size = New System.Drawing.Size(48, 23)
        Me.RegStu02.TabIndex = 7
        Me.RegStu02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RegStu01
        '
        Me.RegStu01.Location = New System.Drawing.Point(85, 21)
        Me.RegStu01.MaxLength = 5
        Me.RegStu01.Name = "RegStu01"
        Me.RegStu01.Size = New System.Drawing.Size(48, 23)
        Me.RegStu01.TabIndex = 6
        Me.RegStu01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(274, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(69, 17)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Student 6"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(274, 24)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 17)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Student 5"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(141, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 17)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Student 4"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(141, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(69, 17)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "Student 3"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(69, 17)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Student 2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 17)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Student 1"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Location = New System.Drawing.Point(288, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 24)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "School Defaults"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage27
        '
        Me.TabPage27.AutoScroll = True
        Me.TabPage27.Controls.Add(Me.btnClRoomNew)
        Me.TabPage27.Controls.Add(Me.GroupBox11)
        Me.TabPage27.Controls.Add(Me.GroupBox10)
        Me.TabPage27.Controls.Add(Me.GroupBox9)
        Me.TabPage27.Controls.Add(Me.Label24)
        Me.TabPage27.Controls.Add(Me.ClRoomFrame)
        Me.TabPage27.Controls.Add(Me.ClRoomGrid)
        Me.TabPage27.Location = New System.Drawing.Point(4, 25)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(752, 467)
        Me.TabPage27.TabIndex = 2
        Me.TabPage27.Text = "Class Defaults"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'btnClRoomNew
        '
        Me.btnClRoomNew.AutoSize = True
        Me.btnClRoomNew.Location = New System.Drawing.Point(536, 152)
        Me.btnClRoomNew.Name = "btnClRoomNew"
        Me.btnClRoomNew.Size = New System.Drawing.Size(96, 27)
        Me.btnClRoomNew.TabIndex = 6
        Me.btnClRoomNew.Text = "New Room"
        Me.btnClRoomNew.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ClSortOpt)
        Me.GroupBox11.Location = New System.Drawing.Point(64, 384)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(624, 72)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Default Class Sort Selection"
        '
        'ClSortOpt
        '
        Me.ClSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOpt.CheckedIndex = 0
        Me.ClSortOpt.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Class"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Day / Class"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Day / Time"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Age / Day / Time"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Key"
        ValueListItem6.DataValue = 5
        ValueListItem6.DisplayText = "Level"
        ValueListItem7.DataValue = 6
        ValueListItem7.DisplayText = "Teacher"
        ValueListItem8.DataValue = 7
        ValueListItem8.DisplayText = "Room"
        Me.ClSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.ClSortOpt.Location = New System.Drawing.Point(8, 24)
        Me.ClSortOpt.MaxColumnWidth = 160
        Me.ClSortOpt.MinColumnWidth = 40
        Me.ClSortOpt.Name = "ClSortOpt"
        Me.ClSortOpt.Size = New System.Drawing.Size(608, 24)
        Me.ClSortOpt.TabIndex = 11
        Me.ClSortOpt.Text = "Class"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnUpdateStudentYears)
        Me.GroupBox10.Controls.Add(Me.btnUpdateStudentGrade)
        Me.GroupBox10.Controls.Add(Me.YearUpdate)
        Me.GroupBox10.Controls.Add(Me.StudentGradeUpdate)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Location = New System.Drawing.Point(64, 296)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(624, 88)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Update Student Data"
        '
        'btnUpdateStudentYears
        '
        Me.btnUpdateStudentYears.AutoSize = True
        Me.btnUpdateStudentYears.Location = New System.Drawing.Point(352, 56)
        Me.btnUpdateStudentYears.Name = "btnUpdateStudentYears"
        Me.btnUpdateStudentYears.Size = New System.Drawing.Size(232, 27)
        Me.btnUpdateStudentYears.TabIndex = 17
        Me.btnUpdateStudentYears.Text = "Update Years at School"
        Me.btnUpdateStudentYears.UseVisualStyleBackColor = True
        '
        'btnUpdateStudentGrade
        '
        Me.btnUpdateStudentGrade.AutoSize = True
        Me.btnUpdateStudentGrade.Location = New System.Drawing.Point(352, 24)
        Me.btnUpdateStudentGrade.Name = "btnUpdateStudentGrade"
        Me.btnUpdateStudentGrade.Size = New System.Drawing.Size(232, 27)
        Me.btnUpdateStudentGrade.TabIndex = 16
        Me.btnUpdateStudentGrade.Text = "Update Student Grade"
        Me.btnUpdateStudentGrade.UseVisualStyleBackColor = True
        '
        'YearUpdate
        '
        Me.YearUpdate.Location = New System.Drawing.Point(240, 56)
        Me.YearUpdate.Name = "YearUpdate"
        Me.YearUpdate.ReadOnly = True
        Me.YearUpdate.Size = New System.Drawing.Size(96, 23)
        Me.YearUpdate.TabIndex = 15
        Me.YearUpdate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StudentGradeUpdate
        '
        Me.StudentGradeUpdate.Location = New System.Drawing.Point(240, 24)
        Me.StudentGradeUpdate.Name = "StudentGradeUpdate"
        Me.StudentGradeUpdate.ReadOnly = True
        Me.StudentGradeUpdate.Size = New System.Drawing.Size(96, 23)
        Me.StudentGradeUpdate.TabIndex = 14
        Me.StudentGradeUpdate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(16, 56)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(217, 17)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "Years at School Last Updated on"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(16, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(217, 17)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "Student Grades Last Updated on"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chkClassConflicts)
        Me.GroupBox9.Controls.Add(Me.ClassSizeMax)
        Me.GroupBox9.Controls.Add(Me.ClassLength)
        Me.GroupBox9.Controls.Add(Me.ClassTuition)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Location = New System.Drawing.Point(64, 40)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(624, 96)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Class Definition Defaults"
        '
        'chkClassConflicts
        '
        Me.chkClassConflicts.Location = New System.Drawing.Point(32, 56)
        Me.chkClassConflicts.Name = "chkClassConflicts"
        Me.chkClassConflicts.Size = New System.Drawing.Size(536, 24)
        Me.chkClassConflicts.TabIndex = 6
        Me.chkClassConflicts.Text = "Check for Room - Day - Time Conflicts when adding or editing classes"
        Me.chkClassConflicts.UseVisualStyleBackColor = True
        '
        'ClassSizeMax
        '
        Me.ClassSizeMax.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SchoolBindingSource, "ClassSizeMax", True))
        Me.ClassSizeMax.Location = New System.Drawing.Point(552, 24)
        Me.ClassSizeMax.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ClassSizeMax.Name = "ClassSizeMax"
        Me.ClassSizeMax.Size = New System.Drawing.Size(48, 23)
        Me.ClassSizeMax.TabIndex = 5
        Me.ClassSizeMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClassLength
        '
        Me.ClassLength.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ClassLength", True))
        Me.ClassLength.Location = New System.Drawing.Point(360, 24)
        Me.ClassLength.MaxLength = 3
        Me.ClassLength.Name = "ClassLength"
        Me.ClassLength.Size = New System.Drawing.Size(48, 23)
        Me.ClassLength.TabIndex = 3
        Me.ClassLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ClassTuition
        '
        Me.ClassTuition.Location = New System.Drawing.Point(128, 24)
        Me.ClassTuition.MaxLength = 5
        Me.ClassTuition.Name = "ClassTuition"
        Me.ClassTuition.Size = New System.Drawing.Size(48, 23)
        Me.ClassTuition.TabIndex = 1
        Me.ClassTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(416, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(126, 17)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Maximum Students"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(184, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 17)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Class Length (in minutes)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(32, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(89, 17)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Class Tuition"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(288, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 24)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Class Defaults"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClRoomFrame
        '
        Me.ClRoomFrame.BackColor = System.Drawing.SystemColors.Control
        Me.ClRoomFrame.Controls.Add(Me.RoomID)
        Me.ClRoomFrame.Controls.Add(Me.RoomName)
        Me.ClRoomFrame.Controls.Add(Me.btnClRoomCancel)
        Me.ClRoomFrame.Controls.Add(Me.btnClRoomSave)
        Me.ClRoomFrame.Controls.Add(Me.RoomDesc)
        Me.ClRoomFrame.Controls.Add(Me.Label65)
        Me.ClRoomFrame.Controls.Add(Me.Label66)
        Me.ClRoomFrame.Location = New System.Drawing.Point(224, 144)
        Me.ClRoomFrame.Name = "ClRoomFrame"
        Me.ClRoomFrame.Size = New System.Drawing.Size(304, 112)
        Me.ClRoomFrame.TabIndex = 5
        Me.ClRoomFrame.TabStop = False
        Me.ClRoomFrame.Text = "Edit Class Room"
        '
        'RoomID
        '
        Me.RoomID.AutoSize = True
        Me.RoomID.Location = New System.Drawing.Point(40, 80)
        Me.RoomID.Name = "RoomID"
        Me.RoomID.Size = New System.Drawing.Size(16, 17)
        Me.RoomID.TabIndex = 6
        Me.RoomID.Text = "0"
        Me.RoomID.Visible = False
        '
        'RoomName
        '
        Me.RoomName.Location = New System.Drawing.Point(16, 48)
        Me.RoomName.MaxLength = 30
        Me.RoomName.Name = "RoomName"
        Me.RoomName.Size = New System.Drawing.Size(56, 23)
        Me.RoomName.TabIndex = 2
        Me.RoomName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClRoomCancel
        '
        Me.btnClRoomCancel.AutoSize = True
        Me.btnClRoomCancel.Location = New System.Drawing.Point(216, 80)
        Me.btnClRoomCancel.Name = "btnClRoomCancel"
        Me.btnClRoomCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnClRoomCancel.TabIndex = 5
        Me.btnClRoomCancel.Text = "Cancel"
        Me.btnClRoomCancel.UseVisualStyleBackColor = True
        '
        'btnClRoomSave
        '
        Me.btnClRoomSave.AutoSize = True
        Me.btnClRoomSave.Location = New System.Drawing.Point(136, 80)
        Me.btnClRoomSave.Name = "btnClRoomSave"
        Me.btnClRoomSave.Size = New System.Drawing.Size(72, 27)
        Me.btnClRoomSave.TabIndex = 4
        Me.btnClRoomSave.Text = "Save"
        Me.btnClRoomSave.UseVisualStyleBackColor = True
        '
        'RoomDesc
        '
        Me.RoomDesc.Location = New System.Drawing.Point(96, 48)
        Me.RoomDesc.MaxLength = 30
        Me.RoomDesc.Name = "RoomDesc"
        Me.RoomDesc.Size = New System.Drawing.Size(192, 23)
        Me.RoomDesc.TabIndex = 3
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(96, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(79, 17)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Description"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(16, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 17)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Room"
        '
        'ClRoomGrid
        '
        Me.ClRoomGrid.DataSource = Me.ClRoomBindingSource
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Appearance63.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClRoomGrid.DisplayLayout.Appearance = Appearance63
        Me.ClRoomGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance64
        UltraGridColumn44.Header.VisiblePosition = 0
        UltraGridColumn44.Hidden = True
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn45.Header.VisiblePosition = 1
        UltraGridColumn45.Hidden = True
        UltraGridColumn45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance96.TextHAlignAsString = "Center"
        UltraGridColumn46.CellAppearance = Appearance96
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn46.Header.Appearance = Appearance77
        UltraGridColumn46.Header.Caption = "Room"
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn46.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.Width = 56
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn47.Header.Appearance = Appearance78
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridColumn47.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn47.Width = 119
        UltraGridColumn48.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn48.CellButtonAppearance = Appearance79
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn48.Header.Appearance = Appearance80
        UltraGridColumn48.Header.Caption = ""
        UltraGridColumn48.Header.VisiblePosition = 5
        UltraGridColumn48.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn48.NullText = "Edit"
        UltraGridColumn48.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn48.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn48.Width = 48
        UltraGridColumn49.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn49.CellButtonAppearance = Appearance65
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn49.Header.Appearance = Appearance81
        UltraGridColumn49.Header.Caption = ""
        UltraGridColumn49.Header.VisiblePosition = 2
        UltraGridColumn49.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn49.NullText = "Delete"
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn49.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn49.Width = 62
        UltraGridBand42.Columns.AddRange(New Object() {UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49})
        UltraGridBand42.MaxRows = 6
        Me.ClRoomGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand42)
        Me.ClRoomGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRoomGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClRoomGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance82.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRoomGrid.DisplayLayout.GroupByBox.Appearance = Appearance82
        Appearance83.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRoomGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance83
        Me.ClRoomGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRoomGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance84.BackColor2 = System.Drawing.SystemColors.Control
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance84.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRoomGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance84
        Me.ClRoomGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClRoomGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClRoomGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance85
        Appearance86.BackColor = System.Drawing.SystemColors.Highlight
        Appearance86.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClRoomGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance86
        Me.ClRoomGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClRoomGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClRoomGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClRoomGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance87.BackColor = System.Drawing.SystemColors.Window
        Me.ClRoomGrid.DisplayLayout.Override.CardAreaAppearance = Appearance87
        Appearance88.BorderColor = System.Drawing.Color.Silver
        Appearance88.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClRoomGrid.DisplayLayout.Override.CellAppearance = Appearance88
        Me.ClRoomGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClRoomGrid.DisplayLayout.Override.CellPadding = 0
        Appearance89.BackColor = System.Drawing.SystemColors.Control
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRoomGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance89
        Appearance90.TextHAlignAsString = "Left"
        Me.ClRoomGrid.DisplayLayout.Override.HeaderAppearance = Appearance90
        Me.ClRoomGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClRoomGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Appearance91.BorderColor = System.Drawing.Color.Silver
        Me.ClRoomGrid.DisplayLayout.Override.RowAppearance = Appearance91
        Me.ClRoomGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance92.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClRoomGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance92
        Me.ClRoomGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ClRoomGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClRoomGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClRoomGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClRoomGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClRoomGrid.Location = New System.Drawing.Point(224, 144)
        Me.ClRoomGrid.Name = "ClRoomGrid"
        Me.ClRoomGrid.Size = New System.Drawing.Size(304, 144)
        Me.ClRoomGrid.TabIndex = 33
        Me.ClRoomGrid.Text = "Class Room List"
        Me.ClRoomBindingSource.DataMember = "ClRoom"
        Me.ClRoomBindingSource.DataSource = Me.DB_Setup
        '
        'TabPage28
        '
        Me.TabPage28.AutoScroll = True
        Me.TabPage28.Controls.Add(Me.DoctorFrame)
        Me.TabPage28.Controls.Add(Me.FeeFrame)
        Me.TabPage28.Controls.Add(Me.btnFeeNew)
        Me.TabPage28.Controls.Add(Me.btnDoctorNew)
        Me.TabPage28.Controls.Add(Me.btnSkillNew)
        Me.TabPage28.Controls.Add(Me.btnSchoolNew)
        Me.TabPage28.Controls.Add(Me.SkillFrame)
        Me.TabPage28.Controls.Add(Me.SchoolFrame)
        Me.TabPage28.Controls.Add(Me.AcctStuFeeGrid)
        Me.TabPage28.Controls.Add(Me.StuDoctorGrid)
        Me.TabPage28.Controls.Add(Me.SkillsGrid)
        Me.TabPage28.Controls.Add(Me.StuSchoolGrid)
        Me.TabPage28.Controls.Add(Me.Label25)
        Me.TabPage28.Location = New System.Drawing.Point(4, 25)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(752, 467)
        Me.TabPage28.TabIndex = 3
        Me.TabPage28.Text = "Student Defaults"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'DoctorFrame
        '
        Me.DoctorFrame.BackColor = System.Drawing.SystemColors.Control
        Me.DoctorFrame.Controls.Add(Me.DRPhone)
        Me.DoctorFrame.Controls.Add(Me.Label69)
    End Sub

End Class

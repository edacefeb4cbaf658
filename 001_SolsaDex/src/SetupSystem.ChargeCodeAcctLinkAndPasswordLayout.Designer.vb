Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChgCode", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgID")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GLNo")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgDesc")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Kind")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type", 2)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Taxable", 3)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance1.BackColor2 = System.Drawing.SystemColors.Control
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance1
        Me.GroupGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.GroupGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.GroupGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.GroupGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GroupGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.GroupGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GroupGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.GroupGrid.DisplayLayout.Override.CellAppearance = Appearance5
        Me.GroupGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.GroupGrid.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Left"
        Me.GroupGrid.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.GroupGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GroupGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.GroupGrid.DisplayLayout.Override.RowAppearance = Appearance8
        Me.GroupGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance9
        Me.GroupGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.GroupGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GroupGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GroupGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.GroupGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGrid.Location = New System.Drawing.Point(64, 24)
        Me.GroupGrid.Name = "GroupGrid"
        Me.GroupGrid.Size = New System.Drawing.Size(648, 200)
        Me.GroupGrid.TabIndex = 0
        Me.GroupGrid.Text = "Mail Codes"
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_Setup
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnChgCodeNew)
        Me.TabPage5.Controls.Add(Me.ChgCodeFrame)
        Me.TabPage5.Controls.Add(Me.ST2Rate)
        Me.TabPage5.Controls.Add(Me.ST1Rate)
        Me.TabPage5.Controls.Add(Me.ST2Desc)
        Me.TabPage5.Controls.Add(Me.ST1Desc)
        Me.TabPage5.Controls.Add(Me.ST2Acct)
        Me.TabPage5.Controls.Add(Me.ST1Acct)
        Me.TabPage5.Controls.Add(Me.Label56)
        Me.TabPage5.Controls.Add(Me.Label55)
        Me.TabPage5.Controls.Add(Me.Label54)
        Me.TabPage5.Controls.Add(Me.Label53)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.ChgCodeGrid)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(776, 507)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Charge Codes"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnChgCodeNew
        '
        Me.btnChgCodeNew.AutoSize = True
        Me.btnChgCodeNew.Location = New System.Drawing.Point(352, 272)
        Me.btnChgCodeNew.Name = "btnChgCodeNew"
        Me.btnChgCodeNew.Size = New System.Drawing.Size(72, 27)
        Me.btnChgCodeNew.TabIndex = 1
        Me.btnChgCodeNew.Text = "New"
        Me.btnChgCodeNew.UseVisualStyleBackColor = True
        '
        'ChgCodeFrame
        '
        Me.ChgCodeFrame.BackColor = System.Drawing.SystemColors.Control
        Me.ChgCodeFrame.Controls.Add(Me.OldGLNo)
        Me.ChgCodeFrame.Controls.Add(Me.ChgCodeID)
        Me.ChgCodeFrame.Controls.Add(Me.ChgSalesTax)
        Me.ChgCodeFrame.Controls.Add(Me.ChgKind)
        Me.ChgCodeFrame.Controls.Add(Me.ChgAmount)
        Me.ChgCodeFrame.Controls.Add(Me.Label76)
        Me.ChgCodeFrame.Controls.Add(Me.Label75)
        Me.ChgCodeFrame.Controls.Add(Me.Label74)
        Me.ChgCodeFrame.Controls.Add(Me.btnChgCodeSave)
        Me.ChgCodeFrame.Controls.Add(Me.btnChgCodeCancel)
        Me.ChgCodeFrame.Controls.Add(Me.Label71)
        Me.ChgCodeFrame.Controls.Add(Me.Label73)
        Me.ChgCodeFrame.Controls.Add(Me.ChgDesc)
        Me.ChgCodeFrame.Controls.Add(Me.GLNo)
        Me.ChgCodeFrame.Location = New System.Drawing.Point(24, 296)
        Me.ChgCodeFrame.Name = "ChgCodeFrame"
        Me.ChgCodeFrame.Size = New System.Drawing.Size(728, 112)
        Me.ChgCodeFrame.TabIndex = 12
        Me.ChgCodeFrame.TabStop = False
        Me.ChgCodeFrame.Text = "Charge Code"
        '
        'OldGLNo
        '
        Me.OldGLNo.AutoSize = True
        Me.OldGLNo.Location = New System.Drawing.Point(152, 80)
        Me.OldGLNo.Name = "OldGLNo"
        Me.OldGLNo.Size = New System.Drawing.Size(67, 17)
        Me.OldGLNo.TabIndex = 13
        Me.OldGLNo.Text = "OldGLNo"
        Me.OldGLNo.Visible = False
        '
        'ChgCodeID
        '
        Me.ChgCodeID.AutoSize = True
        Me.ChgCodeID.Location = New System.Drawing.Point(104, 80)
        Me.ChgCodeID.Name = "ChgCodeID"
        Me.ChgCodeID.Size = New System.Drawing.Size(16, 17)
        Me.ChgCodeID.TabIndex = 12
        Me.ChgCodeID.Text = "0"
        Me.ChgCodeID.Visible = False
        '
        'ChgSalesTax
        '
        Me.ChgSalesTax.FormattingEnabled = True
        Me.ChgSalesTax.Items.AddRange(New Object() {"Non-Taxable", "Sales Tax 1", "Sales Tax 2", "Sales Tax 1 & 2", "Compound Taxes"})
        Me.ChgSalesTax.Location = New System.Drawing.Point(584, 48)
        Me.ChgSalesTax.Name = "ChgSalesTax"
        Me.ChgSalesTax.Size = New System.Drawing.Size(121, 24)
        Me.ChgSalesTax.TabIndex = 9
        '
        'ChgKind
        '
        Me.ChgKind.FormattingEnabled = True
        Me.ChgKind.Items.AddRange(New Object() {"Registration", "Tuition", "Late Charge", "Costume", "Miscellaneous"})
        Me.ChgKind.Location = New System.Drawing.Point(448, 48)
        Me.ChgKind.Name = "ChgKind"
        Me.ChgKind.Size = New System.Drawing.Size(121, 24)
        Me.ChgKind.TabIndex = 8
        '
        'ChgAmount
        '
        Me.ChgAmount.Location = New System.Drawing.Point(344, 48)
        Me.ChgAmount.MaxLength = 9
        Me.ChgAmount.Name = "ChgAmount"
        Me.ChgAmount.Size = New System.Drawing.Size(88, 23)
        Me.ChgAmount.TabIndex = 7
        Me.ChgAmount.Text = "0.00"
        Me.ChgAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(608, 24)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(70, 17)
        Me.Label76.TabIndex = 4
        Me.Label76.Text = "Sales Tax"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(488, 24)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 17)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Type"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(352, 24)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(56, 17)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "Amount"
        '
        'btnChgCodeSave
        '
        Me.btnChgCodeSave.AutoSize = True
        Me.btnChgCodeSave.Location = New System.Drawing.Point(536, 80)
        Me.btnChgCodeSave.Name = "btnChgCodeSave"
        Me.btnChgCodeSave.Size = New System.Drawing.Size(72, 27)
        Me.btnChgCodeSave.TabIndex = 10
        Me.btnChgCodeSave.Text = "Save"
        Me.btnChgCodeSave.UseVisualStyleBackColor = True
        '
        'btnChgCodeCancel
        '
        Me.btnChgCodeCancel.AutoSize = True
        Me.btnChgCodeCancel.Location = New System.Drawing.Point(624, 80)
        Me.btnChgCodeCancel.Name = "btnChgCodeCancel"
        Me.btnChgCodeCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnChgCodeCancel.TabIndex = 11
        Me.btnChgCodeCancel.Text = "Cancel"
        Me.btnChgCodeCancel.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(96, 24)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(79, 17)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Description"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(24, 24)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 17)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "G/L No"
        '
        'ChgDesc
        '
        Me.ChgDesc.Location = New System.Drawing.Point(96, 48)
        Me.ChgDesc.MaxLength = 25
        Me.ChgDesc.Name = "ChgDesc"
        Me.ChgDesc.Size = New System.Drawing.Size(232, 23)
        Me.ChgDesc.TabIndex = 6
        '
        'GLNo
        '
        Me.GLNo.Location = New System.Drawing.Point(24, 48)
        Me.GLNo.MaxLength = 4
        Me.GLNo.Name = "GLNo"
        Me.GLNo.Size = New System.Drawing.Size(56, 23)
        Me.GLNo.TabIndex = 5
        '
        'ST2Rate
        '
        Me.ST2Rate.Location = New System.Drawing.Point(536, 472)
        Me.ST2Rate.MaxLength = 7
        Me.ST2Rate.Name = "ST2Rate"
        Me.ST2Rate.Size = New System.Drawing.Size(80, 23)
        Me.ST2Rate.TabIndex = 11
        Me.ST2Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ST1Rate
        '
        Me.ST1Rate.Location = New System.Drawing.Point(536, 440)
        Me.ST1Rate.MaxLength = 7
        Me.ST1Rate.Name = "ST1Rate"
        Me.ST1Rate.Size = New System.Drawing.Size(80, 23)
        Me.ST1Rate.TabIndex = 8
        Me.ST1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ST2Desc
        '
        Me.ST2Desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ST2Desc", True))
        Me.ST2Desc.Location = New System.Drawing.Point(296, 472)
        Me.ST2Desc.MaxLength = 25
        Me.ST2Desc.Name = "ST2Desc"
        Me.ST2Desc.Size = New System.Drawing.Size(216, 23)
        Me.ST2Desc.TabIndex = 10
        '
        'ST1Desc
        '
        Me.ST1Desc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ST1Desc", True))
        Me.ST1Desc.Location = New System.Drawing.Point(296, 440)
        Me.ST1Desc.MaxLength = 25
        Me.ST1Desc.Name = "ST1Desc"
        Me.ST1Desc.Size = New System.Drawing.Size(216, 23)
        Me.ST1Desc.TabIndex = 7
        '
        'ST2Acct
        '
        Me.ST2Acct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ST2Acct", True))
        Me.ST2Acct.HidePromptOnLeave = True
        Me.ST2Acct.Location = New System.Drawing.Point(216, 472)
        Me.ST2Acct.Margin = New System.Windows.Forms.Padding(4)
        Me.ST2Acct.Mask = "0000"
        Me.ST2Acct.Name = "ST2Acct"
        Me.ST2Acct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ST2Acct.Size = New System.Drawing.Size(56, 23)
        Me.ST2Acct.TabIndex = 9
        Me.ST2Acct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ST2Acct.ValidatingType = GetType(Integer)
        '
        'ST1Acct
        '
        Me.ST1Acct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ST1Acct", True))
        Me.ST1Acct.HidePromptOnLeave = True
        Me.ST1Acct.Location = New System.Drawing.Point(216, 440)
        Me.ST1Acct.Margin = New System.Windows.Forms.Padding(4)
        Me.ST1Acct.Mask = "0000"
        Me.ST1Acct.Name = "ST1Acct"
        Me.ST1Acct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ST1Acct.Size = New System.Drawing.Size(56, 23)
        Me.ST1Acct.TabIndex = 6
        Me.ST1Acct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ST1Acct.ValidatingType = GetType(Integer)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(560, 416)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 17)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Rate"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(360, 416)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 17)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Description"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(216, 416)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 17)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "G/L No"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(128, 472)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(82, 17)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Sales Tax 2"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(128, 440)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(82, 17)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Sales Tax 1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChgCodeGrid
        '
        Me.ChgCodeGrid.DataSource = Me.ChgCodeBindingSource
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChgCodeGrid.DisplayLayout.Appearance = Appearance10
        Me.ChgCodeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance11
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance12
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance13
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance14
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance15
        UltraGridColumn3.Header.Caption = "G/L No"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 56
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance16
        UltraGridColumn4.Header.Caption = "Description"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 247
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance17
        UltraGridColumn5.Header.VisiblePosition = 6
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.Width = 40
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn6.CellAppearance = Appearance18
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn6.Format = "#,##0.00"
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance19
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 80
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance20
        UltraGridColumn7.Header.VisiblePosition = 8
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 40
        UltraGridColumn8.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn8.CellButtonAppearance = Appearance21
        UltraGridColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn8.Header.Appearance = Appearance22
        UltraGridColumn8.Header.Caption = ""
        UltraGridColumn8.Header.VisiblePosition = 10
        UltraGridColumn8.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn8.NullText = "Edit"
        UltraGridColumn8.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn8.Width = 48
        UltraGridColumn9.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn9.CellButtonAppearance = Appearance23
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance24
        UltraGridColumn9.Header.Caption = ""
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn9.NullText = "Delete"
        UltraGridColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn9.Width = 62
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance25
        UltraGridColumn10.Header.VisiblePosition = 7
        UltraGridColumn10.Width = 96
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance26
        UltraGridColumn11.Header.VisiblePosition = 9
        UltraGridColumn11.Width = 120
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand9.MaxRows = 6
        Me.ChgCodeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.ChgCodeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgCodeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.ChgCodeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.Appearance = Appearance27
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.ChgCodeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ChgCodeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChgCodeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.SystemColors.Highlight
        Appearance31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChgCodeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.ChgCodeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ChgCodeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.ChgCodeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ChgCodeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ChgCodeGrid.DisplayLayout.Override.CellAppearance = Appearance33
        Me.ChgCodeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ChgCodeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance35.TextHAlignAsString = "Left"
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Me.ChgCodeGrid.DisplayLayout.Override.RowAppearance = Appearance36
        Me.ChgCodeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ChgCodeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance37
        Me.ChgCodeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ChgCodeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ChgCodeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ChgCodeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ChgCodeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgCodeGrid.Location = New System.Drawing.Point(24, 16)
        Me.ChgCodeGrid.Name = "ChgCodeGrid"
        Me.ChgCodeGrid.Size = New System.Drawing.Size(728, 256)
        Me.ChgCodeGrid.TabIndex = 0
        Me.ChgCodeGrid.Text = "Charge Codes"
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_Setup
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.btnDisplayGLAccts)
        Me.TabPage6.Controls.Add(Me.btnPrintGLAccts)
        Me.TabPage6.Controls.Add(Me.AcctLinkPath)
        Me.TabPage6.Controls.Add(Me.btnAcctLinkPath)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.lblAcctLinkPath)
        Me.TabPage6.Controls.Add(Me.AcctProg)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(776, 507)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Accounting Link"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'btnDisplayGLAccts
        '
        Me.btnDisplayGLAccts.AutoSize = True
        Me.btnDisplayGLAccts.Location = New System.Drawing.Point(24, 392)
        Me.btnDisplayGLAccts.Name = "btnDisplayGLAccts"
        Me.btnDisplayGLAccts.Size = New System.Drawing.Size(176, 27)
        Me.btnDisplayGLAccts.TabIndex = 7
        Me.btnDisplayGLAccts.Text = "Display G/L Account List"
        Me.btnDisplayGLAccts.UseVisualStyleBackColor = True
        '
        'btnPrintGLAccts
        '
        Me.btnPrintGLAccts.AutoSize = True
        Me.btnPrintGLAccts.Location = New System.Drawing.Point(24, 360)
        Me.btnPrintGLAccts.Name = "btnPrintGLAccts"
        Me.btnPrintGLAccts.Size = New System.Drawing.Size(176, 27)
        Me.btnPrintGLAccts.TabIndex = 6
        Me.btnPrintGLAccts.Text = "Print G/L Account List"
        Me.btnPrintGLAccts.UseVisualStyleBackColor = True
        '
        'AcctLinkPath
        '
        Me.AcctLinkPath.BackColor = System.Drawing.SystemColors.Window
        Me.AcctLinkPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctLinkPath.Location = New System.Drawing.Point(96, 112)
        Me.AcctLinkPath.Name = "AcctLinkPath"
        Me.AcctLinkPath.Size = New System.Drawing.Size(440, 24)
        Me.AcctLinkPath.TabIndex = 5
        Me.AcctLinkPath.Text = "AcctLinkPath"
        Me.AcctLinkPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAcctLinkPath
        '
        Me.btnAcctLinkPath.AutoSize = True
        Me.btnAcctLinkPath.Location = New System.Drawing.Point(24, 112)
        Me.btnAcctLinkPath.Name = "btnAcctLinkPath"
        Me.btnAcctLinkPath.Size = New System.Drawing.Size(72, 27)
        Me.btnAcctLinkPath.TabIndex = 4
        Me.btnAcctLinkPath.Text = "Browse"
        Me.btnAcctLinkPath.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.DiscountAcct)
        Me.GroupBox13.Controls.Add(Me.ARAcct)
        Me.GroupBox13.Controls.Add(Me.RefundAcct)
        Me.GroupBox13.Controls.Add(Me.CustDepAcct)
        Me.GroupBox13.Controls.Add(Me.BankAcct)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.Label49)
        Me.GroupBox13.Controls.Add(Me.Label48)
        Me.GroupBox13.Location = New System.Drawing.Point(24, 144)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(288, 200)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Accounting Program Control Accounts"
        '
        'DiscountAcct
        '
        Me.DiscountAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "DiscountAcct", True))
        Me.DiscountAcct.HidePromptOnLeave = True
        Me.DiscountAcct.Location = New System.Drawing.Point(152, 152)
        Me.DiscountAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.DiscountAcct.Mask = "0000"
        Me.DiscountAcct.Name = "DiscountAcct"
        Me.DiscountAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DiscountAcct.Size = New System.Drawing.Size(56, 23)
        Me.DiscountAcct.TabIndex = 9
        Me.DiscountAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DiscountAcct.ValidatingType = GetType(Integer)
        '
        'ARAcct
        '
        Me.ARAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ARAcct", True))
        Me.ARAcct.HidePromptOnLeave = True
        Me.ARAcct.Location = New System.Drawing.Point(152, 120)
        Me.ARAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.ARAcct.Mask = "0000"
        Me.ARAcct.Name = "ARAcct"
        Me.ARAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ARAcct.Size = New System.Drawing.Size(56, 23)
        Me.ARAcct.TabIndex = 8
        Me.ARAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ARAcct.ValidatingType = GetType(Integer)
        '
        'RefundAcct
        '
        Me.RefundAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "RefundAcct", True))
        Me.RefundAcct.HidePromptOnLeave = True
        Me.RefundAcct.Location = New System.Drawing.Point(152, 88)
        Me.RefundAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.RefundAcct.Mask = "0000"
        Me.RefundAcct.Name = "RefundAcct"
        Me.RefundAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.RefundAcct.Size = New System.Drawing.Size(56, 23)
        Me.RefundAcct.TabIndex = 7
        Me.RefundAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RefundAcct.ValidatingType = GetType(Integer)
        '
        'CustDepAcct
        '
        Me.CustDepAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "CustDepAcct", True))
        Me.CustDepAcct.HidePromptOnLeave = True
        Me.CustDepAcct.Location = New System.Drawing.Point(152, 56)
        Me.CustDepAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.CustDepAcct.Mask = "0000"
        Me.CustDepAcct.Name = "CustDepAcct"
        Me.CustDepAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.CustDepAcct.Size = New System.Drawing.Size(56, 23)
        Me.CustDepAcct.TabIndex = 6
        Me.CustDepAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CustDepAcct.ValidatingType = GetType(Integer)
        '
        'BankAcct
        '
        Me.BankAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "BankAcct", True))
        Me.BankAcct.HidePromptOnLeave = True
        Me.BankAcct.Location = New System.Drawing.Point(152, 24)
        Me.BankAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.BankAcct.Mask = "0000"
        Me.BankAcct.Name = "BankAcct"
        Me.BankAcct.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.BankAcct.Size = New System.Drawing.Size(56, 23)
        Me.BankAcct.TabIndex = 5
        Me.BankAcct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BankAcct.ValidatingType = GetType(Integer)
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Location = New System.Drawing.Point(8, 152)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(144, 24)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Discounts"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Location = New System.Drawing.Point(8, 120)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(144, 24)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Accounts Receivable"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Location = New System.Drawing.Point(8, 88)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(144, 24)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "Refunds"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Location = New System.Drawing.Point(8, 56)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(144, 24)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "Customer Deposits"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Location = New System.Drawing.Point(8, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(144, 24)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Undeposited Funds"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAcctLinkPath
        '
        Me.lblAcctLinkPath.BackColor = System.Drawing.SystemColors.Control
        Me.lblAcctLinkPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAcctLinkPath.Location = New System.Drawing.Point(24, 88)
        Me.lblAcctLinkPath.Name = "lblAcctLinkPath"
        Me.lblAcctLinkPath.Size = New System.Drawing.Size(512, 24)
        Me.lblAcctLinkPath.TabIndex = 2
        Me.lblAcctLinkPath.Text = "Path for Accounting Program Transfer File from this Computer"
        Me.lblAcctLinkPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcctProg
        '
        Me.AcctProg.FormattingEnabled = True
        Me.AcctProg.Items.AddRange(New Object() {"None", "QuickBooks"})
        Me.AcctProg.Location = New System.Drawing.Point(24, 48)
        Me.AcctProg.Name = "AcctProg"
        Me.AcctProg.Size = New System.Drawing.Size(160, 24)
        Me.AcctProg.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Location = New System.Drawing.Point(24, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 24)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Accounting Program"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PassWordFrame)
        Me.TabPage7.Controls.Add(Me.Label87)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(776, 507)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Passwords"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PassWordFrame
        '
        Me.PassWordFrame.BackColor = System.Drawing.SystemColors.Control
        Me.PassWordFrame.Controls.Add(Me.btnUserNew)
        Me.PassWordFrame.Controls.Add(Me.UserOptionsFrame)
        Me.PassWordFrame.Controls.Add(Me.UserFrame)
        Me.PassWordFrame.Controls.Add(Me.PaymentPassword)
        Me.PassWordFrame.Controls.Add(Me.SystemPassword)
        Me.PassWordFrame.Controls.Add(Me.Label89)
        Me.PassWordFrame.Controls.Add(Me.Label88)
        Me.PassWordFrame.Controls.Add(Me.UserGrid)
        Me.PassWordFrame.Location = New System.Drawing.Point(8, 8)
        Me.PassWordFrame.Name = "PassWordFrame"
        Me.PassWordFrame.Size = New System.Drawing.Size(760, 496)
        Me.PassWordFrame.TabIndex = 1
        Me.PassWordFrame.TabStop = False
        Me.PassWordFrame.Text = " "
        '
        'btnUserNew
        '
        Me.btnUserNew.AutoSize = True
        Me.btnUserNew.Location = New System.Drawing.Point(112, 192)
        Me.btnUserNew.Name = "btnUserNew"
        Me.btnUserNew.Size = New System.Drawing.Size(96, 27)
        Me.btnUserNew.TabIndex = 42
        Me.btnUserNew.Text = "New User"
        Me.btnUserNew.UseVisualStyleBackColor = True
        '
        'UserOptionsFrame
        '
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox29)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox28)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox21)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox19)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox27)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox26)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox7)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox5)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox9)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox25)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox24)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox23)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox22)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox20)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox18)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox17)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox16)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox15)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox14)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox13)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox12)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox11)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox10)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox8)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox6)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox4)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox3)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox2)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox1)
        Me.UserOptionsFrame.Controls.Add(Me.CheckBox0)
        Me.UserOptionsFrame.Location = New System.Drawing.Point(232, 200)
        Me.UserOptionsFrame.Name = "UserOptionsFrame"
        Me.UserOptionsFrame.Size = New System.Drawing.Size(520, 296)
        Me.UserOptionsFrame.TabIndex = 41
        Me.UserOptionsFrame.TabStop = False
        Me.UserOptionsFrame.Text = "Select User Access Options (checkmark enables option)"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(344, 192)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox29.TabIndex = 29
        Me.CheckBox29.Text = "Delete Transactions"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(344, 168)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox28.TabIndex = 28
        Me.CheckBox28.Text = "View Transactions"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(176, 264)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox21.TabIndex = 21
        Me.CheckBox21.Text = "Income Reports"
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox21.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(176, 216)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox19.TabIndex = 19
        Me.CheckBox19.Text = "Payment Reports"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(344, 144)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox27.TabIndex = 27
        Me.CheckBox27.Text = "Enter Payments"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(344, 120)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox26.TabIndex = 26
        Me.CheckBox26.Text = "Enter Charges"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(8, 192)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox7.TabIndex = 7
        Me.CheckBox7.Text = "Backup DataBase"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(8, 144)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox5.TabIndex = 5
        Me.CheckBox5.Text = "Clear Session"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(8, 264)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox9.TabIndex = 9
        Me.CheckBox9.Text = "Import Data"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(344, 96)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox25.TabIndex = 25
        Me.CheckBox25.Text = "Point of Sale"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(344, 72)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox24.TabIndex = 24
        Me.CheckBox24.Text = "Inventory"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(344, 48)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox23.TabIndex = 23
        Me.CheckBox23.Text = "Costume Module"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(344, 24)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox22.TabIndex = 22
        Me.CheckBox22.Text = "Recital Module"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(176, 240)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox20.TabIndex = 20
        Me.CheckBox20.Text = "Charges/Income Reports"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(176, 192)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox18.TabIndex = 18
        Me.CheckBox18.Text = "Account Statements"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(176, 168)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox17.TabIndex = 17
        Me.CheckBox17.Text = "A / R Reports"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(176, 144)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox16.TabIndex = 16
        Me.CheckBox16.Text = "Reports"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(176, 120)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox15.TabIndex = 15
        Me.CheckBox15.Text = "Staff Screen"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(176, 96)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox14.TabIndex = 14
        Me.CheckBox14.Text = "Process Credit Cards"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(176, 72)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox13.TabIndex = 13
        Me.CheckBox13.Text = "Post Account Charges"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(176, 48)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = "Post Late Charges"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(176, 24)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox11.TabIndex = 11
        Me.CheckBox11.Text = "Post Tuition Charges"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(8, 240)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox10.TabIndex = 10
        Me.CheckBox10.Text = "Export Data"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(8, 216)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = "Restore DataBase"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(8, 168)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox6.TabIndex = 6
        Me.CheckBox6.Text = "Compact Session"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(8, 120)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "School Statistics"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(8, 96)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "QuickBooks Transfer"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox2.Name = "CheckBox2"

    End Sub

End Class

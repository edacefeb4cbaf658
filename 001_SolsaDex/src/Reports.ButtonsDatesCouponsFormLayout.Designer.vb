Partial Class Reports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reports))
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.MailCodeGrid.DisplayLayout.Appearance = Appearance1
        Me.MailCodeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn1.CellAppearance = Appearance7
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance8
        UltraGridColumn1.Header.Caption = "Code"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn1.Width = 48
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn2.Header.Appearance = Appearance9
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 173
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        UltraGridBand1.MaxRows = 6
        Me.MailCodeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.MailCodeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MailCodeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.MailCodeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance10.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.MailCodeGrid.DisplayLayout.GroupByBox.Appearance = Appearance10
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MailCodeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance11
        Me.MailCodeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.MailCodeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance12.BackColor2 = System.Drawing.SystemColors.Control
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.MailCodeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance12
        Me.MailCodeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.MailCodeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MailCodeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.MailCodeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.MailCodeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.MailCodeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.MailCodeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.MailCodeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.MailCodeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Silver
        Appearance16.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.MailCodeGrid.DisplayLayout.Override.CellAppearance = Appearance16
        Me.MailCodeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.MailCodeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.MailCodeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance18.TextHAlignAsString = "Left"
        Me.MailCodeGrid.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.MailCodeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.MailCodeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Me.MailCodeGrid.DisplayLayout.Override.RowAppearance = Appearance19
        Me.MailCodeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MailCodeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
        Me.MailCodeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.MailCodeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.MailCodeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.MailCodeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.MailCodeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailCodeGrid.Location = New System.Drawing.Point(72, 16)
        Me.MailCodeGrid.Name = "MailCodeGrid"
        Me.MailCodeGrid.Size = New System.Drawing.Size(240, 240)
        Me.MailCodeGrid.TabIndex = 30
        Me.MailCodeGrid.Text = "Mail Codes"
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_MainMenu
        '
        'MonthList
        '
        Me.MonthList.Controls.Add(Me.MonthListBox)
        Me.MonthList.Location = New System.Drawing.Point(4, 5)
        Me.MonthList.Name = "MonthList"
        Me.MonthList.Size = New System.Drawing.Size(376, 407)
        Me.MonthList.TabIndex = 7
        Me.MonthList.Text = "MonthList"
        Me.MonthList.UseVisualStyleBackColor = True
        '
        'MonthListBox
        '
        Me.MonthListBox.FormattingEnabled = True
        Me.MonthListBox.ItemHeight = 16
        Me.MonthListBox.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.MonthListBox.Location = New System.Drawing.Point(88, 16)
        Me.MonthListBox.Name = "MonthListBox"
        Me.MonthListBox.Size = New System.Drawing.Size(208, 212)
        Me.MonthListBox.TabIndex = 1
        '
        'DayList
        '
        Me.DayList.Controls.Add(Me.DayListBox)
        Me.DayList.Location = New System.Drawing.Point(4, 5)
        Me.DayList.Name = "DayList"
        Me.DayList.Size = New System.Drawing.Size(376, 407)
        Me.DayList.TabIndex = 8
        Me.DayList.Text = "DayList"
        Me.DayList.UseVisualStyleBackColor = True
        '
        'DayListBox
        '
        Me.DayListBox.FormattingEnabled = True
        Me.DayListBox.ItemHeight = 16
        Me.DayListBox.Items.AddRange(New Object() {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.DayListBox.Location = New System.Drawing.Point(88, 16)
        Me.DayListBox.Name = "DayListBox"
        Me.DayListBox.Size = New System.Drawing.Size(208, 132)
        Me.DayListBox.TabIndex = 2
        '
        'AcctBillingList
        '
        Me.AcctBillingList.Controls.Add(Me.AcctBillingListBox)
        Me.AcctBillingList.Location = New System.Drawing.Point(4, 5)
        Me.AcctBillingList.Name = "AcctBillingList"
        Me.AcctBillingList.Size = New System.Drawing.Size(376, 407)
        Me.AcctBillingList.TabIndex = 9
        Me.AcctBillingList.Text = "AcctBillingList"
        Me.AcctBillingList.UseVisualStyleBackColor = True
        '
        'AcctBillingListBox
        '
        Me.AcctBillingListBox.FormattingEnabled = True
        Me.AcctBillingListBox.ItemHeight = 16
        Me.AcctBillingListBox.Location = New System.Drawing.Point(48, 16)
        Me.AcctBillingListBox.Name = "AcctBillingListBox"
        Me.AcctBillingListBox.Size = New System.Drawing.Size(288, 180)
        Me.AcctBillingListBox.TabIndex = 3
        '
        'Dates
        '
        Me.Dates.Controls.Add(Me.chkIncludePOS)
        Me.Dates.Controls.Add(Me.DateGroup)
        Me.Dates.Location = New System.Drawing.Point(4, 5)
        Me.Dates.Name = "Dates"
        Me.Dates.Padding = New System.Windows.Forms.Padding(3)
        Me.Dates.Size = New System.Drawing.Size(376, 407)
        Me.Dates.TabIndex = 1
        Me.Dates.Text = "Dates"
        Me.Dates.UseVisualStyleBackColor = True
        '
        'chkIncludePOS
        '
        Me.chkIncludePOS.Location = New System.Drawing.Point(24, 112)
        Me.chkIncludePOS.Name = "chkIncludePOS"
        Me.chkIncludePOS.Size = New System.Drawing.Size(320, 24)
        Me.chkIncludePOS.TabIndex = 1
        Me.chkIncludePOS.Text = "Include Point-of-Sale Transactions"
        Me.chkIncludePOS.UseVisualStyleBackColor = True
        '
        'DateGroup
        '
        Me.DateGroup.Controls.Add(Me.Label7)
        Me.DateGroup.Controls.Add(Me.Label6)
        Me.DateGroup.Controls.Add(Me.TDate)
        Me.DateGroup.Controls.Add(Me.FDate)
        Me.DateGroup.Controls.Add(Me.Label1)
        Me.DateGroup.Location = New System.Drawing.Point(8, 8)
        Me.DateGroup.Name = "DateGroup"
        Me.DateGroup.Size = New System.Drawing.Size(344, 96)
        Me.DateGroup.TabIndex = 0
        Me.DateGroup.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(192, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "To"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "From"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(216, 64)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 21
        '
        'FDate
        '
        Me.FDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FDate.Location = New System.Drawing.Point(80, 64)
        Me.FDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.FDate.Name = "FDate"
        Me.FDate.Size = New System.Drawing.Size(104, 23)
        Me.FDate.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter Starting and Ending Dates"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(488, 528)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(88, 27)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.Location = New System.Drawing.Point(584, 528)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(88, 27)
        Me.btnDisplay.TabIndex = 3
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.AutoSize = True
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 27)
        Me.btnMainMenu.TabIndex = 4
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'btnEMail
        '
        Me.btnEMail.AutoSize = True
        Me.btnEMail.Location = New System.Drawing.Point(408, 528)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(72, 27)
        Me.btnEMail.TabIndex = 5
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        Me.btnEMail.Visible = False
        '
        'EmailStatus
        '
        Me.EmailStatus.Controls.Add(Me.Processing)
        Me.EmailStatus.Controls.Add(Me.AcctsProcessed)
        Me.EmailStatus.Controls.Add(Me.PrintCount)
        Me.EmailStatus.Controls.Add(Me.EMailCount)
        Me.EmailStatus.Controls.Add(Me.Label16)
        Me.EmailStatus.Controls.Add(Me.Label15)
        Me.EmailStatus.Location = New System.Drawing.Point(456, 416)
        Me.EmailStatus.Name = "EmailStatus"
        Me.EmailStatus.Size = New System.Drawing.Size(272, 108)
        Me.EmailStatus.TabIndex = 6
        Me.EmailStatus.Visible = False
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(32, 32)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(208, 24)
        Me.Processing.TabIndex = 10
        Me.Processing.Text = "Processing .  .  ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AcctsProcessed
        '
        Me.AcctsProcessed.Location = New System.Drawing.Point(32, 8)
        Me.AcctsProcessed.Name = "AcctsProcessed"
        Me.AcctsProcessed.Size = New System.Drawing.Size(208, 23)
        Me.AcctsProcessed.TabIndex = 7
        '
        'PrintCount
        '
        Me.PrintCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrintCount.Location = New System.Drawing.Point(160, 80)
        Me.PrintCount.Name = "PrintCount"
        Me.PrintCount.Size = New System.Drawing.Size(56, 24)
        Me.PrintCount.TabIndex = 6
        Me.PrintCount.Text = "0"
        Me.PrintCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EMailCount
        '
        Me.EMailCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EMailCount.Location = New System.Drawing.Point(160, 56)
        Me.EMailCount.Name = "EMailCount"
        Me.EMailCount.Size = New System.Drawing.Size(56, 24)
        Me.EMailCount.TabIndex = 5
        Me.EMailCount.Text = "0"
        Me.EMailCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(56, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Reports Printed"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(56, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 24)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Emails Sent"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(504, 496)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 7
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'StaffTableAdapter
        '
        Me.StaffTableAdapter.ClearBeforeFill = True
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'AccountMCBindingSource
        '
        Me.AccountMCBindingSource.DataMember = "AccountMC"
        Me.AccountMCBindingSource.DataSource = Me.DB_MainMenu
        '
        'AccountMCTableAdapter
        '
        Me.AccountMCTableAdapter.ClearBeforeFill = True
        '
        'CouponFrame
        '
        Me.CouponFrame.Controls.Add(Me.Label22)
        Me.CouponFrame.Controls.Add(Me.SDate)
        Me.CouponFrame.Controls.Add(Me.Interval)
        Me.CouponFrame.Controls.Add(Me.Coupons)
        Me.CouponFrame.Controls.Add(Me.Label18)
        Me.CouponFrame.Controls.Add(Me.Label19)
        Me.CouponFrame.Controls.Add(Me.chkBackCover)
        Me.CouponFrame.Controls.Add(Me.chkFrontCover)
        Me.CouponFrame.Controls.Add(Me.Label20)
        Me.CouponFrame.Controls.Add(Me.CouponNote)
        Me.CouponFrame.Controls.Add(Me.Label21)
        Me.CouponFrame.Location = New System.Drawing.Point(404, 416)
        Me.CouponFrame.Name = "CouponFrame"
        Me.CouponFrame.Size = New System.Drawing.Size(376, 112)
        Me.CouponFrame.TabIndex = 8
        Me.CouponFrame.TabStop = False
        Me.CouponFrame.Text = "Coupon Setup"
        Me.CouponFrame.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 17)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Covers"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SDate
        '
        Me.SDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(80, 16)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 21)
        Me.SDate.TabIndex = 28
        Me.SDate.TabStop = False
        '
        'Interval
        '
        Me.Interval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Interval.Location = New System.Drawing.Point(328, 88)
        Me.Interval.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Interval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Interval.Name = "Interval"
        Me.Interval.Size = New System.Drawing.Size(40, 21)
        Me.Interval.TabIndex = 27
        Me.Interval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Interval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Coupons
        '
        Me.Coupons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coupons.Location = New System.Drawing.Point(232, 88)
        Me.Coupons.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Coupons.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Coupons.Name = "Coupons"
        Me.Coupons.Size = New System.Drawing.Size(40, 21)
        Me.Coupons.TabIndex = 26
        Me.Coupons.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Coupons.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(280, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 17)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Interval"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(176, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 17)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Coupons"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBackCover
        '
        Me.chkBackCover.AutoSize = True
        Me.chkBackCover.Checked = True
        Me.chkBackCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBackCover.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBackCover.Location = New System.Drawing.Point(112, 88)
        Me.chkBackCover.Name = "chkBackCover"
        Me.chkBackCover.Size = New System.Drawing.Size(53, 19)
        Me.chkBackCover.TabIndex = 23
        Me.chkBackCover.Text = "Back"
        Me.chkBackCover.UseVisualStyleBackColor = True
        '
        'chkFrontCover
        '
        Me.chkFrontCover.AutoSize = True
        Me.chkFrontCover.Checked = True
        Me.chkFrontCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFrontCover.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFrontCover.Location = New System.Drawing.Point(56, 88)
        Me.chkFrontCover.Name = "chkFrontCover"
        Me.chkFrontCover.Size = New System.Drawing.Size(54, 19)
        Me.chkFrontCover.TabIndex = 22
        Me.chkFrontCover.Text = "Front"
        Me.chkFrontCover.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(0, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 24)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Starting Date"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CouponNote
        '
        Me.CouponNote.Location = New System.Drawing.Point(80, 40)
        Me.CouponNote.MaxLength = 200
        Me.CouponNote.Multiline = True
        Me.CouponNote.Name = "CouponNote"
        Me.CouponNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CouponNote.Size = New System.Drawing.Size(288, 48)
        Me.CouponNote.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(0, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 32)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Due Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Message"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReportTab
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Control
        Me.ReportTab.Appearance = Appearance2
        Me.ReportTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl1)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl2)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl3)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl4)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl5)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl6)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl7)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl8)
        Me.ReportTab.Controls.Add(Me.UltraTabPageControl9)
        Me.ReportTab.Location = New System.Drawing.Point(0, 0)
        Me.ReportTab.Name = "ReportTab"
        Me.ReportTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.ReportTab.Size = New System.Drawing.Size(396, 560)
        Me.ReportTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Flat
        Me.ReportTab.TabIndex = 9
        Me.ReportTab.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.MultiRowTabsPerRow
        Me.ReportTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab1.Key = "Class Lists"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Class Lists"
        UltraTab2.Key = "Attendance Lists"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Attendance Lists"
        UltraTab3.Key = "Account Reports"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Account Reports"
        UltraTab4.Key = "Student Reports"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Student Reports"
        UltraTab5.Key = "Mailing Labels"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Mailing Labels"
        UltraTab6.Key = "A/R Reports"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "A/R Reports"
        UltraTab7.Key = "Statements"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "Statements"
        UltraTab8.Key = "Payments/Credits"
        UltraTab8.TabPage = Me.UltraTabPageControl8
        UltraTab8.Text = "Payments/Credits"
        UltraTab9.Key = "Charges/Income"
        UltraTab9.TabPage = Me.UltraTabPageControl9
        UltraTab9.Text = "Charges/Income"
        Me.ReportTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        Me.ReportTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.ReportTab.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(392, 491)
        '
        'Reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.CouponFrame)
        Me.Controls.Add(Me.ReportTab)
        Me.Controls.Add(Me.EmailStatus)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.OptionsTab)
        Me.Controls.Add(Me.lblLoading)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Reports"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reports"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.ClassListOpts.ResumeLayout(False)
        Me.ClassSchedGroup.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ClassListType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.AttendPrintOptGroup.ResumeLayout(False)
        Me.AttendPrintGroup.ResumeLayout(False)
        Me.AttendDateGroup.ResumeLayout(False)
        Me.AttendSortGroup.ResumeLayout(False)
        CType(Me.AttendSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttendListTypeGroup.ResumeLayout(False)
        CType(Me.AttendListTypeOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AttendOptionsGroup.ResumeLayout(False)
        CType(Me.AttendOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.AcctListOptGroup.ResumeLayout(False)
        Me.AcctRegGroup.ResumeLayout(False)
        Me.AcctRegGroup.PerformLayout()
        Me.AcctReportSelectionGroup.ResumeLayout(False)
        Me.AcctReportGroup.ResumeLayout(False)
        Me.AcctReportGroup.PerformLayout()
        Me.AcctReportOptGroup.ResumeLayout(False)
        CType(Me.ConfOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgCodeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_ChgCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.StuPhoneGroup.ResumeLayout(False)
        Me.StuSelectionGroup.ResumeLayout(False)
        Me.StuSelectionGroup.PerformLayout()
        Me.StuReportGroup.ResumeLayout(False)
        CType(Me.StuReportOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.MLTypeFrame.ResumeLayout(False)
        Me.MLTypeFrame.PerformLayout()
        Me.MLSortFrame.ResumeLayout(False)
        CType(Me.MLSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MLOptionsFrame.ResumeLayout(False)
        Me.MLOptionsFrame.PerformLayout()
        Me.LblFrame.ResumeLayout(False)
        CType(Me.LblCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelTab.ResumeLayout(False)
        Me.StuidentLabels.ResumeLayout(False)
        CType(Me.MLStudents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountLabels.ResumeLayout(False)
        CType(Me.MLAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReturnLabels.ResumeLayout(False)
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ARReportGroup.ResumeLayout(False)
        CType(Me.ARReportOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.StmtTab.ResumeLayout(False)
        Me.StmtNotePage.ResumeLayout(False)
        Me.StmtNotePage.PerformLayout()
        Me.PmtTermsPage.ResumeLayout(False)
        Me.PmtTermsPage.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.StmtSelGroup.ResumeLayout(False)
        Me.StmtReportGroup.ResumeLayout(False)
        Me.StmtReportGroup.PerformLayout()
        CType(Me.StmtOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.UltraTabPageControl8.PerformLayout()
        Me.PmtSortGroup.ResumeLayout(False)
        CType(Me.PmtSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PmtTypeGroup.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PmtReportType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.OptionsTab.ResumeLayout(False)
        Me.ClassList.ResumeLayout(False)
        Me.ClassList.PerformLayout()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccountList.ResumeLayout(False)
        CType(Me.AcctSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StudentList.ResumeLayout(False)
        CType(Me.StuSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StaffList.ResumeLayout(False)
        CType(Me.StaffGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MailCodeList.ResumeLayout(False)
        CType(Me.MailCodeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthList.ResumeLayout(False)
        Me.DayList.ResumeLayout(False)
        Me.AcctBillingList.ResumeLayout(False)
        Me.Dates.ResumeLayout(False)
        Me.DateGroup.ResumeLayout(False)
        Me.DateGroup.PerformLayout()
        Me.EmailStatus.ResumeLayout(False)
        CType(Me.AccountMCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CouponFrame.ResumeLayout(False)
        Me.CouponFrame.PerformLayout()
        CType(Me.Interval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Coupons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

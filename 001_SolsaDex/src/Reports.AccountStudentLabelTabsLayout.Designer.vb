Partial Class Reports
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChgCode", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgID")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GLNo")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChgDesc", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Kind")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tax")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Chk", 0)
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type", 1)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        '
        'lblTaxTo
        '
        Me.lblTaxTo.Text = "To"
        Me.lblTaxTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTaxTo.Visible = False
        '
        'lblTaxFrom
        '
        Me.lblTaxFrom.Location = New System.Drawing.Point(200, 40)
        Me.lblTaxFrom.Name = "lblTaxFrom"
        Me.lblTaxFrom.Size = New System.Drawing.Size(39, 24)
        Me.lblTaxFrom.TabIndex = 4
        Me.lblTaxFrom.Text = "From"
        Me.lblTaxFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTaxFrom.Visible = False
        '
        'TaxTDate
        '
        Me.TaxTDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TaxTDate.Location = New System.Drawing.Point(240, 64)
        Me.TaxTDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TaxTDate.Name = "TaxTDate"
        Me.TaxTDate.Size = New System.Drawing.Size(104, 23)
        Me.TaxTDate.TabIndex = 7
        Me.TaxTDate.TabStop = False
        Me.TaxTDate.Visible = False
        '
        'TaxFDate
        '
        Me.TaxFDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TaxFDate.Location = New System.Drawing.Point(240, 40)
        Me.TaxFDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TaxFDate.Name = "TaxFDate"
        Me.TaxFDate.Size = New System.Drawing.Size(104, 23)
        Me.TaxFDate.TabIndex = 6
        Me.TaxFDate.TabStop = False
        Me.TaxFDate.Visible = False
        '
        'AcctStatusList
        '
        Me.AcctStatusList.FormattingEnabled = True
        Me.AcctStatusList.Items.AddRange(New Object() {"All", "Active", "Inactive", "Active & Inactive", "Prospect", "Individual"})
        Me.AcctStatusList.Location = New System.Drawing.Point(160, 12)
        Me.AcctStatusList.Name = "AcctStatusList"
        Me.AcctStatusList.Size = New System.Drawing.Size(136, 24)
        Me.AcctStatusList.TabIndex = 3
        '
        'AcctSelOpt3
        '
        Me.AcctSelOpt3.Location = New System.Drawing.Point(8, 64)
        Me.AcctSelOpt3.Name = "AcctSelOpt3"
        Me.AcctSelOpt3.Size = New System.Drawing.Size(200, 20)
        Me.AcctSelOpt3.TabIndex = 2
        Me.AcctSelOpt3.Text = "No E-Mail Address"
        Me.AcctSelOpt3.UseVisualStyleBackColor = True
        '
        'AcctSelOpt2
        '
        Me.AcctSelOpt2.Location = New System.Drawing.Point(8, 40)
        Me.AcctSelOpt2.Name = "AcctSelOpt2"
        Me.AcctSelOpt2.Size = New System.Drawing.Size(144, 20)
        Me.AcctSelOpt2.TabIndex = 1
        Me.AcctSelOpt2.Text = "By Mail Code"
        Me.AcctSelOpt2.UseVisualStyleBackColor = True
        '
        'AcctSelOpt1
        '
        Me.AcctSelOpt1.Checked = True
        Me.AcctSelOpt1.Location = New System.Drawing.Point(8, 16)
        Me.AcctSelOpt1.Name = "AcctSelOpt1"
        Me.AcctSelOpt1.Size = New System.Drawing.Size(144, 20)
        Me.AcctSelOpt1.TabIndex = 0
        Me.AcctSelOpt1.TabStop = True
        Me.AcctSelOpt1.Text = "Accounts"
        Me.AcctSelOpt1.UseVisualStyleBackColor = True
        '
        'AcctReportGroup
        '
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt16)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt15)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt14)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt13)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt12)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt11)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt10)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt9)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt8)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt7)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt6)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt5)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt4)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt3)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt2)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt1)
        Me.AcctReportGroup.Controls.Add(Me.AcctRepOpt0)
        Me.AcctReportGroup.Location = New System.Drawing.Point(8, 0)
        Me.AcctReportGroup.Name = "AcctReportGroup"
        Me.AcctReportGroup.Size = New System.Drawing.Size(368, 216)
        Me.AcctReportGroup.TabIndex = 0
        Me.AcctReportGroup.TabStop = False
        Me.AcctReportGroup.Text = "Select Report Type"
        '
        'AcctRepOpt16
        '
        Me.AcctRepOpt16.AutoSize = True
        Me.AcctRepOpt16.Location = New System.Drawing.Point(200, 66)
        Me.AcctRepOpt16.Name = "AcctRepOpt16"
        Me.AcctRepOpt16.Size = New System.Drawing.Size(129, 21)
        Me.AcctRepOpt16.TabIndex = 10
        Me.AcctRepOpt16.Text = "Recurring Billing"
        Me.AcctRepOpt16.UseVisualStyleBackColor = True
        '
        'AcctRepOpt15
        '
        Me.AcctRepOpt15.AutoSize = True
        Me.AcctRepOpt15.Location = New System.Drawing.Point(200, 192)
        Me.AcctRepOpt15.Name = "AcctRepOpt15"
        Me.AcctRepOpt15.Size = New System.Drawing.Size(138, 21)
        Me.AcctRepOpt15.TabIndex = 16
        Me.AcctRepOpt15.Text = "Student Summary"
        Me.AcctRepOpt15.UseVisualStyleBackColor = True
        '
        'AcctRepOpt14
        '
        Me.AcctRepOpt14.AutoSize = True
        Me.AcctRepOpt14.Location = New System.Drawing.Point(200, 171)
        Me.AcctRepOpt14.Name = "AcctRepOpt14"
        Me.AcctRepOpt14.Size = New System.Drawing.Size(90, 21)
        Me.AcctRepOpt14.TabIndex = 15
        Me.AcctRepOpt14.Text = "Tax Credit"
        Me.AcctRepOpt14.UseVisualStyleBackColor = True
        '
        'AcctRepOpt13
        '
        Me.AcctRepOpt13.AutoSize = True
        Me.AcctRepOpt13.Location = New System.Drawing.Point(200, 150)
        Me.AcctRepOpt13.Name = "AcctRepOpt13"
        Me.AcctRepOpt13.Size = New System.Drawing.Size(142, 21)
        Me.AcctRepOpt13.TabIndex = 14
        Me.AcctRepOpt13.Text = "Tuition Calculation"
        Me.AcctRepOpt13.UseVisualStyleBackColor = True
        '
        'AcctRepOpt12
        '
        Me.AcctRepOpt12.AutoSize = True
        Me.AcctRepOpt12.Location = New System.Drawing.Point(200, 129)
        Me.AcctRepOpt12.Name = "AcctRepOpt12"
        Me.AcctRepOpt12.Size = New System.Drawing.Size(80, 21)
        Me.AcctRepOpt12.TabIndex = 13
        Me.AcctRepOpt12.Text = "ID Cards"
        Me.AcctRepOpt12.UseVisualStyleBackColor = True
        '
        'AcctRepOpt11
        '
        Me.AcctRepOpt11.AutoSize = True
        Me.AcctRepOpt11.Location = New System.Drawing.Point(200, 108)
        Me.AcctRepOpt11.Name = "AcctRepOpt11"
        Me.AcctRepOpt11.Size = New System.Drawing.Size(71, 21)
        Me.AcctRepOpt11.TabIndex = 12
        Me.AcctRepOpt11.Text = "Source"
        Me.AcctRepOpt11.UseVisualStyleBackColor = True
        '
        'AcctRepOpt10
        '
        Me.AcctRepOpt10.AutoSize = True
        Me.AcctRepOpt10.Location = New System.Drawing.Point(200, 87)
        Me.AcctRepOpt10.Name = "AcctRepOpt10"
        Me.AcctRepOpt10.Size = New System.Drawing.Size(55, 21)
        Me.AcctRepOpt10.TabIndex = 11
        Me.AcctRepOpt10.Text = "Alert"
        Me.AcctRepOpt10.UseVisualStyleBackColor = True
        '
        'AcctRepOpt9
        '
        Me.AcctRepOpt9.AutoSize = True
        Me.AcctRepOpt9.Location = New System.Drawing.Point(200, 45)
        Me.AcctRepOpt9.Name = "AcctRepOpt9"
        Me.AcctRepOpt9.Size = New System.Drawing.Size(104, 21)
        Me.AcctRepOpt9.TabIndex = 9
        Me.AcctRepOpt9.Text = "Credit Cards"
        Me.AcctRepOpt9.UseVisualStyleBackColor = True
        '
        'AcctRepOpt8
        '
        Me.AcctRepOpt8.AutoSize = True
        Me.AcctRepOpt8.Location = New System.Drawing.Point(200, 24)
        Me.AcctRepOpt8.Name = "AcctRepOpt8"
        Me.AcctRepOpt8.Size = New System.Drawing.Size(88, 21)
        Me.AcctRepOpt8.TabIndex = 8
        Me.AcctRepOpt8.Text = "Mail Code"
        Me.AcctRepOpt8.UseVisualStyleBackColor = True
        '
        'AcctRepOpt7
        '
        Me.AcctRepOpt7.AutoSize = True
        Me.AcctRepOpt7.Location = New System.Drawing.Point(8, 192)
        Me.AcctRepOpt7.Name = "AcctRepOpt7"
        Me.AcctRepOpt7.Size = New System.Drawing.Size(85, 21)
        Me.AcctRepOpt7.TabIndex = 7
        Me.AcctRepOpt7.Text = "Summary"
        Me.AcctRepOpt7.UseVisualStyleBackColor = True
        '
        'AcctRepOpt6
        '
        Me.AcctRepOpt6.AutoSize = True
        Me.AcctRepOpt6.Location = New System.Drawing.Point(8, 168)
        Me.AcctRepOpt6.Name = "AcctRepOpt6"
        Me.AcctRepOpt6.Size = New System.Drawing.Size(138, 21)
        Me.AcctRepOpt6.TabIndex = 6
        Me.AcctRepOpt6.Text = "Registration Form"
        Me.AcctRepOpt6.UseVisualStyleBackColor = True
        '
        'AcctRepOpt5
        '
        Me.AcctRepOpt5.AutoSize = True
        Me.AcctRepOpt5.Location = New System.Drawing.Point(8, 144)
        Me.AcctRepOpt5.Name = "AcctRepOpt5"
        Me.AcctRepOpt5.Size = New System.Drawing.Size(118, 21)
        Me.AcctRepOpt5.TabIndex = 5
        Me.AcctRepOpt5.Text = "Coupon Books"
        Me.AcctRepOpt5.UseVisualStyleBackColor = True
        '
        'AcctRepOpt4
        '
        Me.AcctRepOpt4.AutoSize = True
        Me.AcctRepOpt4.Location = New System.Drawing.Point(8, 120)
        Me.AcctRepOpt4.Name = "AcctRepOpt4"
        Me.AcctRepOpt4.Size = New System.Drawing.Size(134, 21)
        Me.AcctRepOpt4.TabIndex = 4
        Me.AcctRepOpt4.Text = "Billing Frequency"
        Me.AcctRepOpt4.UseVisualStyleBackColor = True
        '
        'AcctRepOpt3
        '
        Me.AcctRepOpt3.AutoSize = True
        Me.AcctRepOpt3.Location = New System.Drawing.Point(8, 96)
        Me.AcctRepOpt3.Name = "AcctRepOpt3"
        Me.AcctRepOpt3.Size = New System.Drawing.Size(63, 21)
        Me.AcctRepOpt3.TabIndex = 3
        Me.AcctRepOpt3.Text = "Notes"
        Me.AcctRepOpt3.UseVisualStyleBackColor = True
        '
        'AcctRepOpt2
        '
        Me.AcctRepOpt2.AutoSize = True
        Me.AcctRepOpt2.Location = New System.Drawing.Point(8, 72)
        Me.AcctRepOpt2.Name = "AcctRepOpt2"
        Me.AcctRepOpt2.Size = New System.Drawing.Size(96, 21)
        Me.AcctRepOpt2.TabIndex = 2
        Me.AcctRepOpt2.Text = "Information"
        Me.AcctRepOpt2.UseVisualStyleBackColor = True
        '
        'AcctRepOpt1
        '
        Me.AcctRepOpt1.AutoSize = True
        Me.AcctRepOpt1.Location = New System.Drawing.Point(8, 48)
        Me.AcctRepOpt1.Name = "AcctRepOpt1"
        Me.AcctRepOpt1.Size = New System.Drawing.Size(105, 21)
        Me.AcctRepOpt1.TabIndex = 1
        Me.AcctRepOpt1.Text = "Confirmation"
        Me.AcctRepOpt1.UseVisualStyleBackColor = True
        '
        'AcctRepOpt0
        '
        Me.AcctRepOpt0.AutoSize = True
        Me.AcctRepOpt0.Location = New System.Drawing.Point(8, 24)
        Me.AcctRepOpt0.Name = "AcctRepOpt0"
        Me.AcctRepOpt0.Size = New System.Drawing.Size(103, 21)
        Me.AcctRepOpt0.TabIndex = 0
        Me.AcctRepOpt0.Text = "Account List"
        Me.AcctRepOpt0.UseVisualStyleBackColor = True
        '
        'AcctReportOptGroup
        '
        Me.AcctReportOptGroup.Controls.Add(Me.ConfChk2)
        Me.AcctReportOptGroup.Controls.Add(Me.ConfChk3)
        Me.AcctReportOptGroup.Controls.Add(Me.ConfChk1)
        Me.AcctReportOptGroup.Controls.Add(Me.lblTuitionCalc)
        Me.AcctReportOptGroup.Controls.Add(Me.TuitionCalc)
        Me.AcctReportOptGroup.Controls.Add(Me.ConfOption)
        Me.AcctReportOptGroup.Controls.Add(Me.ConfChk4)
        Me.AcctReportOptGroup.Controls.Add(Me.ZeroChk)
        Me.AcctReportOptGroup.Location = New System.Drawing.Point(8, 296)
        Me.AcctReportOptGroup.Name = "AcctReportOptGroup"
        Me.AcctReportOptGroup.Size = New System.Drawing.Size(368, 128)
        Me.AcctReportOptGroup.TabIndex = 7
        Me.AcctReportOptGroup.TabStop = False
        '
        'ConfChk2
        '
        Me.ConfChk2.Checked = True
        Me.ConfChk2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfChk2.Location = New System.Drawing.Point(8, 37)
        Me.ConfChk2.Name = "ConfChk2"
        Me.ConfChk2.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk2.TabIndex = 9
        Me.ConfChk2.Text = "Include Teacher Name"
        Me.ConfChk2.UseVisualStyleBackColor = True
        '
        'ConfChk3
        '
        Me.ConfChk3.Location = New System.Drawing.Point(8, 58)
        Me.ConfChk3.Name = "ConfChk3"
        Me.ConfChk3.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk3.TabIndex = 8
        Me.ConfChk3.Text = "Include Class Description"
        Me.ConfChk3.UseVisualStyleBackColor = True
        '
        'ConfChk1
        '
        Me.ConfChk1.Checked = True
        Me.ConfChk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfChk1.Location = New System.Drawing.Point(8, 16)
        Me.ConfChk1.Name = "ConfChk1"
        Me.ConfChk1.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk1.TabIndex = 0
        Me.ConfChk1.Text = "Include Tuition Amount"
        Me.ConfChk1.UseVisualStyleBackColor = True
        '
        'lblTuitionCalc
        '
        Me.lblTuitionCalc.Location = New System.Drawing.Point(8, 96)
        Me.lblTuitionCalc.Name = "lblTuitionCalc"
        Me.lblTuitionCalc.Size = New System.Drawing.Size(208, 24)
        Me.lblTuitionCalc.TabIndex = 6
        Me.lblTuitionCalc.Text = "Select Tuition Calculation Method"
        Me.lblTuitionCalc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TuitionCalc
        '
        Me.TuitionCalc.FormattingEnabled = True
        Me.TuitionCalc.Items.AddRange(New Object() {"All Methods", "Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom Tuition"})
        Me.TuitionCalc.Location = New System.Drawing.Point(216, 96)
        Me.TuitionCalc.Name = "TuitionCalc"
        Me.TuitionCalc.Size = New System.Drawing.Size(128, 24)
        Me.TuitionCalc.TabIndex = 7
        Me.TuitionCalc.TabStop = False
        '
        'ConfOption
        '
        Me.ConfOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ConfOption.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem3.DataValue = 0
        ValueListItem3.DisplayText = "Long Form"
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Short Form"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Post Card"
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "5"" x 8"" Card"
        Me.ConfOption.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.ConfOption.ItemSpacingVertical = 8
        Me.ConfOption.Location = New System.Drawing.Point(232, 8)
        Me.ConfOption.Name = "ConfOption"
        Me.ConfOption.Size = New System.Drawing.Size(132, 104)
        Me.ConfOption.TabIndex = 5
        '
        'ConfChk4
        '
        Me.ConfChk4.Location = New System.Drawing.Point(8, 80)
        Me.ConfChk4.Name = "ConfChk4"
        Me.ConfChk4.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk4.TabIndex = 10
        Me.ConfChk4.Text = "Include Class Requirements"
        Me.ConfChk4.UseVisualStyleBackColor = True
        '
        'ZeroChk
        '
        Me.ZeroChk.Location = New System.Drawing.Point(8, 76)
        Me.ZeroChk.Name = "ZeroChk"
        Me.ZeroChk.Size = New System.Drawing.Size(144, 20)
        Me.ZeroChk.TabIndex = 4
        Me.ZeroChk.Text = "Zero Tuition Only"
        Me.ZeroChk.UseVisualStyleBackColor = True
        '
        'ChgCodeGrid
        '
        Me.ChgCodeGrid.DataSource = Me.ChgCodeBindingSource
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChgCodeGrid.DisplayLayout.Appearance = Appearance18
        Me.ChgCodeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn9.Header.Appearance = Appearance19
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance20
        UltraGridColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance21
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn11.CellAppearance = Appearance22
        UltraGridColumn11.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance17
        UltraGridColumn11.Header.Caption = "G/L No"
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn11.Width = 56
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance27.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance27
        UltraGridColumn12.Header.Caption = "Description"
        UltraGridColumn12.Header.VisiblePosition = 4
        UltraGridColumn12.Width = 186
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance28.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance28
        UltraGridColumn13.Header.VisiblePosition = 6
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 40
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        Appearance29.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance29
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn14.Format = "#,##0.00"
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance23
        UltraGridColumn14.Header.VisiblePosition = 5
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.Width = 48
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance24
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.Width = 40
        UltraGridColumn16.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn16.CellButtonAppearance = Appearance25
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance26.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance26
        UltraGridColumn16.Header.Caption = ""
        UltraGridColumn16.Header.VisiblePosition = 2
        UltraGridColumn16.NullText = ""
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn16.Width = 34
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance10
        UltraGridColumn17.Header.VisiblePosition = 7
        UltraGridColumn17.Width = 89
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17})
        UltraGridBand2.MaxRows = 6
        Me.ChgCodeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ChgCodeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgCodeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ChgCodeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance11.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.Appearance = Appearance11
        Appearance12.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance12
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ChgCodeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.ChgCodeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ChgCodeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChgCodeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance14.BackColor = System.Drawing.SystemColors.Highlight
        Appearance14.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChgCodeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance14
        Me.ChgCodeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ChgCodeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ChgCodeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ChgCodeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance1.BorderColor = System.Drawing.Color.Silver
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ChgCodeGrid.DisplayLayout.Override.CellAppearance = Appearance1
        Me.ChgCodeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.ChgCodeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance2.BackColor = System.Drawing.SystemColors.Control
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.ChgCodeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance2
        Appearance3.TextHAlignAsString = "Left"
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ChgCodeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.ChgCodeGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Me.ChgCodeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ChgCodeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.ChgCodeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ChgCodeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ChgCodeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ChgCodeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ChgCodeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgCodeGrid.Location = New System.Drawing.Point(4, 304)
        Me.ChgCodeGrid.Name = "ChgCodeGrid"
        Me.ChgCodeGrid.Size = New System.Drawing.Size(384, 168)
        Me.ChgCodeGrid.TabIndex = 11
        Me.ChgCodeGrid.Text = "Select Charge Codes for Tax Credit Report"
        Me.ChgCodeGrid.Visible = False
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_ChgCode
        '
        'DB_ChgCode
        '
        Me.DB_ChgCode.DataSetName = "DB_ChgCode"
        Me.DB_ChgCode.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.StuPhoneGroup)
        Me.UltraTabPageControl4.Controls.Add(Me.StuSelectionGroup)
        Me.UltraTabPageControl4.Controls.Add(Me.StuLastFirst2)
        Me.UltraTabPageControl4.Controls.Add(Me.StuReportGroup)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(392, 491)
        '
        'StuPhoneGroup
        '
        Me.StuPhoneGroup.Controls.Add(Me.StuChk14)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk10)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk9)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk8)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk7)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk6)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk12)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk11)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk13)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk2)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk5)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk4)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk3)
        Me.StuPhoneGroup.Controls.Add(Me.StuChk1)
        Me.StuPhoneGroup.Location = New System.Drawing.Point(8, 340)
        Me.StuPhoneGroup.Name = "StuPhoneGroup"
        Me.StuPhoneGroup.Size = New System.Drawing.Size(376, 144)
        Me.StuPhoneGroup.TabIndex = 8
        Me.StuPhoneGroup.TabStop = False
        Me.StuPhoneGroup.Text = "Student Phone List Options"
        '
        'StuChk14
        '
        Me.StuChk14.Location = New System.Drawing.Point(240, 88)
        Me.StuChk14.Name = "StuChk14"
        Me.StuChk14.Size = New System.Drawing.Size(128, 24)
        Me.StuChk14.TabIndex = 13
        Me.StuChk14.Text = "Emergency Info"
        Me.StuChk14.UseVisualStyleBackColor = True
        '
        'StuChk10
        '
        Me.StuChk10.Location = New System.Drawing.Point(112, 112)
        Me.StuChk10.Name = "StuChk10"
        Me.StuChk10.Size = New System.Drawing.Size(136, 24)
        Me.StuChk10.TabIndex = 9
        Me.StuChk10.Text = "Parent 2 Phones"
        Me.StuChk10.UseVisualStyleBackColor = True
        '
        'StuChk9
        '
        Me.StuChk9.Location = New System.Drawing.Point(112, 88)
        Me.StuChk9.Name = "StuChk9"
        Me.StuChk9.Size = New System.Drawing.Size(136, 24)
        Me.StuChk9.TabIndex = 8
        Me.StuChk9.Text = "Parent 1 Phones"
        Me.StuChk9.UseVisualStyleBackColor = True
        '
        'StuChk8
        '
        Me.StuChk8.Location = New System.Drawing.Point(112, 64)
        Me.StuChk8.Name = "StuChk8"
        Me.StuChk8.Size = New System.Drawing.Size(128, 24)
        Me.StuChk8.TabIndex = 7
        Me.StuChk8.Text = "Account Name"
        Me.StuChk8.UseVisualStyleBackColor = True
        '
        'StuChk7
        '
        Me.StuChk7.Location = New System.Drawing.Point(112, 40)
        Me.StuChk7.Name = "StuChk7"
        Me.StuChk7.Size = New System.Drawing.Size(128, 24)
        Me.StuChk7.TabIndex = 6
        Me.StuChk7.Text = "Medical Info"
        Me.StuChk7.UseVisualStyleBackColor = True
        '
        'StuChk6
        '
        Me.StuChk6.Location = New System.Drawing.Point(112, 16)
        Me.StuChk6.Name = "StuChk6"
        Me.StuChk6.Size = New System.Drawing.Size(128, 24)
        Me.StuChk6.TabIndex = 5
        Me.StuChk6.Text = "Student Email"
        Me.StuChk6.UseVisualStyleBackColor = True
        '
        'StuChk12
        '
        Me.StuChk12.Location = New System.Drawing.Point(240, 40)
        Me.StuChk12.Name = "StuChk12"
        Me.StuChk12.Size = New System.Drawing.Size(136, 24)
        Me.StuChk12.TabIndex = 11
        Me.StuChk12.Text = "Account Number"
        Me.StuChk12.UseVisualStyleBackColor = True
        '
        'StuChk11
        '
        Me.StuChk11.Location = New System.Drawing.Point(240, 16)
        Me.StuChk11.Name = "StuChk11"
        Me.StuChk11.Size = New System.Drawing.Size(128, 24)
        Me.StuChk11.TabIndex = 10
        Me.StuChk11.Text = "Classes"
        Me.StuChk11.UseVisualStyleBackColor = True
        '
        'StuChk13
        '
        Me.StuChk13.Location = New System.Drawing.Point(240, 64)
        Me.StuChk13.Name = "StuChk13"
        Me.StuChk13.Size = New System.Drawing.Size(128, 24)
        Me.StuChk13.TabIndex = 12
        Me.StuChk13.Text = "Account Email"
        Me.StuChk13.UseVisualStyleBackColor = True
        '
        'StuChk2
        '
        Me.StuChk2.Location = New System.Drawing.Point(8, 40)
        Me.StuChk2.Name = "StuChk2"
        Me.StuChk2.Size = New System.Drawing.Size(96, 24)
        Me.StuChk2.TabIndex = 1
        Me.StuChk2.Text = "Address"
        Me.StuChk2.UseVisualStyleBackColor = True
        '
        'StuChk5
        '
        Me.StuChk5.Location = New System.Drawing.Point(8, 112)
        Me.StuChk5.Name = "StuChk5"
        Me.StuChk5.Size = New System.Drawing.Size(96, 24)
        Me.StuChk5.TabIndex = 4
        Me.StuChk5.Text = "Age"
        Me.StuChk5.UseVisualStyleBackColor = True
        '
        'StuChk4
        '
        Me.StuChk4.Location = New System.Drawing.Point(8, 88)
        Me.StuChk4.Name = "StuChk4"
        Me.StuChk4.Size = New System.Drawing.Size(96, 24)
        Me.StuChk4.TabIndex = 3
        Me.StuChk4.Text = "Birthday"
        Me.StuChk4.UseVisualStyleBackColor = True
        '
        'StuChk3
        '
        Me.StuChk3.Location = New System.Drawing.Point(8, 64)
        Me.StuChk3.Name = "StuChk3"
        Me.StuChk3.Size = New System.Drawing.Size(96, 24)
        Me.StuChk3.TabIndex = 2
        Me.StuChk3.Text = "City, State"
        Me.StuChk3.UseVisualStyleBackColor = True
        '
        'StuChk1
        '
        Me.StuChk1.Location = New System.Drawing.Point(8, 16)
        Me.StuChk1.Name = "StuChk1"
        Me.StuChk1.Size = New System.Drawing.Size(96, 24)
        Me.StuChk1.TabIndex = 0
        Me.StuChk1.Text = "Phones"
        Me.StuChk1.UseVisualStyleBackColor = True
        '
        'StuSelectionGroup
        '
        Me.StuSelectionGroup.Controls.Add(Me.StuSelOpt5)
        Me.StuSelectionGroup.Controls.Add(Me.chkStuMale)
        Me.StuSelectionGroup.Controls.Add(Me.chkStuFemale)
        Me.StuSelectionGroup.Controls.Add(Me.StuSelOpt2)
        Me.StuSelectionGroup.Controls.Add(Me.StuStatusList)
        Me.StuSelectionGroup.Controls.Add(Me.StuSelOpt4)
        Me.StuSelectionGroup.Controls.Add(Me.StuSelOpt3)
        Me.StuSelectionGroup.Controls.Add(Me.StuSelOpt1)
        Me.StuSelectionGroup.Controls.Add(Me.StuSelChk1)
        Me.StuSelectionGroup.Location = New System.Drawing.Point(8, 228)
        Me.StuSelectionGroup.Name = "StuSelectionGroup"
        Me.StuSelectionGroup.Size = New System.Drawing.Size(376, 112)
        Me.StuSelectionGroup.TabIndex = 2
        Me.StuSelectionGroup.TabStop = False
        Me.StuSelectionGroup.Text = "Report Selection"
        '
        'StuSelOpt5
        '
        Me.StuSelOpt5.Location = New System.Drawing.Point(160, 88)
        Me.StuSelOpt5.Name = "StuSelOpt5"
        Me.StuSelOpt5.Size = New System.Drawing.Size(192, 20)
        Me.StuSelOpt5.TabIndex = 4
        Me.StuSelOpt5.Text = "Student Discount Checked"
        Me.StuSelOpt5.UseVisualStyleBackColor = True
        '
        'chkStuMale
        '
        Me.chkStuMale.Checked = True
        Me.chkStuMale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStuMale.Location = New System.Drawing.Point(248, 40)
        Me.chkStuMale.Name = "chkStuMale"
        Me.chkStuMale.Size = New System.Drawing.Size(80, 24)
        Me.chkStuMale.TabIndex = 7
        Me.chkStuMale.Text = "Male"
        Me.chkStuMale.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkStuMale.UseVisualStyleBackColor = True
        '
        'chkStuFemale
        '
        Me.chkStuFemale.Checked = True
        Me.chkStuFemale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStuFemale.Location = New System.Drawing.Point(160, 40)
        Me.chkStuFemale.Name = "chkStuFemale"
        Me.chkStuFemale.Size = New System.Drawing.Size(80, 24)
        Me.chkStuFemale.TabIndex = 6
        Me.chkStuFemale.Text = "Female"
        Me.chkStuFemale.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkStuFemale.UseVisualStyleBackColor = True
        '
        'StuSelOpt2
        '
        Me.StuSelOpt2.Location = New System.Drawing.Point(8, 40)
        Me.StuSelOpt2.Name = "StuSelOpt2"
        Me.StuSelOpt2.Size = New System.Drawing.Size(112, 20)
        Me.StuSelOpt2.TabIndex = 1
        Me.StuSelOpt2.Text = "By Class"
        Me.StuSelOpt2.UseVisualStyleBackColor = True
        '
        'StuStatusList
        '
        Me.StuStatusList.FormattingEnabled = True
        Me.StuStatusList.Items.AddRange(New Object() {"All", "Active", "Inactive", "Active & Inactive", "Prospect", "Individual"})
        Me.StuStatusList.Location = New System.Drawing.Point(160, 16)
        Me.StuStatusList.Name = "StuStatusList"
        Me.StuStatusList.Size = New System.Drawing.Size(136, 24)
        Me.StuStatusList.TabIndex = 5
        '
        'StuSelOpt4
        '
        Me.StuSelOpt4.Location = New System.Drawing.Point(8, 88)
        Me.StuSelOpt4.Name = "StuSelOpt4"
        Me.StuSelOpt4.Size = New System.Drawing.Size(144, 20)
        Me.StuSelOpt4.TabIndex = 3
        Me.StuSelOpt4.Text = "No E-Mail Address"
        Me.StuSelOpt4.UseVisualStyleBackColor = True
        '
        'StuSelOpt3
        '
        Me.StuSelOpt3.Location = New System.Drawing.Point(8, 64)
        Me.StuSelOpt3.Name = "StuSelOpt3"
        Me.StuSelOpt3.Size = New System.Drawing.Size(112, 20)
        Me.StuSelOpt3.TabIndex = 2
        Me.StuSelOpt3.Text = "By Mail Code"
        Me.StuSelOpt3.UseVisualStyleBackColor = True
        '
        'StuSelOpt1
        '
        Me.StuSelOpt1.Checked = True
        Me.StuSelOpt1.Location = New System.Drawing.Point(8, 16)
        Me.StuSelOpt1.Name = "StuSelOpt1"
        Me.StuSelOpt1.Size = New System.Drawing.Size(112, 20)
        Me.StuSelOpt1.TabIndex = 0
        Me.StuSelOpt1.TabStop = True
        Me.StuSelOpt1.Text = "Students"
        Me.StuSelOpt1.UseVisualStyleBackColor = True
        '
        'StuSelChk1
        '
        Me.StuSelChk1.AutoSize = True
        Me.StuSelChk1.Location = New System.Drawing.Point(120, 64)
        Me.StuSelChk1.Name = "StuSelChk1"
        Me.StuSelChk1.Size = New System.Drawing.Size(72, 21)
        Me.StuSelChk1.TabIndex = 8
        Me.StuSelChk1.Text = "Include"
        Me.StuSelChk1.UseVisualStyleBackColor = True
        Me.StuSelChk1.Visible = False
        '
        'StuLastFirst2
        '
        Me.StuLastFirst2.Checked = True
        Me.StuLastFirst2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StuLastFirst2.Location = New System.Drawing.Point(72, 208)
        Me.StuLastFirst2.Name = "StuLastFirst2"
        Me.StuLastFirst2.Size = New System.Drawing.Size(232, 24)
        Me.StuLastFirst2.TabIndex = 1
        Me.StuLastFirst2.Text = "Print LastName, FirstName"
        Me.StuLastFirst2.UseVisualStyleBackColor = True
        '
        'StuReportGroup
        '
        Me.StuReportGroup.Controls.Add(Me.StuReportOpt)
        Me.StuReportGroup.Location = New System.Drawing.Point(8, 8)
        Me.StuReportGroup.Name = "StuReportGroup"
        Me.StuReportGroup.Size = New System.Drawing.Size(376, 200)
        Me.StuReportGroup.TabIndex = 0
        Me.StuReportGroup.TabStop = False
        Me.StuReportGroup.Text = "Select Report Type"
        '
        'StuReportOpt
        '
        Me.StuReportOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.StuReportOpt.CheckedIndex = 0
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Student List"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Information"
        ValueListItem7.DataValue = 2
        ValueListItem7.DisplayText = "Attendance"
        ValueListItem8.DataValue = 3
        ValueListItem8.DisplayText = "Evaluation Form"
        ValueListItem9.DataValue = 4
        ValueListItem9.DisplayText = "Schools"
        ValueListItem10.DataValue = 5
        ValueListItem10.DisplayText = "Grade"
        ValueListItem11.DataValue = 6
        ValueListItem11.DisplayText = "Year Started"
        ValueListItem12.DataValue = 7
        ValueListItem12.DisplayText = "Month Registered"
        ValueListItem13.DataValue = 8
        ValueListItem13.DisplayText = "Age"
        ValueListItem14.DataValue = 9
        ValueListItem14.DisplayText = "Birthday"
        ValueListItem15.DataValue = 10
        ValueListItem15.DisplayText = "Mail Codes"
        ValueListItem16.DataValue = 11
        ValueListItem16.DisplayText = "Car Pool"
        ValueListItem17.DataValue = 12
        ValueListItem17.DisplayText = "Class History"
        ValueListItem18.DataValue = 13
        ValueListItem18.DisplayText = "No Classes"
        ValueListItem19.DataValue = 14
        ValueListItem19.DisplayText = "Notes"
        ValueListItem20.DataValue = 15
        ValueListItem20.DisplayText = "Medical"
        ValueListItem21.DataValue = 16
        ValueListItem21.DisplayText = "Enrolled Classes"
        ValueListItem22.DataValue = 17
        ValueListItem22.DisplayText = "Dropped Classes"
        ValueListItem23.DataValue = 18
        ValueListItem23.DisplayText = "Skills"
        ValueListItem24.DataValue = 19
        ValueListItem24.DisplayText = "ID Cards"
        ValueListItem25.DataValue = 20
        ValueListItem25.DisplayText = "Inactive"
        ValueListItem26.DataValue = 21
        ValueListItem26.DisplayText = "Wait List"
        ValueListItem27.DataValue = 22
        ValueListItem27.DisplayText = "Class Card"
        ValueListItem28.DataValue = 23
        ValueListItem28.DisplayText = "Schedule"
        Me.StuReportOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28})
        Me.StuReportOpt.ItemSpacingVertical = 4
        Me.StuReportOpt.Location = New System.Drawing.Point(8, 16)
        Me.StuReportOpt.Name = "StuReportOpt"
        Me.StuReportOpt.Size = New System.Drawing.Size(368, 184)
        Me.StuReportOpt.TabIndex = 0
        Me.StuReportOpt.Text = "Student List"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.MLStatus)
        Me.UltraTabPageControl5.Controls.Add(Me.MLStatusLbl)
        Me.UltraTabPageControl5.Controls.Add(Me.MLTypeFrame)
        Me.UltraTabPageControl5.Controls.Add(Me.MLSortFrame)
        Me.UltraTabPageControl5.Controls.Add(Me.MLOptionsFrame)
        Me.UltraTabPageControl5.Controls.Add(Me.LblFrame)
        Me.UltraTabPageControl5.Controls.Add(Me.LabelTab)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(392, 491)
        '
        'MLStatus
        '
        Me.MLStatus.FormattingEnabled = True
        Me.MLStatus.Items.AddRange(New Object() {"All", "Active", "Inactive", "Active & Inactive", "Prospect", "Individual"})
        Me.MLStatus.Location = New System.Drawing.Point(128, 216)
        Me.MLStatus.Name = "MLStatus"
        Me.MLStatus.Size = New System.Drawing.Size(136, 24)
        Me.MLStatus.TabIndex = 5
        '
        'MLStatusLbl
        '
        Me.MLStatusLbl.Location = New System.Drawing.Point(24, 216)
        Me.MLStatusLbl.Name = "MLStatusLbl"
        Me.MLStatusLbl.Size = New System.Drawing.Size(104, 24)
        Me.MLStatusLbl.TabIndex = 6
        Me.MLStatusLbl.Text = "Student Status"
        Me.MLStatusLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MLTypeFrame
        '
        Me.MLTypeFrame.Controls.Add(Me.MLType3)
        Me.MLTypeFrame.Controls.Add(Me.MLType2)
        Me.MLTypeFrame.Controls.Add(Me.MLType1)
        Me.MLTypeFrame.Controls.Add(Me.MLType0)
        Me.MLTypeFrame.Location = New System.Drawing.Point(16, 352)
        Me.MLTypeFrame.Name = "MLTypeFrame"
        Me.MLTypeFrame.Size = New System.Drawing.Size(208, 120)
        Me.MLTypeFrame.TabIndex = 5
        Me.MLTypeFrame.TabStop = False
        Me.MLTypeFrame.Text = "Label Type"
        '
        'MLType3
        '
        Me.MLType3.AutoSize = True
        Me.MLType3.Location = New System.Drawing.Point(8, 88)
        Me.MLType3.Name = "MLType3"
        Me.MLType3.Size = New System.Drawing.Size(195, 21)
        Me.MLType3.TabIndex = 3
        Me.MLType3.Text = "#10 Envelope w/No Return"
        Me.MLType3.UseVisualStyleBackColor = True
        '
        'MLType2
        '
        Me.MLType2.AutoSize = True
        Me.MLType2.Location = New System.Drawing.Point(8, 64)
        Me.MLType2.Name = "MLType2"
        Me.MLType2.Size = New System.Drawing.Size(173, 21)
        Me.MLType2.TabIndex = 2
        Me.MLType2.Text = "#10 Envelope w/Return"
        Me.MLType2.UseVisualStyleBackColor = True
        '
        'MLType1
        '
        Me.MLType1.AutoSize = True
        Me.MLType1.Location = New System.Drawing.Point(8, 40)
        Me.MLType1.Name = "MLType1"
        Me.MLType1.Size = New System.Drawing.Size(158, 21)
        Me.MLType1.TabIndex = 1
        Me.MLType1.Text = "Avery 5161 2-Across"
        Me.MLType1.UseVisualStyleBackColor = True
        '
        'MLType0
        '
        Me.MLType0.AutoSize = True
        Me.MLType0.Checked = True
        Me.MLType0.Location = New System.Drawing.Point(8, 16)
        Me.MLType0.Name = "MLType0"
        Me.MLType0.Size = New System.Drawing.Size(158, 21)
        Me.MLType0.TabIndex = 0
        Me.MLType0.TabStop = True
        Me.MLType0.Text = "Avery 5160 3-Across"
        Me.MLType0.UseVisualStyleBackColor = True
        '
        'MLSortFrame
        '
        Me.MLSortFrame.Controls.Add(Me.MLSort)
        Me.MLSortFrame.Location = New System.Drawing.Point(224, 248)
        Me.MLSortFrame.Name = "MLSortFrame"
        Me.MLSortFrame.Size = New System.Drawing.Size(152, 104)
        Me.MLSortFrame.TabIndex = 4
        Me.MLSortFrame.TabStop = False
        Me.MLSortFrame.Text = "Sort By"
        '
        'MLSort
        '
        Me.MLSort.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MLSort.CheckedIndex = 0
        ValueListItem29.DataValue = 0
        ValueListItem29.DisplayText = "Last Name"
        ValueListItem30.DataValue = 1
        ValueListItem30.DisplayText = "Zip Code"
        Me.MLSort.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem29, ValueListItem30})
        Me.MLSort.ItemSpacingHorizontal = 24
        Me.MLSort.ItemSpacingVertical = 8
        Me.MLSort.Location = New System.Drawing.Point(24, 24)
        Me.MLSort.Name = "MLSort"
        Me.MLSort.Size = New System.Drawing.Size(112, 64)
        Me.MLSort.TabIndex = 1
        Me.MLSort.Text = "Last Name"
        '
        'MLOptionsFrame
        '
        Me.MLOptionsFrame.Controls.Add(Me.MLOpt2)
        Me.MLOptionsFrame.Controls.Add(Me.MLOpt1)
        Me.MLOptionsFrame.Controls.Add(Me.MLOpt0)
        Me.MLOptionsFrame.Location = New System.Drawing.Point(16, 248)
        Me.MLOptionsFrame.Name = "MLOptionsFrame"
        Me.MLOptionsFrame.Size = New System.Drawing.Size(208, 104)
        Me.MLOptionsFrame.TabIndex = 3
        Me.MLOptionsFrame.TabStop = False
        Me.MLOptionsFrame.Text = "Label Options"
        '
        'MLOpt2
        '
        Me.MLOpt2.AutoSize = True
        Me.MLOpt2.Location = New System.Drawing.Point(16, 64)
        Me.MLOpt2.Name = "MLOpt2"
        Me.MLOpt2.Size = New System.Drawing.Size(133, 38)
        Me.MLOpt2.TabIndex = 2
        Me.MLOpt2.Text = "Class, Day, Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Student Name"
        Me.MLOpt2.UseVisualStyleBackColor = True
        '
        'MLOpt1
        '
        Me.MLOpt1.AutoSize = True
        Me.MLOpt1.Location = New System.Drawing.Point(16, 40)
        Me.MLOpt1.Name = "MLOpt1"
        Me.MLOpt1.Size = New System.Drawing.Size(132, 21)
        Me.MLOpt1.TabIndex = 1
        Me.MLOpt1.Text = "Account Number"
        Me.MLOpt1.UseVisualStyleBackColor = True
        '
        'MLOpt0
        '
        Me.MLOpt0.AutoSize = True
        Me.MLOpt0.Location = New System.Drawing.Point(16, 16)
        Me.MLOpt0.Name = "MLOpt0"
        Me.MLOpt0.Size = New System.Drawing.Size(97, 21)
        Me.MLOpt0.TabIndex = 0
        Me.MLOpt0.Text = "Name Only"
        Me.MLOpt0.UseVisualStyleBackColor = True
        '
        'LblFrame
        '
        Me.LblFrame.Controls.Add(Me.LblCol)
        Me.LblFrame.Controls.Add(Me.LblRow)
        Me.LblFrame.Controls.Add(Me.Label17)
        Me.LblFrame.Controls.Add(Me.Label14)
        Me.LblFrame.Location = New System.Drawing.Point(224, 352)
        Me.LblFrame.Name = "LblFrame"
        Me.LblFrame.Size = New System.Drawing.Size(152, 72)
        Me.LblFrame.TabIndex = 1
        Me.LblFrame.TabStop = False
        Me.LblFrame.Text = "Starting Label"
        '
        'LblCol
        '
        Me.LblCol.Location = New System.Drawing.Point(80, 24)
        Me.LblCol.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LblCol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LblCol.Name = "LblCol"
        Me.LblCol.Size = New System.Drawing.Size(56, 23)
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
        Me.LblRow.Size = New System.Drawing.Size(56, 23)
        Me.LblRow.TabIndex = 2
        Me.LblRow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LblRow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(80, 48)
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
        'LabelTab
        '
        Me.LabelTab.Controls.Add(Me.StuidentLabels)
        Me.LabelTab.Controls.Add(Me.AccountLabels)
        Me.LabelTab.Controls.Add(Me.ReturnLabels)
        Me.LabelTab.Location = New System.Drawing.Point(16, 8)
        Me.LabelTab.Name = "LabelTab"
        Me.LabelTab.SelectedIndex = 0
        Me.LabelTab.Size = New System.Drawing.Size(360, 200)
        Me.LabelTab.TabIndex = 0
        '
        'StuidentLabels
        '
        Me.StuidentLabels.Controls.Add(Me.MLStudents)
        Me.StuidentLabels.Location = New System.Drawing.Point(4, 25)
        Me.StuidentLabels.Name = "StuidentLabels"
        Me.StuidentLabels.Padding = New System.Windows.Forms.Padding(3)
        Me.StuidentLabels.Size = New System.Drawing.Size(352, 171)
        Me.StuidentLabels.TabIndex = 0
        Me.StuidentLabels.Text = "Student Labels"
        Me.StuidentLabels.UseVisualStyleBackColor = True
        '
        'MLStudents
        '
        Me.MLStudents.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MLStudents.CheckedIndex = 0
        ValueListItem31.DataValue = 0
        ValueListItem31.DisplayText = "Student Labels"
        ValueListItem32.DataValue = 1
        ValueListItem32.DisplayText = "Student Labels By Class"
        ValueListItem33.DataValue = 2
        ValueListItem33.DisplayText = "Student Labels By Mail Code"
        ValueListItem34.DataValue = 3
        ValueListItem34.DisplayText = "Student Labels By Birthday"
        Me.MLStudents.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34})
        Me.MLStudents.ItemSpacingHorizontal = 24
        Me.MLStudents.ItemSpacingVertical = 8
        Me.MLStudents.Location = New System.Drawing.Point(80, 8)
        Me.MLStudents.Name = "MLStudents"
        Me.MLStudents.Size = New System.Drawing.Size(200, 104)
        Me.MLStudents.TabIndex = 0
        Me.MLStudents.Text = "Student Labels"
        '
        'AccountLabels
        '
        Me.AccountLabels.Controls.Add(Me.MLAccounts)
        Me.AccountLabels.Location = New System.Drawing.Point(4, 25)
        Me.AccountLabels.Name = "AccountLabels"
        Me.AccountLabels.Padding = New System.Windows.Forms.Padding(3)
        Me.AccountLabels.Size = New System.Drawing.Size(352, 171)
        Me.AccountLabels.TabIndex = 1
        Me.AccountLabels.Text = "Account Labels"
        Me.AccountLabels.UseVisualStyleBackColor = True
        '
        'MLAccounts
        '
        Me.MLAccounts.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.MLAccounts.CheckedIndex = 0
    End Sub

End Class

Partial Class Reports
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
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
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 0)
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Account Labels"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Account Labels By Class"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Account Labels By Mail Code"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Account Labels By Billing Frequency"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Student Birthday with Account Address"
        ValueListItem6.DataValue = 5
        ValueListItem6.DisplayText = "Past Due Account Labels"
        Me.MLAccounts.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.MLAccounts.ItemSpacingHorizontal = 24
        Me.MLAccounts.ItemSpacingVertical = 8
        Me.MLAccounts.Location = New System.Drawing.Point(80, 8)
        Me.MLAccounts.Name = "MLAccounts"
        Me.MLAccounts.Size = New System.Drawing.Size(264, 160)
        Me.MLAccounts.TabIndex = 1
        Me.MLAccounts.Text = "Account Labels"
        '
        'ReturnLabels
        '
        Me.ReturnLabels.Controls.Add(Me.MLReturn)
        Me.ReturnLabels.Location = New System.Drawing.Point(4, 25)
        Me.ReturnLabels.Name = "ReturnLabels"
        Me.ReturnLabels.Size = New System.Drawing.Size(352, 171)
        Me.ReturnLabels.TabIndex = 2
        Me.ReturnLabels.Text = "Return Labels"
        Me.ReturnLabels.UseVisualStyleBackColor = True
        '
        'MLReturn
        '
        Me.MLReturn.Checked = True
        Me.MLReturn.Location = New System.Drawing.Point(80, 8)
        Me.MLReturn.Name = "MLReturn"
        Me.MLReturn.Size = New System.Drawing.Size(184, 24)
        Me.MLReturn.TabIndex = 0
        Me.MLReturn.TabStop = True
        Me.MLReturn.Text = "Return Address Labels"
        Me.MLReturn.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl6.Controls.Add(Me.ARReportGroup)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(392, 491)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ARSelOpt2)
        Me.GroupBox2.Controls.Add(Me.ARBillingFreqList)
        Me.GroupBox2.Controls.Add(Me.ARSelOpt4)
        Me.GroupBox2.Controls.Add(Me.ARSelOpt3)
        Me.GroupBox2.Controls.Add(Me.ARSelOpt1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 304)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 168)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Report Selection"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(8, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 24)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Include Accounts in Group"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ARSelOpt2
        '
        Me.ARSelOpt2.Location = New System.Drawing.Point(8, 40)
        Me.ARSelOpt2.Name = "ARSelOpt2"
        Me.ARSelOpt2.Size = New System.Drawing.Size(224, 20)
        Me.ARSelOpt2.TabIndex = 1
        Me.ARSelOpt2.Text = "Inactive Accounts"
        Me.ARSelOpt2.UseVisualStyleBackColor = True
        '
        'ARBillingFreqList
        '
        Me.ARBillingFreqList.FormattingEnabled = True
        Me.ARBillingFreqList.Location = New System.Drawing.Point(8, 136)
        Me.ARBillingFreqList.Name = "ARBillingFreqList"
        Me.ARBillingFreqList.Size = New System.Drawing.Size(224, 24)
        Me.ARBillingFreqList.TabIndex = 4
        '
        'ARSelOpt4
        '
        Me.ARSelOpt4.Location = New System.Drawing.Point(8, 88)
        Me.ARSelOpt4.Name = "ARSelOpt4"
        Me.ARSelOpt4.Size = New System.Drawing.Size(224, 20)
        Me.ARSelOpt4.TabIndex = 3
        Me.ARSelOpt4.Text = "All Accounts"
        Me.ARSelOpt4.UseVisualStyleBackColor = True
        '
        'ARSelOpt3
        '
        Me.ARSelOpt3.Location = New System.Drawing.Point(8, 64)
        Me.ARSelOpt3.Name = "ARSelOpt3"
        Me.ARSelOpt3.Size = New System.Drawing.Size(224, 20)
        Me.ARSelOpt3.TabIndex = 2
        Me.ARSelOpt3.Text = "Active and Inactive Accounts"
        Me.ARSelOpt3.UseVisualStyleBackColor = True
        '
        'ARSelOpt1
        '
        Me.ARSelOpt1.Checked = True
        Me.ARSelOpt1.Location = New System.Drawing.Point(8, 16)
        Me.ARSelOpt1.Name = "ARSelOpt1"
        Me.ARSelOpt1.Size = New System.Drawing.Size(224, 20)
        Me.ARSelOpt1.TabIndex = 0
        Me.ARSelOpt1.TabStop = True
        Me.ARSelOpt1.Text = "Active Accounts"
        Me.ARSelOpt1.UseVisualStyleBackColor = True
        '
        'ARReportGroup
        '
        Me.ARReportGroup.Controls.Add(Me.chkARIncludeLate)
        Me.ARReportGroup.Controls.Add(Me.ARMonthList)
        Me.ARReportGroup.Controls.Add(Me.ARReportOpt)
        Me.ARReportGroup.Location = New System.Drawing.Point(8, 8)
        Me.ARReportGroup.Name = "ARReportGroup"
        Me.ARReportGroup.Size = New System.Drawing.Size(368, 296)
        Me.ARReportGroup.TabIndex = 1
        Me.ARReportGroup.TabStop = False
        Me.ARReportGroup.Text = "Select A/R Report"
        '
        'chkARIncludeLate
        '
        Me.chkARIncludeLate.Location = New System.Drawing.Point(160, 264)
        Me.chkARIncludeLate.Name = "chkARIncludeLate"
        Me.chkARIncludeLate.Size = New System.Drawing.Size(144, 20)
        Me.chkARIncludeLate.TabIndex = 2
        Me.chkARIncludeLate.Text = "Include Late Fee"
        Me.chkARIncludeLate.UseVisualStyleBackColor = True
        '
        'ARMonthList
        '
        Me.ARMonthList.FormattingEnabled = True
        Me.ARMonthList.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.ARMonthList.Location = New System.Drawing.Point(16, 264)
        Me.ARMonthList.Name = "ARMonthList"
        Me.ARMonthList.Size = New System.Drawing.Size(128, 24)
        Me.ARMonthList.TabIndex = 1
        '
        'ARReportOpt
        '
        Me.ARReportOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ARReportOpt.CheckedIndex = 0
        ValueListItem7.DataValue = 0
        ValueListItem7.DisplayText = "Accounts Receivable Summary"
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Accounts Receivable Detailed"
        ValueListItem9.DataValue = 2
        ValueListItem9.DisplayText = "Accounts Receivable Aging Summary"
        ValueListItem10.DataValue = 3
        ValueListItem10.DisplayText = "Accounts Receivable Aging Detailed"
        ValueListItem11.DataValue = 4
        ValueListItem11.DisplayText = "Account Balance"
        ValueListItem12.DataValue = 5
        ValueListItem12.DisplayText = "Account Balance (Positive Only)"
        ValueListItem13.DataValue = 6
        ValueListItem13.DisplayText = "Account Balance By Class"
        ValueListItem14.DataValue = 7
        ValueListItem14.DisplayText = "Account Balance By Day"
        ValueListItem15.DataValue = 8
        ValueListItem15.DisplayText = "Account Open Transactions"
        ValueListItem16.DataValue = 9
        ValueListItem16.DisplayText = "Unpaid Tuition"
        ValueListItem17.DataValue = 10
        ValueListItem17.DisplayText = "Unpaid Monthly Tuition"
        Me.ARReportOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem17})
        Me.ARReportOpt.ItemSpacingVertical = 4
        Me.ARReportOpt.Location = New System.Drawing.Point(8, 16)
        Me.ARReportOpt.Name = "ARReportOpt"
        Me.ARReportOpt.Size = New System.Drawing.Size(352, 240)
        Me.ARReportOpt.TabIndex = 0
        Me.ARReportOpt.Text = "Accounts Receivable Summary"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.StmtTab)
        Me.UltraTabPageControl7.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl7.Controls.Add(Me.StmtSelGroup)
        Me.UltraTabPageControl7.Controls.Add(Me.StmtReportGroup)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(392, 491)
        '
        'StmtTab
        '
        Me.StmtTab.Controls.Add(Me.StmtNotePage)
        Me.StmtTab.Controls.Add(Me.PmtTermsPage)
        Me.StmtTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StmtTab.ItemSize = New System.Drawing.Size(104, 16)
        Me.StmtTab.Location = New System.Drawing.Point(8, 376)
        Me.StmtTab.Name = "StmtTab"
        Me.StmtTab.SelectedIndex = 0
        Me.StmtTab.Size = New System.Drawing.Size(376, 112)
        Me.StmtTab.TabIndex = 6
        '
        'StmtNotePage
        '
        Me.StmtNotePage.Controls.Add(Me.StmtNote)
        Me.StmtNotePage.Location = New System.Drawing.Point(4, 20)
        Me.StmtNotePage.Name = "StmtNotePage"
        Me.StmtNotePage.Padding = New System.Windows.Forms.Padding(3)
        Me.StmtNotePage.Size = New System.Drawing.Size(368, 88)
        Me.StmtNotePage.TabIndex = 0
        Me.StmtNotePage.Text = "Statement Note"
        Me.StmtNotePage.UseVisualStyleBackColor = True
        '
        'StmtNote
        '
        Me.StmtNote.AcceptsReturn = True
        Me.StmtNote.Location = New System.Drawing.Point(0, 0)
        Me.StmtNote.Multiline = True
        Me.StmtNote.Name = "StmtNote"
        Me.StmtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StmtNote.Size = New System.Drawing.Size(368, 88)
        Me.StmtNote.TabIndex = 0
        '
        'PmtTermsPage
        '
        Me.PmtTermsPage.Controls.Add(Me.PayTerms)
        Me.PmtTermsPage.Location = New System.Drawing.Point(4, 20)
        Me.PmtTermsPage.Name = "PmtTermsPage"
        Me.PmtTermsPage.Padding = New System.Windows.Forms.Padding(3)
        Me.PmtTermsPage.Size = New System.Drawing.Size(368, 88)
        Me.PmtTermsPage.TabIndex = 1
        Me.PmtTermsPage.Text = "Payment Terms"
        Me.PmtTermsPage.UseVisualStyleBackColor = True
        '
        'PayTerms
        '
        Me.PayTerms.AcceptsReturn = True
        Me.PayTerms.Location = New System.Drawing.Point(0, 0)
        Me.PayTerms.Multiline = True
        Me.PayTerms.Name = "PayTerms"
        Me.PayTerms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PayTerms.Size = New System.Drawing.Size(368, 88)
        Me.PayTerms.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.StmtEDate)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.StmtSDate)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 328)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 48)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Statement Dates"
        '
        'StmtEDate
        '
        Me.StmtEDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StmtEDate.Location = New System.Drawing.Point(256, 16)
        Me.StmtEDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StmtEDate.Name = "StmtEDate"
        Me.StmtEDate.Size = New System.Drawing.Size(104, 23)
        Me.StmtEDate.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(184, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 24)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Ending"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Starting"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StmtSDate
        '
        Me.StmtSDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StmtSDate.Location = New System.Drawing.Point(80, 16)
        Me.StmtSDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StmtSDate.Name = "StmtSDate"
        Me.StmtSDate.Size = New System.Drawing.Size(104, 23)
        Me.StmtSDate.TabIndex = 1
        '
        'StmtSelGroup
        '
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt7)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt4)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt2)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt5)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt6)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt3)
        Me.StmtSelGroup.Controls.Add(Me.StmtSelOpt1)
        Me.StmtSelGroup.Location = New System.Drawing.Point(8, 216)
        Me.StmtSelGroup.Name = "StmtSelGroup"
        Me.StmtSelGroup.Size = New System.Drawing.Size(368, 112)
        Me.StmtSelGroup.TabIndex = 1
        Me.StmtSelGroup.TabStop = False
        Me.StmtSelGroup.Text = "Statement Selection"
        '
        'StmtSelOpt7
        '
        Me.StmtSelOpt7.Location = New System.Drawing.Point(176, 64)
        Me.StmtSelOpt7.Name = "StmtSelOpt7"
        Me.StmtSelOpt7.Size = New System.Drawing.Size(112, 20)
        Me.StmtSelOpt7.TabIndex = 6
        Me.StmtSelOpt7.Text = "By Day"
        Me.StmtSelOpt7.UseVisualStyleBackColor = True
        '
        'StmtSelOpt4
        '
        Me.StmtSelOpt4.Location = New System.Drawing.Point(8, 88)
        Me.StmtSelOpt4.Name = "StmtSelOpt4"
        Me.StmtSelOpt4.Size = New System.Drawing.Size(112, 20)
        Me.StmtSelOpt4.TabIndex = 4
        Me.StmtSelOpt4.Text = "By Mail Code"
        Me.StmtSelOpt4.UseVisualStyleBackColor = True
        '
        'StmtSelOpt2
        '
        Me.StmtSelOpt2.Location = New System.Drawing.Point(8, 40)
        Me.StmtSelOpt2.Name = "StmtSelOpt2"
        Me.StmtSelOpt2.Size = New System.Drawing.Size(144, 20)
        Me.StmtSelOpt2.TabIndex = 2
        Me.StmtSelOpt2.Text = "Selected Accounts"
        Me.StmtSelOpt2.UseVisualStyleBackColor = True
        '
        'StmtSelOpt5
        '
        Me.StmtSelOpt5.Location = New System.Drawing.Point(176, 16)
        Me.StmtSelOpt5.Name = "StmtSelOpt5"
        Me.StmtSelOpt5.Size = New System.Drawing.Size(136, 20)
        Me.StmtSelOpt5.TabIndex = 1
        Me.StmtSelOpt5.Text = "Inactive Accounts"
        Me.StmtSelOpt5.UseVisualStyleBackColor = True
        '
        'StmtSelOpt6
        '
        Me.StmtSelOpt6.Location = New System.Drawing.Point(176, 40)
        Me.StmtSelOpt6.Name = "StmtSelOpt6"
        Me.StmtSelOpt6.Size = New System.Drawing.Size(160, 20)
        Me.StmtSelOpt6.TabIndex = 5
        Me.StmtSelOpt6.Text = "By Billing Frequency"
        Me.StmtSelOpt6.UseVisualStyleBackColor = True
        '
        'StmtSelOpt3
        '
        Me.StmtSelOpt3.Location = New System.Drawing.Point(8, 64)
        Me.StmtSelOpt3.Name = "StmtSelOpt3"
        Me.StmtSelOpt3.Size = New System.Drawing.Size(112, 20)
        Me.StmtSelOpt3.TabIndex = 3
        Me.StmtSelOpt3.Text = "By Class"
        Me.StmtSelOpt3.UseVisualStyleBackColor = True
        '
        'StmtSelOpt1
        '
        Me.StmtSelOpt1.Checked = True
        Me.StmtSelOpt1.Location = New System.Drawing.Point(8, 16)
        Me.StmtSelOpt1.Name = "StmtSelOpt1"
        Me.StmtSelOpt1.Size = New System.Drawing.Size(128, 20)
        Me.StmtSelOpt1.TabIndex = 0
        Me.StmtSelOpt1.TabStop = True
        Me.StmtSelOpt1.Text = "Active Accounts"
        Me.StmtSelOpt1.UseVisualStyleBackColor = True
        '
        'StmtReportGroup
        '
        Me.StmtReportGroup.Controls.Add(Me.StmtChkLateFee)
        Me.StmtReportGroup.Controls.Add(Me.Label12)
        Me.StmtReportGroup.Controls.Add(Me.StmtFmtList)
        Me.StmtReportGroup.Controls.Add(Me.StmtChk3)
        Me.StmtReportGroup.Controls.Add(Me.StmtChk1)
        Me.StmtReportGroup.Controls.Add(Me.StmtChk2)
        Me.StmtReportGroup.Controls.Add(Me.StmtChargeList)
        Me.StmtReportGroup.Controls.Add(Me.StmtOpt)
        Me.StmtReportGroup.Location = New System.Drawing.Point(8, 8)
        Me.StmtReportGroup.Name = "StmtReportGroup"
        Me.StmtReportGroup.Size = New System.Drawing.Size(368, 208)
        Me.StmtReportGroup.TabIndex = 0
        Me.StmtReportGroup.TabStop = False
        Me.StmtReportGroup.Text = "Select Statement Type"
        '
        'StmtChkLateFee
        '
        Me.StmtChkLateFee.AutoSize = True
        Me.StmtChkLateFee.Location = New System.Drawing.Point(240, 104)
        Me.StmtChkLateFee.Name = "StmtChkLateFee"
        Me.StmtChkLateFee.Size = New System.Drawing.Size(132, 21)
        Me.StmtChkLateFee.TabIndex = 7
        Me.StmtChkLateFee.Text = "Include Late Fee"
        Me.StmtChkLateFee.UseVisualStyleBackColor = True
        Me.StmtChkLateFee.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 24)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Statement Format"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StmtFmtList
        '
        Me.StmtFmtList.FormattingEnabled = True
        Me.StmtFmtList.Items.AddRange(New Object() {"Running Balance", "Item Balance"})
        Me.StmtFmtList.Location = New System.Drawing.Point(128, 184)
        Me.StmtFmtList.Name = "StmtFmtList"
        Me.StmtFmtList.Size = New System.Drawing.Size(200, 24)
        Me.StmtFmtList.TabIndex = 5
        '
        'StmtChk3
        '
        Me.StmtChk3.Location = New System.Drawing.Point(192, 160)
        Me.StmtChk3.Name = "StmtChk3"
        Me.StmtChk3.Size = New System.Drawing.Size(136, 24)
        Me.StmtChk3.TabIndex = 4
        Me.StmtChk3.Text = "Sort By Zip Code"
        Me.StmtChk3.UseVisualStyleBackColor = True
        '
        'StmtChk1
        '
        Me.StmtChk1.AutoSize = True
        Me.StmtChk1.Location = New System.Drawing.Point(8, 136)
        Me.StmtChk1.Name = "StmtChk1"
        Me.StmtChk1.Size = New System.Drawing.Size(226, 21)
        Me.StmtChk1.TabIndex = 3
        Me.StmtChk1.Text = "Positive Account Balances Only"
        Me.StmtChk1.UseVisualStyleBackColor = True
        '
        'StmtChk2
        '
        Me.StmtChk2.AutoSize = True
        Me.StmtChk2.Location = New System.Drawing.Point(8, 160)
        Me.StmtChk2.Name = "StmtChk2"
        Me.StmtChk2.Size = New System.Drawing.Size(173, 21)
        Me.StmtChk2.TabIndex = 2
        Me.StmtChk2.Text = "Include Student Names"
        Me.StmtChk2.UseVisualStyleBackColor = True
        '
        'StmtChargeList
        '
        Me.StmtChargeList.Enabled = False
        Me.StmtChargeList.FormattingEnabled = True
        Me.StmtChargeList.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.StmtChargeList.Location = New System.Drawing.Point(24, 104)
        Me.StmtChargeList.Name = "StmtChargeList"
        Me.StmtChargeList.Size = New System.Drawing.Size(208, 24)
        Me.StmtChargeList.TabIndex = 1
        '
        'StmtOpt
        '
        Me.StmtOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.StmtOpt.CheckedIndex = 0
        ValueListItem18.DataValue = 0
        ValueListItem18.DisplayText = "All Charges and Payments"
        ValueListItem19.DataValue = 1
        ValueListItem19.DisplayText = "Open Charges and Payments"
        ValueListItem20.DataValue = 2
        ValueListItem20.DisplayText = "Open Charges Only"
        ValueListItem21.DataValue = 3
        ValueListItem21.DisplayText = "Individual Open Charge"
        Me.StmtOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21})
        Me.StmtOpt.ItemSpacingVertical = 4
        Me.StmtOpt.Location = New System.Drawing.Point(8, 16)
        Me.StmtOpt.Name = "StmtOpt"
        Me.StmtOpt.Size = New System.Drawing.Size(248, 88)
        Me.StmtOpt.TabIndex = 0
        Me.StmtOpt.Text = "All Charges and Payments"
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.chkPmtDesc)
        Me.UltraTabPageControl8.Controls.Add(Me.PmtSortGroup)
        Me.UltraTabPageControl8.Controls.Add(Me.PmtTypeGroup)
        Me.UltraTabPageControl8.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(392, 491)
        '
        'chkPmtDesc
        '
        Me.chkPmtDesc.AutoSize = True
        Me.chkPmtDesc.Location = New System.Drawing.Point(8, 456)
        Me.chkPmtDesc.Name = "chkPmtDesc"
        Me.chkPmtDesc.Size = New System.Drawing.Size(206, 21)
        Me.chkPmtDesc.TabIndex = 3
        Me.chkPmtDesc.Text = "Include Payment Description"
        Me.chkPmtDesc.UseVisualStyleBackColor = True
        '
        'PmtSortGroup
        '
        Me.PmtSortGroup.Controls.Add(Me.PmtSortOpt)
        Me.PmtSortGroup.Location = New System.Drawing.Point(8, 320)
        Me.PmtSortGroup.Name = "PmtSortGroup"
        Me.PmtSortGroup.Size = New System.Drawing.Size(376, 128)
        Me.PmtSortGroup.TabIndex = 2
        Me.PmtSortGroup.TabStop = False
        Me.PmtSortGroup.Text = "Sort By"
        '
        'PmtSortOpt
        '
        Me.PmtSortOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem22.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem22.DataValue = 0
        ValueListItem22.DisplayText = "Date / Account Name"
        ValueListItem23.DataValue = 1
        ValueListItem23.DisplayText = "Date / Transaction Number"
        ValueListItem24.DataValue = 2
        ValueListItem24.DisplayText = "Account Name / Date"
        ValueListItem25.DataValue = 3
        ValueListItem25.DisplayText = "Check Number / Account Name"
        Me.PmtSortOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25})
        Me.PmtSortOpt.ItemSpacingVertical = 8
        Me.PmtSortOpt.Location = New System.Drawing.Point(8, 16)
        Me.PmtSortOpt.Name = "PmtSortOpt"
        Me.PmtSortOpt.Size = New System.Drawing.Size(224, 104)
        Me.PmtSortOpt.TabIndex = 1
        '
        'PmtTypeGroup
        '
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk5)
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk4)
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk3)
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk2)
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk1)
        Me.PmtTypeGroup.Controls.Add(Me.PmtChk0)
        Me.PmtTypeGroup.Location = New System.Drawing.Point(8, 224)
        Me.PmtTypeGroup.Name = "PmtTypeGroup"
        Me.PmtTypeGroup.Size = New System.Drawing.Size(376, 88)
        Me.PmtTypeGroup.TabIndex = 1
        Me.PmtTypeGroup.TabStop = False
        Me.PmtTypeGroup.Text = "Select Payment Type"
        '
        'PmtChk5
        '
        Me.PmtChk5.Checked = True
        Me.PmtChk5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk5.Location = New System.Drawing.Point(152, 64)
        Me.PmtChk5.Name = "PmtChk5"
        Me.PmtChk5.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk5.TabIndex = 5
        Me.PmtChk5.Text = "Credit Memos"
        Me.PmtChk5.UseVisualStyleBackColor = True
        '
        'PmtChk4
        '
        Me.PmtChk4.Checked = True
        Me.PmtChk4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk4.Location = New System.Drawing.Point(152, 40)
        Me.PmtChk4.Name = "PmtChk4"
        Me.PmtChk4.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk4.TabIndex = 4
        Me.PmtChk4.Text = "Refunds"
        Me.PmtChk4.UseVisualStyleBackColor = True
        '
        'PmtChk3
        '
        Me.PmtChk3.Checked = True
        Me.PmtChk3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk3.Location = New System.Drawing.Point(152, 16)
        Me.PmtChk3.Name = "PmtChk3"
        Me.PmtChk3.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk3.TabIndex = 3
        Me.PmtChk3.Text = "Other Payments"
        Me.PmtChk3.UseVisualStyleBackColor = True
        '
        'PmtChk2
        '
        Me.PmtChk2.Checked = True
        Me.PmtChk2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk2.Location = New System.Drawing.Point(8, 64)
        Me.PmtChk2.Name = "PmtChk2"
        Me.PmtChk2.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk2.TabIndex = 2
        Me.PmtChk2.Text = "Credit Cards"
        Me.PmtChk2.UseVisualStyleBackColor = True
        '
        'PmtChk1
        '
        Me.PmtChk1.Checked = True
        Me.PmtChk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk1.Location = New System.Drawing.Point(8, 40)
        Me.PmtChk1.Name = "PmtChk1"
        Me.PmtChk1.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk1.TabIndex = 1
        Me.PmtChk1.Text = "Checks"
        Me.PmtChk1.UseVisualStyleBackColor = True
        '
        'PmtChk0
        '
        Me.PmtChk0.Checked = True
        Me.PmtChk0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PmtChk0.Location = New System.Drawing.Point(8, 16)
        Me.PmtChk0.Name = "PmtChk0"
        Me.PmtChk0.Size = New System.Drawing.Size(136, 24)
        Me.PmtChk0.TabIndex = 0
        Me.PmtChk0.Text = "Cash"
        Me.PmtChk0.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PmtReportType)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(376, 216)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Report Type"
        '
        'PmtReportType
        '
        Me.PmtReportType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem26.DataValue = 0
        ValueListItem26.DisplayText = "Payments and Credits"
        ValueListItem27.DataValue = 1
        ValueListItem27.DisplayText = "Open Payments and Credits"
        ValueListItem28.DataValue = 2
        ValueListItem28.DisplayText = "Payment Distribution"
        ValueListItem29.DataValue = 3
        ValueListItem29.DisplayText = "Payment Closeout"
        ValueListItem30.DataValue = 4
        ValueListItem30.DisplayText = "Applied Credits"
        ValueListItem31.DataValue = 5
        ValueListItem31.DisplayText = "Summary Applied Credits"
        ValueListItem32.DataValue = 6
        ValueListItem32.DisplayText = "Deleted Payments and Credits"
        ValueListItem33.DataValue = 7
        ValueListItem33.DisplayText = "Deleted Transactions"
        Me.PmtReportType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33})
        Me.PmtReportType.ItemSpacingVertical = 6
        Me.PmtReportType.Location = New System.Drawing.Point(8, 16)
        Me.PmtReportType.Name = "PmtReportType"
        Me.PmtReportType.Size = New System.Drawing.Size(360, 192)
        Me.PmtReportType.TabIndex = 0
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(392, 491)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.IncOpt4)
        Me.GroupBox5.Controls.Add(Me.IncOpt3)
        Me.GroupBox5.Controls.Add(Me.chkIncludeCredits)
        Me.GroupBox5.Controls.Add(Me.ChgCodes2)
        Me.GroupBox5.Controls.Add(Me.IncOpt2)
        Me.GroupBox5.Controls.Add(Me.IncOpt1)
        Me.GroupBox5.Controls.Add(Me.IncOpt0)
        Me.GroupBox5.Controls.Add(Me.ChgCodes1)
        Me.GroupBox5.Controls.Add(Me.ChgOpt5)
        Me.GroupBox5.Controls.Add(Me.ChgOpt4)
        Me.GroupBox5.Controls.Add(Me.ChgOpt3)
        Me.GroupBox5.Controls.Add(Me.ChgCodes0)
        Me.GroupBox5.Controls.Add(Me.ChgOpt2)
        Me.GroupBox5.Controls.Add(Me.ChgOpt1)
        Me.GroupBox5.Controls.Add(Me.ChgOpt0)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(376, 472)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select Report Type"
        '
        'IncOpt4
        '
        Me.IncOpt4.AutoSize = True
        Me.IncOpt4.Location = New System.Drawing.Point(16, 440)
        Me.IncOpt4.Name = "IncOpt4"
        Me.IncOpt4.Size = New System.Drawing.Size(225, 21)
        Me.IncOpt4.TabIndex = 17
        Me.IncOpt4.Text = "Class Potential Income by Class"
        Me.IncOpt4.UseVisualStyleBackColor = True
        '
        'IncOpt3
        '
        Me.IncOpt3.AutoSize = True
        Me.IncOpt3.Location = New System.Drawing.Point(16, 416)
        Me.IncOpt3.Name = "IncOpt3"
        Me.IncOpt3.Size = New System.Drawing.Size(244, 21)
        Me.IncOpt3.TabIndex = 16
        Me.IncOpt3.Text = "Class Potential Income by Teacher"
        Me.IncOpt3.UseVisualStyleBackColor = True
        '
        'chkIncludeCredits
        '
        Me.chkIncludeCredits.Location = New System.Drawing.Point(16, 392)
        Me.chkIncludeCredits.Name = "chkIncludeCredits"
        Me.chkIncludeCredits.Size = New System.Drawing.Size(232, 24)
        Me.chkIncludeCredits.TabIndex = 15
        Me.chkIncludeCredits.Text = "Include Applied Credits"
        Me.chkIncludeCredits.UseVisualStyleBackColor = True
        '
        'ChgCodes2
        '
        Me.ChgCodes2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChgCodes2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ChgCodes2.FormattingEnabled = True
        Me.ChgCodes2.Location = New System.Drawing.Point(32, 368)
        Me.ChgCodes2.Name = "ChgCodes2"
        Me.ChgCodes2.Size = New System.Drawing.Size(248, 24)
        Me.ChgCodes2.TabIndex = 14
        '
        'IncOpt2
        '
        Me.IncOpt2.AutoSize = True
        Me.IncOpt2.Location = New System.Drawing.Point(16, 344)
        Me.IncOpt2.Name = "IncOpt2"
        Me.IncOpt2.Size = New System.Drawing.Size(277, 21)
        Me.IncOpt2.TabIndex = 13
        Me.IncOpt2.Text = "Income Report - Individual Charge Code"
        Me.IncOpt2.UseVisualStyleBackColor = True
        '
        'IncOpt1
        '
        Me.IncOpt1.AutoSize = True
        Me.IncOpt1.Location = New System.Drawing.Point(16, 320)
        Me.IncOpt1.Name = "IncOpt1"
        Me.IncOpt1.Size = New System.Drawing.Size(181, 21)
        Me.IncOpt1.TabIndex = 12
        Me.IncOpt1.Text = "Summary Income Report"
        Me.IncOpt1.UseVisualStyleBackColor = True
        '
        'IncOpt0
        '
        Me.IncOpt0.AutoSize = True
        Me.IncOpt0.Location = New System.Drawing.Point(16, 296)
        Me.IncOpt0.Name = "IncOpt0"
        Me.IncOpt0.Size = New System.Drawing.Size(174, 21)
        Me.IncOpt0.TabIndex = 11
        Me.IncOpt0.Text = "Detailed Income Report"
        Me.IncOpt0.UseVisualStyleBackColor = True
        '
        'ChgCodes1
        '
        Me.ChgCodes1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChgCodes1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ChgCodes1.FormattingEnabled = True
        Me.ChgCodes1.Location = New System.Drawing.Point(32, 240)
        Me.ChgCodes1.Name = "ChgCodes1"
        Me.ChgCodes1.Size = New System.Drawing.Size(248, 24)
        Me.ChgCodes1.TabIndex = 10
        '
        'ChgOpt5
        '
        Me.ChgOpt5.AutoSize = True
        Me.ChgOpt5.Location = New System.Drawing.Point(16, 216)
        Me.ChgOpt5.Name = "ChgOpt5"
        Me.ChgOpt5.Size = New System.Drawing.Size(277, 21)
        Me.ChgOpt5.TabIndex = 9
        Me.ChgOpt5.Text = "Open Charges - Individual Charge Code"
        Me.ChgOpt5.UseVisualStyleBackColor = True
        '
        'ChgOpt4
        '
        Me.ChgOpt4.AutoSize = True
        Me.ChgOpt4.Location = New System.Drawing.Point(16, 192)
        Me.ChgOpt4.Name = "ChgOpt4"
        Me.ChgOpt4.Size = New System.Drawing.Size(228, 21)
        Me.ChgOpt4.TabIndex = 8
        Me.ChgOpt4.Text = "Summary Open Charges Report"
        Me.ChgOpt4.UseVisualStyleBackColor = True
        '
        'ChgOpt3
        '
        Me.ChgOpt3.AutoSize = True
        Me.ChgOpt3.Location = New System.Drawing.Point(16, 168)
        Me.ChgOpt3.Name = "ChgOpt3"
        Me.ChgOpt3.Size = New System.Drawing.Size(221, 21)
        Me.ChgOpt3.TabIndex = 7
        Me.ChgOpt3.Text = "Detailed Open Charges Report"
        Me.ChgOpt3.UseVisualStyleBackColor = True
        '
        'ChgCodes0
        '
        Me.ChgCodes0.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChgCodes0.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ChgCodes0.DisplayMember = "ChgDesc"
        Me.ChgCodes0.FormattingEnabled = True
        Me.ChgCodes0.Location = New System.Drawing.Point(32, 112)
        Me.ChgCodes0.Name = "ChgCodes0"
        Me.ChgCodes0.Size = New System.Drawing.Size(248, 24)
        Me.ChgCodes0.TabIndex = 6
        Me.ChgCodes0.ValueMember = "GlNo"
        '
        'ChgOpt2
        '
        Me.ChgOpt2.AutoSize = True
        Me.ChgOpt2.Location = New System.Drawing.Point(16, 88)
        Me.ChgOpt2.Name = "ChgOpt2"
        Me.ChgOpt2.Size = New System.Drawing.Size(285, 21)
        Me.ChgOpt2.TabIndex = 5
        Me.ChgOpt2.Text = "Charges Report - Individual Charge Code"
        Me.ChgOpt2.UseVisualStyleBackColor = True
        '
        'ChgOpt1
        '
        Me.ChgOpt1.AutoSize = True
        Me.ChgOpt1.Location = New System.Drawing.Point(16, 64)
        Me.ChgOpt1.Name = "ChgOpt1"
        Me.ChgOpt1.Size = New System.Drawing.Size(189, 21)
        Me.ChgOpt1.TabIndex = 4
        Me.ChgOpt1.Text = "Summary Charges Report"
        Me.ChgOpt1.UseVisualStyleBackColor = True
        '
        'ChgOpt0
        '
        Me.ChgOpt0.AutoSize = True
        Me.ChgOpt0.Checked = True
        Me.ChgOpt0.Location = New System.Drawing.Point(16, 40)
        Me.ChgOpt0.Name = "ChgOpt0"
        Me.ChgOpt0.Size = New System.Drawing.Size(182, 21)
        Me.ChgOpt0.TabIndex = 3
        Me.ChgOpt0.TabStop = True
        Me.ChgOpt0.Text = "Detailed Charges Report"
        Me.ChgOpt0.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(8, 272)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(352, 24)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Income Reports - By Date Range"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(8, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Charge Reports - Open Charges Only"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Charge Reports - By Date Range"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionsTab
        '
        Me.OptionsTab.Controls.Add(Me.ClassList)
        Me.OptionsTab.Controls.Add(Me.AccountList)
        Me.OptionsTab.Controls.Add(Me.StudentList)
        Me.OptionsTab.Controls.Add(Me.StaffList)
        Me.OptionsTab.Controls.Add(Me.MailCodeList)
        Me.OptionsTab.Controls.Add(Me.MonthList)
        Me.OptionsTab.Controls.Add(Me.DayList)
        Me.OptionsTab.Controls.Add(Me.AcctBillingList)
        Me.OptionsTab.Controls.Add(Me.Dates)
        Me.OptionsTab.ItemSize = New System.Drawing.Size(40, 1)
        Me.OptionsTab.Location = New System.Drawing.Point(400, 0)
        Me.OptionsTab.Name = "OptionsTab"
        Me.OptionsTab.SelectedIndex = 0
        Me.OptionsTab.Size = New System.Drawing.Size(384, 416)
        Me.OptionsTab.TabIndex = 1
        '
        'ClassList
        '
        Me.ClassList.Controls.Add(Me.ClassKeys)
        Me.ClassList.Controls.Add(Me.btnSelectClass)
        Me.ClassList.Controls.Add(Me.Label13)
        Me.ClassList.Controls.Add(Me.ClassGrid)
        Me.ClassList.Controls.Add(Me.ClSortOpt)
        Me.ClassList.Location = New System.Drawing.Point(4, 5)
        Me.ClassList.Name = "ClassList"
        Me.ClassList.Padding = New System.Windows.Forms.Padding(3)
        Me.ClassList.Size = New System.Drawing.Size(376, 407)
        Me.ClassList.TabIndex = 0
        Me.ClassList.Text = "ClassList"
        Me.ClassList.UseVisualStyleBackColor = True
        '
        'ClassKeys
        '
        Me.ClassKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassKeys.Location = New System.Drawing.Point(16, 328)
        Me.ClassKeys.Name = "ClassKeys"
        Me.ClassKeys.Size = New System.Drawing.Size(80, 24)
        Me.ClassKeys.TabIndex = 6
        Me.ClassKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelectClass
        '
        Me.btnSelectClass.AutoSize = True
        Me.btnSelectClass.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelectClass.Location = New System.Drawing.Point(152, 336)
        Me.btnSelectClass.Name = "btnSelectClass"
        Me.btnSelectClass.Size = New System.Drawing.Size(76, 27)
        Me.btnSelectClass.TabIndex = 3
        Me.btnSelectClass.Text = "Select All"
        Me.btnSelectClass.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 360)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Class Sort By"
        '
        'ClassGrid
        '
        Me.ClassGrid.DataSource = Me.ClassesBindingSource
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClassGrid.DisplayLayout.Appearance = Appearance32
        Me.ClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance33
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance34
        UltraGridColumn13.Header.Caption = "Class"
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 81
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance35
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.FontData.SizeInPoints = 9.0!
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance36
        UltraGridColumn14.Header.Caption = "Level"
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 50
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance37
        UltraGridColumn15.Header.VisiblePosition = 3
        UltraGridColumn15.Hidden = True
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance38
        UltraGridColumn16.Header.VisiblePosition = 4
        UltraGridColumn16.Hidden = True
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn17.CellAppearance = Appearance39
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.FontData.SizeInPoints = 9.0!
        Appearance40.TextHAlignAsString = "Left"
        UltraGridColumn17.Header.Appearance = Appearance40
        UltraGridColumn17.Header.Caption = "Room"
        UltraGridColumn17.Header.VisiblePosition = 6
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn17.Width = 48
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn18.CellAppearance = Appearance41
        UltraGridColumn18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance42
        UltraGridColumn18.Header.Caption = "Day"
        UltraGridColumn18.Header.VisiblePosition = 7
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn18.Width = 45
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance43.TextHAlignAsString = "Right"
        UltraGridColumn19.CellAppearance = Appearance43
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance44
        UltraGridColumn19.Header.Caption = "Start"
        UltraGridColumn19.Header.VisiblePosition = 8
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn19.Width = 70
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance45.TextHAlignAsString = "Right"
        UltraGridColumn20.CellAppearance = Appearance45
        UltraGridColumn20.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn20.Header.Appearance = Appearance46
        UltraGridColumn20.Header.Caption = "End"
        UltraGridColumn20.Header.VisiblePosition = 9
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn20.Width = 65
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn21.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn21.Header.Appearance = Appearance47
        UltraGridColumn21.Header.Caption = "Teacher"
        UltraGridColumn21.Header.VisiblePosition = 10
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn21.Width = 105
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance48.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance48
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance49.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance49
        UltraGridColumn22.Header.Caption = "Cur"
        UltraGridColumn22.Header.VisiblePosition = 11
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn22.Width = 44
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance50.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance50
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance51.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance51
        UltraGridColumn23.Header.Caption = "Max"
        UltraGridColumn23.Header.VisiblePosition = 12
        UltraGridColumn23.Hidden = True
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn23.Width = 52
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance52.TextHAlignAsString = "Right"
        UltraGridColumn24.CellAppearance = Appearance52
        UltraGridColumn24.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn24.Header.Appearance = Appearance53
        UltraGridColumn24.Header.Caption = "W/L"
        UltraGridColumn24.Header.VisiblePosition = 13
        UltraGridColumn24.Hidden = True
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn24.Width = 52
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance54.FontData.SizeInPoints = 9.0!
        UltraGridColumn25.CellAppearance = Appearance54
        UltraGridColumn25.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance55.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance55
        UltraGridColumn25.Header.Caption = "Key"
        UltraGridColumn25.Header.VisiblePosition = 14
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn25.Width = 65
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn26.Header.Appearance = Appearance56
        UltraGridColumn26.Header.Caption = "Description"
        UltraGridColumn26.Header.VisiblePosition = 16
        UltraGridColumn26.Hidden = True
        UltraGridColumn26.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn26.Width = 100
        UltraGridColumn27.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn27.Header.VisiblePosition = 15
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.Width = 88
        UltraGridColumn28.Header.VisiblePosition = 17
        UltraGridColumn28.Hidden = True
        UltraGridColumn28.Width = 88
        UltraGridColumn29.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance57.TextHAlignAsString = "Center"
        UltraGridColumn29.CellAppearance = Appearance57
        UltraGridColumn29.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn29.Header.Appearance = Appearance58
        UltraGridColumn29.Header.VisiblePosition = 5
        UltraGridColumn29.Hidden = True
        UltraGridColumn29.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn29.Width = 65
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29})
        Me.ClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
    End Sub

End Class

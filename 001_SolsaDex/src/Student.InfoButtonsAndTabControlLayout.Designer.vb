Partial Class Student
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Student))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'Label1
        '
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Student Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cell
        '
        Me.Cell.HidePromptOnLeave = True
        Me.Cell.Location = New System.Drawing.Point(264, 80)
        Me.Cell.Margin = New System.Windows.Forms.Padding(4)
        Me.Cell.Mask = "999-000-0000"
        Me.Cell.Name = "Cell"
        Me.Cell.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Cell.Size = New System.Drawing.Size(108, 23)
        Me.Cell.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(224, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Cell"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(680, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 17)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "Student No."
        '
        'StuNo
        '
        Me.StuNo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StuNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "StuID", True))
        Me.StuNo.Location = New System.Drawing.Point(680, 24)
        Me.StuNo.Name = "StuNo"
        Me.StuNo.Size = New System.Drawing.Size(88, 24)
        Me.StuNo.TabIndex = 155
        Me.StuNo.Text = "StuNo"
        Me.StuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(440, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 24)
        Me.Label13.TabIndex = 158
        Me.Label13.Text = "Year Started"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuAge
        '
        Me.StuAge.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.StuAge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StuAge.Location = New System.Drawing.Point(256, 136)
        Me.StuAge.Name = "StuAge"
        Me.StuAge.Size = New System.Drawing.Size(176, 23)
        Me.StuAge.TabIndex = 157
        Me.StuAge.Text = "StuAge"
        Me.StuAge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(592, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 24)
        Me.Label15.TabIndex = 160
        Me.Label15.Text = "Years at School"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(216, 136)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 23)
        Me.Label42.TabIndex = 164
        Me.Label42.Text = "Age"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 136)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 23)
        Me.Label47.TabIndex = 163
        Me.Label47.Text = "Birthdate"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(344, 168)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 24)
        Me.Label48.TabIndex = 162
        Me.Label48.Text = "Grade"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 168)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 24)
        Me.Label49.TabIndex = 161
        Me.Label49.Text = "School"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuGender
        '
        Me.StuGender.FormattingEnabled = True
        Me.StuGender.Items.AddRange(New Object() {"Female", "Male"})
        Me.StuGender.Location = New System.Drawing.Point(472, 24)
        Me.StuGender.Name = "StuGender"
        Me.StuGender.Size = New System.Drawing.Size(92, 24)
        Me.StuGender.TabIndex = 15
        Me.StuGender.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(480, 8)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 17)
        Me.Label50.TabIndex = 166
        Me.Label50.Text = "Gender"
        '
        'TuitionCalc
        '
        Me.TuitionCalc.FormattingEnabled = True
        Me.TuitionCalc.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom"})
        Me.TuitionCalc.Location = New System.Drawing.Point(640, 224)
        Me.TuitionCalc.Name = "TuitionCalc"
        Me.TuitionCalc.Size = New System.Drawing.Size(136, 24)
        Me.TuitionCalc.TabIndex = 18
        Me.TuitionCalc.TabStop = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Info
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Location = New System.Drawing.Point(640, 200)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 24)
        Me.Label51.TabIndex = 168
        Me.Label51.Text = "Tuition Calculation"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StuSchool
        '
        Me.StuSchool.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.StuSchool.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.StuSchool.DataSource = Me.StuSchoolBindingSource
        Me.StuSchool.DisplayMember = "School"
        Me.StuSchool.Location = New System.Drawing.Point(104, 168)
        Me.StuSchool.Name = "StuSchool"
        Me.StuSchool.Size = New System.Drawing.Size(232, 24)
        Me.StuSchool.TabIndex = 11
        '
        'StuSchoolBindingSource
        '
        Me.StuSchoolBindingSource.DataMember = "StuSchool"
        Me.StuSchoolBindingSource.DataSource = Me.DB_Student
        '
        'Grade
        '
        Me.Grade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Grade", True))
        Me.Grade.HidePromptOnLeave = True
        Me.Grade.Location = New System.Drawing.Point(392, 168)
        Me.Grade.Margin = New System.Windows.Forms.Padding(4)
        Me.Grade.Mask = ">AAA"
        Me.Grade.Name = "Grade"
        Me.Grade.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Grade.Size = New System.Drawing.Size(40, 23)
        Me.Grade.TabIndex = 12
        Me.Grade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YearStarted
        '
        Me.YearStarted.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "YearStarted", True))
        Me.YearStarted.HidePromptOnLeave = True
        Me.YearStarted.Location = New System.Drawing.Point(528, 168)
        Me.YearStarted.Margin = New System.Windows.Forms.Padding(4)
        Me.YearStarted.Mask = ">AAAA"
        Me.YearStarted.Name = "YearStarted"
        Me.YearStarted.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.YearStarted.Size = New System.Drawing.Size(56, 23)
        Me.YearStarted.TabIndex = 13
        Me.YearStarted.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StuIDToolStripLabel
        '
        Me.StuIDToolStripLabel.Name = "StuIDToolStripLabel"
        Me.StuIDToolStripLabel.Size = New System.Drawing.Size(23, 23)
        '
        'StuIDToolStripTextBox
        '
        Me.StuIDToolStripTextBox.Name = "StuIDToolStripTextBox"
        Me.StuIDToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(23, 23)
        '
        'AcctName
        '
        Me.AcctName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AcctName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "AcctName", True))
        Me.AcctName.Location = New System.Drawing.Point(110, 256)
        Me.AcctName.Name = "AcctName"
        Me.AcctName.Size = New System.Drawing.Size(288, 23)
        Me.AcctName.TabIndex = 180
        Me.AcctName.Text = "AcctName"
        Me.AcctName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BirthDate
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.BirthDate.Appearance = Appearance1
        Me.BirthDate.AutoSize = False
        Me.BirthDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.BirthDate.Location = New System.Drawing.Point(104, 136)
        Me.BirthDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.BirthDate.Name = "BirthDate"
        Me.BirthDate.NullText = "        "
        Me.BirthDate.Size = New System.Drawing.Size(104, 24)
        Me.BirthDate.TabIndex = 10
        Me.BirthDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'chkDiscount
        '
        Me.chkDiscount.Location = New System.Drawing.Point(480, 120)
        Me.chkDiscount.Name = "chkDiscount"
        Me.chkDiscount.Size = New System.Drawing.Size(88, 40)
        Me.chkDiscount.TabIndex = 182
        Me.chkDiscount.TabStop = False
        Me.chkDiscount.Text = "Student Discount"
        Me.chkDiscount.UseVisualStyleBackColor = True
        '
        'btnAccount
        '
        Me.btnAccount.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnAccount.Location = New System.Drawing.Point(8, 257)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(100, 23)
        Me.btnAccount.TabIndex = 153
        Me.btnAccount.TabStop = True
        Me.btnAccount.Text = "Account Name"
        Me.btnAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'StuSchoolTableAdapter
        '
        Me.StuSchoolTableAdapter.ClearBeforeFill = True
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'StuMailTableAdapter
        '
        Me.StuMailTableAdapter.ClearBeforeFill = True
        '
        'StuDoctorTableAdapter
        '
        Me.StuDoctorTableAdapter.ClearBeforeFill = True
        '
        'StuSkillTableAdapter
        '
        Me.StuSkillTableAdapter.ClearBeforeFill = True
        '
        'SkillsTableAdapter
        '
        Me.SkillsTableAdapter.ClearBeforeFill = True
        '
        'AcctStuFeeTableAdapter
        '
        Me.AcctStuFeeTableAdapter.ClearBeforeFill = True
        '
        'ClassCard1TableAdapter
        '
        Me.ClassCard1TableAdapter.ClearBeforeFill = True
        '
        'ClassCard2TableAdapter
        '
        Me.ClassCard2TableAdapter.ClearBeforeFill = True
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'POReportTableAdapter
        '
        Me.POReportTableAdapter.ClearBeforeFill = True
        '
        'ClAttendTableAdapter
        '
        Me.ClAttendTableAdapter.ClearBeforeFill = True
        '
        'StuWaitTableAdapter
        '
        Me.StuWaitTableAdapter.ClearBeforeFill = True
        '
        'StuHistoryTableAdapter
        '
        Me.StuHistoryTableAdapter.ClearBeforeFill = True
        '
        'InactiveDate
        '
        Me.InactiveDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.InactiveDate.Location = New System.Drawing.Point(576, 96)
        Me.InactiveDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.InactiveDate.Name = "InactiveDate"
        Me.InactiveDate.Size = New System.Drawing.Size(92, 23)
        Me.InactiveDate.TabIndex = 183
        Me.InactiveDate.TabStop = False
        Me.InactiveDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.InactiveDate.Visible = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(664, 536)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(104, 27)
        Me.btnMainMenu.TabIndex = 184
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'Privacy
        '
        Me.Privacy.AutoSize = True
        Me.Privacy.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.StudentBindingSource, "PrivateF", True))
        Me.Privacy.Location = New System.Drawing.Point(480, 96)
        Me.Privacy.Name = "Privacy"
        Me.Privacy.Size = New System.Drawing.Size(71, 21)
        Me.Privacy.TabIndex = 185
        Me.Privacy.TabStop = False
        Me.Privacy.Text = "Private"
        Me.Privacy.UseVisualStyleBackColor = True
        '
        'btnFindStudent
        '
        Me.btnFindStudent.Location = New System.Drawing.Point(496, 536)
        Me.btnFindStudent.Name = "btnFindStudent"
        Me.btnFindStudent.Size = New System.Drawing.Size(104, 27)
        Me.btnFindStudent.TabIndex = 186
        Me.btnFindStudent.Text = "Find Student"
        Me.btnFindStudent.UseVisualStyleBackColor = True
        '
        'btnFindAccount
        '
        Me.btnFindAccount.Location = New System.Drawing.Point(320, 536)
        Me.btnFindAccount.Name = "btnFindAccount"
        Me.btnFindAccount.Size = New System.Drawing.Size(104, 27)
        Me.btnFindAccount.TabIndex = 187
        Me.btnFindAccount.Text = "Find Account"
        Me.btnFindAccount.UseVisualStyleBackColor = True
        '
        'btnStuPrev
        '
        Me.btnStuPrev.Image = CType(resources.GetObject("btnStuPrev.Image"), System.Drawing.Image)
        Me.btnStuPrev.Location = New System.Drawing.Point(472, 536)
        Me.btnStuPrev.Name = "btnStuPrev"
        Me.btnStuPrev.Size = New System.Drawing.Size(26, 27)
        Me.btnStuPrev.TabIndex = 188
        Me.btnStuPrev.Text = "<"
        Me.btnStuPrev.UseVisualStyleBackColor = True
        '
        'btnStuNext
        '
        Me.btnStuNext.Image = CType(resources.GetObject("btnStuNext.Image"), System.Drawing.Image)
        Me.btnStuNext.Location = New System.Drawing.Point(600, 536)
        Me.btnStuNext.Name = "btnStuNext"
        Me.btnStuNext.Size = New System.Drawing.Size(26, 27)
        Me.btnStuNext.TabIndex = 189
        Me.btnStuNext.Text = ">"
        Me.btnStuNext.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchSession, Me.SchUserName, Me.SchDate, Me.SchTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 24)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 190
        Me.StatusStrip1.Text = "StatusStrip"
        Me.StatusStrip1.Visible = False
        '
        'SchSession
        '
        Me.SchSession.AutoSize = False
        Me.SchSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchSession.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchSession.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchSession.Name = "SchSession"
        Me.SchSession.Size = New System.Drawing.Size(441, 19)
        Me.SchSession.Spring = True
        Me.SchSession.Text = "Session Name: "
        Me.SchSession.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchUserName
        '
        Me.SchUserName.AutoSize = False
        Me.SchUserName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchUserName.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchUserName.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchUserName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SchUserName.Name = "SchUserName"
        Me.SchUserName.Size = New System.Drawing.Size(152, 19)
        Me.SchUserName.Text = "UserName"
        Me.SchUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SchDate
        '
        Me.SchDate.AutoSize = False
        Me.SchDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchDate.Name = "SchDate"
        Me.SchDate.Size = New System.Drawing.Size(88, 19)
        Me.SchDate.Text = "Date"
        '
        'SchTime
        '
        Me.SchTime.AutoSize = False
        Me.SchTime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SchTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SchTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.SchTime.Name = "SchTime"
        Me.SchTime.Size = New System.Drawing.Size(88, 19)
        Me.SchTime.Text = "Time"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(680, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 17)
        Me.Label5.TabIndex = 191
        Me.Label5.Text = "Scan Key"
        '
        'ScanKey
        '
        Me.ScanKey.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "ScanKey", True))
        Me.ScanKey.HidePromptOnLeave = True
        Me.ScanKey.Location = New System.Drawing.Point(680, 120)
        Me.ScanKey.Margin = New System.Windows.Forms.Padding(4)
        Me.ScanKey.Mask = "00000"
        Me.ScanKey.Name = "ScanKey"
        Me.ScanKey.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ScanKey.Size = New System.Drawing.Size(88, 23)
        Me.ScanKey.TabIndex = 192
        Me.ScanKey.TabStop = False
        Me.ScanKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ScanKey.ValidatingType = GetType(Integer)
        '
        'YearsAtSchool
        '
        Me.YearsAtSchool.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "YearsAtSchool", True))
        Me.YearsAtSchool.Location = New System.Drawing.Point(704, 168)
        Me.YearsAtSchool.Name = "YearsAtSchool"
        Me.YearsAtSchool.Size = New System.Drawing.Size(40, 23)
        Me.YearsAtSchool.TabIndex = 14
        Me.YearsAtSchool.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StudentTab
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Control
        Me.StudentTab.Appearance = Appearance2
        Me.StudentTab.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl1)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl2)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl3)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl4)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl5)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl6)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl7)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl8)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl9)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl10)
        Me.StudentTab.Controls.Add(Me.UltraTabPageControl11)
        Me.StudentTab.Location = New System.Drawing.Point(8, 284)
        Me.StudentTab.Name = "StudentTab"
        Me.StudentTab.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.StudentTab.Size = New System.Drawing.Size(764, 248)
        Me.StudentTab.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Excel
        Me.StudentTab.TabIndex = 0
        Me.StudentTab.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        UltraTab2.Key = "StuClasses"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Classes"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        UltraTab3.Appearance = Appearance3
        UltraTab3.Key = "StuWaitList"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Wait List"
        UltraTab1.Key = "StuMailCodes"
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Mail Codes"
        Appearance4.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        UltraTab4.Appearance = Appearance4
        UltraTab4.Key = "StuNotes"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Notes"
        UltraTab5.Key = "StuEmergency"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Emergency"
        Appearance5.Image = CType(resources.GetObject("Appearance305.Image"), Object)
        UltraTab14.Appearance = Appearance5
        UltraTab14.Key = "StuMedical"
        UltraTab14.TabPage = Me.UltraTabPageControl6
        UltraTab14.Text = "Medical"
        UltraTab15.Key = "StuSkills"
        UltraTab15.TabPage = Me.UltraTabPageControl7
        UltraTab15.Text = "Skills"
        UltraTab16.Key = "StuHistory"
        UltraTab16.TabPage = Me.UltraTabPageControl8
        UltraTab16.Text = "History"
        Appearance6.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        UltraTab17.Appearance = Appearance6
        UltraTab17.Key = "StuCard"
        UltraTab17.TabPage = Me.UltraTabPageControl9
        UltraTab17.Text = "Class Card"
        UltraTab18.Key = "StuCostumes"
        UltraTab18.TabPage = Me.UltraTabPageControl10
        UltraTab18.Text = "Costumes"
        UltraTab19.Key = "StuAttendance"
        UltraTab19.TabPage = Me.UltraTabPageControl11
        UltraTab19.Text = "Attendance"
        Me.StudentTab.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab1, UltraTab4, UltraTab5, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab19})
        Me.StudentTab.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.StudentTab.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(760, 221)
        '
        'Zip
        '
        Me.Zip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "ZipCode", True))
        Me.Zip.Location = New System.Drawing.Point(376, 56)
        Me.Zip.Margin = New System.Windows.Forms.Padding(4)
        Me.Zip.MaxLength = 10
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(88, 23)
        Me.Zip.TabIndex = 6
        Me.Zip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'State
        '
        Me.State.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "State", True))
        Me.State.Location = New System.Drawing.Point(264, 56)
        Me.State.Margin = New System.Windows.Forms.Padding(4)
        Me.State.MaxLength = 3
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(40, 23)
        Me.State.TabIndex = 5
        Me.State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Student
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.AcctName)
        Me.Controls.Add(Me.StudentTab)
        Me.Controls.Add(Me.YearsAtSchool)
        Me.Controls.Add(Me.ScanKey)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnStuPrev)
        Me.Controls.Add(Me.btnStuNext)
        Me.Controls.Add(Me.btnFindAccount)
        Me.Controls.Add(Me.btnFindStudent)
        Me.Controls.Add(Me.Privacy)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.InactiveDate)
        Me.Controls.Add(Me.AcctDate)
        Me.Controls.Add(Me.StuGender)
        Me.Controls.Add(Me.btnAccount)
        Me.Controls.Add(Me.chkDiscount)
        Me.Controls.Add(Me.BirthDate)
        Me.Controls.Add(Me.StuAge)
        Me.Controls.Add(Me.YearStarted)
        Me.Controls.Add(Me.Grade)
        Me.Controls.Add(Me.StuSchool)
        Me.Controls.Add(Me.TuitionCalc)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.StuNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Cell)
        Me.Controls.Add(Me.LName)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.EMail)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.StuStat)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AcctNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.FName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.P2Cell)
        Me.Controls.Add(Me.P2Phone)
        Me.Controls.Add(Me.P2Name)
        Me.Controls.Add(Me.P1Cell)
        Me.Controls.Add(Me.P1Phone)
        Me.Controls.Add(Me.P1Name)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Student"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Student"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.AcctStuFeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Student, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.WaitListGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuWaitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.AvailableMCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuMCGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuMailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuDoctorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.SkillFrame.ResumeLayout(False)
        Me.SkillFrame.PerformLayout()
        CType(Me.SkillsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuSkillsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuSkillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.HistoryFrame.ResumeLayout(False)
        Me.HistoryFrame.PerformLayout()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuHistoryGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.CardDateFrame.ResumeLayout(False)
        Me.CardFrame.ResumeLayout(False)
        Me.CardFrame.PerformLayout()
        CType(Me.CardExpire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardUses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassCard2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassCard1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.UltraTabPageControl10.PerformLayout()
        Me.SizeFrame.ResumeLayout(False)
        Me.SizeFrame.PerformLayout()
        CType(Me.ClCostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl11.ResumeLayout(False)
        Me.AttendFrame.ResumeLayout(False)
        Me.AttendFrame.PerformLayout()
        CType(Me.AttendGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClAttendBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuSchoolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.StudentTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StudentTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AcctStuFee", -1)
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FeeID")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FeeDesc")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuDoctor", -1)
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DoctorID")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Doctor")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand20 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Skills", -1)
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SkillID")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SkillName")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim UltraGridBand21 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuSchool", -1)
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchoolID")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("School")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.DoctorFrame.Controls.Add(Me.DoctorID)
        Me.DoctorFrame.Controls.Add(Me.btnDoctorCancel)
        Me.DoctorFrame.Controls.Add(Me.btnDoctorSave)
        Me.DoctorFrame.Controls.Add(Me.Doctor)
        Me.DoctorFrame.Controls.Add(Me.Label72)
        Me.DoctorFrame.Location = New System.Drawing.Point(16, 264)
        Me.DoctorFrame.Name = "DoctorFrame"
        Me.DoctorFrame.Size = New System.Drawing.Size(352, 112)
        Me.DoctorFrame.TabIndex = 43
        Me.DoctorFrame.TabStop = False
        Me.DoctorFrame.Text = "Edit Doctor"
        '
        'DRPhone
        '
        Me.DRPhone.HidePromptOnLeave = True
        Me.DRPhone.Location = New System.Drawing.Point(232, 48)
        Me.DRPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.DRPhone.Mask = "999-000-0000"
        Me.DRPhone.Name = "DRPhone"
        Me.DRPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DRPhone.Size = New System.Drawing.Size(104, 23)
        Me.DRPhone.TabIndex = 3
        Me.DRPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(232, 24)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(49, 17)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Phone"
        '
        'DoctorID
        '
        Me.DoctorID.AutoSize = True
        Me.DoctorID.Location = New System.Drawing.Point(16, 80)
        Me.DoctorID.Name = "DoctorID"
        Me.DoctorID.Size = New System.Drawing.Size(16, 17)
        Me.DoctorID.TabIndex = 6
        Me.DoctorID.Text = "0"
        Me.DoctorID.Visible = False
        '
        'btnDoctorCancel
        '
        Me.btnDoctorCancel.AutoSize = True
        Me.btnDoctorCancel.Location = New System.Drawing.Point(264, 80)
        Me.btnDoctorCancel.Name = "btnDoctorCancel"
        Me.btnDoctorCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnDoctorCancel.TabIndex = 5
        Me.btnDoctorCancel.Text = "Cancel"
        Me.btnDoctorCancel.UseVisualStyleBackColor = True
        '
        'btnDoctorSave
        '
        Me.btnDoctorSave.AutoSize = True
        Me.btnDoctorSave.Location = New System.Drawing.Point(184, 80)
        Me.btnDoctorSave.Name = "btnDoctorSave"
        Me.btnDoctorSave.Size = New System.Drawing.Size(72, 27)
        Me.btnDoctorSave.TabIndex = 4
        Me.btnDoctorSave.Text = "Save"
        Me.btnDoctorSave.UseVisualStyleBackColor = True
        '
        'Doctor
        '
        Me.Doctor.Location = New System.Drawing.Point(16, 48)
        Me.Doctor.MaxLength = 30
        Me.Doctor.Name = "Doctor"
        Me.Doctor.Size = New System.Drawing.Size(200, 23)
        Me.Doctor.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(16, 24)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 17)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Doctor"
        '
        'FeeFrame
        '
        Me.FeeFrame.BackColor = System.Drawing.SystemColors.Control
        Me.FeeFrame.Controls.Add(Me.FeeAmount)
        Me.FeeFrame.Controls.Add(Me.Label64)
        Me.FeeFrame.Controls.Add(Me.FeeID)
        Me.FeeFrame.Controls.Add(Me.btnFeeCancel)
        Me.FeeFrame.Controls.Add(Me.btnFeeSave)
        Me.FeeFrame.Controls.Add(Me.FeeDesc)
        Me.FeeFrame.Controls.Add(Me.Label68)
        Me.FeeFrame.Location = New System.Drawing.Point(400, 264)
        Me.FeeFrame.Name = "FeeFrame"
        Me.FeeFrame.Size = New System.Drawing.Size(336, 112)
        Me.FeeFrame.TabIndex = 42
        Me.FeeFrame.TabStop = False
        Me.FeeFrame.Text = "Edit Fee"
        '
        'FeeAmount
        '
        Me.FeeAmount.Location = New System.Drawing.Point(240, 48)
        Me.FeeAmount.MaxLength = 25
        Me.FeeAmount.Name = "FeeAmount"
        Me.FeeAmount.Size = New System.Drawing.Size(80, 23)
        Me.FeeAmount.TabIndex = 3
        Me.FeeAmount.Text = "0.00"
        Me.FeeAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(240, 24)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 17)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Amount"
        '
        'FeeID
        '
        Me.FeeID.AutoSize = True
        Me.FeeID.Location = New System.Drawing.Point(16, 80)
        Me.FeeID.Name = "FeeID"
        Me.FeeID.Size = New System.Drawing.Size(16, 17)
        Me.FeeID.TabIndex = 6
        Me.FeeID.Text = "0"
        Me.FeeID.Visible = False
        '
        'btnFeeCancel
        '
        Me.btnFeeCancel.AutoSize = True
        Me.btnFeeCancel.Location = New System.Drawing.Point(248, 80)
        Me.btnFeeCancel.Name = "btnFeeCancel"
        Me.btnFeeCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnFeeCancel.TabIndex = 5
        Me.btnFeeCancel.Text = "Cancel"
        Me.btnFeeCancel.UseVisualStyleBackColor = True
        '
        'btnFeeSave
        '
        Me.btnFeeSave.AutoSize = True
        Me.btnFeeSave.Location = New System.Drawing.Point(168, 80)
        Me.btnFeeSave.Name = "btnFeeSave"
        Me.btnFeeSave.Size = New System.Drawing.Size(72, 27)
        Me.btnFeeSave.TabIndex = 4
        Me.btnFeeSave.Text = "Save"
        Me.btnFeeSave.UseVisualStyleBackColor = True
        '
        'FeeDesc
        '
        Me.FeeDesc.Location = New System.Drawing.Point(16, 48)
        Me.FeeDesc.MaxLength = 25
        Me.FeeDesc.Name = "FeeDesc"
        Me.FeeDesc.Size = New System.Drawing.Size(208, 23)
        Me.FeeDesc.TabIndex = 2
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(16, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(107, 17)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Fee Description"
        '
        'btnFeeNew
        '
        Me.btnFeeNew.AutoSize = True
        Me.btnFeeNew.Location = New System.Drawing.Point(520, 432)
        Me.btnFeeNew.Name = "btnFeeNew"
        Me.btnFeeNew.Size = New System.Drawing.Size(96, 27)
        Me.btnFeeNew.TabIndex = 41
        Me.btnFeeNew.Text = "New Fee"
        Me.btnFeeNew.UseVisualStyleBackColor = True
        '
        'btnDoctorNew
        '
        Me.btnDoctorNew.AutoSize = True
        Me.btnDoctorNew.Location = New System.Drawing.Point(144, 432)
        Me.btnDoctorNew.Name = "btnDoctorNew"
        Me.btnDoctorNew.Size = New System.Drawing.Size(96, 27)
        Me.btnDoctorNew.TabIndex = 40
        Me.btnDoctorNew.Text = "New Doctor"
        Me.btnDoctorNew.UseVisualStyleBackColor = True
        '
        'btnSkillNew
        '
        Me.btnSkillNew.AutoSize = True
        Me.btnSkillNew.Location = New System.Drawing.Point(544, 216)
        Me.btnSkillNew.Name = "btnSkillNew"
        Me.btnSkillNew.Size = New System.Drawing.Size(96, 27)
        Me.btnSkillNew.TabIndex = 39
        Me.btnSkillNew.Text = "New Skill"
        Me.btnSkillNew.UseVisualStyleBackColor = True
        '
        'btnSchoolNew
        '
        Me.btnSchoolNew.AutoSize = True
        Me.btnSchoolNew.Location = New System.Drawing.Point(104, 216)
        Me.btnSchoolNew.Name = "btnSchoolNew"
        Me.btnSchoolNew.Size = New System.Drawing.Size(96, 27)
        Me.btnSchoolNew.TabIndex = 38
        Me.btnSchoolNew.Text = "New School"
        Me.btnSchoolNew.UseVisualStyleBackColor = True
        '
        'SkillFrame
        '
        Me.SkillFrame.BackColor = System.Drawing.SystemColors.Control
        Me.SkillFrame.Controls.Add(Me.SkillID)
        Me.SkillFrame.Controls.Add(Me.btnSkillCancel)
        Me.SkillFrame.Controls.Add(Me.btnSkillSave)
        Me.SkillFrame.Controls.Add(Me.SkillName)
        Me.SkillFrame.Controls.Add(Me.Label70)
        Me.SkillFrame.Location = New System.Drawing.Point(456, 48)
        Me.SkillFrame.Name = "SkillFrame"
        Me.SkillFrame.Size = New System.Drawing.Size(272, 112)
        Me.SkillFrame.TabIndex = 37
        Me.SkillFrame.TabStop = False
        Me.SkillFrame.Text = "Edit Skill"
        '
        'SkillID
        '
        Me.SkillID.AutoSize = True
        Me.SkillID.Location = New System.Drawing.Point(40, 80)
        Me.SkillID.Name = "SkillID"
        Me.SkillID.Size = New System.Drawing.Size(16, 17)
        Me.SkillID.TabIndex = 6
        Me.SkillID.Text = "0"
        Me.SkillID.Visible = False
        '
        'btnSkillCancel
        '
        Me.btnSkillCancel.AutoSize = True
        Me.btnSkillCancel.Location = New System.Drawing.Point(184, 80)
        Me.btnSkillCancel.Name = "btnSkillCancel"
        Me.btnSkillCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnSkillCancel.TabIndex = 5
        Me.btnSkillCancel.Text = "Cancel"
        Me.btnSkillCancel.UseVisualStyleBackColor = True
        '
        'btnSkillSave
        '
        Me.btnSkillSave.AutoSize = True
        Me.btnSkillSave.Location = New System.Drawing.Point(104, 80)
        Me.btnSkillSave.Name = "btnSkillSave"
        Me.btnSkillSave.Size = New System.Drawing.Size(72, 27)
        Me.btnSkillSave.TabIndex = 4
        Me.btnSkillSave.Text = "Save"
        Me.btnSkillSave.UseVisualStyleBackColor = True
        '
        'SkillName
        '
        Me.SkillName.Location = New System.Drawing.Point(32, 48)
        Me.SkillName.MaxLength = 30
        Me.SkillName.Name = "SkillName"
        Me.SkillName.Size = New System.Drawing.Size(208, 23)
        Me.SkillName.TabIndex = 3
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(32, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(33, 17)
        Me.Label70.TabIndex = 1
        Me.Label70.Text = "Skill"
        '
        'SchoolFrame
        '
        Me.SchoolFrame.BackColor = System.Drawing.SystemColors.Control
        Me.SchoolFrame.Controls.Add(Me.SchoolID)
        Me.SchoolFrame.Controls.Add(Me.btnSchoolCancel)
        Me.SchoolFrame.Controls.Add(Me.btnSchoolSave)
        Me.SchoolFrame.Controls.Add(Me.School)
        Me.SchoolFrame.Controls.Add(Me.Label67)
        Me.SchoolFrame.Location = New System.Drawing.Point(24, 48)
        Me.SchoolFrame.Name = "SchoolFrame"
        Me.SchoolFrame.Size = New System.Drawing.Size(256, 112)
        Me.SchoolFrame.TabIndex = 36
        Me.SchoolFrame.TabStop = False
        Me.SchoolFrame.Text = "Edit School"
        '
        'SchoolID
        '
        Me.SchoolID.AutoSize = True
        Me.SchoolID.Location = New System.Drawing.Point(16, 80)
        Me.SchoolID.Name = "SchoolID"
        Me.SchoolID.Size = New System.Drawing.Size(16, 17)
        Me.SchoolID.TabIndex = 6
        Me.SchoolID.Text = "0"
        Me.SchoolID.Visible = False
        '
        'btnSchoolCancel
        '
        Me.btnSchoolCancel.AutoSize = True
        Me.btnSchoolCancel.Location = New System.Drawing.Point(168, 80)
        Me.btnSchoolCancel.Name = "btnSchoolCancel"
        Me.btnSchoolCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnSchoolCancel.TabIndex = 5
        Me.btnSchoolCancel.Text = "Cancel"
        Me.btnSchoolCancel.UseVisualStyleBackColor = True
        '
        'btnSchoolSave
        '
        Me.btnSchoolSave.AutoSize = True
        Me.btnSchoolSave.Location = New System.Drawing.Point(88, 80)
        Me.btnSchoolSave.Name = "btnSchoolSave"
        Me.btnSchoolSave.Size = New System.Drawing.Size(72, 27)
        Me.btnSchoolSave.TabIndex = 4
        Me.btnSchoolSave.Text = "Save"
        Me.btnSchoolSave.UseVisualStyleBackColor = True
        '
        'School
        '
        Me.School.Location = New System.Drawing.Point(32, 48)
        Me.School.MaxLength = 20
        Me.School.Name = "School"
        Me.School.Size = New System.Drawing.Size(192, 23)
        Me.School.TabIndex = 3
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(32, 24)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(51, 17)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "School"
        '
        'AcctStuFeeGrid
        '
        Me.AcctStuFeeGrid.DataSource = Me.AcctStuFeeBindingSource
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctStuFeeGrid.DisplayLayout.Appearance = Appearance17
        Me.AcctStuFeeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn121.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn121.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn121.Header.Appearance = Appearance18
        UltraGridColumn121.Header.VisiblePosition = 0
        UltraGridColumn121.Hidden = True
        UltraGridColumn121.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn122.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn122.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn122.Header.VisiblePosition = 1
        UltraGridColumn122.Hidden = True
        UltraGridColumn122.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn123.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn123.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn123.Header.Appearance = Appearance19
        UltraGridColumn123.Header.Caption = "Description"
        UltraGridColumn123.Header.VisiblePosition = 3
        UltraGridColumn123.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn123.Width = 127
        UltraGridColumn124.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance20.TextHAlignAsString = "Right"
        UltraGridColumn124.CellAppearance = Appearance20
        UltraGridColumn124.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn124.Format = "#,##0.00"
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn124.Header.Appearance = Appearance21
        UltraGridColumn124.Header.VisiblePosition = 4
        UltraGridColumn124.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn124.Width = 80
        UltraGridColumn125.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn125.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn125.CellButtonAppearance = Appearance22
        UltraGridColumn125.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn125.Header.Appearance = Appearance23
        UltraGridColumn125.Header.Caption = ""
        UltraGridColumn125.Header.VisiblePosition = 5
        UltraGridColumn125.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn125.NullText = "Edit"
        UltraGridColumn125.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn125.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn125.Width = 48
        UltraGridColumn126.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn126.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn126.CellButtonAppearance = Appearance24
        UltraGridColumn126.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        UltraGridColumn126.Header.Appearance = Appearance25
        UltraGridColumn126.Header.Caption = ""
        UltraGridColumn126.Header.VisiblePosition = 2
        UltraGridColumn126.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn126.NullText = "Delete"
        UltraGridColumn126.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn126.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn126.Width = 62
        UltraGridBand18.Columns.AddRange(New Object() {UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126})
        UltraGridBand18.MaxRows = 6
        Me.AcctStuFeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Me.AcctStuFeeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctStuFeeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctStuFeeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctStuFeeGrid.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctStuFeeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.AcctStuFeeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctStuFeeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctStuFeeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.AcctStuFeeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctStuFeeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctStuFeeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctStuFeeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.AcctStuFeeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctStuFeeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AcctStuFeeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctStuFeeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.AcctStuFeeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctStuFeeGrid.DisplayLayout.Override.CellAppearance = Appearance32
        Me.AcctStuFeeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.AcctStuFeeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctStuFeeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.AcctStuFeeGrid.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.AcctStuFeeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctStuFeeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.AcctStuFeeGrid.DisplayLayout.Override.RowAppearance = Appearance35
        Me.AcctStuFeeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctStuFeeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance36
        Me.AcctStuFeeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.AcctStuFeeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctStuFeeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctStuFeeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctStuFeeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctStuFeeGrid.Location = New System.Drawing.Point(400, 264)
        Me.AcctStuFeeGrid.Name = "AcctStuFeeGrid"
        Me.AcctStuFeeGrid.Size = New System.Drawing.Size(336, 168)
        Me.AcctStuFeeGrid.TabIndex = 35
        Me.AcctStuFeeGrid.Text = "Account / Student Fee Table"
        '
        'AcctStuFeeBindingSource
        '
        Me.AcctStuFeeBindingSource.DataMember = "AcctStuFee"
        Me.AcctStuFeeBindingSource.DataSource = Me.DB_Setup
        '
        'StuDoctorGrid
        '
        Me.StuDoctorGrid.DataSource = Me.StuDoctorBindingSource
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuDoctorGrid.DisplayLayout.Appearance = Appearance37
        Me.StuDoctorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn127.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn127.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn127.Header.Appearance = Appearance38
        UltraGridColumn127.Header.VisiblePosition = 0
        UltraGridColumn127.Hidden = True
        UltraGridColumn127.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn128.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn128.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn128.Header.VisiblePosition = 1
        UltraGridColumn128.Hidden = True
        UltraGridColumn128.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn129.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn129.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn129.Header.Appearance = Appearance39
        UltraGridColumn129.Header.Caption = "Doctor Name"
        UltraGridColumn129.Header.VisiblePosition = 3
        UltraGridColumn129.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn129.Width = 127
        UltraGridColumn130.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn130.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn130.Header.Appearance = Appearance40
        UltraGridColumn130.Header.Caption = "Phone No."
        UltraGridColumn130.Header.VisiblePosition = 4
        UltraGridColumn130.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn130.Width = 96
        UltraGridColumn131.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn131.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn131.CellButtonAppearance = Appearance41
        UltraGridColumn131.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        UltraGridColumn131.Header.Appearance = Appearance42
        UltraGridColumn131.Header.Caption = ""
        UltraGridColumn131.Header.VisiblePosition = 5
        UltraGridColumn131.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn131.NullText = "Edit"
        UltraGridColumn131.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn131.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn131.Width = 48
        UltraGridColumn132.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn132.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance43.TextHAlignAsString = "Center"
        UltraGridColumn132.CellButtonAppearance = Appearance43
        UltraGridColumn132.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn132.Header.Appearance = Appearance44
        UltraGridColumn132.Header.Caption = ""
        UltraGridColumn132.Header.VisiblePosition = 2
        UltraGridColumn132.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn132.NullText = "Delete"
        UltraGridColumn132.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn132.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn132.Width = 62
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132})
        UltraGridBand19.MaxRows = 6
        Me.StuDoctorGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Me.StuDoctorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuDoctorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuDoctorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.StuDoctorGrid.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuDoctorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.StuDoctorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuDoctorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuDoctorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.StuDoctorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuDoctorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuDoctorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuDoctorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.StuDoctorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuDoctorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StuDoctorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuDoctorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.StuDoctorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuDoctorGrid.DisplayLayout.Override.CellAppearance = Appearance51
        Me.StuDoctorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.StuDoctorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.StuDoctorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.StuDoctorGrid.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.StuDoctorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuDoctorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.StuDoctorGrid.DisplayLayout.Override.RowAppearance = Appearance54
        Me.StuDoctorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuDoctorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.StuDoctorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.StuDoctorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuDoctorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuDoctorGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuDoctorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuDoctorGrid.Location = New System.Drawing.Point(16, 264)
        Me.StuDoctorGrid.Name = "StuDoctorGrid"
        Me.StuDoctorGrid.Size = New System.Drawing.Size(352, 168)
        Me.StuDoctorGrid.TabIndex = 34
        Me.StuDoctorGrid.Text = "Student Doctor Table"
        '
        'StuDoctorBindingSource
        '
        Me.StuDoctorBindingSource.DataMember = "StuDoctor"
        Me.StuDoctorBindingSource.DataSource = Me.DB_Setup
        '
        'SkillsGrid
        '
        Me.SkillsGrid.DataSource = Me.SkillsBindingSource
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.SkillsGrid.DisplayLayout.Appearance = Appearance56
        Me.SkillsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn133.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn133.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance57.TextHAlignAsString = "Center"
        UltraGridColumn133.Header.Appearance = Appearance57
        UltraGridColumn133.Header.VisiblePosition = 0
        UltraGridColumn133.Hidden = True
        UltraGridColumn133.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn134.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn134.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn134.Header.VisiblePosition = 1
        UltraGridColumn134.Hidden = True
        UltraGridColumn134.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn135.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn135.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn135.Header.Caption = "Skill Name"
        UltraGridColumn135.Header.VisiblePosition = 3
        UltraGridColumn135.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn135.Width = 143
        UltraGridColumn136.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn136.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn136.CellButtonAppearance = Appearance58
        UltraGridColumn136.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn136.Header.Appearance = Appearance59
        UltraGridColumn136.Header.Caption = ""
        UltraGridColumn136.Header.VisiblePosition = 4
        UltraGridColumn136.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn136.NullText = "Edit"
        UltraGridColumn136.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn136.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn136.Width = 48
        UltraGridColumn137.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn137.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn137.CellButtonAppearance = Appearance60
        UltraGridColumn137.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn137.Header.Appearance = Appearance61
        UltraGridColumn137.Header.Caption = ""
        UltraGridColumn137.Header.VisiblePosition = 2
        UltraGridColumn137.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn137.NullText = "Delete"
        UltraGridColumn137.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn137.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn137.Width = 62
        UltraGridBand20.Columns.AddRange(New Object() {UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137})
        UltraGridBand20.MaxRows = 6
        Me.SkillsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand20)
        Me.SkillsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SkillsGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.SkillsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance62.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.SkillsGrid.DisplayLayout.GroupByBox.Appearance = Appearance62
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SkillsGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance63
        Me.SkillsGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SkillsGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance64.BackColor2 = System.Drawing.SystemColors.Control
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SkillsGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance64
        Me.SkillsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.SkillsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SkillsGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.SkillsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.SkillsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SkillsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SkillsGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SkillsGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Me.SkillsGrid.DisplayLayout.Override.CardAreaAppearance = Appearance67
        Appearance68.BorderColor = System.Drawing.Color.Silver
        Appearance68.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.SkillsGrid.DisplayLayout.Override.CellAppearance = Appearance68
        Me.SkillsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.SkillsGrid.DisplayLayout.Override.CellPadding = 0
        Appearance69.BackColor = System.Drawing.SystemColors.Control
        Appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance69.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance69.BorderColor = System.Drawing.SystemColors.Window
        Me.SkillsGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance69
        Appearance70.TextHAlignAsString = "Left"
        Me.SkillsGrid.DisplayLayout.Override.HeaderAppearance = Appearance70
        Me.SkillsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.SkillsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Me.SkillsGrid.DisplayLayout.Override.RowAppearance = Appearance71
        Me.SkillsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SkillsGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance72
        Me.SkillsGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.SkillsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.SkillsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.SkillsGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.SkillsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkillsGrid.Location = New System.Drawing.Point(456, 48)
        Me.SkillsGrid.Name = "SkillsGrid"
        Me.SkillsGrid.Size = New System.Drawing.Size(272, 168)
        Me.SkillsGrid.TabIndex = 33
        Me.SkillsGrid.Text = "Student Skills Table"
        '
        'SkillsBindingSource
        '
        Me.SkillsBindingSource.DataMember = "Skills"
        Me.SkillsBindingSource.DataSource = Me.DB_Setup
        '
        'StuSchoolGrid
        '
        Me.StuSchoolGrid.DataSource = Me.StuSchoolBindingSource
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuSchoolGrid.DisplayLayout.Appearance = Appearance73
        Me.StuSchoolGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn138.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn138.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn138.Header.Appearance = Appearance74
        UltraGridColumn138.Header.VisiblePosition = 0
        UltraGridColumn138.Hidden = True
        UltraGridColumn138.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn139.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn139.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn139.Header.VisiblePosition = 1
        UltraGridColumn139.Hidden = True
        UltraGridColumn139.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn140.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn140.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn140.Header.Appearance = Appearance75
        UltraGridColumn140.Header.VisiblePosition = 3
        UltraGridColumn140.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn140.Width = 127
        UltraGridColumn141.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn141.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn141.CellButtonAppearance = Appearance76
        UltraGridColumn141.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn141.Header.Appearance = Appearance77
        UltraGridColumn141.Header.Caption = ""
        UltraGridColumn141.Header.VisiblePosition = 4
        UltraGridColumn141.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn141.NullText = "Edit"
        UltraGridColumn141.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn141.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn141.Width = 48
        UltraGridColumn142.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn142.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn142.CellButtonAppearance = Appearance78
        UltraGridColumn142.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn142.Header.Appearance = Appearance79
        UltraGridColumn142.Header.Caption = ""
        UltraGridColumn142.Header.VisiblePosition = 2
        UltraGridColumn142.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn142.NullText = "Delete"
        UltraGridColumn142.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn142.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn142.Width = 62
        UltraGridBand21.Columns.AddRange(New Object() {UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142})
        UltraGridBand21.MaxRows = 6
        Me.StuSchoolGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand21)
        Me.StuSchoolGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuSchoolGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuSchoolGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance80.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance80.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance80.BorderColor = System.Drawing.SystemColors.Window
        Me.StuSchoolGrid.DisplayLayout.GroupByBox.Appearance = Appearance80
    End Sub

End Class

Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TuitionTime", -1)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Start")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stop")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TuitionClass", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClNo")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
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
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description")
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClrStudent", 2)
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClrAccount", 3)
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuSchoolGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.StuSchoolGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuSchoolGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuSchoolGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.StuSchoolGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuSchoolGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuSchoolGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuSchoolGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.StuSchoolGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuSchoolGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StuSchoolGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuSchoolGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.StuSchoolGrid.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuSchoolGrid.DisplayLayout.Override.CellAppearance = Appearance26
        Me.StuSchoolGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuSchoolGrid.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.StuSchoolGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Left"
        Me.StuSchoolGrid.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.StuSchoolGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuSchoolGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.StuSchoolGrid.DisplayLayout.Override.RowAppearance = Appearance29
        Me.StuSchoolGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuSchoolGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.StuSchoolGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StuSchoolGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuSchoolGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuSchoolGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuSchoolGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuSchoolGrid.Location = New System.Drawing.Point(24, 48)
        Me.StuSchoolGrid.Name = "StuSchoolGrid"
        Me.StuSchoolGrid.Size = New System.Drawing.Size(256, 168)
        Me.StuSchoolGrid.TabIndex = 32
        Me.StuSchoolGrid.Text = "Student School Table"
        '
        'StuSchoolBindingSource
        '
        Me.StuSchoolBindingSource.DataMember = "StuSchool"
        Me.StuSchoolBindingSource.DataSource = Me.DB_Setup
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(292, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(168, 24)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Student Defaults"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.TCFrame)
        Me.TabPage3.Controls.Add(Me.btnTCClear)
        Me.TabPage3.Controls.Add(Me.btnTCAdd)
        Me.TabPage3.Controls.Add(Me.TTFrame)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.TuitionTimeGrid)
        Me.TabPage3.Controls.Add(Me.TuitionClassGrid)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.btnTTAdd)
        Me.TabPage3.Controls.Add(Me.btnTTClear)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(776, 507)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Tuition"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TCFrame
        '
        Me.TCFrame.BackColor = System.Drawing.SystemColors.Control
        Me.TCFrame.Controls.Add(Me.btnTCCancel)
        Me.TCFrame.Controls.Add(Me.btnTCSave)
        Me.TCFrame.Controls.Add(Me.TCTuition)
        Me.TCFrame.Controls.Add(Me.TCClNo)
        Me.TCFrame.Controls.Add(Me.Label60)
        Me.TCFrame.Controls.Add(Me.Label59)
        Me.TCFrame.Location = New System.Drawing.Point(56, 352)
        Me.TCFrame.Name = "TCFrame"
        Me.TCFrame.Size = New System.Drawing.Size(280, 80)
        Me.TCFrame.TabIndex = 5
        Me.TCFrame.TabStop = False
        Me.TCFrame.Text = "Class Table Entry"
        '
        'btnTCCancel
        '
        Me.btnTCCancel.AutoSize = True
        Me.btnTCCancel.Location = New System.Drawing.Point(192, 48)
        Me.btnTCCancel.Name = "btnTCCancel"
        Me.btnTCCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnTCCancel.TabIndex = 5
        Me.btnTCCancel.Text = "Cancel"
        Me.btnTCCancel.UseVisualStyleBackColor = True
        '
        'btnTCSave
        '
        Me.btnTCSave.AutoSize = True
        Me.btnTCSave.Location = New System.Drawing.Point(192, 24)
        Me.btnTCSave.Name = "btnTCSave"
        Me.btnTCSave.Size = New System.Drawing.Size(72, 27)
        Me.btnTCSave.TabIndex = 4
        Me.btnTCSave.Text = "Save"
        Me.btnTCSave.UseVisualStyleBackColor = True
        '
        'TCTuition
        '
        Me.TCTuition.Location = New System.Drawing.Point(96, 48)
        Me.TCTuition.Name = "TCTuition"
        Me.TCTuition.Size = New System.Drawing.Size(80, 23)
        Me.TCTuition.TabIndex = 3
        Me.TCTuition.Text = "0.00"
        Me.TCTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TCClNo
        '
        Me.TCClNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TCClNo.Location = New System.Drawing.Point(16, 48)
        Me.TCClNo.Name = "TCClNo"
        Me.TCClNo.Size = New System.Drawing.Size(64, 24)
        Me.TCClNo.TabIndex = 2
        Me.TCClNo.Text = "0"
        Me.TCClNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(96, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(51, 17)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "Tuition"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(16, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(68, 17)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Class No."
        '
        'btnTCClear
        '
        Me.btnTCClear.Location = New System.Drawing.Point(280, 344)
        Me.btnTCClear.Name = "btnTCClear"
        Me.btnTCClear.Size = New System.Drawing.Size(72, 24)
        Me.btnTCClear.TabIndex = 8
        Me.btnTCClear.Text = "Clear All"
        Me.btnTCClear.UseVisualStyleBackColor = True
        '
        'btnTCAdd
        '
        Me.btnTCAdd.Location = New System.Drawing.Point(24, 344)
        Me.btnTCAdd.Name = "btnTCAdd"
        Me.btnTCAdd.Size = New System.Drawing.Size(72, 24)
        Me.btnTCAdd.TabIndex = 7
        Me.btnTCAdd.Text = "New"
        Me.btnTCAdd.UseVisualStyleBackColor = True
        '
        'TTFrame
        '
        Me.TTFrame.BackColor = System.Drawing.SystemColors.Control
        Me.TTFrame.Controls.Add(Me.TTStop)
        Me.TTFrame.Controls.Add(Me.Label61)
        Me.TTFrame.Controls.Add(Me.btnTTCancel)
        Me.TTFrame.Controls.Add(Me.btnTTSave)
        Me.TTFrame.Controls.Add(Me.TTTuition)
        Me.TTFrame.Controls.Add(Me.TTStart)
        Me.TTFrame.Controls.Add(Me.Label62)
        Me.TTFrame.Controls.Add(Me.Label63)
        Me.TTFrame.Location = New System.Drawing.Point(424, 352)
        Me.TTFrame.Name = "TTFrame"
        Me.TTFrame.Size = New System.Drawing.Size(336, 88)
        Me.TTFrame.TabIndex = 6
        Me.TTFrame.TabStop = False
        Me.TTFrame.Text = "Time Table Entry"
        '
        'TTStop
        '
        Me.TTStop.Location = New System.Drawing.Point(80, 56)
        Me.TTStop.Name = "TTStop"
        Me.TTStop.Size = New System.Drawing.Size(64, 23)
        Me.TTStop.TabIndex = 4
        Me.TTStop.Text = "0.00"
        Me.TTStop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(80, 32)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 17)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Stop Time"
        '
        'btnTTCancel
        '
        Me.btnTTCancel.AutoSize = True
        Me.btnTTCancel.Location = New System.Drawing.Point(248, 56)
        Me.btnTTCancel.Name = "btnTTCancel"
        Me.btnTTCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnTTCancel.TabIndex = 7
        Me.btnTTCancel.Text = "Cancel"
        Me.btnTTCancel.UseVisualStyleBackColor = True
        '
        'btnTTSave
        '
        Me.btnTTSave.AutoSize = True
        Me.btnTTSave.Location = New System.Drawing.Point(248, 32)
        Me.btnTTSave.Name = "btnTTSave"
        Me.btnTTSave.Size = New System.Drawing.Size(72, 27)
        Me.btnTTSave.TabIndex = 6
        Me.btnTTSave.Text = "Save"
        Me.btnTTSave.UseVisualStyleBackColor = True
        '
        'TTTuition
        '
        Me.TTTuition.Location = New System.Drawing.Point(152, 56)
        Me.TTTuition.Name = "TTTuition"
        Me.TTTuition.Size = New System.Drawing.Size(80, 23)
        Me.TTTuition.TabIndex = 5
        Me.TTTuition.Text = "0.00"
        Me.TTTuition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TTStart
        '
        Me.TTStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TTStart.Location = New System.Drawing.Point(8, 56)
        Me.TTStart.Name = "TTStart"
        Me.TTStart.Size = New System.Drawing.Size(64, 24)
        Me.TTStart.TabIndex = 3
        Me.TTStart.Text = "0"
        Me.TTStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(152, 32)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 17)
        Me.Label62.TabIndex = 2
        Me.Label62.Text = "Tuition"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(8, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(73, 17)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Start Time"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ProgressBar1)
        Me.GroupBox14.Controls.Add(Me.btnRecalculateTuition)
        Me.GroupBox14.Location = New System.Drawing.Point(16, 440)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(744, 56)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Recalculate Tuition"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(160, 24)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(568, 27)
        Me.ProgressBar1.TabIndex = 1
        '
        'btnRecalculateTuition
        '
        Me.btnRecalculateTuition.AutoSize = True
        Me.btnRecalculateTuition.Location = New System.Drawing.Point(8, 24)
        Me.btnRecalculateTuition.Name = "btnRecalculateTuition"
        Me.btnRecalculateTuition.Size = New System.Drawing.Size(144, 27)
        Me.btnRecalculateTuition.TabIndex = 0
        Me.btnRecalculateTuition.Text = "Recalculate Tuition"
        Me.btnRecalculateTuition.UseVisualStyleBackColor = True
        '
        'TuitionTimeGrid
        '
        Me.TuitionTimeGrid.DataSource = Me.TuitionTimeBindingSource
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TuitionTimeGrid.DisplayLayout.Appearance = Appearance31
        Me.TuitionTimeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn39.Header.VisiblePosition = 0
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance32.TextHAlignAsString = "Right"
        UltraGridColumn40.CellAppearance = Appearance32
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn40.Format = "#0.00"
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance33
        UltraGridColumn40.Header.VisiblePosition = 1
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.Width = 64
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance34.TextHAlignAsString = "Right"
        UltraGridColumn41.CellAppearance = Appearance34
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn41.Format = "#0.00"
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn41.Header.Appearance = Appearance35
        UltraGridColumn41.Header.VisiblePosition = 2
        UltraGridColumn41.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn41.Width = 64
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn42.CellAppearance = Appearance36
        UltraGridColumn42.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn42.Format = "#,##0.00"
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn42.Header.Appearance = Appearance37
        UltraGridColumn42.Header.VisiblePosition = 3
        UltraGridColumn42.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn42.Width = 80
        UltraGridColumn43.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn43.CellButtonAppearance = Appearance38
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance39
        UltraGridColumn43.Header.Caption = ""
        UltraGridColumn43.Header.VisiblePosition = 4
        UltraGridColumn43.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn43.NullText = "Edit"
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn43.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn43.Width = 48
        UltraGridColumn44.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn44.CellButtonAppearance = Appearance40
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn44.Header.Caption = ""
        UltraGridColumn44.Header.VisiblePosition = 5
        UltraGridColumn44.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn44.NullText = "Delete"
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn44.Width = 61
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        UltraGridBand4.MaxRows = 6
        Me.TuitionTimeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.TuitionTimeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TuitionTimeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.TuitionTimeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance41.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.TuitionTimeGrid.DisplayLayout.GroupByBox.Appearance = Appearance41
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TuitionTimeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance42
        Me.TuitionTimeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TuitionTimeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance43.BackColor2 = System.Drawing.SystemColors.Control
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TuitionTimeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance43
        Me.TuitionTimeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TuitionTimeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TuitionTimeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.SystemColors.Highlight
        Appearance45.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TuitionTimeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance45
        Me.TuitionTimeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.TuitionTimeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.TuitionTimeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TuitionTimeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Me.TuitionTimeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Appearance47.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TuitionTimeGrid.DisplayLayout.Override.CellAppearance = Appearance47
        Me.TuitionTimeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TuitionTimeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Control
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.TuitionTimeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance48
        Appearance49.TextHAlignAsString = "Left"
        Me.TuitionTimeGrid.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.TuitionTimeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TuitionTimeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Me.TuitionTimeGrid.DisplayLayout.Override.RowAppearance = Appearance50
        Me.TuitionTimeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TuitionTimeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance51
        Me.TuitionTimeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.TuitionTimeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TuitionTimeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TuitionTimeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TuitionTimeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuitionTimeGrid.Location = New System.Drawing.Point(424, 80)
        Me.TuitionTimeGrid.Name = "TuitionTimeGrid"
        Me.TuitionTimeGrid.Size = New System.Drawing.Size(336, 264)
        Me.TuitionTimeGrid.TabIndex = 3
        Me.TuitionTimeGrid.Text = "Tuition Time Table"
        '
        'TuitionTimeBindingSource
        '
        Me.TuitionTimeBindingSource.DataMember = "TuitionTime"
        Me.TuitionTimeBindingSource.DataSource = Me.DB_Setup
        '
        'TuitionClassGrid
        '
        Me.TuitionClassGrid.DataSource = Me.TuitionClassBindingSource
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TuitionClassGrid.DisplayLayout.Appearance = Appearance52
        Me.TuitionClassGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn45.Header.VisiblePosition = 0
        UltraGridColumn45.Hidden = True
        UltraGridColumn45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn46.CellAppearance = Appearance53
        UltraGridColumn46.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance54.TextHAlignAsString = "Center"
        UltraGridColumn46.Header.Appearance = Appearance54
        UltraGridColumn46.Header.Caption = "Class No"
        UltraGridColumn46.Header.VisiblePosition = 1
        UltraGridColumn46.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn46.Width = 72
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance55.TextHAlignAsString = "Right"
        UltraGridColumn47.CellAppearance = Appearance55
        UltraGridColumn47.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn47.Format = "#,##0.00"
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn47.Header.Appearance = Appearance56
        UltraGridColumn47.Header.Caption = "Tuition"
        UltraGridColumn47.Header.VisiblePosition = 2
        UltraGridColumn47.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn47.Width = 80
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance57.TextHAlignAsString = "Right"
        UltraGridColumn48.CellAppearance = Appearance57
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn48.Format = "#,##0.00"
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn48.Header.Appearance = Appearance58
        UltraGridColumn48.Header.VisiblePosition = 3
        UltraGridColumn48.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn48.Width = 80
        UltraGridColumn49.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn49.CellButtonAppearance = Appearance59
        UltraGridColumn49.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn49.Header.Appearance = Appearance60
        UltraGridColumn49.Header.Caption = ""
        UltraGridColumn49.Header.VisiblePosition = 4
        UltraGridColumn49.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn49.NullText = "Edit"
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn49.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn49.Width = 48
        UltraGridColumn50.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn50.CellButtonAppearance = Appearance61
        UltraGridColumn50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn50.Header.Caption = ""
        UltraGridColumn50.Header.VisiblePosition = 5
        UltraGridColumn50.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn50.NullText = "Delete"
        UltraGridColumn50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn50.Width = 61
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50})
        UltraGridBand5.MaxRows = 6
        Me.TuitionClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.TuitionClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TuitionClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.TuitionClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance62.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.TuitionClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance62
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TuitionClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance63
        Me.TuitionClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TuitionClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance64.BackColor2 = System.Drawing.SystemColors.Control
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TuitionClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance64
        Me.TuitionClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TuitionClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TuitionClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TuitionClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.TuitionClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.TuitionClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.TuitionClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TuitionClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Me.TuitionClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance67
        Appearance68.BorderColor = System.Drawing.Color.Silver
        Appearance68.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TuitionClassGrid.DisplayLayout.Override.CellAppearance = Appearance68
        Me.TuitionClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TuitionClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance69.BackColor = System.Drawing.SystemColors.Control
        Appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance69.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance69.BorderColor = System.Drawing.SystemColors.Window
        Me.TuitionClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance69
        Appearance70.TextHAlignAsString = "Left"
        Me.TuitionClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance70
        Me.TuitionClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TuitionClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Me.TuitionClassGrid.DisplayLayout.Override.RowAppearance = Appearance71
        Me.TuitionClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TuitionClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance72
        Me.TuitionClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.TuitionClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TuitionClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TuitionClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TuitionClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuitionClassGrid.Location = New System.Drawing.Point(16, 80)
        Me.TuitionClassGrid.Name = "TuitionClassGrid"
        Me.TuitionClassGrid.Size = New System.Drawing.Size(360, 264)
        Me.TuitionClassGrid.TabIndex = 2
        Me.TuitionClassGrid.Text = "Tuition Class Table"
        '
        'TuitionClassBindingSource
        '
        Me.TuitionClassBindingSource.DataMember = "TuitionClass"
        Me.TuitionClassBindingSource.DataSource = Me.DB_Setup
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TuitionSelect)
        Me.GroupBox12.Controls.Add(Me.Label43)
        Me.GroupBox12.Location = New System.Drawing.Point(72, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(536, 56)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "New Account Setting Defaults"
        '
        'TuitionSelect
        '
        Me.TuitionSelect.FormattingEnabled = True
        Me.TuitionSelect.Items.AddRange(New Object() {"Class", "Table (Student)", "Table (Account)", "Time (Student)", "Time (Account)", "Custom"})
        Me.TuitionSelect.Location = New System.Drawing.Point(232, 24)
        Me.TuitionSelect.Name = "TuitionSelect"
        Me.TuitionSelect.Size = New System.Drawing.Size(216, 24)
        Me.TuitionSelect.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(32, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(189, 17)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = """Calculate Tuition By"" setting"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTTAdd
        '
        Me.btnTTAdd.Location = New System.Drawing.Point(432, 344)
        Me.btnTTAdd.Name = "btnTTAdd"
        Me.btnTTAdd.Size = New System.Drawing.Size(72, 24)
        Me.btnTTAdd.TabIndex = 9
        Me.btnTTAdd.Text = "New"
        Me.btnTTAdd.UseVisualStyleBackColor = True
        '
        'btnTTClear
        '
        Me.btnTTClear.Location = New System.Drawing.Point(680, 344)
        Me.btnTTClear.Name = "btnTTClear"
        Me.btnTTClear.Size = New System.Drawing.Size(72, 24)
        Me.btnTTClear.TabIndex = 10
        Me.btnTTClear.Text = "Clear All"
        Me.btnTTClear.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnMCNew)
        Me.TabPage4.Controls.Add(Me.MCFrame)
        Me.TabPage4.Controls.Add(Me.GroupGrid)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(776, 507)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Mail Codes"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'btnMCNew
        '
        Me.btnMCNew.AutoSize = True
        Me.btnMCNew.Location = New System.Drawing.Point(352, 232)
        Me.btnMCNew.Name = "btnMCNew"
        Me.btnMCNew.Size = New System.Drawing.Size(72, 27)
        Me.btnMCNew.TabIndex = 2
        Me.btnMCNew.Text = "New"
        Me.btnMCNew.UseVisualStyleBackColor = True
        '
        'MCFrame
        '
        Me.MCFrame.BackColor = System.Drawing.SystemColors.Control
        Me.MCFrame.Controls.Add(Me.btnMCSave)
        Me.MCFrame.Controls.Add(Me.btnMCCancel)
        Me.MCFrame.Controls.Add(Me.Label58)
        Me.MCFrame.Controls.Add(Me.Label57)
        Me.MCFrame.Controls.Add(Me.MCDescription)
        Me.MCFrame.Controls.Add(Me.MailCode)
        Me.MCFrame.Location = New System.Drawing.Point(232, 264)
        Me.MCFrame.Name = "MCFrame"
        Me.MCFrame.Size = New System.Drawing.Size(312, 120)
        Me.MCFrame.TabIndex = 1
        Me.MCFrame.TabStop = False
        Me.MCFrame.Text = "Mail Code"
        '
        'btnMCSave
        '
        Me.btnMCSave.AutoSize = True
        Me.btnMCSave.Location = New System.Drawing.Point(136, 88)
        Me.btnMCSave.Name = "btnMCSave"
        Me.btnMCSave.Size = New System.Drawing.Size(72, 27)
        Me.btnMCSave.TabIndex = 5
        Me.btnMCSave.Text = "Save"
        Me.btnMCSave.UseVisualStyleBackColor = True
        '
        'btnMCCancel
        '
        Me.btnMCCancel.AutoSize = True
        Me.btnMCCancel.Location = New System.Drawing.Point(224, 88)
        Me.btnMCCancel.Name = "btnMCCancel"
        Me.btnMCCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnMCCancel.TabIndex = 4
        Me.btnMCCancel.Text = "Cancel"
        Me.btnMCCancel.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(96, 24)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 17)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "Description"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(16, 24)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(70, 17)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Mail Code"
        '
        'MCDescription
        '
        Me.MCDescription.Location = New System.Drawing.Point(96, 48)
        Me.MCDescription.MaxLength = 20
        Me.MCDescription.Name = "MCDescription"
        Me.MCDescription.Size = New System.Drawing.Size(200, 23)
        Me.MCDescription.TabIndex = 1
        '
        'MailCode
        '
        Me.MailCode.Location = New System.Drawing.Point(16, 48)
        Me.MailCode.MaxLength = 2
        Me.MailCode.Name = "MailCode"
        Me.MailCode.Size = New System.Drawing.Size(72, 23)
        Me.MailCode.TabIndex = 0
        '
        'GroupGrid
        '
        Me.GroupGrid.DataSource = Me.MailCodeBindingSource
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.GroupGrid.DisplayLayout.Appearance = Appearance73
        Me.GroupGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn51.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn51.Header.VisiblePosition = 0
        UltraGridColumn51.Hidden = True
        UltraGridColumn52.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn52.CellAppearance = Appearance74
        UltraGridColumn52.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn52.Header.Appearance = Appearance75
        UltraGridColumn52.Header.Caption = "Code"
        UltraGridColumn52.Header.VisiblePosition = 2
        UltraGridColumn52.Width = 64
        UltraGridColumn53.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn53.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn53.Header.Appearance = Appearance76
        UltraGridColumn53.Header.VisiblePosition = 3
        UltraGridColumn53.Width = 204
        UltraGridColumn54.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn54.CellButtonAppearance = Appearance77
        UltraGridColumn54.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn54.Header.Appearance = Appearance78
        UltraGridColumn54.Header.Caption = ""
        UltraGridColumn54.Header.VisiblePosition = 4
        UltraGridColumn54.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn54.NullText = "Edit"
        UltraGridColumn54.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn54.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn54.Width = 48
        UltraGridColumn55.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn55.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn55.CellButtonAppearance = Appearance79
        UltraGridColumn55.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn55.Header.Caption = ""
        UltraGridColumn55.Header.VisiblePosition = 1
        UltraGridColumn55.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn55.NullText = "Delete"
        UltraGridColumn55.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn55.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn55.Width = 71
        UltraGridColumn56.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn56.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn56.CellButtonAppearance = Appearance80
        UltraGridColumn56.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn56.Header.Caption = ""
        UltraGridColumn56.Header.VisiblePosition = 5
        UltraGridColumn56.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn56.NullText = "Clear Students"
        UltraGridColumn56.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn56.Width = 121
        UltraGridColumn57.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn57.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn57.CellButtonAppearance = Appearance81
        UltraGridColumn57.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn57.Header.Caption = ""
        UltraGridColumn57.Header.VisiblePosition = 6
        UltraGridColumn57.Nullable = Infragistics.Win.UltraWinGrid.Nullable.EmptyString
        UltraGridColumn57.NullText = "Clear Accounts"
        UltraGridColumn57.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn57.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn57.Width = 121
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57})
        UltraGridBand6.MaxRows = 6
        Me.GroupGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GroupGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.GroupGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance82.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        Me.GroupGrid.DisplayLayout.GroupByBox.Appearance = Appearance82
        Appearance83.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance83
        Me.GroupGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GroupGrid.DisplayLayout.GroupByBox.Hidden = True
    End Sub

End Class

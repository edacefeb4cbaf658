Partial Class Student
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuSkill", -1)
        Dim SkillName_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SkillName")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SkillDate_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SkillDate")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SkillComment_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SkillComment", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim StuSkillID_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuSkillID")
        Dim Edit_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Delete_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuHistory", -1)
        Dim Start_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Start", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Stop_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stop")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Class_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Class")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Comment As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comment")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim HistID_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HistID")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Edit_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Delete_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        btnSkillSave.Name = "btnSkillSave"
        btnSkillSave.Size = New System.Drawing.Size(72, 27)
        btnSkillSave.TabIndex = 6
        btnSkillSave.Text = "Save"
        btnSkillSave.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Label35.Location = New System.Drawing.Point(16, 80)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(104, 24)
        Label35.TabIndex = 5
        Label35.Text = "Skill Comment"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Label34.Location = New System.Drawing.Point(16, 24)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(80, 24)
        Label34.TabIndex = 4
        Label34.Text = "Skill Name"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Label33.Location = New System.Drawing.Point(280, 24)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(72, 24)
        Label33.TabIndex = 3
        Label33.Text = "Skill Date"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SkillComment
        '
        SkillComment.Location = New System.Drawing.Point(16, 104)
        SkillComment.MaxLength = 30
        SkillComment.Name = "SkillComment"
        SkillComment.Size = New System.Drawing.Size(408, 23)
        SkillComment.TabIndex = 2
        '
        'SkillDate
        '
        SkillDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        SkillDate.Location = New System.Drawing.Point(280, 48)
        SkillDate.Name = "SkillDate"
        SkillDate.Size = New System.Drawing.Size(96, 23)
        SkillDate.TabIndex = 1
        '
        'SkillList
        '
        SkillList.DataSource = Me.SkillsBindingSource
        SkillList.DisplayMember = "SkillName"
        SkillList.FormattingEnabled = True
        SkillList.Location = New System.Drawing.Point(16, 48)
        SkillList.Name = "SkillList"
        SkillList.Size = New System.Drawing.Size(240, 24)
        SkillList.TabIndex = 0
        SkillList.ValueMember = "SkillID"
        '
        'SkillsBindingSource
        '
        Me.SkillsBindingSource.DataMember = "Skills"
        Me.SkillsBindingSource.DataSource = Me.DB_Student
        '
        'StuSkillsGrid
        '
        StuSkillsGrid.DataSource = Me.StuSkillBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        StuSkillsGrid.DisplayLayout.Appearance = Appearance1
        StuSkillsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        SkillName_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        SkillName_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        SkillName_2.Header.Appearance = Appearance9
        SkillName_2.Header.Caption = "Skill Name"
        SkillName_2.Header.VisiblePosition = 1
        SkillName_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        SkillName_2.Width = 160
        SkillDate_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance21.TextHAlignAsString = "Right"
        SkillDate_2.CellAppearance = Appearance21
        SkillDate_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        SkillDate_2.Header.Appearance = Appearance10
        SkillDate_2.Header.Caption = "Date"
        SkillDate_2.Header.VisiblePosition = 2
        SkillDate_2.Width = 88
        SkillComment_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        SkillComment_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance11.TextHAlignAsString = "Center"
        SkillComment_2.Header.Appearance = Appearance11
        SkillComment_2.Header.Caption = "Comment"
        SkillComment_2.Header.VisiblePosition = 3
        SkillComment_2.Width = 239
        StuSkillID_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StuSkillID_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StuSkillID_2.Header.VisiblePosition = 4
        StuSkillID_2.Hidden = True
        StuSkillID_2.Width = 64
        Edit_3.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Edit_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance15.TextHAlignAsString = "Center"
        Edit_3.CellButtonAppearance = Appearance15
        Edit_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance14.TextHAlignAsString = "Center"
        Edit_3.Header.Appearance = Appearance14
        Edit_3.Header.Caption = ""
        Edit_3.Header.VisiblePosition = 0
        Edit_3.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Edit_3.NullText = "Edit"
        Edit_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Edit_3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Edit_3.Width = 54
        Delete_3.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Delete_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance12.TextHAlignAsString = "Center"
        Delete_3.CellButtonAppearance = Appearance12
        Delete_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        Delete_3.Header.Appearance = Appearance13
        Delete_3.Header.Caption = ""
        Delete_3.Header.VisiblePosition = 5
        Delete_3.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete_3.NullText = "Delete"
        Delete_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Delete_3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete_3.Width = 64
        UltraGridBand2.Columns.AddRange(New Object() {SkillName_2, SkillDate_2, SkillComment_2, StuSkillID_2, Edit_3, Delete_3})
        StuSkillsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        StuSkillsGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        StuSkillsGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        StuSkillsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        StuSkillsGrid.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        StuSkillsGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        StuSkillsGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        StuSkillsGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance20.BackColor2 = System.Drawing.SystemColors.Control
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        StuSkillsGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance20
        StuSkillsGrid.DisplayLayout.MaxColScrollRegions = 1
        StuSkillsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        StuSkillsGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance23.BackColor = System.Drawing.SystemColors.Highlight
        Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
        StuSkillsGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        StuSkillsGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        StuSkillsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        StuSkillsGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        StuSkillsGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        StuSkillsGrid.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        StuSkillsGrid.DisplayLayout.Override.CellAppearance = Appearance18
        StuSkillsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        StuSkillsGrid.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        StuSkillsGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Appearance17.TextHAlignAsString = "Left"
        StuSkillsGrid.DisplayLayout.Override.HeaderAppearance = Appearance17
        StuSkillsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        StuSkillsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        StuSkillsGrid.DisplayLayout.Override.RowAppearance = Appearance26
        StuSkillsGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLight
        StuSkillsGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance8
        StuSkillsGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        StuSkillsGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        StuSkillsGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        StuSkillsGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        StuSkillsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StuSkillsGrid.Location = New System.Drawing.Point(16, 8)
        StuSkillsGrid.Name = "StuSkillsGrid"
        StuSkillsGrid.Size = New System.Drawing.Size(624, 200)
        StuSkillsGrid.TabIndex = 10
        StuSkillsGrid.Text = "Student Skills List"
        '
        'StuSkillBindingSource
        '
        Me.StuSkillBindingSource.DataMember = "StuSkill"
        Me.StuSkillBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl8
        '
        UltraTabPageControl8.Controls.Add(Me.HistoryFrame)
        UltraTabPageControl8.Controls.Add(Me.StuHistoryGrid)
        UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl8.Name = "UltraTabPageControl8"
        UltraTabPageControl8.Size = New System.Drawing.Size(760, 221)
        '
        'HistoryFrame
        '
        Me.HistoryFrame.Controls.Add(Me.StartDate)
        Me.HistoryFrame.Controls.Add(Me.StopDate)
        Me.HistoryFrame.Controls.Add(Me.HistID)
        Me.HistoryFrame.Controls.Add(Me.Label46)
        Me.HistoryFrame.Controls.Add(Me.btnHistoryCancel)
        Me.HistoryFrame.Controls.Add(Me.btnHistorySave)
        Me.HistoryFrame.Controls.Add(Me.Label36)
        Me.HistoryFrame.Controls.Add(Me.Label37)
        Me.HistoryFrame.Controls.Add(Me.Label41)
        Me.HistoryFrame.Controls.Add(Me.HistoryClass)
        Me.HistoryFrame.Controls.Add(Me.HistoryComment)
        Me.HistoryFrame.Location = New System.Drawing.Point(120, 8)
        Me.HistoryFrame.Name = "HistoryFrame"
        Me.HistoryFrame.Size = New System.Drawing.Size(464, 200)
        Me.HistoryFrame.TabIndex = 12
        Me.HistoryFrame.TabStop = False
        Me.HistoryFrame.Text = "Edit Student Class History"
        '
        'StartDate
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.StartDate.Appearance = Appearance6
        Me.StartDate.AutoSize = False
        Me.StartDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StartDate.Location = New System.Drawing.Point(96, 24)
        Me.StartDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.NullText = "        "
        Me.StartDate.Size = New System.Drawing.Size(112, 24)
        Me.StartDate.TabIndex = 4
        Me.StartDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'StopDate
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.StopDate.Appearance = Appearance7
        Me.StopDate.AutoSize = False
        Me.StopDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StopDate.Location = New System.Drawing.Point(312, 24)
        Me.StopDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.StopDate.Name = "StopDate"
        Me.StopDate.NullText = "        "
        Me.StopDate.Size = New System.Drawing.Size(112, 24)
        Me.StopDate.TabIndex = 5
        Me.StopDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'HistID
        '
        Me.HistID.AutoSize = True
        Me.HistID.Location = New System.Drawing.Point(400, 72)
        Me.HistID.Name = "HistID"
        Me.HistID.Size = New System.Drawing.Size(45, 17)
        Me.HistID.TabIndex = 10
        Me.HistID.Text = "HistID"
        Me.HistID.Visible = False
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(232, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 24)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Stop Date"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHistoryCancel
        '
        Me.btnHistoryCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnHistoryCancel.Location = New System.Drawing.Point(360, 168)
        Me.btnHistoryCancel.Name = "btnHistoryCancel"
        Me.btnHistoryCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnHistoryCancel.TabIndex = 9
        Me.btnHistoryCancel.TabStop = False
        Me.btnHistoryCancel.Text = "Cancel"
        Me.btnHistoryCancel.UseVisualStyleBackColor = False
        '
        'btnHistorySave
        '
        Me.btnHistorySave.BackColor = System.Drawing.SystemColors.Control
        Me.btnHistorySave.Location = New System.Drawing.Point(280, 168)
        Me.btnHistorySave.Name = "btnHistorySave"
        Me.btnHistorySave.Size = New System.Drawing.Size(72, 27)
        Me.btnHistorySave.TabIndex = 8
        Me.btnHistorySave.TabStop = False
        Me.btnHistorySave.Text = "Save"
        Me.btnHistorySave.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(16, 96)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 24)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Comment"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(16, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(83, 24)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Class Name"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(16, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 24)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Start Date"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HistoryClass
        '
        Me.HistoryClass.Location = New System.Drawing.Point(104, 64)
        Me.HistoryClass.MaxLength = 30
        Me.HistoryClass.Name = "HistoryClass"
        Me.HistoryClass.ReadOnly = True
        Me.HistoryClass.Size = New System.Drawing.Size(288, 23)
        Me.HistoryClass.TabIndex = 6
        Me.HistoryClass.TabStop = False
        '
        'HistoryComment
        '
        Me.HistoryComment.Location = New System.Drawing.Point(104, 96)
        Me.HistoryComment.MaxLength = 255
        Me.HistoryComment.Multiline = True
        Me.HistoryComment.Name = "HistoryComment"
        Me.HistoryComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HistoryComment.Size = New System.Drawing.Size(328, 64)
        Me.HistoryComment.TabIndex = 7
        '
        'StuHistoryGrid
        '
        Me.StuHistoryGrid.DataSource = Me.StuHistoryBindingSource
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuHistoryGrid.DisplayLayout.Appearance = Appearance27
        Me.StuHistoryGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Start_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance30.TextHAlignAsString = "Right"
        Start_3.CellAppearance = Appearance30
        Start_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        Start_3.Header.Appearance = Appearance29
        Start_3.Header.Caption = "Start Date"
        Start_3.Header.VisiblePosition = 1
        Start_3.Width = 96
        Stop_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance32.TextHAlignAsString = "Right"
        Stop_3.CellAppearance = Appearance32
        Stop_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.TextHAlignAsString = "Center"
        Stop_3.Header.Appearance = Appearance31
        Stop_3.Header.Caption = "Stop Date"
        Stop_3.Header.VisiblePosition = 2
        Stop_3.Width = 96
        Class_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Class_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        Class_2.Header.Appearance = Appearance43
        Class_2.Header.VisiblePosition = 3
        Class_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Class_2.Width = 176
        Comment.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Comment.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        Comment.Header.Appearance = Appearance33
        Comment.Header.VisiblePosition = 4
        Comment.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Comment.Width = 200
        HistID_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        HistID_3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance35.TextHAlignAsString = "Center"
        HistID_3.Header.Appearance = Appearance35
        HistID_3.Header.VisiblePosition = 5
        HistID_3.Hidden = True
        HistID_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        HistID_3.Width = 58
        Edit_2.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Edit_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance39.TextHAlignAsString = "Center"
        Edit_2.CellButtonAppearance = Appearance39
        Edit_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Edit_2.Header.Caption = ""
        Edit_2.Header.VisiblePosition = 0
        Edit_2.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Edit_2.NullText = "Edit"
        Edit_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Edit_2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Edit_2.Width = 61
        Delete_2.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Delete_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        Delete_2.CellButtonAppearance = Appearance40
        Delete_2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Delete_2.Header.Caption = ""
        Delete_2.Header.VisiblePosition = 6
        Delete_2.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete_2.NullText = "Delete"
        Delete_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Delete_2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete_2.Width = 80
        UltraGridBand1.Columns.AddRange(New Object() {Start_3, Stop_3, Class_2, Comment, HistID_3, Edit_2, Delete_2})
        Me.StuHistoryGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.StuHistoryGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuHistoryGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuHistoryGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.StuHistoryGrid.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuHistoryGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance36
        Me.StuHistoryGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuHistoryGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuHistoryGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.StuHistoryGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuHistoryGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuHistoryGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance38
        Appearance37.BackColor = System.Drawing.SystemColors.Highlight
        Appearance37.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuHistoryGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance37
        Me.StuHistoryGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuHistoryGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StuHistoryGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuHistoryGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Me.StuHistoryGrid.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuHistoryGrid.DisplayLayout.Override.CellAppearance = Appearance46
        Me.StuHistoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuHistoryGrid.DisplayLayout.Override.CellPadding = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Control
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.StuHistoryGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance48
        Appearance49.TextHAlignAsString = "Left"
        Me.StuHistoryGrid.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.StuHistoryGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuHistoryGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Me.StuHistoryGrid.DisplayLayout.Override.RowAppearance = Appearance50
        Me.StuHistoryGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuHistoryGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance51
        Me.StuHistoryGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StuHistoryGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuHistoryGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuHistoryGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuHistoryGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuHistoryGrid.Location = New System.Drawing.Point(16, 8)
        Me.StuHistoryGrid.Name = "StuHistoryGrid"
        Me.StuHistoryGrid.Size = New System.Drawing.Size(728, 200)
        Me.StuHistoryGrid.TabIndex = 10
        Me.StuHistoryGrid.Text = "Student Class History"
        '
        'StuHistoryBindingSource
        '
        Me.StuHistoryBindingSource.DataMember = "StuHistory"
        Me.StuHistoryBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl9
        '
        UltraTabPageControl9.Controls.Add(Me.CardDateFrame)
        UltraTabPageControl9.Controls.Add(Me.CardFrame)
        UltraTabPageControl9.Location = New System.Drawing.Point(2, 25)
        UltraTabPageControl9.Name = "UltraTabPageControl9"
        UltraTabPageControl9.Size = New System.Drawing.Size(760, 221)
        '
        'CardDateFrame
        '
        Me.CardDateFrame.Controls.Add(Me.btnCardRecordCancel)
        Me.CardDateFrame.Controls.Add(Me.btnCardRecordAttend)
        Me.CardDateFrame.Controls.Add(Me.btnCardDateNext)
        Me.CardDateFrame.Controls.Add(Me.btnCardDatePrev)
        Me.CardDateFrame.Controls.Add(Me.CardAttendDate)
        Me.CardDateFrame.Location = New System.Drawing.Point(592, 16)
        Me.CardDateFrame.Name = "CardDateFrame"
        Me.CardDateFrame.Size = New System.Drawing.Size(160, 152)
        Me.CardDateFrame.TabIndex = 1
        Me.CardDateFrame.TabStop = False
        Me.CardDateFrame.Text = "Card Use Date"
        '
        'btnCardRecordCancel
        '
        Me.btnCardRecordCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardRecordCancel.Location = New System.Drawing.Point(8, 120)
        Me.btnCardRecordCancel.Name = "btnCardRecordCancel"
        Me.btnCardRecordCancel.Size = New System.Drawing.Size(144, 27)
        Me.btnCardRecordCancel.TabIndex = 146
        Me.btnCardRecordCancel.Text = "Cancel"
        Me.btnCardRecordCancel.UseVisualStyleBackColor = False
        '
        'btnCardRecordAttend
        '
        Me.btnCardRecordAttend.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardRecordAttend.Location = New System.Drawing.Point(8, 88)
        Me.btnCardRecordAttend.Name = "btnCardRecordAttend"
        Me.btnCardRecordAttend.Size = New System.Drawing.Size(144, 27)
        Me.btnCardRecordAttend.TabIndex = 145
        Me.btnCardRecordAttend.Text = "Record Attendance"
        Me.btnCardRecordAttend.UseVisualStyleBackColor = False
        '
        'btnCardDateNext
        '
        Me.btnCardDateNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardDateNext.Location = New System.Drawing.Point(88, 56)
        Me.btnCardDateNext.Name = "btnCardDateNext"
        Me.btnCardDateNext.Size = New System.Drawing.Size(64, 27)
        Me.btnCardDateNext.TabIndex = 144
        Me.btnCardDateNext.Text = "Next >"
        Me.btnCardDateNext.UseVisualStyleBackColor = False
        '
        'btnCardDatePrev
        '
        Me.btnCardDatePrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardDatePrev.Location = New System.Drawing.Point(8, 56)
        Me.btnCardDatePrev.Name = "btnCardDatePrev"
        Me.btnCardDatePrev.Size = New System.Drawing.Size(64, 27)
        Me.btnCardDatePrev.TabIndex = 143
        Me.btnCardDatePrev.Text = "< Prev"
        Me.btnCardDatePrev.UseVisualStyleBackColor = False
        '
        'CardAttendDate
        '
        Me.CardAttendDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CardAttendDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CardAttendDate.Location = New System.Drawing.Point(16, 24)
        Me.CardAttendDate.Name = "CardAttendDate"
        Me.CardAttendDate.Size = New System.Drawing.Size(128, 24)
        Me.CardAttendDate.TabIndex = 142
        Me.CardAttendDate.Text = "AttendDate"
        Me.CardAttendDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CardFrame
        '
        Me.CardFrame.Controls.Add(Me.chkNoClass2)
        Me.CardFrame.Controls.Add(Me.chkNoClass1)
        Me.CardFrame.Controls.Add(Me.chkNoExpire)
        Me.CardFrame.Controls.Add(Me.CardExpire)
        Me.CardFrame.Controls.Add(Me.btnCardSave)
        Me.CardFrame.Controls.Add(Me.btnCardCancel)
        Me.CardFrame.Controls.Add(Me.btnCard2Use)
        Me.CardFrame.Controls.Add(Me.btnCardSetup)
        Me.CardFrame.Controls.Add(Me.btnCard1Use)
        Me.CardFrame.Controls.Add(Me.CardUses)
        Me.CardFrame.Controls.Add(Me.CardClass2)
        Me.CardFrame.Controls.Add(Me.CardClass1)
        Me.CardFrame.Controls.Add(Me.Label27)
        Me.CardFrame.Controls.Add(Me.Label26)
        Me.CardFrame.Controls.Add(Me.Label25)
        Me.CardFrame.Controls.Add(Me.Label24)
        Me.CardFrame.Location = New System.Drawing.Point(16, 8)
        Me.CardFrame.Name = "CardFrame"
        Me.CardFrame.Size = New System.Drawing.Size(560, 176)
        Me.CardFrame.TabIndex = 0
        Me.CardFrame.TabStop = False
        '
        'chkNoClass2
        '
        Me.chkNoClass2.AutoSize = True
        Me.chkNoClass2.Location = New System.Drawing.Point(408, 112)
        Me.chkNoClass2.Name = "chkNoClass2"
        Me.chkNoClass2.Size = New System.Drawing.Size(150, 21)
        Me.chkNoClass2.TabIndex = 126
        Me.chkNoClass2.Text = "No Class for Card 2"
        Me.chkNoClass2.UseVisualStyleBackColor = True
        Me.chkNoClass2.Visible = False
        '
        'chkNoClass1
        '
        Me.chkNoClass1.AutoSize = True
        Me.chkNoClass1.Location = New System.Drawing.Point(408, 80)
        Me.chkNoClass1.Name = "chkNoClass1"
        Me.chkNoClass1.Size = New System.Drawing.Size(150, 21)
        Me.chkNoClass1.TabIndex = 125
        Me.chkNoClass1.Text = "No Class for Card 1"
        Me.chkNoClass1.UseVisualStyleBackColor = True
        Me.chkNoClass1.Visible = False
        '
        'chkNoExpire
        '
        Me.chkNoExpire.AutoSize = True
        Me.chkNoExpire.Location = New System.Drawing.Point(328, 48)
        Me.chkNoExpire.Name = "chkNoExpire"
        Me.chkNoExpire.Size = New System.Drawing.Size(111, 21)
        Me.chkNoExpire.TabIndex = 124
        Me.chkNoExpire.Text = "No Expiration"
        Me.chkNoExpire.UseVisualStyleBackColor = True
        Me.chkNoExpire.Visible = False
        '
        'CardExpire
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.CardExpire.Appearance = Appearance5
        Me.CardExpire.AutoSize = False
        Me.CardExpire.Location = New System.Drawing.Point(200, 48)
        Me.CardExpire.Name = "CardExpire"
        Me.CardExpire.Size = New System.Drawing.Size(112, 24)
        Me.CardExpire.TabIndex = 116
        Me.CardExpire.TabStop = False
        '
        'btnCardSave
        '
        Me.btnCardSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardSave.Location = New System.Drawing.Point(248, 144)
        Me.btnCardSave.Name = "btnCardSave"
        Me.btnCardSave.Size = New System.Drawing.Size(64, 27)
        Me.btnCardSave.TabIndex = 122
        Me.btnCardSave.Text = "Save"
        Me.btnCardSave.UseVisualStyleBackColor = False
        Me.btnCardSave.Visible = False
        '
        'btnCardCancel
        '
        Me.btnCardCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardCancel.Location = New System.Drawing.Point(328, 144)
        Me.btnCardCancel.Name = "btnCardCancel"
        Me.btnCardCancel.Size = New System.Drawing.Size(64, 27)
        Me.btnCardCancel.TabIndex = 123
        Me.btnCardCancel.Text = "Cancel"
        Me.btnCardCancel.UseVisualStyleBackColor = False
        Me.btnCardCancel.Visible = False
        '
        'btnCard2Use
        '
        Me.btnCard2Use.BackColor = System.Drawing.SystemColors.Control
        Me.btnCard2Use.Location = New System.Drawing.Point(408, 112)
        Me.btnCard2Use.Name = "btnCard2Use"
        Me.btnCard2Use.Size = New System.Drawing.Size(139, 27)
        Me.btnCard2Use.TabIndex = 120
        Me.btnCard2Use.TabStop = False
        Me.btnCard2Use.Text = "Record Card 2 Use"
        Me.btnCard2Use.UseVisualStyleBackColor = False
        '
        'btnCardSetup
        '
        Me.btnCardSetup.BackColor = System.Drawing.SystemColors.Control
        Me.btnCardSetup.Location = New System.Drawing.Point(16, 144)
        Me.btnCardSetup.Name = "btnCardSetup"
        Me.btnCardSetup.Size = New System.Drawing.Size(125, 27)
        Me.btnCardSetup.TabIndex = 121
        Me.btnCardSetup.Text = "Setup / Edit Card"
        Me.btnCardSetup.UseVisualStyleBackColor = False
        '
        'btnCard1Use
        '
        Me.btnCard1Use.BackColor = System.Drawing.SystemColors.Control
        Me.btnCard1Use.Location = New System.Drawing.Point(408, 80)
        Me.btnCard1Use.Name = "btnCard1Use"
        Me.btnCard1Use.Size = New System.Drawing.Size(139, 27)
        Me.btnCard1Use.TabIndex = 119
        Me.btnCard1Use.TabStop = False
        Me.btnCard1Use.Text = "Record Card 1 Use"
        Me.btnCard1Use.UseVisualStyleBackColor = False
        '
        'CardUses
        '
        Me.CardUses.Location = New System.Drawing.Point(200, 16)
        Me.CardUses.Name = "CardUses"
        Me.CardUses.ReadOnly = True
        Me.CardUses.Size = New System.Drawing.Size(48, 23)
        Me.CardUses.TabIndex = 115
        Me.CardUses.TabStop = False
        '
        'CardClass2
        '
        Me.CardClass2.DataSource = Me.ClassCard2BindingSource
        Me.CardClass2.DisplayMember = "Class"
        Me.CardClass2.FormattingEnabled = True
        Me.CardClass2.Location = New System.Drawing.Point(200, 112)
        Me.CardClass2.Name = "CardClass2"
        Me.CardClass2.Size = New System.Drawing.Size(196, 24)
        Me.CardClass2.TabIndex = 118
        Me.CardClass2.TabStop = False
        Me.CardClass2.ValueMember = "ClID"
        '
        'ClassCard2BindingSource
        '
        Me.ClassCard2BindingSource.DataMember = "ClassCard2"
        Me.ClassCard2BindingSource.DataSource = Me.DB_Student
        '
        'CardClass1
        '
        Me.CardClass1.DataSource = Me.ClassCard1BindingSource
        Me.CardClass1.DisplayMember = "Class"
        Me.CardClass1.FormattingEnabled = True
        Me.CardClass1.Location = New System.Drawing.Point(200, 80)
        Me.CardClass1.Name = "CardClass1"
        Me.CardClass1.Size = New System.Drawing.Size(196, 24)
        Me.CardClass1.TabIndex = 117
        Me.CardClass1.TabStop = False
        Me.CardClass1.ValueMember = "ClID"
        '
        'ClassCard1BindingSource
        '
        Me.ClassCard1BindingSource.DataMember = "ClassCard1"
        Me.ClassCard1BindingSource.DataSource = Me.DB_Student
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 112)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(181, 17)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "Associate Card 2 with Class"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 80)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(181, 17)
        Me.Label26.TabIndex = 113
        Me.Label26.Text = "Associate Card 1 with Class"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 48)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 17)
        Me.Label25.TabIndex = 112
        Me.Label25.Text = "Card Expiration"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 16)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(102, 17)
        Me.Label24.TabIndex = 111
        Me.Label24.Text = "Card Uses Left"
        '
        'UltraTabPageControl10
        '
        UltraTabPageControl10.Controls.Add(Me.SizeFrame)
        UltraTabPageControl10.Controls.Add(Me.Girth)
        UltraTabPageControl10.Controls.Add(Me.Inseam)
        UltraTabPageControl10.Controls.Add(Me.Hips)
        UltraTabPageControl10.Controls.Add(Me.Waist)
        UltraTabPageControl10.Controls.Add(Me.Bust)
        UltraTabPageControl10.Controls.Add(Me.Label31)
        UltraTabPageControl10.Controls.Add(Me.Label30)
        UltraTabPageControl10.Controls.Add(Me.Label29)
        UltraTabPageControl10.Controls.Add(Me.Label28)
        UltraTabPageControl10.Controls.Add(Me.Label12)
        UltraTabPageControl10.Controls.Add(Me.ClCostumeGrid)
        UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl10.Name = "UltraTabPageControl10"
        UltraTabPageControl10.Size = New System.Drawing.Size(760, 221)
        '
        'SizeFrame
        '
        Me.SizeFrame.Controls.Add(Me.btnCostumeCancel)
        Me.SizeFrame.Controls.Add(Me.btnCostumeSave)
        Me.SizeFrame.Controls.Add(Me.SizeList)
        Me.SizeFrame.Controls.Add(Me.CCost)
        Me.SizeFrame.Controls.Add(Me.CPrice)
        Me.SizeFrame.Controls.Add(Me.Label53)
        Me.SizeFrame.Controls.Add(Me.Label52)
        Me.SizeFrame.Controls.Add(Me.Label10)
        Me.SizeFrame.Location = New System.Drawing.Point(544, 40)
        Me.SizeFrame.Name = "SizeFrame"
        Me.SizeFrame.Size = New System.Drawing.Size(200, 128)
        Me.SizeFrame.TabIndex = 11
        Me.SizeFrame.TabStop = False
        Me.SizeFrame.Text = "Edit Size"
        Me.SizeFrame.Visible = False
        '
        'btnCostumeCancel
        '
        Me.btnCostumeCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCostumeCancel.Location = New System.Drawing.Point(104, 88)
        Me.btnCostumeCancel.Name = "btnCostumeCancel"
        Me.btnCostumeCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnCostumeCancel.TabIndex = 7
        Me.btnCostumeCancel.Text = "Cancel"
        Me.btnCostumeCancel.UseVisualStyleBackColor = False
        '
        'btnCostumeSave
        '
        Me.btnCostumeSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnCostumeSave.Location = New System.Drawing.Point(8, 88)
        Me.btnCostumeSave.Name = "btnCostumeSave"
        Me.btnCostumeSave.Size = New System.Drawing.Size(80, 27)
        Me.btnCostumeSave.TabIndex = 6
        Me.btnCostumeSave.Text = "Save"
        Me.btnCostumeSave.UseVisualStyleBackColor = False
        '
        'SizeList
        '
        Me.SizeList.FormattingEnabled = True
        Me.SizeList.Items.AddRange(New Object() {"Active", "Inactive", "Prospect", "Deleted"})
        Me.SizeList.Location = New System.Drawing.Point(8, 48)
        Me.SizeList.Name = "SizeList"
        Me.SizeList.Size = New System.Drawing.Size(64, 24)
        Me.SizeList.TabIndex = 3
        Me.SizeList.TabStop = False
        '
        'CCost
        '
        Me.CCost.Location = New System.Drawing.Point(144, 48)
        Me.CCost.Name = "CCost"
        Me.CCost.Size = New System.Drawing.Size(56, 23)
        Me.CCost.TabIndex = 5
        Me.CCost.Text = "0.00"
        Me.CCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CPrice
        '
        Me.CPrice.Location = New System.Drawing.Point(80, 48)
        Me.CPrice.Name = "CPrice"
        Me.CPrice.Size = New System.Drawing.Size(56, 23)
        Me.CPrice.TabIndex = 4
        Me.CPrice.Text = "0.00"
        Me.CPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(144, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(56, 24)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Cost"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(80, 24)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 24)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Price"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Size"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Girth
        '
        Me.Girth.Location = New System.Drawing.Point(552, 8)
        Me.Girth.Name = "Girth"
        Me.Girth.Size = New System.Drawing.Size(64, 23)
        Me.Girth.TabIndex = 9
        Me.Girth.Text = "0.00"
        Me.Girth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Inseam
        '
        Me.Inseam.Location = New System.Drawing.Point(432, 8)
        Me.Inseam.Name = "Inseam"
        Me.Inseam.Size = New System.Drawing.Size(64, 23)
        Me.Inseam.TabIndex = 8
        Me.Inseam.Text = "0.00"
        Me.Inseam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Hips
        '
        Me.Hips.Location = New System.Drawing.Point(296, 8)
        Me.Hips.Name = "Hips"
        Me.Hips.Size = New System.Drawing.Size(64, 23)
        Me.Hips.TabIndex = 7
        Me.Hips.Text = "0.00"
        Me.Hips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Waist
        '
        Me.Waist.Location = New System.Drawing.Point(176, 8)
        Me.Waist.Name = "Waist"
        Me.Waist.Size = New System.Drawing.Size(64, 23)
        Me.Waist.TabIndex = 6
        Me.Waist.Text = "0.00"
        Me.Waist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bust
        '
        Me.Bust.Location = New System.Drawing.Point(48, 8)
        Me.Bust.Name = "Bust"
        Me.Bust.Size = New System.Drawing.Size(64, 23)
        Me.Bust.TabIndex = 5
        Me.Bust.Text = "0.00"
        Me.Bust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(512, 8)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 17)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Girth"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(376, 8)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 17)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Inseam"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(256, 8)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 17)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Hips"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(128, 8)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 17)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Waist"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Bust"
        '
        'ClCostumeGrid
        '
        Me.ClCostumeGrid.DataSource = Me.POReportBindingSource
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClCostumeGrid.DisplayLayout.Appearance = Appearance2
        Me.ClCostumeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class

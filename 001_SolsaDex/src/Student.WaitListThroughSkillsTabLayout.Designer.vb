Partial Class Student
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim StuWait_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuWait", -1)
        Dim ClType_14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClLevel_15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClRoom_16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClDay_17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClStart_18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClStop_19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClInstructor_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClCur_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClMax_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim WaitID_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("WaitID")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ClID_22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Delete_3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 0)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim MailCode_1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MailCode", -1)
        Dim MailCode_2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MailCode")
        Dim Description_11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Add_11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Add", 0)
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim StuMail_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("StuMail", -1)
        Dim MCode_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MCode")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Description_12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.None, False)
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Delete_4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 0)
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'WaitListGrid
        '
        ClType_14.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClType_14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClType_14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance25.TextHAlignAsString = "Center"
        ClType_14.Header.Appearance = Appearance25
        ClType_14.Header.Caption = "Class"
        ClType_14.Header.VisiblePosition = 0
        ClType_14.Width = 85
        ClLevel_15.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClLevel_15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance26.TextHAlignAsString = "Center"
        ClLevel_15.CellAppearance = Appearance26
        ClLevel_15.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance27.TextHAlignAsString = "Center"
        ClLevel_15.Header.Appearance = Appearance27
        ClLevel_15.Header.Caption = "Level"
        ClLevel_15.Header.VisiblePosition = 1
        ClLevel_15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClLevel_15.Width = 56
        ClRoom_16.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClRoom_16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance28.TextHAlignAsString = "Center"
        ClRoom_16.CellAppearance = Appearance28
        ClRoom_16.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance29.TextHAlignAsString = "Center"
        ClRoom_16.Header.Appearance = Appearance29
        ClRoom_16.Header.Caption = "Room"
        ClRoom_16.Header.VisiblePosition = 2
        ClRoom_16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClRoom_16.Width = 56
        ClDay_17.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClDay_17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance13.TextHAlignAsString = "Center"
        ClDay_17.CellAppearance = Appearance13
        ClDay_17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance30.TextHAlignAsString = "Center"
        ClDay_17.Header.Appearance = Appearance30
        ClDay_17.Header.Caption = "Day"
        ClDay_17.Header.VisiblePosition = 3
        ClDay_17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClDay_17.Width = 56
        ClStart_18.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClStart_18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance31.TextHAlignAsString = "Right"
        ClStart_18.CellAppearance = Appearance31
        ClStart_18.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance32.TextHAlignAsString = "Center"
        ClStart_18.Header.Appearance = Appearance32
        ClStart_18.Header.Caption = "Start"
        ClStart_18.Header.VisiblePosition = 4
        ClStart_18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClStart_18.Width = 72
        ClStop_19.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClStop_19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance33.TextHAlignAsString = "Right"
        ClStop_19.CellAppearance = Appearance33
        ClStop_19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance34.TextHAlignAsString = "Center"
        ClStop_19.Header.Appearance = Appearance34
        ClStop_19.Header.Caption = "Stop"
        ClStop_19.Header.VisiblePosition = 5
        ClStop_19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClStop_19.Width = 72
        ClInstructor_1.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClInstructor_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClInstructor_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance35.TextHAlignAsString = "Center"
        ClInstructor_1.Header.Appearance = Appearance35
        ClInstructor_1.Header.Caption = "Teacher"
        ClInstructor_1.Header.VisiblePosition = 6
        ClInstructor_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClInstructor_1.Width = 160
        ClCur_1.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClCur_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Center"
        ClCur_1.CellAppearance = Appearance36
        ClCur_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance37.TextHAlignAsString = "Center"
        ClCur_1.Header.Appearance = Appearance37
        ClCur_1.Header.Caption = "Cur"
        ClCur_1.Header.VisiblePosition = 7
        ClCur_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClCur_1.Width = 40
        ClMax_1.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClMax_1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance38.TextHAlignAsString = "Center"
        ClMax_1.CellAppearance = Appearance38
        ClMax_1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        ClMax_1.Header.Appearance = Appearance39
        ClMax_1.Header.Caption = "Max"
        ClMax_1.Header.VisiblePosition = 8
        ClMax_1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClMax_1.Width = 40
        WaitID_4.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        WaitID_4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        WaitID_4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        WaitID_4.Header.Appearance = Appearance40
        WaitID_4.Header.VisiblePosition = 9
        WaitID_4.Hidden = True
        WaitID_4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        WaitID_4.Width = 41
        ClID_22.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        ClID_22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        ClID_22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance41.TextHAlignAsString = "Center"
        ClID_22.Header.Appearance = Appearance41
        ClID_22.Header.VisiblePosition = 10
        ClID_22.Hidden = True
        ClID_22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        ClID_22.Width = 41
        Delete_3.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Delete_3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance42.TextHAlignAsString = "Center"
        Delete_3.CellButtonAppearance = Appearance42
        Delete_3.Header.Caption = ""
        Delete_3.Header.VisiblePosition = 11
        Delete_3.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete_3.NullText = "Delete"
        Delete_3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Delete_3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete_3.Width = 72
        StuWait_0.Columns.AddRange(New Object() {ClType_14, ClLevel_15, ClRoom_16, ClDay_17, ClStart_18, ClStop_19, ClInstructor_1, ClCur_1, ClMax_1, WaitID_4, ClID_22, Delete_3})
        Me.WaitListGrid.DisplayLayout.BandsSerializer.Add(StuWait_0)
        Me.WaitListGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WaitListGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.WaitListGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance43.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.GroupByBox.Appearance = Appearance43
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance48
        Me.WaitListGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.WaitListGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.WaitListGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.WaitListGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.WaitListGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WaitListGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance45
        Appearance47.BackColor = System.Drawing.SystemColors.Highlight
        Appearance47.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.WaitListGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance47
        Me.WaitListGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.WaitListGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.WaitListGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Appearance49.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.WaitListGrid.DisplayLayout.Override.CellAppearance = Appearance49
        Me.WaitListGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.WaitListGrid.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.WaitListGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance50.TextHAlignAsString = "Left"
        Me.WaitListGrid.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.WaitListGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.WaitListGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Me.WaitListGrid.DisplayLayout.Override.RowAppearance = Appearance51
        Me.WaitListGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.WaitListGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance53
        Me.WaitListGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.WaitListGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.WaitListGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.WaitListGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.WaitListGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaitListGrid.Location = New System.Drawing.Point(16, 4)
        Me.WaitListGrid.Name = "WaitListGrid"
        Me.WaitListGrid.Size = New System.Drawing.Size(728, 184)
        Me.WaitListGrid.TabIndex = 0
        Me.WaitListGrid.Text = "Class Wait List"
        '
        'StuWaitBindingSource
        '
        Me.StuWaitBindingSource.DataMember = "StuWait"
        Me.StuWaitBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.btnGroupAdd)
        Me.UltraTabPageControl3.Controls.Add(Me.btnGroupDone)
        Me.UltraTabPageControl3.Controls.Add(Me.AvailableMCGrid)
        Me.UltraTabPageControl3.Controls.Add(Me.StuMCGrid)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(760, 221)
        '
        'btnGroupAdd
        '
        Me.btnGroupAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnGroupAdd.Location = New System.Drawing.Point(128, 184)
        Me.btnGroupAdd.Name = "btnGroupAdd"
        Me.btnGroupAdd.Size = New System.Drawing.Size(75, 27)
        Me.btnGroupAdd.TabIndex = 1
        Me.btnGroupAdd.Text = "Add"
        Me.btnGroupAdd.UseVisualStyleBackColor = False
        '
        'btnGroupDone
        '
        Me.btnGroupDone.BackColor = System.Drawing.SystemColors.Control
        Me.btnGroupDone.Location = New System.Drawing.Point(456, 184)
        Me.btnGroupDone.Name = "btnGroupDone"
        Me.btnGroupDone.Size = New System.Drawing.Size(75, 27)
        Me.btnGroupDone.TabIndex = 3
        Me.btnGroupDone.Text = "Done"
        Me.btnGroupDone.UseVisualStyleBackColor = False
        Me.btnGroupDone.Visible = False
        '
        'AvailableMCGrid
        '
        Me.AvailableMCGrid.DataSource = Me.MailCodeBindingSource
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AvailableMCGrid.DisplayLayout.Appearance = Appearance54
        Me.AvailableMCGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        MailCode_2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        MailCode_2.Header.Caption = "Code"
        MailCode_2.Header.VisiblePosition = 0
        MailCode_2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        MailCode_2.Width = 60
        Description_11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Description_11.Header.VisiblePosition = 1
        Description_11.Width = 175
        Add_11.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Add_11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance57.TextHAlignAsString = "Center"
        Add_11.CellButtonAppearance = Appearance57
        Add_11.Header.Caption = ""
        Add_11.Header.VisiblePosition = 2
        Add_11.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Add_11.NullText = "Add"
        Add_11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Add_11.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Add_11.Width = 60
        MailCode_1.Columns.AddRange(New Object() {MailCode_2, Description_11, Add_11})
        Me.AvailableMCGrid.DisplayLayout.BandsSerializer.Add(MailCode_1)
        Me.AvailableMCGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvailableMCGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AvailableMCGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.AvailableMCGrid.DisplayLayout.GroupByBox.Appearance = Appearance55
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AvailableMCGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance56
        Me.AvailableMCGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AvailableMCGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance61.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance61.BackColor2 = System.Drawing.SystemColors.Control
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance61.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AvailableMCGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance61
        Me.AvailableMCGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AvailableMCGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AvailableMCGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Appearance60.BackColor = System.Drawing.SystemColors.Highlight
        Appearance60.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AvailableMCGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance60
        Me.AvailableMCGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.AvailableMCGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AvailableMCGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AvailableMCGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Me.AvailableMCGrid.DisplayLayout.Override.CardAreaAppearance = Appearance59
        Appearance62.BorderColor = System.Drawing.Color.Silver
        Appearance62.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AvailableMCGrid.DisplayLayout.Override.CellAppearance = Appearance62
        Me.AvailableMCGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AvailableMCGrid.DisplayLayout.Override.CellPadding = 0
        Appearance78.BackColor = System.Drawing.SystemColors.Control
        Appearance78.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance78.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance78.BorderColor = System.Drawing.SystemColors.Window
        Me.AvailableMCGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance78
        Appearance79.TextHAlignAsString = "Left"
        Me.AvailableMCGrid.DisplayLayout.Override.HeaderAppearance = Appearance79
        Me.AvailableMCGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AvailableMCGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.BorderColor = System.Drawing.Color.Silver
        Me.AvailableMCGrid.DisplayLayout.Override.RowAppearance = Appearance80
        Me.AvailableMCGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance81.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AvailableMCGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance81
        Me.AvailableMCGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.AvailableMCGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AvailableMCGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AvailableMCGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AvailableMCGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvailableMCGrid.Location = New System.Drawing.Point(336, 8)
        Me.AvailableMCGrid.Name = "AvailableMCGrid"
        Me.AvailableMCGrid.Size = New System.Drawing.Size(314, 168)
        Me.AvailableMCGrid.TabIndex = 2
        Me.AvailableMCGrid.Text = "Available Mail Codes"
        Me.AvailableMCGrid.Visible = False
        '
        'MailCodeBindingSource
        '
        Me.MailCodeBindingSource.DataMember = "MailCode"
        Me.MailCodeBindingSource.DataSource = Me.DB_Student
        '
        'StuMCGrid
        '
        Me.StuMCGrid.DataSource = Me.StuMailBindingSource
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuMCGrid.DisplayLayout.Appearance = Appearance82
        Me.StuMCGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        MCode_0.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance63.TextHAlignAsString = "Center"
        MCode_0.CellAppearance = Appearance63
        Appearance64.TextHAlignAsString = "Center"
        MCode_0.Header.Appearance = Appearance64
        MCode_0.Header.Caption = "Code"
        MCode_0.Header.VisiblePosition = 0
        MCode_0.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        MCode_0.Width = 60
        Description_12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Center"
        Description_12.Header.Appearance = Appearance65
        Description_12.Header.VisiblePosition = 1
        Description_12.Width = 175
        Delete_4.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance66.TextHAlignAsString = "Center"
        Delete_4.CellButtonAppearance = Appearance66
        Delete_4.Header.Caption = ""
        Delete_4.Header.VisiblePosition = 2
        Delete_4.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Delete_4.NullText = "Delete"
        Delete_4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Delete_4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Delete_4.Width = 60
        StuMail_0.Columns.AddRange(New Object() {MCode_0, Description_12, Delete_4})
        Me.StuMCGrid.DisplayLayout.BandsSerializer.Add(StuMail_0)
        Me.StuMCGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuMCGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuMCGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance67.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance67.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance67.BorderColor = System.Drawing.SystemColors.Window
        Me.StuMCGrid.DisplayLayout.GroupByBox.Appearance = Appearance67
        Appearance68.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuMCGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance68
        Me.StuMCGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuMCGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance69.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance69.BackColor2 = System.Drawing.SystemColors.Control
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance69.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuMCGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance69
        Me.StuMCGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuMCGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance70.BackColor = System.Drawing.SystemColors.Window
        Appearance70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuMCGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance70
        Appearance71.BackColor = System.Drawing.SystemColors.Highlight
        Appearance71.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuMCGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance71
        Me.StuMCGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.StuMCGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.StuMCGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuMCGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Me.StuMCGrid.DisplayLayout.Override.CardAreaAppearance = Appearance72
        Appearance73.BorderColor = System.Drawing.Color.Silver
        Appearance73.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuMCGrid.DisplayLayout.Override.CellAppearance = Appearance73
        Me.StuMCGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuMCGrid.DisplayLayout.Override.CellPadding = 0
        Appearance74.BackColor = System.Drawing.SystemColors.Control
        Appearance74.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance74.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance74.BorderColor = System.Drawing.SystemColors.Window
        Me.StuMCGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance74
        Appearance75.TextHAlignAsString = "Left"
        Me.StuMCGrid.DisplayLayout.Override.HeaderAppearance = Appearance75
        Me.StuMCGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuMCGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance76.BackColor = System.Drawing.SystemColors.Window
        Appearance76.BorderColor = System.Drawing.Color.Silver
        Me.StuMCGrid.DisplayLayout.Override.RowAppearance = Appearance76
        Me.StuMCGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance77.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuMCGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance77
        Me.StuMCGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
        Me.StuMCGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuMCGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuMCGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuMCGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuMCGrid.Location = New System.Drawing.Point(8, 8)
        Me.StuMCGrid.Name = "StuMCGrid"
        Me.StuMCGrid.Size = New System.Drawing.Size(314, 168)
        Me.StuMCGrid.TabIndex = 0
        Me.StuMCGrid.Text = "Assigned Mail Codes"
        '
        'StuMailBindingSource
        '
        Me.StuMailBindingSource.DataMember = "StuMail"
        Me.StuMailBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.btnPrintNotes)
        Me.UltraTabPageControl4.Controls.Add(Me.btnInsertDate)
        Me.UltraTabPageControl4.Controls.Add(Me.Notes)
        Me.UltraTabPageControl4.Controls.Add(Me.Label19)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(760, 221)
        '
        'btnPrintNotes
        '
        Me.btnPrintNotes.Location = New System.Drawing.Point(576, 40)
        Me.btnPrintNotes.Name = "btnPrintNotes"
        Me.btnPrintNotes.Size = New System.Drawing.Size(88, 27)
        Me.btnPrintNotes.TabIndex = 3
        Me.btnPrintNotes.Text = "Print Notes"
        Me.btnPrintNotes.UseVisualStyleBackColor = True
        '
        'btnInsertDate
        '
        Me.btnInsertDate.BackColor = System.Drawing.SystemColors.Control
        Me.btnInsertDate.Location = New System.Drawing.Point(576, 8)
        Me.btnInsertDate.Name = "btnInsertDate"
        Me.btnInsertDate.Size = New System.Drawing.Size(88, 27)
        Me.btnInsertDate.TabIndex = 2
        Me.btnInsertDate.Text = "Insert Date"
        Me.btnInsertDate.UseVisualStyleBackColor = False
        '
        'Notes
        '
        Me.Notes.AcceptsReturn = True
        Me.Notes.Location = New System.Drawing.Point(80, 8)
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(480, 200)
        Me.Notes.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 40)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Student" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Notes"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.E4Name)
        Me.UltraTabPageControl5.Controls.Add(Me.E3Name)
        Me.UltraTabPageControl5.Controls.Add(Me.E2Name)
        Me.UltraTabPageControl5.Controls.Add(Me.E1Name)
        Me.UltraTabPageControl5.Controls.Add(Me.E4Phone)
        Me.UltraTabPageControl5.Controls.Add(Me.E3Phone)
        Me.UltraTabPageControl5.Controls.Add(Me.E2Phone)
        Me.UltraTabPageControl5.Controls.Add(Me.E1Phone)
        Me.UltraTabPageControl5.Controls.Add(Me.Label21)
        Me.UltraTabPageControl5.Controls.Add(Me.Label20)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(760, 221)
        '
        'E4Name
        '
        Me.E4Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E4Name", True))
        Me.E4Name.Location = New System.Drawing.Point(8, 128)
        Me.E4Name.Margin = New System.Windows.Forms.Padding(4)
        Me.E4Name.MaxLength = 35
        Me.E4Name.Name = "E4Name"
        Me.E4Name.ReadOnly = True
        Me.E4Name.Size = New System.Drawing.Size(220, 23)
        Me.E4Name.TabIndex = 53
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Student
        '
        'E3Name
        '
        Me.E3Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E3Name", True))
        Me.E3Name.Location = New System.Drawing.Point(8, 96)
        Me.E3Name.Margin = New System.Windows.Forms.Padding(4)
        Me.E3Name.MaxLength = 35
        Me.E3Name.Name = "E3Name"
        Me.E3Name.ReadOnly = True
        Me.E3Name.Size = New System.Drawing.Size(220, 23)
        Me.E3Name.TabIndex = 51
        '
        'E2Name
        '
        Me.E2Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E2Name", True))
        Me.E2Name.Location = New System.Drawing.Point(8, 64)
        Me.E2Name.Margin = New System.Windows.Forms.Padding(4)
        Me.E2Name.MaxLength = 35
        Me.E2Name.Name = "E2Name"
        Me.E2Name.ReadOnly = True
        Me.E2Name.Size = New System.Drawing.Size(220, 23)
        Me.E2Name.TabIndex = 49
        '
        'E1Name
        '
        Me.E1Name.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "E1Name", True))
        Me.E1Name.Location = New System.Drawing.Point(8, 32)
        Me.E1Name.Margin = New System.Windows.Forms.Padding(4)
        Me.E1Name.MaxLength = 35
        Me.E1Name.Name = "E1Name"
        Me.E1Name.ReadOnly = True
        Me.E1Name.Size = New System.Drawing.Size(220, 23)
        Me.E1Name.TabIndex = 47
        '
        'E4Phone
        '
        Me.E4Phone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E4Phone.HidePromptOnLeave = True
        Me.E4Phone.Location = New System.Drawing.Point(240, 128)
        Me.E4Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.E4Phone.Mask = "999-000-0000"
        Me.E4Phone.Name = "E4Phone"
        Me.E4Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.E4Phone.ReadOnly = True
        Me.E4Phone.Size = New System.Drawing.Size(108, 23)
        Me.E4Phone.TabIndex = 54
        '
        'E3Phone
        '
        Me.E3Phone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E3Phone.HidePromptOnLeave = True
        Me.E3Phone.Location = New System.Drawing.Point(240, 96)
        Me.E3Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.E3Phone.Mask = "999-000-0000"
        Me.E3Phone.Name = "E3Phone"
        Me.E3Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.E3Phone.ReadOnly = True
        Me.E3Phone.Size = New System.Drawing.Size(108, 23)
        Me.E3Phone.TabIndex = 52
        '
        'E2Phone
        '
        Me.E2Phone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E2Phone.HidePromptOnLeave = True
        Me.E2Phone.Location = New System.Drawing.Point(240, 64)
        Me.E2Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.E2Phone.Mask = "999-000-0000"
        Me.E2Phone.Name = "E2Phone"
        Me.E2Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.E2Phone.ReadOnly = True
        Me.E2Phone.Size = New System.Drawing.Size(108, 23)
        Me.E2Phone.TabIndex = 50
        '
        'E1Phone
        '
        Me.E1Phone.BackColor = System.Drawing.Color.WhiteSmoke
        Me.E1Phone.HidePromptOnLeave = True
        Me.E1Phone.Location = New System.Drawing.Point(240, 32)
        Me.E1Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.E1Phone.Mask = "999-000-0000"
        Me.E1Phone.Name = "E1Phone"
        Me.E1Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.E1Phone.ReadOnly = True
        Me.E1Phone.Size = New System.Drawing.Size(108, 23)
        Me.E1Phone.TabIndex = 48
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(264, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 17)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Phone"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(40, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 17)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Emergency Contacts"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.OtherMed)
        Me.UltraTabPageControl6.Controls.Add(Me.Allergies)
        Me.UltraTabPageControl6.Controls.Add(Me.DrPhone)
        Me.UltraTabPageControl6.Controls.Add(Me.DrName)
        Me.UltraTabPageControl6.Controls.Add(Me.Label23)
        Me.UltraTabPageControl6.Controls.Add(Me.Label22)
        Me.UltraTabPageControl6.Controls.Add(Me.Label16)
        Me.UltraTabPageControl6.Controls.Add(Me.Label14)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(760, 221)
        '
        'OtherMed
        '
        Me.OtherMed.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "OtherMed", True))
        Me.OtherMed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherMed.Location = New System.Drawing.Point(136, 128)
        Me.OtherMed.Margin = New System.Windows.Forms.Padding(4)
        Me.OtherMed.MaxLength = 255
        Me.OtherMed.Multiline = True
        Me.OtherMed.Name = "OtherMed"
        Me.OtherMed.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OtherMed.Size = New System.Drawing.Size(336, 80)
        Me.OtherMed.TabIndex = 7
        Me.OtherMed.Text = "OtherMed"
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Student
        '
        'Allergies
        '
        Me.Allergies.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Allergies", True))
        Me.Allergies.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Allergies.Location = New System.Drawing.Point(136, 48)
        Me.Allergies.Margin = New System.Windows.Forms.Padding(4)
        Me.Allergies.MaxLength = 255
        Me.Allergies.Multiline = True
        Me.Allergies.Name = "Allergies"
        Me.Allergies.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Allergies.Size = New System.Drawing.Size(336, 72)
        Me.Allergies.TabIndex = 6
        Me.Allergies.Text = "Allergies"
        '
        'DrPhone
        '
        Me.DrPhone.HidePromptOnLeave = True
        Me.DrPhone.Location = New System.Drawing.Point(416, 16)
        Me.DrPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.DrPhone.Mask = "999-000-0000"
        Me.DrPhone.Name = "DrPhone"
        Me.DrPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DrPhone.Size = New System.Drawing.Size(108, 23)
        Me.DrPhone.TabIndex = 5
        '
        'DrName
        '
        Me.DrName.DataSource = Me.StuDoctorBindingSource
        Me.DrName.DisplayMember = "Doctor"
        Me.DrName.FormattingEnabled = True
        Me.DrName.Location = New System.Drawing.Point(136, 16)
        Me.DrName.Name = "DrName"
        Me.DrName.Size = New System.Drawing.Size(208, 24)
        Me.DrName.TabIndex = 4
        '
        'StuDoctorBindingSource
        '
        Me.StuDoctorBindingSource.DataMember = "StuDoctor"
        Me.StuDoctorBindingSource.DataSource = Me.DB_Student
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(360, 16)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 17)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Phone"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(56, 128)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 51)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Other" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Information"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(56, 48)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 34)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Allergy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Information"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(56, 16)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Dr.'s Name"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.btnSkillPrint)
        Me.UltraTabPageControl7.Controls.Add(Me.btnSkillAdd)
        Me.UltraTabPageControl7.Controls.Add(Me.SkillFrame)
        Me.UltraTabPageControl7.Controls.Add(Me.StuSkillsGrid)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(760, 221)
        '
        'btnSkillPrint
        '
        Me.btnSkillPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkillPrint.Location = New System.Drawing.Point(656, 48)
        Me.btnSkillPrint.Name = "btnSkillPrint"
        Me.btnSkillPrint.Size = New System.Drawing.Size(88, 27)
        Me.btnSkillPrint.TabIndex = 13
        Me.btnSkillPrint.Text = "Print"
        Me.btnSkillPrint.UseVisualStyleBackColor = False
        Me.btnSkillPrint.Visible = False
        '
        'btnSkillAdd
        '
        Me.btnSkillAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkillAdd.Location = New System.Drawing.Point(656, 16)
        Me.btnSkillAdd.Name = "btnSkillAdd"
        Me.btnSkillAdd.Size = New System.Drawing.Size(88, 27)
        Me.btnSkillAdd.TabIndex = 12
        Me.btnSkillAdd.Text = "Add"
        Me.btnSkillAdd.UseVisualStyleBackColor = False
        '
        'SkillFrame
        '
        Me.SkillFrame.Controls.Add(Me.btnSkillCancel)
        Me.SkillFrame.Controls.Add(Me.btnSkillSave)
        Me.SkillFrame.Controls.Add(Me.Label35)
        Me.SkillFrame.Controls.Add(Me.Label34)
        Me.SkillFrame.Controls.Add(Me.Label33)
        Me.SkillFrame.Controls.Add(Me.SkillComment)
        Me.SkillFrame.Controls.Add(Me.SkillDate)
        Me.SkillFrame.Controls.Add(Me.SkillList)
        Me.SkillFrame.Location = New System.Drawing.Point(88, 16)
        Me.SkillFrame.Name = "SkillFrame"
        Me.SkillFrame.Size = New System.Drawing.Size(440, 176)
        Me.SkillFrame.TabIndex = 11
        Me.SkillFrame.TabStop = False
        Me.SkillFrame.Text = "Add / Edit Student Skill"
        '
        'btnSkillCancel
        '
        Me.btnSkillCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkillCancel.Location = New System.Drawing.Point(352, 136)
        Me.btnSkillCancel.Name = "btnSkillCancel"
        Me.btnSkillCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnSkillCancel.TabIndex = 7
        Me.btnSkillCancel.Text = "Cancel"
        Me.btnSkillCancel.UseVisualStyleBackColor = False
        '
        'btnSkillSave
        '
        Me.btnSkillSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSkillSave.Location = New System.Drawing.Point(272, 136)
    End Sub

End Class

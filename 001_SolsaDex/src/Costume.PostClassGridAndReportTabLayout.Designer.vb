Partial Class Costume
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PostClass", 0)
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraGridColumn43
        '
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance63
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn43.Hidden = True
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        '
        'UltraGridColumn44
        '
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance64
        UltraGridColumn44.Header.Caption = "Class"
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Width = 82
        '
        'UltraGridColumn45
        '
        UltraGridColumn45.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn45.CellAppearance = Appearance65
        UltraGridColumn45.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance66.TextHAlignAsString = "Center"
        UltraGridColumn45.Header.Appearance = Appearance66
        UltraGridColumn45.Header.Caption = "Level"
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridColumn45.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn45.Width = 50
        '
        'UltraGridColumn46
        '
        UltraGridColumn46.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn46.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance67.TextHAlignAsString = "Center"
        UltraGridColumn46.Header.Appearance = Appearance67
        UltraGridColumn46.Header.VisiblePosition = 3
        UltraGridColumn46.Hidden = True
        UltraGridColumn46.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        '
        'UltraGridColumn47
        '
        UltraGridColumn47.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn47.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn47.Header.Appearance = Appearance68
        UltraGridColumn47.Header.VisiblePosition = 4
        UltraGridColumn47.Hidden = True
        UltraGridColumn47.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        '
        'UltraGridColumn48
        '
        UltraGridColumn48.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance69.TextHAlignAsString = "Center"
        UltraGridColumn48.CellAppearance = Appearance69
        UltraGridColumn48.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance70.TextHAlignAsString = "Left"
        UltraGridColumn48.Header.Appearance = Appearance70
        UltraGridColumn48.Header.Caption = "Room"
        UltraGridColumn48.Header.VisiblePosition = 5
        UltraGridColumn48.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn48.Width = 48
        '
        'UltraGridColumn49
        '
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance71.TextHAlignAsString = "Center"
        UltraGridColumn49.CellAppearance = Appearance71
        UltraGridColumn49.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance72.TextHAlignAsString = "Center"
        UltraGridColumn49.Header.Appearance = Appearance72
        UltraGridColumn49.Header.Caption = "Day"
        UltraGridColumn49.Header.VisiblePosition = 6
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn49.Width = 41
        '
        'UltraGridColumn50
        '
        UltraGridColumn50.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance73.TextHAlignAsString = "Right"
        UltraGridColumn50.CellAppearance = Appearance73
        UltraGridColumn50.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn50.Header.Appearance = Appearance74
        UltraGridColumn50.Header.Caption = "Start"
        UltraGridColumn50.Header.VisiblePosition = 7
        UltraGridColumn50.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn50.Width = 72
        '
        'UltraGridColumn51
        '
        UltraGridColumn51.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Right"
        UltraGridColumn51.CellAppearance = Appearance75
        UltraGridColumn51.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn51.Header.Appearance = Appearance76
        UltraGridColumn51.Header.Caption = "End"
        UltraGridColumn51.Header.VisiblePosition = 8
        UltraGridColumn51.Hidden = True
        UltraGridColumn51.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn51.Width = 72
        '
        'UltraGridColumn52
        '
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn52.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance77.TextHAlignAsString = "Center"
        UltraGridColumn52.Header.Appearance = Appearance77
        UltraGridColumn52.Header.Caption = "Teacher"
        UltraGridColumn52.Header.VisiblePosition = 9
        UltraGridColumn52.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn52.Width = 176
        '
        'UltraGridColumn53
        '
        UltraGridColumn53.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance78.TextHAlignAsString = "Center"
        UltraGridColumn53.CellAppearance = Appearance78
        UltraGridColumn53.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance79.TextHAlignAsString = "Center"
        UltraGridColumn53.Header.Appearance = Appearance79
        UltraGridColumn53.Header.Caption = "Cur"
        UltraGridColumn53.Header.VisiblePosition = 10
        UltraGridColumn53.Hidden = True
        UltraGridColumn53.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn53.Width = 40
        '
        'UltraGridColumn54
        '
        UltraGridColumn54.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance80.TextHAlignAsString = "Center"
        UltraGridColumn54.CellAppearance = Appearance80
        UltraGridColumn54.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance81.TextHAlignAsString = "Center"
        UltraGridColumn54.Header.Appearance = Appearance81
        UltraGridColumn54.Header.Caption = "Max"
        UltraGridColumn54.Header.VisiblePosition = 11
        UltraGridColumn54.Hidden = True
        UltraGridColumn54.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn54.Width = 40
        '
        'UltraGridColumn55
        '
        UltraGridColumn55.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance82.TextHAlignAsString = "Center"
        UltraGridColumn55.CellAppearance = Appearance82
        UltraGridColumn55.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance83.TextHAlignAsString = "Center"
        UltraGridColumn55.Header.Appearance = Appearance83
        UltraGridColumn55.Header.Caption = "W/L"
        UltraGridColumn55.Header.VisiblePosition = 12
        UltraGridColumn55.Hidden = True
        UltraGridColumn55.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn55.Width = 42
        '
        'UltraGridColumn56
        '
        UltraGridColumn56.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance84.TextHAlignAsString = "Center"
        UltraGridColumn56.CellAppearance = Appearance84
        UltraGridColumn56.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance85.TextHAlignAsString = "Center"
        UltraGridColumn56.Header.Appearance = Appearance85
        UltraGridColumn56.Header.Caption = "Key"
        UltraGridColumn56.Header.VisiblePosition = 13
        UltraGridColumn56.Hidden = True
        UltraGridColumn56.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn56.Width = 56
        '
        'UltraGridColumn57
        '
        UltraGridColumn57.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn57.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance86.TextHAlignAsString = "Center"
        UltraGridColumn57.Header.Appearance = Appearance86
        UltraGridColumn57.Header.Caption = "Description"
        UltraGridColumn57.Header.VisiblePosition = 14
        UltraGridColumn57.Hidden = True
        UltraGridColumn57.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn57.Width = 100
        '
        'UltraGridColumn58
        '
        UltraGridColumn58.Header.VisiblePosition = 15
        UltraGridColumn58.Hidden = True
        '
        'UltraGridColumn59
        '
        UltraGridColumn59.Header.VisiblePosition = 16
        UltraGridColumn59.Hidden = True
        UltraGridColumn59.Width = 98
        '
        'UltraGridColumn60
        '
        UltraGridColumn60.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn60.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance87.TextHAlignAsString = "Center"
        UltraGridColumn60.CellAppearance = Appearance87
        Appearance88.TextHAlignAsString = "Center"
        UltraGridColumn60.CellButtonAppearance = Appearance88
        UltraGridColumn60.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance89.TextHAlignAsString = "Center"
        UltraGridColumn60.Header.Appearance = Appearance89
        UltraGridColumn60.Header.Caption = ""
        UltraGridColumn60.Header.VisiblePosition = 17
        UltraGridColumn60.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn60.NullText = "Post Class"
        UltraGridColumn60.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn60.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn60.Width = 104
        '
        'UltraGridBand3
        '
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60})
        '
        'PostClassGrid
        '
        Me.PostClassGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.PostClassGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostClassGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.PostClassGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance90.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance90.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance90.BorderColor = System.Drawing.SystemColors.Window
        Me.PostClassGrid.DisplayLayout.GroupByBox.Appearance = Appearance90
        Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostClassGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance91
        Me.PostClassGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PostClassGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance92.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance92.BackColor2 = System.Drawing.SystemColors.Control
        Appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance92.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PostClassGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance92
        Me.PostClassGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PostClassGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Appearance93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PostClassGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance93
        Appearance94.BackColor = System.Drawing.SystemColors.Highlight
        Appearance94.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.PostClassGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance94
        Me.PostClassGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PostClassGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PostClassGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PostClassGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance95.BackColor = System.Drawing.SystemColors.Window
        Me.PostClassGrid.DisplayLayout.Override.CardAreaAppearance = Appearance95
        Appearance96.BorderColor = System.Drawing.Color.Silver
        Appearance96.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PostClassGrid.DisplayLayout.Override.CellAppearance = Appearance96
        Me.PostClassGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.PostClassGrid.DisplayLayout.Override.CellPadding = 0
        Appearance97.BackColor = System.Drawing.SystemColors.Control
        Appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance97.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance97.BorderColor = System.Drawing.SystemColors.Window
        Me.PostClassGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance97
        Appearance98.TextHAlignAsString = "Left"
        Me.PostClassGrid.DisplayLayout.Override.HeaderAppearance = Appearance98
        Me.PostClassGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PostClassGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Appearance99.BorderColor = System.Drawing.Color.Silver
        Me.PostClassGrid.DisplayLayout.Override.RowAppearance = Appearance99
        Me.PostClassGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance100.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PostClassGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance100
        Me.PostClassGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PostClassGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PostClassGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PostClassGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PostClassGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostClassGrid.Location = New System.Drawing.Point(8, 8)
        Me.PostClassGrid.Name = "PostClassGrid"
        Me.PostClassGrid.Size = New System.Drawing.Size(592, 192)
        Me.PostClassGrid.TabIndex = 16
        Me.PostClassGrid.Text = "Class List"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.lblLoading)
        Me.TabPage7.Controls.Add(Me.EMailProgress)
        Me.TabPage7.Controls.Add(Me.btnEMail)
        Me.TabPage7.Controls.Add(Me.btnDisplay)
        Me.TabPage7.Controls.Add(Me.btnPrint)
        Me.TabPage7.Controls.Add(Me.ReportTab)
        Me.TabPage7.Controls.Add(Me.ReportListTab)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(776, 507)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Reports"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(464, 480)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 12
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'EMailProgress
        '
        Me.EMailProgress.Location = New System.Drawing.Point(280, 472)
        Me.EMailProgress.MarqueeAnimationSpeed = 50
        Me.EMailProgress.Maximum = 50
        Me.EMailProgress.Name = "EMailProgress"
        Me.EMailProgress.Size = New System.Drawing.Size(168, 23)
        Me.EMailProgress.TabIndex = 5
        Me.EMailProgress.Visible = False
        '
        'btnEMail
        '
        Me.btnEMail.Location = New System.Drawing.Point(648, 472)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(80, 26)
        Me.btnEMail.TabIndex = 4
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        Me.btnEMail.Visible = False
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(552, 472)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(80, 26)
        Me.btnDisplay.TabIndex = 3
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(464, 472)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 26)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'ReportTab
        '
        Me.ReportTab.Controls.Add(Me.CostumeLists)
        Me.ReportTab.Controls.Add(Me.Measurements)
        Me.ReportTab.Controls.Add(Me.Labels)
        Me.ReportTab.Controls.Add(Me.PurchaseOrders)
        Me.ReportTab.Location = New System.Drawing.Point(8, 8)
        Me.ReportTab.Multiline = True
        Me.ReportTab.Name = "ReportTab"
        Me.ReportTab.SelectedIndex = 0
        Me.ReportTab.Size = New System.Drawing.Size(760, 188)
        Me.ReportTab.TabIndex = 0
        '
        'CostumeLists
        '
        Me.CostumeLists.Controls.Add(Me.GroupBox2)
        Me.CostumeLists.Location = New System.Drawing.Point(4, 25)
        Me.CostumeLists.Name = "CostumeLists"
        Me.CostumeLists.Padding = New System.Windows.Forms.Padding(3)
        Me.CostumeLists.Size = New System.Drawing.Size(752, 159)
        Me.CostumeLists.TabIndex = 0
        Me.CostumeLists.Text = "Vendor / Costume Lists"
        Me.CostumeLists.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkCostume3)
        Me.GroupBox2.Controls.Add(Me.chkCostume4)
        Me.GroupBox2.Controls.Add(Me.CostumeListType)
        Me.GroupBox2.Controls.Add(Me.chkCostume2)
        Me.GroupBox2.Controls.Add(Me.chkCostume0)
        Me.GroupBox2.Controls.Add(Me.chkCostume1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(736, 152)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Report Type"
        '
        'chkCostume3
        '
        Me.chkCostume3.AutoSize = True
        Me.chkCostume3.Location = New System.Drawing.Point(528, 96)
        Me.chkCostume3.Name = "chkCostume3"
        Me.chkCostume3.Size = New System.Drawing.Size(210, 20)
        Me.chkCostume3.TabIndex = 4
        Me.chkCostume3.Text = "Include Student Measurements"
        Me.chkCostume3.UseVisualStyleBackColor = True
        '
        'chkCostume4
        '
        Me.chkCostume4.AutoSize = True
        Me.chkCostume4.Location = New System.Drawing.Point(528, 120)
        Me.chkCostume4.Name = "chkCostume4"
        Me.chkCostume4.Size = New System.Drawing.Size(167, 20)
        Me.chkCostume4.TabIndex = 5
        Me.chkCostume4.Text = "Only Un-Sized Students"
        Me.chkCostume4.UseVisualStyleBackColor = True
        '
        'CostumeListType
        '
        Me.CostumeListType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Vendor List"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Costume List"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Classes Using Costume List"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "Costumes Used by Classes List"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "Classes Without Costumes List"
        ValueListItem6.DataValue = 5
        ValueListItem6.DisplayText = "Confirmation Forms All Accounts"
        ValueListItem7.DataValue = 6
        ValueListItem7.DisplayText = "Confirmation Forms By Class"
        ValueListItem8.DataValue = 7
        ValueListItem8.DisplayText = "Confirmation Postcards"
        ValueListItem9.DataValue = 8
        ValueListItem9.DisplayText = "Costume Balance By Class"
        Me.CostumeListType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9})
        Me.CostumeListType.ItemSpacingHorizontal = 32
        Me.CostumeListType.ItemSpacingVertical = 8
        Me.CostumeListType.Location = New System.Drawing.Point(8, 16)
        Me.CostumeListType.Name = "CostumeListType"
        Me.CostumeListType.Size = New System.Drawing.Size(512, 132)
        Me.CostumeListType.TabIndex = 0
        '
        'chkCostume2
        '
        Me.chkCostume2.AutoSize = True
        Me.chkCostume2.Location = New System.Drawing.Point(528, 72)
        Me.chkCostume2.Name = "chkCostume2"
        Me.chkCostume2.Size = New System.Drawing.Size(173, 20)
        Me.chkCostume2.TabIndex = 3
        Me.chkCostume2.Text = "Include Costume Vendor"
        Me.chkCostume2.UseVisualStyleBackColor = True
        '
        'chkCostume0
        '
        Me.chkCostume0.AutoSize = True
        Me.chkCostume0.Location = New System.Drawing.Point(528, 24)
        Me.chkCostume0.Name = "chkCostume0"
        Me.chkCostume0.Size = New System.Drawing.Size(167, 20)
        Me.chkCostume0.TabIndex = 1
        Me.chkCostume0.Text = "Include Costume Prices"
        Me.chkCostume0.UseVisualStyleBackColor = True
        '
        'chkCostume1
        '
        Me.chkCostume1.AutoSize = True
        Me.chkCostume1.Location = New System.Drawing.Point(528, 48)
        Me.chkCostume1.Name = "chkCostume1"
        Me.chkCostume1.Size = New System.Drawing.Size(162, 20)
        Me.chkCostume1.TabIndex = 2
        Me.chkCostume1.Text = "Include Costume Sizes"
        Me.chkCostume1.UseVisualStyleBackColor = True
        '
        'Measurements
        '
        Me.Measurements.Controls.Add(Me.GroupBox3)
        Me.Measurements.Location = New System.Drawing.Point(4, 25)
        Me.Measurements.Name = "Measurements"
        Me.Measurements.Padding = New System.Windows.Forms.Padding(3)
        Me.Measurements.Size = New System.Drawing.Size(752, 159)
        Me.Measurements.TabIndex = 1
        Me.Measurements.Text = "Measurement Lists"
        Me.Measurements.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MeasurementListType)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(736, 104)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select Report Type"
        '
        'MeasurementListType
        '
        Me.MeasurementListType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem10.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem10.DataValue = 0
        ValueListItem10.DisplayText = "School Measurement List"
        ValueListItem11.DataValue = 1
        ValueListItem11.DisplayText = "Class Measurement List"
        ValueListItem12.DataValue = 2
        ValueListItem12.DisplayText = "Class Measurement List with Costume Definition"
        ValueListItem13.DataValue = 3
        ValueListItem13.DisplayText = "Class / Costume Worksheet"
        ValueListItem14.DataValue = 4
        ValueListItem14.DisplayText = "School UnMeasured Students"
        ValueListItem15.DataValue = 5
        ValueListItem15.DisplayText = "Class UnMeasured Students"
        Me.MeasurementListType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15})
        Me.MeasurementListType.ItemSpacingVertical = 8
        Me.MeasurementListType.Location = New System.Drawing.Point(8, 16)
        Me.MeasurementListType.MinColumnWidth = 352
        Me.MeasurementListType.Name = "MeasurementListType"
        Me.MeasurementListType.Size = New System.Drawing.Size(720, 80)
        Me.MeasurementListType.TabIndex = 0
        '
        'Labels
        '
        Me.Labels.Controls.Add(Me.LabelColumn)
        Me.Labels.Controls.Add(Me.LabelRow)
        Me.Labels.Controls.Add(Me.Label17)
        Me.Labels.Controls.Add(Me.Label16)
        Me.Labels.Controls.Add(Me.GroupBox4)
        Me.Labels.Location = New System.Drawing.Point(4, 25)
        Me.Labels.Name = "Labels"
        Me.Labels.Size = New System.Drawing.Size(752, 159)
        Me.Labels.TabIndex = 2
        Me.Labels.Text = "Costume Labels"
        Me.Labels.UseVisualStyleBackColor = True
        '
        'LabelColumn
        '
        Me.LabelColumn.Location = New System.Drawing.Point(384, 120)
        Me.LabelColumn.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LabelColumn.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelColumn.Name = "LabelColumn"
        Me.LabelColumn.Size = New System.Drawing.Size(64, 22)
        Me.LabelColumn.TabIndex = 5
        Me.LabelColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LabelColumn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelRow
        '
        Me.LabelRow.Location = New System.Drawing.Point(280, 120)
        Me.LabelRow.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.LabelRow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelRow.Name = "LabelRow"
        Me.LabelRow.Size = New System.Drawing.Size(64, 22)
        Me.LabelRow.TabIndex = 4
        Me.LabelRow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LabelRow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(376, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Starting Column"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(272, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Starting Row"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CostumeLabelType)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(720, 96)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Label Type"
        '
        'CostumeLabelType
        '
        Me.CostumeLabelType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem16.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem16.DataValue = 0
        ValueListItem16.DisplayText = "3 Column (Avery 5160) - By Class"
        ValueListItem17.DataValue = 1
        ValueListItem17.DisplayText = "3 Column (Avery 5160) - By Costume"
        ValueListItem18.DataValue = 2
        ValueListItem18.DisplayText = "3 Column (Avery 5160) - By Vendor"
        ValueListItem19.DataValue = 3
        ValueListItem19.DisplayText = "2 Column (Avery 5161) - By Class"
        ValueListItem20.DataValue = 4
        ValueListItem20.DisplayText = "2 Column (Avery 5161) - By Costume"
        ValueListItem21.DataValue = 5
        ValueListItem21.DisplayText = "2 Column (Avery 5161) - By Vendor"
        Me.CostumeLabelType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21})
        Me.CostumeLabelType.ItemSpacingVertical = 8
        Me.CostumeLabelType.Location = New System.Drawing.Point(16, 16)
        Me.CostumeLabelType.MinColumnWidth = 352
        Me.CostumeLabelType.Name = "CostumeLabelType"
        Me.CostumeLabelType.Size = New System.Drawing.Size(704, 80)
        Me.CostumeLabelType.TabIndex = 0
        '
        'PurchaseOrders
        '
        Me.PurchaseOrders.Controls.Add(Me.GroupBox5)
        Me.PurchaseOrders.Location = New System.Drawing.Point(4, 25)
        Me.PurchaseOrders.Name = "PurchaseOrders"
        Me.PurchaseOrders.Size = New System.Drawing.Size(752, 159)
        Me.PurchaseOrders.TabIndex = 3
        Me.PurchaseOrders.Text = "Purchase Orders"
        Me.PurchaseOrders.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PurchaseOrderType)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(736, 104)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select Report Type"
        '
        'PurchaseOrderType
        '
        Me.PurchaseOrderType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem22.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem22.DataValue = 0
        ValueListItem22.DisplayText = "Vendor Purchase Order Worksheet"
        ValueListItem23.DataValue = 1
        ValueListItem23.DisplayText = "Detailed Purchase Order"
        ValueListItem24.DataValue = 2
        ValueListItem24.DisplayText = "Summary Purchase Order"
        Me.PurchaseOrderType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23, ValueListItem24})
        Me.PurchaseOrderType.ItemSpacingVertical = 8
        Me.PurchaseOrderType.Location = New System.Drawing.Point(8, 16)
        Me.PurchaseOrderType.Name = "PurchaseOrderType"
        Me.PurchaseOrderType.Size = New System.Drawing.Size(720, 80)
        Me.PurchaseOrderType.TabIndex = 0
        '
        'ReportListTab
        '
        Me.ReportListTab.Controls.Add(Me.ClassList)
        Me.ReportListTab.Controls.Add(Me.CostumeList)
        Me.ReportListTab.Controls.Add(Me.VendorList)
        Me.ReportListTab.ItemSize = New System.Drawing.Size(2, 1)
        Me.ReportListTab.Location = New System.Drawing.Point(8, 192)
        Me.ReportListTab.Name = "ReportListTab"
        Me.ReportListTab.SelectedIndex = 0
        Me.ReportListTab.Size = New System.Drawing.Size(760, 280)
        Me.ReportListTab.TabIndex = 1
        '
        'ClassList
        '
        Me.ClassList.Controls.Add(Me.GroupBox6)
        Me.ClassList.Controls.Add(Me.RepClassList)
        Me.ClassList.Location = New System.Drawing.Point(4, 5)
        Me.ClassList.Name = "ClassList"
        Me.ClassList.Padding = New System.Windows.Forms.Padding(3)
        Me.ClassList.Size = New System.Drawing.Size(752, 271)
        Me.ClassList.TabIndex = 0
        Me.ClassList.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnSelectClasses)
        Me.GroupBox6.Controls.Add(Me.ClSortOptR)
        Me.GroupBox6.Location = New System.Drawing.Point(600, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(136, 232)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "List Classes By"
        '
        'btnSelectClasses
        '
        Me.btnSelectClasses.Location = New System.Drawing.Point(40, 168)
        Me.btnSelectClasses.Name = "btnSelectClasses"
        Me.btnSelectClasses.Size = New System.Drawing.Size(75, 26)
        Me.btnSelectClasses.TabIndex = 20
        Me.btnSelectClasses.Text = "Select All"
        Me.btnSelectClasses.UseVisualStyleBackColor = True
        '
        'ClSortOptR
        '
        Me.ClSortOptR.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ClSortOptR.ItemOrigin = New System.Drawing.Point(4, 2)
        ValueListItem25.DataValue = 0
        ValueListItem25.DisplayText = "Class"
        ValueListItem26.DataValue = 1
        ValueListItem26.DisplayText = "Day / Class"
        ValueListItem27.DataValue = 2
        ValueListItem27.DisplayText = "Day / Time"
        ValueListItem28.DataValue = 3
        ValueListItem28.DisplayText = "Key"
        ValueListItem29.DataValue = 4
        ValueListItem29.DisplayText = "Teacher"
        Me.ClSortOptR.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem29})
        Me.ClSortOptR.ItemSpacingHorizontal = 8
        Me.ClSortOptR.ItemSpacingVertical = 8
        Me.ClSortOptR.Location = New System.Drawing.Point(16, 16)
        Me.ClSortOptR.Name = "ClSortOptR"
        Me.ClSortOptR.Size = New System.Drawing.Size(104, 144)
        Me.ClSortOptR.TabIndex = 0
        '
        'RepClassList
        '
        Me.RepClassList.DataSource = Me.ClassesBindingSource
        Appearance101.BackColor = System.Drawing.SystemColors.Window
        Appearance101.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RepClassList.DisplayLayout.Appearance = Appearance101
        Me.RepClassList.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class

Partial Class Student
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("POReport", -1)
        Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn411 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn412 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeIdx")
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn413 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost")
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn414 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price")
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn415 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Post")
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn416 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EditClear")
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn417 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ordered")
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn418 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn419 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn420 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Paid")
        Dim UltraGridColumn421 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim UltraGridColumn422 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAdded")
        Dim UltraGridColumn423 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EditSize", 0)
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn424 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Posted", 1)
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn425 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Order", 2)
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand36 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClAttend", -1)
        Dim UltraGridColumn426 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADate", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn427 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn428 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn429 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn430 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Present")
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn431 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim UltraGridColumn432 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn433 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn434 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DPresent", 2)
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        UltraGridColumn409.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn409.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance110.TextHAlignAsString = "Center"
        UltraGridColumn409.Header.Appearance = Appearance110
        UltraGridColumn409.Header.VisiblePosition = 0
        UltraGridColumn409.Hidden = True
        UltraGridColumn409.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn409.TabStop = False
        UltraGridColumn409.Width = 40
        UltraGridColumn410.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn410.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn410.Header.Caption = "Costume Name"
        UltraGridColumn410.Header.VisiblePosition = 1
        UltraGridColumn410.TabStop = False
        UltraGridColumn410.Width = 133
        UltraGridColumn411.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance111.TextHAlignAsString = "Center"
        UltraGridColumn411.CellAppearance = Appearance111
        UltraGridColumn411.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance112.TextHAlignAsString = "Center"
        UltraGridColumn411.Header.Appearance = Appearance112
        UltraGridColumn411.Header.VisiblePosition = 2
        UltraGridColumn411.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn411.TabStop = False
        UltraGridColumn411.Width = 48
        UltraGridColumn412.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn412.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance113.TextHAlignAsString = "Center"
        UltraGridColumn412.Header.Appearance = Appearance113
        UltraGridColumn412.Header.VisiblePosition = 3
        UltraGridColumn412.Hidden = True
        UltraGridColumn412.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn412.TabStop = False
        UltraGridColumn412.Width = 40
        UltraGridColumn413.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance114.TextHAlignAsString = "Right"
        UltraGridColumn413.CellAppearance = Appearance114
        UltraGridColumn413.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance115.TextHAlignAsString = "Center"
        UltraGridColumn413.Header.Appearance = Appearance115
        UltraGridColumn413.Header.VisiblePosition = 4
        UltraGridColumn413.Hidden = True
        UltraGridColumn413.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn413.TabStop = False
        UltraGridColumn413.Width = 48
        UltraGridColumn414.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance116.TextHAlignAsString = "Right"
        UltraGridColumn414.CellAppearance = Appearance116
        UltraGridColumn414.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn414.Format = "##0.00"
        Appearance117.TextHAlignAsString = "Center"
        UltraGridColumn414.Header.Appearance = Appearance117
        UltraGridColumn414.Header.VisiblePosition = 5
        UltraGridColumn414.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn414.TabStop = False
        UltraGridColumn414.Width = 56
        UltraGridColumn415.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance118.TextHAlignAsString = "Center"
        UltraGridColumn415.CellAppearance = Appearance118
        UltraGridColumn415.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance119.TextHAlignAsString = "Center"
        UltraGridColumn415.Header.Appearance = Appearance119
        UltraGridColumn415.Header.VisiblePosition = 6
        UltraGridColumn415.Hidden = True
        UltraGridColumn415.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn415.TabStop = False
        UltraGridColumn415.Width = 40
        UltraGridColumn416.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn416.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance120.TextHAlignAsString = "Center"
        UltraGridColumn416.Header.Appearance = Appearance120
        UltraGridColumn416.Header.VisiblePosition = 10
        UltraGridColumn416.Hidden = True
        UltraGridColumn416.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn416.TabStop = False
        UltraGridColumn416.Width = 40
        UltraGridColumn417.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance121.TextHAlignAsString = "Center"
        UltraGridColumn417.CellAppearance = Appearance121
        UltraGridColumn417.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance122.TextHAlignAsString = "Center"
        UltraGridColumn417.Header.Appearance = Appearance122
        UltraGridColumn417.Header.VisiblePosition = 8
        UltraGridColumn417.Hidden = True
        UltraGridColumn417.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn417.TabStop = False
        UltraGridColumn417.Width = 40
        UltraGridColumn418.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn418.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance123.TextHAlignAsString = "Center"
        UltraGridColumn418.Header.Appearance = Appearance123
        UltraGridColumn418.Header.VisiblePosition = 12
        UltraGridColumn418.Hidden = True
        UltraGridColumn418.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn418.TabStop = False
        UltraGridColumn418.Width = 40
        UltraGridColumn419.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn419.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn419.Header.VisiblePosition = 11
        UltraGridColumn419.Hidden = True
        UltraGridColumn419.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn419.TabStop = False
        UltraGridColumn419.Width = 40
        UltraGridColumn420.Header.VisiblePosition = 13
        UltraGridColumn420.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn420.TabStop = False
        UltraGridColumn420.Width = 40
        UltraGridColumn421.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn421.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn421.Header.Caption = "Vendor Name"
        UltraGridColumn421.Header.VisiblePosition = 14
        UltraGridColumn421.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn421.TabStop = False
        UltraGridColumn421.Width = 120
        UltraGridColumn422.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn422.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn422.Header.VisiblePosition = 15
        UltraGridColumn422.Hidden = True
        UltraGridColumn422.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn422.TabStop = False
        UltraGridColumn422.Width = 40
        UltraGridColumn423.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn423.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance124.TextHAlignAsString = "Center"
        UltraGridColumn423.CellButtonAppearance = Appearance124
        UltraGridColumn423.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance125.TextHAlignAsString = "Center"
        UltraGridColumn423.Header.Appearance = Appearance125
        UltraGridColumn423.Header.Caption = ""
        UltraGridColumn423.Header.VisiblePosition = 16
        UltraGridColumn423.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn423.NullText = "Edit Size"
        UltraGridColumn423.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn423.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn423.TabStop = False
        UltraGridColumn423.Width = 72
        UltraGridColumn424.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance126.TextHAlignAsString = "Center"
        UltraGridColumn424.CellAppearance = Appearance126
        UltraGridColumn424.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance127.TextHAlignAsString = "Center"
        UltraGridColumn424.Header.Appearance = Appearance127
        UltraGridColumn424.Header.VisiblePosition = 7
        UltraGridColumn424.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn424.TabStop = False
        UltraGridColumn424.Width = 56
        UltraGridColumn425.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance128.TextHAlignAsString = "Center"
        UltraGridColumn425.CellAppearance = Appearance128
        UltraGridColumn425.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance129.TextHAlignAsString = "Center"
        UltraGridColumn425.Header.Appearance = Appearance129
        UltraGridColumn425.Header.Caption = "Ordered"
        UltraGridColumn425.Header.VisiblePosition = 9
        UltraGridColumn425.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn425.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn425.TabStop = False
        UltraGridColumn425.Width = 72
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn409, UltraGridColumn410, UltraGridColumn411, UltraGridColumn412, UltraGridColumn413, UltraGridColumn414, UltraGridColumn415, UltraGridColumn416, UltraGridColumn417, UltraGridColumn418, UltraGridColumn419, UltraGridColumn420, UltraGridColumn421, UltraGridColumn422, UltraGridColumn423, UltraGridColumn424, UltraGridColumn425})
        Me.ClCostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Me.ClCostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClCostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClCostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance130.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance130.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance130.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance130.BorderColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance130
        Appearance131.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance131
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance132.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance132.BackColor2 = System.Drawing.SystemColors.Control
        Appearance132.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance132.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClCostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance132
        Me.ClCostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClCostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance133.BackColor = System.Drawing.SystemColors.Window
        Appearance133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClCostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance133
        Appearance134.BackColor = System.Drawing.SystemColors.Highlight
        Appearance134.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClCostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance134
        Me.ClCostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClCostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClCostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClCostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance135.BackColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance135
        Appearance136.BorderColor = System.Drawing.Color.Silver
        Appearance136.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ClCostumeGrid.DisplayLayout.Override.CellAppearance = Appearance136
        Me.ClCostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ClCostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance137.BackColor = System.Drawing.SystemColors.Control
        Appearance137.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance137.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance137.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance137.BorderColor = System.Drawing.SystemColors.Window
        Me.ClCostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance137
        Appearance138.TextHAlignAsString = "Left"
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance138
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClCostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance139.BackColor = System.Drawing.SystemColors.Window
        Appearance139.BorderColor = System.Drawing.Color.Silver
        Me.ClCostumeGrid.DisplayLayout.Override.RowAppearance = Appearance139
        Me.ClCostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance140.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClCostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance140
        Me.ClCostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.ClCostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClCostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClCostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClCostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClCostumeGrid.Location = New System.Drawing.Point(8, 36)
        Me.ClCostumeGrid.Name = "ClCostumeGrid"
        Me.ClCostumeGrid.Size = New System.Drawing.Size(616, 172)
        Me.ClCostumeGrid.TabIndex = 10
        Me.ClCostumeGrid.Text = "Student Costumes"
        '
        'POReportBindingSource
        '
        Me.POReportBindingSource.DataMember = "POReport"
        Me.POReportBindingSource.DataSource = Me.DB_Student
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Controls.Add(Me.AttendFrame)
        Me.UltraTabPageControl11.Controls.Add(Me.btnAttendAdd)
        Me.UltraTabPageControl11.Controls.Add(Me.AttendGrid)
        Me.UltraTabPageControl11.Controls.Add(Me.btnPrintStuAttendance)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(760, 221)
        '
        'AttendFrame
        '
        Me.AttendFrame.Controls.Add(Me.Present)
        Me.AttendFrame.Controls.Add(Me.btnAttendCancel)
        Me.AttendFrame.Controls.Add(Me.Label55)
        Me.AttendFrame.Controls.Add(Me.StuClassesList)
        Me.AttendFrame.Controls.Add(Me.btnAttendSave)
        Me.AttendFrame.Controls.Add(Me.btnClassDateNext)
        Me.AttendFrame.Controls.Add(Me.btnClassDatePrev)
        Me.AttendFrame.Controls.Add(Me.AttendDate)
        Me.AttendFrame.Location = New System.Drawing.Point(544, 0)
        Me.AttendFrame.Name = "AttendFrame"
        Me.AttendFrame.Size = New System.Drawing.Size(208, 208)
        Me.AttendFrame.TabIndex = 3
        Me.AttendFrame.TabStop = False
        Me.AttendFrame.Text = "Student Attendance"
        '
        'Present
        '
        Me.Present.DisplayMember = "ClID"
        Me.Present.FormattingEnabled = True
        Me.Present.Items.AddRange(New Object() {"Present", "Absent", "Cancelled", "Excused", "Holiday", "Illness", "Late", "Makeup", "Non Compliant", "Out of Town", "School Closed", "Watching"})
        Me.Present.Location = New System.Drawing.Point(16, 144)
        Me.Present.Name = "Present"
        Me.Present.Size = New System.Drawing.Size(176, 24)
        Me.Present.TabIndex = 5
        Me.Present.TabStop = False
        Me.Present.ValueMember = "ClID"
        '
        'btnAttendCancel
        '
        Me.btnAttendCancel.AutoSize = True
        Me.btnAttendCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnAttendCancel.Location = New System.Drawing.Point(120, 176)
        Me.btnAttendCancel.Name = "btnAttendCancel"
        Me.btnAttendCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnAttendCancel.TabIndex = 7
        Me.btnAttendCancel.Text = "Cancel"
        Me.btnAttendCancel.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(184, 24)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Select Class"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuClassesList
        '
        Me.StuClassesList.DataSource = Me.ClassCard1BindingSource
        Me.StuClassesList.DisplayMember = "Class"
        Me.StuClassesList.FormattingEnabled = True
        Me.StuClassesList.Location = New System.Drawing.Point(8, 40)
        Me.StuClassesList.Name = "StuClassesList"
        Me.StuClassesList.Size = New System.Drawing.Size(192, 24)
        Me.StuClassesList.TabIndex = 1
        Me.StuClassesList.TabStop = False
        Me.StuClassesList.ValueMember = "ClID"
        '
        'btnAttendSave
        '
        Me.btnAttendSave.AutoSize = True
        Me.btnAttendSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnAttendSave.Location = New System.Drawing.Point(16, 176)
        Me.btnAttendSave.Name = "btnAttendSave"
        Me.btnAttendSave.Size = New System.Drawing.Size(72, 27)
        Me.btnAttendSave.TabIndex = 6
        Me.btnAttendSave.Text = "Save"
        Me.btnAttendSave.UseVisualStyleBackColor = False
        '
        'btnClassDateNext
        '
        Me.btnClassDateNext.AutoSize = True
        Me.btnClassDateNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnClassDateNext.Location = New System.Drawing.Point(112, 104)
        Me.btnClassDateNext.Name = "btnClassDateNext"
        Me.btnClassDateNext.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDateNext.TabIndex = 4
        Me.btnClassDateNext.Text = "Next >"
        Me.btnClassDateNext.UseVisualStyleBackColor = False
        '
        'btnClassDatePrev
        '
        Me.btnClassDatePrev.AutoSize = True
        Me.btnClassDatePrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnClassDatePrev.Location = New System.Drawing.Point(32, 104)
        Me.btnClassDatePrev.Name = "btnClassDatePrev"
        Me.btnClassDatePrev.Size = New System.Drawing.Size(64, 27)
        Me.btnClassDatePrev.TabIndex = 3
        Me.btnClassDatePrev.Text = "< Prev"
        Me.btnClassDatePrev.UseVisualStyleBackColor = False
        '
        'AttendDate
        '
        Me.AttendDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AttendDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AttendDate.Location = New System.Drawing.Point(40, 72)
        Me.AttendDate.Name = "AttendDate"
        Me.AttendDate.Size = New System.Drawing.Size(128, 24)
        Me.AttendDate.TabIndex = 2
        Me.AttendDate.Text = "AttendDate"
        Me.AttendDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAttendAdd
        '
        Me.btnAttendAdd.Location = New System.Drawing.Point(544, 8)
        Me.btnAttendAdd.Name = "btnAttendAdd"
        Me.btnAttendAdd.Size = New System.Drawing.Size(75, 24)
        Me.btnAttendAdd.TabIndex = 1
        Me.btnAttendAdd.Text = "Add"
        Me.btnAttendAdd.UseVisualStyleBackColor = True
        '
        'AttendGrid
        '
        Me.AttendGrid.DataSource = Me.ClAttendBindingSource
        Appearance141.BackColor = System.Drawing.SystemColors.Window
        Appearance141.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AttendGrid.DisplayLayout.Appearance = Appearance141
        Me.AttendGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn426.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance142.TextHAlignAsString = "Right"
        UltraGridColumn426.CellAppearance = Appearance142
        Appearance143.TextHAlignAsString = "Center"
        UltraGridColumn426.CellButtonAppearance = Appearance143
        UltraGridColumn426.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance144.TextHAlignAsString = "Center"
        UltraGridColumn426.Header.Appearance = Appearance144
        UltraGridColumn426.Header.Caption = "Date"
        UltraGridColumn426.Header.VisiblePosition = 1
        UltraGridColumn426.TabStop = False
        UltraGridColumn426.Width = 92
        UltraGridColumn427.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance145.TextHAlignAsString = "Center"
        UltraGridColumn427.CellButtonAppearance = Appearance145
        UltraGridColumn427.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance146.TextHAlignAsString = "Center"
        UltraGridColumn427.Header.Appearance = Appearance146
        UltraGridColumn427.Header.Caption = "Class"
        UltraGridColumn427.Header.VisiblePosition = 2
        UltraGridColumn427.TabStop = False
        UltraGridColumn427.Width = 96
        UltraGridColumn428.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance147.TextHAlignAsString = "Center"
        UltraGridColumn428.CellAppearance = Appearance147
        Appearance148.TextHAlignAsString = "Center"
        UltraGridColumn428.CellButtonAppearance = Appearance148
        UltraGridColumn428.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance149.TextHAlignAsString = "Center"
        UltraGridColumn428.Header.Appearance = Appearance149
        UltraGridColumn428.Header.Caption = "Day"
        UltraGridColumn428.Header.VisiblePosition = 3
        UltraGridColumn428.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn428.TabStop = False
        UltraGridColumn428.Width = 48
        UltraGridColumn429.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance150.TextHAlignAsString = "Right"
        UltraGridColumn429.CellAppearance = Appearance150
        Appearance151.TextHAlignAsString = "Center"
        UltraGridColumn429.CellButtonAppearance = Appearance151
        UltraGridColumn429.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance152.TextHAlignAsString = "Center"
        UltraGridColumn429.Header.Appearance = Appearance152
        UltraGridColumn429.Header.Caption = "Time"
        UltraGridColumn429.Header.VisiblePosition = 4
        UltraGridColumn429.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn429.TabStop = False
        UltraGridColumn429.Width = 64
        UltraGridColumn430.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance153.TextHAlignAsString = "Center"
        UltraGridColumn430.CellButtonAppearance = Appearance153
        UltraGridColumn430.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance154.TextHAlignAsString = "Center"
        UltraGridColumn430.Header.Appearance = Appearance154
        UltraGridColumn430.Header.VisiblePosition = 5
        UltraGridColumn430.Hidden = True
        UltraGridColumn430.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn430.TabStop = False
        UltraGridColumn430.Width = 32
        UltraGridColumn431.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn431.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn431.Header.VisiblePosition = 6
        UltraGridColumn431.Hidden = True
        UltraGridColumn431.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn431.TabStop = False
        UltraGridColumn431.Width = 60
        UltraGridColumn432.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn432.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance155.TextHAlignAsString = "Center"
        UltraGridColumn432.CellButtonAppearance = Appearance155
        UltraGridColumn432.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance156.TextHAlignAsString = "Center"
        UltraGridColumn432.Header.Appearance = Appearance156
        UltraGridColumn432.Header.Caption = ""
        UltraGridColumn432.Header.VisiblePosition = 0
        UltraGridColumn432.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn432.NullText = "Edit"
        UltraGridColumn432.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn432.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn432.TabStop = False
        UltraGridColumn432.Width = 49
        UltraGridColumn433.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn433.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance157.TextHAlignAsString = "Center"
        UltraGridColumn433.CellAppearance = Appearance157
        Appearance158.TextHAlignAsString = "Center"
        UltraGridColumn433.CellButtonAppearance = Appearance158
        UltraGridColumn433.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance159.TextHAlignAsString = "Center"
        UltraGridColumn433.Header.Appearance = Appearance159
        UltraGridColumn433.Header.Caption = ""
        UltraGridColumn433.Header.VisiblePosition = 8
        UltraGridColumn433.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn433.NullText = "Delete"
        UltraGridColumn433.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn433.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn433.TabStop = False
        UltraGridColumn433.Width = 64
        UltraGridColumn434.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance160.TextHAlignAsString = "Center"
        UltraGridColumn434.CellButtonAppearance = Appearance160
        UltraGridColumn434.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance161.TextHAlignAsString = "Center"
        UltraGridColumn434.Header.Appearance = Appearance161
        UltraGridColumn434.Header.Caption = "Attendance"
        UltraGridColumn434.Header.VisiblePosition = 7
        UltraGridColumn434.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn434.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn434.TabStop = False
        UltraGridColumn434.Width = 96
        UltraGridBand36.Columns.AddRange(New Object() {UltraGridColumn426, UltraGridColumn427, UltraGridColumn428, UltraGridColumn429, UltraGridColumn430, UltraGridColumn431, UltraGridColumn432, UltraGridColumn433, UltraGridColumn434})
        Me.AttendGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand36)
        Me.AttendGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AttendGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance162.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance162.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance162.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance162.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.GroupByBox.Appearance = Appearance162
        Appearance163.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance163
        Me.AttendGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AttendGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance164.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance164.BackColor2 = System.Drawing.SystemColors.Control
        Appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance164.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AttendGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance164
        Me.AttendGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AttendGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance165.BackColor = System.Drawing.SystemColors.Window
        Appearance165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AttendGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance165
        Appearance166.BackColor = System.Drawing.SystemColors.Highlight
        Appearance166.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AttendGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance166
        Me.AttendGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AttendGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AttendGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AttendGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance167.BackColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.CardAreaAppearance = Appearance167
        Appearance168.BorderColor = System.Drawing.Color.Silver
        Appearance168.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AttendGrid.DisplayLayout.Override.CellAppearance = Appearance168
        Me.AttendGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AttendGrid.DisplayLayout.Override.CellPadding = 0
        Appearance169.BackColor = System.Drawing.SystemColors.Control
        Appearance169.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance169.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance169.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance169.BorderColor = System.Drawing.SystemColors.Window
        Me.AttendGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance169
        Appearance170.TextHAlignAsString = "Left"
        Me.AttendGrid.DisplayLayout.Override.HeaderAppearance = Appearance170
        Me.AttendGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AttendGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance171.BackColor = System.Drawing.SystemColors.Window
        Appearance171.BorderColor = System.Drawing.Color.Silver
        Me.AttendGrid.DisplayLayout.Override.RowAppearance = Appearance171
        Me.AttendGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance172.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AttendGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance172
        Me.AttendGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.AttendGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AttendGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AttendGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AttendGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AttendGrid.Location = New System.Drawing.Point(8, 8)
        Me.AttendGrid.Name = "AttendGrid"
        Me.AttendGrid.Size = New System.Drawing.Size(528, 200)
        Me.AttendGrid.TabIndex = 0
        Me.AttendGrid.Text = "Student Attendance"
        '
        'ClAttendBindingSource
        '
        Me.ClAttendBindingSource.DataMember = "ClAttend"
        Me.ClAttendBindingSource.DataSource = Me.DB_Student
        '
        'btnPrintStuAttendance
        '
        Me.btnPrintStuAttendance.Location = New System.Drawing.Point(544, 40)
        Me.btnPrintStuAttendance.Name = "btnPrintStuAttendance"
        Me.btnPrintStuAttendance.Size = New System.Drawing.Size(104, 48)
        Me.btnPrintStuAttendance.TabIndex = 2
        Me.btnPrintStuAttendance.Text = "Print Student Attendance"
        Me.btnPrintStuAttendance.UseVisualStyleBackColor = True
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
        'P2Cell
        '
        Me.P2Cell.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P2Cell.HidePromptOnLeave = True
        Me.P2Cell.Location = New System.Drawing.Point(496, 232)
        Me.P2Cell.Margin = New System.Windows.Forms.Padding(4)
        Me.P2Cell.Mask = "999-000-0000"
        Me.P2Cell.Name = "P2Cell"
        Me.P2Cell.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.P2Cell.ReadOnly = True
        Me.P2Cell.Size = New System.Drawing.Size(108, 23)
        Me.P2Cell.TabIndex = 25
        Me.P2Cell.TabStop = False
        '
        'P2Phone
        '
        Me.P2Phone.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P2Phone.HidePromptOnLeave = True
        Me.P2Phone.Location = New System.Drawing.Point(352, 232)
        Me.P2Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.P2Phone.Mask = "999-000-0000"
        Me.P2Phone.Name = "P2Phone"
        Me.P2Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.P2Phone.ReadOnly = True
        Me.P2Phone.Size = New System.Drawing.Size(108, 23)
        Me.P2Phone.TabIndex = 24
        Me.P2Phone.TabStop = False
        '
        'P2Name
        '
        Me.P2Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "P2Name", True))
        Me.P2Name.Location = New System.Drawing.Point(104, 232)
        Me.P2Name.Margin = New System.Windows.Forms.Padding(4)
        Me.P2Name.MaxLength = 35
        Me.P2Name.Name = "P2Name"
        Me.P2Name.ReadOnly = True
        Me.P2Name.Size = New System.Drawing.Size(200, 23)
        Me.P2Name.TabIndex = 23
        Me.P2Name.TabStop = False
        Me.P2Name.Text = "P2Name"
        '
        'P1Cell
        '
        Me.P1Cell.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P1Cell.HidePromptOnLeave = True
        Me.P1Cell.Location = New System.Drawing.Point(496, 200)
        Me.P1Cell.Margin = New System.Windows.Forms.Padding(4)
        Me.P1Cell.Mask = "999-000-0000"
        Me.P1Cell.Name = "P1Cell"
        Me.P1Cell.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.P1Cell.ReadOnly = True
        Me.P1Cell.Size = New System.Drawing.Size(108, 23)
        Me.P1Cell.TabIndex = 22
        Me.P1Cell.TabStop = False
        '
        'P1Phone
        '
        Me.P1Phone.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P1Phone.HidePromptOnLeave = True
        Me.P1Phone.Location = New System.Drawing.Point(352, 200)
        Me.P1Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.P1Phone.Mask = "999-000-0000"
        Me.P1Phone.Name = "P1Phone"
        Me.P1Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.P1Phone.ReadOnly = True
        Me.P1Phone.Size = New System.Drawing.Size(108, 23)
        Me.P1Phone.TabIndex = 21
        Me.P1Phone.TabStop = False
        '
        'P1Name
        '
        Me.P1Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.P1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "P1Name", True))
        Me.P1Name.Location = New System.Drawing.Point(104, 200)
        Me.P1Name.Margin = New System.Windows.Forms.Padding(4)
        Me.P1Name.MaxLength = 35
        Me.P1Name.Name = "P1Name"
        Me.P1Name.ReadOnly = True
        Me.P1Name.Size = New System.Drawing.Size(200, 23)
        Me.P1Name.TabIndex = 20
        Me.P1Name.TabStop = False
        Me.P1Name.Text = "P1Name"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(464, 232)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(31, 24)
        Me.Label45.TabIndex = 116
        Me.Label45.Text = "Cell"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(304, 232)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 24)
        Me.Label44.TabIndex = 115
        Me.Label44.Text = "Phone"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 232)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(62, 24)
        Me.Label43.TabIndex = 114
        Me.Label43.Text = "Parent 2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(464, 200)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 24)
        Me.Label40.TabIndex = 112
        Me.Label40.Text = "Cell"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(304, 200)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(49, 24)
        Me.Label39.TabIndex = 111
        Me.Label39.Text = "Phone"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 200)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 24)
        Me.Label38.TabIndex = 110
        Me.Label38.Text = "Parent 1"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LName
        '
        Me.LName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "LName", True))
        Me.LName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LName.Location = New System.Drawing.Point(256, 8)
        Me.LName.Margin = New System.Windows.Forms.Padding(4)
        Me.LName.MaxLength = 35
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(208, 23)
        Me.LName.TabIndex = 2
        Me.LName.Text = "LName"
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(104, 80)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(108, 23)
        Me.Phone.TabIndex = 7
        '
        'EMail
        '
        Me.EMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "EMail", True))
        Me.EMail.Location = New System.Drawing.Point(104, 104)
        Me.EMail.Margin = New System.Windows.Forms.Padding(4)
        Me.EMail.MaxLength = 255
        Me.EMail.Name = "EMail"
        Me.EMail.Size = New System.Drawing.Size(360, 23)
        Me.EMail.TabIndex = 9
        '
        'btnEMail
        '
        Me.btnEMail.Location = New System.Drawing.Point(8, 104)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(52, 27)
        Me.btnEMail.TabIndex = 19
        Me.btnEMail.TabStop = False
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 23)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "Phone"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StuStat
        '
        Me.StuStat.FormattingEnabled = True
        Me.StuStat.Items.AddRange(New Object() {"Active", "Inactive", "Prospect", "Deleted"})
        Me.StuStat.Location = New System.Drawing.Point(576, 72)
        Me.StuStat.Name = "StuStat"
        Me.StuStat.Size = New System.Drawing.Size(92, 24)
        Me.StuStat.TabIndex = 16
        Me.StuStat.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(576, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 17)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "Account No."
        '
        'AcctNo
        '
        Me.AcctNo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.AcctNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "AcctID", True))
        Me.AcctNo.Location = New System.Drawing.Point(576, 24)
        Me.AcctNo.Name = "AcctNo"
        Me.AcctNo.Size = New System.Drawing.Size(88, 24)
        Me.AcctNo.TabIndex = 141
        Me.AcctNo.Text = "AcctNo"
        Me.AcctNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(576, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 17)
        Me.Label7.TabIndex = 140
        Me.Label7.Text = "Student Status"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(680, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 17)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "Reg. Date"
        '
        'AcctDate
        '
        Me.AcctDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.StudentBindingSource, "DateReg", True))
        Me.AcctDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AcctDate.Location = New System.Drawing.Point(680, 72)
        Me.AcctDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.AcctDate.Name = "AcctDate"
        Me.AcctDate.Size = New System.Drawing.Size(92, 23)
        Me.AcctDate.TabIndex = 17
        Me.AcctDate.TabStop = False
        Me.AcctDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(312, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 23)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "ZipCode"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'City
        '
        Me.City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "City", True))
        Me.City.Location = New System.Drawing.Point(104, 56)
        Me.City.Margin = New System.Windows.Forms.Padding(4)
        Me.City.MaxLength = 20
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(152, 23)
        Me.City.TabIndex = 4
        '
        'Address
        '
        Me.Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "Address", True))
        Me.Address.Location = New System.Drawing.Point(104, 32)
        Me.Address.Margin = New System.Windows.Forms.Padding(4)
        Me.Address.MaxLength = 35
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(224, 23)
        Me.Address.TabIndex = 3
        '
        'FName
        '
        Me.FName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StudentBindingSource, "FName", True))
        Me.FName.Location = New System.Drawing.Point(104, 8)
        Me.FName.Margin = New System.Windows.Forms.Padding(4)
        Me.FName.MaxLength = 20
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(144, 23)
        Me.FName.TabIndex = 1
        Me.FName.Text = "FName"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 23)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "City State"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 23)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "Address"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
    End Sub

End Class

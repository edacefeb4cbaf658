Partial Class Costume
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim UltraGridBand41 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Classes", -1)
        Dim UltraGridColumn769 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClID")
        Dim Appearance3001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn770 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClType")
        Dim Appearance3002 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn771 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLevel")
        Dim Appearance3003 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3004 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn772 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClLAge")
        Dim Appearance3005 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn773 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClUAge")
        Dim Appearance3006 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn774 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRoom")
        Dim Appearance3007 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3008 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn775 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDay")
        Dim Appearance3009 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3010 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn776 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStart")
        Dim Appearance3011 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3012 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn777 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClStop")
        Dim Appearance3013 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3014 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn778 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClInstructor")
        Dim Appearance3015 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn779 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClCur")
        Dim Appearance3016 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3017 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn780 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClMax")
        Dim Appearance3018 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3019 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn781 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClWait")
        Dim Appearance3020 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3021 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn782 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClKey")
        Dim Appearance3022 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3023 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn783 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDescription")
        Dim Appearance3024 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn784 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClDayNo")
        Dim UltraGridColumn785 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClTime")
        Dim Appearance3025 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3026 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3027 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3028 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3029 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3030 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3031 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3032 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3033 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3034 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3035 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3036 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand42 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("POReport", -1)
        Dim UltraGridColumn786 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn787 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim Appearance3037 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn788 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim Appearance3038 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn789 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance3039 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn790 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Post")
        Dim UltraGridColumn791 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance3040 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn792 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAdded")
        Dim Appearance3041 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3042 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn793 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim Appearance3043 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3044 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3045 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3046 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3047 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3048 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3049 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3050 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3051 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3052 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3053 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3054 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand43 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("POVendors", -1)
        Dim UltraGridColumn794 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type")
        Dim UltraGridColumn795 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim Appearance3055 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn796 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim Appearance3056 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn797 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ordered")
        Dim UltraGridColumn798 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateAdded")
        Dim Appearance3057 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3058 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn799 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MarkOrdered", 0)
        Dim Appearance3059 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3060 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3061 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3062 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3063 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3064 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3065 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3066 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3067 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3068 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3069 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3070 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Costume))
        UltraGridColumn769.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn769.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3001.TextHAlignAsString = "Center"
        UltraGridColumn769.Header.Appearance = Appearance3001
        UltraGridColumn769.Header.VisiblePosition = 0
        UltraGridColumn769.Hidden = True
        UltraGridColumn769.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn770.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn770.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3002.TextHAlignAsString = "Center"
        UltraGridColumn770.Header.Appearance = Appearance3002
        UltraGridColumn770.Header.Caption = "Class"
        UltraGridColumn770.Header.VisiblePosition = 1
        UltraGridColumn770.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn770.Width = 82
        UltraGridColumn771.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3003.TextHAlignAsString = "Center"
        UltraGridColumn771.CellAppearance = Appearance3003
        UltraGridColumn771.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3004.TextHAlignAsString = "Center"
        UltraGridColumn771.Header.Appearance = Appearance3004
        UltraGridColumn771.Header.Caption = "Level"
        UltraGridColumn771.Header.VisiblePosition = 2
        UltraGridColumn771.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn771.Width = 51
        UltraGridColumn772.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn772.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3005.TextHAlignAsString = "Center"
        UltraGridColumn772.Header.Appearance = Appearance3005
        UltraGridColumn772.Header.VisiblePosition = 3
        UltraGridColumn772.Hidden = True
        UltraGridColumn772.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn773.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn773.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3006.TextHAlignAsString = "Center"
        UltraGridColumn773.Header.Appearance = Appearance3006
        UltraGridColumn773.Header.VisiblePosition = 4
        UltraGridColumn773.Hidden = True
        UltraGridColumn773.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn774.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3007.TextHAlignAsString = "Center"
        UltraGridColumn774.CellAppearance = Appearance3007
        UltraGridColumn774.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3008.TextHAlignAsString = "Left"
        UltraGridColumn774.Header.Appearance = Appearance3008
        UltraGridColumn774.Header.Caption = "Room"
        UltraGridColumn774.Header.VisiblePosition = 5
        UltraGridColumn774.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn774.Width = 48
        UltraGridColumn775.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3009.TextHAlignAsString = "Center"
        UltraGridColumn775.CellAppearance = Appearance3009
        UltraGridColumn775.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3010.TextHAlignAsString = "Center"
        UltraGridColumn775.Header.Appearance = Appearance3010
        UltraGridColumn775.Header.Caption = "Day"
        UltraGridColumn775.Header.VisiblePosition = 6
        UltraGridColumn775.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn775.Width = 40
        UltraGridColumn776.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3011.TextHAlignAsString = "Right"
        UltraGridColumn776.CellAppearance = Appearance3011
        UltraGridColumn776.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3012.TextHAlignAsString = "Center"
        UltraGridColumn776.Header.Appearance = Appearance3012
        UltraGridColumn776.Header.Caption = "Start"
        UltraGridColumn776.Header.VisiblePosition = 7
        UltraGridColumn776.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn776.Width = 72
        UltraGridColumn777.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3013.TextHAlignAsString = "Right"
        UltraGridColumn777.CellAppearance = Appearance3013
        UltraGridColumn777.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3014.TextHAlignAsString = "Center"
        UltraGridColumn777.Header.Appearance = Appearance3014
        UltraGridColumn777.Header.Caption = "End"
        UltraGridColumn777.Header.VisiblePosition = 8
        UltraGridColumn777.Hidden = True
        UltraGridColumn777.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn777.Width = 72
        UltraGridColumn778.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn778.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3015.TextHAlignAsString = "Center"
        UltraGridColumn778.Header.Appearance = Appearance3015
        UltraGridColumn778.Header.Caption = "Teacher"
        UltraGridColumn778.Header.VisiblePosition = 9
        UltraGridColumn778.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn778.Width = 160
        UltraGridColumn779.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3016.TextHAlignAsString = "Center"
        UltraGridColumn779.CellAppearance = Appearance3016
        UltraGridColumn779.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3017.TextHAlignAsString = "Center"
        UltraGridColumn779.Header.Appearance = Appearance3017
        UltraGridColumn779.Header.Caption = "Cur"
        UltraGridColumn779.Header.VisiblePosition = 10
        UltraGridColumn779.Hidden = True
        UltraGridColumn779.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn779.Width = 40
        UltraGridColumn780.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3018.TextHAlignAsString = "Center"
        UltraGridColumn780.CellAppearance = Appearance3018
        UltraGridColumn780.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3019.TextHAlignAsString = "Center"
        UltraGridColumn780.Header.Appearance = Appearance3019
        UltraGridColumn780.Header.Caption = "Max"
        UltraGridColumn780.Header.VisiblePosition = 11
        UltraGridColumn780.Hidden = True
        UltraGridColumn780.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn780.Width = 40
        UltraGridColumn781.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3020.TextHAlignAsString = "Center"
        UltraGridColumn781.CellAppearance = Appearance3020
        UltraGridColumn781.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3021.TextHAlignAsString = "Center"
        UltraGridColumn781.Header.Appearance = Appearance3021
        UltraGridColumn781.Header.Caption = "W/L"
        UltraGridColumn781.Header.VisiblePosition = 12
        UltraGridColumn781.Hidden = True
        UltraGridColumn781.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn781.Width = 42
        UltraGridColumn782.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3022.TextHAlignAsString = "Center"
        UltraGridColumn782.CellAppearance = Appearance3022
        UltraGridColumn782.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3023.TextHAlignAsString = "Center"
        UltraGridColumn782.Header.Appearance = Appearance3023
        UltraGridColumn782.Header.Caption = "Key"
        UltraGridColumn782.Header.VisiblePosition = 13
        UltraGridColumn782.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn782.Width = 56
        UltraGridColumn783.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn783.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3024.TextHAlignAsString = "Center"
        UltraGridColumn783.Header.Appearance = Appearance3024
        UltraGridColumn783.Header.Caption = "Description"
        UltraGridColumn783.Header.VisiblePosition = 14
        UltraGridColumn783.Hidden = True
        UltraGridColumn783.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn783.Width = 100
        UltraGridColumn784.Header.VisiblePosition = 15
        UltraGridColumn784.Hidden = True
        UltraGridColumn784.Width = 96
        UltraGridColumn785.Header.VisiblePosition = 16
        UltraGridColumn785.Hidden = True
        UltraGridColumn785.Width = 96
        UltraGridBand41.Columns.AddRange(New Object() {UltraGridColumn769, UltraGridColumn770, UltraGridColumn771, UltraGridColumn772, UltraGridColumn773, UltraGridColumn774, UltraGridColumn775, UltraGridColumn776, UltraGridColumn777, UltraGridColumn778, UltraGridColumn779, UltraGridColumn780, UltraGridColumn781, UltraGridColumn782, UltraGridColumn783, UltraGridColumn784, UltraGridColumn785})
        Me.RepClassList.DisplayLayout.BandsSerializer.Add(UltraGridBand41)
        Me.RepClassList.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepClassList.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.RepClassList.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3025.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3025.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3025.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3025.BorderColor = System.Drawing.SystemColors.Window
        Me.RepClassList.DisplayLayout.GroupByBox.Appearance = Appearance3025
        Appearance3026.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepClassList.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3026
        Me.RepClassList.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepClassList.DisplayLayout.GroupByBox.Hidden = True
        Appearance3027.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3027.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3027.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3027.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepClassList.DisplayLayout.GroupByBox.PromptAppearance = Appearance3027
        Me.RepClassList.DisplayLayout.MaxColScrollRegions = 1
        Me.RepClassList.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3028.BackColor = System.Drawing.SystemColors.Window
        Appearance3028.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RepClassList.DisplayLayout.Override.ActiveCellAppearance = Appearance3028
        Appearance3029.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3029.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RepClassList.DisplayLayout.Override.ActiveRowAppearance = Appearance3029
        Me.RepClassList.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RepClassList.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RepClassList.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RepClassList.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance3030.BackColor = System.Drawing.SystemColors.Window
        Me.RepClassList.DisplayLayout.Override.CardAreaAppearance = Appearance3030
        Appearance3031.BorderColor = System.Drawing.Color.Silver
        Appearance3031.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RepClassList.DisplayLayout.Override.CellAppearance = Appearance3031
        Me.RepClassList.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.RepClassList.DisplayLayout.Override.CellPadding = 0
        Appearance3032.BackColor = System.Drawing.SystemColors.Control
        Appearance3032.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3032.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3032.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3032.BorderColor = System.Drawing.SystemColors.Window
        Me.RepClassList.DisplayLayout.Override.GroupByRowAppearance = Appearance3032
        Appearance3033.TextHAlignAsString = "Left"
        Me.RepClassList.DisplayLayout.Override.HeaderAppearance = Appearance3033
        Me.RepClassList.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RepClassList.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3034.BackColor = System.Drawing.SystemColors.Window
        Appearance3034.BorderColor = System.Drawing.Color.Silver
        Me.RepClassList.DisplayLayout.Override.RowAppearance = Appearance3034
        Me.RepClassList.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance3035.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RepClassList.DisplayLayout.Override.TemplateAddRowAppearance = Appearance3035
        Me.RepClassList.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.RepClassList.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RepClassList.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RepClassList.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RepClassList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepClassList.Location = New System.Drawing.Point(56, 8)
        Me.RepClassList.Name = "RepClassList"
        Me.RepClassList.Size = New System.Drawing.Size(528, 256)
        Me.RepClassList.TabIndex = 18
        Me.RepClassList.Text = "Class List"
        '
        'CostumeList
        '
        Me.CostumeList.Controls.Add(Me.CostumeLabelSort)
        Me.CostumeList.Controls.Add(Me.RepCostumeList)
        Me.CostumeList.Location = New System.Drawing.Point(4, 5)
        Me.CostumeList.Name = "CostumeList"
        Me.CostumeList.Padding = New System.Windows.Forms.Padding(3)
        Me.CostumeList.Size = New System.Drawing.Size(752, 271)
        Me.CostumeList.TabIndex = 1
        Me.CostumeList.UseVisualStyleBackColor = True
        '
        'CostumeLabelSort
        '
        Me.CostumeLabelSort.FormattingEnabled = True
        Me.CostumeLabelSort.Items.AddRange(New Object() {"Sort Label by Student", "Sort Label by Class"})
        Me.CostumeLabelSort.Location = New System.Drawing.Point(360, 240)
        Me.CostumeLabelSort.Name = "CostumeLabelSort"
        Me.CostumeLabelSort.Size = New System.Drawing.Size(248, 24)
        Me.CostumeLabelSort.TabIndex = 2
        '
        'RepCostumeList
        '
        Me.RepCostumeList.DataSource = Me.POReportBindingSource
        Appearance3036.BackColor = System.Drawing.SystemColors.Window
        Appearance3036.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RepCostumeList.DisplayLayout.Appearance = Appearance3036
        Me.RepCostumeList.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn786.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn786.Header.VisiblePosition = 4
        UltraGridColumn786.Hidden = True
        UltraGridColumn787.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn787.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3037.TextHAlignAsString = "Center"
        UltraGridColumn787.Header.Appearance = Appearance3037
        UltraGridColumn787.Header.Caption = "Vendor Name"
        UltraGridColumn787.Header.VisiblePosition = 2
        UltraGridColumn787.Width = 176
        UltraGridColumn788.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn788.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3038.TextHAlignAsString = "Center"
        UltraGridColumn788.Header.Appearance = Appearance3038
        UltraGridColumn788.Header.VisiblePosition = 0
        UltraGridColumn788.Hidden = True
        UltraGridColumn789.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn789.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3039.TextHAlignAsString = "Center"
        UltraGridColumn789.Header.Appearance = Appearance3039
        UltraGridColumn789.Header.Caption = "Costume Name"
        UltraGridColumn789.Header.VisiblePosition = 1
        UltraGridColumn789.Width = 176
        UltraGridColumn790.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn790.Header.VisiblePosition = 5
        UltraGridColumn790.Hidden = True
        UltraGridColumn790.Width = 48
        UltraGridColumn791.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn791.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3040.TextHAlignAsString = "Center"
        UltraGridColumn791.Header.Appearance = Appearance3040
        UltraGridColumn791.Header.VisiblePosition = 3
        UltraGridColumn791.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn791.Width = 128
        Appearance3041.TextHAlignAsString = "Right"
        UltraGridColumn792.CellAppearance = Appearance3041
        UltraGridColumn792.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance3042.TextHAlignAsString = "Center"
        UltraGridColumn792.Header.Appearance = Appearance3042
        UltraGridColumn792.Header.VisiblePosition = 6
        UltraGridColumn792.Hidden = True
        UltraGridColumn792.Width = 88
        UltraGridColumn793.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn793.Header.VisiblePosition = 7
        UltraGridColumn793.Hidden = True
        UltraGridBand42.Columns.AddRange(New Object() {UltraGridColumn786, UltraGridColumn787, UltraGridColumn788, UltraGridColumn789, UltraGridColumn790, UltraGridColumn791, UltraGridColumn792, UltraGridColumn793})
        UltraGridBand42.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand42.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand42.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.RepCostumeList.DisplayLayout.BandsSerializer.Add(UltraGridBand42)
        Me.RepCostumeList.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepCostumeList.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.RepCostumeList.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3043.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3043.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3043.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3043.BorderColor = System.Drawing.SystemColors.Window
        Me.RepCostumeList.DisplayLayout.GroupByBox.Appearance = Appearance3043
        Appearance3044.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepCostumeList.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3044
        Me.RepCostumeList.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepCostumeList.DisplayLayout.GroupByBox.Hidden = True
        Appearance3045.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3045.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3045.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3045.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepCostumeList.DisplayLayout.GroupByBox.PromptAppearance = Appearance3045
        Me.RepCostumeList.DisplayLayout.MaxColScrollRegions = 1
        Me.RepCostumeList.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3046.BackColor = System.Drawing.SystemColors.Window
        Appearance3046.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RepCostumeList.DisplayLayout.Override.ActiveCellAppearance = Appearance3046
        Appearance3047.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3047.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RepCostumeList.DisplayLayout.Override.ActiveRowAppearance = Appearance3047
        Me.RepCostumeList.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RepCostumeList.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RepCostumeList.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RepCostumeList.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance3048.BackColor = System.Drawing.SystemColors.Window
        Me.RepCostumeList.DisplayLayout.Override.CardAreaAppearance = Appearance3048
        Appearance3049.BorderColor = System.Drawing.Color.Silver
        Appearance3049.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RepCostumeList.DisplayLayout.Override.CellAppearance = Appearance3049
        Me.RepCostumeList.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.RepCostumeList.DisplayLayout.Override.CellPadding = 0
        Appearance3050.BackColor = System.Drawing.SystemColors.Control
        Appearance3050.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3050.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3050.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3050.BorderColor = System.Drawing.SystemColors.Window
        Me.RepCostumeList.DisplayLayout.Override.GroupByRowAppearance = Appearance3050
        Appearance3051.TextHAlignAsString = "Left"
        Me.RepCostumeList.DisplayLayout.Override.HeaderAppearance = Appearance3051
        Me.RepCostumeList.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.RepCostumeList.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3052.BackColor = System.Drawing.SystemColors.Window
        Appearance3052.BorderColor = System.Drawing.Color.Silver
        Me.RepCostumeList.DisplayLayout.Override.RowAppearance = Appearance3052
        Me.RepCostumeList.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.True
        Me.RepCostumeList.DisplayLayout.Override.RowSelectorWidth = 20
        Appearance3053.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RepCostumeList.DisplayLayout.Override.TemplateAddRowAppearance = Appearance3053
        Me.RepCostumeList.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.RepCostumeList.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RepCostumeList.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RepCostumeList.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.RepCostumeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepCostumeList.Location = New System.Drawing.Point(128, 8)
        Me.RepCostumeList.Name = "RepCostumeList"
        Me.RepCostumeList.Size = New System.Drawing.Size(504, 232)
        Me.RepCostumeList.TabIndex = 1
        Me.RepCostumeList.Text = "Costume List"
        '
        'VendorList
        '
        Me.VendorList.Controls.Add(Me.RepVendorGrid)
        Me.VendorList.Location = New System.Drawing.Point(4, 5)
        Me.VendorList.Name = "VendorList"
        Me.VendorList.Size = New System.Drawing.Size(752, 271)
        Me.VendorList.TabIndex = 2
        Me.VendorList.UseVisualStyleBackColor = True
        '
        'RepVendorGrid
        '
        Me.RepVendorGrid.DataSource = Me.POVendorsBindingSource
        Appearance3054.BackColor = System.Drawing.SystemColors.Window
        Appearance3054.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.RepVendorGrid.DisplayLayout.Appearance = Appearance3054
        Me.RepVendorGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn794.Header.VisiblePosition = 0
        UltraGridColumn794.Hidden = True
        UltraGridColumn794.Width = 40
        UltraGridColumn795.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3055.TextHAlignAsString = "Center"
        UltraGridColumn795.Header.Appearance = Appearance3055
        UltraGridColumn795.Header.VisiblePosition = 1
        UltraGridColumn795.Hidden = True
        UltraGridColumn795.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn795.Width = 64
        UltraGridColumn796.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3056.TextHAlignAsString = "Center"
        UltraGridColumn796.Header.Appearance = Appearance3056
        UltraGridColumn796.Header.Caption = "Vendor Name"
        UltraGridColumn796.Header.VisiblePosition = 2
        UltraGridColumn796.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(207, 0)
        UltraGridColumn796.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn796.Width = 200
        UltraGridColumn797.Header.VisiblePosition = 3
        UltraGridColumn797.Hidden = True
        UltraGridColumn797.Width = 64
        UltraGridColumn798.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3057.TextHAlignAsString = "Right"
        UltraGridColumn798.CellAppearance = Appearance3057
        Appearance3058.TextHAlignAsString = "Center"
        UltraGridColumn798.Header.Appearance = Appearance3058
        UltraGridColumn798.Header.Caption = "Ordered Date"
        UltraGridColumn798.Header.VisiblePosition = 4
        UltraGridColumn798.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(100, 0)
        UltraGridColumn798.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn798.Width = 88
        UltraGridColumn799.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn799.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3059.TextHAlignAsString = "Center"
        UltraGridColumn799.CellButtonAppearance = Appearance3059
        UltraGridColumn799.Header.Caption = ""
        UltraGridColumn799.Header.VisiblePosition = 5
        UltraGridColumn799.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn799.NullText = "Mark as Ordered"
        UltraGridColumn799.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(106, 0)
        UltraGridColumn799.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn799.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn799.Width = 80
        UltraGridBand43.Columns.AddRange(New Object() {UltraGridColumn794, UltraGridColumn795, UltraGridColumn796, UltraGridColumn797, UltraGridColumn798, UltraGridColumn799})
        UltraGridBand43.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.None
        UltraGridBand43.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand43.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.RepVendorGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand43)
        Me.RepVendorGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepVendorGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.RepVendorGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance3060.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3060.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3060.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3060.BorderColor = System.Drawing.SystemColors.Window
        Me.RepVendorGrid.DisplayLayout.GroupByBox.Appearance = Appearance3060
        Appearance3061.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepVendorGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3061
        Me.RepVendorGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RepVendorGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance3062.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3062.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3062.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3062.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RepVendorGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance3062
        Me.RepVendorGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.RepVendorGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3063.BackColor = System.Drawing.SystemColors.Window
        Appearance3063.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RepVendorGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance3063
        Appearance3064.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3064.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.RepVendorGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance3064
        Me.RepVendorGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.RepVendorGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.RepVendorGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.RepVendorGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance3065.BackColor = System.Drawing.SystemColors.Window
        Me.RepVendorGrid.DisplayLayout.Override.CardAreaAppearance = Appearance3065
        Appearance3066.BorderColor = System.Drawing.Color.Silver
        Appearance3066.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.RepVendorGrid.DisplayLayout.Override.CellAppearance = Appearance3066
        Me.RepVendorGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.RepVendorGrid.DisplayLayout.Override.CellPadding = 0
        Appearance3067.BackColor = System.Drawing.SystemColors.Control
        Appearance3067.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3067.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3067.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3067.BorderColor = System.Drawing.SystemColors.Window
        Me.RepVendorGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance3067
        Appearance3068.TextHAlignAsString = "Left"
        Me.RepVendorGrid.DisplayLayout.Override.HeaderAppearance = Appearance3068
        Me.RepVendorGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.RepVendorGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance3069.BackColor = System.Drawing.SystemColors.Window
        Appearance3069.BorderColor = System.Drawing.Color.Silver
        Me.RepVendorGrid.DisplayLayout.Override.RowAppearance = Appearance3069
        Me.RepVendorGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance3070.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RepVendorGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance3070
        Me.RepVendorGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.RepVendorGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.RepVendorGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.RepVendorGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepVendorGrid.Location = New System.Drawing.Point(136, 8)
        Me.RepVendorGrid.Name = "RepVendorGrid"
        Me.RepVendorGrid.Size = New System.Drawing.Size(480, 240)
        Me.RepVendorGrid.TabIndex = 0
        Me.RepVendorGrid.Text = "Costume Vendors"
        '
        'POVendorsBindingSource
        '
        Me.POVendorsBindingSource.DataMember = "POVendors"
        Me.POVendorsBindingSource.DataSource = Me.DB_Costume
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(688, 536)
        Me.btnMainMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 26)
        Me.btnMainMenu.TabIndex = 1
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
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
        'ClassesTableAdapter
        '
        Me.ClassesTableAdapter.ClearBeforeFill = True
        '
        'ClMeasurementsTableAdapter
        '
        Me.ClMeasurementsTableAdapter.ClearBeforeFill = True
        '
        'VendorListTableAdapter
        '
        Me.VendorListTableAdapter.ClearBeforeFill = True
        '
        'CostumeTableAdapter
        '
        Me.CostumeTableAdapter.ClearBeforeFill = True
        '
        'ClassCostumeTableAdapter
        '
        Me.ClassCostumeTableAdapter.ClearBeforeFill = True
        '
        'POReportTableAdapter
        '
        Me.POReportTableAdapter.ClearBeforeFill = True
        '
        'POStudentsTableAdapter
        '
        Me.POStudentsTableAdapter.ClearBeforeFill = True
        '
        'POVendorsTableAdapter
        '
        Me.POVendorsTableAdapter.ClearBeforeFill = True
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_Costume
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'ClCostumeBindingSource
        '
        Me.ClCostumeBindingSource.DataMember = "ClCostume"
        Me.ClCostumeBindingSource.DataSource = Me.DB_Costume
        '
        'ClCostumeTableAdapter
        '
        Me.ClCostumeTableAdapter.ClearBeforeFill = True
        '
        'Costume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.CostumeTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Costume"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Costume"
        Me.CostumeTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.VendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.CostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostumeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Costume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CostumeFrame.ResumeLayout(False)
        Me.CostumeFrame.PerformLayout()
        CType(Me.CostumeVendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.ClFrame0.ResumeLayout(False)
        CType(Me.ClSortOpt0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MeasurementGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClMeasurementsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.ClFrame1.ResumeLayout(False)
        CType(Me.ClSortOpt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostumesAssignedGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassCostumeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.POStudentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POStudentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POCostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.PostTab.ResumeLayout(False)
        Me.PostCostume.ResumeLayout(False)
        CType(Me.PostCostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PostVendor.ResumeLayout(False)
        CType(Me.PostVendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PostClass.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ClSortOpt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.ReportTab.ResumeLayout(False)
        Me.CostumeLists.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CostumeListType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Measurements.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.MeasurementListType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Labels.ResumeLayout(False)
        Me.Labels.PerformLayout()
        CType(Me.LabelColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelRow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.CostumeLabelType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurchaseOrders.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PurchaseOrderType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportListTab.ResumeLayout(False)
        Me.ClassList.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.ClSortOptR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepClassList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CostumeList.ResumeLayout(False)
        CType(Me.RepCostumeList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VendorList.ResumeLayout(False)
        CType(Me.RepVendorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POVendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClCostumeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisplayPairs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ChgPairs", -1)
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PDate")
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TType")
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDesc")
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TID")
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAmt")
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax")
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pair", 0)
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DisplayPairs))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TTID = New System.Windows.Forms.Label()
        Me.TBal = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.Label()
        Me.TType = New System.Windows.Forms.Label()
        Me.TAmt = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.PairGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Total = New System.Windows.Forms.Label()
        Me.TDiff = New System.Windows.Forms.Label()
        Me.ChgPairsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Pairs = New SolsaDex.DB_Pairs()
        Me.ChgPairsTableAdapter = New SolsaDex.DB_PairsTableAdapters.ChgPairsTableAdapter()
        Me.PmtPairsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PmtPairsTableAdapter = New SolsaDex.DB_PairsTableAdapters.PmtPairsTableAdapter()
        CType(Me.PairGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChgPairsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Pairs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmtPairsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(136, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(352, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Amount"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(648, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 28)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(88, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label0
        '
        Me.Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label0.Location = New System.Drawing.Point(8, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(80, 24)
        Me.Label0.TabIndex = 0
        Me.Label0.Text = "Date"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(424, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Balance"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(496, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Trans No."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TTID
        '
        Me.TTID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TTID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TTID.Location = New System.Drawing.Point(496, 24)
        Me.TTID.Name = "TTID"
        Me.TTID.Size = New System.Drawing.Size(72, 24)
        Me.TTID.TabIndex = 11
        Me.TTID.Text = "Trans No."
        Me.TTID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBal
        '
        Me.TBal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TBal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TBal.Location = New System.Drawing.Point(424, 24)
        Me.TBal.Name = "TBal"
        Me.TBal.Size = New System.Drawing.Size(72, 24)
        Me.TBal.TabIndex = 10
        Me.TBal.Text = "Balance"
        Me.TBal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDate
        '
        Me.TDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TDate.Location = New System.Drawing.Point(8, 24)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(80, 24)
        Me.TDate.TabIndex = 6
        Me.TDate.Text = "Date"
        Me.TDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TType
        '
        Me.TType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TType.Location = New System.Drawing.Point(88, 24)
        Me.TType.Name = "TType"
        Me.TType.Size = New System.Drawing.Size(48, 24)
        Me.TType.TabIndex = 7
        Me.TType.Text = "Type"
        Me.TType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAmt
        '
        Me.TAmt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAmt.Location = New System.Drawing.Point(352, 24)
        Me.TAmt.Name = "TAmt"
        Me.TAmt.Size = New System.Drawing.Size(72, 24)
        Me.TAmt.TabIndex = 9
        Me.TAmt.Text = "Amount"
        Me.TAmt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDesc
        '
        Me.TDesc.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TDesc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TDesc.Location = New System.Drawing.Point(136, 24)
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(216, 24)
        Me.TDesc.TabIndex = 8
        Me.TDesc.Text = "Description"
        Me.TDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 212.0R
        Me.ReSize1.InitialHostContainerWidth = 730.0R
        Me.ReSize1.Tag = Nothing
        '
        'PairGrid
        '
        Me.PairGrid.DataSource = Me.ChgPairsBindingSource
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.PairGrid.DisplayLayout.Appearance = Appearance39
        Me.PairGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn61.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance74.TextHAlignAsString = "Right"
        UltraGridColumn61.CellAppearance = Appearance74
        UltraGridColumn61.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance142.TextHAlignAsString = "Center"
        UltraGridColumn61.Header.Appearance = Appearance142
        UltraGridColumn61.Header.Caption = "Pair Date"
        UltraGridColumn61.Header.VisiblePosition = 0
        UltraGridColumn61.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn61.Width = 76
        UltraGridColumn14.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance143.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance143
        UltraGridColumn14.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance144.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance144
        UltraGridColumn14.Header.Caption = "Type"
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn14.Width = 52
        UltraGridColumn151.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn151.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn151.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance161.TextHAlignAsString = "Center"
        UltraGridColumn151.Header.Appearance = Appearance161
        UltraGridColumn151.Header.Caption = "Description"
        UltraGridColumn151.Header.VisiblePosition = 2
        UltraGridColumn151.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn151.Width = 221
        UltraGridColumn17.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance128.TextHAlignAsString = "Right"
        UltraGridColumn17.CellAppearance = Appearance128
        UltraGridColumn17.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn17.Format = "#,##0.00"
        Appearance145.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance145
        UltraGridColumn17.Header.VisiblePosition = 3
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn17.Width = 72
        UltraGridColumn221.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn221.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance136.TextHAlignAsString = "Center"
        UltraGridColumn221.CellAppearance = Appearance136
        UltraGridColumn221.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance157.TextHAlignAsString = "Center"
        UltraGridColumn221.Header.Appearance = Appearance157
        UltraGridColumn221.Header.Caption = "Tran.No."
        UltraGridColumn221.Header.VisiblePosition = 5
        UltraGridColumn221.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn221.Width = 72
        UltraGridColumn22.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance156.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance156
        UltraGridColumn22.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn22.Format = "#,##0.00"
        Appearance135.TextHAlignAsString = "Center"
        UltraGridColumn22.Header.Appearance = Appearance135
        UltraGridColumn22.Header.Caption = "Applied"
        UltraGridColumn22.Header.VisiblePosition = 4
        UltraGridColumn22.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn22.Width = 72
        UltraGridColumn19.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance140.TextHAlignAsString = "Center"
        UltraGridColumn19.Header.Appearance = Appearance140
        UltraGridColumn19.Header.VisiblePosition = 7
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn19.Width = 40
        UltraGridColumn201.Header.VisiblePosition = 8
        UltraGridColumn201.Hidden = True
        UltraGridColumn201.Width = 62
        UltraGridColumn4.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance75
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance138.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance138
        UltraGridColumn4.Header.VisiblePosition = 6
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn4.Width = 48
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn61, UltraGridColumn14, UltraGridColumn151, UltraGridColumn17, UltraGridColumn221, UltraGridColumn22, UltraGridColumn19, UltraGridColumn201, UltraGridColumn4})
        UltraGridBand6.MaxRows = 6
        UltraGridBand6.SummaryFooterCaption = ""
        Me.PairGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.PairGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PairGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.PairGrid.DisplayLayout.DefaultSelectedBackColor = System.Drawing.Color.Azure
        Me.PairGrid.DisplayLayout.DefaultSelectedForeColor = System.Drawing.Color.Black
        Me.PairGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance51.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance51.BorderColor = System.Drawing.SystemColors.Window
        Me.PairGrid.DisplayLayout.GroupByBox.Appearance = Appearance51
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PairGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.PairGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.PairGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.PairGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.PairGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.PairGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PairGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance30.BackColor = System.Drawing.Color.Azure
        Appearance30.ForeColor = System.Drawing.Color.Black
        Me.PairGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.PairGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.PairGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.PairGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.PairGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Me.PairGrid.DisplayLayout.Override.CardAreaAppearance = Appearance26
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Appearance49.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.PairGrid.DisplayLayout.Override.CellAppearance = Appearance49
        Me.PairGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.PairGrid.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.PairGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        Appearance71.TextHAlignAsString = "Left"
        Me.PairGrid.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.PairGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.PairGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Me.PairGrid.DisplayLayout.Override.RowAppearance = Appearance40
        Me.PairGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PairGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.PairGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.PairGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.PairGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.PairGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.PairGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PairGrid.Location = New System.Drawing.Point(8, 48)
        Me.PairGrid.Name = "PairGrid"
        Me.PairGrid.Size = New System.Drawing.Size(632, 136)
        Me.PairGrid.TabIndex = 12
        Me.PairGrid.Text = "Account Transactions"
        '
        'Total
        '
        Me.Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Total.Location = New System.Drawing.Point(432, 184)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(72, 24)
        Me.Total.TabIndex = 13
        Me.Total.Text = "0.00"
        Me.Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TDiff
        '
        Me.TDiff.AutoSize = True
        Me.TDiff.BackColor = System.Drawing.Color.White
        Me.TDiff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TDiff.ForeColor = System.Drawing.Color.Red
        Me.TDiff.Location = New System.Drawing.Point(8, 184)
        Me.TDiff.Name = "TDiff"
        Me.TDiff.Size = New System.Drawing.Size(34, 18)
        Me.TDiff.TabIndex = 16
        Me.TDiff.Text = "0.00"
        Me.TDiff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TDiff.Visible = False
        '
        'ChgPairsBindingSource
        '
        Me.ChgPairsBindingSource.DataMember = "ChgPairs"
        Me.ChgPairsBindingSource.DataSource = Me.DB_Pairs
        '
        'DB_Pairs
        '
        Me.DB_Pairs.DataSetName = "DB_Pairs"
        Me.DB_Pairs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChgPairsTableAdapter
        '
        Me.ChgPairsTableAdapter.ClearBeforeFill = True
        '
        'PmtPairsBindingSource
        '
        Me.PmtPairsBindingSource.DataMember = "PmtPairs"
        Me.PmtPairsBindingSource.DataSource = Me.DB_Pairs
        '
        'PmtPairsTableAdapter
        '
        Me.PmtPairsTableAdapter.ClearBeforeFill = True
        '
        'DisplayPairs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(730, 212)
        Me.Controls.Add(Me.TDiff)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.PairGrid)
        Me.Controls.Add(Me.TTID)
        Me.Controls.Add(Me.TBal)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.TType)
        Me.Controls.Add(Me.TAmt)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DisplayPairs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Display Transaction Pairs"
        CType(Me.PairGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgPairsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Pairs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmtPairsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TTID As System.Windows.Forms.Label
    Friend WithEvents TBal As System.Windows.Forms.Label
    Friend WithEvents TDate As System.Windows.Forms.Label
    Friend WithEvents TType As System.Windows.Forms.Label
    Friend WithEvents TAmt As System.Windows.Forms.Label
    Friend WithEvents TDesc As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents PairGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_Pairs As SolsaDex.DB_Pairs
    Friend WithEvents ChgPairsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChgPairsTableAdapter As SolsaDex.DB_PairsTableAdapters.ChgPairsTableAdapter
    Friend WithEvents PmtPairsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmtPairsTableAdapter As SolsaDex.DB_PairsTableAdapters.PmtPairsTableAdapter
    Friend WithEvents Total As System.Windows.Forms.Label
    Friend WithEvents TDiff As System.Windows.Forms.Label
End Class

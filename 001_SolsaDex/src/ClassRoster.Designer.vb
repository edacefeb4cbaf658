<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassRoster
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
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand28 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ClRoster", -1)
        Dim UltraGridColumn527 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn528 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn529 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recital")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn530 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim UltraGridColumn531 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn532 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim UltraGridColumn533 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClRID")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn534 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuStatus", 0)
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn535 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Age", 1)
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassRoster))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.ClRosterGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Class = New SolsaDex.DB_Class()
        Me.ClRosterTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClRosterTableAdapter()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(304, 264)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(56, 26)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'ClRosterGrid
        '
        Me.ClRosterGrid.DataSource = Me.ClRosterBindingSource
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClRosterGrid.DisplayLayout.Appearance = Appearance67
        Me.ClRosterGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn527.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn527.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn527.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn527.Header.Appearance = Appearance58
        UltraGridColumn527.Header.Caption = "Student Name"
        UltraGridColumn527.Header.VisiblePosition = 2
        UltraGridColumn527.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn527.Width = 221
        UltraGridColumn528.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn528.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.Edit
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn528.Header.Appearance = Appearance59
        UltraGridColumn528.Header.VisiblePosition = 3
        UltraGridColumn528.Hidden = True
        UltraGridColumn528.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn528.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
        UltraGridColumn528.Width = 72
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn529.CellAppearance = Appearance60
        UltraGridColumn529.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance61.FontData.SizeInPoints = 9.0!
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn529.Header.Appearance = Appearance61
        UltraGridColumn529.Header.VisiblePosition = 6
        UltraGridColumn529.Hidden = True
        UltraGridColumn529.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn529.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn529.Width = 49
        UltraGridColumn530.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn530.Header.VisiblePosition = 7
        UltraGridColumn530.Hidden = True
        UltraGridColumn530.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn531.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn531.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn531.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn531.Header.Appearance = Appearance62
        UltraGridColumn531.Header.VisiblePosition = 0
        UltraGridColumn531.Hidden = True
        UltraGridColumn531.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn532.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn532.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn532.Header.VisiblePosition = 4
        UltraGridColumn532.Hidden = True
        UltraGridColumn532.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn533.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn533.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn533.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn533.Header.Appearance = Appearance63
        UltraGridColumn533.Header.VisiblePosition = 1
        UltraGridColumn533.Hidden = True
        UltraGridColumn533.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn534.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn534.CellAppearance = Appearance64
        UltraGridColumn534.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn534.Header.Appearance = Appearance65
        UltraGridColumn534.Header.Caption = "Status"
        UltraGridColumn534.Header.VisiblePosition = 5
        UltraGridColumn534.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn534.Width = 72
        UltraGridColumn535.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance66.TextHAlignAsString = "Right"
        UltraGridColumn535.CellAppearance = Appearance66
        UltraGridColumn535.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn535.Header.Appearance = Appearance68
        UltraGridColumn535.Header.VisiblePosition = 8
        UltraGridColumn535.Width = 64
        UltraGridBand28.Columns.AddRange(New Object() {UltraGridColumn527, UltraGridColumn528, UltraGridColumn529, UltraGridColumn530, UltraGridColumn531, UltraGridColumn532, UltraGridColumn533, UltraGridColumn534, UltraGridColumn535})
        Me.ClRosterGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand28)
        Me.ClRosterGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.ClRosterGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance69.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance69.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Appearance = Appearance69
        Appearance70.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance70
        Me.ClRosterGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ClRosterGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance71.BackColor2 = System.Drawing.SystemColors.Control
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance71.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ClRosterGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance71
        Me.ClRosterGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClRosterGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance72
        Appearance73.BackColor = System.Drawing.SystemColors.Highlight
        Appearance73.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ClRosterGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance73
        Me.ClRosterGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.ClRosterGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ClRosterGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.CardAreaAppearance = Appearance74
        Appearance75.BorderColor = System.Drawing.Color.Silver
        Appearance75.TextTrimming = Infragistics.Win.TextTrimming.Word
        Me.ClRosterGrid.DisplayLayout.Override.CellAppearance = Appearance75
        Me.ClRosterGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.ClRosterGrid.DisplayLayout.Override.CellPadding = 0
        Appearance76.BackColor = System.Drawing.SystemColors.Control
        Appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance76.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance76.BorderColor = System.Drawing.SystemColors.Window
        Me.ClRosterGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance76
        Appearance77.TextHAlignAsString = "Left"
        Me.ClRosterGrid.DisplayLayout.Override.HeaderAppearance = Appearance77
        Me.ClRosterGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ClRosterGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Appearance78.BorderColor = System.Drawing.Color.Silver
        Me.ClRosterGrid.DisplayLayout.Override.RowAppearance = Appearance78
        Me.ClRosterGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance79.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClRosterGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance79
        Me.ClRosterGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.ClRosterGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ClRosterGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ClRosterGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ClRosterGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClRosterGrid.Location = New System.Drawing.Point(0, 0)
        Me.ClRosterGrid.Name = "ClRosterGrid"
        Me.ClRosterGrid.Size = New System.Drawing.Size(376, 256)
        Me.ClRosterGrid.TabIndex = 40
        Me.ClRosterGrid.Text = "Class Roster"
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_Class
        '
        'DB_Class
        '
        Me.DB_Class.DataSetName = "DB_Class"
        Me.DB_Class.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 297.0R
        Me.ReSize1.InitialHostContainerWidth = 375.0R
        Me.ReSize1.Tag = Nothing
        '
        'ClassRoster
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(375, 297)
        Me.Controls.Add(Me.ClRosterGrid)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClassRoster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Class Roster"
        CType(Me.ClRosterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ClRosterGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_Class As SolsaDex.DB_Class
    Friend WithEvents ClRosterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterTableAdapter As SolsaDex.DB_ClassTableAdapters.ClRosterTableAdapter
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSAccount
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
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AStatus", 0)
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 1)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSAccount))
        Me.TotalAccounts = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AcctAll = New System.Windows.Forms.RadioButton()
        Me.AcctProspect = New System.Windows.Forms.RadioButton()
        Me.AcctActiveInactive = New System.Windows.Forms.RadioButton()
        Me.AcctInactive = New System.Windows.Forms.RadioButton()
        Me.AcctActive = New System.Windows.Forms.RadioButton()
        Me.AccountGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.AccountTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.AcctKeys = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalAccounts
        '
        Me.TotalAccounts.BackColor = System.Drawing.Color.White
        Me.TotalAccounts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalAccounts.Location = New System.Drawing.Point(272, 408)
        Me.TotalAccounts.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TotalAccounts.Name = "TotalAccounts"
        Me.TotalAccounts.Size = New System.Drawing.Size(144, 24)
        Me.TotalAccounts.TabIndex = 1
        Me.TotalAccounts.Text = "Total Accounts:: 0"
        Me.TotalAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AcctAll)
        Me.GroupBox2.Controls.Add(Me.AcctProspect)
        Me.GroupBox2.Controls.Add(Me.AcctActiveInactive)
        Me.GroupBox2.Controls.Add(Me.AcctInactive)
        Me.GroupBox2.Controls.Add(Me.AcctActive)
        Me.GroupBox2.Location = New System.Drawing.Point(448, 8)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(168, 182)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Account Select"
        '
        'AcctAll
        '
        Me.AcctAll.Location = New System.Drawing.Point(11, 148)
        Me.AcctAll.Margin = New System.Windows.Forms.Padding(4)
        Me.AcctAll.Name = "AcctAll"
        Me.AcctAll.Size = New System.Drawing.Size(144, 24)
        Me.AcctAll.TabIndex = 4
        Me.AcctAll.Text = "All Accounts"
        Me.AcctAll.UseVisualStyleBackColor = True
        '
        'AcctProspect
        '
        Me.AcctProspect.ForeColor = System.Drawing.Color.Purple
        Me.AcctProspect.Location = New System.Drawing.Point(11, 118)
        Me.AcctProspect.Margin = New System.Windows.Forms.Padding(4)
        Me.AcctProspect.Name = "AcctProspect"
        Me.AcctProspect.Size = New System.Drawing.Size(144, 24)
        Me.AcctProspect.TabIndex = 3
        Me.AcctProspect.Text = "Prospect"
        Me.AcctProspect.UseMnemonic = False
        Me.AcctProspect.UseVisualStyleBackColor = True
        '
        'AcctActiveInactive
        '
        Me.AcctActiveInactive.ForeColor = System.Drawing.Color.Black
        Me.AcctActiveInactive.Location = New System.Drawing.Point(11, 89)
        Me.AcctActiveInactive.Margin = New System.Windows.Forms.Padding(4)
        Me.AcctActiveInactive.Name = "AcctActiveInactive"
        Me.AcctActiveInactive.Size = New System.Drawing.Size(144, 24)
        Me.AcctActiveInactive.TabIndex = 2
        Me.AcctActiveInactive.Text = "Active & Inactive"
        Me.AcctActiveInactive.UseMnemonic = False
        Me.AcctActiveInactive.UseVisualStyleBackColor = True
        '
        'AcctInactive
        '
        Me.AcctInactive.ForeColor = System.Drawing.Color.Red
        Me.AcctInactive.Location = New System.Drawing.Point(11, 59)
        Me.AcctInactive.Margin = New System.Windows.Forms.Padding(4)
        Me.AcctInactive.Name = "AcctInactive"
        Me.AcctInactive.Size = New System.Drawing.Size(144, 24)
        Me.AcctInactive.TabIndex = 1
        Me.AcctInactive.Text = "Inactive"
        Me.AcctInactive.UseMnemonic = False
        Me.AcctInactive.UseVisualStyleBackColor = True
        '
        'AcctActive
        '
        Me.AcctActive.Checked = True
        Me.AcctActive.ForeColor = System.Drawing.Color.Green
        Me.AcctActive.Location = New System.Drawing.Point(11, 30)
        Me.AcctActive.Margin = New System.Windows.Forms.Padding(4)
        Me.AcctActive.Name = "AcctActive"
        Me.AcctActive.Size = New System.Drawing.Size(144, 24)
        Me.AcctActive.TabIndex = 0
        Me.AcctActive.TabStop = True
        Me.AcctActive.Text = "Active"
        Me.AcctActive.UseMnemonic = False
        Me.AcctActive.UseVisualStyleBackColor = True
        '
        'AccountGrid
        '
        Me.AccountGrid.DataSource = Me.AccountBindingSource
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AccountGrid.DisplayLayout.Appearance = Appearance31
        Me.AccountGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn35.Header.Appearance = Appearance34
        UltraGridColumn35.Header.Caption = "Account Name"
        UltraGridColumn35.Header.VisiblePosition = 0
        UltraGridColumn35.Width = 197
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn36.CellAppearance = Appearance35
        UltraGridColumn36.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn36.Header.Appearance = Appearance15
        UltraGridColumn36.Header.Caption = "Acct No"
        UltraGridColumn36.Header.VisiblePosition = 1
        UltraGridColumn36.Width = 77
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance36.TextHAlignAsString = "Right"
        UltraGridColumn37.CellAppearance = Appearance36
        UltraGridColumn37.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn37.Header.Appearance = Appearance16
        UltraGridColumn37.Header.VisiblePosition = 2
        UltraGridColumn37.Hidden = True
        UltraGridColumn37.Width = 100
        UltraGridColumn38.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn38.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn38.Header.Appearance = Appearance17
        UltraGridColumn38.Header.VisiblePosition = 3
        UltraGridColumn38.Hidden = True
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn39.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance18
        UltraGridColumn39.Header.VisiblePosition = 6
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn40.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance19
        UltraGridColumn40.Header.VisiblePosition = 8
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn41.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn41.Header.VisiblePosition = 7
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn42.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn42.Header.VisiblePosition = 9
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance20.TextHAlignAsString = "Center"
        UltraGridColumn43.CellAppearance = Appearance20
        UltraGridColumn43.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance21.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance21
        UltraGridColumn43.Header.Caption = "Status"
        UltraGridColumn43.Header.VisiblePosition = 4
        UltraGridColumn43.Width = 76
        UltraGridColumn44.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance22.TextHAlignAsString = "Center"
        UltraGridColumn44.CellAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn44.CellButtonAppearance = Appearance23
        UltraGridColumn44.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance24.TextHAlignAsString = "Center"
        UltraGridColumn44.Header.Appearance = Appearance24
        UltraGridColumn44.Header.Caption = ""
        UltraGridColumn44.Header.VisiblePosition = 5
        UltraGridColumn44.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn44.NullText = "Select"
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn44.Width = 60
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44})
        Me.AccountGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.AccountGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AccountGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance39.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.GroupByBox.Appearance = Appearance39
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance40
        Me.AccountGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AccountGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance37.BackColor2 = System.Drawing.SystemColors.Control
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AccountGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance37
        Me.AccountGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AccountGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AccountGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance41
        Appearance2.BackColor = System.Drawing.SystemColors.Highlight
        Appearance2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AccountGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance2
        Me.AccountGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.AccountGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.AccountGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AccountGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance1.BorderColor = System.Drawing.Color.Silver
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AccountGrid.DisplayLayout.Override.CellAppearance = Appearance1
        Me.AccountGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AccountGrid.DisplayLayout.Override.CellPadding = 0
        Appearance38.BackColor = System.Drawing.SystemColors.Control
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.AccountGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance38
        Appearance14.TextHAlignAsString = "Left"
        Me.AccountGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.AccountGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AccountGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.Color.Silver
        Me.AccountGrid.DisplayLayout.Override.RowAppearance = Appearance4
        Me.AccountGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AccountGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance6
        Me.AccountGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AccountGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AccountGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AccountGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AccountGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountGrid.Location = New System.Drawing.Point(11, 10)
        Me.AccountGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.AccountGrid.Name = "AccountGrid"
        Me.AccountGrid.Size = New System.Drawing.Size(429, 398)
        Me.AccountGrid.TabIndex = 0
        Me.AccountGrid.Text = "Account List"
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.Location = New System.Drawing.Point(448, 408)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.Location = New System.Drawing.Point(536, 408)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 27)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 442.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'AcctKeys
        '
        Me.AcctKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AcctKeys.Location = New System.Drawing.Point(16, 408)
        Me.AcctKeys.Name = "AcctKeys"
        Me.AcctKeys.Size = New System.Drawing.Size(88, 24)
        Me.AcctKeys.TabIndex = 6
        Me.AcctKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POSAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.AcctKeys)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TotalAccounts)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.AccountGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "POSAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Customer"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalAccounts As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AcctAll As System.Windows.Forms.RadioButton
    Friend WithEvents AcctProspect As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActiveInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActive As System.Windows.Forms.RadioButton
    Friend WithEvents AccountGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents AcctKeys As System.Windows.Forms.Label
End Class

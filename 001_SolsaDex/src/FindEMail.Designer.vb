<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindEMail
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Student", -1)
        Dim StudentColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuID")
        Dim StudentColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("StuName")
        Dim StudentColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim StudentColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim StudentColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim StudentColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim StudentColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim StudentColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim StudentColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName")
        Dim StudentColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoTo", 0)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Account", -1)
        Dim AccountColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AccountColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim AccountColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim AccountColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim AccountColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReg")
        Dim AccountColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim AccountColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FName")
        Dim AccountColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LName")
        Dim AccountColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoTo", 0)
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
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FindEMail))
        Me.StuGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.AcctGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.AccountTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter()
        Me.StudentTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter()
        Me.EKeys = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        CType(Me.StuGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StuGrid
        '
        Me.StuGrid.DataSource = Me.StudentBindingSource
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.StuGrid.DisplayLayout.Appearance = Appearance16
        Me.StuGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        StudentColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn1.Header.VisiblePosition = 3
        StudentColumn1.Hidden = True
        StudentColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StudentColumn1.Width = 33
        StudentColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn2.Header.Caption = "Student Name"
        StudentColumn2.Header.VisiblePosition = 2
        StudentColumn2.Width = 130
        StudentColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn3.Header.VisiblePosition = 5
        StudentColumn3.Hidden = True
        StudentColumn3.Width = 42
        StudentColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn4.Header.VisiblePosition = 4
        StudentColumn4.Hidden = True
        StudentColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StudentColumn4.Width = 35
        StudentColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn5.Header.VisiblePosition = 6
        StudentColumn5.Hidden = True
        StudentColumn5.Width = 27
        StudentColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn6.Header.VisiblePosition = 7
        StudentColumn6.Hidden = True
        StudentColumn6.Width = 40
        StudentColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn7.Header.VisiblePosition = 1
        StudentColumn7.Width = 130
        StudentColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        StudentColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn8.Header.VisiblePosition = 8
        StudentColumn8.Hidden = True
        StudentColumn8.Width = 40
        StudentColumn9.Header.VisiblePosition = 9
        StudentColumn9.Hidden = True
        StudentColumn9.Width = 86
        StudentColumn10.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        StudentColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance6.TextHAlignAsString = "Center"
        StudentColumn10.CellAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Center"
        StudentColumn10.CellButtonAppearance = Appearance7
        StudentColumn10.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        StudentColumn10.DataType = GetType(Boolean)
        StudentColumn10.Header.Caption = ""
        StudentColumn10.Header.VisiblePosition = 0
        StudentColumn10.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        StudentColumn10.NullText = "View"
        StudentColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        StudentColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        StudentColumn10.Width = 57
        Band1.Columns.AddRange(New Object() {StudentColumn1, StudentColumn2, StudentColumn3, StudentColumn4, StudentColumn5, StudentColumn6, StudentColumn7, StudentColumn8, StudentColumn9, StudentColumn10})
        Band1.MaxRows = 6
        Me.StuGrid.DisplayLayout.BandsSerializer.Add(Band1)
        Me.StuGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.StuGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.GroupByBox.Appearance = Appearance8
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.StuGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StuGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance10.BackColor2 = System.Drawing.SystemColors.Control
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.StuGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
        Me.StuGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.StuGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StuGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.SystemColors.Highlight
        Appearance12.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.StuGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.StuGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.StuGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.StuGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.StuGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.StuGrid.DisplayLayout.Override.CellAppearance = Appearance14
        Me.StuGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.StuGrid.DisplayLayout.Override.CellPadding = 0
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.StuGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        Appearance17.TextHAlignAsString = "Left"
        Me.StuGrid.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.StuGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.StuGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.StuGrid.DisplayLayout.Override.RowAppearance = Appearance18
        Me.StuGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.StuGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.StuGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.StuGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.StuGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.StuGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.StuGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StuGrid.Location = New System.Drawing.Point(0, 8)
        Me.StuGrid.Name = "StuGrid"
        Me.StuGrid.Size = New System.Drawing.Size(336, 392)
        Me.StuGrid.TabIndex = 1
        Me.StuGrid.Text = "All Students"
        Me.StuGrid.Visible = False
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcctGrid
        '
        Me.AcctGrid.DataSource = Me.AccountBindingSource
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctGrid.DisplayLayout.Appearance = Appearance45
        Me.AcctGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        AccountColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance20.TextHAlignAsString = "Center"
        AccountColumn1.Header.Appearance = Appearance20
        AccountColumn1.Header.Caption = "Account Name"
        AccountColumn1.Header.VisiblePosition = 2
        AccountColumn1.Width = 130
        AccountColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn2.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn2.Header.VisiblePosition = 3
        AccountColumn2.Hidden = True
        AccountColumn2.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AccountColumn2.Width = 35
        AccountColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn3.Header.VisiblePosition = 4
        AccountColumn3.Hidden = True
        AccountColumn3.Width = 45
        AccountColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn4.Header.VisiblePosition = 5
        AccountColumn4.Hidden = True
        AccountColumn4.Width = 26
        AccountColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn5.Header.VisiblePosition = 6
        AccountColumn5.Hidden = True
        AccountColumn5.Width = 40
        AccountColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn6.Header.VisiblePosition = 1
        AccountColumn6.Width = 130
        AccountColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn7.Header.VisiblePosition = 8
        AccountColumn7.Hidden = True
        AccountColumn7.Width = 48
        AccountColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AccountColumn8.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn8.Header.VisiblePosition = 7
        AccountColumn8.Hidden = True
        AccountColumn8.Width = 48
        AccountColumn9.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        AccountColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance25.TextHAlignAsString = "Center"
        AccountColumn9.CellAppearance = Appearance25
        Appearance26.TextHAlignAsString = "Center"
        AccountColumn9.CellButtonAppearance = Appearance26
        AccountColumn9.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        AccountColumn9.DataType = GetType(Boolean)
        AccountColumn9.Header.Caption = ""
        AccountColumn9.Header.VisiblePosition = 0
        AccountColumn9.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        AccountColumn9.NullText = "View"
        AccountColumn9.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        AccountColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        AccountColumn9.Width = 57
        Band2.Columns.AddRange(New Object() {AccountColumn1, AccountColumn2, AccountColumn3, AccountColumn4, AccountColumn5, AccountColumn6, AccountColumn7, AccountColumn8, AccountColumn9})
        Band2.MaxRows = 6
        Me.AcctGrid.DisplayLayout.BandsSerializer.Add(Band2)
        Me.AcctGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.GroupByBox.Appearance = Appearance27
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.AcctGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.AcctGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.SystemColors.Highlight
        Appearance31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.AcctGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AcctGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctGrid.DisplayLayout.Override.CellAppearance = Appearance33
        Me.AcctGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AcctGrid.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance36.TextHAlignAsString = "Left"
        Me.AcctGrid.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.AcctGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.AcctGrid.DisplayLayout.Override.RowAppearance = Appearance24
        Me.AcctGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.AcctGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AcctGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctGrid.Location = New System.Drawing.Point(0, 8)
        Me.AcctGrid.Name = "AcctGrid"
        Me.AcctGrid.Size = New System.Drawing.Size(336, 392)
        Me.AcctGrid.TabIndex = 2
        Me.AcctGrid.Text = "All Accounts"
        Me.AcctGrid.Visible = False
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.DB_MainMenu
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(256, 408)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'EKeys
        '
        Me.EKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EKeys.Location = New System.Drawing.Point(56, 400)
        Me.EKeys.Name = "EKeys"
        Me.EKeys.Size = New System.Drawing.Size(72, 24)
        Me.EKeys.TabIndex = 4
        Me.EKeys.Text = "EKeys"
        Me.EKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 442.0R
        Me.ReSize1.InitialHostContainerWidth = 336.0R
        Me.ReSize1.Tag = Nothing
        '
        'FindEMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 442)
        Me.Controls.Add(Me.EKeys)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.StuGrid)
        Me.Controls.Add(Me.AcctGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FindEMail"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find EMail"
        CType(Me.StuGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StuGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AcctGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As SolsaDex.DB_MainMenuTableAdapters.AccountTableAdapter
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter
    Friend WithEvents EKeys As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
End Class

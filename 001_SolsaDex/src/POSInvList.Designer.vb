<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSInvList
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
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PInvList", -1)
        Dim InvoiceID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvoiceID", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AcctName As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctName")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InvDate As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvDate")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim InvTotal As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InvTotal")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AcctID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AcctID")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Select_Column As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSInvList))
        Me.TotalInvoices = New System.Windows.Forms.Label
        Me.InvoiceGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.PInvListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_POS = New SolsaDex.DB_POS
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.PInvListTableAdapter = New SolsaDex.DB_POSTableAdapters.PInvListTableAdapter
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PInvListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalInvoices
        '
        Me.TotalInvoices.BackColor = System.Drawing.Color.White
        Me.TotalInvoices.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalInvoices.Location = New System.Drawing.Point(240, 376)
        Me.TotalInvoices.Name = "TotalInvoices"
        Me.TotalInvoices.Size = New System.Drawing.Size(160, 24)
        Me.TotalInvoices.TabIndex = 1
        Me.TotalInvoices.Text = "Total Invoices: 0"
        Me.TotalInvoices.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.DataSource = Me.PInvListBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.InvoiceGrid.DisplayLayout.Appearance = Appearance1
        Me.InvoiceGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        InvoiceID.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        InvoiceID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        InvoiceID.CellAppearance = Appearance2
        InvoiceID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        InvoiceID.Format = "000000"
        Appearance3.TextHAlignAsString = "Center"
        InvoiceID.Header.Appearance = Appearance3
        InvoiceID.Header.Caption = "Inv. No."
        InvoiceID.Header.VisiblePosition = 0
        InvoiceID.Width = 80
        AcctName.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        AcctName.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctName.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance4.TextHAlignAsString = "Center"
        AcctName.Header.Appearance = Appearance4
        AcctName.Header.Caption = "Customer"
        AcctName.Header.VisiblePosition = 1
        AcctName.Width = 166
        InvDate.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Right"
        InvDate.CellAppearance = Appearance5
        InvDate.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance6.TextHAlignAsString = "Center"
        InvDate.Header.Appearance = Appearance6
        InvDate.Header.Caption = "Date"
        InvDate.Header.VisiblePosition = 2
        InvDate.Width = 93
        InvTotal.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        InvTotal.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Right"
        InvTotal.CellAppearance = Appearance7
        InvTotal.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        InvTotal.Format = "#,##0.00"
        Appearance8.TextHAlignAsString = "Center"
        InvTotal.Header.Appearance = Appearance8
        InvTotal.Header.Caption = "Amount"
        InvTotal.Header.VisiblePosition = 3
        InvTotal.Width = 77
        AcctID.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        AcctID.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        AcctID.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance9.TextHAlignAsString = "Center"
        AcctID.Header.Appearance = Appearance9
        AcctID.Header.VisiblePosition = 5
        AcctID.Hidden = True
        Select_Column.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Select_Column.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance10.TextHAlignAsString = "Center"
        Select_Column.CellAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Center"
        Select_Column.CellButtonAppearance = Appearance11
        Select_Column.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance12.TextHAlignAsString = "Center"
        Select_Column.Header.Appearance = Appearance12
        Select_Column.Header.Caption = ""
        Select_Column.Header.VisiblePosition = 4
        Select_Column.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        Select_Column.NullText = "Select"
        Select_Column.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        Select_Column.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Select_Column.Width = 69
        UltraGridBand1.Columns.AddRange(New Object() {InvoiceID, AcctName, InvDate, InvTotal, AcctID, Select_Column})
        Me.InvoiceGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.InvoiceGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InvoiceGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.InvoiceGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InvoiceGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance14
        Me.InvoiceGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.InvoiceGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance15.BackColor2 = System.Drawing.SystemColors.Control
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.InvoiceGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance15
        Me.InvoiceGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.InvoiceGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InvoiceGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.SystemColors.Highlight
        Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.InvoiceGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance17
        Me.InvoiceGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.InvoiceGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.InvoiceGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.InvoiceGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.Override.CardAreaAppearance = Appearance18
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.InvoiceGrid.DisplayLayout.Override.CellAppearance = Appearance19
        Me.InvoiceGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.InvoiceGrid.DisplayLayout.Override.CellPadding = 0
        Appearance20.BackColor = System.Drawing.SystemColors.Control
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.InvoiceGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance20
        Appearance21.TextHAlignAsString = "Left"
        Me.InvoiceGrid.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.InvoiceGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.InvoiceGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.InvoiceGrid.DisplayLayout.Override.RowAppearance = Appearance22
        Me.InvoiceGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.InvoiceGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.InvoiceGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.InvoiceGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.InvoiceGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.InvoiceGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.InvoiceGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceGrid.Location = New System.Drawing.Point(8, 8)
        Me.InvoiceGrid.Name = "InvoiceGrid"
        Me.InvoiceGrid.Size = New System.Drawing.Size(504, 368)
        Me.InvoiceGrid.TabIndex = 0
        Me.InvoiceGrid.Text = "POS Invoice List"
        '
        'PInvListBindingSource
        '
        Me.PInvListBindingSource.DataMember = "PInvList"
        Me.PInvListBindingSource.DataSource = Me.DB_POS
        '
        'DB_POS
        '
        Me.DB_POS.DataSetName = "DB_POS"
        Me.DB_POS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(432, 384)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = CType(Me, System.Windows.Forms.Control)
        Me.ReSize1.InitialHostContainerHeight = 418.0R
        Me.ReSize1.InitialHostContainerWidth = 518.0R
        Me.ReSize1.Tag = Nothing
        '
        'PInvListTableAdapter
        '
        Me.PInvListTableAdapter.ClearBeforeFill = True
        '
        'POSInvList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 418)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TotalInvoices)
        Me.Controls.Add(Me.InvoiceGrid)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "POSInvList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Invoice"
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PInvListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalInvoices As System.Windows.Forms.Label
    Friend WithEvents InvoiceGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DB_POS As SolsaDex.DB_POS
    Friend WithEvents PInvListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PInvListTableAdapter As SolsaDex.DB_POSTableAdapters.PInvListTableAdapter
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
End Class

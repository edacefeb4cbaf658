<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplyPayment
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AcctTrans", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDate")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GLNo")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ChkNo")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TDesc")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Amount")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Balance")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax1")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("STax2")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCRecNo")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POSTrans")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("POSInv")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TType")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TID")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCard")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CCDate")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EVOTransID")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RefNo", 0)
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Apply", 1)
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Split", 2)
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ApplyPayment))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.TAcctDate = New System.Windows.Forms.Label
        Me.TAcctBalance = New System.Windows.Forms.Label
        Me.TAcctStat = New System.Windows.Forms.Label
        Me.TAcctNo = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TAcctName = New System.Windows.Forms.Label
        Me.Labe52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.TransGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.AcctTransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Account = New SolsaDex.DB_Account
        Me.AcctTransTableAdapter = New SolsaDex.DB_AccountTableAdapters.AcctTransTableAdapter
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TBalance = New System.Windows.Forms.TextBox
        Me.TDate = New System.Windows.Forms.TextBox
        Me.TAmount = New System.Windows.Forms.TextBox
        Me.TChkNo = New System.Windows.Forms.TextBox
        Me.TDesc = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnAutoApply = New System.Windows.Forms.Button
        Me.btnEnterPayment = New System.Windows.Forms.Button
        CType(Me.TransGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctTransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 466
        Me.ReSize1.InitialHostContainerWidth = 784
        Me.ReSize1.Tag = Nothing
        '
        'TAcctDate
        '
        Me.TAcctDate.BackColor = System.Drawing.SystemColors.Control
        Me.TAcctDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAcctDate.Location = New System.Drawing.Point(664, 24)
        Me.TAcctDate.Name = "TAcctDate"
        Me.TAcctDate.Size = New System.Drawing.Size(96, 24)
        Me.TAcctDate.TabIndex = 9
        Me.TAcctDate.Text = "TAcctDate"
        Me.TAcctDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAcctBalance
        '
        Me.TAcctBalance.BackColor = System.Drawing.SystemColors.Control
        Me.TAcctBalance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAcctBalance.Location = New System.Drawing.Point(544, 24)
        Me.TAcctBalance.Name = "TAcctBalance"
        Me.TAcctBalance.Size = New System.Drawing.Size(112, 24)
        Me.TAcctBalance.TabIndex = 8
        Me.TAcctBalance.Text = "TAcctBalance"
        Me.TAcctBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TAcctStat
        '
        Me.TAcctStat.BackColor = System.Drawing.SystemColors.Control
        Me.TAcctStat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAcctStat.Location = New System.Drawing.Point(432, 24)
        Me.TAcctStat.Name = "TAcctStat"
        Me.TAcctStat.Size = New System.Drawing.Size(104, 24)
        Me.TAcctStat.TabIndex = 7
        Me.TAcctStat.Text = "TAcctStat"
        Me.TAcctStat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TAcctNo
        '
        Me.TAcctNo.BackColor = System.Drawing.SystemColors.Control
        Me.TAcctNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAcctNo.Location = New System.Drawing.Point(328, 24)
        Me.TAcctNo.Name = "TAcctNo"
        Me.TAcctNo.Size = New System.Drawing.Size(80, 24)
        Me.TAcctNo.TabIndex = 6
        Me.TAcctNo.Text = "TAcctNo"
        Me.TAcctNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(544, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(114, 17)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "Account Balance"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(432, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(103, 17)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Account Status"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(664, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(93, 17)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Account Date"
        '
        'TAcctName
        '
        Me.TAcctName.BackColor = System.Drawing.SystemColors.Control
        Me.TAcctName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TAcctName.Location = New System.Drawing.Point(24, 24)
        Me.TAcctName.Name = "TAcctName"
        Me.TAcctName.Size = New System.Drawing.Size(288, 24)
        Me.TAcctName.TabIndex = 5
        Me.TAcctName.Text = "TAcctName"
        Me.TAcctName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labe52
        '
        Me.Labe52.AutoSize = True
        Me.Labe52.Location = New System.Drawing.Point(328, 8)
        Me.Labe52.Name = "Labe52"
        Me.Labe52.Size = New System.Drawing.Size(81, 17)
        Me.Labe52.TabIndex = 1
        Me.Labe52.Text = "Account No"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(24, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 17)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Account Name"
        '
        'TransGrid
        '
        Me.TransGrid.DataSource = Me.AcctTransBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransGrid.DisplayLayout.Appearance = Appearance1
        Me.TransGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance7.TextHAlignAsString = "Right"
        UltraGridColumn10.CellAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn10.Header.Appearance = Appearance8
        UltraGridColumn10.Header.Caption = "Date"
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn10.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn10.Width = 81
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance55.TextHAlignAsString = "Center"
        UltraGridColumn14.Header.Appearance = Appearance55
        UltraGridColumn14.Header.VisiblePosition = 2
        UltraGridColumn14.Hidden = True
        UltraGridColumn14.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn14.Width = 14
        UltraGridColumn41.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance59.TextHAlignAsString = "Center"
        UltraGridColumn41.Header.Appearance = Appearance59
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn41.Width = 20
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn11.Header.Appearance = Appearance56
        UltraGridColumn11.Header.VisiblePosition = 5
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn11.Width = 20
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn15.Header.Appearance = Appearance9
        UltraGridColumn15.Header.Caption = "Description"
        UltraGridColumn15.Header.VisiblePosition = 6
        UltraGridColumn15.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn15.Width = 185
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance5
        UltraGridColumn13.Format = "#,##0.00"
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn13.Header.Appearance = Appearance2
        UltraGridColumn13.Header.VisiblePosition = 7
        UltraGridColumn13.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn13.Width = 72
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn16.CellAppearance = Appearance3
        UltraGridColumn16.Format = "#,##0.00"
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn16.Header.Appearance = Appearance17
        UltraGridColumn16.Header.VisiblePosition = 8
        UltraGridColumn16.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn16.Width = 72
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn25.Header.Appearance = Appearance18
        UltraGridColumn25.Header.VisiblePosition = 10
        UltraGridColumn25.Hidden = True
        UltraGridColumn25.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn27.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn27.Header.Appearance = Appearance19
        UltraGridColumn27.Header.VisiblePosition = 11
        UltraGridColumn27.Hidden = True
        UltraGridColumn27.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance33.TextHAlignAsString = "Right"
        UltraGridColumn33.CellAppearance = Appearance33
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance60
        UltraGridColumn33.Header.VisiblePosition = 12
        UltraGridColumn33.Hidden = True
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Width = 60
        UltraGridColumn39.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn39.Header.Appearance = Appearance61
        UltraGridColumn39.Header.VisiblePosition = 13
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn40.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn40.Header.Appearance = Appearance62
        UltraGridColumn40.Header.VisiblePosition = 14
        UltraGridColumn40.Hidden = True
        UltraGridColumn40.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance57.TextHAlignAsString = "Center"
        UltraGridColumn12.CellAppearance = Appearance57
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn12.Header.Appearance = Appearance58
        UltraGridColumn12.Header.Caption = "Type"
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn12.Width = 51
        UltraGridColumn43.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn43.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn43.CellAppearance = Appearance68
        Appearance66.TextHAlignAsString = "Right"
        UltraGridColumn43.CellButtonAppearance = Appearance66
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn43.Header.Appearance = Appearance63
        UltraGridColumn43.Header.Caption = "Tran.No."
        UltraGridColumn43.Header.VisiblePosition = 9
        UltraGridColumn43.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn43.Width = 64
        UltraGridColumn18.Header.VisiblePosition = 15
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 16
        UltraGridColumn19.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 17
        UltraGridColumn30.Hidden = True
        UltraGridColumn30.Width = 102
        UltraGridColumn52.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance53.FontData.SizeInPoints = 10.0!
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn52.CellAppearance = Appearance53
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn52.Header.Appearance = Appearance64
        UltraGridColumn52.Header.Caption = "Ref. No."
        UltraGridColumn52.Header.VisiblePosition = 3
        UltraGridColumn52.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn52.Width = 64
        UltraGridColumn44.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn44.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn44.CellButtonAppearance = Appearance65
        UltraGridColumn44.Header.Caption = ""
        UltraGridColumn44.Header.VisiblePosition = 18
        UltraGridColumn44.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn44.NullText = "Apply"
        UltraGridColumn44.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn44.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn44.Width = 64
        UltraGridColumn42.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn42.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance67.TextHAlignAsString = "Center"
        UltraGridColumn42.CellButtonAppearance = Appearance67
        UltraGridColumn42.Header.Caption = ""
        UltraGridColumn42.Header.VisiblePosition = 19
        UltraGridColumn42.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn42.NullText = "Split"
        UltraGridColumn42.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn42.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn42.Width = 64
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn14, UltraGridColumn41, UltraGridColumn11, UltraGridColumn15, UltraGridColumn13, UltraGridColumn16, UltraGridColumn25, UltraGridColumn27, UltraGridColumn33, UltraGridColumn39, UltraGridColumn40, UltraGridColumn12, UltraGridColumn43, UltraGridColumn18, UltraGridColumn19, UltraGridColumn30, UltraGridColumn52, UltraGridColumn44, UltraGridColumn42})
        UltraGridBand1.MaxRows = 6
        UltraGridBand1.SummaryFooterCaption = ""
        Me.TransGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.TransGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TransGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.TransGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance21.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.TransGrid.DisplayLayout.GroupByBox.Appearance = Appearance21
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TransGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance22
        Me.TransGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.TransGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance11.BackColor2 = System.Drawing.SystemColors.Control
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TransGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance11
        Me.TransGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.TransGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TransGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance16
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.TransGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.TransGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.TransGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.TransGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Me.TransGrid.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.TransGrid.DisplayLayout.Override.CellAppearance = Appearance10
        Me.TransGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.TransGrid.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.TransGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance13.TextHAlignAsString = "Left"
        Me.TransGrid.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.TransGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.TransGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.TransGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.TransGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TransGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.TransGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.TransGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.TransGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.TransGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.TransGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransGrid.Location = New System.Drawing.Point(24, 56)
        Me.TransGrid.Name = "TransGrid"
        Me.TransGrid.Size = New System.Drawing.Size(736, 264)
        Me.TransGrid.TabIndex = 10
        Me.TransGrid.TabStop = False
        Me.TransGrid.Text = "Open Charges"
        '
        'AcctTransBindingSource
        '
        Me.AcctTransBindingSource.DataMember = "AcctTrans"
        Me.AcctTransBindingSource.DataSource = Me.DB_Account
        '
        'DB_Account
        '
        Me.DB_Account.DataSetName = "DB_Account"
        Me.DB_Account.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcctTransTableAdapter
        '
        Me.AcctTransTableAdapter.ClearBeforeFill = True
        '
        'btnExit
        '
        Me.btnExit.AutoSize = True
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(688, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 27)
        Me.btnExit.TabIndex = 12
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TBalance)
        Me.GroupBox1.Controls.Add(Me.TDate)
        Me.GroupBox1.Controls.Add(Me.TAmount)
        Me.GroupBox1.Controls.Add(Me.TChkNo)
        Me.GroupBox1.Controls.Add(Me.TDesc)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(48, 344)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(680, 80)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment"
        '
        'TBalance
        '
        Me.TBalance.BackColor = System.Drawing.SystemColors.Window
        Me.TBalance.Location = New System.Drawing.Point(576, 48)
        Me.TBalance.MaxLength = 9
        Me.TBalance.Name = "TBalance"
        Me.TBalance.ReadOnly = True
        Me.TBalance.Size = New System.Drawing.Size(80, 23)
        Me.TBalance.TabIndex = 9
        Me.TBalance.TabStop = False
        Me.TBalance.Text = "0.00"
        Me.TBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TDate
        '
        Me.TDate.BackColor = System.Drawing.SystemColors.Window
        Me.TDate.Location = New System.Drawing.Point(16, 48)
        Me.TDate.MaxLength = 12
        Me.TDate.Name = "TDate"
        Me.TDate.ReadOnly = True
        Me.TDate.Size = New System.Drawing.Size(80, 23)
        Me.TDate.TabIndex = 5
        Me.TDate.TabStop = False
        '
        'TAmount
        '
        Me.TAmount.BackColor = System.Drawing.SystemColors.Window
        Me.TAmount.Location = New System.Drawing.Point(488, 48)
        Me.TAmount.MaxLength = 9
        Me.TAmount.Name = "TAmount"
        Me.TAmount.ReadOnly = True
        Me.TAmount.Size = New System.Drawing.Size(80, 23)
        Me.TAmount.TabIndex = 8
        Me.TAmount.TabStop = False
        Me.TAmount.Text = "0.00"
        Me.TAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TChkNo
        '
        Me.TChkNo.BackColor = System.Drawing.SystemColors.Window
        Me.TChkNo.Location = New System.Drawing.Point(104, 48)
        Me.TChkNo.MaxLength = 12
        Me.TChkNo.Name = "TChkNo"
        Me.TChkNo.ReadOnly = True
        Me.TChkNo.Size = New System.Drawing.Size(120, 23)
        Me.TChkNo.TabIndex = 6
        Me.TChkNo.TabStop = False
        '
        'TDesc
        '
        Me.TDesc.BackColor = System.Drawing.SystemColors.Window
        Me.TDesc.Location = New System.Drawing.Point(232, 48)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.ReadOnly = True
        Me.TDesc.Size = New System.Drawing.Size(248, 23)
        Me.TDesc.TabIndex = 7
        Me.TDesc.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(104, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Reference"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(576, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 17)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Balance"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(488, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Amount"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(232, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 17)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Description"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Date"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Location = New System.Drawing.Point(576, 432)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 27)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.Text = "Print Receipt"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnAutoApply
        '
        Me.btnAutoApply.AutoSize = True
        Me.btnAutoApply.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAutoApply.Location = New System.Drawing.Point(472, 432)
        Me.btnAutoApply.Name = "btnAutoApply"
        Me.btnAutoApply.Size = New System.Drawing.Size(96, 27)
        Me.btnAutoApply.TabIndex = 14
        Me.btnAutoApply.Text = "Auto Apply"
        Me.btnAutoApply.UseVisualStyleBackColor = False
        '
        'btnEnterPayment
        '
        Me.btnEnterPayment.AutoSize = True
        Me.btnEnterPayment.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEnterPayment.Location = New System.Drawing.Point(352, 432)
        Me.btnEnterPayment.Name = "btnEnterPayment"
        Me.btnEnterPayment.Size = New System.Drawing.Size(111, 27)
        Me.btnEnterPayment.TabIndex = 15
        Me.btnEnterPayment.Text = "Enter Payment"
        Me.btnEnterPayment.UseVisualStyleBackColor = False
        '
        'ApplyPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 466)
        Me.Controls.Add(Me.btnEnterPayment)
        Me.Controls.Add(Me.btnAutoApply)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.TransGrid)
        Me.Controls.Add(Me.TAcctDate)
        Me.Controls.Add(Me.TAcctBalance)
        Me.Controls.Add(Me.TAcctStat)
        Me.Controls.Add(Me.TAcctNo)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TAcctName)
        Me.Controls.Add(Me.Labe52)
        Me.Controls.Add(Me.Label51)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ApplyPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Apply Payment to Open Charges"
        CType(Me.TransGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctTransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents TAcctDate As System.Windows.Forms.Label
    Friend WithEvents TAcctBalance As System.Windows.Forms.Label
    Friend WithEvents TAcctStat As System.Windows.Forms.Label
    Friend WithEvents TAcctNo As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TAcctName As System.Windows.Forms.Label
    Friend WithEvents Labe52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents AcctTransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_Account As SolsaDex.DB_Account
    Friend WithEvents TransGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents AcctTransTableAdapter As SolsaDex.DB_AccountTableAdapters.AcctTransTableAdapter
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TBalance As System.Windows.Forms.TextBox
    Friend WithEvents TDate As System.Windows.Forms.TextBox
    Friend WithEvents TAmount As System.Windows.Forms.TextBox
    Friend WithEvents TChkNo As System.Windows.Forms.TextBox
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnAutoApply As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnEnterPayment As System.Windows.Forms.Button
End Class

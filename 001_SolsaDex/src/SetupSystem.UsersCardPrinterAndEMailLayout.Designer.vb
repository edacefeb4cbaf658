Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Users", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserName")
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PassWord")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Access")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserID")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupSystem))
        Me.CheckBox2.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Send Email"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 48)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Add / Delete Session"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox0
        '
        Me.CheckBox0.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox0.Name = "CheckBox0"
        Me.CheckBox0.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox0.TabIndex = 0
        Me.CheckBox0.Text = "Register / Setup"
        Me.CheckBox0.UseVisualStyleBackColor = True
        '
        'UserFrame
        '
        Me.UserFrame.Controls.Add(Me.UserID)
        Me.UserFrame.Controls.Add(Me.Label92)
        Me.UserFrame.Controls.Add(Me.Label91)
        Me.UserFrame.Controls.Add(Me.Label90)
        Me.UserFrame.Controls.Add(Me.btnUserCancel)
        Me.UserFrame.Controls.Add(Me.btnUserSave)
        Me.UserFrame.Controls.Add(Me.User_Email)
        Me.UserFrame.Controls.Add(Me.User_Password)
        Me.UserFrame.Controls.Add(Me.User_UserName)
        Me.UserFrame.Location = New System.Drawing.Point(320, 24)
        Me.UserFrame.Name = "UserFrame"
        Me.UserFrame.Size = New System.Drawing.Size(432, 136)
        Me.UserFrame.TabIndex = 5
        Me.UserFrame.TabStop = False
        Me.UserFrame.Text = "User Information"
        '
        'UserID
        '
        Me.UserID.AutoSize = True
        Me.UserID.Location = New System.Drawing.Point(32, 104)
        Me.UserID.Name = "UserID"
        Me.UserID.Size = New System.Drawing.Size(16, 17)
        Me.UserID.TabIndex = 8
        Me.UserID.Text = "2"
        Me.UserID.Visible = False
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(8, 72)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(96, 25)
        Me.Label92.TabIndex = 2
        Me.Label92.Text = "Email"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(8, 48)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(96, 25)
        Me.Label91.TabIndex = 1
        Me.Label91.Text = "Password"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(8, 24)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(96, 25)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "User Name"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUserCancel
        '
        Me.btnUserCancel.AutoSize = True
        Me.btnUserCancel.Location = New System.Drawing.Point(344, 104)
        Me.btnUserCancel.Name = "btnUserCancel"
        Me.btnUserCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnUserCancel.TabIndex = 7
        Me.btnUserCancel.Text = "Cancel"
        Me.btnUserCancel.UseVisualStyleBackColor = True
        '
        'btnUserSave
        '
        Me.btnUserSave.AutoSize = True
        Me.btnUserSave.Location = New System.Drawing.Point(256, 104)
        Me.btnUserSave.Name = "btnUserSave"
        Me.btnUserSave.Size = New System.Drawing.Size(80, 27)
        Me.btnUserSave.TabIndex = 6
        Me.btnUserSave.Text = "Update"
        Me.btnUserSave.UseVisualStyleBackColor = True
        '
        'User_Email
        '
        Me.User_Email.Location = New System.Drawing.Point(104, 72)
        Me.User_Email.MaxLength = 255
        Me.User_Email.Name = "User_Email"
        Me.User_Email.Size = New System.Drawing.Size(320, 23)
        Me.User_Email.TabIndex = 5
        '
        'User_Password
        '
        Me.User_Password.Location = New System.Drawing.Point(104, 48)
        Me.User_Password.MaxLength = 15
        Me.User_Password.Name = "User_Password"
        Me.User_Password.Size = New System.Drawing.Size(168, 23)
        Me.User_Password.TabIndex = 4
        '
        'User_UserName
        '
        Me.User_UserName.Location = New System.Drawing.Point(104, 24)
        Me.User_UserName.MaxLength = 15
        Me.User_UserName.Name = "User_UserName"
        Me.User_UserName.Size = New System.Drawing.Size(168, 23)
        Me.User_UserName.TabIndex = 3
        '
        'PaymentPassword
        '
        Me.PaymentPassword.Location = New System.Drawing.Point(24, 304)
        Me.PaymentPassword.MaxLength = 15
        Me.PaymentPassword.Name = "PaymentPassword"
        Me.PaymentPassword.Size = New System.Drawing.Size(168, 23)
        Me.PaymentPassword.TabIndex = 4
        '
        'SystemPassword
        '
        Me.SystemPassword.Location = New System.Drawing.Point(24, 240)
        Me.SystemPassword.MaxLength = 15
        Me.SystemPassword.Name = "SystemPassword"
        Me.SystemPassword.Size = New System.Drawing.Size(168, 23)
        Me.SystemPassword.TabIndex = 3
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(24, 280)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(173, 24)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "Delete Payment Password"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(24, 216)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(119, 25)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "System Password"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserGrid
        '
        Me.UserGrid.DataSource = Me.UsersBindingSource
        Appearance126.BackColor = System.Drawing.SystemColors.Window
        Appearance126.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UserGrid.DisplayLayout.Appearance = Appearance126
        Me.UserGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        Appearance127.TextHAlignAsString = "Center"
        UltraGridColumn17.Header.Appearance = Appearance127
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Hidden = True
        UltraGridColumn17.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        Appearance128.TextHAlignAsString = "Center"
        UltraGridColumn18.Header.Appearance = Appearance128
        UltraGridColumn18.Header.Caption = "User Name"
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn18.Width = 143
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.Hidden = True
        UltraGridColumn19.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.Hidden = True
        UltraGridColumn20.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn21.Header.VisiblePosition = 6
        UltraGridColumn21.Hidden = True
        UltraGridColumn21.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn22.Header.VisiblePosition = 5
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        Appearance129.TextHAlignAsString = "Center"
        UltraGridColumn23.CellButtonAppearance = Appearance129
        UltraGridColumn23.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance130.TextHAlignAsString = "Center"
        UltraGridColumn23.Header.Appearance = Appearance130
        UltraGridColumn23.Header.Caption = ""
        UltraGridColumn23.Header.VisiblePosition = 1
        UltraGridColumn23.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn23.NullText = "Edit"
        UltraGridColumn23.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn23.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn23.Width = 46
        UltraGridColumn24.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
        Appearance131.TextHAlignAsString = "Center"
        UltraGridColumn24.CellButtonAppearance = Appearance131
        Appearance132.TextHAlignAsString = "Center"
        UltraGridColumn24.Header.Appearance = Appearance132
        UltraGridColumn24.Header.Caption = ""
        UltraGridColumn24.Header.VisiblePosition = 7
        UltraGridColumn24.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn24.NullText = "Delete"
        UltraGridColumn24.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Descending
        UltraGridColumn24.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn24.Width = 64
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        UltraGridBand9.MaxRows = 6
        Me.UserGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.UserGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UserGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.UserGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance133.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance133.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance133.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance133.BorderColor = System.Drawing.SystemColors.Window
        Me.UserGrid.DisplayLayout.GroupByBox.Appearance = Appearance133
        Appearance134.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UserGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance134
        Me.UserGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UserGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance135.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance135.BackColor2 = System.Drawing.SystemColors.Control
        Appearance135.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance135.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UserGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance135
        Me.UserGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.UserGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance136.BackColor = System.Drawing.SystemColors.Window
        Appearance136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance136
        Appearance137.BackColor = System.Drawing.SystemColors.Highlight
        Appearance137.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UserGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance137
        Me.UserGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.UserGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.UserGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UserGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance138.BackColor = System.Drawing.SystemColors.Window
        Me.UserGrid.DisplayLayout.Override.CardAreaAppearance = Appearance138
        Appearance139.BorderColor = System.Drawing.Color.Silver
        Appearance139.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UserGrid.DisplayLayout.Override.CellAppearance = Appearance139
        Me.UserGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UserGrid.DisplayLayout.Override.CellPadding = 0
        Appearance140.BackColor = System.Drawing.SystemColors.Control
        Appearance140.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance140.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance140.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance140.BorderColor = System.Drawing.SystemColors.Window
        Me.UserGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance140
        Appearance141.TextHAlignAsString = "Left"
        Me.UserGrid.DisplayLayout.Override.HeaderAppearance = Appearance141
        Me.UserGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UserGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance142.BackColor = System.Drawing.SystemColors.Window
        Appearance142.BorderColor = System.Drawing.Color.Silver
        Me.UserGrid.DisplayLayout.Override.RowAppearance = Appearance142
        Me.UserGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance143.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UserGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance143
        Me.UserGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.UserGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UserGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UserGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UserGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserGrid.Location = New System.Drawing.Point(24, 24)
        Me.UserGrid.Name = "UserGrid"
        Me.UserGrid.Size = New System.Drawing.Size(272, 168)
        Me.UserGrid.TabIndex = 2
        Me.UserGrid.Text = "User Table"
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.DB_Setup
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(138, 40)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(500, 32)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Access to Passwords setup requires you to login as user: ADMIN"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.Controls.Add(Me.ListBox1)
        Me.TabPage8.Controls.Add(Me.lblConvertComplete)
        Me.TabPage8.Controls.Add(Me.CCardFrame)
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.Label77)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(776, 507)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Credit Card / Printer"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(16, 336)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(744, 160)
        Me.ListBox1.TabIndex = 14
        Me.ListBox1.Visible = False
        '
        'lblConvertComplete
        '
        Me.lblConvertComplete.BackColor = System.Drawing.SystemColors.Info
        Me.lblConvertComplete.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConvertComplete.Location = New System.Drawing.Point(16, 280)
        Me.lblConvertComplete.Name = "lblConvertComplete"
        Me.lblConvertComplete.Size = New System.Drawing.Size(744, 48)
        Me.lblConvertComplete.TabIndex = 13
        Me.lblConvertComplete.Text = "lblConvertComplete"
        Me.lblConvertComplete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblConvertComplete.Visible = False
        '
        'CCardFrame
        '
        Me.CCardFrame.BackColor = System.Drawing.SystemColors.Control
        Me.CCardFrame.Controls.Add(Me.btnCCEdit)
        Me.CCardFrame.Controls.Add(Me.LblDBase)
        Me.CCardFrame.Controls.Add(Me.Lblof)
        Me.CCardFrame.Controls.Add(Me.LblMax)
        Me.CCardFrame.Controls.Add(Me.LblCount)
        Me.CCardFrame.Controls.Add(Me.btnCCSnapConvert)
        Me.CCardFrame.Controls.Add(Me.ConvertProgress)
        Me.CCardFrame.Controls.Add(Me.btnCCTest)
        Me.CCardFrame.Controls.Add(Me.btnCConvert)
        Me.CCardFrame.Controls.Add(Me.CCPassword)
        Me.CCardFrame.Controls.Add(Me.CCUserName)
        Me.CCardFrame.Controls.Add(Me.Label84)
        Me.CCardFrame.Controls.Add(Me.CCProcessorList)
        Me.CCardFrame.Controls.Add(Me.Label83)
        Me.CCardFrame.Controls.Add(Me.Label82)
        Me.CCardFrame.Location = New System.Drawing.Point(16, 8)
        Me.CCardFrame.Name = "CCardFrame"
        Me.CCardFrame.Size = New System.Drawing.Size(328, 272)
        Me.CCardFrame.TabIndex = 0
        Me.CCardFrame.TabStop = False
        Me.CCardFrame.Text = "Credit Card Setup"
        '
        'btnCCEdit
        '
        Me.btnCCEdit.Location = New System.Drawing.Point(8, 136)
        Me.btnCCEdit.Name = "btnCCEdit"
        Me.btnCCEdit.Size = New System.Drawing.Size(75, 48)
        Me.btnCCEdit.TabIndex = 14
        Me.btnCCEdit.Text = "Edit Setup"
        Me.btnCCEdit.UseVisualStyleBackColor = True
        '
        'LblDBase
        '
        Me.LblDBase.BackColor = System.Drawing.SystemColors.Control
        Me.LblDBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDBase.Location = New System.Drawing.Point(96, 232)
        Me.LblDBase.Name = "LblDBase"
        Me.LblDBase.Size = New System.Drawing.Size(88, 24)
        Me.LblDBase.TabIndex = 10
        Me.LblDBase.Text = "DBase"
        Me.LblDBase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblDBase.Visible = False
        '
        'Lblof
        '
        Me.Lblof.BackColor = System.Drawing.SystemColors.Control
        Me.Lblof.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblof.Location = New System.Drawing.Point(232, 232)
        Me.Lblof.Name = "Lblof"
        Me.Lblof.Size = New System.Drawing.Size(24, 24)
        Me.Lblof.TabIndex = 12
        Me.Lblof.Text = "of"
        Me.Lblof.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lblof.Visible = False
        '
        'LblMax
        '
        Me.LblMax.BackColor = System.Drawing.SystemColors.Control
        Me.LblMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMax.Location = New System.Drawing.Point(256, 232)
        Me.LblMax.Name = "LblMax"
        Me.LblMax.Size = New System.Drawing.Size(48, 24)
        Me.LblMax.TabIndex = 13
        Me.LblMax.Text = "max"
        Me.LblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblMax.Visible = False
        '
        'LblCount
        '
        Me.LblCount.BackColor = System.Drawing.SystemColors.Control
        Me.LblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCount.Location = New System.Drawing.Point(184, 232)
        Me.LblCount.Name = "LblCount"
        Me.LblCount.Size = New System.Drawing.Size(48, 24)
        Me.LblCount.TabIndex = 11
        Me.LblCount.Text = "count"
        Me.LblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblCount.Visible = False
        '
        'btnCCSnapConvert
        '
        Me.btnCCSnapConvert.AutoSize = True
        Me.btnCCSnapConvert.Location = New System.Drawing.Point(96, 168)
        Me.btnCCSnapConvert.Name = "btnCCSnapConvert"
        Me.btnCCSnapConvert.Size = New System.Drawing.Size(208, 27)
        Me.btnCCSnapConvert.TabIndex = 8
        Me.btnCCSnapConvert.Text = "Convert Credit Cards to Snap*"
        Me.btnCCSnapConvert.UseVisualStyleBackColor = True
        Me.btnCCSnapConvert.Visible = False
        '
        'ConvertProgress
        '
        Me.ConvertProgress.Location = New System.Drawing.Point(96, 208)
        Me.ConvertProgress.Name = "ConvertProgress"
        Me.ConvertProgress.Size = New System.Drawing.Size(208, 24)
        Me.ConvertProgress.TabIndex = 9
        Me.ConvertProgress.Visible = False
        '
        'btnCCTest
        '
        Me.btnCCTest.AutoSize = True
        Me.btnCCTest.Location = New System.Drawing.Point(96, 136)
        Me.btnCCTest.Name = "btnCCTest"
        Me.btnCCTest.Size = New System.Drawing.Size(208, 27)
        Me.btnCCTest.TabIndex = 6
        Me.btnCCTest.Text = "Test Credit Card Setup"
        Me.btnCCTest.UseVisualStyleBackColor = True
        '
        'btnCConvert
        '
        Me.btnCConvert.AutoSize = True
        Me.btnCConvert.Location = New System.Drawing.Point(88, 176)
        Me.btnCConvert.Name = "btnCConvert"
        Me.btnCConvert.Size = New System.Drawing.Size(227, 27)
        Me.btnCConvert.TabIndex = 7
        Me.btnCConvert.Text = "Convert Cards on File from V5.7"
        Me.btnCConvert.UseVisualStyleBackColor = True
        Me.btnCConvert.Visible = False
        '
        'CCPassword
        '
        Me.CCPassword.Enabled = False
        Me.CCPassword.Location = New System.Drawing.Point(136, 104)
        Me.CCPassword.MaxLength = 15
        Me.CCPassword.Name = "CCPassword"
        Me.CCPassword.Size = New System.Drawing.Size(168, 23)
        Me.CCPassword.TabIndex = 5
        Me.CCPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CCUserName
        '
        Me.CCUserName.Enabled = False
        Me.CCUserName.Location = New System.Drawing.Point(136, 64)
        Me.CCUserName.MaxLength = 15
        Me.CCUserName.Name = "CCUserName"
        Me.CCUserName.Size = New System.Drawing.Size(168, 23)
        Me.CCUserName.TabIndex = 3
        Me.CCUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(16, 96)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(120, 40)
        Me.Label84.TabIndex = 4
        Me.Label84.Text = "Merchant ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Card Not Present"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CCProcessorList
        '
        Me.CCProcessorList.Enabled = False
        Me.CCProcessorList.FormattingEnabled = True
        Me.CCProcessorList.Items.AddRange(New Object() {"None", "PowerPay - EasyPay", "PowerPay - Snap*"})
        Me.CCProcessorList.Location = New System.Drawing.Point(136, 24)
        Me.CCProcessorList.Name = "CCProcessorList"
        Me.CCProcessorList.Size = New System.Drawing.Size(168, 24)
        Me.CCProcessorList.TabIndex = 1
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(16, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(120, 40)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "Merchant ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Card Present"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(16, 16)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(104, 40)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "Credit Card" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Processing"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox15.Controls.Add(Me.chkTearBar)
        Me.GroupBox15.Controls.Add(Me.ReceiptCopies)
        Me.GroupBox15.Controls.Add(Me.Label93)
        Me.GroupBox15.Controls.Add(Me.PmtReceiptPrinter)
        Me.GroupBox15.Controls.Add(Me.Label81)
        Me.GroupBox15.Controls.Add(Me.PmtReceiptType)
        Me.GroupBox15.Controls.Add(Me.Label80)
        Me.GroupBox15.Controls.Add(Me.ComputerName1)
        Me.GroupBox15.Controls.Add(Me.Label79)
        Me.GroupBox15.Controls.Add(Me.Label78)
        Me.GroupBox15.Location = New System.Drawing.Point(360, 8)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(400, 272)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Default Receipt Printer Setup For This Computer"
        '
        'chkTearBar
        '
        Me.chkTearBar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTearBar.Location = New System.Drawing.Point(16, 176)
        Me.chkTearBar.Name = "chkTearBar"
        Me.chkTearBar.Size = New System.Drawing.Size(240, 24)
        Me.chkTearBar.TabIndex = 9
        Me.chkTearBar.Text = "Receipt Printer has a Tear Bar"
        Me.chkTearBar.UseVisualStyleBackColor = True
        '
        'ReceiptCopies
        '
        Me.ReceiptCopies.Location = New System.Drawing.Point(136, 144)
        Me.ReceiptCopies.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ReceiptCopies.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ReceiptCopies.Name = "ReceiptCopies"
        Me.ReceiptCopies.Size = New System.Drawing.Size(72, 23)
        Me.ReceiptCopies.TabIndex = 7
        Me.ReceiptCopies.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReceiptCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(16, 144)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(115, 24)
        Me.Label93.TabIndex = 6
        Me.Label93.Text = "Receipt Copies"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PmtReceiptPrinter
        '
        Me.PmtReceiptPrinter.FormattingEnabled = True
        Me.PmtReceiptPrinter.Items.AddRange(New Object() {"None"})
        Me.PmtReceiptPrinter.Location = New System.Drawing.Point(136, 104)
        Me.PmtReceiptPrinter.Name = "PmtReceiptPrinter"
        Me.PmtReceiptPrinter.Size = New System.Drawing.Size(248, 24)
        Me.PmtReceiptPrinter.TabIndex = 5
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(16, 104)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(115, 24)
        Me.Label81.TabIndex = 4
        Me.Label81.Text = "Receipt Printer"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PmtReceiptType
        '
        Me.PmtReceiptType.FormattingEnabled = True
        Me.PmtReceiptType.Items.AddRange(New Object() {"Letter Size Receipt", "Receipt Size Receipt"})
        Me.PmtReceiptType.Location = New System.Drawing.Point(136, 64)
        Me.PmtReceiptType.Name = "PmtReceiptType"
        Me.PmtReceiptType.Size = New System.Drawing.Size(248, 24)
        Me.PmtReceiptType.TabIndex = 3
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(16, 64)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(115, 24)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Payment Receipt"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComputerName1
        '
        Me.ComputerName1.BackColor = System.Drawing.SystemColors.Info
        Me.ComputerName1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ComputerName1.Location = New System.Drawing.Point(136, 32)
        Me.ComputerName1.Name = "ComputerName1"
        Me.ComputerName1.Size = New System.Drawing.Size(248, 24)
        Me.ComputerName1.TabIndex = 1
        Me.ComputerName1.Text = "ComputerName"
        Me.ComputerName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ComputerName1.Visible = False
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(16, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(110, 24)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "Computer Name"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.Visible = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Info
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Location = New System.Drawing.Point(136, 200)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(256, 64)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "- Select payment receipt format." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Select default receipt" & _
            " printer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Select default number of copies."
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(56, 32)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(256, 144)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "To setup Credit Card Processing you must login as user: ADMIN"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EMailPanel
        '
        Me.EMailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EMailPanel.Controls.Add(Me.EMailAuthentication)
        Me.EMailPanel.Controls.Add(Me.Label94)
        Me.EMailPanel.Controls.Add(Me.EMailChr)
        Me.EMailPanel.Controls.Add(Me.Label86)
        Me.EMailPanel.Controls.Add(Me.btnEMailSave)
        Me.EMailPanel.Controls.Add(Me.btnEMailOff)
        Me.EMailPanel.Controls.Add(Me.btnEMailTest)
        Me.EMailPanel.Controls.Add(Me.EMailNotify)
        Me.EMailPanel.Controls.Add(Me.EMailSize)
        Me.EMailPanel.Controls.Add(Me.EMailPort)
        Me.EMailPanel.Controls.Add(Me.EMailPwrd)
        Me.EMailPanel.Controls.Add(Me.EMailAcct)
        Me.EMailPanel.Controls.Add(Me.EMailSrvr)
        Me.EMailPanel.Controls.Add(Me.Label18)
        Me.EMailPanel.Controls.Add(Me.Label17)
        Me.EMailPanel.Controls.Add(Me.Label16)
        Me.EMailPanel.Controls.Add(Me.Label15)
        Me.EMailPanel.Controls.Add(Me.Label14)
        Me.EMailPanel.Controls.Add(Me.Label13)
        Me.EMailPanel.Controls.Add(Me.Label12)
        Me.EMailPanel.Controls.Add(Me.Label11)
        Me.EMailPanel.Location = New System.Drawing.Point(216, 88)
        Me.EMailPanel.Name = "EMailPanel"
        Me.EMailPanel.Size = New System.Drawing.Size(368, 472)
        Me.EMailPanel.TabIndex = 21
        Me.EMailPanel.Visible = False
        '
        'EMailAuthentication
        '
        Me.EMailAuthentication.FormattingEnabled = True
        Me.EMailAuthentication.Items.AddRange(New Object() {"No Authentication", "Automatic Authentication"})
        Me.EMailAuthentication.Location = New System.Drawing.Point(8, 256)
        Me.EMailAuthentication.Name = "EMailAuthentication"
        Me.EMailAuthentication.Size = New System.Drawing.Size(336, 24)
        Me.EMailAuthentication.TabIndex = 13
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(8, 232)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(135, 17)
        Me.Label94.TabIndex = 5
        Me.Label94.Text = "Email authentication"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EMailChr
        '
        Me.EMailChr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailChr.FormattingEnabled = True
        Me.EMailChr.Items.AddRange(New Object() {",", ";"})
        Me.EMailChr.Location = New System.Drawing.Point(176, 344)
        Me.EMailChr.Name = "EMailChr"
        Me.EMailChr.Size = New System.Drawing.Size(48, 24)
        Me.EMailChr.TabIndex = 16
        Me.EMailChr.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 344)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(162, 17)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "Email address separator"
        '
        'btnEMailSave
        '
        Me.btnEMailSave.AutoSize = True
        Me.btnEMailSave.Location = New System.Drawing.Point(248, 440)
        Me.btnEMailSave.Name = "btnEMailSave"
        Me.btnEMailSave.Size = New System.Drawing.Size(105, 27)
        Me.btnEMailSave.TabIndex = 20
        Me.btnEMailSave.Text = "Save Settings"
        Me.btnEMailSave.UseVisualStyleBackColor = True
        '
        'btnEMailOff
        '
        Me.btnEMailOff.AutoSize = True
        Me.btnEMailOff.Location = New System.Drawing.Point(128, 440)
        Me.btnEMailOff.Name = "btnEMailOff"
        Me.btnEMailOff.Size = New System.Drawing.Size(104, 27)
        Me.btnEMailOff.TabIndex = 19
        Me.btnEMailOff.Text = "Disable Email"
        Me.btnEMailOff.UseVisualStyleBackColor = True
        '
        'btnEMailTest
        '
        Me.btnEMailTest.AutoSize = True
        Me.btnEMailTest.Location = New System.Drawing.Point(16, 440)
        Me.btnEMailTest.Name = "btnEMailTest"
        Me.btnEMailTest.Size = New System.Drawing.Size(104, 27)
        Me.btnEMailTest.TabIndex = 18
        Me.btnEMailTest.Text = "Test Settings"
        Me.btnEMailTest.UseVisualStyleBackColor = True
        '
        'EMailNotify
        '
        Me.EMailNotify.FormattingEnabled = True
        Me.EMailNotify.Items.AddRange(New Object() {"Do not send me a copy of Emails", "Send me a copy of all Emails sent"})
        Me.EMailNotify.Location = New System.Drawing.Point(8, 400)
        Me.EMailNotify.Name = "EMailNotify"
        Me.EMailNotify.Size = New System.Drawing.Size(336, 24)
        Me.EMailNotify.TabIndex = 17
        '
        'EMailSize
        '
        Me.EMailSize.HidePromptOnLeave = True
        Me.EMailSize.Location = New System.Drawing.Point(224, 312)
        Me.EMailSize.Margin = New System.Windows.Forms.Padding(4)
        Me.EMailSize.Mask = "0000"
        Me.EMailSize.Name = "EMailSize"
        Me.EMailSize.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.EMailSize.Size = New System.Drawing.Size(88, 23)
        Me.EMailSize.TabIndex = 15
        Me.EMailSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EMailSize.ValidatingType = GetType(Integer)
        '
        'EMailPort
        '
        Me.EMailPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailPort", True))
        Me.EMailPort.HidePromptOnLeave = True
        Me.EMailPort.Location = New System.Drawing.Point(8, 312)
        Me.EMailPort.Margin = New System.Windows.Forms.Padding(4)
        Me.EMailPort.Mask = "0000"
        Me.EMailPort.Name = "EMailPort"
        Me.EMailPort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.EMailPort.Size = New System.Drawing.Size(88, 23)
        Me.EMailPort.TabIndex = 14
        Me.EMailPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EMailPort.ValidatingType = GetType(Integer)
        '
        'EMailPwrd
        '
        Me.EMailPwrd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailPwrd", True))
        Me.EMailPwrd.Location = New System.Drawing.Point(8, 200)
        Me.EMailPwrd.MaxLength = 50
        Me.EMailPwrd.Name = "EMailPwrd"
        Me.EMailPwrd.Size = New System.Drawing.Size(336, 23)
        Me.EMailPwrd.TabIndex = 12
        '
        'EMailAcct
        '
        Me.EMailAcct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailAcct", True))
        Me.EMailAcct.Location = New System.Drawing.Point(8, 144)
        Me.EMailAcct.MaxLength = 50
        Me.EMailAcct.Name = "EMailAcct"
        Me.EMailAcct.Size = New System.Drawing.Size(336, 23)
        Me.EMailAcct.TabIndex = 11
        '
        'EMailSrvr
        '
        Me.EMailSrvr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailSrvr", True))
        Me.EMailSrvr.Location = New System.Drawing.Point(8, 88)
        Me.EMailSrvr.MaxLength = 255
        Me.EMailSrvr.Name = "EMailSrvr"
        Me.EMailSrvr.Size = New System.Drawing.Size(336, 23)
        Me.EMailSrvr.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 376)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 17)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Email Notifcation"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(224, 288)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 17)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Email  group size"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(188, 17)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Outgoing Email Port Number"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Email password"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 17)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Email account name"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(191, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Outgoing mail server (SMTP)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(352, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Setup Email"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(8, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(352, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Contact your Email Service Provider for these settings"
        '
        'SchoolTableAdapter
        '
        Me.SchoolTableAdapter.ClearBeforeFill = True
        '
        'AcctAlertTableAdapter
        '
        Me.AcctAlertTableAdapter.ClearBeforeFill = True
        '
        'AcctSourceTableAdapter
        '
        Me.AcctSourceTableAdapter.ClearBeforeFill = True
        '
        'AcctBillingTableAdapter
        '
        Me.AcctBillingTableAdapter.ClearBeforeFill = True
        '
        'ClRoomTableAdapter
        '
        Me.ClRoomTableAdapter.ClearBeforeFill = True
        '
        'AcctStuFeeTableAdapter
        '
        Me.AcctStuFeeTableAdapter.ClearBeforeFill = True
        '
        'SkillsTableAdapter
        '
        Me.SkillsTableAdapter.ClearBeforeFill = True
        '
        'StuDoctorTableAdapter
        '
        Me.StuDoctorTableAdapter.ClearBeforeFill = True
        '
        'StuSchoolTableAdapter
        '
        Me.StuSchoolTableAdapter.ClearBeforeFill = True
        '
        'MailCodeTableAdapter
        '
        Me.MailCodeTableAdapter.ClearBeforeFill = True
        '
        'TuitionClassTableAdapter
        '
        Me.TuitionClassTableAdapter.ClearBeforeFill = True
        '
        'TuitionTimeTableAdapter
        '
        Me.TuitionTimeTableAdapter.ClearBeforeFill = True
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_Setup
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'DB_Account
        '
        Me.DB_Account.DataSetName = "DB_Account"
        Me.DB_Account.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SetupSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.SetupTab)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.EMailPanel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "SetupSystem"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup System"
        Me.SetupTab.ResumeLayout(False)
        Me.TabPage0.ResumeLayout(False)
        Me.TabPage0.PerformLayout()
        Me.BackGroundColor.ResumeLayout(False)
        Me.BackGroundColor.PerformLayout()
        CType(Me.SchoolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Setup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AddressTab.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.EMailTab.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.NoteTab.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.DefaultTab.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.AcctAlertFrame.ResumeLayout(False)
        Me.AcctAlertFrame.PerformLayout()
        Me.AcctBillFrame.ResumeLayout(False)
        Me.AcctBillFrame.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AcctBillingGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctBillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctAlertGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctAlertBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctSourceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.ClSortOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.ClassSizeMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClRoomFrame.ResumeLayout(False)
        Me.ClRoomFrame.PerformLayout()
        CType(Me.ClRoomGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.DoctorFrame.ResumeLayout(False)
        Me.DoctorFrame.PerformLayout()
        Me.FeeFrame.ResumeLayout(False)
        Me.FeeFrame.PerformLayout()
        Me.SkillFrame.ResumeLayout(False)
        Me.SkillFrame.PerformLayout()
        Me.SchoolFrame.ResumeLayout(False)
        Me.SchoolFrame.PerformLayout()
        CType(Me.AcctStuFeeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctStuFeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuDoctorGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuDoctorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkillsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuSchoolGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StuSchoolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TCFrame.ResumeLayout(False)
        Me.TCFrame.PerformLayout()
        Me.TTFrame.ResumeLayout(False)
        Me.TTFrame.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.TuitionTimeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TuitionTimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TuitionClassGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TuitionClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.MCFrame.ResumeLayout(False)
        Me.MCFrame.PerformLayout()
        CType(Me.GroupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ChgCodeFrame.ResumeLayout(False)
        Me.ChgCodeFrame.PerformLayout()
        CType(Me.ChgCodeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.PassWordFrame.ResumeLayout(False)
        Me.PassWordFrame.PerformLayout()
        Me.UserOptionsFrame.ResumeLayout(False)
        Me.UserFrame.ResumeLayout(False)
        Me.UserFrame.PerformLayout()
        CType(Me.UserGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.CCardFrame.ResumeLayout(False)
        Me.CCardFrame.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.ReceiptCopies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EMailPanel.ResumeLayout(False)
        Me.EMailPanel.PerformLayout()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Account, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnterRefund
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnterRefund))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PmtTypeList = New System.Windows.Forms.ComboBox()
        Me.lblChgCodeList = New System.Windows.Forms.Label()
        Me.CCPanel = New System.Windows.Forms.GroupBox()
        Me.CCAddress = New System.Windows.Forms.TextBox()
        Me.CCZip = New System.Windows.Forms.TextBox()
        Me.CCState = New System.Windows.Forms.TextBox()
        Me.CCCity = New System.Windows.Forms.TextBox()
        Me.CCLName = New System.Windows.Forms.TextBox()
        Me.CCFName = New System.Windows.Forms.TextBox()
        Me.CCExp = New System.Windows.Forms.TextBox()
        Me.CCNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblGLNo = New System.Windows.Forms.Label()
        Me.GLNo = New System.Windows.Forms.Label()
        Me.ChgCodeList = New System.Windows.Forms.ComboBox()
        Me.ChgCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_ChgCode = New SolsaDex.DB_ChgCode()
        Me.ChgCodeTableAdapter = New SolsaDex.DB_ChgCodeTableAdapters.ChgCodeTableAdapter()
        Me.Processing = New System.Windows.Forms.Label()
        Me.TAmt = New System.Windows.Forms.TextBox()
        Me.RefTaxable = New System.Windows.Forms.Label()
        Me.btnSpecificPayment = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SelectedPayment = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnPaymentBalance = New System.Windows.Forms.Button()
        Me.CCPanel.SuspendLayout()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_ChgCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 266.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnEnter
        '
        Me.btnEnter.Enabled = False
        Me.btnEnter.Location = New System.Drawing.Point(552, 104)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(112, 28)
        Me.btnEnter.TabIndex = 12
        Me.btnEnter.Text = "Enter Refund"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(680, 104)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(8, 64)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(96, 22)
        Me.TDate.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(432, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(672, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Amount"
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(432, 64)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(232, 22)
        Me.TDesc.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(112, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Refund Type"
        '
        'PmtTypeList
        '
        Me.PmtTypeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PmtTypeList.FormattingEnabled = True
        Me.PmtTypeList.Items.AddRange(New Object() {"Cash", "Check", "AMEX", "DISCOVER", "M / C", "VISA", "Other"})
        Me.PmtTypeList.Location = New System.Drawing.Point(112, 64)
        Me.PmtTypeList.Name = "PmtTypeList"
        Me.PmtTypeList.Size = New System.Drawing.Size(104, 24)
        Me.PmtTypeList.TabIndex = 7
        '
        'lblChgCodeList
        '
        Me.lblChgCodeList.AutoSize = True
        Me.lblChgCodeList.Location = New System.Drawing.Point(224, 40)
        Me.lblChgCodeList.Name = "lblChgCodeList"
        Me.lblChgCodeList.Size = New System.Drawing.Size(109, 16)
        Me.lblChgCodeList.TabIndex = 2
        Me.lblChgCodeList.Text = "Refund Category"
        '
        'CCPanel
        '
        Me.CCPanel.Controls.Add(Me.CCAddress)
        Me.CCPanel.Controls.Add(Me.CCZip)
        Me.CCPanel.Controls.Add(Me.CCState)
        Me.CCPanel.Controls.Add(Me.CCCity)
        Me.CCPanel.Controls.Add(Me.CCLName)
        Me.CCPanel.Controls.Add(Me.CCFName)
        Me.CCPanel.Controls.Add(Me.CCExp)
        Me.CCPanel.Controls.Add(Me.CCNo)
        Me.CCPanel.Controls.Add(Me.Label13)
        Me.CCPanel.Controls.Add(Me.Label12)
        Me.CCPanel.Controls.Add(Me.Label11)
        Me.CCPanel.Controls.Add(Me.Label10)
        Me.CCPanel.Controls.Add(Me.Label9)
        Me.CCPanel.Controls.Add(Me.Label8)
        Me.CCPanel.Controls.Add(Me.Label7)
        Me.CCPanel.Controls.Add(Me.Label6)
        Me.CCPanel.Location = New System.Drawing.Point(16, 96)
        Me.CCPanel.Name = "CCPanel"
        Me.CCPanel.Size = New System.Drawing.Size(560, 160)
        Me.CCPanel.TabIndex = 14
        Me.CCPanel.TabStop = False
        '
        'CCAddress
        '
        Me.CCAddress.Location = New System.Drawing.Point(8, 128)
        Me.CCAddress.MaxLength = 35
        Me.CCAddress.Name = "CCAddress"
        Me.CCAddress.Size = New System.Drawing.Size(224, 22)
        Me.CCAddress.TabIndex = 12
        '
        'CCZip
        '
        Me.CCZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCZip.Location = New System.Drawing.Point(456, 128)
        Me.CCZip.MaxLength = 10
        Me.CCZip.Name = "CCZip"
        Me.CCZip.Size = New System.Drawing.Size(96, 22)
        Me.CCZip.TabIndex = 15
        '
        'CCState
        '
        Me.CCState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCState.Location = New System.Drawing.Point(408, 128)
        Me.CCState.MaxLength = 3
        Me.CCState.Name = "CCState"
        Me.CCState.Size = New System.Drawing.Size(40, 22)
        Me.CCState.TabIndex = 14
        '
        'CCCity
        '
        Me.CCCity.Location = New System.Drawing.Point(240, 128)
        Me.CCCity.MaxLength = 20
        Me.CCCity.Name = "CCCity"
        Me.CCCity.Size = New System.Drawing.Size(160, 22)
        Me.CCCity.TabIndex = 13
        '
        'CCLName
        '
        Me.CCLName.Location = New System.Drawing.Point(240, 80)
        Me.CCLName.MaxLength = 35
        Me.CCLName.Name = "CCLName"
        Me.CCLName.Size = New System.Drawing.Size(248, 22)
        Me.CCLName.TabIndex = 11
        '
        'CCFName
        '
        Me.CCFName.Location = New System.Drawing.Point(8, 80)
        Me.CCFName.MaxLength = 20
        Me.CCFName.Name = "CCFName"
        Me.CCFName.Size = New System.Drawing.Size(224, 22)
        Me.CCFName.TabIndex = 10
        '
        'CCExp
        '
        Me.CCExp.Location = New System.Drawing.Point(240, 32)
        Me.CCExp.MaxLength = 4
        Me.CCExp.Name = "CCExp"
        Me.CCExp.Size = New System.Drawing.Size(56, 22)
        Me.CCExp.TabIndex = 9
        Me.CCExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CCNo
        '
        Me.CCNo.Location = New System.Drawing.Point(8, 32)
        Me.CCNo.Name = "CCNo"
        Me.CCNo.Size = New System.Drawing.Size(224, 22)
        Me.CCNo.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(456, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Postal Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(408, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "State"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(240, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "City"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Card Holder Address"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(240, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Last Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Card Holder First Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(240, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Expiration Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Credit Card Number"
        '
        'lblGLNo
        '
        Me.lblGLNo.AutoSize = True
        Me.lblGLNo.Location = New System.Drawing.Point(376, 40)
        Me.lblGLNo.Name = "lblGLNo"
        Me.lblGLNo.Size = New System.Drawing.Size(50, 16)
        Me.lblGLNo.TabIndex = 3
        Me.lblGLNo.Text = "G/L No"
        '
        'GLNo
        '
        Me.GLNo.BackColor = System.Drawing.SystemColors.Window
        Me.GLNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GLNo.Location = New System.Drawing.Point(376, 64)
        Me.GLNo.Name = "GLNo"
        Me.GLNo.Size = New System.Drawing.Size(47, 23)
        Me.GLNo.TabIndex = 9
        Me.GLNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GLNo.UseMnemonic = False
        '
        'ChgCodeList
        '
        Me.ChgCodeList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ChgCodeList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ChgCodeList.DataSource = Me.ChgCodeBindingSource
        Me.ChgCodeList.DisplayMember = "ChgDesc"
        Me.ChgCodeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChgCodeList.FormattingEnabled = True
        Me.ChgCodeList.Location = New System.Drawing.Point(224, 64)
        Me.ChgCodeList.Name = "ChgCodeList"
        Me.ChgCodeList.Size = New System.Drawing.Size(144, 24)
        Me.ChgCodeList.TabIndex = 8
        Me.ChgCodeList.ValueMember = "ChgID"
        '
        'ChgCodeBindingSource
        '
        Me.ChgCodeBindingSource.DataMember = "ChgCode"
        Me.ChgCodeBindingSource.DataSource = Me.DB_ChgCode
        '
        'DB_ChgCode
        '
        Me.DB_ChgCode.DataSetName = "DB_ChgCode"
        Me.DB_ChgCode.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChgCodeTableAdapter
        '
        Me.ChgCodeTableAdapter.ClearBeforeFill = True
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(432, 80)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(232, 24)
        Me.Processing.TabIndex = 15
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'TAmt
        '
        Me.TAmt.Location = New System.Drawing.Point(672, 64)
        Me.TAmt.MaxLength = 9
        Me.TAmt.Name = "TAmt"
        Me.TAmt.Size = New System.Drawing.Size(96, 22)
        Me.TAmt.TabIndex = 11
        Me.TAmt.Text = "0.00"
        Me.TAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RefTaxable
        '
        Me.RefTaxable.AutoSize = True
        Me.RefTaxable.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RefTaxable.ForeColor = System.Drawing.Color.Red
        Me.RefTaxable.Location = New System.Drawing.Point(600, 144)
        Me.RefTaxable.Name = "RefTaxable"
        Me.RefTaxable.Size = New System.Drawing.Size(166, 48)
        Me.RefTaxable.TabIndex = 16
        Me.RefTaxable.Text = "Refund Category Taxable." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sales Tax will be added to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the amount " & _
    "entered."
        Me.RefTaxable.Visible = False
        '
        'btnSpecificPayment
        '
        Me.btnSpecificPayment.Location = New System.Drawing.Point(8, 8)
        Me.btnSpecificPayment.Name = "btnSpecificPayment"
        Me.btnSpecificPayment.Size = New System.Drawing.Size(208, 28)
        Me.btnSpecificPayment.TabIndex = 20
        Me.btnSpecificPayment.Text = "Refund Specific Payment"
        Me.btnSpecificPayment.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(32, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(459, 16)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Refund will be applied to the credit card used to make the selected payment."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SelectedPayment
        '
        Me.SelectedPayment.BackColor = System.Drawing.SystemColors.Window
        Me.SelectedPayment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SelectedPayment.Location = New System.Drawing.Point(32, 128)
        Me.SelectedPayment.Name = "SelectedPayment"
        Me.SelectedPayment.Size = New System.Drawing.Size(480, 24)
        Me.SelectedPayment.TabIndex = 18
        Me.SelectedPayment.Text = "Selected Payment"
        Me.SelectedPayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Selected Payment"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPaymentBalance
        '
        Me.btnPaymentBalance.Location = New System.Drawing.Point(232, 8)
        Me.btnPaymentBalance.Name = "btnPaymentBalance"
        Me.btnPaymentBalance.Size = New System.Drawing.Size(208, 28)
        Me.btnPaymentBalance.TabIndex = 21
        Me.btnPaymentBalance.Text = "Refund Payment Balance"
        Me.btnPaymentBalance.UseVisualStyleBackColor = True
        '
        'EnterRefund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(784, 266)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.CCPanel)
        Me.Controls.Add(Me.btnPaymentBalance)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.SelectedPayment)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnSpecificPayment)
        Me.Controls.Add(Me.RefTaxable)
        Me.Controls.Add(Me.TAmt)
        Me.Controls.Add(Me.lblGLNo)
        Me.Controls.Add(Me.GLNo)
        Me.Controls.Add(Me.ChgCodeList)
        Me.Controls.Add(Me.lblChgCodeList)
        Me.Controls.Add(Me.PmtTypeList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EnterRefund"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter Refund"
        Me.CCPanel.ResumeLayout(False)
        Me.CCPanel.PerformLayout()
        CType(Me.ChgCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_ChgCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblChgCodeList As System.Windows.Forms.Label
    Friend WithEvents PmtTypeList As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CCPanel As System.Windows.Forms.GroupBox
    Friend WithEvents CCZip As System.Windows.Forms.TextBox
    Friend WithEvents CCState As System.Windows.Forms.TextBox
    Friend WithEvents CCCity As System.Windows.Forms.TextBox
    Friend WithEvents CCAddress As System.Windows.Forms.TextBox
    Friend WithEvents CCLName As System.Windows.Forms.TextBox
    Friend WithEvents CCFName As System.Windows.Forms.TextBox
    Friend WithEvents CCExp As System.Windows.Forms.TextBox
    Friend WithEvents CCNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblGLNo As System.Windows.Forms.Label
    Friend WithEvents GLNo As System.Windows.Forms.Label
    Friend WithEvents ChgCodeList As System.Windows.Forms.ComboBox
    Friend WithEvents ChgCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB_ChgCode As SolsaDex.DB_ChgCode
    Friend WithEvents ChgCodeTableAdapter As SolsaDex.DB_ChgCodeTableAdapters.ChgCodeTableAdapter
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents TAmt As System.Windows.Forms.TextBox
    Friend WithEvents RefTaxable As System.Windows.Forms.Label
    Friend WithEvents btnSpecificPayment As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SelectedPayment As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnPaymentBalance As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnterPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnterPayment))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkNo = New System.Windows.Forms.TextBox()
        Me.PmtTypeList = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnUseCard = New System.Windows.Forms.Button()
        Me.CCPanel = New System.Windows.Forms.GroupBox()
        Me.chkSaveCard = New System.Windows.Forms.CheckBox()
        Me.CCCVV = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.TAmt = New System.Windows.Forms.TextBox()
        Me.Processing = New System.Windows.Forms.Label()
        Me.chkCustomerPresent = New System.Windows.Forms.CheckBox()
        Me.CCPanel.SuspendLayout()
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
        Me.btnEnter.AutoSize = True
        Me.btnEnter.BackColor = System.Drawing.SystemColors.Control
        Me.btnEnter.Enabled = False
        Me.btnEnter.Location = New System.Drawing.Point(544, 72)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(112, 28)
        Me.btnEnter.TabIndex = 10
        Me.btnEnter.Text = "Enter Payment"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(664, 72)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TDate.Location = New System.Drawing.Point(16, 40)
        Me.TDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(104, 23)
        Me.TDate.TabIndex = 5
        Me.TDate.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(392, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(664, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Amount"
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(384, 40)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(256, 23)
        Me.TDesc.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(136, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Payment Type"
        '
        'ChkNo
        '
        Me.ChkNo.Location = New System.Drawing.Point(248, 40)
        Me.ChkNo.MaxLength = 12
        Me.ChkNo.Name = "ChkNo"
        Me.ChkNo.Size = New System.Drawing.Size(120, 23)
        Me.ChkNo.TabIndex = 7
        '
        'PmtTypeList
        '
        Me.PmtTypeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PmtTypeList.FormattingEnabled = True
        Me.PmtTypeList.Items.AddRange(New Object() {"Cash", "Check", "AMEX", "DISCOVER", "M / C", "VISA", "Other"})
        Me.PmtTypeList.Location = New System.Drawing.Point(128, 40)
        Me.PmtTypeList.Name = "PmtTypeList"
        Me.PmtTypeList.Size = New System.Drawing.Size(104, 24)
        Me.PmtTypeList.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(256, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Reference"
        '
        'btnUseCard
        '
        Me.btnUseCard.AutoSize = True
        Me.btnUseCard.BackColor = System.Drawing.SystemColors.Control
        Me.btnUseCard.Enabled = False
        Me.btnUseCard.Location = New System.Drawing.Point(120, 64)
        Me.btnUseCard.Name = "btnUseCard"
        Me.btnUseCard.Size = New System.Drawing.Size(126, 28)
        Me.btnUseCard.TabIndex = 12
        Me.btnUseCard.Text = "Use Card On File"
        Me.btnUseCard.UseVisualStyleBackColor = False
        '
        'CCPanel
        '
        Me.CCPanel.BackColor = System.Drawing.SystemColors.Control
        Me.CCPanel.Controls.Add(Me.chkCustomerPresent)
        Me.CCPanel.Controls.Add(Me.chkSaveCard)
        Me.CCPanel.Controls.Add(Me.CCCVV)
        Me.CCPanel.Controls.Add(Me.Label14)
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
        Me.CCPanel.Location = New System.Drawing.Point(40, 104)
        Me.CCPanel.Name = "CCPanel"
        Me.CCPanel.Size = New System.Drawing.Size(576, 160)
        Me.CCPanel.TabIndex = 13
        Me.CCPanel.TabStop = False
        '
        'chkSaveCard
        '
        Me.chkSaveCard.AutoSize = True
        Me.chkSaveCard.Location = New System.Drawing.Point(432, 32)
        Me.chkSaveCard.Name = "chkSaveCard"
        Me.chkSaveCard.Size = New System.Drawing.Size(93, 21)
        Me.chkSaveCard.TabIndex = 18
        Me.chkSaveCard.TabStop = False
        Me.chkSaveCard.Text = "Save Card"
        Me.chkSaveCard.UseVisualStyleBackColor = True
        '
        'CCCVV
        '
        Me.CCCVV.Location = New System.Drawing.Point(368, 32)
        Me.CCCVV.MaxLength = 4
        Me.CCCVV.Name = "CCCVV"
        Me.CCCVV.Size = New System.Drawing.Size(56, 23)
        Me.CCCVV.TabIndex = 11
        Me.CCCVV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(360, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 17)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "CVV / CVC"
        '
        'CCAddress
        '
        Me.CCAddress.Location = New System.Drawing.Point(16, 128)
        Me.CCAddress.MaxLength = 35
        Me.CCAddress.Name = "CCAddress"
        Me.CCAddress.Size = New System.Drawing.Size(224, 23)
        Me.CCAddress.TabIndex = 14
        '
        'CCZip
        '
        Me.CCZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCZip.Location = New System.Drawing.Point(464, 128)
        Me.CCZip.MaxLength = 10
        Me.CCZip.Name = "CCZip"
        Me.CCZip.Size = New System.Drawing.Size(96, 23)
        Me.CCZip.TabIndex = 17
        '
        'CCState
        '
        Me.CCState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CCState.Location = New System.Drawing.Point(416, 128)
        Me.CCState.MaxLength = 3
        Me.CCState.Name = "CCState"
        Me.CCState.Size = New System.Drawing.Size(40, 23)
        Me.CCState.TabIndex = 16
        '
        'CCCity
        '
        Me.CCCity.Location = New System.Drawing.Point(248, 128)
        Me.CCCity.MaxLength = 20
        Me.CCCity.Name = "CCCity"
        Me.CCCity.Size = New System.Drawing.Size(160, 23)
        Me.CCCity.TabIndex = 15
        '
        'CCLName
        '
        Me.CCLName.Location = New System.Drawing.Point(248, 80)
        Me.CCLName.MaxLength = 35
        Me.CCLName.Name = "CCLName"
        Me.CCLName.Size = New System.Drawing.Size(248, 23)
        Me.CCLName.TabIndex = 13
        '
        'CCFName
        '
        Me.CCFName.Location = New System.Drawing.Point(16, 80)
        Me.CCFName.MaxLength = 20
        Me.CCFName.Name = "CCFName"
        Me.CCFName.Size = New System.Drawing.Size(224, 23)
        Me.CCFName.TabIndex = 12
        '
        'CCExp
        '
        Me.CCExp.Location = New System.Drawing.Point(272, 32)
        Me.CCExp.MaxLength = 4
        Me.CCExp.Name = "CCExp"
        Me.CCExp.Size = New System.Drawing.Size(56, 23)
        Me.CCExp.TabIndex = 10
        Me.CCExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CCNo
        '
        Me.CCNo.Location = New System.Drawing.Point(16, 32)
        Me.CCNo.Name = "CCNo"
        Me.CCNo.Size = New System.Drawing.Size(224, 23)
        Me.CCNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(464, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 17)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Postal Code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(416, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 17)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "State"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(248, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "City"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Card Holder Address"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(248, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Last Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Card Holder First Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(248, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Expiration Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Credit Card Number"
        '
        'TAmt
        '
        Me.TAmt.Location = New System.Drawing.Point(656, 40)
        Me.TAmt.MaxLength = 9
        Me.TAmt.Name = "TAmt"
        Me.TAmt.Size = New System.Drawing.Size(100, 23)
        Me.TAmt.TabIndex = 9
        Me.TAmt.Text = "0.00"
        Me.TAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(384, 56)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(256, 24)
        Me.Processing.TabIndex = 14
        Me.Processing.Text = "Processing . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'chkCustomerPresent
        '
        Me.chkCustomerPresent.AutoSize = True
        Me.chkCustomerPresent.Location = New System.Drawing.Point(432, 56)
        Me.chkCustomerPresent.Name = "chkCustomerPresent"
        Me.chkCustomerPresent.Size = New System.Drawing.Size(140, 21)
        Me.chkCustomerPresent.TabIndex = 19
        Me.chkCustomerPresent.TabStop = False
        Me.chkCustomerPresent.Text = "Customer Present"
        Me.chkCustomerPresent.UseVisualStyleBackColor = True
        '
        'EnterPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 266)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.TAmt)
        Me.Controls.Add(Me.btnUseCard)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PmtTypeList)
        Me.Controls.Add(Me.ChkNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TDesc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.CCPanel)
        Me.Controls.Add(Me.btnEnter)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EnterPayment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enter Payment"
        Me.CCPanel.ResumeLayout(False)
        Me.CCPanel.PerformLayout()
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
    Friend WithEvents btnUseCard As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PmtTypeList As System.Windows.Forms.ComboBox
    Friend WithEvents ChkNo As System.Windows.Forms.TextBox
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
    Friend WithEvents TAmt As System.Windows.Forms.TextBox
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents CCCVV As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkSaveCard As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerPresent As System.Windows.Forms.CheckBox
End Class

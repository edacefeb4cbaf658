<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddVendor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddVendor))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SalesTax = New System.Windows.Forms.TextBox()
        Me.CustNo = New System.Windows.Forms.TextBox()
        Me.CostumeVendor = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Fax = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Contact = New System.Windows.Forms.TextBox()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ZipCode = New System.Windows.Forms.MaskedTextBox()
        Me.City = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.MaskedTextBox()
        Me.VName = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 362.0R
        Me.ReSize1.InitialHostContainerWidth = 504.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(272, 320)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 24)
        Me.btnAdd.TabIndex = 23
        Me.btnAdd.Text = "Add Vendor"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(384, 320)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'SalesTax
        '
        Me.SalesTax.Location = New System.Drawing.Point(128, 264)
        Me.SalesTax.Name = "SalesTax"
        Me.SalesTax.Size = New System.Drawing.Size(96, 23)
        Me.SalesTax.TabIndex = 21
        '
        'CustNo
        '
        Me.CustNo.Location = New System.Drawing.Point(128, 232)
        Me.CustNo.Name = "CustNo"
        Me.CustNo.Size = New System.Drawing.Size(96, 23)
        Me.CustNo.TabIndex = 20
        '
        'CostumeVendor
        '
        Me.CostumeVendor.AutoSize = True
        Me.CostumeVendor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CostumeVendor.Location = New System.Drawing.Point(16, 296)
        Me.CostumeVendor.Name = "CostumeVendor"
        Me.CostumeVendor.Size = New System.Drawing.Size(132, 21)
        Me.CostumeVendor.TabIndex = 22
        Me.CostumeVendor.Text = "Costume Vendor"
        Me.CostumeVendor.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 264)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 24)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Sales Tax Rate"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fax
        '
        Me.Fax.HidePromptOnLeave = True
        Me.Fax.Location = New System.Drawing.Point(288, 168)
        Me.Fax.Margin = New System.Windows.Forms.Padding(4)
        Me.Fax.Mask = "999-000-0000"
        Me.Fax.Name = "Fax"
        Me.Fax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Fax.Size = New System.Drawing.Size(104, 23)
        Me.Fax.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(248, 168)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fax"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Contact"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Contact
        '
        Me.Contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact.Location = New System.Drawing.Point(128, 40)
        Me.Contact.Margin = New System.Windows.Forms.Padding(4)
        Me.Contact.MaxLength = 35
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(216, 23)
        Me.Contact.TabIndex = 12
        Me.Contact.Text = "Contact"
        '
        'EMail
        '
        Me.EMail.Location = New System.Drawing.Point(128, 200)
        Me.EMail.Margin = New System.Windows.Forms.Padding(4)
        Me.EMail.MaxLength = 255
        Me.EMail.Name = "EMail"
        Me.EMail.Size = New System.Drawing.Size(360, 23)
        Me.EMail.TabIndex = 19
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(128, 168)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(104, 23)
        Me.Phone.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "EMail"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 136)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "State"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(192, 136)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Postal Code"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Customer No."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZipCode
        '
        Me.ZipCode.HidePromptOnLeave = True
        Me.ZipCode.Location = New System.Drawing.Point(288, 136)
        Me.ZipCode.Margin = New System.Windows.Forms.Padding(4)
        Me.ZipCode.Mask = ">aaaaaaaaaa"
        Me.ZipCode.Name = "ZipCode"
        Me.ZipCode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ZipCode.Size = New System.Drawing.Size(96, 23)
        Me.ZipCode.TabIndex = 16
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(128, 104)
        Me.City.Margin = New System.Windows.Forms.Padding(4)
        Me.City.MaxLength = 20
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(152, 23)
        Me.City.TabIndex = 14
        '
        'State
        '
        Me.State.HidePromptOnLeave = True
        Me.State.Location = New System.Drawing.Point(128, 136)
        Me.State.Margin = New System.Windows.Forms.Padding(4)
        Me.State.Mask = ">AAA"
        Me.State.Name = "State"
        Me.State.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.State.Size = New System.Drawing.Size(40, 23)
        Me.State.TabIndex = 15
        '
        'VName
        '
        Me.VName.Location = New System.Drawing.Point(128, 8)
        Me.VName.Margin = New System.Windows.Forms.Padding(4)
        Me.VName.MaxLength = 35
        Me.VName.Name = "VName"
        Me.VName.Size = New System.Drawing.Size(216, 23)
        Me.VName.TabIndex = 11
        Me.VName.Text = "Name"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(128, 72)
        Me.Address.Margin = New System.Windows.Forms.Padding(4)
        Me.Address.MaxLength = 35
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(216, 23)
        Me.Address.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "City"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Address"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vendor Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddVendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(504, 362)
        Me.Controls.Add(Me.SalesTax)
        Me.Controls.Add(Me.CustNo)
        Me.Controls.Add(Me.CostumeVendor)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Fax)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.EMail)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ZipCode)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.VName)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddVendor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Vendor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents SalesTax As System.Windows.Forms.TextBox
    Friend WithEvents CustNo As System.Windows.Forms.TextBox
    Friend WithEvents CostumeVendor As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Fax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Contact As System.Windows.Forms.TextBox
    Friend WithEvents EMail As System.Windows.Forms.TextBox
    Friend WithEvents Phone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ZipCode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.MaskedTextBox
    Friend WithEvents VName As System.Windows.Forms.TextBox
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class

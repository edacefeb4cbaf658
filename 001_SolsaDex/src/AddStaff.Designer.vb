<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddStaff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddStaff))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.NewAccount = New System.Windows.Forms.GroupBox()
        Me.StfType = New System.Windows.Forms.ComboBox()
        Me.Zip = New System.Windows.Forms.MaskedTextBox()
        Me.State = New System.Windows.Forms.MaskedTextBox()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.WorkPhone = New System.Windows.Forms.MaskedTextBox()
        Me.Cell = New System.Windows.Forms.MaskedTextBox()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LName = New System.Windows.Forms.TextBox()
        Me.FName = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.NewAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 382.0R
        Me.ReSize1.InitialHostContainerWidth = 472.0R
        Me.ReSize1.Tag = Nothing
        '
        'NewAccount
        '
        Me.NewAccount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.NewAccount.Controls.Add(Me.StfType)
        Me.NewAccount.Controls.Add(Me.Zip)
        Me.NewAccount.Controls.Add(Me.State)
        Me.NewAccount.Controls.Add(Me.City)
        Me.NewAccount.Controls.Add(Me.Address)
        Me.NewAccount.Controls.Add(Me.WorkPhone)
        Me.NewAccount.Controls.Add(Me.Cell)
        Me.NewAccount.Controls.Add(Me.Phone)
        Me.NewAccount.Controls.Add(Me.Label10)
        Me.NewAccount.Controls.Add(Me.Label9)
        Me.NewAccount.Controls.Add(Me.Label8)
        Me.NewAccount.Controls.Add(Me.Label7)
        Me.NewAccount.Controls.Add(Me.Label6)
        Me.NewAccount.Controls.Add(Me.Label5)
        Me.NewAccount.Controls.Add(Me.Label4)
        Me.NewAccount.Controls.Add(Me.Label1)
        Me.NewAccount.Controls.Add(Me.Label3)
        Me.NewAccount.Controls.Add(Me.Label2)
        Me.NewAccount.Controls.Add(Me.LName)
        Me.NewAccount.Controls.Add(Me.FName)
        Me.NewAccount.Location = New System.Drawing.Point(32, 16)
        Me.NewAccount.Name = "NewAccount"
        Me.NewAccount.Size = New System.Drawing.Size(408, 320)
        Me.NewAccount.TabIndex = 0
        Me.NewAccount.TabStop = False
        Me.NewAccount.Text = "New Staff to Add"
        '
        'StfType
        '
        Me.StfType.FormattingEnabled = True
        Me.StfType.Items.AddRange(New Object() {"Teacher", "Assistant", "Office Staff", "Volunteer", "Other"})
        Me.StfType.Location = New System.Drawing.Point(104, 280)
        Me.StfType.Name = "StfType"
        Me.StfType.Size = New System.Drawing.Size(128, 24)
        Me.StfType.TabIndex = 9
        '
        'Zip
        '
        Me.Zip.HidePromptOnLeave = True
        Me.Zip.Location = New System.Drawing.Point(264, 152)
        Me.Zip.Margin = New System.Windows.Forms.Padding(4)
        Me.Zip.Mask = ">aaaaaaaaaa"
        Me.Zip.Name = "Zip"
        Me.Zip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Zip.Size = New System.Drawing.Size(96, 23)
        Me.Zip.TabIndex = 5
        '
        'State
        '
        Me.State.HidePromptOnLeave = True
        Me.State.Location = New System.Drawing.Point(104, 152)
        Me.State.Margin = New System.Windows.Forms.Padding(4)
        Me.State.Mask = ">AAA"
        Me.State.Name = "State"
        Me.State.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.State.Size = New System.Drawing.Size(40, 23)
        Me.State.TabIndex = 4
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(104, 120)
        Me.City.Margin = New System.Windows.Forms.Padding(4)
        Me.City.MaxLength = 20
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(152, 23)
        Me.City.TabIndex = 3
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(104, 88)
        Me.Address.Margin = New System.Windows.Forms.Padding(4)
        Me.Address.MaxLength = 35
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(216, 23)
        Me.Address.TabIndex = 2
        '
        'WorkPhone
        '
        Me.WorkPhone.HidePromptOnLeave = True
        Me.WorkPhone.Location = New System.Drawing.Point(104, 248)
        Me.WorkPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.WorkPhone.Mask = "999-000-0000"
        Me.WorkPhone.Name = "WorkPhone"
        Me.WorkPhone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.WorkPhone.Size = New System.Drawing.Size(104, 23)
        Me.WorkPhone.TabIndex = 8
        '
        'Cell
        '
        Me.Cell.HidePromptOnLeave = True
        Me.Cell.Location = New System.Drawing.Point(104, 216)
        Me.Cell.Margin = New System.Windows.Forms.Padding(4)
        Me.Cell.Mask = "999-000-0000"
        Me.Cell.Name = "Cell"
        Me.Cell.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Cell.Size = New System.Drawing.Size(104, 23)
        Me.Cell.TabIndex = 7
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(104, 184)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(104, 23)
        Me.Phone.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 280)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 17)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Status"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 17)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Work Phone"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Cell"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Phone"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(176, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 17)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Postal Code"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "State"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 17)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "City"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Address"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Last Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "First Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LName
        '
        Me.LName.Location = New System.Drawing.Point(104, 56)
        Me.LName.MaxLength = 35
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(216, 23)
        Me.LName.TabIndex = 1
        '
        'FName
        '
        Me.FName.Location = New System.Drawing.Point(104, 24)
        Me.FName.MaxLength = 20
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(152, 23)
        Me.FName.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(248, 344)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(112, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add Staff"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(376, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'AddStaff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 382)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.NewAccount)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddStaff"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Staff Record"
        Me.NewAccount.ResumeLayout(False)
        Me.NewAccount.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents NewAccount As System.Windows.Forms.GroupBox
    Friend WithEvents LName As System.Windows.Forms.TextBox
    Friend WithEvents FName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WorkPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Cell As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Phone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents State As System.Windows.Forms.MaskedTextBox
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents StfType As System.Windows.Forms.ComboBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddAccount))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.NewAccount = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AcctProspect = New System.Windows.Forms.RadioButton()
        Me.AcctInactive = New System.Windows.Forms.RadioButton()
        Me.AcctActive = New System.Windows.Forms.RadioButton()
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
        Me.ReSize1.InitialHostContainerHeight = 261.0R
        Me.ReSize1.InitialHostContainerWidth = 476.0R
        Me.ReSize1.Tag = Nothing
        '
        'NewAccount
        '
        Me.NewAccount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.NewAccount.Controls.Add(Me.Label1)
        Me.NewAccount.Controls.Add(Me.AcctProspect)
        Me.NewAccount.Controls.Add(Me.AcctInactive)
        Me.NewAccount.Controls.Add(Me.AcctActive)
        Me.NewAccount.Controls.Add(Me.Label3)
        Me.NewAccount.Controls.Add(Me.Label2)
        Me.NewAccount.Controls.Add(Me.LName)
        Me.NewAccount.Controls.Add(Me.FName)
        Me.NewAccount.Location = New System.Drawing.Point(32, 16)
        Me.NewAccount.Name = "NewAccount"
        Me.NewAccount.Size = New System.Drawing.Size(408, 184)
        Me.NewAccount.TabIndex = 0
        Me.NewAccount.TabStop = False
        Me.NewAccount.Text = "New Account to Add"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Account Status"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctProspect
        '
        Me.AcctProspect.Location = New System.Drawing.Point(232, 112)
        Me.AcctProspect.Name = "AcctProspect"
        Me.AcctProspect.Size = New System.Drawing.Size(88, 24)
        Me.AcctProspect.TabIndex = 8
        Me.AcctProspect.Text = "Prospect"
        Me.AcctProspect.UseVisualStyleBackColor = True
        '
        'AcctInactive
        '
        Me.AcctInactive.Location = New System.Drawing.Point(152, 112)
        Me.AcctInactive.Name = "AcctInactive"
        Me.AcctInactive.Size = New System.Drawing.Size(80, 24)
        Me.AcctInactive.TabIndex = 7
        Me.AcctInactive.Text = "Inactive"
        Me.AcctInactive.UseVisualStyleBackColor = True
        '
        'AcctActive
        '
        Me.AcctActive.Checked = True
        Me.AcctActive.Location = New System.Drawing.Point(80, 112)
        Me.AcctActive.Name = "AcctActive"
        Me.AcctActive.Size = New System.Drawing.Size(72, 24)
        Me.AcctActive.TabIndex = 6
        Me.AcctActive.TabStop = True
        Me.AcctActive.Text = "Active"
        Me.AcctActive.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Last Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "First Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LName
        '
        Me.LName.Location = New System.Drawing.Point(96, 56)
        Me.LName.MaxLength = 35
        Me.LName.Name = "LName"
        Me.LName.Size = New System.Drawing.Size(208, 23)
        Me.LName.TabIndex = 4
        '
        'FName
        '
        Me.FName.Location = New System.Drawing.Point(96, 24)
        Me.FName.MaxLength = 20
        Me.FName.Name = "FName"
        Me.FName.Size = New System.Drawing.Size(148, 23)
        Me.FName.TabIndex = 2
        '
        'btnAdd
        '
        Me.btnAdd.AutoSize = True
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(224, 216)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(112, 27)
        Me.btnAdd.TabIndex = 9
        Me.btnAdd.Text = "Add Account"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(352, 216)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 27)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'AddAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 261)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.NewAccount)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddAccount"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Account to School"
        Me.NewAccount.ResumeLayout(False)
        Me.NewAccount.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents AcctProspect As System.Windows.Forms.RadioButton
    Friend WithEvents AcctInactive As System.Windows.Forms.RadioButton
    Friend WithEvents AcctActive As System.Windows.Forms.RadioButton
End Class

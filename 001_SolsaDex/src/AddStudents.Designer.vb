<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddStudents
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddStudents))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AcctName = New System.Windows.Forms.TextBox()
        Me.Student1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Discount1 = New System.Windows.Forms.CheckBox()
        Me.Gender1 = New System.Windows.Forms.ComboBox()
        Me.LName1 = New System.Windows.Forms.TextBox()
        Me.FName1 = New System.Windows.Forms.TextBox()
        Me.Student2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Discount2 = New System.Windows.Forms.CheckBox()
        Me.Gender2 = New System.Windows.Forms.ComboBox()
        Me.LName2 = New System.Windows.Forms.TextBox()
        Me.FName2 = New System.Windows.Forms.TextBox()
        Me.Student3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Discount3 = New System.Windows.Forms.CheckBox()
        Me.Gender3 = New System.Windows.Forms.ComboBox()
        Me.LName3 = New System.Windows.Forms.TextBox()
        Me.FName3 = New System.Windows.Forms.TextBox()
        Me.Student4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Discount4 = New System.Windows.Forms.CheckBox()
        Me.Gender4 = New System.Windows.Forms.ComboBox()
        Me.LName4 = New System.Windows.Forms.TextBox()
        Me.FName4 = New System.Windows.Forms.TextBox()
        Me.Student5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DIscount5 = New System.Windows.Forms.CheckBox()
        Me.Gender5 = New System.Windows.Forms.ComboBox()
        Me.LName5 = New System.Windows.Forms.TextBox()
        Me.FName5 = New System.Windows.Forms.TextBox()
        Me.Student6 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Discount6 = New System.Windows.Forms.CheckBox()
        Me.Gender6 = New System.Windows.Forms.ComboBox()
        Me.LName6 = New System.Windows.Forms.TextBox()
        Me.FName6 = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Student1.SuspendLayout()
        Me.Student2.SuspendLayout()
        Me.Student3.SuspendLayout()
        Me.Student4.SuspendLayout()
        Me.Student5.SuspendLayout()
        Me.Student6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 482.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctName
        '
        Me.AcctName.BackColor = System.Drawing.SystemColors.Window
        Me.AcctName.Location = New System.Drawing.Point(136, 8)
        Me.AcctName.MaxLength = 55
        Me.AcctName.Name = "AcctName"
        Me.AcctName.ReadOnly = True
        Me.AcctName.Size = New System.Drawing.Size(264, 23)
        Me.AcctName.TabIndex = 1
        Me.AcctName.TabStop = False
        '
        'Student1
        '
        Me.Student1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student1.Controls.Add(Me.Label4)
        Me.Student1.Controls.Add(Me.Label3)
        Me.Student1.Controls.Add(Me.Label2)
        Me.Student1.Controls.Add(Me.Discount1)
        Me.Student1.Controls.Add(Me.Gender1)
        Me.Student1.Controls.Add(Me.LName1)
        Me.Student1.Controls.Add(Me.FName1)
        Me.Student1.Enabled = False
        Me.Student1.Location = New System.Drawing.Point(24, 40)
        Me.Student1.Name = "Student1"
        Me.Student1.Size = New System.Drawing.Size(568, 64)
        Me.Student1.TabIndex = 2
        Me.Student1.TabStop = False
        Me.Student1.Text = "Student 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(384, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Gender"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(168, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Last Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "First Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Discount1
        '
        Me.Discount1.AutoSize = True
        Me.Discount1.Location = New System.Drawing.Point(464, 32)
        Me.Discount1.Name = "Discount1"
        Me.Discount1.Size = New System.Drawing.Size(68, 17)
        Me.Discount1.TabIndex = 6
        Me.Discount1.Text = "Discount"
        Me.Discount1.UseVisualStyleBackColor = False
        '
        'Gender1
        '
        Me.Gender1.FormattingEnabled = True
        Me.Gender1.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender1.Location = New System.Drawing.Point(384, 32)
        Me.Gender1.Name = "Gender1"
        Me.Gender1.Size = New System.Drawing.Size(72, 24)
        Me.Gender1.TabIndex = 5
        '
        'LName1
        '
        Me.LName1.Location = New System.Drawing.Point(168, 32)
        Me.LName1.MaxLength = 35
        Me.LName1.Name = "LName1"
        Me.LName1.Size = New System.Drawing.Size(208, 23)
        Me.LName1.TabIndex = 4
        '
        'FName1
        '
        Me.FName1.Location = New System.Drawing.Point(16, 32)
        Me.FName1.MaxLength = 20
        Me.FName1.Name = "FName1"
        Me.FName1.Size = New System.Drawing.Size(148, 23)
        Me.FName1.TabIndex = 3
        '
        'Student2
        '
        Me.Student2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student2.Controls.Add(Me.Label5)
        Me.Student2.Controls.Add(Me.Label6)
        Me.Student2.Controls.Add(Me.Label7)
        Me.Student2.Controls.Add(Me.Discount2)
        Me.Student2.Controls.Add(Me.Gender2)
        Me.Student2.Controls.Add(Me.LName2)
        Me.Student2.Controls.Add(Me.FName2)
        Me.Student2.Enabled = False
        Me.Student2.Location = New System.Drawing.Point(24, 112)
        Me.Student2.Name = "Student2"
        Me.Student2.Size = New System.Drawing.Size(568, 64)
        Me.Student2.TabIndex = 3
        Me.Student2.TabStop = False
        Me.Student2.Text = "Student 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Gender"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(168, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Last Name"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 17)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "First Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Discount2
        '
        Me.Discount2.AutoSize = True
        Me.Discount2.Location = New System.Drawing.Point(464, 32)
        Me.Discount2.Name = "Discount2"
        Me.Discount2.Size = New System.Drawing.Size(68, 17)
        Me.Discount2.TabIndex = 6
        Me.Discount2.Text = "Discount"
        Me.Discount2.UseVisualStyleBackColor = True
        '
        'Gender2
        '
        Me.Gender2.FormattingEnabled = True
        Me.Gender2.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender2.Location = New System.Drawing.Point(384, 32)
        Me.Gender2.Name = "Gender2"
        Me.Gender2.Size = New System.Drawing.Size(72, 24)
        Me.Gender2.TabIndex = 5
        '
        'LName2
        '
        Me.LName2.Location = New System.Drawing.Point(168, 32)
        Me.LName2.MaxLength = 35
        Me.LName2.Name = "LName2"
        Me.LName2.Size = New System.Drawing.Size(208, 23)
        Me.LName2.TabIndex = 4
        '
        'FName2
        '
        Me.FName2.Location = New System.Drawing.Point(16, 32)
        Me.FName2.MaxLength = 20
        Me.FName2.Name = "FName2"
        Me.FName2.Size = New System.Drawing.Size(148, 23)
        Me.FName2.TabIndex = 3
        '
        'Student3
        '
        Me.Student3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student3.Controls.Add(Me.Label8)
        Me.Student3.Controls.Add(Me.Label9)
        Me.Student3.Controls.Add(Me.Label10)
        Me.Student3.Controls.Add(Me.Discount3)
        Me.Student3.Controls.Add(Me.Gender3)
        Me.Student3.Controls.Add(Me.LName3)
        Me.Student3.Controls.Add(Me.FName3)
        Me.Student3.Enabled = False
        Me.Student3.Location = New System.Drawing.Point(24, 176)
        Me.Student3.Name = "Student3"
        Me.Student3.Size = New System.Drawing.Size(568, 64)
        Me.Student3.TabIndex = 4
        Me.Student3.TabStop = False
        Me.Student3.Text = "Student 3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(384, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Gender"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(168, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Last Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 17)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "First Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Discount3
        '
        Me.Discount3.AutoSize = True
        Me.Discount3.Location = New System.Drawing.Point(464, 32)
        Me.Discount3.Name = "Discount3"
        Me.Discount3.Size = New System.Drawing.Size(68, 17)
        Me.Discount3.TabIndex = 6
        Me.Discount3.Text = "Discount"
        Me.Discount3.UseVisualStyleBackColor = True
        '
        'Gender3
        '
        Me.Gender3.FormattingEnabled = True
        Me.Gender3.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender3.Location = New System.Drawing.Point(384, 32)
        Me.Gender3.Name = "Gender3"
        Me.Gender3.Size = New System.Drawing.Size(72, 24)
        Me.Gender3.TabIndex = 5
        '
        'LName3
        '
        Me.LName3.Location = New System.Drawing.Point(168, 32)
        Me.LName3.MaxLength = 35
        Me.LName3.Name = "LName3"
        Me.LName3.Size = New System.Drawing.Size(208, 23)
        Me.LName3.TabIndex = 4
        '
        'FName3
        '
        Me.FName3.Location = New System.Drawing.Point(16, 32)
        Me.FName3.MaxLength = 20
        Me.FName3.Name = "FName3"
        Me.FName3.Size = New System.Drawing.Size(148, 23)
        Me.FName3.TabIndex = 3
        '
        'Student4
        '
        Me.Student4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student4.Controls.Add(Me.Label11)
        Me.Student4.Controls.Add(Me.Label12)
        Me.Student4.Controls.Add(Me.Label13)
        Me.Student4.Controls.Add(Me.Discount4)
        Me.Student4.Controls.Add(Me.Gender4)
        Me.Student4.Controls.Add(Me.LName4)
        Me.Student4.Controls.Add(Me.FName4)
        Me.Student4.Enabled = False
        Me.Student4.Location = New System.Drawing.Point(24, 240)
        Me.Student4.Name = "Student4"
        Me.Student4.Size = New System.Drawing.Size(568, 64)
        Me.Student4.TabIndex = 5
        Me.Student4.TabStop = False
        Me.Student4.Text = "Student 4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(384, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Gender"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(168, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 17)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Last Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 17)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "First Name"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Discount4
        '
        Me.Discount4.AutoSize = True
        Me.Discount4.Location = New System.Drawing.Point(464, 32)
        Me.Discount4.Name = "Discount4"
        Me.Discount4.Size = New System.Drawing.Size(68, 17)
        Me.Discount4.TabIndex = 6
        Me.Discount4.Text = "Discount"
        Me.Discount4.UseVisualStyleBackColor = True
        '
        'Gender4
        '
        Me.Gender4.FormattingEnabled = True
        Me.Gender4.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender4.Location = New System.Drawing.Point(384, 32)
        Me.Gender4.Name = "Gender4"
        Me.Gender4.Size = New System.Drawing.Size(72, 24)
        Me.Gender4.TabIndex = 5
        '
        'LName4
        '
        Me.LName4.Location = New System.Drawing.Point(168, 32)
        Me.LName4.MaxLength = 35
        Me.LName4.Name = "LName4"
        Me.LName4.Size = New System.Drawing.Size(208, 23)
        Me.LName4.TabIndex = 4
        '
        'FName4
        '
        Me.FName4.Location = New System.Drawing.Point(16, 32)
        Me.FName4.MaxLength = 20
        Me.FName4.Name = "FName4"
        Me.FName4.Size = New System.Drawing.Size(148, 23)
        Me.FName4.TabIndex = 3
        '
        'Student5
        '
        Me.Student5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student5.Controls.Add(Me.Label14)
        Me.Student5.Controls.Add(Me.Label15)
        Me.Student5.Controls.Add(Me.Label16)
        Me.Student5.Controls.Add(Me.DIscount5)
        Me.Student5.Controls.Add(Me.Gender5)
        Me.Student5.Controls.Add(Me.LName5)
        Me.Student5.Controls.Add(Me.FName5)
        Me.Student5.Enabled = False
        Me.Student5.Location = New System.Drawing.Point(24, 304)
        Me.Student5.Name = "Student5"
        Me.Student5.Size = New System.Drawing.Size(568, 64)
        Me.Student5.TabIndex = 6
        Me.Student5.TabStop = False
        Me.Student5.Text = "Student 5"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(384, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Gender"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(168, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Last Name"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 17)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "First Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DIscount5
        '
        Me.DIscount5.AutoSize = True
        Me.DIscount5.Location = New System.Drawing.Point(464, 32)
        Me.DIscount5.Name = "DIscount5"
        Me.DIscount5.Size = New System.Drawing.Size(68, 17)
        Me.DIscount5.TabIndex = 6
        Me.DIscount5.Text = "Discount"
        Me.DIscount5.UseVisualStyleBackColor = True
        '
        'Gender5
        '
        Me.Gender5.FormattingEnabled = True
        Me.Gender5.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender5.Location = New System.Drawing.Point(384, 32)
        Me.Gender5.Name = "Gender5"
        Me.Gender5.Size = New System.Drawing.Size(72, 24)
        Me.Gender5.TabIndex = 5
        '
        'LName5
        '
        Me.LName5.Location = New System.Drawing.Point(168, 32)
        Me.LName5.MaxLength = 35
        Me.LName5.Name = "LName5"
        Me.LName5.Size = New System.Drawing.Size(208, 23)
        Me.LName5.TabIndex = 4
        '
        'FName5
        '
        Me.FName5.Location = New System.Drawing.Point(16, 32)
        Me.FName5.MaxLength = 20
        Me.FName5.Name = "FName5"
        Me.FName5.Size = New System.Drawing.Size(148, 23)
        Me.FName5.TabIndex = 3
        '
        'Student6
        '
        Me.Student6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Student6.Controls.Add(Me.Label17)
        Me.Student6.Controls.Add(Me.Label18)
        Me.Student6.Controls.Add(Me.Label19)
        Me.Student6.Controls.Add(Me.Discount6)
        Me.Student6.Controls.Add(Me.Gender6)
        Me.Student6.Controls.Add(Me.LName6)
        Me.Student6.Controls.Add(Me.FName6)
        Me.Student6.Enabled = False
        Me.Student6.Location = New System.Drawing.Point(24, 368)
        Me.Student6.Name = "Student6"
        Me.Student6.Size = New System.Drawing.Size(568, 64)
        Me.Student6.TabIndex = 7
        Me.Student6.TabStop = False
        Me.Student6.Text = "Student 6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(384, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Gender"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(168, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 17)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Last Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 17)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "First Name"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Discount6
        '
        Me.Discount6.AutoSize = True
        Me.Discount6.Location = New System.Drawing.Point(464, 32)
        Me.Discount6.Name = "Discount6"
        Me.Discount6.Size = New System.Drawing.Size(68, 17)
        Me.Discount6.TabIndex = 6
        Me.Discount6.Text = "Discount"
        Me.Discount6.UseVisualStyleBackColor = True
        '
        'Gender6
        '
        Me.Gender6.FormattingEnabled = True
        Me.Gender6.Items.AddRange(New Object() {"Female", "Male"})
        Me.Gender6.Location = New System.Drawing.Point(384, 32)
        Me.Gender6.Name = "Gender6"
        Me.Gender6.Size = New System.Drawing.Size(72, 24)
        Me.Gender6.TabIndex = 5
        '
        'LName6
        '
        Me.LName6.Location = New System.Drawing.Point(168, 32)
        Me.LName6.MaxLength = 35
        Me.LName6.Name = "LName6"
        Me.LName6.Size = New System.Drawing.Size(208, 23)
        Me.LName6.TabIndex = 4
        '
        'FName6
        '
        Me.FName6.Location = New System.Drawing.Point(16, 32)
        Me.FName6.MaxLength = 20
        Me.FName6.Name = "FName6"
        Me.FName6.Size = New System.Drawing.Size(148, 23)
        Me.FName6.TabIndex = 3
        '
        'btnAdd
        '
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(384, 448)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(112, 24)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add Students"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(504, 448)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'AddStudents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 482)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Student6)
        Me.Controls.Add(Me.Student5)
        Me.Controls.Add(Me.Student4)
        Me.Controls.Add(Me.Student3)
        Me.Controls.Add(Me.Student2)
        Me.Controls.Add(Me.Student1)
        Me.Controls.Add(Me.AcctName)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddStudents"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Students to Account"
        Me.Student1.ResumeLayout(False)
        Me.Student1.PerformLayout()
        Me.Student2.ResumeLayout(False)
        Me.Student2.PerformLayout()
        Me.Student3.ResumeLayout(False)
        Me.Student3.PerformLayout()
        Me.Student4.ResumeLayout(False)
        Me.Student4.PerformLayout()
        Me.Student5.ResumeLayout(False)
        Me.Student5.PerformLayout()
        Me.Student6.ResumeLayout(False)
        Me.Student6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Student1 As System.Windows.Forms.GroupBox
    Friend WithEvents LName1 As System.Windows.Forms.TextBox
    Friend WithEvents FName1 As System.Windows.Forms.TextBox
    Friend WithEvents AcctName As System.Windows.Forms.TextBox
    Friend WithEvents Discount1 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Student6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Discount6 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender6 As System.Windows.Forms.ComboBox
    Friend WithEvents LName6 As System.Windows.Forms.TextBox
    Friend WithEvents FName6 As System.Windows.Forms.TextBox
    Friend WithEvents Student5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DIscount5 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender5 As System.Windows.Forms.ComboBox
    Friend WithEvents LName5 As System.Windows.Forms.TextBox
    Friend WithEvents FName5 As System.Windows.Forms.TextBox
    Friend WithEvents Student4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Discount4 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender4 As System.Windows.Forms.ComboBox
    Friend WithEvents LName4 As System.Windows.Forms.TextBox
    Friend WithEvents FName4 As System.Windows.Forms.TextBox
    Friend WithEvents Student3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Discount3 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender3 As System.Windows.Forms.ComboBox
    Friend WithEvents LName3 As System.Windows.Forms.TextBox
    Friend WithEvents FName3 As System.Windows.Forms.TextBox
    Friend WithEvents Student2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Discount2 As System.Windows.Forms.CheckBox
    Friend WithEvents Gender2 As System.Windows.Forms.ComboBox
    Friend WithEvents LName2 As System.Windows.Forms.TextBox
    Friend WithEvents FName2 As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
End Class

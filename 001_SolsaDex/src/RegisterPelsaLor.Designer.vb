<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterPelsaLor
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
    Friend WithEvents btnExit As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegisterPelsaLor))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.DBVersion = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblStudentCheckIn = New System.Windows.Forms.Label()
        Me.lblOnlineRegistration = New System.Windows.Forms.Label()
        Me.lblPointofSale = New System.Windows.Forms.Label()
        Me.lblNetworkUsers = New System.Windows.Forms.Label()
        Me.lblMaxStudents = New System.Windows.Forms.Label()
        Me.lblProgMode = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgDate = New System.Windows.Forms.Label()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.StatusBox = New System.Windows.Forms.GroupBox()
        Me.RegisterBox = New System.Windows.Forms.GroupBox()
        Me.RegNo = New System.Windows.Forms.TextBox()
        Me.btnUnlock = New System.Windows.Forms.Button()
        Me.ComputerID = New System.Windows.Forms.Label()
        Me.EntryNo = New System.Windows.Forms.Label()
        Me.LicenseData = New System.Windows.Forms.TextBox()
        Me.LicenseNo = New System.Windows.Forms.TextBox()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBox.SuspendLayout()
        Me.RegisterBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(328, 96)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 25)
        Me.btnExit.TabIndex = 4
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'DBVersion
        '
        Me.DBVersion.BackColor = System.Drawing.SystemColors.Control
        Me.DBVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DBVersion.Location = New System.Drawing.Point(192, 104)
        Me.DBVersion.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.DBVersion.Name = "DBVersion"
        Me.DBVersion.Size = New System.Drawing.Size(248, 21)
        Me.DBVersion.TabIndex = 5
        Me.DBVersion.Text = "DBVersion"
        Me.DBVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(48, 184)
        Me.Label10.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 21)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Student Check In"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(48, 152)
        Me.Label9.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 21)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Online Registration"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(48, 120)
        Me.Label8.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 21)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Point of Sale"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(48, 88)
        Me.Label7.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 21)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Network Users"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(48, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 21)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Maximum Students"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(48, 24)
        Me.Label5.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 21)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Program Mode"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStudentCheckIn
        '
        Me.lblStudentCheckIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblStudentCheckIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStudentCheckIn.Location = New System.Drawing.Point(184, 184)
        Me.lblStudentCheckIn.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblStudentCheckIn.Name = "lblStudentCheckIn"
        Me.lblStudentCheckIn.Size = New System.Drawing.Size(176, 21)
        Me.lblStudentCheckIn.TabIndex = 11
        Me.lblStudentCheckIn.Text = "lblStudentCheckIn"
        Me.lblStudentCheckIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOnlineRegistration
        '
        Me.lblOnlineRegistration.BackColor = System.Drawing.SystemColors.Control
        Me.lblOnlineRegistration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnlineRegistration.Location = New System.Drawing.Point(184, 152)
        Me.lblOnlineRegistration.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblOnlineRegistration.Name = "lblOnlineRegistration"
        Me.lblOnlineRegistration.Size = New System.Drawing.Size(176, 21)
        Me.lblOnlineRegistration.TabIndex = 9
        Me.lblOnlineRegistration.Text = "lblOnlineRegistration"
        Me.lblOnlineRegistration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPointofSale
        '
        Me.lblPointofSale.BackColor = System.Drawing.SystemColors.Control
        Me.lblPointofSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPointofSale.Location = New System.Drawing.Point(184, 120)
        Me.lblPointofSale.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblPointofSale.Name = "lblPointofSale"
        Me.lblPointofSale.Size = New System.Drawing.Size(176, 21)
        Me.lblPointofSale.TabIndex = 7
        Me.lblPointofSale.Text = "lblPointofSale"
        Me.lblPointofSale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNetworkUsers
        '
        Me.lblNetworkUsers.BackColor = System.Drawing.SystemColors.Control
        Me.lblNetworkUsers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNetworkUsers.Location = New System.Drawing.Point(184, 88)
        Me.lblNetworkUsers.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblNetworkUsers.Name = "lblNetworkUsers"
        Me.lblNetworkUsers.Size = New System.Drawing.Size(176, 21)
        Me.lblNetworkUsers.TabIndex = 5
        Me.lblNetworkUsers.Text = "lblNetworkUsers"
        Me.lblNetworkUsers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxStudents
        '
        Me.lblMaxStudents.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxStudents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMaxStudents.Location = New System.Drawing.Point(184, 56)
        Me.lblMaxStudents.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblMaxStudents.Name = "lblMaxStudents"
        Me.lblMaxStudents.Size = New System.Drawing.Size(176, 21)
        Me.lblMaxStudents.TabIndex = 3
        Me.lblMaxStudents.Text = "lblMaxStudents"
        Me.lblMaxStudents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgMode
        '
        Me.lblProgMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProgMode.Location = New System.Drawing.Point(184, 24)
        Me.lblProgMode.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblProgMode.Name = "lblProgMode"
        Me.lblProgMode.Size = New System.Drawing.Size(176, 21)
        Me.lblProgMode.TabIndex = 1
        Me.lblProgMode.Text = "lblProgMode"
        Me.lblProgMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(64, 40)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 21)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Computer ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgDate
        '
        Me.ProgDate.BackColor = System.Drawing.SystemColors.Control
        Me.ProgDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProgDate.Location = New System.Drawing.Point(192, 80)
        Me.ProgDate.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.ProgDate.Name = "ProgDate"
        Me.ProgDate.Size = New System.Drawing.Size(248, 21)
        Me.ProgDate.TabIndex = 4
        Me.ProgDate.Text = "ProgDate"
        Me.ProgDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelProductName
        '
        Me.LabelProductName.BackColor = System.Drawing.SystemColors.Control
        Me.LabelProductName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProductName.Location = New System.Drawing.Point(192, 32)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(248, 21)
        Me.LabelProductName.TabIndex = 2
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCopyright.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCopyright.Location = New System.Drawing.Point(192, 56)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(248, 21)
        Me.LabelCopyright.TabIndex = 3
        Me.LabelCopyright.Text = "Copyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCompanyName.Location = New System.Drawing.Point(192, 8)
        Me.LabelCompanyName.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(248, 21)
        Me.LabelCompanyName.TabIndex = 1
        Me.LabelCompanyName.Text = "Company Name"
        Me.LabelCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(56, 8)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(116, 116)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 47
        Me.LogoPictureBox.TabStop = False
        '
        'Label0
        '
        Me.Label0.BackColor = System.Drawing.SystemColors.Control
        Me.Label0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label0.Location = New System.Drawing.Point(64, 16)
        Me.Label0.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(112, 21)
        Me.Label0.TabIndex = 8
        Me.Label0.Text = "Entry Number"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(64, 112)
        Me.Label4.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Registration No."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(64, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 21)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "License Number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(64, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 21)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "License Data"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 484.0R
        Me.ReSize1.InitialHostContainerWidth = 474.0R
        Me.ReSize1.Tag = Nothing
        '
        'StatusBox
        '
        Me.StatusBox.Controls.Add(Me.Label5)
        Me.StatusBox.Controls.Add(Me.Label6)
        Me.StatusBox.Controls.Add(Me.Label7)
        Me.StatusBox.Controls.Add(Me.Label8)
        Me.StatusBox.Controls.Add(Me.Label9)
        Me.StatusBox.Controls.Add(Me.Label10)
        Me.StatusBox.Controls.Add(Me.lblProgMode)
        Me.StatusBox.Controls.Add(Me.lblMaxStudents)
        Me.StatusBox.Controls.Add(Me.lblNetworkUsers)
        Me.StatusBox.Controls.Add(Me.lblPointofSale)
        Me.StatusBox.Controls.Add(Me.lblOnlineRegistration)
        Me.StatusBox.Controls.Add(Me.lblStudentCheckIn)
        Me.StatusBox.Location = New System.Drawing.Point(32, 264)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Size = New System.Drawing.Size(408, 216)
        Me.StatusBox.TabIndex = 6
        Me.StatusBox.TabStop = False
        Me.StatusBox.Text = "Current Program Status"
        '
        'RegisterBox
        '
        Me.RegisterBox.BackColor = System.Drawing.SystemColors.Control
        Me.RegisterBox.Controls.Add(Me.RegNo)
        Me.RegisterBox.Controls.Add(Me.btnUnlock)
        Me.RegisterBox.Controls.Add(Me.ComputerID)
        Me.RegisterBox.Controls.Add(Me.EntryNo)
        Me.RegisterBox.Controls.Add(Me.LicenseData)
        Me.RegisterBox.Controls.Add(Me.LicenseNo)
        Me.RegisterBox.Controls.Add(Me.Label0)
        Me.RegisterBox.Controls.Add(Me.Label3)
        Me.RegisterBox.Controls.Add(Me.Label1)
        Me.RegisterBox.Controls.Add(Me.Label2)
        Me.RegisterBox.Controls.Add(Me.Label4)
        Me.RegisterBox.Controls.Add(Me.btnExit)
        Me.RegisterBox.Location = New System.Drawing.Point(32, 128)
        Me.RegisterBox.Name = "RegisterBox"
        Me.RegisterBox.Size = New System.Drawing.Size(408, 136)
        Me.RegisterBox.TabIndex = 0
        Me.RegisterBox.TabStop = False
        Me.RegisterBox.Text = "Register DanceWorks"
        '
        'RegNo
        '
        Me.RegNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RegNo.Location = New System.Drawing.Point(176, 112)
        Me.RegNo.MaxLength = 10
        Me.RegNo.Name = "RegNo"
        Me.RegNo.Size = New System.Drawing.Size(112, 23)
        Me.RegNo.TabIndex = 2
        Me.RegNo.Text = "AK-234200J"
        Me.RegNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnUnlock
        '
        Me.btnUnlock.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnlock.Location = New System.Drawing.Point(328, 64)
        Me.btnUnlock.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUnlock.Name = "btnUnlock"
        Me.btnUnlock.Size = New System.Drawing.Size(72, 25)
        Me.btnUnlock.TabIndex = 3
        Me.btnUnlock.Text = "&Unlock"
        Me.btnUnlock.UseVisualStyleBackColor = False
        '
        'ComputerID
        '
        Me.ComputerID.BackColor = System.Drawing.SystemColors.Window
        Me.ComputerID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ComputerID.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComputerID.Location = New System.Drawing.Point(176, 40)
        Me.ComputerID.Name = "ComputerID"
        Me.ComputerID.Size = New System.Drawing.Size(112, 24)
        Me.ComputerID.TabIndex = 7
        Me.ComputerID.Text = "6721342"
        Me.ComputerID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EntryNo
        '
        Me.EntryNo.BackColor = System.Drawing.SystemColors.Window
        Me.EntryNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EntryNo.Font = New System.Drawing.Font("Lucida Console", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryNo.Location = New System.Drawing.Point(176, 16)
        Me.EntryNo.Name = "EntryNo"
        Me.EntryNo.Size = New System.Drawing.Size(112, 24)
        Me.EntryNo.TabIndex = 6
        Me.EntryNo.Text = "313444686"
        Me.EntryNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LicenseData
        '
        Me.LicenseData.Location = New System.Drawing.Point(176, 88)
        Me.LicenseData.Name = "LicenseData"
        Me.LicenseData.Size = New System.Drawing.Size(112, 23)
        Me.LicenseData.TabIndex = 1
        Me.LicenseData.Text = "0"
        Me.LicenseData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LicenseNo
        '
        Me.LicenseNo.Location = New System.Drawing.Point(176, 64)
        Me.LicenseNo.Name = "LicenseNo"
        Me.LicenseNo.Size = New System.Drawing.Size(112, 23)
        Me.LicenseNo.TabIndex = 0
        Me.LicenseNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RegisterPelsaLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(474, 484)
        Me.Controls.Add(Me.StatusBox)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.ProgDate)
        Me.Controls.Add(Me.LabelProductName)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.DBVersion)
        Me.Controls.Add(Me.RegisterBox)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegisterPelsaLor"
        Me.Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Register DanceWorks"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBox.ResumeLayout(False)
        Me.RegisterBox.ResumeLayout(False)
        Me.RegisterBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DBVersion As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStudentCheckIn As System.Windows.Forms.Label
    Friend WithEvents lblOnlineRegistration As System.Windows.Forms.Label
    Friend WithEvents lblPointofSale As System.Windows.Forms.Label
    Friend WithEvents lblNetworkUsers As System.Windows.Forms.Label
    Friend WithEvents lblMaxStudents As System.Windows.Forms.Label
    Friend WithEvents lblProgMode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgDate As System.Windows.Forms.Label
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents StatusBox As System.Windows.Forms.GroupBox
    Friend WithEvents RegisterBox As System.Windows.Forms.GroupBox
    Friend WithEvents ComputerID As System.Windows.Forms.Label
    Friend WithEvents EntryNo As System.Windows.Forms.Label
    Friend WithEvents LicenseData As System.Windows.Forms.TextBox
    Friend WithEvents LicenseNo As System.Windows.Forms.TextBox
    Friend WithEvents btnUnlock As System.Windows.Forms.Button
    Friend WithEvents RegNo As System.Windows.Forms.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutPelsaLor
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
    Friend WithEvents OKButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutPelsaLor))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.DBVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblStudentCheckIn = New System.Windows.Forms.Label()
        Me.lblOnlineRegistration = New System.Windows.Forms.Label()
        Me.lblPointofSale = New System.Windows.Forms.Label()
        Me.lblNetworkUsers = New System.Windows.Forms.Label()
        Me.lblMaxStudents = New System.Windows.Forms.Label()
        Me.lblProgMode = New System.Windows.Forms.Label()
        Me.DataPath = New System.Windows.Forms.Label()
        Me.ProgPath = New System.Windows.Forms.Label()
        Me.ProgDate = New System.Windows.Forms.Label()
        Me.LabelProductName = New System.Windows.Forms.Label()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.RegNo = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(392, 440)
        Me.OKButton.Margin = New System.Windows.Forms.Padding(4)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(64, 25)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "&OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'DBVersion
        '
        Me.DBVersion.BackColor = System.Drawing.SystemColors.Control
        Me.DBVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DBVersion.Location = New System.Drawing.Point(208, 104)
        Me.DBVersion.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.DBVersion.Name = "DBVersion"
        Me.DBVersion.Size = New System.Drawing.Size(248, 21)
        Me.DBVersion.TabIndex = 28
        Me.DBVersion.Text = "DBVersion"
        Me.DBVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(64, 440)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 21)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Student Check In"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(64, 408)
        Me.Label13.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 21)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Online Registration"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(64, 376)
        Me.Label11.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 21)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Point of Sale"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(64, 344)
        Me.Label9.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 21)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Network Users"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(64, 312)
        Me.Label6.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 21)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Maximum Students"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(64, 280)
        Me.Label5.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 21)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Program Mode"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStudentCheckIn
        '
        Me.lblStudentCheckIn.BackColor = System.Drawing.SystemColors.Control
        Me.lblStudentCheckIn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStudentCheckIn.Location = New System.Drawing.Point(200, 440)
        Me.lblStudentCheckIn.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblStudentCheckIn.Name = "lblStudentCheckIn"
        Me.lblStudentCheckIn.Size = New System.Drawing.Size(176, 21)
        Me.lblStudentCheckIn.TabIndex = 40
        Me.lblStudentCheckIn.Text = "lblStudentCheckIn"
        Me.lblStudentCheckIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOnlineRegistration
        '
        Me.lblOnlineRegistration.BackColor = System.Drawing.SystemColors.Control
        Me.lblOnlineRegistration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnlineRegistration.Location = New System.Drawing.Point(200, 408)
        Me.lblOnlineRegistration.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblOnlineRegistration.Name = "lblOnlineRegistration"
        Me.lblOnlineRegistration.Size = New System.Drawing.Size(176, 21)
        Me.lblOnlineRegistration.TabIndex = 39
        Me.lblOnlineRegistration.Text = "lblOnlineRegistration"
        Me.lblOnlineRegistration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPointofSale
        '
        Me.lblPointofSale.BackColor = System.Drawing.SystemColors.Control
        Me.lblPointofSale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPointofSale.Location = New System.Drawing.Point(200, 376)
        Me.lblPointofSale.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblPointofSale.Name = "lblPointofSale"
        Me.lblPointofSale.Size = New System.Drawing.Size(176, 21)
        Me.lblPointofSale.TabIndex = 38
        Me.lblPointofSale.Text = "lblPointofSale"
        Me.lblPointofSale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNetworkUsers
        '
        Me.lblNetworkUsers.BackColor = System.Drawing.SystemColors.Control
        Me.lblNetworkUsers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNetworkUsers.Location = New System.Drawing.Point(200, 344)
        Me.lblNetworkUsers.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblNetworkUsers.Name = "lblNetworkUsers"
        Me.lblNetworkUsers.Size = New System.Drawing.Size(176, 21)
        Me.lblNetworkUsers.TabIndex = 37
        Me.lblNetworkUsers.Text = "lblNetworkUsers"
        Me.lblNetworkUsers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxStudents
        '
        Me.lblMaxStudents.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaxStudents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMaxStudents.Location = New System.Drawing.Point(200, 312)
        Me.lblMaxStudents.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblMaxStudents.Name = "lblMaxStudents"
        Me.lblMaxStudents.Size = New System.Drawing.Size(176, 21)
        Me.lblMaxStudents.TabIndex = 36
        Me.lblMaxStudents.Text = "lblMaxStudents"
        Me.lblMaxStudents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProgMode
        '
        Me.lblProgMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblProgMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProgMode.Location = New System.Drawing.Point(200, 280)
        Me.lblProgMode.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.lblProgMode.Name = "lblProgMode"
        Me.lblProgMode.Size = New System.Drawing.Size(176, 21)
        Me.lblProgMode.TabIndex = 35
        Me.lblProgMode.Text = "lblProgMode"
        Me.lblProgMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataPath
        '
        Me.DataPath.BackColor = System.Drawing.SystemColors.Control
        Me.DataPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataPath.Location = New System.Drawing.Point(8, 192)
        Me.DataPath.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.DataPath.Name = "DataPath"
        Me.DataPath.Size = New System.Drawing.Size(448, 48)
        Me.DataPath.TabIndex = 46
        Me.DataPath.Text = "DataPath"
        '
        'ProgPath
        '
        Me.ProgPath.BackColor = System.Drawing.SystemColors.Control
        Me.ProgPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProgPath.Location = New System.Drawing.Point(8, 152)
        Me.ProgPath.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.ProgPath.Name = "ProgPath"
        Me.ProgPath.Size = New System.Drawing.Size(448, 21)
        Me.ProgPath.TabIndex = 45
        Me.ProgPath.Text = "ProgPath"
        Me.ProgPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgDate
        '
        Me.ProgDate.BackColor = System.Drawing.SystemColors.Control
        Me.ProgDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProgDate.Location = New System.Drawing.Point(208, 80)
        Me.ProgDate.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.ProgDate.Name = "ProgDate"
        Me.ProgDate.Size = New System.Drawing.Size(248, 21)
        Me.ProgDate.TabIndex = 44
        Me.ProgDate.Text = "ProgDate"
        Me.ProgDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelProductName
        '
        Me.LabelProductName.BackColor = System.Drawing.SystemColors.Control
        Me.LabelProductName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProductName.Location = New System.Drawing.Point(208, 32)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(248, 21)
        Me.LabelProductName.TabIndex = 41
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCopyright.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCopyright.Location = New System.Drawing.Point(208, 56)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(248, 21)
        Me.LabelCopyright.TabIndex = 42
        Me.LabelCopyright.Text = "Copyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCompanyName.Location = New System.Drawing.Point(208, 8)
        Me.LabelCompanyName.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(248, 21)
        Me.LabelCompanyName.TabIndex = 43
        Me.LabelCompanyName.Text = "Company Name"
        Me.LabelCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.BackColor = System.Drawing.SystemColors.Control
        Me.LogoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(8, 8)
        Me.LogoPictureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(190, 122)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 47
        Me.LogoPictureBox.TabStop = False
        '
        'RegNo
        '
        Me.RegNo.BackColor = System.Drawing.SystemColors.Control
        Me.RegNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RegNo.Location = New System.Drawing.Point(200, 248)
        Me.RegNo.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.RegNo.Name = "RegNo"
        Me.RegNo.Size = New System.Drawing.Size(176, 21)
        Me.RegNo.TabIndex = 48
        Me.RegNo.Text = "RegNo"
        Me.RegNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(64, 248)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 21)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Registration Number"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Program Path"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 16)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Data Path"
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 468.0R
        Me.ReSize1.InitialHostContainerWidth = 466.0R
        Me.ReSize1.Tag = Nothing
        '
        'AboutPelsaLor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(466, 468)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RegNo)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.DataPath)
        Me.Controls.Add(Me.ProgPath)
        Me.Controls.Add(Me.ProgDate)
        Me.Controls.Add(Me.LabelProductName)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.lblStudentCheckIn)
        Me.Controls.Add(Me.lblOnlineRegistration)
        Me.Controls.Add(Me.lblPointofSale)
        Me.Controls.Add(Me.lblNetworkUsers)
        Me.Controls.Add(Me.lblMaxStudents)
        Me.Controls.Add(Me.lblProgMode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DBVersion)
        Me.Controls.Add(Me.OKButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutPelsaLor"
        Me.Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About DanceWorks"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DBVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStudentCheckIn As System.Windows.Forms.Label
    Friend WithEvents lblOnlineRegistration As System.Windows.Forms.Label
    Friend WithEvents lblPointofSale As System.Windows.Forms.Label
    Friend WithEvents lblNetworkUsers As System.Windows.Forms.Label
    Friend WithEvents lblMaxStudents As System.Windows.Forms.Label
    Friend WithEvents lblProgMode As System.Windows.Forms.Label
    Friend WithEvents DataPath As System.Windows.Forms.Label
    Friend WithEvents ProgPath As System.Windows.Forms.Label
    Friend WithEvents ProgDate As System.Windows.Forms.Label
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents RegNo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
End Class

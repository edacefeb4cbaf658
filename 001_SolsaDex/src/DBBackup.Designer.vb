<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBBackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DBBackup))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnBackup = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.Tab1 = New System.Windows.Forms.TabControl
        Me.Page1 = New System.Windows.Forms.TabPage
        Me.btnNext1 = New System.Windows.Forms.Button
        Me.btnChangeDrive = New System.Windows.Forms.Button
        Me.BackupDrive = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Page2 = New System.Windows.Forms.TabPage
        Me.btnBack1 = New System.Windows.Forms.Button
        Me.btnNext2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DBList = New System.Windows.Forms.CheckedListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Page3 = New System.Windows.Forms.TabPage
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnBack2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.BackupFile = New System.Windows.Forms.Label
        Me.Destination = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Tab1.SuspendLayout()
        Me.Page1.SuspendLayout()
        Me.Page2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Page3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 442.0!
        Me.ReSize1.InitialHostContainerWidth = 624.0!
        Me.ReSize1.Tag = Nothing
        '
        'btnBackup
        '
        Me.btnBackup.Enabled = False
        Me.btnBackup.Location = New System.Drawing.Point(504, 240)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(80, 24)
        Me.btnBackup.TabIndex = 5
        Me.btnBackup.Text = "Backup"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(520, 408)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(88, 24)
        Me.btnMainMenu.TabIndex = 11
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.Page1)
        Me.Tab1.Controls.Add(Me.Page2)
        Me.Tab1.Controls.Add(Me.Page3)
        Me.Tab1.ItemSize = New System.Drawing.Size(96, 1)
        Me.Tab1.Location = New System.Drawing.Point(8, 0)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(608, 304)
        Me.Tab1.TabIndex = 0
        '
        'Page1
        '
        Me.Page1.BackColor = System.Drawing.SystemColors.Control
        Me.Page1.Controls.Add(Me.btnNext1)
        Me.Page1.Controls.Add(Me.btnChangeDrive)
        Me.Page1.Controls.Add(Me.BackupDrive)
        Me.Page1.Controls.Add(Me.Label2)
        Me.Page1.Controls.Add(Me.Label1)
        Me.Page1.Location = New System.Drawing.Point(4, 5)
        Me.Page1.Name = "Page1"
        Me.Page1.Padding = New System.Windows.Forms.Padding(3)
        Me.Page1.Size = New System.Drawing.Size(600, 295)
        Me.Page1.TabIndex = 0
        '
        'btnNext1
        '
        Me.btnNext1.Location = New System.Drawing.Point(504, 240)
        Me.btnNext1.Name = "btnNext1"
        Me.btnNext1.Size = New System.Drawing.Size(80, 23)
        Me.btnNext1.TabIndex = 4
        Me.btnNext1.Text = "Next >"
        Me.btnNext1.UseVisualStyleBackColor = True
        '
        'btnChangeDrive
        '
        Me.btnChangeDrive.Location = New System.Drawing.Point(224, 104)
        Me.btnChangeDrive.Name = "btnChangeDrive"
        Me.btnChangeDrive.Size = New System.Drawing.Size(160, 32)
        Me.btnChangeDrive.TabIndex = 3
        Me.btnChangeDrive.Text = "Click to Change Drive"
        Me.btnChangeDrive.UseVisualStyleBackColor = True
        '
        'BackupDrive
        '
        Me.BackupDrive.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackupDrive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BackupDrive.Location = New System.Drawing.Point(344, 64)
        Me.BackupDrive.Name = "BackupDrive"
        Me.BackupDrive.Size = New System.Drawing.Size(39, 24)
        Me.BackupDrive.TabIndex = 2
        Me.BackupDrive.Text = "A:\"
        Me.BackupDrive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(112, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(384, 48)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Select the Drive you wish to backup your session data to and click on the ""Next"" butt" & _
            "on"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(224, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Backup to  Drive:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Page2
        '
        Me.Page2.BackColor = System.Drawing.SystemColors.Control
        Me.Page2.Controls.Add(Me.btnBack1)
        Me.Page2.Controls.Add(Me.btnNext2)
        Me.Page2.Controls.Add(Me.Label3)
        Me.Page2.Controls.Add(Me.GroupBox1)
        Me.Page2.Location = New System.Drawing.Point(4, 5)
        Me.Page2.Name = "Page2"
        Me.Page2.Padding = New System.Windows.Forms.Padding(3)
        Me.Page2.Size = New System.Drawing.Size(600, 295)
        Me.Page2.TabIndex = 1
        '
        'btnBack1
        '
        Me.btnBack1.Enabled = False
        Me.btnBack1.Location = New System.Drawing.Point(16, 240)
        Me.btnBack1.Name = "btnBack1"
        Me.btnBack1.Size = New System.Drawing.Size(80, 24)
        Me.btnBack1.TabIndex = 4
        Me.btnBack1.Text = "< Back"
        Me.btnBack1.UseVisualStyleBackColor = True
        '
        'btnNext2
        '
        Me.btnNext2.Enabled = False
        Me.btnNext2.Location = New System.Drawing.Point(504, 240)
        Me.btnNext2.Name = "btnNext2"
        Me.btnNext2.Size = New System.Drawing.Size(80, 23)
        Me.btnNext2.TabIndex = 3
        Me.btnNext2.Text = "Next >"
        Me.btnNext2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(112, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(384, 48)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Select the Session(s) you wish to back up " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and click on the ""Next"" butt" & _
            "on"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DBList)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "List of Current Sessions"
        '
        'DBList
        '
        Me.DBList.CheckOnClick = True
        Me.DBList.Enabled = False
        Me.DBList.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBList.FormattingEnabled = True
        Me.DBList.Location = New System.Drawing.Point(8, 32)
        Me.DBList.Name = "DBList"
        Me.DBList.Size = New System.Drawing.Size(568, 158)
        Me.DBList.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "  File Name"
        '
        'Page3
        '
        Me.Page3.BackColor = System.Drawing.SystemColors.Control
        Me.Page3.Controls.Add(Me.ProgressBar1)
        Me.Page3.Controls.Add(Me.btnBack2)
        Me.Page3.Controls.Add(Me.Label5)
        Me.Page3.Controls.Add(Me.btnBackup)
        Me.Page3.Controls.Add(Me.BackupFile)
        Me.Page3.Controls.Add(Me.Destination)
        Me.Page3.Controls.Add(Me.Label4)
        Me.Page3.Location = New System.Drawing.Point(4, 5)
        Me.Page3.Name = "Page3"
        Me.Page3.Size = New System.Drawing.Size(600, 295)
        Me.Page3.TabIndex = 2
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(96, 104)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(416, 23)
        Me.ProgressBar1.TabIndex = 2
        '
        'btnBack2
        '
        Me.btnBack2.Enabled = False
        Me.btnBack2.Location = New System.Drawing.Point(16, 240)
        Me.btnBack2.Name = "btnBack2"
        Me.btnBack2.Size = New System.Drawing.Size(80, 24)
        Me.btnBack2.TabIndex = 6
        Me.btnBack2.Text = "< Back"
        Me.btnBack2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(112, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(376, 48)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Click on the Backup button to begin"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BackupFile
        '
        Me.BackupFile.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BackupFile.Location = New System.Drawing.Point(96, 136)
        Me.BackupFile.Name = "BackupFile"
        Me.BackupFile.Size = New System.Drawing.Size(416, 24)
        Me.BackupFile.TabIndex = 3
        '
        'Destination
        '
        Me.Destination.BackColor = System.Drawing.Color.White
        Me.Destination.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Destination.Location = New System.Drawing.Point(96, 80)
        Me.Destination.Name = "Destination"
        Me.Destination.Size = New System.Drawing.Size(416, 24)
        Me.Destination.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(96, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(416, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Backup Destination"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FolderBrowser
        '
        Me.FolderBrowser.Description = "Select Backup Drive"
        Me.FolderBrowser.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowser.ShowNewFolderButton = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(8, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(488, 128)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Session Name"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(448, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Last Backed Up"
        '
        'DBBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.Tab1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "DBBackup"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Backup Database"
        Me.Tab1.ResumeLayout(False)
        Me.Page1.ResumeLayout(False)
        Me.Page2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Page3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents Tab1 As System.Windows.Forms.TabControl
    Friend WithEvents Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Page2 As System.Windows.Forms.TabPage
    Friend WithEvents Page3 As System.Windows.Forms.TabPage
    Friend WithEvents btnNext1 As System.Windows.Forms.Button
    Friend WithEvents btnChangeDrive As System.Windows.Forms.Button
    Friend WithEvents BackupDrive As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DBList As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnBack1 As System.Windows.Forms.Button
    Friend WithEvents btnNext2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBack2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BackupFile As System.Windows.Forms.Label
    Friend WithEvents Destination As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class

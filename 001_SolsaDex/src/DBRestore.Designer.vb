<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBRestore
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RestoreFolder = New System.Windows.Forms.TextBox()
        Me.btnChangeFolder = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BackupList = New System.Windows.Forms.CheckedListBox()
        Me.RestoreFile = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Restore from folder"
        '
        'RestoreFolder
        '
        Me.RestoreFolder.Location = New System.Drawing.Point(16, 36)
        Me.RestoreFolder.Name = "RestoreFolder"
        Me.RestoreFolder.Size = New System.Drawing.Size(392, 22)
        Me.RestoreFolder.TabIndex = 0
        '
        'btnChangeFolder
        '
        Me.btnChangeFolder.Location = New System.Drawing.Point(416, 33)
        Me.btnChangeFolder.Name = "btnChangeFolder"
        Me.btnChangeFolder.Size = New System.Drawing.Size(88, 28)
        Me.btnChangeFolder.TabIndex = 1
        Me.btnChangeFolder.Text = "Change"
        Me.btnChangeFolder.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(253, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Check the backups to restore (date of the backup)"
        '
        'BackupList
        '
        Me.BackupList.CheckOnClick = True
        Me.BackupList.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupList.FormattingEnabled = True
        Me.BackupList.Location = New System.Drawing.Point(16, 92)
        Me.BackupList.Name = "BackupList"
        Me.BackupList.Size = New System.Drawing.Size(488, 184)
        Me.BackupList.TabIndex = 2
        '
        'RestoreFile
        '
        Me.RestoreFile.Location = New System.Drawing.Point(16, 288)
        Me.RestoreFile.Name = "RestoreFile"
        Me.RestoreFile.ReadOnly = True
        Me.RestoreFile.Size = New System.Drawing.Size(488, 22)
        Me.RestoreFile.TabIndex = 8
        Me.RestoreFile.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 320)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(488, 16)
        Me.ProgressBar1.TabIndex = 9
        '
        'btnRestore
        '
        Me.btnRestore.Location = New System.Drawing.Point(256, 348)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(120, 28)
        Me.btnRestore.TabIndex = 3
        Me.btnRestore.Text = "Restore"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(384, 348)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(120, 28)
        Me.btnMainMenu.TabIndex = 4
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'DBRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 392)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.RestoreFile)
        Me.Controls.Add(Me.BackupList)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnChangeFolder)
        Me.Controls.Add(Me.RestoreFolder)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DBRestore"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restore Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RestoreFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnChangeFolder As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BackupList As System.Windows.Forms.CheckedListBox
    Friend WithEvents RestoreFile As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class

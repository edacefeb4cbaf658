<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ClassWaitList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassWaitList))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.WDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CName = New System.Windows.Forms.TextBox()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.StuType = New System.Windows.Forms.ComboBox()
        Me.StuList = New System.Windows.Forms.ComboBox()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_MainMenu = New SolsaDex.DB_MainMenu()
        Me.StudentTableAdapter = New SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter()
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 196.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(560, 160)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 28)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(664, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 28)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'WDate
        '
        Me.WDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.WDate.Location = New System.Drawing.Point(32, 32)
        Me.WDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.WDate.Name = "WDate"
        Me.WDate.Size = New System.Drawing.Size(104, 23)
        Me.WDate.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(408, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Account Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(656, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Telephone"
        '
        'PName
        '
        Me.PName.Location = New System.Drawing.Point(400, 32)
        Me.PName.MaxLength = 30
        Me.PName.Name = "PName"
        Me.PName.Size = New System.Drawing.Size(232, 23)
        Me.PName.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(160, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Student Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(408, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Notes"
        '
        'CName
        '
        Me.CName.Location = New System.Drawing.Point(152, 32)
        Me.CName.MaxLength = 30
        Me.CName.Name = "CName"
        Me.CName.Size = New System.Drawing.Size(232, 23)
        Me.CName.TabIndex = 7
        '
        'Notes
        '
        Me.Notes.Location = New System.Drawing.Point(400, 88)
        Me.Notes.MaxLength = 255
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(304, 64)
        Me.Notes.TabIndex = 10
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(648, 32)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(108, 23)
        Me.Phone.TabIndex = 9
        '
        'StuType
        '
        Me.StuType.FormattingEnabled = True
        Me.StuType.Items.AddRange(New Object() {"Active Students", "Inactive Students", "Prospect Students", "All Students", "Non Student"})
        Me.StuType.Location = New System.Drawing.Point(152, 64)
        Me.StuType.Name = "StuType"
        Me.StuType.Size = New System.Drawing.Size(232, 24)
        Me.StuType.TabIndex = 14
        Me.StuType.TabStop = False
        '
        'StuList
        '
        Me.StuList.DataSource = Me.StudentBindingSource
        Me.StuList.DisplayMember = "StuName"
        Me.StuList.FormattingEnabled = True
        Me.StuList.Location = New System.Drawing.Point(152, 32)
        Me.StuList.Name = "StuList"
        Me.StuList.Size = New System.Drawing.Size(232, 24)
        Me.StuList.TabIndex = 13
        Me.StuList.TabStop = False
        Me.StuList.ValueMember = "StuID"
        '
        'StudentBindingSource
        '
        Me.StudentBindingSource.DataMember = "Student"
        Me.StudentBindingSource.DataSource = Me.DB_MainMenu
        '
        'DB_MainMenu
        '
        Me.DB_MainMenu.DataSetName = "DB_MainMenu"
        Me.DB_MainMenu.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'ClassWaitList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 196)
        Me.Controls.Add(Me.StuList)
        Me.Controls.Add(Me.StuType)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.Notes)
        Me.Controls.Add(Me.CName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WDate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ClassWaitList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Student to Wait List"
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_MainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents WDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CName As System.Windows.Forms.TextBox
    Friend WithEvents Notes As System.Windows.Forms.TextBox
    Friend WithEvents Phone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents StuList As System.Windows.Forms.ComboBox
    Friend WithEvents StuType As System.Windows.Forms.ComboBox
    Friend WithEvents DB_MainMenu As SolsaDex.DB_MainMenu
    Friend WithEvents StudentBindingSource As BindingSource
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_MainMenuTableAdapters.StudentTableAdapter
End Class

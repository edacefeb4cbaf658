<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompactDBase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompactDBase))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnCompact = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New SolsaDex.DB_PostTableAdapters.TableAdapterManager()
        Me.StudentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StudentTableAdapter = New SolsaDex.DB_PostTableAdapters.StudentTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SessionName = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DBSize1 = New System.Windows.Forms.Label()
        Me.DBSize2 = New System.Windows.Forms.Label()
        Me.INSize1 = New System.Windows.Forms.Label()
        Me.INSize2 = New System.Windows.Forms.Label()
        Me.Processing = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 442.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnCompact
        '
        Me.btnCompact.Location = New System.Drawing.Point(352, 408)
        Me.btnCompact.Name = "btnCompact"
        Me.btnCompact.Size = New System.Drawing.Size(160, 24)
        Me.btnCompact.TabIndex = 10
        Me.btnCompact.Text = "Compact Session Data"
        Me.btnCompact.UseVisualStyleBackColor = True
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = SolsaDex.DB_PostTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StudentTableAdapter
        '
        Me.StudentTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(448, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "We suggest that you compact your sessions once a month."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(88, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(448, 64)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "As you add and delete Account, Student, Class and Transaction data to your session" & _
    " data, the data base becomes fragmented and uses more disk space then necessary."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(88, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(448, 48)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Compacting your session data will reclaim disk space and re-order your data so tha" & _
    "t the program will run faster."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(240, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 21)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Session Name"
        '
        'SessionName
        '
        Me.SessionName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SessionName.Location = New System.Drawing.Point(88, 200)
        Me.SessionName.Name = "SessionName"
        Me.SessionName.Size = New System.Drawing.Size(448, 24)
        Me.SessionName.TabIndex = 16
        Me.SessionName.Text = "Label5"
        Me.SessionName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(120, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 21)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Current Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Location = New System.Drawing.Point(384, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 21)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Compacted Size"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(384, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 21)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Compacted Size"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(120, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Current Size"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(88, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(448, 24)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Product Inventory Data"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DBSize1
        '
        Me.DBSize1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DBSize1.Location = New System.Drawing.Point(104, 248)
        Me.DBSize1.Name = "DBSize1"
        Me.DBSize1.Size = New System.Drawing.Size(152, 21)
        Me.DBSize1.TabIndex = 22
        Me.DBSize1.Text = "bytes"
        Me.DBSize1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DBSize2
        '
        Me.DBSize2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DBSize2.Location = New System.Drawing.Point(368, 248)
        Me.DBSize2.Name = "DBSize2"
        Me.DBSize2.Size = New System.Drawing.Size(152, 21)
        Me.DBSize2.TabIndex = 23
        Me.DBSize2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'INSize1
        '
        Me.INSize1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.INSize1.Location = New System.Drawing.Point(104, 336)
        Me.INSize1.Name = "INSize1"
        Me.INSize1.Size = New System.Drawing.Size(152, 21)
        Me.INSize1.TabIndex = 24
        Me.INSize1.Text = "bytes"
        Me.INSize1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'INSize2
        '
        Me.INSize2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.INSize2.Location = New System.Drawing.Point(368, 336)
        Me.INSize2.Name = "INSize2"
        Me.INSize2.Size = New System.Drawing.Size(152, 21)
        Me.INSize2.TabIndex = 25
        Me.INSize2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Processing
        '
        Me.Processing.BackColor = System.Drawing.Color.White
        Me.Processing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Processing.ForeColor = System.Drawing.Color.Green
        Me.Processing.Location = New System.Drawing.Point(176, 376)
        Me.Processing.Name = "Processing"
        Me.Processing.Size = New System.Drawing.Size(272, 24)
        Me.Processing.TabIndex = 26
        Me.Processing.Text = "Compacting . . ."
        Me.Processing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Processing.Visible = False
        '
        'CompactDBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.Processing)
        Me.Controls.Add(Me.INSize2)
        Me.Controls.Add(Me.INSize1)
        Me.Controls.Add(Me.DBSize2)
        Me.Controls.Add(Me.DBSize1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SessionName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCompact)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "CompactDBase"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Compact Session Data"
        CType(Me.StudentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnCompact As System.Windows.Forms.Button
    Friend WithEvents TableAdapterManager As SolsaDex.DB_PostTableAdapters.TableAdapterManager
    Friend WithEvents StudentTableAdapter As SolsaDex.DB_PostTableAdapters.StudentTableAdapter
    Friend WithEvents StudentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents INSize2 As System.Windows.Forms.Label
    Friend WithEvents INSize1 As System.Windows.Forms.Label
    Friend WithEvents DBSize2 As System.Windows.Forms.Label
    Friend WithEvents DBSize1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SessionName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Processing As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

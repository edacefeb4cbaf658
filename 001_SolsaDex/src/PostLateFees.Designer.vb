<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostLateFees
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DueDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LateMethod = New System.Windows.Forms.Label()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.AcctGrid = New System.Windows.Forms.DataGridView()
        Me.colPost = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colAcctID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPastDue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Totals = New System.Windows.Forms.Label()
        Me.LastPost = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnPost = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DueDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TDate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TDesc)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LateMethod)
        Me.GroupBox1.Controls.Add(Me.btnFind)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 156)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Late Charge"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Past due: charges dated up to"
        '
        'DueDate
        '
        Me.DueDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DueDate.Location = New System.Drawing.Point(232, 24)
        Me.DueDate.Name = "DueDate"
        Me.DueDate.Size = New System.Drawing.Size(128, 22)
        Me.DueDate.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Charge Date"
        '
        'TDate
        '
        Me.TDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TDate.Location = New System.Drawing.Point(232, 56)
        Me.TDate.Name = "TDate"
        Me.TDate.Size = New System.Drawing.Size(128, 22)
        Me.TDate.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Description"
        '
        'TDesc
        '
        Me.TDesc.Location = New System.Drawing.Point(232, 88)
        Me.TDesc.MaxLength = 25
        Me.TDesc.Name = "TDesc"
        Me.TDesc.Size = New System.Drawing.Size(240, 22)
        Me.TDesc.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Late Charge"
        '
        'LateMethod
        '
        Me.LateMethod.Location = New System.Drawing.Point(232, 124)
        Me.LateMethod.Name = "LateMethod"
        Me.LateMethod.Size = New System.Drawing.Size(280, 20)
        Me.LateMethod.TabIndex = 9
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(488, 24)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(136, 28)
        Me.btnFind.TabIndex = 3
        Me.btnFind.Text = "Find Accounts"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'AcctGrid
        '
        Me.AcctGrid.AllowUserToAddRows = False
        Me.AcctGrid.AllowUserToDeleteRows = False
        Me.AcctGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AcctGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPost, Me.colAcctID, Me.colName, Me.colBalance, Me.colPastDue, Me.colFee})
        Me.AcctGrid.Location = New System.Drawing.Point(16, 180)
        Me.AcctGrid.Name = "AcctGrid"
        Me.AcctGrid.RowHeadersVisible = False
        Me.AcctGrid.Size = New System.Drawing.Size(640, 260)
        Me.AcctGrid.TabIndex = 1
        '
        'colPost
        '
        Me.colPost.FillWeight = 10.0!
        Me.colPost.HeaderText = "Post"
        Me.colPost.Name = "colPost"
        '
        'colAcctID
        '
        Me.colAcctID.FillWeight = 12.0!
        Me.colAcctID.HeaderText = "Account"
        Me.colAcctID.Name = "colAcctID"
        Me.colAcctID.ReadOnly = True
        '
        'colName
        '
        Me.colName.FillWeight = 39.0!
        Me.colName.HeaderText = "Name"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colBalance
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.colBalance.DefaultCellStyle = DataGridViewCellStyle1
        Me.colBalance.FillWeight = 13.0!
        Me.colBalance.HeaderText = "Balance"
        Me.colBalance.Name = "colBalance"
        Me.colBalance.ReadOnly = True
        '
        'colPastDue
        '
        Me.colPastDue.DefaultCellStyle = DataGridViewCellStyle1
        Me.colPastDue.FillWeight = 13.0!
        Me.colPastDue.HeaderText = "Past Due"
        Me.colPastDue.Name = "colPastDue"
        Me.colPastDue.ReadOnly = True
        '
        'colFee
        '
        Me.colFee.DefaultCellStyle = DataGridViewCellStyle1
        Me.colFee.FillWeight = 13.0!
        Me.colFee.HeaderText = "Late Charge"
        Me.colFee.Name = "colFee"
        Me.colFee.ReadOnly = True
        '
        'Totals
        '
        Me.Totals.Location = New System.Drawing.Point(16, 448)
        Me.Totals.Name = "Totals"
        Me.Totals.Size = New System.Drawing.Size(360, 20)
        Me.Totals.TabIndex = 5
        '
        'LastPost
        '
        Me.LastPost.Location = New System.Drawing.Point(384, 448)
        Me.LastPost.Name = "LastPost"
        Me.LastPost.Size = New System.Drawing.Size(272, 20)
        Me.LastPost.TabIndex = 6
        Me.LastPost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 476)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(640, 16)
        Me.ProgressBar1.TabIndex = 7
        '
        'btnPost
        '
        Me.btnPost.Location = New System.Drawing.Point(376, 504)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(152, 28)
        Me.btnPost.TabIndex = 2
        Me.btnPost.Text = "Post Late Charges"
        Me.btnPost.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(536, 504)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(120, 28)
        Me.btnMainMenu.TabIndex = 3
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'PostLateFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 548)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LastPost)
        Me.Controls.Add(Me.Totals)
        Me.Controls.Add(Me.AcctGrid)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PostLateFees"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Post Late Charges"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AcctGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LateMethod As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents AcctGrid As System.Windows.Forms.DataGridView
    Friend WithEvents colPost As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colAcctID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBalance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPastDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Totals As System.Windows.Forms.Label
    Friend WithEvents LastPost As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
End Class

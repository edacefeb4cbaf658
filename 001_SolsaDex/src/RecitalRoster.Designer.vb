<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecitalRoster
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
        Me.ClassName = New System.Windows.Forms.Label()
        Me.RosterGrid = New System.Windows.Forms.DataGridView()
        Me.colStudent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecital = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RosterCount = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.RosterGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClassName
        '
        Me.ClassName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassName.Location = New System.Drawing.Point(16, 12)
        Me.ClassName.Name = "ClassName"
        Me.ClassName.Size = New System.Drawing.Size(400, 20)
        Me.ClassName.TabIndex = 2
        '
        'RosterGrid
        '
        Me.RosterGrid.AllowUserToAddRows = False
        Me.RosterGrid.AllowUserToDeleteRows = False
        Me.RosterGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RosterGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colStudent, Me.colAge, Me.colRecital})
        Me.RosterGrid.Location = New System.Drawing.Point(16, 40)
        Me.RosterGrid.MultiSelect = False
        Me.RosterGrid.Name = "RosterGrid"
        Me.RosterGrid.ReadOnly = True
        Me.RosterGrid.RowHeadersVisible = False
        Me.RosterGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RosterGrid.Size = New System.Drawing.Size(400, 280)
        Me.RosterGrid.TabIndex = 1
        '
        'colStudent
        '
        Me.colStudent.FillWeight = 60.0!
        Me.colStudent.HeaderText = "Student"
        Me.colStudent.Name = "colStudent"
        Me.colStudent.ReadOnly = True
        '
        'colAge
        '
        Me.colAge.FillWeight = 20.0!
        Me.colAge.HeaderText = "Age"
        Me.colAge.Name = "colAge"
        Me.colAge.ReadOnly = True
        '
        'colRecital
        '
        Me.colRecital.FillWeight = 20.0!
        Me.colRecital.HeaderText = "Recital"
        Me.colRecital.Name = "colRecital"
        Me.colRecital.ReadOnly = True
        '
        'RosterCount
        '
        Me.RosterCount.Location = New System.Drawing.Point(16, 332)
        Me.RosterCount.Name = "RosterCount"
        Me.RosterCount.Size = New System.Drawing.Size(280, 20)
        Me.RosterCount.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(320, 328)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 28)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'RecitalRoster
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(432, 372)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.RosterCount)
        Me.Controls.Add(Me.RosterGrid)
        Me.Controls.Add(Me.ClassName)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RecitalRoster"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Recital Class Roster"
        CType(Me.RosterGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClassName As System.Windows.Forms.Label
    Friend WithEvents RosterGrid As System.Windows.Forms.DataGridView
    Friend WithEvents colStudent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRecital As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RosterCount As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class

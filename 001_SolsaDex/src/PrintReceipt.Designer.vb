<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintReceipt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintReceipt))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToAddr = New System.Windows.Forms.TextBox()
        Me.RDate = New System.Windows.Forms.DateTimePicker()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Column80 = New System.Windows.Forms.RadioButton()
        Me.Column40 = New System.Windows.Forms.RadioButton()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(0, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Subject"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(0, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Message"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subject
        '
        Me.Subject.Location = New System.Drawing.Point(72, 96)
        Me.Subject.MaxLength = 100
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(336, 23)
        Me.Subject.TabIndex = 9
        '
        'Message
        '
        Me.Message.Location = New System.Drawing.Point(72, 128)
        Me.Message.MaxLength = 500
        Me.Message.Multiline = True
        Me.Message.Name = "Message"
        Me.Message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Message.Size = New System.Drawing.Size(336, 144)
        Me.Message.TabIndex = 10
        '
        'btnEMail
        '
        Me.btnEMail.AutoSize = True
        Me.btnEMail.Location = New System.Drawing.Point(160, 296)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(75, 27)
        Me.btnEMail.TabIndex = 11
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(248, 296)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(336, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "To"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToAddr
        '
        Me.ToAddr.Location = New System.Drawing.Point(72, 64)
        Me.ToAddr.MaxLength = 100
        Me.ToAddr.Name = "ToAddr"
        Me.ToAddr.Size = New System.Drawing.Size(336, 23)
        Me.ToAddr.TabIndex = 8
        '
        'RDate
        '
        Me.RDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RDate.Location = New System.Drawing.Point(296, 32)
        Me.RDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RDate.Name = "RDate"
        Me.RDate.Size = New System.Drawing.Size(112, 23)
        Me.RDate.TabIndex = 0
        '
        'Label0
        '
        Me.Label0.Location = New System.Drawing.Point(296, 8)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(88, 24)
        Me.Label0.TabIndex = 0
        Me.Label0.Text = "Receipt Date"
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 330.0R
        Me.ReSize1.InitialHostContainerWidth = 424.0R
        Me.ReSize1.Tag = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Column80)
        Me.GroupBox1.Controls.Add(Me.Column40)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 56)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Printed Receipt Size"
        '
        'Column80
        '
        Me.Column80.Location = New System.Drawing.Point(136, 24)
        Me.Column80.Name = "Column80"
        Me.Column80.Size = New System.Drawing.Size(120, 20)
        Me.Column80.TabIndex = 1
        Me.Column80.Text = "Letter Size"
        Me.Column80.UseVisualStyleBackColor = True
        '
        'Column40
        '
        Me.Column40.Location = New System.Drawing.Point(8, 24)
        Me.Column40.Name = "Column40"
        Me.Column40.Size = New System.Drawing.Size(120, 20)
        Me.Column40.TabIndex = 0
        Me.Column40.Text = "Receipt Size"
        Me.Column40.UseVisualStyleBackColor = True
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(128, 272)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 15
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'PrintReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 330)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RDate)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.ToAddr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.Subject)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintReceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Payment Receipt"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Subject As System.Windows.Forms.TextBox
    Friend WithEvents Message As System.Windows.Forms.TextBox
    Friend WithEvents btnEMail As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToAddr As System.Windows.Forms.TextBox
    Friend WithEvents RDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Column80 As System.Windows.Forms.RadioButton
    Friend WithEvents Column40 As System.Windows.Forms.RadioButton
    Friend WithEvents lblLoading As System.Windows.Forms.Label
End Class

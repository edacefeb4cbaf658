<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintConfirm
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintConfirm))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToAddr = New System.Windows.Forms.TextBox()
        Me.ConfOption = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ConfChk4 = New System.Windows.Forms.CheckBox()
        Me.ConfChk3 = New System.Windows.Forms.CheckBox()
        Me.ConfChk1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.ConfChk2 = New System.Windows.Forms.CheckBox()
        CType(Me.ConfOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(0, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Subject"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(0, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Message"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subject
        '
        Me.Subject.Location = New System.Drawing.Point(72, 116)
        Me.Subject.MaxLength = 100
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(336, 23)
        Me.Subject.TabIndex = 10
        '
        'Message
        '
        Me.Message.Location = New System.Drawing.Point(72, 144)
        Me.Message.MaxLength = 500
        Me.Message.Multiline = True
        Me.Message.Name = "Message"
        Me.Message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Message.Size = New System.Drawing.Size(336, 144)
        Me.Message.TabIndex = 11
        '
        'btnEMail
        '
        Me.btnEMail.AutoSize = True
        Me.btnEMail.Location = New System.Drawing.Point(160, 312)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(75, 27)
        Me.btnEMail.TabIndex = 12
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(248, 312)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(336, 312)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "To"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToAddr
        '
        Me.ToAddr.Location = New System.Drawing.Point(72, 88)
        Me.ToAddr.MaxLength = 100
        Me.ToAddr.Name = "ToAddr"
        Me.ToAddr.Size = New System.Drawing.Size(336, 23)
        Me.ToAddr.TabIndex = 9
        '
        'ConfOption
        '
        Me.ConfOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.ConfOption.ItemOrigin = New System.Drawing.Point(2, 2)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Long Form"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Short Form"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Post Card"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "5"" x 8"" Card"
        Me.ConfOption.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.ConfOption.ItemSpacingVertical = 8
        Me.ConfOption.Location = New System.Drawing.Point(8, 16)
        Me.ConfOption.Name = "ConfOption"
        Me.ConfOption.Size = New System.Drawing.Size(196, 56)
        Me.ConfOption.TabIndex = 4
        '
        'ConfChk4
        '
        Me.ConfChk4.Location = New System.Drawing.Point(208, 68)
        Me.ConfChk4.Name = "ConfChk4"
        Me.ConfChk4.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk4.TabIndex = 8
        Me.ConfChk4.Text = "Include Class Requirements"
        Me.ConfChk4.UseVisualStyleBackColor = True
        '
        'ConfChk3
        '
        Me.ConfChk3.Location = New System.Drawing.Point(208, 48)
        Me.ConfChk3.Name = "ConfChk3"
        Me.ConfChk3.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk3.TabIndex = 7
        Me.ConfChk3.Text = "Include Class Description"
        Me.ConfChk3.UseVisualStyleBackColor = True
        '
        'ConfChk1
        '
        Me.ConfChk1.Checked = True
        Me.ConfChk1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfChk1.Location = New System.Drawing.Point(208, 8)
        Me.ConfChk1.Name = "ConfChk1"
        Me.ConfChk1.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk1.TabIndex = 5
        Me.ConfChk1.Text = "Include Tuition Amount"
        Me.ConfChk1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Report Format"
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 346.0R
        Me.ReSize1.InitialHostContainerWidth = 424.0R
        Me.ReSize1.Tag = Nothing
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(128, 288)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 15
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'ConfChk2
        '
        Me.ConfChk2.Checked = True
        Me.ConfChk2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfChk2.Location = New System.Drawing.Point(208, 28)
        Me.ConfChk2.Name = "ConfChk2"
        Me.ConfChk2.Size = New System.Drawing.Size(200, 20)
        Me.ConfChk2.TabIndex = 6
        Me.ConfChk2.Text = "Include Teacher's Name"
        Me.ConfChk2.UseVisualStyleBackColor = True
        '
        'PrintConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 346)
        Me.Controls.Add(Me.ConfChk2)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ConfChk4)
        Me.Controls.Add(Me.ConfChk3)
        Me.Controls.Add(Me.ConfChk1)
        Me.Controls.Add(Me.ConfOption)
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
        Me.Name = "PrintConfirm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Account Confirmation Form"
        CType(Me.ConfOption, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ConfOption As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ConfChk4 As System.Windows.Forms.CheckBox
    Friend WithEvents ConfChk3 As System.Windows.Forms.CheckBox
    Friend WithEvents ConfChk1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents ConfChk2 As System.Windows.Forms.CheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintRegistration))
        Me.RegFormList = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToAddr = New System.Windows.Forms.TextBox()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.RDate = New System.Windows.Forms.DateTimePicker()
        Me.RegDateChk = New System.Windows.Forms.CheckBox()
        CType(Me.RegFormList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RegFormList
        '
        Me.RegFormList.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Registration Form"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Registration Form (No Classes)"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Registration Form (Blank Form)"
        Me.RegFormList.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.RegFormList.ItemSpacingVertical = 4
        Me.RegFormList.Location = New System.Drawing.Point(32, 8)
        Me.RegFormList.Name = "RegFormList"
        Me.RegFormList.Size = New System.Drawing.Size(240, 64)
        Me.RegFormList.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(0, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Subject"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(0, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Message"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Subject
        '
        Me.Subject.Location = New System.Drawing.Point(72, 112)
        Me.Subject.MaxLength = 100
        Me.Subject.Name = "Subject"
        Me.Subject.Size = New System.Drawing.Size(336, 23)
        Me.Subject.TabIndex = 7
        '
        'Message
        '
        Me.Message.Location = New System.Drawing.Point(72, 144)
        Me.Message.MaxLength = 500
        Me.Message.Multiline = True
        Me.Message.Name = "Message"
        Me.Message.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Message.Size = New System.Drawing.Size(336, 144)
        Me.Message.TabIndex = 8
        '
        'btnEMail
        '
        Me.btnEMail.AutoSize = True
        Me.btnEMail.Location = New System.Drawing.Point(160, 312)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(75, 27)
        Me.btnEMail.TabIndex = 9
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(248, 312)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 27)
        Me.btnPrint.TabIndex = 10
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
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(0, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "To"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToAddr
        '
        Me.ToAddr.Location = New System.Drawing.Point(72, 80)
        Me.ToAddr.MaxLength = 100
        Me.ToAddr.Name = "ToAddr"
        Me.ToAddr.Size = New System.Drawing.Size(336, 23)
        Me.ToAddr.TabIndex = 6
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
        Me.lblLoading.TabIndex = 12
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'RDate
        '
        Me.RDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RDate.Location = New System.Drawing.Point(288, 32)
        Me.RDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.RDate.Name = "RDate"
        Me.RDate.Size = New System.Drawing.Size(104, 23)
        Me.RDate.TabIndex = 2
        '
        'RegDateChk
        '
        Me.RegDateChk.AutoSize = True
        Me.RegDateChk.Checked = True
        Me.RegDateChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RegDateChk.Location = New System.Drawing.Point(288, 8)
        Me.RegDateChk.Name = "RegDateChk"
        Me.RegDateChk.Size = New System.Drawing.Size(106, 21)
        Me.RegDateChk.TabIndex = 1
        Me.RegDateChk.Text = "Include Date"
        Me.RegDateChk.UseVisualStyleBackColor = True
        '
        'PrintRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 346)
        Me.Controls.Add(Me.RDate)
        Me.Controls.Add(Me.RegDateChk)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.ToAddr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.Subject)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RegFormList)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintRegistration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Account Registration Form"
        CType(Me.RegFormList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RegFormList As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Subject As System.Windows.Forms.TextBox
    Friend WithEvents Message As System.Windows.Forms.TextBox
    Friend WithEvents btnEMail As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToAddr As System.Windows.Forms.TextBox
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents RDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents RegDateChk As System.Windows.Forms.CheckBox
End Class

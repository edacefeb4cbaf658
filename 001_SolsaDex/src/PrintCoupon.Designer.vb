<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintCoupon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintCoupon))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CouponNote = New System.Windows.Forms.TextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkBackCover = New System.Windows.Forms.CheckBox()
        Me.chkFrontCover = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Coupons = New System.Windows.Forms.NumericUpDown()
        Me.Interval = New System.Windows.Forms.NumericUpDown()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        CType(Me.Coupons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 53)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Due Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Message" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(5 lines max.)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CouponNote
        '
        Me.CouponNote.Location = New System.Drawing.Point(96, 40)
        Me.CouponNote.MaxLength = 200
        Me.CouponNote.Multiline = True
        Me.CouponNote.Name = "CouponNote"
        Me.CouponNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CouponNote.Size = New System.Drawing.Size(312, 88)
        Me.CouponNote.TabIndex = 10
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(248, 200)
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
        Me.btnCancel.Location = New System.Drawing.Point(336, 200)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Starting Date"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBackCover
        '
        Me.chkBackCover.AutoSize = True
        Me.chkBackCover.Checked = True
        Me.chkBackCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBackCover.Location = New System.Drawing.Point(104, 136)
        Me.chkBackCover.Name = "chkBackCover"
        Me.chkBackCover.Size = New System.Drawing.Size(99, 21)
        Me.chkBackCover.TabIndex = 6
        Me.chkBackCover.Text = "Back Cover"
        Me.chkBackCover.UseVisualStyleBackColor = True
        '
        'chkFrontCover
        '
        Me.chkFrontCover.AutoSize = True
        Me.chkFrontCover.Checked = True
        Me.chkFrontCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFrontCover.Location = New System.Drawing.Point(8, 136)
        Me.chkFrontCover.Name = "chkFrontCover"
        Me.chkFrontCover.Size = New System.Drawing.Size(101, 21)
        Me.chkFrontCover.TabIndex = 5
        Me.chkFrontCover.Text = "Front Cover"
        Me.chkFrontCover.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(208, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Coupons"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = CType(234, Double)
        Me.ReSize1.InitialHostContainerWidth = CType(416, Double)
        Me.ReSize1.Tag = Nothing
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(120, 168)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(176, 24)
        Me.lblLoading.TabIndex = 14
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(312, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 22)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Interval"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Coupons
        '
        Me.Coupons.Location = New System.Drawing.Point(272, 136)
        Me.Coupons.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Coupons.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Coupons.Name = "Coupons"
        Me.Coupons.Size = New System.Drawing.Size(40, 23)
        Me.Coupons.TabIndex = 16
        Me.Coupons.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Coupons.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Interval
        '
        Me.Interval.Location = New System.Drawing.Point(368, 136)
        Me.Interval.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Interval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Interval.Name = "Interval"
        Me.Interval.Size = New System.Drawing.Size(40, 23)
        Me.Interval.TabIndex = 17
        Me.Interval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Interval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(96, 8)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 23)
        Me.SDate.TabIndex = 18
        Me.SDate.TabStop = False
        '
        'PrintCoupon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 234)
        Me.Controls.Add(Me.SDate)
        Me.Controls.Add(Me.Interval)
        Me.Controls.Add(Me.Coupons)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkBackCover)
        Me.Controls.Add(Me.chkFrontCover)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.CouponNote)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintCoupon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Account Coupon Book"
        CType(Me.Coupons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Interval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CouponNote As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkBackCover As System.Windows.Forms.CheckBox
    Friend WithEvents chkFrontCover As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents Interval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Coupons As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintAttend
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintAttend))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.AttendDateGroup = New System.Windows.Forms.GroupBox()
        Me.chkAllDates = New System.Windows.Forms.CheckBox()
        Me.lblADateFrom = New System.Windows.Forms.Label()
        Me.lblADateTo = New System.Windows.Forms.Label()
        Me.ADateFrom = New System.Windows.Forms.DateTimePicker()
        Me.ADateTo = New System.Windows.Forms.DateTimePicker()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.optClassAttend = New System.Windows.Forms.RadioButton()
        Me.optClassCTab = New System.Windows.Forms.RadioButton()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.AttendDateGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(256, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 194.0R
        Me.ReSize1.InitialHostContainerWidth = 336.0R
        Me.ReSize1.Tag = Nothing
        '
        'AttendDateGroup
        '
        Me.AttendDateGroup.Controls.Add(Me.chkAllDates)
        Me.AttendDateGroup.Controls.Add(Me.lblADateFrom)
        Me.AttendDateGroup.Controls.Add(Me.lblADateTo)
        Me.AttendDateGroup.Controls.Add(Me.ADateFrom)
        Me.AttendDateGroup.Controls.Add(Me.ADateTo)
        Me.AttendDateGroup.Location = New System.Drawing.Point(8, 8)
        Me.AttendDateGroup.Name = "AttendDateGroup"
        Me.AttendDateGroup.Size = New System.Drawing.Size(320, 72)
        Me.AttendDateGroup.TabIndex = 0
        Me.AttendDateGroup.TabStop = False
        Me.AttendDateGroup.Text = "Attendance Dates"
        '
        'chkAllDates
        '
        Me.chkAllDates.AutoSize = True
        Me.chkAllDates.Location = New System.Drawing.Point(16, 48)
        Me.chkAllDates.Name = "chkAllDates"
        Me.chkAllDates.Size = New System.Drawing.Size(83, 21)
        Me.chkAllDates.TabIndex = 4
        Me.chkAllDates.Text = "All Dates"
        Me.chkAllDates.UseVisualStyleBackColor = True
        '
        'lblADateFrom
        '
        Me.lblADateFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateFrom.Location = New System.Drawing.Point(16, 16)
        Me.lblADateFrom.Name = "lblADateFrom"
        Me.lblADateFrom.Size = New System.Drawing.Size(48, 20)
        Me.lblADateFrom.TabIndex = 0
        Me.lblADateFrom.Text = "From"
        Me.lblADateFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADateTo
        '
        Me.lblADateTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateTo.Location = New System.Drawing.Point(176, 16)
        Me.lblADateTo.Name = "lblADateTo"
        Me.lblADateTo.Size = New System.Drawing.Size(40, 20)
        Me.lblADateTo.TabIndex = 2
        Me.lblADateTo.Text = "To"
        Me.lblADateTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ADateFrom
        '
        Me.ADateFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ADateFrom.Location = New System.Drawing.Point(64, 16)
        Me.ADateFrom.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ADateFrom.Name = "ADateFrom"
        Me.ADateFrom.Size = New System.Drawing.Size(104, 23)
        Me.ADateFrom.TabIndex = 1
        '
        'ADateTo
        '
        Me.ADateTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ADateTo.Location = New System.Drawing.Point(216, 16)
        Me.ADateTo.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ADateTo.Name = "ADateTo"
        Me.ADateTo.Size = New System.Drawing.Size(104, 23)
        Me.ADateTo.TabIndex = 3
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(176, 160)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(72, 27)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.Location = New System.Drawing.Point(96, 160)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(72, 27)
        Me.btnDisplay.TabIndex = 8
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'optClassAttend
        '
        Me.optClassAttend.Checked = True
        Me.optClassAttend.Location = New System.Drawing.Point(24, 88)
        Me.optClassAttend.Name = "optClassAttend"
        Me.optClassAttend.Size = New System.Drawing.Size(248, 24)
        Me.optClassAttend.TabIndex = 9
        Me.optClassAttend.TabStop = True
        Me.optClassAttend.Text = "Class Attendance"
        Me.optClassAttend.UseVisualStyleBackColor = True
        '
        'optClassCTab
        '
        Me.optClassCTab.Location = New System.Drawing.Point(24, 112)
        Me.optClassCTab.Name = "optClassCTab"
        Me.optClassCTab.Size = New System.Drawing.Size(248, 24)
        Me.optClassCTab.TabIndex = 10
        Me.optClassCTab.Text = "Class Attendance (Cross-Tab)"
        Me.optClassCTab.UseVisualStyleBackColor = True
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(84, 136)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 11
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'PrintAttend
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 194)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.optClassCTab)
        Me.Controls.Add(Me.optClassAttend)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.AttendDateGroup)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintAttend"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Class Attendance"
        Me.AttendDateGroup.ResumeLayout(False)
        Me.AttendDateGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents AttendDateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents lblADateFrom As System.Windows.Forms.Label
    Friend WithEvents lblADateTo As System.Windows.Forms.Label
    Friend WithEvents ADateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents ADateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkAllDates As System.Windows.Forms.CheckBox
    Friend WithEvents optClassCTab As System.Windows.Forms.RadioButton
    Friend WithEvents optClassAttend As System.Windows.Forms.RadioButton
    Friend WithEvents lblLoading As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintAttendSheets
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
        Me.components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintAttendSheets))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.AttendDateGroup = New System.Windows.Forms.GroupBox
        Me.AttendDateChk = New System.Windows.Forms.CheckBox
        Me.ADateTo = New System.Windows.Forms.DateTimePicker
        Me.AttendPrintOptGroup = New System.Windows.Forms.GroupBox
        Me.AttendChk14 = New System.Windows.Forms.CheckBox
        Me.AttendChk13 = New System.Windows.Forms.CheckBox
        Me.AttendChk12 = New System.Windows.Forms.CheckBox
        Me.AttendChk11 = New System.Windows.Forms.CheckBox
        Me.AttendChk10 = New System.Windows.Forms.CheckBox
        Me.AttendChk9 = New System.Windows.Forms.CheckBox
        Me.AttendChk8 = New System.Windows.Forms.CheckBox
        Me.AttendChk7 = New System.Windows.Forms.CheckBox
        Me.AttendChk6 = New System.Windows.Forms.CheckBox
        Me.AttendChk5 = New System.Windows.Forms.CheckBox
        Me.AttendChk4 = New System.Windows.Forms.CheckBox
        Me.AttendChk3 = New System.Windows.Forms.CheckBox
        Me.AttendChk2 = New System.Windows.Forms.CheckBox
        Me.AttendChk1 = New System.Windows.Forms.CheckBox
        Me.AttendListTypeGroup = New System.Windows.Forms.GroupBox
        Me.AttendListChk = New System.Windows.Forms.CheckBox
        Me.AttendListTypeOpt = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.btnPrint = New System.Windows.Forms.Button
        Me.ClType = New System.Windows.Forms.Label
        Me.ClDay = New System.Windows.Forms.Label
        Me.ClStart = New System.Windows.Forms.Label
        Me.ClDescription = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLoading = New System.Windows.Forms.Label
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.AttendDateGroup.SuspendLayout()
        Me.AttendPrintOptGroup.SuspendLayout()
        Me.AttendListTypeGroup.SuspendLayout()
        CType(Me.AttendListTypeOpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(280, 360)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 26)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 394.0R
        Me.ReSize1.InitialHostContainerWidth = 372.0R
        Me.ReSize1.Tag = Nothing
        '
        'AttendDateGroup
        '
        Me.AttendDateGroup.Controls.Add(Me.AttendDateChk)
        Me.AttendDateGroup.Controls.Add(Me.ADateTo)
        Me.AttendDateGroup.Location = New System.Drawing.Point(0, 56)
        Me.AttendDateGroup.Name = "AttendDateGroup"
        Me.AttendDateGroup.Size = New System.Drawing.Size(368, 48)
        Me.AttendDateGroup.TabIndex = 8
        Me.AttendDateGroup.TabStop = False
        Me.AttendDateGroup.Text = "Attendance Dates"
        '
        'AttendDateChk
        '
        Me.AttendDateChk.Checked = True
        Me.AttendDateChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AttendDateChk.Location = New System.Drawing.Point(16, 16)
        Me.AttendDateChk.Name = "AttendDateChk"
        Me.AttendDateChk.Size = New System.Drawing.Size(248, 24)
        Me.AttendDateChk.TabIndex = 0
        Me.AttendDateChk.Text = "Print Attendance Dates Begining With"
        Me.AttendDateChk.UseVisualStyleBackColor = True
        '
        'ADateTo
        '
        Me.ADateTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ADateTo.Location = New System.Drawing.Point(264, 16)
        Me.ADateTo.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ADateTo.Name = "ADateTo"
        Me.ADateTo.Size = New System.Drawing.Size(104, 22)
        Me.ADateTo.TabIndex = 1
        '
        'AttendPrintOptGroup
        '
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk14)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk13)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk12)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk11)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk10)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk9)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk8)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk7)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk6)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk5)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk4)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk3)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk2)
        Me.AttendPrintOptGroup.Controls.Add(Me.AttendChk1)
        Me.AttendPrintOptGroup.Location = New System.Drawing.Point(0, 104)
        Me.AttendPrintOptGroup.Name = "AttendPrintOptGroup"
        Me.AttendPrintOptGroup.Size = New System.Drawing.Size(368, 184)
        Me.AttendPrintOptGroup.TabIndex = 9
        Me.AttendPrintOptGroup.TabStop = False
        Me.AttendPrintOptGroup.Text = "Print Options"
        '
        'AttendChk14
        '
        Me.AttendChk14.Location = New System.Drawing.Point(176, 160)
        Me.AttendChk14.Name = "AttendChk14"
        Me.AttendChk14.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk14.TabIndex = 13
        Me.AttendChk14.Text = "No Maximum"
        Me.AttendChk14.UseVisualStyleBackColor = True
        '
        'AttendChk13
        '
        Me.AttendChk13.Location = New System.Drawing.Point(176, 136)
        Me.AttendChk13.Name = "AttendChk13"
        Me.AttendChk13.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk13.TabIndex = 12
        Me.AttendChk13.Text = "Class Notes"
        Me.AttendChk13.UseVisualStyleBackColor = True
        '
        'AttendChk12
        '
        Me.AttendChk12.Location = New System.Drawing.Point(176, 112)
        Me.AttendChk12.Name = "AttendChk12"
        Me.AttendChk12.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk12.TabIndex = 11
        Me.AttendChk12.Text = "Account Number"
        Me.AttendChk12.UseVisualStyleBackColor = True
        '
        'AttendChk11
        '
        Me.AttendChk11.Location = New System.Drawing.Point(176, 88)
        Me.AttendChk11.Name = "AttendChk11"
        Me.AttendChk11.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk11.TabIndex = 10
        Me.AttendChk11.Text = "Account Name"
        Me.AttendChk11.UseVisualStyleBackColor = True
        '
        'AttendChk10
        '
        Me.AttendChk10.Location = New System.Drawing.Point(176, 64)
        Me.AttendChk10.Name = "AttendChk10"
        Me.AttendChk10.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk10.TabIndex = 9
        Me.AttendChk10.Text = "Allergy / Medical"
        Me.AttendChk10.UseVisualStyleBackColor = True
        '
        'AttendChk9
        '
        Me.AttendChk9.Location = New System.Drawing.Point(176, 40)
        Me.AttendChk9.Name = "AttendChk9"
        Me.AttendChk9.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk9.TabIndex = 8
        Me.AttendChk9.Text = "Student Grade"
        Me.AttendChk9.UseVisualStyleBackColor = True
        '
        'AttendChk8
        '
        Me.AttendChk8.Location = New System.Drawing.Point(176, 16)
        Me.AttendChk8.Name = "AttendChk8"
        Me.AttendChk8.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk8.TabIndex = 7
        Me.AttendChk8.Text = "Student Birthday"
        Me.AttendChk8.UseVisualStyleBackColor = True
        '
        'AttendChk7
        '
        Me.AttendChk7.Checked = True
        Me.AttendChk7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AttendChk7.Location = New System.Drawing.Point(8, 160)
        Me.AttendChk7.Name = "AttendChk7"
        Me.AttendChk7.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk7.TabIndex = 6
        Me.AttendChk7.Text = "No Blank Lines"
        Me.AttendChk7.UseVisualStyleBackColor = True
        '
        'AttendChk6
        '
        Me.AttendChk6.Location = New System.Drawing.Point(8, 136)
        Me.AttendChk6.Name = "AttendChk6"
        Me.AttendChk6.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk6.TabIndex = 5
        Me.AttendChk6.Text = "Student Notes"
        Me.AttendChk6.UseVisualStyleBackColor = True
        '
        'AttendChk5
        '
        Me.AttendChk5.Location = New System.Drawing.Point(8, 112)
        Me.AttendChk5.Name = "AttendChk5"
        Me.AttendChk5.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk5.TabIndex = 4
        Me.AttendChk5.Text = "Account Phone"
        Me.AttendChk5.UseVisualStyleBackColor = True
        '
        'AttendChk4
        '
        Me.AttendChk4.Location = New System.Drawing.Point(8, 88)
        Me.AttendChk4.Name = "AttendChk4"
        Me.AttendChk4.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk4.TabIndex = 3
        Me.AttendChk4.Text = "Account Balance"
        Me.AttendChk4.UseVisualStyleBackColor = True
        '
        'AttendChk3
        '
        Me.AttendChk3.Location = New System.Drawing.Point(8, 64)
        Me.AttendChk3.Name = "AttendChk3"
        Me.AttendChk3.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk3.TabIndex = 2
        Me.AttendChk3.Text = "Student Attendance"
        Me.AttendChk3.UseVisualStyleBackColor = True
        '
        'AttendChk2
        '
        Me.AttendChk2.Location = New System.Drawing.Point(8, 40)
        Me.AttendChk2.Name = "AttendChk2"
        Me.AttendChk2.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk2.TabIndex = 1
        Me.AttendChk2.Text = "Student Age"
        Me.AttendChk2.UseVisualStyleBackColor = True
        '
        'AttendChk1
        '
        Me.AttendChk1.Location = New System.Drawing.Point(8, 16)
        Me.AttendChk1.Name = "AttendChk1"
        Me.AttendChk1.Size = New System.Drawing.Size(144, 20)
        Me.AttendChk1.TabIndex = 0
        Me.AttendChk1.Text = "Student Phone"
        Me.AttendChk1.UseVisualStyleBackColor = True
        '
        'AttendListTypeGroup
        '
        Me.AttendListTypeGroup.Controls.Add(Me.AttendListChk)
        Me.AttendListTypeGroup.Controls.Add(Me.AttendListTypeOpt)
        Me.AttendListTypeGroup.Location = New System.Drawing.Point(0, 296)
        Me.AttendListTypeGroup.Name = "AttendListTypeGroup"
        Me.AttendListTypeGroup.Size = New System.Drawing.Size(368, 64)
        Me.AttendListTypeGroup.TabIndex = 10
        Me.AttendListTypeGroup.TabStop = False
        Me.AttendListTypeGroup.Text = "Attendance List Type"
        '
        'AttendListChk
        '
        Me.AttendListChk.Location = New System.Drawing.Point(256, 16)
        Me.AttendListChk.Name = "AttendListChk"
        Me.AttendListChk.Size = New System.Drawing.Size(104, 48)
        Me.AttendListChk.TabIndex = 1
        Me.AttendListChk.Text = "Blank Sheet"
        Me.AttendListChk.UseVisualStyleBackColor = True
        '
        'AttendListTypeOpt
        '
        Me.AttendListTypeOpt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.AttendListTypeOpt.CheckedIndex = 0
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "10 Column"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = " 6 Column"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "17 Column"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = " 1 Column"
        Me.AttendListTypeOpt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.AttendListTypeOpt.ItemSpacingHorizontal = 16
        Me.AttendListTypeOpt.ItemSpacingVertical = 4
        Me.AttendListTypeOpt.Location = New System.Drawing.Point(8, 16)
        Me.AttendListTypeOpt.MinColumnWidth = 96
        Me.AttendListTypeOpt.Name = "AttendListTypeOpt"
        Me.AttendListTypeOpt.Size = New System.Drawing.Size(240, 48)
        Me.AttendListTypeOpt.TabIndex = 0
        Me.AttendListTypeOpt.Text = "10 Column"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(200, 360)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(72, 26)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'ClType
        '
        Me.ClType.BackColor = System.Drawing.SystemColors.Window
        Me.ClType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClType.Location = New System.Drawing.Point(8, 24)
        Me.ClType.Name = "ClType"
        Me.ClType.Size = New System.Drawing.Size(64, 24)
        Me.ClType.TabIndex = 4
        Me.ClType.Text = "ClType"
        Me.ClType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClDay
        '
        Me.ClDay.BackColor = System.Drawing.SystemColors.Window
        Me.ClDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClDay.Location = New System.Drawing.Point(72, 24)
        Me.ClDay.Name = "ClDay"
        Me.ClDay.Size = New System.Drawing.Size(48, 24)
        Me.ClDay.TabIndex = 5
        Me.ClDay.Text = "Day"
        Me.ClDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClStart
        '
        Me.ClStart.BackColor = System.Drawing.SystemColors.Window
        Me.ClStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClStart.Location = New System.Drawing.Point(120, 24)
        Me.ClStart.Name = "ClStart"
        Me.ClStart.Size = New System.Drawing.Size(64, 24)
        Me.ClStart.TabIndex = 6
        Me.ClStart.Text = "ClStart"
        Me.ClStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClDescription
        '
        Me.ClDescription.BackColor = System.Drawing.SystemColors.Window
        Me.ClDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClDescription.Location = New System.Drawing.Point(184, 24)
        Me.ClDescription.Name = "ClDescription"
        Me.ClDescription.Size = New System.Drawing.Size(184, 24)
        Me.ClDescription.TabIndex = 7
        Me.ClDescription.Text = "ClDesc"
        Me.ClDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Class"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(72, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Day"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(120, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Start"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(184, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Description"
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(112, 352)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 14
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.Location = New System.Drawing.Point(120, 360)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(72, 26)
        Me.btnDisplay.TabIndex = 11
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'PrintAttendSheets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(372, 394)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClDescription)
        Me.Controls.Add(Me.ClStart)
        Me.Controls.Add(Me.ClDay)
        Me.Controls.Add(Me.ClType)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.AttendListTypeGroup)
        Me.Controls.Add(Me.AttendPrintOptGroup)
        Me.Controls.Add(Me.AttendDateGroup)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintAttendSheets"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Class Attendance"
        Me.AttendDateGroup.ResumeLayout(False)
        Me.AttendPrintOptGroup.ResumeLayout(False)
        Me.AttendListTypeGroup.ResumeLayout(False)
        CType(Me.AttendListTypeOpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents AttendDateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AttendDateChk As System.Windows.Forms.CheckBox
    Friend WithEvents ADateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents AttendPrintOptGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AttendChk14 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk13 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk12 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk11 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk10 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk9 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk8 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk7 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk6 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk5 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk4 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk3 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk2 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendChk1 As System.Windows.Forms.CheckBox
    Friend WithEvents AttendListTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AttendListChk As System.Windows.Forms.CheckBox
    Friend WithEvents AttendListTypeOpt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents ClDescription As System.Windows.Forms.Label
    Friend WithEvents ClStart As System.Windows.Forms.Label
    Friend WithEvents ClDay As System.Windows.Forms.Label
    Friend WithEvents ClType As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
End Class

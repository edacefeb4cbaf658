<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintStatistics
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
        components = New System.ComponentModel.Container
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintStatistics))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.DateFrame = New System.Windows.Forms.GroupBox
        Me.lblADateFrom = New System.Windows.Forms.Label
        Me.lblADateTo = New System.Windows.Forms.Label
        Me.SDate = New System.Windows.Forms.DateTimePicker
        Me.EDate = New System.Windows.Forms.DateTimePicker
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.lblLoading = New System.Windows.Forms.Label
        Me.optReport = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lblEnrollHistory = New System.Windows.Forms.Label
        Me.EnrollDate = New System.Windows.Forms.DateTimePicker
        Me.DateFrame.SuspendLayout()
        CType(Me.optReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(256, 280)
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
        Me.ReSize1.InitialHostContainerHeight = 314
        Me.ReSize1.InitialHostContainerWidth = 336
        Me.ReSize1.Tag = Nothing
        '
        'DateFrame
        '
        Me.DateFrame.Controls.Add(Me.lblADateFrom)
        Me.DateFrame.Controls.Add(Me.lblADateTo)
        Me.DateFrame.Controls.Add(Me.SDate)
        Me.DateFrame.Controls.Add(Me.EDate)
        Me.DateFrame.Location = New System.Drawing.Point(8, 208)
        Me.DateFrame.Name = "DateFrame"
        Me.DateFrame.Size = New System.Drawing.Size(320, 48)
        Me.DateFrame.TabIndex = 0
        Me.DateFrame.TabStop = False
        Me.DateFrame.Text = "Enter Date Range"
        Me.DateFrame.Visible = False
        '
        'lblADateFrom
        '
        Me.lblADateFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateFrom.Location = New System.Drawing.Point(8, 16)
        Me.lblADateFrom.Name = "lblADateFrom"
        Me.lblADateFrom.Size = New System.Drawing.Size(48, 20)
        Me.lblADateFrom.TabIndex = 0
        Me.lblADateFrom.Text = "From"
        Me.lblADateFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblADateTo
        '
        Me.lblADateTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblADateTo.Location = New System.Drawing.Point(168, 16)
        Me.lblADateTo.Name = "lblADateTo"
        Me.lblADateTo.Size = New System.Drawing.Size(40, 20)
        Me.lblADateTo.TabIndex = 2
        Me.lblADateTo.Text = "To"
        Me.lblADateTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(56, 16)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 23)
        Me.SDate.TabIndex = 1
        '
        'EDate
        '
        Me.EDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EDate.Location = New System.Drawing.Point(208, 16)
        Me.EDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EDate.Name = "EDate"
        Me.EDate.Size = New System.Drawing.Size(104, 23)
        Me.EDate.TabIndex = 3
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Location = New System.Drawing.Point(176, 280)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(72, 27)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.Location = New System.Drawing.Point(96, 280)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(72, 27)
        Me.btnDisplay.TabIndex = 8
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(84, 256)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 11
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'optReport
        '
        Me.optReport.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.optReport.CheckedIndex = 0
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "School Statistics"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Dropped Students By Date"
        ValueListItem3.DataValue = 2
        ValueListItem3.DisplayText = "Dropped Students By Name"
        ValueListItem4.DataValue = 3
        ValueListItem4.DisplayText = "School Enrollment History (Detailed)"
        ValueListItem5.DataValue = 4
        ValueListItem5.DisplayText = "School Enrollment History (Summary)"
        ValueListItem6.DataValue = 5
        ValueListItem6.DisplayText = "Student Listing By Account Class Hours"
        Me.optReport.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, _
                ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.optReport.ItemSpacingVertical = 8
        Me.optReport.Location = New System.Drawing.Point(8, 8)
        Me.optReport.Name = "optReport"
        Me.optReport.Size = New System.Drawing.Size(320, 160)
        Me.optReport.TabIndex = 5
        Me.optReport.Text = "School Statistics"
        '
        'lblEnrollHistory
        '
        Me.lblEnrollHistory.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnrollHistory.Location = New System.Drawing.Point(24, 176)
        Me.lblEnrollHistory.Name = "lblEnrollHistory"
        Me.lblEnrollHistory.Size = New System.Drawing.Size(104, 20)
        Me.lblEnrollHistory.TabIndex = 12
        Me.lblEnrollHistory.Text = "Week Ending"
        Me.lblEnrollHistory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEnrollHistory.Visible = False
        '
        'EnrollDate
        '
        Me.EnrollDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EnrollDate.Location = New System.Drawing.Point(128, 176)
        Me.EnrollDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EnrollDate.Name = "EnrollDate"
        Me.EnrollDate.Size = New System.Drawing.Size(104, 23)
        Me.EnrollDate.TabIndex = 13
        Me.EnrollDate.Visible = False
        '
        'PrintStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 314)
        Me.Controls.Add(Me.EnrollDate)
        Me.Controls.Add(Me.lblEnrollHistory)
        Me.Controls.Add(Me.optReport)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.DateFrame)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintStatistics"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print School Statistics Reports"
        Me.DateFrame.ResumeLayout(False)
        CType(Me.optReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents DateFrame As System.Windows.Forms.GroupBox
    Friend WithEvents lblADateFrom As System.Windows.Forms.Label
    Friend WithEvents lblADateTo As System.Windows.Forms.Label
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents EDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents lblEnrollHistory As System.Windows.Forms.Label
    Friend WithEvents optReport As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents EnrollDate As System.Windows.Forms.DateTimePicker
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSReports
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
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSReports))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ReportFrame = New System.Windows.Forms.GroupBox()
        Me.POSReportType = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.SortFrame = New System.Windows.Forms.GroupBox()
        Me.SortList = New System.Windows.Forms.ComboBox()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.DateGroup = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EDate = New System.Windows.Forms.DateTimePicker()
        Me.SDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.ReportFrame.SuspendLayout()
        CType(Me.POSReportType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SortFrame.SuspendLayout()
        Me.DateGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(528, 352)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 27)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Exit"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ReportFrame
        '
        Me.ReportFrame.Controls.Add(Me.POSReportType)
        Me.ReportFrame.Location = New System.Drawing.Point(8, 16)
        Me.ReportFrame.Margin = New System.Windows.Forms.Padding(4)
        Me.ReportFrame.Name = "ReportFrame"
        Me.ReportFrame.Padding = New System.Windows.Forms.Padding(4)
        Me.ReportFrame.Size = New System.Drawing.Size(256, 264)
        Me.ReportFrame.TabIndex = 0
        Me.ReportFrame.TabStop = False
        Me.ReportFrame.Text = "Select Report"
        '
        'POSReportType
        '
        Me.POSReportType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem7.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem7.DataValue = 0
        ValueListItem7.DisplayText = "Sales Report (Summary)"
        ValueListItem8.DataValue = 1
        ValueListItem8.DisplayText = "Sales Report (Detailed)"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Sales Tax Report (Summary)"
        ValueListItem9.DataValue = 3
        ValueListItem9.DisplayText = "Sales Tax Report (Detailed)"
        ValueListItem6.DataValue = 4
        ValueListItem6.DisplayText = "Income (Summary)"
        ValueListItem1.DataValue = 5
        ValueListItem1.DisplayText = "Income (Detailed)"
        ValueListItem3.DataValue = 6
        ValueListItem3.DisplayText = "Profit (Summary)"
        ValueListItem4.DataValue = 7
        ValueListItem4.DisplayText = "Profit (Detailed)"
        ValueListItem2.DataValue = 8
        ValueListItem2.DisplayText = "Low Stock"
        Me.POSReportType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem5, ValueListItem9, ValueListItem6, ValueListItem1, ValueListItem3, ValueListItem4, ValueListItem2})
        Me.POSReportType.ItemSpacingVertical = 8
        Me.POSReportType.Location = New System.Drawing.Point(16, 16)
        Me.POSReportType.Margin = New System.Windows.Forms.Padding(4)
        Me.POSReportType.Name = "POSReportType"
        Me.POSReportType.Size = New System.Drawing.Size(232, 240)
        Me.POSReportType.TabIndex = 8
        '
        'SortFrame
        '
        Me.SortFrame.Controls.Add(Me.SortList)
        Me.SortFrame.Location = New System.Drawing.Point(8, 288)
        Me.SortFrame.Name = "SortFrame"
        Me.SortFrame.Size = New System.Drawing.Size(256, 64)
        Me.SortFrame.TabIndex = 1
        Me.SortFrame.TabStop = False
        Me.SortFrame.Text = "Sort By"
        Me.SortFrame.Visible = False
        '
        'SortList
        '
        Me.SortList.FormattingEnabled = True
        Me.SortList.Items.AddRange(New Object() {"Department", "Product Code", "Product Description", "Vendor"})
        Me.SortList.Location = New System.Drawing.Point(8, 24)
        Me.SortList.Name = "SortList"
        Me.SortList.Size = New System.Drawing.Size(240, 24)
        Me.SortList.TabIndex = 0
        '
        'btnDisplay
        '
        Me.btnDisplay.AutoSize = True
        Me.btnDisplay.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDisplay.Location = New System.Drawing.Point(440, 352)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(80, 27)
        Me.btnDisplay.TabIndex = 4
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrint.Location = New System.Drawing.Point(352, 352)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 27)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'DateGroup
        '
        Me.DateGroup.Controls.Add(Me.Label7)
        Me.DateGroup.Controls.Add(Me.Label6)
        Me.DateGroup.Controls.Add(Me.EDate)
        Me.DateGroup.Controls.Add(Me.SDate)
        Me.DateGroup.Controls.Add(Me.Label1)
        Me.DateGroup.Location = New System.Drawing.Point(272, 16)
        Me.DateGroup.Name = "DateGroup"
        Me.DateGroup.Size = New System.Drawing.Size(344, 96)
        Me.DateGroup.TabIndex = 2
        Me.DateGroup.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(192, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "To"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "From"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EDate
        '
        Me.EDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EDate.Location = New System.Drawing.Point(216, 64)
        Me.EDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.EDate.Name = "EDate"
        Me.EDate.Size = New System.Drawing.Size(104, 23)
        Me.EDate.TabIndex = 4
        '
        'SDate
        '
        Me.SDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SDate.Location = New System.Drawing.Point(80, 64)
        Me.SDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.SDate.Name = "SDate"
        Me.SDate.Size = New System.Drawing.Size(104, 23)
        Me.SDate.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter Starting and Ending Dates"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 394.0R
        Me.ReSize1.InitialHostContainerWidth = 624.0R
        Me.ReSize1.Tag = Nothing
        '
        'lblLoading
        '
        Me.lblLoading.BackColor = System.Drawing.SystemColors.Info
        Me.lblLoading.Location = New System.Drawing.Point(352, 320)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(168, 24)
        Me.lblLoading.TabIndex = 12
        Me.lblLoading.Text = "Loading Report . . ."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'POSReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 394)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.DateGroup)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.SortFrame)
        Me.Controls.Add(Me.ReportFrame)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSReports"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Point of Sale Reports"
        Me.ReportFrame.ResumeLayout(False)
        CType(Me.POSReportType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SortFrame.ResumeLayout(False)
        Me.DateGroup.ResumeLayout(False)
        Me.DateGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ReportFrame As System.Windows.Forms.GroupBox
    Friend WithEvents POSReportType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents SortFrame As System.Windows.Forms.GroupBox
    Friend WithEvents SortList As System.Windows.Forms.ComboBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents DateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents lblLoading As System.Windows.Forms.Label
End Class

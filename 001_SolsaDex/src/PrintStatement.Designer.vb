<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintStatement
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
        Me.AccountName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StmtFmtList = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StmtTypeList = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StmtSDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StmtEDate = New System.Windows.Forms.DateTimePicker()
        Me.StmtChk2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StmtNote = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PayTerms = New System.Windows.Forms.TextBox()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'AccountName
        '
        Me.AccountName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountName.Location = New System.Drawing.Point(16, 12)
        Me.AccountName.Name = "AccountName"
        Me.AccountName.Size = New System.Drawing.Size(440, 20)
        Me.AccountName.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Statement Format"
        '
        'StmtFmtList
        '
        Me.StmtFmtList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StmtFmtList.FormattingEnabled = True
        Me.StmtFmtList.Items.AddRange(New Object() {"Running Balance", "Item Balance"})
        Me.StmtFmtList.Location = New System.Drawing.Point(160, 44)
        Me.StmtFmtList.Name = "StmtFmtList"
        Me.StmtFmtList.Size = New System.Drawing.Size(296, 24)
        Me.StmtFmtList.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Transactions"
        '
        'StmtTypeList
        '
        Me.StmtTypeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StmtTypeList.FormattingEnabled = True
        Me.StmtTypeList.Items.AddRange(New Object() {"All Charges and Payments", "Open Charges and Payments", "Open Charges Only"})
        Me.StmtTypeList.Location = New System.Drawing.Point(160, 76)
        Me.StmtTypeList.Name = "StmtTypeList"
        Me.StmtTypeList.Size = New System.Drawing.Size(296, 24)
        Me.StmtTypeList.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Start Date"
        '
        'StmtSDate
        '
        Me.StmtSDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StmtSDate.Location = New System.Drawing.Point(160, 108)
        Me.StmtSDate.Name = "StmtSDate"
        Me.StmtSDate.Size = New System.Drawing.Size(120, 22)
        Me.StmtSDate.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "End Date"
        '
        'StmtEDate
        '
        Me.StmtEDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StmtEDate.Location = New System.Drawing.Point(160, 140)
        Me.StmtEDate.Name = "StmtEDate"
        Me.StmtEDate.Size = New System.Drawing.Size(120, 22)
        Me.StmtEDate.TabIndex = 3
        '
        'StmtChk2
        '
        Me.StmtChk2.AutoSize = True
        Me.StmtChk2.Location = New System.Drawing.Point(160, 172)
        Me.StmtChk2.Name = "StmtChk2"
        Me.StmtChk2.Size = New System.Drawing.Size(170, 20)
        Me.StmtChk2.TabIndex = 4
        Me.StmtChk2.Text = "Include Student Names"
        Me.StmtChk2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Statement Note"
        '
        'StmtNote
        '
        Me.StmtNote.Location = New System.Drawing.Point(16, 224)
        Me.StmtNote.Multiline = True
        Me.StmtNote.Name = "StmtNote"
        Me.StmtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StmtNote.Size = New System.Drawing.Size(440, 64)
        Me.StmtNote.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 296)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Payment Terms"
        '
        'PayTerms
        '
        Me.PayTerms.Location = New System.Drawing.Point(16, 316)
        Me.PayTerms.Multiline = True
        Me.PayTerms.Name = "PayTerms"
        Me.PayTerms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PayTerms.Size = New System.Drawing.Size(440, 64)
        Me.PayTerms.TabIndex = 6
        '
        'lblLoading
        '
        Me.lblLoading.AutoSize = True
        Me.lblLoading.Location = New System.Drawing.Point(16, 396)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(95, 16)
        Me.lblLoading.TabIndex = 19
        Me.lblLoading.Text = "Loading . . ."
        Me.lblLoading.Visible = False
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(136, 392)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(100, 28)
        Me.btnDisplay.TabIndex = 7
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(246, 392)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 28)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(356, 392)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 28)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'PrintStatement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 436)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.PayTerms)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.StmtNote)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StmtChk2)
        Me.Controls.Add(Me.StmtEDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StmtSDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StmtTypeList)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StmtFmtList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AccountName)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PrintStatement"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Statement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StmtFmtList As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StmtTypeList As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StmtSDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StmtEDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StmtChk2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StmtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PayTerms As System.Windows.Forms.TextBox
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class

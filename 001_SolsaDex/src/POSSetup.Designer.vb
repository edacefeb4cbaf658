<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSSetup))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.DB_POS = New SolsaDex.DB_POS()
        Me.PConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PConfigTableAdapter = New SolsaDex.DB_POSTableAdapters.PConfigTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ReceiptType = New System.Windows.Forms.ComboBox()
        Me.RecHeader = New System.Windows.Forms.TextBox()
        Me.RecFooter = New System.Windows.Forms.TextBox()
        Me.PayType = New System.Windows.Forms.ComboBox()
        Me.ApplyChange = New System.Windows.Forms.ComboBox()
        Me.DiscType = New System.Windows.Forms.ComboBox()
        Me.DiscAmt = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ReceiptPrinter = New System.Windows.Forms.Label()
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(376, 424)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 28)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'DB_POS
        '
        Me.DB_POS.DataSetName = "DB_POS"
        Me.DB_POS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PConfigBindingSource
        '
        Me.PConfigBindingSource.DataMember = "PConfig"
        Me.PConfigBindingSource.DataSource = Me.DB_POS
        '
        'PConfigTableAdapter
        '
        Me.PConfigTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Receipt Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Receipt Header"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 168)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Receipt Footer"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 264)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Default Payment Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 304)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Apply Payment Excess to  Account"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 344)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Item Discount Type"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 384)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Item Discount Amount"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReceiptType
        '
        Me.ReceiptType.FormattingEnabled = True
        Me.ReceiptType.Items.AddRange(New Object() {"Letter Size Receipt", "Receipt Size Receipt"})
        Me.ReceiptType.Location = New System.Drawing.Point(128, 24)
        Me.ReceiptType.Name = "ReceiptType"
        Me.ReceiptType.Size = New System.Drawing.Size(328, 24)
        Me.ReceiptType.TabIndex = 7
        '
        'RecHeader
        '
        Me.RecHeader.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PConfigBindingSource, "RecHeader", True))
        Me.RecHeader.Location = New System.Drawing.Point(128, 88)
        Me.RecHeader.MaxLength = 255
        Me.RecHeader.Multiline = True
        Me.RecHeader.Name = "RecHeader"
        Me.RecHeader.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecHeader.Size = New System.Drawing.Size(328, 72)
        Me.RecHeader.TabIndex = 8
        '
        'RecFooter
        '
        Me.RecFooter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PConfigBindingSource, "RecFooter", True))
        Me.RecFooter.Location = New System.Drawing.Point(128, 168)
        Me.RecFooter.MaxLength = 255
        Me.RecFooter.Multiline = True
        Me.RecFooter.Name = "RecFooter"
        Me.RecFooter.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RecFooter.Size = New System.Drawing.Size(328, 88)
        Me.RecFooter.TabIndex = 9
        '
        'PayType
        '
        Me.PayType.FormattingEnabled = True
        Me.PayType.Items.AddRange(New Object() {"Cash", "Check", "AMEX", "DISCOVER", "M / C", "VISA"})
        Me.PayType.Location = New System.Drawing.Point(240, 264)
        Me.PayType.Name = "PayType"
        Me.PayType.Size = New System.Drawing.Size(216, 24)
        Me.PayType.TabIndex = 10
        '
        'ApplyChange
        '
        Me.ApplyChange.FormattingEnabled = True
        Me.ApplyChange.Items.AddRange(New Object() {"No", "Yes", "Ask"})
        Me.ApplyChange.Location = New System.Drawing.Point(240, 304)
        Me.ApplyChange.Name = "ApplyChange"
        Me.ApplyChange.Size = New System.Drawing.Size(216, 24)
        Me.ApplyChange.TabIndex = 11
        '
        'DiscType
        '
        Me.DiscType.FormattingEnabled = True
        Me.DiscType.Items.AddRange(New Object() {"Amount", "Percent"})
        Me.DiscType.Location = New System.Drawing.Point(240, 344)
        Me.DiscType.Name = "DiscType"
        Me.DiscType.Size = New System.Drawing.Size(216, 24)
        Me.DiscType.TabIndex = 12
        '
        'DiscAmt
        '
        Me.DiscAmt.Location = New System.Drawing.Point(352, 384)
        Me.DiscAmt.MaxLength = 10
        Me.DiscAmt.Name = "DiscAmt"
        Me.DiscAmt.Size = New System.Drawing.Size(104, 23)
        Me.DiscAmt.TabIndex = 13
        Me.DiscAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSave
        '
        Me.btnSave.AutoSize = True
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.Location = New System.Drawing.Point(280, 424)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 28)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 458.0R
        Me.ReSize1.InitialHostContainerWidth = 480.0R
        Me.ReSize1.Tag = Nothing
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 56)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Receipt Printer"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReceiptPrinter
        '
        Me.ReceiptPrinter.BackColor = System.Drawing.SystemColors.Info
        Me.ReceiptPrinter.Location = New System.Drawing.Point(128, 56)
        Me.ReceiptPrinter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ReceiptPrinter.Name = "ReceiptPrinter"
        Me.ReceiptPrinter.Size = New System.Drawing.Size(328, 24)
        Me.ReceiptPrinter.TabIndex = 17
        Me.ReceiptPrinter.Text = "Receipt Printer"
        Me.ReceiptPrinter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POSSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 458)
        Me.Controls.Add(Me.ReceiptPrinter)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DiscAmt)
        Me.Controls.Add(Me.DiscType)
        Me.Controls.Add(Me.ApplyChange)
        Me.Controls.Add(Me.PayType)
        Me.Controls.Add(Me.RecFooter)
        Me.Controls.Add(Me.RecHeader)
        Me.Controls.Add(Me.ReceiptType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Point of Sale Setup"
        CType(Me.DB_POS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DB_POS As SolsaDex.DB_POS
    Friend WithEvents PConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PConfigTableAdapter As SolsaDex.DB_POSTableAdapters.PConfigTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ReceiptType As System.Windows.Forms.ComboBox
    Friend WithEvents RecHeader As System.Windows.Forms.TextBox
    Friend WithEvents RecFooter As System.Windows.Forms.TextBox
    Friend WithEvents PayType As System.Windows.Forms.ComboBox
    Friend WithEvents ApplyChange As System.Windows.Forms.ComboBox
    Friend WithEvents DiscType As System.Windows.Forms.ComboBox
    Friend WithEvents DiscAmt As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents ReceiptPrinter As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class

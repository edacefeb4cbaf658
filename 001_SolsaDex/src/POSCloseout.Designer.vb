<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSCloseout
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseDate = New System.Windows.Forms.DateTimePicker()
        Me.LastCloseout = New System.Windows.Forms.Label()
        Me.InvoiceGrid = New System.Windows.Forms.DataGridView()
        Me.colInvoice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChange = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentGrid = New System.Windows.Forms.DataGridView()
        Me.colKind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReceived = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefunded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.InvoiceCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SalesTotal = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TaxTotal = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Drawer = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CashTaken = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CashExpected = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CashCount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OverShort = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCloseout = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Closeout Date"
        '
        'CloseDate
        '
        Me.CloseDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.CloseDate.Location = New System.Drawing.Point(128, 12)
        Me.CloseDate.Name = "CloseDate"
        Me.CloseDate.Size = New System.Drawing.Size(128, 22)
        Me.CloseDate.TabIndex = 0
        '
        'LastCloseout
        '
        Me.LastCloseout.Location = New System.Drawing.Point(280, 16)
        Me.LastCloseout.Name = "LastCloseout"
        Me.LastCloseout.Size = New System.Drawing.Size(320, 20)
        Me.LastCloseout.TabIndex = 11
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.AllowUserToAddRows = False
        Me.InvoiceGrid.AllowUserToDeleteRows = False
        Me.InvoiceGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InvoiceGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colInvoice, Me.colCustomer, Me.colTotal, Me.colTax, Me.colPaid, Me.colChange})
        Me.InvoiceGrid.Location = New System.Drawing.Point(16, 44)
        Me.InvoiceGrid.Name = "InvoiceGrid"
        Me.InvoiceGrid.ReadOnly = True
        Me.InvoiceGrid.RowHeadersVisible = False
        Me.InvoiceGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InvoiceGrid.Size = New System.Drawing.Size(688, 200)
        Me.InvoiceGrid.TabIndex = 1
        '
        'colInvoice
        '
        Me.colInvoice.FillWeight = 12.0!
        Me.colInvoice.HeaderText = "Invoice"
        Me.colInvoice.Name = "colInvoice"
        Me.colInvoice.ReadOnly = True
        '
        'colCustomer
        '
        Me.colCustomer.FillWeight = 36.0!
        Me.colCustomer.HeaderText = "Customer"
        Me.colCustomer.Name = "colCustomer"
        Me.colCustomer.ReadOnly = True
        '
        'colTotal
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.colTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.colTotal.FillWeight = 13.0!
        Me.colTotal.HeaderText = "Sale Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.ReadOnly = True
        '
        'colTax
        '
        Me.colTax.DefaultCellStyle = DataGridViewCellStyle1
        Me.colTax.FillWeight = 13.0!
        Me.colTax.HeaderText = "Sales Tax"
        Me.colTax.Name = "colTax"
        Me.colTax.ReadOnly = True
        '
        'colPaid
        '
        Me.colPaid.DefaultCellStyle = DataGridViewCellStyle1
        Me.colPaid.FillWeight = 13.0!
        Me.colPaid.HeaderText = "Payment"
        Me.colPaid.Name = "colPaid"
        Me.colPaid.ReadOnly = True
        '
        'colChange
        '
        Me.colChange.DefaultCellStyle = DataGridViewCellStyle1
        Me.colChange.FillWeight = 13.0!
        Me.colChange.HeaderText = "Change"
        Me.colChange.Name = "colChange"
        Me.colChange.ReadOnly = True
        '
        'PaymentGrid
        '
        Me.PaymentGrid.AllowUserToAddRows = False
        Me.PaymentGrid.AllowUserToDeleteRows = False
        Me.PaymentGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PaymentGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colKind, Me.colCount, Me.colReceived, Me.colRefunded, Me.colNet})
        Me.PaymentGrid.Location = New System.Drawing.Point(16, 256)
        Me.PaymentGrid.Name = "PaymentGrid"
        Me.PaymentGrid.ReadOnly = True
        Me.PaymentGrid.RowHeadersVisible = False
        Me.PaymentGrid.Size = New System.Drawing.Size(416, 176)
        Me.PaymentGrid.TabIndex = 2
        '
        'colKind
        '
        Me.colKind.FillWeight = 24.0!
        Me.colKind.HeaderText = "Payment"
        Me.colKind.Name = "colKind"
        Me.colKind.ReadOnly = True
        '
        'colCount
        '
        Me.colCount.FillWeight = 13.0!
        Me.colCount.HeaderText = "Count"
        Me.colCount.Name = "colCount"
        Me.colCount.ReadOnly = True
        '
        'colReceived
        '
        Me.colReceived.DefaultCellStyle = DataGridViewCellStyle1
        Me.colReceived.FillWeight = 21.0!
        Me.colReceived.HeaderText = "Received"
        Me.colReceived.Name = "colReceived"
        Me.colReceived.ReadOnly = True
        '
        'colRefunded
        '
        Me.colRefunded.DefaultCellStyle = DataGridViewCellStyle1
        Me.colRefunded.FillWeight = 21.0!
        Me.colRefunded.HeaderText = "Refunded"
        Me.colRefunded.Name = "colRefunded"
        Me.colRefunded.ReadOnly = True
        '
        'colNet
        '
        Me.colNet.DefaultCellStyle = DataGridViewCellStyle1
        Me.colNet.FillWeight = 21.0!
        Me.colNet.HeaderText = "Net"
        Me.colNet.Name = "colNet"
        Me.colNet.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.InvoiceCount)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.SalesTotal)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TaxTotal)
        Me.GroupBox1.Location = New System.Drawing.Point(448, 252)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 96)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sales"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Invoices"
        '
        'InvoiceCount
        '
        Me.InvoiceCount.Location = New System.Drawing.Point(128, 22)
        Me.InvoiceCount.Name = "InvoiceCount"
        Me.InvoiceCount.Size = New System.Drawing.Size(112, 18)
        Me.InvoiceCount.TabIndex = 1
        Me.InvoiceCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sale Total"
        '
        'SalesTotal
        '
        Me.SalesTotal.Location = New System.Drawing.Point(128, 44)
        Me.SalesTotal.Name = "SalesTotal"
        Me.SalesTotal.Size = New System.Drawing.Size(112, 18)
        Me.SalesTotal.TabIndex = 3
        Me.SalesTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Sales Tax"
        '
        'TaxTotal
        '
        Me.TaxTotal.Location = New System.Drawing.Point(128, 66)
        Me.TaxTotal.Name = "TaxTotal"
        Me.TaxTotal.Size = New System.Drawing.Size(112, 18)
        Me.TaxTotal.TabIndex = 5
        Me.TaxTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Drawer)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CashTaken)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CashExpected)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CashCount)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.OverShort)
        Me.GroupBox2.Location = New System.Drawing.Point(448, 352)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 148)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cash Drawer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Opening Cash"
        '
        'Drawer
        '
        Me.Drawer.Location = New System.Drawing.Point(136, 20)
        Me.Drawer.Name = "Drawer"
        Me.Drawer.Size = New System.Drawing.Size(104, 22)
        Me.Drawer.TabIndex = 0
        Me.Drawer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Cash Taken"
        '
        'CashTaken
        '
        Me.CashTaken.Location = New System.Drawing.Point(136, 50)
        Me.CashTaken.Name = "CashTaken"
        Me.CashTaken.Size = New System.Drawing.Size(104, 18)
        Me.CashTaken.TabIndex = 7
        Me.CashTaken.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Cash Expected"
        '
        'CashExpected
        '
        Me.CashExpected.Location = New System.Drawing.Point(136, 72)
        Me.CashExpected.Name = "CashExpected"
        Me.CashExpected.Size = New System.Drawing.Size(104, 18)
        Me.CashExpected.TabIndex = 9
        Me.CashExpected.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Cash Counted"
        '
        'CashCount
        '
        Me.CashCount.Location = New System.Drawing.Point(136, 94)
        Me.CashCount.Name = "CashCount"
        Me.CashCount.Size = New System.Drawing.Size(104, 22)
        Me.CashCount.TabIndex = 1
        Me.CashCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Over / Short"
        '
        'OverShort
        '
        Me.OverShort.Location = New System.Drawing.Point(136, 124)
        Me.OverShort.Name = "OverShort"
        Me.OverShort.Size = New System.Drawing.Size(104, 18)
        Me.OverShort.TabIndex = 12
        Me.OverShort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(16, 448)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 28)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCloseout
        '
        Me.btnCloseout.Location = New System.Drawing.Point(144, 448)
        Me.btnCloseout.Name = "btnCloseout"
        Me.btnCloseout.Size = New System.Drawing.Size(120, 28)
        Me.btnCloseout.TabIndex = 5
        Me.btnCloseout.Text = "Close Out"
        Me.btnCloseout.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(312, 448)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(120, 28)
        Me.btnMainMenu.TabIndex = 6
        Me.btnMainMenu.Text = "Exit"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'POSCloseout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 516)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.btnCloseout)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PaymentGrid)
        Me.Controls.Add(Me.InvoiceGrid)
        Me.Controls.Add(Me.LastCloseout)
        Me.Controls.Add(Me.CloseDate)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSCloseout"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Point of Sale Closeout"
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastCloseout As System.Windows.Forms.Label
    Friend WithEvents InvoiceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents colInvoice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCustomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChange As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentGrid As System.Windows.Forms.DataGridView
    Friend WithEvents colKind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReceived As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRefunded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InvoiceCount As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SalesTotal As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TaxTotal As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Drawer As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CashTaken As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CashExpected As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CashCount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents OverShort As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCloseout As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
End Class

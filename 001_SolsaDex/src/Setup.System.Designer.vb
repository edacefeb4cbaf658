Partial Class SetupSystem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand71 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AcctBilling", -1)
        Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CycleNo")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Multiply")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn404 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiscType")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn405 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DiscAmount")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn406 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CycleName")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn407 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn408 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DType", 1)
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DAmount", 2)
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand72 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AcctAlert", -1)
        Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SchID")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn411 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AlertID")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn412 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alert")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn413 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn414 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Popup")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn415 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn416 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'EMailReg
        '
        Me.EMailReg.AcceptsReturn = True
        Me.EMailReg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailReg", True))
        Me.EMailReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailReg.Location = New System.Drawing.Point(16, 14)
        Me.EMailReg.MaxLength = 255
        Me.EMailReg.Multiline = True
        Me.EMailReg.Name = "EMailReg"
        Me.EMailReg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EMailReg.Size = New System.Drawing.Size(720, 136)
        Me.EMailReg.TabIndex = 0
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.EMailRec)
        Me.TabPage23.Location = New System.Drawing.Point(4, 24)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(752, 164)
        Me.TabPage23.TabIndex = 3
        Me.TabPage23.Text = "Email Receipt Message"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'EMailRec
        '
        Me.EMailRec.AcceptsReturn = True
        Me.EMailRec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailRec", True))
        Me.EMailRec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailRec.Location = New System.Drawing.Point(16, 14)
        Me.EMailRec.MaxLength = 255
        Me.EMailRec.Multiline = True
        Me.EMailRec.Name = "EMailRec"
        Me.EMailRec.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EMailRec.Size = New System.Drawing.Size(720, 136)
        Me.EMailRec.TabIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.EMailStm)
        Me.TabPage24.Location = New System.Drawing.Point(4, 24)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(752, 164)
        Me.TabPage24.TabIndex = 4
        Me.TabPage24.Text = "Email Statement Message"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'EMailStm
        '
        Me.EMailStm.AcceptsReturn = True
        Me.EMailStm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "EMailStm", True))
        Me.EMailStm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EMailStm.Location = New System.Drawing.Point(16, 14)
        Me.EMailStm.MaxLength = 255
        Me.EMailStm.Multiline = True
        Me.EMailStm.Name = "EMailStm"
        Me.EMailStm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EMailStm.Size = New System.Drawing.Size(720, 136)
        Me.EMailStm.TabIndex = 0
        '
        'NoteTab
        '
        Me.NoteTab.Controls.Add(Me.TabPage11)
        Me.NoteTab.Controls.Add(Me.TabPage12)
        Me.NoteTab.Controls.Add(Me.TabPage13)
        Me.NoteTab.Controls.Add(Me.TabPage14)
        Me.NoteTab.Controls.Add(Me.TabPage15)
        Me.NoteTab.Controls.Add(Me.TabPage16)
        Me.NoteTab.Controls.Add(Me.TabPage17)
        Me.NoteTab.Controls.Add(Me.TabPage18)
        Me.NoteTab.Controls.Add(Me.TabPage19)
        Me.NoteTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteTab.Location = New System.Drawing.Point(8, 16)
        Me.NoteTab.Name = "NoteTab"
        Me.NoteTab.SelectedIndex = 0
        Me.NoteTab.Size = New System.Drawing.Size(760, 288)
        Me.NoteTab.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.StatementNote)
        Me.TabPage11.Location = New System.Drawing.Point(4, 24)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(752, 260)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Statement"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'StatementNote
        '
        Me.StatementNote.AcceptsReturn = True
        Me.StatementNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "StatementNote", True))
        Me.StatementNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatementNote.Location = New System.Drawing.Point(16, 8)
        Me.StatementNote.Multiline = True
        Me.StatementNote.Name = "StatementNote"
        Me.StatementNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.StatementNote.Size = New System.Drawing.Size(720, 240)
        Me.StatementNote.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.PaymentTerms)
        Me.TabPage12.Location = New System.Drawing.Point(4, 24)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(752, 260)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Payment Terms"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'PaymentTerms
        '
        Me.PaymentTerms.AcceptsReturn = True
        Me.PaymentTerms.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "PaymentTerms", True))
        Me.PaymentTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentTerms.Location = New System.Drawing.Point(16, 10)
        Me.PaymentTerms.Multiline = True
        Me.PaymentTerms.Name = "PaymentTerms"
        Me.PaymentTerms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PaymentTerms.Size = New System.Drawing.Size(720, 240)
        Me.PaymentTerms.TabIndex = 1
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.ConfirmNote)
        Me.TabPage13.Location = New System.Drawing.Point(4, 24)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(752, 260)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Confirmation"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'ConfirmNote
        '
        Me.ConfirmNote.AcceptsReturn = True
        Me.ConfirmNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ConfirmNote", True))
        Me.ConfirmNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmNote.Location = New System.Drawing.Point(16, 10)
        Me.ConfirmNote.Multiline = True
        Me.ConfirmNote.Name = "ConfirmNote"
        Me.ConfirmNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ConfirmNote.Size = New System.Drawing.Size(720, 240)
        Me.ConfirmNote.TabIndex = 1
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.RegistrationNote)
        Me.TabPage14.Location = New System.Drawing.Point(4, 24)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(752, 260)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Registration"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'RegistrationNote
        '
        Me.RegistrationNote.AcceptsReturn = True
        Me.RegistrationNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "RegistrationNote", True))
        Me.RegistrationNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegistrationNote.Location = New System.Drawing.Point(16, 10)
        Me.RegistrationNote.Multiline = True
        Me.RegistrationNote.Name = "RegistrationNote"
        Me.RegistrationNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RegistrationNote.Size = New System.Drawing.Size(720, 240)
        Me.RegistrationNote.TabIndex = 1
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.ReceiptNote)
        Me.TabPage15.Location = New System.Drawing.Point(4, 24)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(752, 260)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "Receipt"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'ReceiptNote
        '
        Me.ReceiptNote.AcceptsReturn = True
        Me.ReceiptNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "ReceiptNote", True))
        Me.ReceiptNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiptNote.Location = New System.Drawing.Point(16, 10)
        Me.ReceiptNote.Multiline = True
        Me.ReceiptNote.Name = "ReceiptNote"
        Me.ReceiptNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ReceiptNote.Size = New System.Drawing.Size(720, 240)
        Me.ReceiptNote.TabIndex = 1
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Label21)
        Me.TabPage16.Controls.Add(Me.CouponNote)
        Me.TabPage16.Location = New System.Drawing.Point(4, 24)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(752, 260)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "Coupon Book"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "5 Lines maximum for Coupon Note"
        '
        'CouponNote
        '
        Me.CouponNote.AcceptsReturn = True
        Me.CouponNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "CouponNote", True))
        Me.CouponNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CouponNote.Location = New System.Drawing.Point(16, 8)
        Me.CouponNote.MaxLength = 200
        Me.CouponNote.Multiline = True
        Me.CouponNote.Name = "CouponNote"
        Me.CouponNote.Size = New System.Drawing.Size(720, 182)
        Me.CouponNote.TabIndex = 1
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.CostumeNote)
        Me.TabPage17.Location = New System.Drawing.Point(4, 24)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(752, 260)
        Me.TabPage17.TabIndex = 6
        Me.TabPage17.Text = "Costume Confirm"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'CostumeNote
        '
        Me.CostumeNote.AcceptsReturn = True
        Me.CostumeNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "CostumeNote", True))
        Me.CostumeNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostumeNote.Location = New System.Drawing.Point(16, 10)
        Me.CostumeNote.Multiline = True
        Me.CostumeNote.Name = "CostumeNote"
        Me.CostumeNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CostumeNote.Size = New System.Drawing.Size(720, 240)
        Me.CostumeNote.TabIndex = 1
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.RComfirmNote)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(752, 260)
        Me.TabPage18.TabIndex = 7
        Me.TabPage18.Text = "Recital Confirm"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'RComfirmNote
        '
        Me.RComfirmNote.AcceptsReturn = True
        Me.RComfirmNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "RConfirmNote", True))
        Me.RComfirmNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RComfirmNote.Location = New System.Drawing.Point(16, 10)
        Me.RComfirmNote.Multiline = True
        Me.RComfirmNote.Name = "RComfirmNote"
        Me.RComfirmNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RComfirmNote.Size = New System.Drawing.Size(720, 240)
        Me.RComfirmNote.TabIndex = 1
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.TaxCreditNote)
        Me.TabPage19.Location = New System.Drawing.Point(4, 24)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(752, 260)
        Me.TabPage19.TabIndex = 8
        Me.TabPage19.Text = "Tax Credit"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'TaxCreditNote
        '
        Me.TaxCreditNote.AcceptsReturn = True
        Me.TaxCreditNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "TaxCreditNote", True))
        Me.TaxCreditNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxCreditNote.Location = New System.Drawing.Point(16, 10)
        Me.TaxCreditNote.MaxLength = 255
        Me.TaxCreditNote.Multiline = True
        Me.TaxCreditNote.Name = "TaxCreditNote"
        Me.TaxCreditNote.Size = New System.Drawing.Size(720, 240)
        Me.TaxCreditNote.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DefaultTab)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(776, 507)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Defaults"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DefaultTab
        '
        Me.DefaultTab.Controls.Add(Me.TabPage25)
        Me.DefaultTab.Controls.Add(Me.TabPage26)
        Me.DefaultTab.Controls.Add(Me.TabPage27)
        Me.DefaultTab.Controls.Add(Me.TabPage28)
        Me.DefaultTab.Location = New System.Drawing.Point(8, 8)
        Me.DefaultTab.Name = "DefaultTab"
        Me.DefaultTab.SelectedIndex = 0
        Me.DefaultTab.Size = New System.Drawing.Size(760, 496)
        Me.DefaultTab.TabIndex = 0
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.AcctAlertFrame)
        Me.TabPage25.Controls.Add(Me.AcctBillFrame)
        Me.TabPage25.Controls.Add(Me.btnSourceNew)
        Me.TabPage25.Controls.Add(Me.btnAlertNew)
        Me.TabPage25.Controls.Add(Me.GroupBox2)
        Me.TabPage25.Controls.Add(Me.GroupBox1)
        Me.TabPage25.Controls.Add(Me.AcctBillingGrid)
        Me.TabPage25.Controls.Add(Me.AcctAlertGrid)
        Me.TabPage25.Controls.Add(Me.Label22)
        Me.TabPage25.Controls.Add(Me.AcctSourceGrid)
        Me.TabPage25.Location = New System.Drawing.Point(4, 25)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(752, 467)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Account Defaults"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'AcctAlertFrame
        '
        Me.AcctAlertFrame.BackColor = System.Drawing.SystemColors.Control
        Me.AcctAlertFrame.Controls.Add(Me.btnAlertColor)
        Me.AcctAlertFrame.Controls.Add(Me.chkAlertPopup)
        Me.AcctAlertFrame.Controls.Add(Me.AlertID)
        Me.AcctAlertFrame.Controls.Add(Me.btnAlertCancel)
        Me.AcctAlertFrame.Controls.Add(Me.btnAlertSave)
        Me.AcctAlertFrame.Controls.Add(Me.AcctAlert)
        Me.AcctAlertFrame.Controls.Add(Me.Label97)
        Me.AcctAlertFrame.Location = New System.Drawing.Point(56, 312)
        Me.AcctAlertFrame.Name = "AcctAlertFrame"
        Me.AcctAlertFrame.Size = New System.Drawing.Size(256, 144)
        Me.AcctAlertFrame.TabIndex = 39
        Me.AcctAlertFrame.TabStop = False
        Me.AcctAlertFrame.Text = "Edit Account Alert"
        '
        'btnAlertColor
        '
        Me.btnAlertColor.AutoSize = True
        Me.btnAlertColor.Location = New System.Drawing.Point(88, 112)
        Me.btnAlertColor.Name = "btnAlertColor"
        Me.btnAlertColor.Size = New System.Drawing.Size(80, 27)
        Me.btnAlertColor.TabIndex = 5
        Me.btnAlertColor.Text = "Set Color"
        Me.btnAlertColor.UseVisualStyleBackColor = True
        '
        'chkAlertPopup
        '
        Me.chkAlertPopup.AutoSize = True
        Me.chkAlertPopup.Location = New System.Drawing.Point(32, 80)
        Me.chkAlertPopup.Name = "chkAlertPopup"
        Me.chkAlertPopup.Size = New System.Drawing.Size(107, 21)
        Me.chkAlertPopup.TabIndex = 3
        Me.chkAlertPopup.Text = "Pop Up Alert"
        Me.chkAlertPopup.UseVisualStyleBackColor = True
        '
        'AlertID
        '
        Me.AlertID.AutoSize = True
        Me.AlertID.Location = New System.Drawing.Point(208, 24)
        Me.AlertID.Name = "AlertID"
        Me.AlertID.Size = New System.Drawing.Size(16, 17)
        Me.AlertID.TabIndex = 1
        Me.AlertID.Text = "0"
        Me.AlertID.Visible = False
        '
        'btnAlertCancel
        '
        Me.btnAlertCancel.AutoSize = True
        Me.btnAlertCancel.Location = New System.Drawing.Point(176, 112)
        Me.btnAlertCancel.Name = "btnAlertCancel"
        Me.btnAlertCancel.Size = New System.Drawing.Size(72, 27)
        Me.btnAlertCancel.TabIndex = 6
        Me.btnAlertCancel.Text = "Cancel"
        Me.btnAlertCancel.UseVisualStyleBackColor = True
        '
        'btnAlertSave
        '
        Me.btnAlertSave.AutoSize = True
        Me.btnAlertSave.Location = New System.Drawing.Point(8, 112)
        Me.btnAlertSave.Name = "btnAlertSave"
        Me.btnAlertSave.Size = New System.Drawing.Size(72, 27)
        Me.btnAlertSave.TabIndex = 4
        Me.btnAlertSave.Text = "Save"
        Me.btnAlertSave.UseVisualStyleBackColor = True
        '
        'AcctAlert
        '
        Me.AcctAlert.Location = New System.Drawing.Point(32, 48)
        Me.AcctAlert.MaxLength = 20
        Me.AcctAlert.Name = "AcctAlert"
        Me.AcctAlert.Size = New System.Drawing.Size(192, 23)
        Me.AcctAlert.TabIndex = 2
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(32, 24)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(37, 17)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Alert"
        '
        'AcctBillFrame
        '
        Me.AcctBillFrame.BackColor = System.Drawing.SystemColors.Control
        Me.AcctBillFrame.Controls.Add(Me.BFDiscountValue)
        Me.AcctBillFrame.Controls.Add(Me.CycleNo)
        Me.AcctBillFrame.Controls.Add(Me.BFDiscType)
        Me.AcctBillFrame.Controls.Add(Me.BFDiscAmount)
        Me.AcctBillFrame.Controls.Add(Me.Label96)
        Me.AcctBillFrame.Controls.Add(Me.lblDiscAmount)
        Me.AcctBillFrame.Controls.Add(Me.btnBFSave)
        Me.AcctBillFrame.Controls.Add(Me.btnBFCancel)
        Me.AcctBillFrame.Controls.Add(Me.Label98)
        Me.AcctBillFrame.Controls.Add(Me.Label99)
        Me.AcctBillFrame.Controls.Add(Me.CycleName)
        Me.AcctBillFrame.Controls.Add(Me.Multiply)
        Me.AcctBillFrame.Location = New System.Drawing.Point(72, 168)
        Me.AcctBillFrame.Name = "AcctBillFrame"
        Me.AcctBillFrame.Size = New System.Drawing.Size(616, 112)
        Me.AcctBillFrame.TabIndex = 38
        Me.AcctBillFrame.TabStop = False
        Me.AcctBillFrame.Text = "Edit Account Billing Frequency Table Entry"
        '
        'BFDiscountValue
        '
        Me.BFDiscountValue.AutoSize = True
        Me.BFDiscountValue.Location = New System.Drawing.Point(240, 80)
        Me.BFDiscountValue.Name = "BFDiscountValue"
        Me.BFDiscountValue.Size = New System.Drawing.Size(83, 17)
        Me.BFDiscountValue.TabIndex = 13
        Me.BFDiscountValue.Text = "DiscAmount"
        Me.BFDiscountValue.Visible = False
        '
        'CycleNo
        '
        Me.CycleNo.AutoSize = True
        Me.CycleNo.Location = New System.Drawing.Point(32, 80)
        Me.CycleNo.Name = "CycleNo"
        Me.CycleNo.Size = New System.Drawing.Size(16, 17)
        Me.CycleNo.TabIndex = 12
        Me.CycleNo.Text = "0"
        Me.CycleNo.Visible = False
        '
        'BFDiscType
        '
        Me.BFDiscType.FormattingEnabled = True
        Me.BFDiscType.Items.AddRange(New Object() {"Amount", "Percent"})
        Me.BFDiscType.Location = New System.Drawing.Point(96, 48)
        Me.BFDiscType.Name = "BFDiscType"
        Me.BFDiscType.Size = New System.Drawing.Size(121, 24)
        Me.BFDiscType.TabIndex = 5
        '
        'BFDiscAmount
        '
        Me.BFDiscAmount.Location = New System.Drawing.Point(232, 48)
        Me.BFDiscAmount.MaxLength = 10
        Me.BFDiscAmount.Name = "BFDiscAmount"
        Me.BFDiscAmount.Size = New System.Drawing.Size(112, 23)
        Me.BFDiscAmount.TabIndex = 6
        Me.BFDiscAmount.Text = "0.00"
        Me.BFDiscAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(96, 24)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(120, 24)
        Me.Label96.TabIndex = 1
        Me.Label96.Text = "Discount Type"
        '
        'lblDiscAmount
        '
        Me.lblDiscAmount.Location = New System.Drawing.Point(232, 24)
        Me.lblDiscAmount.Name = "lblDiscAmount"
        Me.lblDiscAmount.Size = New System.Drawing.Size(115, 24)
        Me.lblDiscAmount.TabIndex = 2
        Me.lblDiscAmount.Text = "Discount Amount"
        '
        'btnBFSave
        '
        Me.btnBFSave.AutoSize = True
        Me.btnBFSave.Location = New System.Drawing.Point(448, 80)
        Me.btnBFSave.Name = "btnBFSave"
        Me.btnBFSave.Size = New System.Drawing.Size(75, 27)
        Me.btnBFSave.TabIndex = 8
        Me.btnBFSave.Text = "Save"
        Me.btnBFSave.UseVisualStyleBackColor = True
        '
        'btnBFCancel
        '
        Me.btnBFCancel.AutoSize = True
        Me.btnBFCancel.Location = New System.Drawing.Point(528, 80)
        Me.btnBFCancel.Name = "btnBFCancel"
        Me.btnBFCancel.Size = New System.Drawing.Size(75, 27)
        Me.btnBFCancel.TabIndex = 9
        Me.btnBFCancel.Text = "Cancel"
        Me.btnBFCancel.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(360, 24)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(232, 24)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "Description"
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(16, 24)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(72, 24)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "Multiplier"
        '
        'CycleName
        '
        Me.CycleName.Location = New System.Drawing.Point(360, 48)
        Me.CycleName.MaxLength = 30
        Me.CycleName.Name = "CycleName"
        Me.CycleName.Size = New System.Drawing.Size(240, 23)
        Me.CycleName.TabIndex = 7
        '
        'Multiply
        '
        Me.Multiply.Location = New System.Drawing.Point(16, 48)
        Me.Multiply.MaxLength = 8
        Me.Multiply.Name = "Multiply"
        Me.Multiply.Size = New System.Drawing.Size(72, 23)
        Me.Multiply.TabIndex = 4
        Me.Multiply.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSourceNew
        '
        Me.btnSourceNew.AutoSize = True
        Me.btnSourceNew.Location = New System.Drawing.Point(328, 360)
        Me.btnSourceNew.Name = "btnSourceNew"
        Me.btnSourceNew.Size = New System.Drawing.Size(96, 27)
        Me.btnSourceNew.TabIndex = 37
        Me.btnSourceNew.Text = "New Source"
        Me.btnSourceNew.UseVisualStyleBackColor = True
        '
        'btnAlertNew
        '
        Me.btnAlertNew.AutoSize = True
        Me.btnAlertNew.Location = New System.Drawing.Point(328, 320)
        Me.btnAlertNew.Name = "btnAlertNew"
        Me.btnAlertNew.Size = New System.Drawing.Size(96, 27)
        Me.btnAlertNew.TabIndex = 36
        Me.btnAlertNew.Text = "New Alert"
        Me.btnAlertNew.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PhoneMaskList)
        Me.GroupBox2.Controls.Add(Me.DefaultAreaCode)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Location = New System.Drawing.Point(456, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Account Telephone Defaults"
        '
        'PhoneMaskList
        '
        Me.PhoneMaskList.FormattingEnabled = True
        Me.PhoneMaskList.Items.AddRange(New Object() {"(###) ###-####", "###-###-####", "###-####&&&&&&", "(##) ####-####", "##-####-####", "&&&&&&&&&&&&&&"})
        Me.PhoneMaskList.Location = New System.Drawing.Point(96, 56)
        Me.PhoneMaskList.Name = "PhoneMaskList"
        Me.PhoneMaskList.Size = New System.Drawing.Size(168, 24)
        Me.PhoneMaskList.TabIndex = 10
        '
        'DefaultAreaCode
        '
        Me.DefaultAreaCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "DefaultAreaCode", True))
        Me.DefaultAreaCode.HidePromptOnLeave = True
        Me.DefaultAreaCode.Location = New System.Drawing.Point(96, 24)
        Me.DefaultAreaCode.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultAreaCode.Mask = ">aaa"
        Me.DefaultAreaCode.Name = "DefaultAreaCode"
        Me.DefaultAreaCode.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DefaultAreaCode.Size = New System.Drawing.Size(48, 23)
        Me.DefaultAreaCode.TabIndex = 9
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 17)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Entry Mask"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 17)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Area Code"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DefaultZip)
        Me.GroupBox1.Controls.Add(Me.DefaultState)
        Me.GroupBox1.Controls.Add(Me.DefaultCity)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Account Address Defaults"
        '
        'DefaultZip
        '
        Me.DefaultZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "DefaultZip", True))
        Me.DefaultZip.HidePromptOnLeave = True
        Me.DefaultZip.Location = New System.Drawing.Point(168, 56)
        Me.DefaultZip.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultZip.Mask = ">aaaaaaaaaa"
        Me.DefaultZip.Name = "DefaultZip"
        Me.DefaultZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DefaultZip.Size = New System.Drawing.Size(90, 23)
        Me.DefaultZip.TabIndex = 8
        '
        'DefaultState
        '
        Me.DefaultState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "DefaultState", True))
        Me.DefaultState.HidePromptOnLeave = True
        Me.DefaultState.Location = New System.Drawing.Point(48, 56)
        Me.DefaultState.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultState.Mask = ">AAA"
        Me.DefaultState.Name = "DefaultState"
        Me.DefaultState.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.DefaultState.Size = New System.Drawing.Size(41, 23)
        Me.DefaultState.TabIndex = 7
        '
        'DefaultCity
        '
        Me.DefaultCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SchoolBindingSource, "DefaultCity", True))
        Me.DefaultCity.Location = New System.Drawing.Point(48, 24)
        Me.DefaultCity.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultCity.MaxLength = 20
        Me.DefaultCity.Name = "DefaultCity"
        Me.DefaultCity.Size = New System.Drawing.Size(150, 23)
        Me.DefaultCity.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(104, 56)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(61, 17)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "ZipCode"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 56)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 17)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "State"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 17)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "City"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AcctBillingGrid
        '
        Me.AcctBillingGrid.DataSource = Me.AcctBillingBindingSource
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctBillingGrid.DisplayLayout.Appearance = Appearance32
        Me.AcctBillingGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn401.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn401.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn401.Header.Appearance = Appearance33
        UltraGridColumn401.Header.VisiblePosition = 0
        UltraGridColumn401.Hidden = True
        UltraGridColumn401.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn402.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn402.CellAppearance = Appearance35
        UltraGridColumn402.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn402.Header.Appearance = Appearance36
        UltraGridColumn402.Header.Caption = "Plan No."
        UltraGridColumn402.Header.VisiblePosition = 1
        UltraGridColumn402.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn402.Width = 62
        UltraGridColumn403.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance37.TextHAlignAsString = "Right"
        UltraGridColumn403.CellAppearance = Appearance37
        UltraGridColumn403.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn403.Format = "#0.0000"
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn403.Header.Appearance = Appearance38
        UltraGridColumn403.Header.Caption = "Multiplier"
        UltraGridColumn403.Header.VisiblePosition = 2
        UltraGridColumn403.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn403.Width = 72
        UltraGridColumn404.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn404.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn404.Header.Appearance = Appearance39
        UltraGridColumn404.Header.VisiblePosition = 3
        UltraGridColumn404.Hidden = True
        UltraGridColumn404.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn404.Width = 48
        UltraGridColumn405.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn405.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn405.Header.Appearance = Appearance40
        UltraGridColumn405.Header.VisiblePosition = 5
        UltraGridColumn405.Hidden = True
        UltraGridColumn405.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn405.Width = 48
        UltraGridColumn406.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn406.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn406.Header.Appearance = Appearance41
        UltraGridColumn406.Header.Caption = "Description"
        UltraGridColumn406.Header.VisiblePosition = 7
        UltraGridColumn406.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn406.Width = 255
        UltraGridColumn407.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn407.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance42.TextHAlignAsString = "Center"
        UltraGridColumn407.CellButtonAppearance = Appearance42
        UltraGridColumn407.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance43.TextHAlignAsString = "Center"
        UltraGridColumn407.Header.Appearance = Appearance43
        UltraGridColumn407.Header.Caption = ""
        UltraGridColumn407.Header.VisiblePosition = 8
        UltraGridColumn407.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn407.NullText = "Edit"
        UltraGridColumn407.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn407.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn407.Width = 48
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn408.CellAppearance = Appearance44
        UltraGridColumn408.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.FontData.SizeInPoints = 9.0!
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn408.Header.Appearance = Appearance45
        UltraGridColumn408.Header.Caption = "Disc Type"
        UltraGridColumn408.Header.VisiblePosition = 4
        UltraGridColumn408.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn408.Width = 72
        Appearance46.TextHAlignAsString = "Right"
        UltraGridColumn409.CellAppearance = Appearance46
        UltraGridColumn409.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance47.FontData.SizeInPoints = 9.0!
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn409.Header.Appearance = Appearance47
        UltraGridColumn409.Header.Caption = "Disc Amount"
        UltraGridColumn409.Header.VisiblePosition = 6
        UltraGridColumn409.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn409.Width = 88
        UltraGridBand71.Columns.AddRange(New Object() {UltraGridColumn401, UltraGridColumn402, UltraGridColumn403, UltraGridColumn404, UltraGridColumn405, UltraGridColumn406, UltraGridColumn407, UltraGridColumn408, UltraGridColumn409})
        UltraGridBand71.MaxRows = 6
        Me.AcctBillingGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand71)
        Me.AcctBillingGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctBillingGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctBillingGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctBillingGrid.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctBillingGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.AcctBillingGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctBillingGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctBillingGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.AcctBillingGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctBillingGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctBillingGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctBillingGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.AcctBillingGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctBillingGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AcctBillingGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctBillingGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.AcctBillingGrid.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctBillingGrid.DisplayLayout.Override.CellAppearance = Appearance54
        Me.AcctBillingGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AcctBillingGrid.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctBillingGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Appearance56.TextHAlignAsString = "Left"
        Me.AcctBillingGrid.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.AcctBillingGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.AcctBillingGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.AcctBillingGrid.DisplayLayout.Override.RowAppearance = Appearance57
        Me.AcctBillingGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AcctBillingGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.AcctBillingGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.AcctBillingGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.AcctBillingGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.AcctBillingGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.AcctBillingGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcctBillingGrid.Location = New System.Drawing.Point(72, 136)
        Me.AcctBillingGrid.Name = "AcctBillingGrid"
        Me.AcctBillingGrid.Size = New System.Drawing.Size(616, 168)
        Me.AcctBillingGrid.TabIndex = 33
        Me.AcctBillingGrid.Text = "Account Billing Frequency Table"
        '
        'AcctBillingBindingSource
        '
        Me.AcctBillingBindingSource.DataMember = "AcctBilling"
        Me.AcctBillingBindingSource.DataSource = Me.DB_Setup
        '
        'AcctAlertGrid
        '
        Me.AcctAlertGrid.DataSource = Me.AcctAlertBindingSource
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.AcctAlertGrid.DisplayLayout.Appearance = Appearance59
        Me.AcctAlertGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn410.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn410.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn410.Header.Appearance = Appearance60
        UltraGridColumn410.Header.VisiblePosition = 0
        UltraGridColumn410.Hidden = True
        UltraGridColumn410.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn411.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn411.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn411.Header.Appearance = Appearance61
        UltraGridColumn411.Header.VisiblePosition = 2
        UltraGridColumn411.Hidden = True
        UltraGridColumn411.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn412.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn412.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn412.Header.Appearance = Appearance62
        UltraGridColumn412.Header.VisiblePosition = 3
        UltraGridColumn412.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn412.Width = 117
        UltraGridColumn413.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn413.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn413.Header.Appearance = Appearance63
        UltraGridColumn413.Header.VisiblePosition = 4
        UltraGridColumn413.Hidden = True
        UltraGridColumn413.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn414.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn414.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn414.Header.Appearance = Appearance64
        UltraGridColumn414.Header.VisiblePosition = 5
        UltraGridColumn414.Hidden = True
        UltraGridColumn414.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn415.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn415.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn415.CellButtonAppearance = Appearance65
        UltraGridColumn415.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance66.TextHAlignAsString = "Center"
        UltraGridColumn415.Header.Appearance = Appearance66
        UltraGridColumn415.Header.Caption = ""
        UltraGridColumn415.Header.VisiblePosition = 6
        UltraGridColumn415.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn415.NullText = "Edit"
        UltraGridColumn415.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn415.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn415.Width = 43
        UltraGridColumn416.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn416.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance67.TextHAlignAsString = "Center"
        UltraGridColumn416.CellButtonAppearance = Appearance67
        UltraGridColumn416.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn416.Header.Appearance = Appearance68
        UltraGridColumn416.Header.Caption = ""
        UltraGridColumn416.Header.VisiblePosition = 1
        UltraGridColumn416.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn416.NullText = "Delete"
        UltraGridColumn416.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn416.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn416.Width = 69
        UltraGridBand72.Columns.AddRange(New Object() {UltraGridColumn410, UltraGridColumn411, UltraGridColumn412, UltraGridColumn413, UltraGridColumn414, UltraGridColumn415, UltraGridColumn416})
        UltraGridBand72.MaxRows = 6
        Me.AcctAlertGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand72)
        Me.AcctAlertGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctAlertGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        Me.AcctAlertGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance69.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance69.BorderColor = System.Drawing.SystemColors.Window
        Me.AcctAlertGrid.DisplayLayout.GroupByBox.Appearance = Appearance69
        Appearance70.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctAlertGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance70
        Me.AcctAlertGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.AcctAlertGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance71.BackColor2 = System.Drawing.SystemColors.Control
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance71.ForeColor = System.Drawing.SystemColors.GrayText
        Me.AcctAlertGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance71
        Me.AcctAlertGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.AcctAlertGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AcctAlertGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance72
        Appearance1.BackColor = System.Drawing.SystemColors.Highlight
        Appearance1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AcctAlertGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance1
        Me.AcctAlertGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.AcctAlertGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.AcctAlertGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.AcctAlertGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Me.AcctAlertGrid.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.AcctAlertGrid.DisplayLayout.Override.CellAppearance = Appearance3
        Me.AcctAlertGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.AcctAlertGrid.DisplayLayout.Override.CellPadding = 0
    End Sub

End Class

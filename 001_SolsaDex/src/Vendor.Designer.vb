Partial Class Vendor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand25 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VSize0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Girth")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizIdx")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Insert", 2)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand26 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VSize1", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Girth")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizIdx")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Insert", 2)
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
        Dim UltraGridBand27 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VSize2", -1)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Girth")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Size")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizIdx")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Edit", 0)
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delete", 1)
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Insert", 2)
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vendor))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.Contact = New System.Windows.Forms.TextBox()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Vendor = New SolsaDex.DB_Vendor()
        Me.Phone = New System.Windows.Forms.MaskedTextBox()
        Me.EMail = New System.Windows.Forms.TextBox()
        Me.btnEMail = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.VName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VendorTab = New System.Windows.Forms.TabControl()
        Me.VSize0 = New System.Windows.Forms.TabPage()
        Me.btnNew0 = New System.Windows.Forms.Button()
        Me.VSize0Frame = New System.Windows.Forms.GroupBox()
        Me.btnCancel0 = New System.Windows.Forms.Button()
        Me.btnSave0 = New System.Windows.Forms.Button()
        Me.Size0 = New System.Windows.Forms.ComboBox()
        Me.Girth0 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SizeTbl0 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VSize0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VSize1 = New System.Windows.Forms.TabPage()
        Me.btnNew1 = New System.Windows.Forms.Button()
        Me.VSize1Frame = New System.Windows.Forms.GroupBox()
        Me.btnCancel1 = New System.Windows.Forms.Button()
        Me.btnSave1 = New System.Windows.Forms.Button()
        Me.Size1 = New System.Windows.Forms.ComboBox()
        Me.Girth1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SizeTbl1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VSize1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VSize2 = New System.Windows.Forms.TabPage()
        Me.btnNew2 = New System.Windows.Forms.Button()
        Me.VSize2Frame = New System.Windows.Forms.GroupBox()
        Me.btnCancel2 = New System.Windows.Forms.Button()
        Me.btnSave2 = New System.Windows.Forms.Button()
        Me.Size2 = New System.Windows.Forms.ComboBox()
        Me.Girth2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SizeTbl2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.VSize2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VNotes = New System.Windows.Forms.TabPage()
        Me.btnInsertDate = New System.Windows.Forms.Button()
        Me.Notes = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StuIDToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StuIDToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Fax = New System.Windows.Forms.MaskedTextBox()
        Me.btnDeleteVendor = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CostumeVendor = New System.Windows.Forms.CheckBox()
        Me.CustNo = New System.Windows.Forms.TextBox()
        Me.SalesTax = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.ReqDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.OrderDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VendorTableAdapter = New SolsaDex.DB_VendorTableAdapters.VendorTableAdapter()
        Me.VSize0TableAdapter = New SolsaDex.DB_VendorTableAdapters.VSize0TableAdapter()
        Me.VSize1TableAdapter = New SolsaDex.DB_VendorTableAdapters.VSize1TableAdapter()
        Me.VSize2TableAdapter = New SolsaDex.DB_VendorTableAdapters.VSize2TableAdapter()
        Me.Zip = New System.Windows.Forms.TextBox()
        Me.State = New System.Windows.Forms.TextBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VendorTab.SuspendLayout()
        Me.VSize0.SuspendLayout()
        Me.VSize0Frame.SuspendLayout()
        CType(Me.SizeTbl0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSize0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VSize1.SuspendLayout()
        Me.VSize1Frame.SuspendLayout()
        CType(Me.SizeTbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSize1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VSize2.SuspendLayout()
        Me.VSize2Frame.SuspendLayout()
        CType(Me.SizeTbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VSize2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VNotes.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReqDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = CType(580.0R, Double)
        Me.ReSize1.InitialHostContainerWidth = CType(796.0R, Double)
        Me.ReSize1.Tag = Nothing
        '
        'Contact
        '
        Me.Contact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Contact", True))
        Me.Contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contact.Location = New System.Drawing.Point(232, 32)
        Me.Contact.Margin = New System.Windows.Forms.Padding(4)
        Me.Contact.MaxLength = 35
        Me.Contact.Name = "Contact"
        Me.Contact.Size = New System.Drawing.Size(220, 23)
        Me.Contact.TabIndex = 12
        Me.Contact.Text = "Contact"
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.DB_Vendor
        '
        'DB_Vendor
        '
        Me.DB_Vendor.DataSetName = "DB_Vendor"
        Me.DB_Vendor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Phone
        '
        Me.Phone.HidePromptOnLeave = True
        Me.Phone.Location = New System.Drawing.Point(8, 128)
        Me.Phone.Margin = New System.Windows.Forms.Padding(4)
        Me.Phone.Mask = "999-000-0000"
        Me.Phone.Name = "Phone"
        Me.Phone.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Phone.Size = New System.Drawing.Size(108, 23)
        Me.Phone.TabIndex = 17
        '
        'EMail
        '
        Me.EMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "EMail", True))
        Me.EMail.Location = New System.Drawing.Point(8, 176)
        Me.EMail.Margin = New System.Windows.Forms.Padding(4)
        Me.EMail.MaxLength = 255
        Me.EMail.Name = "EMail"
        Me.EMail.Size = New System.Drawing.Size(352, 23)
        Me.EMail.TabIndex = 18
        '
        'btnEMail
        '
        Me.btnEMail.BackColor = System.Drawing.SystemColors.Control
        Me.btnEMail.Location = New System.Drawing.Point(368, 176)
        Me.btnEMail.Name = "btnEMail"
        Me.btnEMail.Size = New System.Drawing.Size(52, 27)
        Me.btnEMail.TabIndex = 19
        Me.btnEMail.TabStop = False
        Me.btnEMail.Text = "EMail"
        Me.btnEMail.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "EMail"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Phone"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "State"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(552, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 17)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Customer No."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(432, 64)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "ZipCode"
        '
        'City
        '
        Me.City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "City", True))
        Me.City.Location = New System.Drawing.Point(232, 80)
        Me.City.Margin = New System.Windows.Forms.Padding(4)
        Me.City.MaxLength = 20
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(152, 23)
        Me.City.TabIndex = 14
        '
        'Address
        '
        Me.Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Address", True))
        Me.Address.Location = New System.Drawing.Point(8, 80)
        Me.Address.Margin = New System.Windows.Forms.Padding(4)
        Me.Address.MaxLength = 35
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(220, 23)
        Me.Address.TabIndex = 13
        '
        'VName
        '
        Me.VName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Name", True))
        Me.VName.Location = New System.Drawing.Point(8, 32)
        Me.VName.Margin = New System.Windows.Forms.Padding(4)
        Me.VName.MaxLength = 35
        Me.VName.Name = "VName"
        Me.VName.Size = New System.Drawing.Size(216, 23)
        Me.VName.TabIndex = 11
        Me.VName.Text = "Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(232, 64)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "City"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Address"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vendor Name"
        '
        'VendorTab
        '
        Me.VendorTab.Controls.Add(Me.VSize0)
        Me.VendorTab.Controls.Add(Me.VSize1)
        Me.VendorTab.Controls.Add(Me.VSize2)
        Me.VendorTab.Controls.Add(Me.VNotes)
        Me.VendorTab.Location = New System.Drawing.Point(8, 224)
        Me.VendorTab.Name = "VendorTab"
        Me.VendorTab.SelectedIndex = 0
        Me.VendorTab.Size = New System.Drawing.Size(648, 352)
        Me.VendorTab.TabIndex = 24
        Me.VendorTab.TabStop = False
        '
        'VSize0
        '
        Me.VSize0.AutoScroll = True
        Me.VSize0.Controls.Add(Me.btnNew0)
        Me.VSize0.Controls.Add(Me.VSize0Frame)
        Me.VSize0.Controls.Add(Me.SizeTbl0)
        Me.VSize0.Location = New System.Drawing.Point(4, 25)
        Me.VSize0.Name = "VSize0"
        Me.VSize0.Padding = New System.Windows.Forms.Padding(3)
        Me.VSize0.Size = New System.Drawing.Size(640, 323)
        Me.VSize0.TabIndex = 0
        Me.VSize0.Text = "Girls Numeric Size Table"
        Me.VSize0.UseVisualStyleBackColor = True
        '
        'btnNew0
        '
        Me.btnNew0.BackColor = System.Drawing.SystemColors.Control
        Me.btnNew0.Location = New System.Drawing.Point(320, 16)
        Me.btnNew0.Name = "btnNew0"
        Me.btnNew0.Size = New System.Drawing.Size(75, 27)
        Me.btnNew0.TabIndex = 2
        Me.btnNew0.Text = "New"
        Me.btnNew0.UseVisualStyleBackColor = False
        '
        'VSize0Frame
        '
        Me.VSize0Frame.Controls.Add(Me.btnCancel0)
        Me.VSize0Frame.Controls.Add(Me.btnSave0)
        Me.VSize0Frame.Controls.Add(Me.Size0)
        Me.VSize0Frame.Controls.Add(Me.Girth0)
        Me.VSize0Frame.Controls.Add(Me.Label16)
        Me.VSize0Frame.Controls.Add(Me.Label12)
        Me.VSize0Frame.Location = New System.Drawing.Point(320, 184)
        Me.VSize0Frame.Name = "VSize0Frame"
        Me.VSize0Frame.Size = New System.Drawing.Size(208, 120)
        Me.VSize0Frame.TabIndex = 1
        Me.VSize0Frame.TabStop = False
        Me.VSize0Frame.Text = "Numeric Size Table Entry"
        '
        'btnCancel0
        '
        Me.btnCancel0.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel0.Location = New System.Drawing.Point(120, 88)
        Me.btnCancel0.Name = "btnCancel0"
        Me.btnCancel0.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel0.TabIndex = 5
        Me.btnCancel0.Text = "Cancel"
        Me.btnCancel0.UseVisualStyleBackColor = False
        '
        'btnSave0
        '
        Me.btnSave0.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave0.Location = New System.Drawing.Point(16, 88)
        Me.btnSave0.Name = "btnSave0"
        Me.btnSave0.Size = New System.Drawing.Size(75, 27)
        Me.btnSave0.TabIndex = 4
        Me.btnSave0.Text = "Save"
        Me.btnSave0.UseVisualStyleBackColor = False
        '
        'Size0
        '
        Me.Size0.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Size0.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Size0.DropDownWidth = 88
        Me.Size0.FormattingEnabled = True
        Me.Size0.Location = New System.Drawing.Point(96, 48)
        Me.Size0.Name = "Size0"
        Me.Size0.Size = New System.Drawing.Size(96, 24)
        Me.Size0.TabIndex = 3
        '
        'Girth0
        '
        Me.Girth0.Location = New System.Drawing.Point(16, 48)
        Me.Girth0.MaxLength = 5
        Me.Girth0.Name = "Girth0"
        Me.Girth0.Size = New System.Drawing.Size(64, 23)
        Me.Girth0.TabIndex = 2
        Me.Girth0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(96, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 17)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Numeric Size"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Girth"
        '
        'SizeTbl0
        '
        Me.SizeTbl0.DataSource = Me.VSize0BindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.SizeTbl0.DisplayLayout.Appearance = Appearance1
        Me.SizeTbl0.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn1.CellAppearance = Appearance2
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn1.CellButtonAppearance = Appearance3
        UltraGridColumn1.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn1.Format = "#0.00"
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn1.Header.Appearance = Appearance4
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn1.Width = 53
        UltraGridColumn250.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn250.CellAppearance = Appearance5
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn250.CellButtonAppearance = Appearance6
        UltraGridColumn250.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance7.TextHAlignAsString = "Center"
        UltraGridColumn250.Header.Appearance = Appearance7
        UltraGridColumn250.Header.VisiblePosition = 1
        UltraGridColumn250.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn250.Width = 56
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance8
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn3.CellButtonAppearance = Appearance9
        UltraGridColumn3.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn3.Header.Appearance = Appearance10
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn3.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn3.Width = 40
        UltraGridColumn251.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn251.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn251.CellAppearance = Appearance11
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn251.CellButtonAppearance = Appearance12
        UltraGridColumn251.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn251.Header.Appearance = Appearance13
        UltraGridColumn251.Header.Caption = ""
        UltraGridColumn251.Header.VisiblePosition = 3
        UltraGridColumn251.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn251.NullText = "Edit"
        UltraGridColumn251.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn251.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn251.Width = 56
        UltraGridColumn252.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn252.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn252.CellAppearance = Appearance14
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn252.CellButtonAppearance = Appearance15
        UltraGridColumn252.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn252.Header.Appearance = Appearance16
        UltraGridColumn252.Header.Caption = ""
        UltraGridColumn252.Header.VisiblePosition = 4
        UltraGridColumn252.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn252.NullText = "Delete"
        UltraGridColumn252.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn252.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn252.Width = 56
        UltraGridColumn253.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn253.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn253.CellAppearance = Appearance17
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn253.CellButtonAppearance = Appearance18
        UltraGridColumn253.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn253.Header.Caption = ""
        UltraGridColumn253.Header.VisiblePosition = 5
        UltraGridColumn253.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn253.NullText = "Insert"
        UltraGridColumn253.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn253.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn253.Width = 56
        UltraGridBand25.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn250, UltraGridColumn3, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253})
        UltraGridBand25.MaxRows = 6
        Me.SizeTbl0.DisplayLayout.BandsSerializer.Add(UltraGridBand25)
        Me.SizeTbl0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.SizeTbl0.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl0.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.SizeTbl0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl0.DisplayLayout.GroupByBox.Hidden = True
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl0.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.SizeTbl0.DisplayLayout.MaxColScrollRegions = 1
        Me.SizeTbl0.DisplayLayout.MaxRowScrollRegions = 1
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SizeTbl0.DisplayLayout.Override.ActiveCellAppearance = Appearance22
        Appearance23.BackColor = System.Drawing.SystemColors.Highlight
        Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.SizeTbl0.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        Me.SizeTbl0.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SizeTbl0.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SizeTbl0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SizeTbl0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.SizeTbl0.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.SizeTbl0.DisplayLayout.Override.CellAppearance = Appearance25
        Me.SizeTbl0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.SizeTbl0.DisplayLayout.Override.CellPadding = 0
        Appearance26.BackColor = System.Drawing.SystemColors.Control
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl0.DisplayLayout.Override.GroupByRowAppearance = Appearance26
        Appearance27.TextHAlignAsString = "Left"
        Me.SizeTbl0.DisplayLayout.Override.HeaderAppearance = Appearance27
        Me.SizeTbl0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.SizeTbl0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Me.SizeTbl0.DisplayLayout.Override.RowAppearance = Appearance28
        Me.SizeTbl0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SizeTbl0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance29
        Me.SizeTbl0.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.SizeTbl0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.SizeTbl0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.SizeTbl0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.SizeTbl0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeTbl0.Location = New System.Drawing.Point(8, 8)
        Me.SizeTbl0.Name = "SizeTbl0"
        Me.SizeTbl0.Size = New System.Drawing.Size(296, 296)
        Me.SizeTbl0.TabIndex = 0
        Me.SizeTbl0.Text = "Costume Size Table - Numeric"
        '
        'VSize0BindingSource
        '
        Me.VSize0BindingSource.DataMember = "VSize0"
        Me.VSize0BindingSource.DataSource = Me.DB_Vendor
        '
        'VSize1
        '
        Me.VSize1.AutoScroll = True
        Me.VSize1.Controls.Add(Me.btnNew1)
        Me.VSize1.Controls.Add(Me.VSize1Frame)
        Me.VSize1.Controls.Add(Me.SizeTbl1)
        Me.VSize1.Location = New System.Drawing.Point(4, 25)
        Me.VSize1.Name = "VSize1"
        Me.VSize1.Padding = New System.Windows.Forms.Padding(3)
        Me.VSize1.Size = New System.Drawing.Size(640, 323)
        Me.VSize1.TabIndex = 1
        Me.VSize1.Text = "Girls Letter Size Table"
        Me.VSize1.UseVisualStyleBackColor = True
        '
        'btnNew1
        '
        Me.btnNew1.BackColor = System.Drawing.SystemColors.Control
        Me.btnNew1.Location = New System.Drawing.Point(320, 16)
        Me.btnNew1.Name = "btnNew1"
        Me.btnNew1.Size = New System.Drawing.Size(75, 27)
        Me.btnNew1.TabIndex = 3
        Me.btnNew1.Text = "New"
        Me.btnNew1.UseVisualStyleBackColor = False
        '
        'VSize1Frame
        '
        Me.VSize1Frame.Controls.Add(Me.btnCancel1)
        Me.VSize1Frame.Controls.Add(Me.btnSave1)
        Me.VSize1Frame.Controls.Add(Me.Size1)
        Me.VSize1Frame.Controls.Add(Me.Girth1)
        Me.VSize1Frame.Controls.Add(Me.Label17)
        Me.VSize1Frame.Controls.Add(Me.Label18)
        Me.VSize1Frame.Location = New System.Drawing.Point(320, 184)
        Me.VSize1Frame.Name = "VSize1Frame"
        Me.VSize1Frame.Size = New System.Drawing.Size(208, 120)
        Me.VSize1Frame.TabIndex = 2
        Me.VSize1Frame.TabStop = False
        Me.VSize1Frame.Text = "Letter Size Table Entry"
        '
        'btnCancel1
        '
        Me.btnCancel1.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel1.Location = New System.Drawing.Point(120, 88)
        Me.btnCancel1.Name = "btnCancel1"
        Me.btnCancel1.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel1.TabIndex = 5
        Me.btnCancel1.Text = "Cancel"
        Me.btnCancel1.UseVisualStyleBackColor = False
        '
        'btnSave1
        '
        Me.btnSave1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave1.Location = New System.Drawing.Point(16, 88)
        Me.btnSave1.Name = "btnSave1"
        Me.btnSave1.Size = New System.Drawing.Size(75, 27)
        Me.btnSave1.TabIndex = 4
        Me.btnSave1.Text = "Save"
        Me.btnSave1.UseVisualStyleBackColor = False
        '
        'Size1
        '
        Me.Size1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Size1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Size1.DropDownWidth = 88
        Me.Size1.FormattingEnabled = True
        Me.Size1.Location = New System.Drawing.Point(104, 48)
        Me.Size1.Name = "Size1"
        Me.Size1.Size = New System.Drawing.Size(96, 24)
        Me.Size1.TabIndex = 3
        '
        'Girth1
        '
        Me.Girth1.Location = New System.Drawing.Point(16, 48)
        Me.Girth1.MaxLength = 5
        Me.Girth1.Name = "Girth1"
        Me.Girth1.Size = New System.Drawing.Size(64, 23)
        Me.Girth1.TabIndex = 2
        Me.Girth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(104, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 17)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Letter Size"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 17)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Girth"
        '
        'SizeTbl1
        '
        Me.SizeTbl1.DataSource = Me.VSize1BindingSource
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.SizeTbl1.DisplayLayout.Appearance = Appearance30
        Me.SizeTbl1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance31.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance31
        Appearance32.TextHAlignAsString = "Center"
        UltraGridColumn4.CellButtonAppearance = Appearance32
        UltraGridColumn4.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn4.Format = "#0.00"
        Appearance33.TextHAlignAsString = "Center"
        UltraGridColumn4.Header.Appearance = Appearance33
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn4.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn4.Width = 53
        UltraGridColumn254.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance34.TextHAlignAsString = "Center"
        UltraGridColumn254.CellAppearance = Appearance34
        Appearance35.TextHAlignAsString = "Center"
        UltraGridColumn254.CellButtonAppearance = Appearance35
        UltraGridColumn254.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance36.TextHAlignAsString = "Center"
        UltraGridColumn254.Header.Appearance = Appearance36
        UltraGridColumn254.Header.VisiblePosition = 1
        UltraGridColumn254.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn254.Width = 56
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance37.TextHAlignAsString = "Center"
        UltraGridColumn5.CellAppearance = Appearance37
        Appearance38.TextHAlignAsString = "Center"
        UltraGridColumn5.CellButtonAppearance = Appearance38
        UltraGridColumn5.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance39.TextHAlignAsString = "Center"
        UltraGridColumn5.Header.Appearance = Appearance39
        UltraGridColumn5.Header.VisiblePosition = 2
        UltraGridColumn5.Hidden = True
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 40
        UltraGridColumn255.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn255.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance40.TextHAlignAsString = "Center"
        UltraGridColumn255.CellAppearance = Appearance40
        Appearance41.TextHAlignAsString = "Center"
        UltraGridColumn255.CellButtonAppearance = Appearance41
        UltraGridColumn255.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance42.TextHAlignAsString = "Center"
        UltraGridColumn255.Header.Appearance = Appearance42
        UltraGridColumn255.Header.Caption = ""
        UltraGridColumn255.Header.VisiblePosition = 3
        UltraGridColumn255.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn255.NullText = "Edit"
        UltraGridColumn255.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn255.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn255.Width = 56
        UltraGridColumn256.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn256.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance43.TextHAlignAsString = "Center"
        UltraGridColumn256.CellAppearance = Appearance43
        Appearance44.TextHAlignAsString = "Center"
        UltraGridColumn256.CellButtonAppearance = Appearance44
        UltraGridColumn256.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance45.TextHAlignAsString = "Center"
        UltraGridColumn256.Header.Appearance = Appearance45
        UltraGridColumn256.Header.Caption = ""
        UltraGridColumn256.Header.VisiblePosition = 4
        UltraGridColumn256.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn256.NullText = "Delete"
        UltraGridColumn256.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn256.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn256.Width = 56
        UltraGridColumn257.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn257.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance46.TextHAlignAsString = "Center"
        UltraGridColumn257.CellAppearance = Appearance46
        Appearance47.TextHAlignAsString = "Center"
        UltraGridColumn257.CellButtonAppearance = Appearance47
        UltraGridColumn257.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn257.Header.Caption = ""
        UltraGridColumn257.Header.VisiblePosition = 5
        UltraGridColumn257.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn257.NullText = "Insert"
        UltraGridColumn257.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn257.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn257.Width = 56
        UltraGridBand26.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn254, UltraGridColumn5, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257})
        UltraGridBand26.MaxRows = 6
        Me.SizeTbl1.DisplayLayout.BandsSerializer.Add(UltraGridBand26)
        Me.SizeTbl1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.SizeTbl1.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl1.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.SizeTbl1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl1.DisplayLayout.GroupByBox.Hidden = True
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl1.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.SizeTbl1.DisplayLayout.MaxColScrollRegions = 1
        Me.SizeTbl1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SizeTbl1.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.SizeTbl1.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.SizeTbl1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SizeTbl1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SizeTbl1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SizeTbl1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.SizeTbl1.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.SizeTbl1.DisplayLayout.Override.CellAppearance = Appearance54
        Me.SizeTbl1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.SizeTbl1.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl1.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Appearance56.TextHAlignAsString = "Left"
        Me.SizeTbl1.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.SizeTbl1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.SizeTbl1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.SizeTbl1.DisplayLayout.Override.RowAppearance = Appearance57
        Me.SizeTbl1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SizeTbl1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.SizeTbl1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.SizeTbl1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.SizeTbl1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.SizeTbl1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.SizeTbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeTbl1.Location = New System.Drawing.Point(8, 8)
        Me.SizeTbl1.Name = "SizeTbl1"
        Me.SizeTbl1.Size = New System.Drawing.Size(296, 296)
        Me.SizeTbl1.TabIndex = 1
        Me.SizeTbl1.Text = "Costume Size Table - Letter"
        '
        'VSize1BindingSource
        '
        Me.VSize1BindingSource.DataMember = "VSize1"
        Me.VSize1BindingSource.DataSource = Me.DB_Vendor
        '
        'VSize2
        '
        Me.VSize2.Controls.Add(Me.btnNew2)
        Me.VSize2.Controls.Add(Me.VSize2Frame)
        Me.VSize2.Controls.Add(Me.SizeTbl2)
        Me.VSize2.Location = New System.Drawing.Point(4, 25)
        Me.VSize2.Name = "VSize2"
        Me.VSize2.Size = New System.Drawing.Size(640, 323)
        Me.VSize2.TabIndex = 4
        Me.VSize2.Text = "Boys Letter Size Table"
        Me.VSize2.UseVisualStyleBackColor = True
        '
        'btnNew2
        '
        Me.btnNew2.BackColor = System.Drawing.SystemColors.Control
        Me.btnNew2.Location = New System.Drawing.Point(320, 16)
        Me.btnNew2.Name = "btnNew2"
        Me.btnNew2.Size = New System.Drawing.Size(75, 27)
        Me.btnNew2.TabIndex = 4
        Me.btnNew2.Text = "New"
        Me.btnNew2.UseVisualStyleBackColor = False
        '
        'VSize2Frame
        '
        Me.VSize2Frame.Controls.Add(Me.btnCancel2)
        Me.VSize2Frame.Controls.Add(Me.btnSave2)
        Me.VSize2Frame.Controls.Add(Me.Size2)
        Me.VSize2Frame.Controls.Add(Me.Girth2)
        Me.VSize2Frame.Controls.Add(Me.Label20)
        Me.VSize2Frame.Controls.Add(Me.Label21)
        Me.VSize2Frame.Location = New System.Drawing.Point(320, 184)
        Me.VSize2Frame.Name = "VSize2Frame"
        Me.VSize2Frame.Size = New System.Drawing.Size(208, 120)
        Me.VSize2Frame.TabIndex = 3
        Me.VSize2Frame.TabStop = False
        Me.VSize2Frame.Text = "Letter Size Table Entry"
        '
        'btnCancel2
        '
        Me.btnCancel2.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel2.Location = New System.Drawing.Point(120, 88)
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnCancel2.Size = New System.Drawing.Size(75, 27)
        Me.btnCancel2.TabIndex = 5
        Me.btnCancel2.Text = "Cancel"
        Me.btnCancel2.UseVisualStyleBackColor = False
        '
        'btnSave2
        '
        Me.btnSave2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave2.Location = New System.Drawing.Point(16, 88)
        Me.btnSave2.Name = "btnSave2"
        Me.btnSave2.Size = New System.Drawing.Size(75, 27)
        Me.btnSave2.TabIndex = 4
        Me.btnSave2.Text = "Save"
        Me.btnSave2.UseVisualStyleBackColor = False
        '
        'Size2
        '
        Me.Size2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Size2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Size2.DropDownWidth = 88
        Me.Size2.FormattingEnabled = True
        Me.Size2.Location = New System.Drawing.Point(104, 48)
        Me.Size2.Name = "Size2"
        Me.Size2.Size = New System.Drawing.Size(96, 24)
        Me.Size2.TabIndex = 3
        '
        'Girth2
        '
        Me.Girth2.Location = New System.Drawing.Point(16, 48)
        Me.Girth2.MaxLength = 5
        Me.Girth2.Name = "Girth2"
        Me.Girth2.Size = New System.Drawing.Size(64, 23)
        Me.Girth2.TabIndex = 2
        Me.Girth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(104, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 17)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Letter Size"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 17)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Girth"
        '
        'SizeTbl2
        '
        Me.SizeTbl2.DataSource = Me.VSize2BindingSource
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.SizeTbl2.DisplayLayout.Appearance = Appearance59
        Me.SizeTbl2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance60.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance60
        Appearance61.TextHAlignAsString = "Center"
        UltraGridColumn6.CellButtonAppearance = Appearance61
        UltraGridColumn6.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn6.Format = "#0.00"
        Appearance62.TextHAlignAsString = "Center"
        UltraGridColumn6.Header.Appearance = Appearance62
        UltraGridColumn6.Header.VisiblePosition = 0
        UltraGridColumn6.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn6.Width = 53
        UltraGridColumn258.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance63.TextHAlignAsString = "Center"
        UltraGridColumn258.CellAppearance = Appearance63
        Appearance64.TextHAlignAsString = "Center"
        UltraGridColumn258.CellButtonAppearance = Appearance64
        UltraGridColumn258.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance65.TextHAlignAsString = "Center"
        UltraGridColumn258.Header.Appearance = Appearance65
        UltraGridColumn258.Header.VisiblePosition = 1
        UltraGridColumn258.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn258.Width = 56
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance66.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance66
        Appearance67.TextHAlignAsString = "Center"
        UltraGridColumn7.CellButtonAppearance = Appearance67
        UltraGridColumn7.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance68.TextHAlignAsString = "Center"
        UltraGridColumn7.Header.Appearance = Appearance68
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn7.Width = 40
        UltraGridColumn259.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn259.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance69.TextHAlignAsString = "Center"
        UltraGridColumn259.CellAppearance = Appearance69
        Appearance70.TextHAlignAsString = "Center"
        UltraGridColumn259.CellButtonAppearance = Appearance70
        UltraGridColumn259.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance71.TextHAlignAsString = "Center"
        UltraGridColumn259.Header.Appearance = Appearance71
        UltraGridColumn259.Header.Caption = ""
        UltraGridColumn259.Header.VisiblePosition = 3
        UltraGridColumn259.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn259.NullText = "Edit"
        UltraGridColumn259.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn259.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn259.Width = 56
        UltraGridColumn260.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn260.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance72.TextHAlignAsString = "Center"
        UltraGridColumn260.CellAppearance = Appearance72
        Appearance73.TextHAlignAsString = "Center"
        UltraGridColumn260.CellButtonAppearance = Appearance73
        UltraGridColumn260.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance74.TextHAlignAsString = "Center"
        UltraGridColumn260.Header.Appearance = Appearance74
        UltraGridColumn260.Header.Caption = ""
        UltraGridColumn260.Header.VisiblePosition = 4
        UltraGridColumn260.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn260.NullText = "Delete"
        UltraGridColumn260.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn260.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn260.Width = 56
        UltraGridColumn261.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn261.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance75.TextHAlignAsString = "Center"
        UltraGridColumn261.CellAppearance = Appearance75
        Appearance76.TextHAlignAsString = "Center"
        UltraGridColumn261.CellButtonAppearance = Appearance76
        UltraGridColumn261.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridColumn261.Header.Caption = ""
        UltraGridColumn261.Header.VisiblePosition = 5
        UltraGridColumn261.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn261.NullText = "Insert"
        UltraGridColumn261.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn261.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn261.Width = 56
        UltraGridBand27.Columns.AddRange(New Object() {UltraGridColumn6, UltraGridColumn258, UltraGridColumn7, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261})
        UltraGridBand27.MaxRows = 6
        Me.SizeTbl2.DisplayLayout.BandsSerializer.Add(UltraGridBand27)
        Me.SizeTbl2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.SizeTbl2.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance77.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance77.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance77.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl2.DisplayLayout.GroupByBox.Appearance = Appearance77
        Appearance78.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance78
        Me.SizeTbl2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.SizeTbl2.DisplayLayout.GroupByBox.Hidden = True
        Appearance79.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance79.BackColor2 = System.Drawing.SystemColors.Control
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance79.ForeColor = System.Drawing.SystemColors.GrayText
        Me.SizeTbl2.DisplayLayout.GroupByBox.PromptAppearance = Appearance79
        Me.SizeTbl2.DisplayLayout.MaxColScrollRegions = 1
        Me.SizeTbl2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SizeTbl2.DisplayLayout.Override.ActiveCellAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.SystemColors.Highlight
        Appearance81.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.SizeTbl2.DisplayLayout.Override.ActiveRowAppearance = Appearance81
        Me.SizeTbl2.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.SizeTbl2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.SizeTbl2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.SizeTbl2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Me.SizeTbl2.DisplayLayout.Override.CardAreaAppearance = Appearance82
        Appearance83.BorderColor = System.Drawing.Color.Silver
        Appearance83.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.SizeTbl2.DisplayLayout.Override.CellAppearance = Appearance83
        Me.SizeTbl2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.SizeTbl2.DisplayLayout.Override.CellPadding = 0
        Appearance84.BackColor = System.Drawing.SystemColors.Control
        Appearance84.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance84.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance84.BorderColor = System.Drawing.SystemColors.Window
        Me.SizeTbl2.DisplayLayout.Override.GroupByRowAppearance = Appearance84
        Appearance85.TextHAlignAsString = "Left"
        Me.SizeTbl2.DisplayLayout.Override.HeaderAppearance = Appearance85
        Me.SizeTbl2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.SizeTbl2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Appearance86.BorderColor = System.Drawing.Color.Silver
        Me.SizeTbl2.DisplayLayout.Override.RowAppearance = Appearance86
        Me.SizeTbl2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance87.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SizeTbl2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance87
        Me.SizeTbl2.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.SizeTbl2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.SizeTbl2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.SizeTbl2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.SizeTbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeTbl2.Location = New System.Drawing.Point(8, 8)
        Me.SizeTbl2.Name = "SizeTbl2"
        Me.SizeTbl2.Size = New System.Drawing.Size(296, 296)
        Me.SizeTbl2.TabIndex = 2
        Me.SizeTbl2.Text = "Costume Size Table - Letter"
        '
        'VSize2BindingSource
        '
        Me.VSize2BindingSource.DataMember = "VSize2"
        Me.VSize2BindingSource.DataSource = Me.DB_Vendor
        '
        'VNotes
        '
        Me.VNotes.Controls.Add(Me.btnInsertDate)
        Me.VNotes.Controls.Add(Me.Notes)
        Me.VNotes.Controls.Add(Me.Label19)
        Me.VNotes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VNotes.Location = New System.Drawing.Point(4, 25)
        Me.VNotes.Name = "VNotes"
        Me.VNotes.Size = New System.Drawing.Size(640, 323)
        Me.VNotes.TabIndex = 2
        Me.VNotes.Text = "Notes"
        Me.VNotes.UseVisualStyleBackColor = True
        '
        'btnInsertDate
        '
        Me.btnInsertDate.BackColor = System.Drawing.SystemColors.Control
        Me.btnInsertDate.Location = New System.Drawing.Point(528, 16)
        Me.btnInsertDate.Name = "btnInsertDate"
        Me.btnInsertDate.Size = New System.Drawing.Size(99, 27)
        Me.btnInsertDate.TabIndex = 2
        Me.btnInsertDate.Text = "Insert Date"
        Me.btnInsertDate.UseVisualStyleBackColor = False
        '
        'Notes
        '
        Me.Notes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "Notes", True))
        Me.Notes.Location = New System.Drawing.Point(64, 8)
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(448, 264)
        Me.Notes.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 34)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Vendor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Notes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Contact"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(128, 112)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 17)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fax"
        '
        'StuIDToolStripLabel
        '
        Me.StuIDToolStripLabel.Name = "StuIDToolStripLabel"
        Me.StuIDToolStripLabel.Size = New System.Drawing.Size(23, 23)
        '
        'StuIDToolStripTextBox
        '
        Me.StuIDToolStripTextBox.Name = "StuIDToolStripTextBox"
        Me.StuIDToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(23, 23)
        '
        'Fax
        '
        Me.Fax.HidePromptOnLeave = True
        Me.Fax.Location = New System.Drawing.Point(128, 128)
        Me.Fax.Margin = New System.Windows.Forms.Padding(4)
        Me.Fax.Mask = "999-000-0000"
        Me.Fax.Name = "Fax"
        Me.Fax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Fax.Size = New System.Drawing.Size(108, 23)
        Me.Fax.TabIndex = 18
        '
        'btnDeleteVendor
        '
        Me.btnDeleteVendor.Location = New System.Drawing.Point(664, 504)
        Me.btnDeleteVendor.Name = "btnDeleteVendor"
        Me.btnDeleteVendor.Size = New System.Drawing.Size(120, 27)
        Me.btnDeleteVendor.TabIndex = 25
        Me.btnDeleteVendor.TabStop = False
        Me.btnDeleteVendor.Text = "Delete Vendor"
        Me.btnDeleteVendor.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(664, 544)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(120, 27)
        Me.btnMainMenu.TabIndex = 26
        Me.btnMainMenu.TabStop = False
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(552, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 17)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Sales Tax Rate"
        '
        'CostumeVendor
        '
        Me.CostumeVendor.AutoSize = True
        Me.CostumeVendor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CostumeVendor.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VendorBindingSource, "CostumeVendor", True))
        Me.CostumeVendor.Location = New System.Drawing.Point(552, 96)
        Me.CostumeVendor.Name = "CostumeVendor"
        Me.CostumeVendor.Size = New System.Drawing.Size(132, 21)
        Me.CostumeVendor.TabIndex = 22
        Me.CostumeVendor.Text = "Costume Vendor"
        Me.CostumeVendor.UseVisualStyleBackColor = True
        '
        'CustNo
        '
        Me.CustNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "CustNo", True))
        Me.CustNo.Location = New System.Drawing.Point(664, 32)
        Me.CustNo.Name = "CustNo"
        Me.CustNo.Size = New System.Drawing.Size(100, 23)
        Me.CustNo.TabIndex = 20
        '
        'SalesTax
        '
        Me.SalesTax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "SalesTax", True))
        Me.SalesTax.Location = New System.Drawing.Point(664, 64)
        Me.SalesTax.Name = "SalesTax"
        Me.SalesTax.Size = New System.Drawing.Size(100, 23)
        Me.SalesTax.TabIndex = 21
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureDate)
        Me.GroupBox1.Controls.Add(Me.ReqDate)
        Me.GroupBox1.Controls.Add(Me.OrderDate)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Location = New System.Drawing.Point(536, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 104)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'PictureDate
        '
        Appearance88.TextHAlignAsString = "Center"
        Me.PictureDate.Appearance = Appearance88
        Me.PictureDate.AutoSize = False
        Me.PictureDate.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.VendorBindingSource, "PictureDate", True))
        Me.PictureDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.PictureDate.Location = New System.Drawing.Point(128, 72)
        Me.PictureDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.PictureDate.Name = "PictureDate"
        Me.PictureDate.NullText = "        "
        Me.PictureDate.Size = New System.Drawing.Size(120, 24)
        Me.PictureDate.TabIndex = 5
        Me.PictureDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'ReqDate
        '
        Appearance89.TextHAlignAsString = "Center"
        Me.ReqDate.Appearance = Appearance89
        Me.ReqDate.AutoSize = False
        Me.ReqDate.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.VendorBindingSource, "ReqDate", True))
        Me.ReqDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ReqDate.Location = New System.Drawing.Point(128, 48)
        Me.ReqDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.ReqDate.Name = "ReqDate"
        Me.ReqDate.NullText = "        "
        Me.ReqDate.Size = New System.Drawing.Size(120, 24)
        Me.ReqDate.TabIndex = 4
        Me.ReqDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'OrderDate
        '
        Appearance90.TextHAlignAsString = "Center"
        Me.OrderDate.Appearance = Appearance90
        Me.OrderDate.AutoSize = False
        Me.OrderDate.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.VendorBindingSource, "OrderDate", True))
        Me.OrderDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.OrderDate.Location = New System.Drawing.Point(128, 24)
        Me.OrderDate.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.OrderDate.Name = "OrderDate"
        Me.OrderDate.NullText = "        "
        Me.OrderDate.Size = New System.Drawing.Size(120, 24)
        Me.OrderDate.TabIndex = 3
        Me.OrderDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 24)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Picture Date"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 24)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Required Date"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Order Deadline"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'VSize0TableAdapter
        '
        Me.VSize0TableAdapter.ClearBeforeFill = True
        '
        'VSize1TableAdapter
        '
        Me.VSize1TableAdapter.ClearBeforeFill = True
        '
        'VSize2TableAdapter
        '
        Me.VSize2TableAdapter.ClearBeforeFill = True
        '
        'Zip
        '
        Me.Zip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "ZipCode", True))
        Me.Zip.Location = New System.Drawing.Point(436, 81)
        Me.Zip.Margin = New System.Windows.Forms.Padding(4)
        Me.Zip.MaxLength = 10
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(88, 23)
        Me.Zip.TabIndex = 16
        Me.Zip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'State
        '
        Me.State.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.State.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "State", True))
        Me.State.Location = New System.Drawing.Point(388, 80)
        Me.State.Margin = New System.Windows.Forms.Padding(4)
        Me.State.MaxLength = 3
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(40, 23)
        Me.State.TabIndex = 15
        Me.State.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNext.Image = My.Resources.Resources.Right
        Me.btnNext.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(724, 464)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(60, 27)
        Me.btnNext.TabIndex = 30
        Me.btnNext.Text = "Next"
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnPrevious
        '
        Me.btnPrevious.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPrevious.Image = My.Resources.Resources.Left
        Me.btnPrevious.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrevious.Location = New System.Drawing.Point(664, 464)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(60, 27)
        Me.btnPrevious.TabIndex = 29
        Me.btnPrevious.Text = "Prev"
        Me.btnPrevious.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrevious.UseVisualStyleBackColor = False
        '
        'Vendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 580)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SalesTax)
        Me.Controls.Add(Me.CustNo)
        Me.Controls.Add(Me.CostumeVendor)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnDeleteVendor)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Controls.Add(Me.Fax)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.VendorTab)
        Me.Controls.Add(Me.Contact)
        Me.Controls.Add(Me.Phone)
        Me.Controls.Add(Me.EMail)
        Me.Controls.Add(Me.btnEMail)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.VName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Vendor"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendor"
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Vendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VendorTab.ResumeLayout(False)
        Me.VSize0.ResumeLayout(False)
        Me.VSize0Frame.ResumeLayout(False)
        Me.VSize0Frame.PerformLayout()
        CType(Me.SizeTbl0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSize0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VSize1.ResumeLayout(False)
        Me.VSize1Frame.ResumeLayout(False)
        Me.VSize1Frame.PerformLayout()
        CType(Me.SizeTbl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSize1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VSize2.ResumeLayout(False)
        Me.VSize2Frame.ResumeLayout(False)
        Me.VSize2Frame.PerformLayout()
        CType(Me.SizeTbl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VSize2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VNotes.ResumeLayout(False)
        Me.VNotes.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReqDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

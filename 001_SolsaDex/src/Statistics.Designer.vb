<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistics))
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.lblSession = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblTot_I = New System.Windows.Forms.Label
        Me.lblTot_R = New System.Windows.Forms.Label
        Me.lblCre_O = New System.Windows.Forms.Label
        Me.lblPmt_O = New System.Windows.Forms.Label
        Me.lblPOS_I = New System.Windows.Forms.Label
        Me.lblPOS_R = New System.Windows.Forms.Label
        Me.LblMis_I = New System.Windows.Forms.Label
        Me.lblMis_R = New System.Windows.Forms.Label
        Me.lblLat_I = New System.Windows.Forms.Label
        Me.lblLat_R = New System.Windows.Forms.Label
        Me.lblCos_I = New System.Windows.Forms.Label
        Me.lblCos_R = New System.Windows.Forms.Label
        Me.lblTui_I = New System.Windows.Forms.Label
        Me.lblTui_R = New System.Windows.Forms.Label
        Me.lblReg_I = New System.Windows.Forms.Label
        Me.lblReg_R = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Extend9 = New System.Windows.Forms.Label
        Me.Extend8 = New System.Windows.Forms.Label
        Me.Extend7 = New System.Windows.Forms.Label
        Me.Extend6 = New System.Windows.Forms.Label
        Me.Extend5 = New System.Windows.Forms.Label
        Me.Extend4 = New System.Windows.Forms.Label
        Me.Extend3 = New System.Windows.Forms.Label
        Me.Extend2 = New System.Windows.Forms.Label
        Me.Discount9 = New System.Windows.Forms.Label
        Me.Discount8 = New System.Windows.Forms.Label
        Me.Discount7 = New System.Windows.Forms.Label
        Me.Discount6 = New System.Windows.Forms.Label
        Me.Discount5 = New System.Windows.Forms.Label
        Me.Discount4 = New System.Windows.Forms.Label
        Me.Discount3 = New System.Windows.Forms.Label
        Me.Discount2 = New System.Windows.Forms.Label
        Me.Multiply9 = New System.Windows.Forms.Label
        Me.Multiply8 = New System.Windows.Forms.Label
        Me.Multiply7 = New System.Windows.Forms.Label
        Me.Multiply6 = New System.Windows.Forms.Label
        Me.Multiply5 = New System.Windows.Forms.Label
        Me.Multiply4 = New System.Windows.Forms.Label
        Me.Multiply3 = New System.Windows.Forms.Label
        Me.Multiply2 = New System.Windows.Forms.Label
        Me.Amount9 = New System.Windows.Forms.Label
        Me.Amount8 = New System.Windows.Forms.Label
        Me.Amount7 = New System.Windows.Forms.Label
        Me.Amount6 = New System.Windows.Forms.Label
        Me.Amount5 = New System.Windows.Forms.Label
        Me.Amount4 = New System.Windows.Forms.Label
        Me.Amount3 = New System.Windows.Forms.Label
        Me.Amount2 = New System.Windows.Forms.Label
        Me.CycleName9 = New System.Windows.Forms.Label
        Me.CycleName8 = New System.Windows.Forms.Label
        Me.CycleName7 = New System.Windows.Forms.Label
        Me.CycleName6 = New System.Windows.Forms.Label
        Me.CycleName5 = New System.Windows.Forms.Label
        Me.CycleName4 = New System.Windows.Forms.Label
        Me.CycleName3 = New System.Windows.Forms.Label
        Me.CycleName2 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Extend1 = New System.Windows.Forms.Label
        Me.Discount1 = New System.Windows.Forms.Label
        Me.Multiply1 = New System.Windows.Forms.Label
        Me.Amount1 = New System.Windows.Forms.Label
        Me.CycleName1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Stu_Pro = New System.Windows.Forms.Label
        Me.Stu_Ina = New System.Windows.Forms.Label
        Me.Stu_Act = New System.Windows.Forms.Label
        Me.Acct_Pro = New System.Windows.Forms.Label
        Me.Acct_Ina = New System.Windows.Forms.Label
        Me.Acct_Act = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ClassTotal = New System.Windows.Forms.Label
        Me.StudentTotal = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ClassList = New System.Windows.Forms.ListBox
        Me.lblSchool = New System.Windows.Forms.Label
        Me.btnReports = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 562.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(528, 528)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(64, 27)
        Me.btnStart.TabIndex = 2
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMainMenu.Location = New System.Drawing.Point(680, 528)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(96, 27)
        Me.btnMainMenu.TabIndex = 3
        Me.btnMainMenu.Text = "Main Menu"
        Me.btnMainMenu.UseVisualStyleBackColor = False
        '
        'lblSession
        '
        Me.lblSession.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSession.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSession.Location = New System.Drawing.Point(392, 0)
        Me.lblSession.Name = "lblSession"
        Me.lblSession.Size = New System.Drawing.Size(384, 24)
        Me.lblSession.TabIndex = 1
        Me.lblSession.Text = "lblSession"
        Me.lblSession.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.lblTot_I)
        Me.GroupBox1.Controls.Add(Me.lblTot_R)
        Me.GroupBox1.Controls.Add(Me.lblCre_O)
        Me.GroupBox1.Controls.Add(Me.lblPmt_O)
        Me.GroupBox1.Controls.Add(Me.lblPOS_I)
        Me.GroupBox1.Controls.Add(Me.lblPOS_R)
        Me.GroupBox1.Controls.Add(Me.LblMis_I)
        Me.GroupBox1.Controls.Add(Me.lblMis_R)
        Me.GroupBox1.Controls.Add(Me.lblLat_I)
        Me.GroupBox1.Controls.Add(Me.lblLat_R)
        Me.GroupBox1.Controls.Add(Me.lblCos_I)
        Me.GroupBox1.Controls.Add(Me.lblCos_R)
        Me.GroupBox1.Controls.Add(Me.lblTui_I)
        Me.GroupBox1.Controls.Add(Me.lblTui_R)
        Me.GroupBox1.Controls.Add(Me.lblReg_I)
        Me.GroupBox1.Controls.Add(Me.lblReg_R)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 264)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Financial Overview"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(88, 232)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 24)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Totals"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTot_I
        '
        Me.lblTot_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTot_I.Location = New System.Drawing.Point(272, 232)
        Me.lblTot_I.Name = "lblTot_I"
        Me.lblTot_I.Size = New System.Drawing.Size(112, 24)
        Me.lblTot_I.TabIndex = 25
        Me.lblTot_I.Text = "0.00"
        Me.lblTot_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTot_R
        '
        Me.lblTot_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTot_R.Location = New System.Drawing.Point(152, 232)
        Me.lblTot_R.Name = "lblTot_R"
        Me.lblTot_R.Size = New System.Drawing.Size(112, 24)
        Me.lblTot_R.TabIndex = 24
        Me.lblTot_R.Text = "0.00"
        Me.lblTot_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCre_O
        '
        Me.lblCre_O.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCre_O.Location = New System.Drawing.Point(152, 200)
        Me.lblCre_O.Name = "lblCre_O"
        Me.lblCre_O.Size = New System.Drawing.Size(112, 24)
        Me.lblCre_O.TabIndex = 23
        Me.lblCre_O.Text = "0.00"
        Me.lblCre_O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPmt_O
        '
        Me.lblPmt_O.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPmt_O.Location = New System.Drawing.Point(152, 176)
        Me.lblPmt_O.Name = "lblPmt_O"
        Me.lblPmt_O.Size = New System.Drawing.Size(112, 24)
        Me.lblPmt_O.TabIndex = 22
        Me.lblPmt_O.Text = "0.00"
        Me.lblPmt_O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPOS_I
        '
        Me.lblPOS_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPOS_I.Location = New System.Drawing.Point(272, 152)
        Me.lblPOS_I.Name = "lblPOS_I"
        Me.lblPOS_I.Size = New System.Drawing.Size(112, 24)
        Me.lblPOS_I.TabIndex = 21
        Me.lblPOS_I.Text = "0.00"
        Me.lblPOS_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPOS_R
        '
        Me.lblPOS_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPOS_R.Location = New System.Drawing.Point(152, 152)
        Me.lblPOS_R.Name = "lblPOS_R"
        Me.lblPOS_R.Size = New System.Drawing.Size(112, 24)
        Me.lblPOS_R.TabIndex = 20
        Me.lblPOS_R.Text = "0.00"
        Me.lblPOS_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMis_I
        '
        Me.LblMis_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMis_I.Location = New System.Drawing.Point(272, 128)
        Me.LblMis_I.Name = "LblMis_I"
        Me.LblMis_I.Size = New System.Drawing.Size(112, 24)
        Me.LblMis_I.TabIndex = 19
        Me.LblMis_I.Text = "0.00"
        Me.LblMis_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMis_R
        '
        Me.lblMis_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMis_R.Location = New System.Drawing.Point(152, 128)
        Me.lblMis_R.Name = "lblMis_R"
        Me.lblMis_R.Size = New System.Drawing.Size(112, 24)
        Me.lblMis_R.TabIndex = 18
        Me.lblMis_R.Text = "0.00"
        Me.lblMis_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLat_I
        '
        Me.lblLat_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLat_I.Location = New System.Drawing.Point(272, 104)
        Me.lblLat_I.Name = "lblLat_I"
        Me.lblLat_I.Size = New System.Drawing.Size(112, 24)
        Me.lblLat_I.TabIndex = 17
        Me.lblLat_I.Text = "0.00"
        Me.lblLat_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLat_R
        '
        Me.lblLat_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLat_R.Location = New System.Drawing.Point(152, 104)
        Me.lblLat_R.Name = "lblLat_R"
        Me.lblLat_R.Size = New System.Drawing.Size(112, 24)
        Me.lblLat_R.TabIndex = 16
        Me.lblLat_R.Text = "0.00"
        Me.lblLat_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCos_I
        '
        Me.lblCos_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCos_I.Location = New System.Drawing.Point(272, 80)
        Me.lblCos_I.Name = "lblCos_I"
        Me.lblCos_I.Size = New System.Drawing.Size(112, 24)
        Me.lblCos_I.TabIndex = 15
        Me.lblCos_I.Text = "0.00"
        Me.lblCos_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCos_R
        '
        Me.lblCos_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCos_R.Location = New System.Drawing.Point(152, 80)
        Me.lblCos_R.Name = "lblCos_R"
        Me.lblCos_R.Size = New System.Drawing.Size(112, 24)
        Me.lblCos_R.TabIndex = 14
        Me.lblCos_R.Text = "0.00"
        Me.lblCos_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTui_I
        '
        Me.lblTui_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTui_I.Location = New System.Drawing.Point(272, 56)
        Me.lblTui_I.Name = "lblTui_I"
        Me.lblTui_I.Size = New System.Drawing.Size(112, 24)
        Me.lblTui_I.TabIndex = 13
        Me.lblTui_I.Text = "0.00"
        Me.lblTui_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTui_R
        '
        Me.lblTui_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTui_R.Location = New System.Drawing.Point(152, 56)
        Me.lblTui_R.Name = "lblTui_R"
        Me.lblTui_R.Size = New System.Drawing.Size(112, 24)
        Me.lblTui_R.TabIndex = 12
        Me.lblTui_R.Text = "0.00"
        Me.lblTui_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReg_I
        '
        Me.lblReg_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReg_I.Location = New System.Drawing.Point(272, 32)
        Me.lblReg_I.Name = "lblReg_I"
        Me.lblReg_I.Size = New System.Drawing.Size(112, 24)
        Me.lblReg_I.TabIndex = 11
        Me.lblReg_I.Text = "0.00"
        Me.lblReg_I.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReg_R
        '
        Me.lblReg_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReg_R.Location = New System.Drawing.Point(152, 32)
        Me.lblReg_R.Name = "lblReg_R"
        Me.lblReg_R.Size = New System.Drawing.Size(112, 24)
        Me.lblReg_R.TabIndex = 10
        Me.lblReg_R.Text = "0.00"
        Me.lblReg_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 24)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Open Credits"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Open Payments"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Point of Sale"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Miscellaneous"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Late Fee"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Costume"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Tuition"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Registration"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(312, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Income"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(160, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Receivables"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Extend9)
        Me.GroupBox2.Controls.Add(Me.Extend8)
        Me.GroupBox2.Controls.Add(Me.Extend7)
        Me.GroupBox2.Controls.Add(Me.Extend6)
        Me.GroupBox2.Controls.Add(Me.Extend5)
        Me.GroupBox2.Controls.Add(Me.Extend4)
        Me.GroupBox2.Controls.Add(Me.Extend3)
        Me.GroupBox2.Controls.Add(Me.Extend2)
        Me.GroupBox2.Controls.Add(Me.Discount9)
        Me.GroupBox2.Controls.Add(Me.Discount8)
        Me.GroupBox2.Controls.Add(Me.Discount7)
        Me.GroupBox2.Controls.Add(Me.Discount6)
        Me.GroupBox2.Controls.Add(Me.Discount5)
        Me.GroupBox2.Controls.Add(Me.Discount4)
        Me.GroupBox2.Controls.Add(Me.Discount3)
        Me.GroupBox2.Controls.Add(Me.Discount2)
        Me.GroupBox2.Controls.Add(Me.Multiply9)
        Me.GroupBox2.Controls.Add(Me.Multiply8)
        Me.GroupBox2.Controls.Add(Me.Multiply7)
        Me.GroupBox2.Controls.Add(Me.Multiply6)
        Me.GroupBox2.Controls.Add(Me.Multiply5)
        Me.GroupBox2.Controls.Add(Me.Multiply4)
        Me.GroupBox2.Controls.Add(Me.Multiply3)
        Me.GroupBox2.Controls.Add(Me.Multiply2)
        Me.GroupBox2.Controls.Add(Me.Amount9)
        Me.GroupBox2.Controls.Add(Me.Amount8)
        Me.GroupBox2.Controls.Add(Me.Amount7)
        Me.GroupBox2.Controls.Add(Me.Amount6)
        Me.GroupBox2.Controls.Add(Me.Amount5)
        Me.GroupBox2.Controls.Add(Me.Amount4)
        Me.GroupBox2.Controls.Add(Me.Amount3)
        Me.GroupBox2.Controls.Add(Me.Amount2)
        Me.GroupBox2.Controls.Add(Me.CycleName9)
        Me.GroupBox2.Controls.Add(Me.CycleName8)
        Me.GroupBox2.Controls.Add(Me.CycleName7)
        Me.GroupBox2.Controls.Add(Me.CycleName6)
        Me.GroupBox2.Controls.Add(Me.CycleName5)
        Me.GroupBox2.Controls.Add(Me.CycleName4)
        Me.GroupBox2.Controls.Add(Me.CycleName3)
        Me.GroupBox2.Controls.Add(Me.CycleName2)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Extend1)
        Me.GroupBox2.Controls.Add(Me.Discount1)
        Me.GroupBox2.Controls.Add(Me.Multiply1)
        Me.GroupBox2.Controls.Add(Me.Amount1)
        Me.GroupBox2.Controls.Add(Me.CycleName1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(512, 272)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Projected Tuition Summary"
        '
        'Extend9
        '
        Me.Extend9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend9.Location = New System.Drawing.Point(424, 232)
        Me.Extend9.Name = "Extend9"
        Me.Extend9.Size = New System.Drawing.Size(80, 20)
        Me.Extend9.TabIndex = 46
        Me.Extend9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend8
        '
        Me.Extend8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend8.Location = New System.Drawing.Point(424, 208)
        Me.Extend8.Name = "Extend8"
        Me.Extend8.Size = New System.Drawing.Size(80, 20)
        Me.Extend8.TabIndex = 45
        Me.Extend8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend7
        '
        Me.Extend7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend7.Location = New System.Drawing.Point(424, 184)
        Me.Extend7.Name = "Extend7"
        Me.Extend7.Size = New System.Drawing.Size(80, 20)
        Me.Extend7.TabIndex = 44
        Me.Extend7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend6
        '
        Me.Extend6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend6.Location = New System.Drawing.Point(424, 160)
        Me.Extend6.Name = "Extend6"
        Me.Extend6.Size = New System.Drawing.Size(80, 20)
        Me.Extend6.TabIndex = 43
        Me.Extend6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend5
        '
        Me.Extend5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend5.Location = New System.Drawing.Point(424, 136)
        Me.Extend5.Name = "Extend5"
        Me.Extend5.Size = New System.Drawing.Size(80, 20)
        Me.Extend5.TabIndex = 42
        Me.Extend5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend4
        '
        Me.Extend4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend4.Location = New System.Drawing.Point(424, 112)
        Me.Extend4.Name = "Extend4"
        Me.Extend4.Size = New System.Drawing.Size(80, 20)
        Me.Extend4.TabIndex = 41
        Me.Extend4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend3
        '
        Me.Extend3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend3.Location = New System.Drawing.Point(424, 88)
        Me.Extend3.Name = "Extend3"
        Me.Extend3.Size = New System.Drawing.Size(80, 20)
        Me.Extend3.TabIndex = 40
        Me.Extend3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Extend2
        '
        Me.Extend2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend2.Location = New System.Drawing.Point(424, 64)
        Me.Extend2.Name = "Extend2"
        Me.Extend2.Size = New System.Drawing.Size(80, 20)
        Me.Extend2.TabIndex = 39
        Me.Extend2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount9
        '
        Me.Discount9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount9.Location = New System.Drawing.Point(360, 232)
        Me.Discount9.Name = "Discount9"
        Me.Discount9.Size = New System.Drawing.Size(56, 20)
        Me.Discount9.TabIndex = 38
        Me.Discount9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount8
        '
        Me.Discount8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount8.Location = New System.Drawing.Point(360, 208)
        Me.Discount8.Name = "Discount8"
        Me.Discount8.Size = New System.Drawing.Size(56, 20)
        Me.Discount8.TabIndex = 37
        Me.Discount8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount7
        '
        Me.Discount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount7.Location = New System.Drawing.Point(360, 184)
        Me.Discount7.Name = "Discount7"
        Me.Discount7.Size = New System.Drawing.Size(56, 20)
        Me.Discount7.TabIndex = 36
        Me.Discount7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount6
        '
        Me.Discount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount6.Location = New System.Drawing.Point(360, 160)
        Me.Discount6.Name = "Discount6"
        Me.Discount6.Size = New System.Drawing.Size(56, 20)
        Me.Discount6.TabIndex = 35
        Me.Discount6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount5
        '
        Me.Discount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount5.Location = New System.Drawing.Point(360, 136)
        Me.Discount5.Name = "Discount5"
        Me.Discount5.Size = New System.Drawing.Size(56, 20)
        Me.Discount5.TabIndex = 34
        Me.Discount5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount4
        '
        Me.Discount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount4.Location = New System.Drawing.Point(360, 112)
        Me.Discount4.Name = "Discount4"
        Me.Discount4.Size = New System.Drawing.Size(56, 20)
        Me.Discount4.TabIndex = 33
        Me.Discount4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount3
        '
        Me.Discount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount3.Location = New System.Drawing.Point(360, 88)
        Me.Discount3.Name = "Discount3"
        Me.Discount3.Size = New System.Drawing.Size(56, 20)
        Me.Discount3.TabIndex = 32
        Me.Discount3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount2
        '
        Me.Discount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount2.Location = New System.Drawing.Point(360, 64)
        Me.Discount2.Name = "Discount2"
        Me.Discount2.Size = New System.Drawing.Size(56, 20)
        Me.Discount2.TabIndex = 31
        Me.Discount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply9
        '
        Me.Multiply9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply9.Location = New System.Drawing.Point(296, 232)
        Me.Multiply9.Name = "Multiply9"
        Me.Multiply9.Size = New System.Drawing.Size(56, 20)
        Me.Multiply9.TabIndex = 30
        Me.Multiply9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply8
        '
        Me.Multiply8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply8.Location = New System.Drawing.Point(296, 208)
        Me.Multiply8.Name = "Multiply8"
        Me.Multiply8.Size = New System.Drawing.Size(56, 20)
        Me.Multiply8.TabIndex = 29
        Me.Multiply8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply7
        '
        Me.Multiply7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply7.Location = New System.Drawing.Point(296, 184)
        Me.Multiply7.Name = "Multiply7"
        Me.Multiply7.Size = New System.Drawing.Size(56, 20)
        Me.Multiply7.TabIndex = 28
        Me.Multiply7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply6
        '
        Me.Multiply6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply6.Location = New System.Drawing.Point(296, 160)
        Me.Multiply6.Name = "Multiply6"
        Me.Multiply6.Size = New System.Drawing.Size(56, 20)
        Me.Multiply6.TabIndex = 27
        Me.Multiply6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply5
        '
        Me.Multiply5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply5.Location = New System.Drawing.Point(296, 136)
        Me.Multiply5.Name = "Multiply5"
        Me.Multiply5.Size = New System.Drawing.Size(56, 20)
        Me.Multiply5.TabIndex = 26
        Me.Multiply5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply4
        '
        Me.Multiply4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply4.Location = New System.Drawing.Point(296, 112)
        Me.Multiply4.Name = "Multiply4"
        Me.Multiply4.Size = New System.Drawing.Size(56, 20)
        Me.Multiply4.TabIndex = 25
        Me.Multiply4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply3
        '
        Me.Multiply3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply3.Location = New System.Drawing.Point(296, 88)
        Me.Multiply3.Name = "Multiply3"
        Me.Multiply3.Size = New System.Drawing.Size(56, 20)
        Me.Multiply3.TabIndex = 24
        Me.Multiply3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply2
        '
        Me.Multiply2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply2.Location = New System.Drawing.Point(296, 64)
        Me.Multiply2.Name = "Multiply2"
        Me.Multiply2.Size = New System.Drawing.Size(56, 20)
        Me.Multiply2.TabIndex = 23
        Me.Multiply2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount9
        '
        Me.Amount9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount9.Location = New System.Drawing.Point(216, 232)
        Me.Amount9.Name = "Amount9"
        Me.Amount9.Size = New System.Drawing.Size(72, 20)
        Me.Amount9.TabIndex = 22
        Me.Amount9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount8
        '
        Me.Amount8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount8.Location = New System.Drawing.Point(216, 208)
        Me.Amount8.Name = "Amount8"
        Me.Amount8.Size = New System.Drawing.Size(72, 20)
        Me.Amount8.TabIndex = 21
        Me.Amount8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount7
        '
        Me.Amount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount7.Location = New System.Drawing.Point(216, 184)
        Me.Amount7.Name = "Amount7"
        Me.Amount7.Size = New System.Drawing.Size(72, 20)
        Me.Amount7.TabIndex = 20
        Me.Amount7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount6
        '
        Me.Amount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount6.Location = New System.Drawing.Point(216, 160)
        Me.Amount6.Name = "Amount6"
        Me.Amount6.Size = New System.Drawing.Size(72, 20)
        Me.Amount6.TabIndex = 19
        Me.Amount6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount5
        '
        Me.Amount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount5.Location = New System.Drawing.Point(216, 136)
        Me.Amount5.Name = "Amount5"
        Me.Amount5.Size = New System.Drawing.Size(72, 20)
        Me.Amount5.TabIndex = 18
        Me.Amount5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount4
        '
        Me.Amount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount4.Location = New System.Drawing.Point(216, 112)
        Me.Amount4.Name = "Amount4"
        Me.Amount4.Size = New System.Drawing.Size(72, 20)
        Me.Amount4.TabIndex = 17
        Me.Amount4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount3
        '
        Me.Amount3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount3.Location = New System.Drawing.Point(216, 88)
        Me.Amount3.Name = "Amount3"
        Me.Amount3.Size = New System.Drawing.Size(72, 20)
        Me.Amount3.TabIndex = 16
        Me.Amount3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount2
        '
        Me.Amount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount2.Location = New System.Drawing.Point(216, 64)
        Me.Amount2.Name = "Amount2"
        Me.Amount2.Size = New System.Drawing.Size(72, 20)
        Me.Amount2.TabIndex = 15
        Me.Amount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CycleName9
        '
        Me.CycleName9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName9.Location = New System.Drawing.Point(8, 232)
        Me.CycleName9.Name = "CycleName9"
        Me.CycleName9.Size = New System.Drawing.Size(200, 20)
        Me.CycleName9.TabIndex = 14
        Me.CycleName9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName8
        '
        Me.CycleName8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName8.Location = New System.Drawing.Point(8, 208)
        Me.CycleName8.Name = "CycleName8"
        Me.CycleName8.Size = New System.Drawing.Size(200, 20)
        Me.CycleName8.TabIndex = 13
        Me.CycleName8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName7
        '
        Me.CycleName7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName7.Location = New System.Drawing.Point(8, 184)
        Me.CycleName7.Name = "CycleName7"
        Me.CycleName7.Size = New System.Drawing.Size(200, 20)
        Me.CycleName7.TabIndex = 12
        Me.CycleName7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName6
        '
        Me.CycleName6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName6.Location = New System.Drawing.Point(8, 160)
        Me.CycleName6.Name = "CycleName6"
        Me.CycleName6.Size = New System.Drawing.Size(200, 20)
        Me.CycleName6.TabIndex = 11
        Me.CycleName6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName5
        '
        Me.CycleName5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName5.Location = New System.Drawing.Point(8, 136)
        Me.CycleName5.Name = "CycleName5"
        Me.CycleName5.Size = New System.Drawing.Size(200, 20)
        Me.CycleName5.TabIndex = 10
        Me.CycleName5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName4
        '
        Me.CycleName4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName4.Location = New System.Drawing.Point(8, 112)
        Me.CycleName4.Name = "CycleName4"
        Me.CycleName4.Size = New System.Drawing.Size(200, 20)
        Me.CycleName4.TabIndex = 9
        Me.CycleName4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName3
        '
        Me.CycleName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName3.Location = New System.Drawing.Point(8, 88)
        Me.CycleName3.Name = "CycleName3"
        Me.CycleName3.Size = New System.Drawing.Size(200, 20)
        Me.CycleName3.TabIndex = 8
        Me.CycleName3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CycleName2
        '
        Me.CycleName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName2.Location = New System.Drawing.Point(8, 64)
        Me.CycleName2.Name = "CycleName2"
        Me.CycleName2.Size = New System.Drawing.Size(200, 20)
        Me.CycleName2.TabIndex = 7
        Me.CycleName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(208, 18)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Billing Cycle Name"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Extend1
        '
        Me.Extend1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Extend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Extend1.Location = New System.Drawing.Point(424, 40)
        Me.Extend1.Name = "Extend1"
        Me.Extend1.Size = New System.Drawing.Size(80, 20)
        Me.Extend1.TabIndex = 4
        Me.Extend1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Discount1
        '
        Me.Discount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Discount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Discount1.Location = New System.Drawing.Point(360, 40)
        Me.Discount1.Name = "Discount1"
        Me.Discount1.Size = New System.Drawing.Size(56, 20)
        Me.Discount1.TabIndex = 3
        Me.Discount1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Multiply1
        '
        Me.Multiply1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Multiply1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multiply1.Location = New System.Drawing.Point(296, 40)
        Me.Multiply1.Name = "Multiply1"
        Me.Multiply1.Size = New System.Drawing.Size(56, 20)
        Me.Multiply1.TabIndex = 2
        Me.Multiply1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Amount1
        '
        Me.Amount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Amount1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amount1.Location = New System.Drawing.Point(216, 40)
        Me.Amount1.Name = "Amount1"
        Me.Amount1.Size = New System.Drawing.Size(72, 20)
        Me.Amount1.TabIndex = 1
        Me.Amount1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CycleName1
        '
        Me.CycleName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycleName1.Location = New System.Drawing.Point(8, 40)
        Me.CycleName1.Name = "CycleName1"
        Me.CycleName1.Size = New System.Drawing.Size(200, 20)
        Me.CycleName1.TabIndex = 0
        Me.CycleName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Stu_Pro)
        Me.GroupBox3.Controls.Add(Me.Stu_Ina)
        Me.GroupBox3.Controls.Add(Me.Stu_Act)
        Me.GroupBox3.Controls.Add(Me.Acct_Pro)
        Me.GroupBox3.Controls.Add(Me.Acct_Ina)
        Me.GroupBox3.Controls.Add(Me.Acct_Act)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(440, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 104)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Accounts and Students"
        '
        'Stu_Pro
        '
        Me.Stu_Pro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stu_Pro.Location = New System.Drawing.Point(272, 72)
        Me.Stu_Pro.Name = "Stu_Pro"
        Me.Stu_Pro.Size = New System.Drawing.Size(56, 24)
        Me.Stu_Pro.TabIndex = 17
        Me.Stu_Pro.Text = "0"
        Me.Stu_Pro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stu_Ina
        '
        Me.Stu_Ina.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stu_Ina.Location = New System.Drawing.Point(208, 72)
        Me.Stu_Ina.Name = "Stu_Ina"
        Me.Stu_Ina.Size = New System.Drawing.Size(56, 24)
        Me.Stu_Ina.TabIndex = 16
        Me.Stu_Ina.Text = "0"
        Me.Stu_Ina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stu_Act
        '
        Me.Stu_Act.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Stu_Act.Location = New System.Drawing.Point(144, 72)
        Me.Stu_Act.Name = "Stu_Act"
        Me.Stu_Act.Size = New System.Drawing.Size(56, 24)
        Me.Stu_Act.TabIndex = 15
        Me.Stu_Act.Text = "0"
        Me.Stu_Act.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_Pro
        '
        Me.Acct_Pro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Acct_Pro.Location = New System.Drawing.Point(272, 40)
        Me.Acct_Pro.Name = "Acct_Pro"
        Me.Acct_Pro.Size = New System.Drawing.Size(56, 24)
        Me.Acct_Pro.TabIndex = 14
        Me.Acct_Pro.Text = "0"
        Me.Acct_Pro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_Ina
        '
        Me.Acct_Ina.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Acct_Ina.Location = New System.Drawing.Point(208, 40)
        Me.Acct_Ina.Name = "Acct_Ina"
        Me.Acct_Ina.Size = New System.Drawing.Size(56, 24)
        Me.Acct_Ina.TabIndex = 13
        Me.Acct_Ina.Text = "0"
        Me.Acct_Ina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Acct_Act
        '
        Me.Acct_Act.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Acct_Act.Location = New System.Drawing.Point(144, 40)
        Me.Acct_Act.Name = "Acct_Act"
        Me.Acct_Act.Size = New System.Drawing.Size(56, 24)
        Me.Acct_Act.TabIndex = 12
        Me.Acct_Act.Text = "0"
        Me.Acct_Act.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(264, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Prospect"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Inactive"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(152, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Active"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 17)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Students"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Accounts"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(440, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 160)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Active Students Taking Classes"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(32, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(288, 134)
        Me.ListBox1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.ClassTotal)
        Me.GroupBox5.Controls.Add(Me.StudentTotal)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.ClassList)
        Me.GroupBox5.Location = New System.Drawing.Point(520, 288)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(256, 232)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 18)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Class Totals"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClassTotal
        '
        Me.ClassTotal.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClassTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClassTotal.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassTotal.Location = New System.Drawing.Point(144, 208)
        Me.ClassTotal.Name = "ClassTotal"
        Me.ClassTotal.Size = New System.Drawing.Size(40, 18)
        Me.ClassTotal.TabIndex = 19
        Me.ClassTotal.Text = "0"
        Me.ClassTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StudentTotal
        '
        Me.StudentTotal.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StudentTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StudentTotal.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentTotal.Location = New System.Drawing.Point(184, 208)
        Me.StudentTotal.Name = "StudentTotal"
        Me.StudentTotal.Size = New System.Drawing.Size(48, 18)
        Me.StudentTotal.TabIndex = 18
        Me.StudentTotal.Text = "0"
        Me.StudentTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(240, 18)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Class Type / Level  #Classes  #Students"
        '
        'ClassList
        '
        Me.ClassList.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassList.FormattingEnabled = True
        Me.ClassList.Location = New System.Drawing.Point(8, 32)
        Me.ClassList.Name = "ClassList"
        Me.ClassList.Size = New System.Drawing.Size(240, 173)
        Me.ClassList.TabIndex = 1
        '
        'lblSchool
        '
        Me.lblSchool.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSchool.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSchool.Location = New System.Drawing.Point(8, 0)
        Me.lblSchool.Name = "lblSchool"
        Me.lblSchool.Size = New System.Drawing.Size(384, 24)
        Me.lblSchool.TabIndex = 9
        Me.lblSchool.Text = "lblSchool"
        Me.lblSchool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReports
        '
        Me.btnReports.Location = New System.Drawing.Point(600, 528)
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(72, 27)
        Me.btnReports.TabIndex = 10
        Me.btnReports.Text = "Reports"
        Me.btnReports.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(216, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 18)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Monthly"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(296, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 18)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Mulitplier"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(360, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 18)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Discount"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Lucida Sans Unicode", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(424, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 18)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Extended"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.btnReports)
        Me.Controls.Add(Me.lblSchool)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblSession)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnMainMenu)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Statistics"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "School Statistics"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblSession As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblTot_I As System.Windows.Forms.Label
    Friend WithEvents lblTot_R As System.Windows.Forms.Label
    Friend WithEvents lblCre_O As System.Windows.Forms.Label
    Friend WithEvents lblPmt_O As System.Windows.Forms.Label
    Friend WithEvents lblPOS_I As System.Windows.Forms.Label
    Friend WithEvents lblPOS_R As System.Windows.Forms.Label
    Friend WithEvents LblMis_I As System.Windows.Forms.Label
    Friend WithEvents lblMis_R As System.Windows.Forms.Label
    Friend WithEvents lblLat_I As System.Windows.Forms.Label
    Friend WithEvents lblLat_R As System.Windows.Forms.Label
    Friend WithEvents lblCos_I As System.Windows.Forms.Label
    Friend WithEvents lblCos_R As System.Windows.Forms.Label
    Friend WithEvents lblTui_I As System.Windows.Forms.Label
    Friend WithEvents lblTui_R As System.Windows.Forms.Label
    Friend WithEvents lblReg_I As System.Windows.Forms.Label
    Friend WithEvents lblReg_R As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Stu_Pro As System.Windows.Forms.Label
    Friend WithEvents Stu_Ina As System.Windows.Forms.Label
    Friend WithEvents Stu_Act As System.Windows.Forms.Label
    Friend WithEvents Acct_Pro As System.Windows.Forms.Label
    Friend WithEvents Acct_Ina As System.Windows.Forms.Label
    Friend WithEvents Acct_Act As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ClassList As System.Windows.Forms.ListBox
    Friend WithEvents ClassTotal As System.Windows.Forms.Label
    Friend WithEvents StudentTotal As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Extend1 As System.Windows.Forms.Label
    Friend WithEvents Discount1 As System.Windows.Forms.Label
    Friend WithEvents Multiply1 As System.Windows.Forms.Label
    Friend WithEvents Amount1 As System.Windows.Forms.Label
    Friend WithEvents CycleName1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Amount9 As System.Windows.Forms.Label
    Friend WithEvents Amount8 As System.Windows.Forms.Label
    Friend WithEvents Amount7 As System.Windows.Forms.Label
    Friend WithEvents Amount6 As System.Windows.Forms.Label
    Friend WithEvents Amount5 As System.Windows.Forms.Label
    Friend WithEvents Amount4 As System.Windows.Forms.Label
    Friend WithEvents Amount3 As System.Windows.Forms.Label
    Friend WithEvents Amount2 As System.Windows.Forms.Label
    Friend WithEvents CycleName9 As System.Windows.Forms.Label
    Friend WithEvents CycleName8 As System.Windows.Forms.Label
    Friend WithEvents CycleName7 As System.Windows.Forms.Label
    Friend WithEvents CycleName6 As System.Windows.Forms.Label
    Friend WithEvents CycleName5 As System.Windows.Forms.Label
    Friend WithEvents CycleName4 As System.Windows.Forms.Label
    Friend WithEvents CycleName3 As System.Windows.Forms.Label
    Friend WithEvents CycleName2 As System.Windows.Forms.Label
    Friend WithEvents Extend9 As System.Windows.Forms.Label
    Friend WithEvents Extend8 As System.Windows.Forms.Label
    Friend WithEvents Extend7 As System.Windows.Forms.Label
    Friend WithEvents Extend6 As System.Windows.Forms.Label
    Friend WithEvents Extend5 As System.Windows.Forms.Label
    Friend WithEvents Extend4 As System.Windows.Forms.Label
    Friend WithEvents Extend3 As System.Windows.Forms.Label
    Friend WithEvents Extend2 As System.Windows.Forms.Label
    Friend WithEvents Discount9 As System.Windows.Forms.Label
    Friend WithEvents Discount8 As System.Windows.Forms.Label
    Friend WithEvents Discount7 As System.Windows.Forms.Label
    Friend WithEvents Discount6 As System.Windows.Forms.Label
    Friend WithEvents Discount5 As System.Windows.Forms.Label
    Friend WithEvents Discount4 As System.Windows.Forms.Label
    Friend WithEvents Discount3 As System.Windows.Forms.Label
    Friend WithEvents Discount2 As System.Windows.Forms.Label
    Friend WithEvents Multiply9 As System.Windows.Forms.Label
    Friend WithEvents Multiply8 As System.Windows.Forms.Label
    Friend WithEvents Multiply7 As System.Windows.Forms.Label
    Friend WithEvents Multiply6 As System.Windows.Forms.Label
    Friend WithEvents Multiply5 As System.Windows.Forms.Label
    Friend WithEvents Multiply4 As System.Windows.Forms.Label
    Friend WithEvents Multiply3 As System.Windows.Forms.Label
    Friend WithEvents Multiply2 As System.Windows.Forms.Label
    Friend WithEvents lblSchool As System.Windows.Forms.Label
    Friend WithEvents btnReports As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class

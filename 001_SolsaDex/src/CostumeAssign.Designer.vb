<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CostumeAssign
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Costume", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeName")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CatalogNo")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Color")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PageNo")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SizeTblNo")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CostumeFor")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VID")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VName")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize1")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize2")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize3")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize4")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost1")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost2")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost3")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost4")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price1")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price3")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price4")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AllowDuplicate")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize5")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize6")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MaxSize7")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost5")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost6")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cost7")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price5")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price6")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Price7")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Students", 0)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Class", 1)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CostumeAssign))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ClType = New System.Windows.Forms.Label()
        Me.ClLevel = New System.Windows.Forms.Label()
        Me.ClRoom = New System.Windows.Forms.Label()
        Me.ClDay = New System.Windows.Forms.Label()
        Me.ClStart = New System.Windows.Forms.Label()
        Me.ClEnd = New System.Windows.Forms.Label()
        Me.ClTeacher = New System.Windows.Forms.Label()
        Me.CostumeGrid = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CostumeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Costume = New DB_Costume()
        Me.ClRosterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB_Class = New DB_Class()
        Me.CostumeTableAdapter = New SolsaDex.DB_CostumeTableAdapters.CostumeTableAdapter()
        Me.ClRosterTableAdapter = New SolsaDex.DB_ClassTableAdapters.ClRosterTableAdapter()
        Me.StudentFrame = New System.Windows.Forms.GroupBox()
        Me.StudentList = New System.Windows.Forms.ListBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnAssignStudents = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.ReSize1 = New LarcomAndYoung.Windows.Forms.ReSize(Me.components)
        CType(Me.CostumeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostumeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Costume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StudentFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Class"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Level"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(144, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Room"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(192, 9)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Day"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(240, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Start"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(320, 9)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "End"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(400, 9)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Teacher"
        '
        'ClType
        '
        Me.ClType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClType.Location = New System.Drawing.Point(8, 24)
        Me.ClType.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClType.Name = "ClType"
        Me.ClType.Size = New System.Drawing.Size(80, 23)
        Me.ClType.TabIndex = 7
        Me.ClType.Text = "Class"
        Me.ClType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClLevel
        '
        Me.ClLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClLevel.Location = New System.Drawing.Point(96, 24)
        Me.ClLevel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClLevel.Name = "ClLevel"
        Me.ClLevel.Size = New System.Drawing.Size(40, 23)
        Me.ClLevel.TabIndex = 8
        Me.ClLevel.Text = "Lvl"
        Me.ClLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClRoom
        '
        Me.ClRoom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClRoom.Location = New System.Drawing.Point(144, 24)
        Me.ClRoom.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClRoom.Name = "ClRoom"
        Me.ClRoom.Size = New System.Drawing.Size(40, 23)
        Me.ClRoom.TabIndex = 9
        Me.ClRoom.Text = "Rom"
        Me.ClRoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClDay
        '
        Me.ClDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClDay.Location = New System.Drawing.Point(192, 24)
        Me.ClDay.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClDay.Name = "ClDay"
        Me.ClDay.Size = New System.Drawing.Size(40, 23)
        Me.ClDay.TabIndex = 10
        Me.ClDay.Text = "Day"
        Me.ClDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClStart
        '
        Me.ClStart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClStart.Location = New System.Drawing.Point(240, 24)
        Me.ClStart.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClStart.Name = "ClStart"
        Me.ClStart.Size = New System.Drawing.Size(72, 23)
        Me.ClStart.TabIndex = 11
        Me.ClStart.Text = "Start"
        Me.ClStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClEnd
        '
        Me.ClEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClEnd.Location = New System.Drawing.Point(320, 24)
        Me.ClEnd.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClEnd.Name = "ClEnd"
        Me.ClEnd.Size = New System.Drawing.Size(72, 23)
        Me.ClEnd.TabIndex = 12
        Me.ClEnd.Text = "End"
        Me.ClEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClTeacher
        '
        Me.ClTeacher.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ClTeacher.Location = New System.Drawing.Point(400, 24)
        Me.ClTeacher.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ClTeacher.Name = "ClTeacher"
        Me.ClTeacher.Size = New System.Drawing.Size(240, 23)
        Me.ClTeacher.TabIndex = 13
        Me.ClTeacher.Text = "Teacher"
        Me.ClTeacher.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CostumeGrid
        '
        Me.CostumeGrid.DataSource = Me.CostumeBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.CostumeGrid.DisplayLayout.Appearance = Appearance1
        Me.CostumeGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.Caption = "Costume Name"
        UltraGridColumn2.Header.VisiblePosition = 3
        UltraGridColumn2.Width = 200
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.Caption = "Catalog No"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 104
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 88
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.Header.VisiblePosition = 8
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.Header.VisiblePosition = 10
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn10.Header.Caption = "Vendor Name"
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 200
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn11.Header.VisiblePosition = 12
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn12.Header.VisiblePosition = 13
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn13.Header.VisiblePosition = 14
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn14.Header.VisiblePosition = 21
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn15.Header.VisiblePosition = 15
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn16.Header.VisiblePosition = 16
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn17.Header.VisiblePosition = 17
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn18.Header.VisiblePosition = 22
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn22.Header.VisiblePosition = 23
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.Header.VisiblePosition = 25
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 24
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 26
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 27
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 28
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 29
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 30
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 31
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 32
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 33
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance2.TextHAlignAsString = "Center"
        UltraGridColumn33.CellButtonAppearance = Appearance2
        Appearance3.TextHAlignAsString = "Center"
        UltraGridColumn33.Header.Appearance = Appearance3
        UltraGridColumn33.Header.Caption = "Assign To"
        UltraGridColumn33.Header.VisiblePosition = 9
        UltraGridColumn33.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn33.NullText = "Students"
        UltraGridColumn33.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn33.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn33.Width = 72
        UltraGridColumn34.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn34.CellButtonAppearance = Appearance4
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn34.Header.Appearance = Appearance5
        UltraGridColumn34.Header.Caption = "Assign To"
        UltraGridColumn34.Header.VisiblePosition = 11
        UltraGridColumn34.Nullable = Infragistics.Win.UltraWinGrid.Nullable.Null
        UltraGridColumn34.NullText = "Class"
        UltraGridColumn34.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn34.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn34.Width = 72
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34})
        UltraGridBand1.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        UltraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.CostumeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.CostumeGrid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeGrid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.True
        Me.CostumeGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeGrid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.CostumeGrid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CostumeGrid.DisplayLayout.GroupByBox.Hidden = True
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.CostumeGrid.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.CostumeGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.CostumeGrid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CostumeGrid.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.CostumeGrid.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.CostumeGrid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.CostumeGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.CostumeGrid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.CostumeGrid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.CostumeGrid.DisplayLayout.Override.CellAppearance = Appearance12
        Me.CostumeGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.CostumeGrid.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.CostumeGrid.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        Appearance14.TextHAlignAsString = "Left"
        Me.CostumeGrid.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.CostumeGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.CostumeGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.CostumeGrid.DisplayLayout.Override.RowAppearance = Appearance15
        Me.CostumeGrid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CostumeGrid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.CostumeGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.CostumeGrid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.CostumeGrid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.CostumeGrid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.CostumeGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CostumeGrid.Location = New System.Drawing.Point(8, 55)
        Me.CostumeGrid.Name = "CostumeGrid"
        Me.CostumeGrid.Size = New System.Drawing.Size(768, 201)
        Me.CostumeGrid.TabIndex = 15
        Me.CostumeGrid.Text = "Available Costumes"
        '
        'CostumeBindingSource
        '
        Me.CostumeBindingSource.DataMember = "Costume"
        Me.CostumeBindingSource.DataSource = Me.DB_Costume
        '
        'DB_Costume
        '
        Me.DB_Costume.DataSetName = "DB_Costume"
        Me.DB_Costume.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClRosterBindingSource
        '
        Me.ClRosterBindingSource.DataMember = "ClRoster"
        Me.ClRosterBindingSource.DataSource = Me.DB_Class
        '
        'DB_Class
        '
        Me.DB_Class.DataSetName = "DB_Class"
        Me.DB_Class.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CostumeTableAdapter
        '
        Me.CostumeTableAdapter.ClearBeforeFill = True
        '
        'ClRosterTableAdapter
        '
        Me.ClRosterTableAdapter.ClearBeforeFill = True
        '
        'StudentFrame
        '
        Me.StudentFrame.Controls.Add(Me.StudentList)
        Me.StudentFrame.Controls.Add(Me.btnCancel)
        Me.StudentFrame.Controls.Add(Me.btnAssignStudents)
        Me.StudentFrame.Location = New System.Drawing.Point(216, 55)
        Me.StudentFrame.Name = "StudentFrame"
        Me.StudentFrame.Size = New System.Drawing.Size(272, 201)
        Me.StudentFrame.TabIndex = 16
        Me.StudentFrame.TabStop = False
        Me.StudentFrame.Text = "GroupBox1"
        '
        'StudentList
        '
        Me.StudentList.DataSource = Me.ClRosterBindingSource
        Me.StudentList.DisplayMember = "StuName"
        Me.StudentList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentList.FormattingEnabled = True
        Me.StudentList.ItemHeight = 16
        Me.StudentList.Location = New System.Drawing.Point(8, 23)
        Me.StudentList.Name = "StudentList"
        Me.StudentList.ScrollAlwaysVisible = True
        Me.StudentList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.StudentList.Size = New System.Drawing.Size(255, 148)
        Me.StudentList.TabIndex = 3
        Me.StudentList.ValueMember = "StuID"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(200, 176)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 27)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnAssignStudents
        '
        Me.btnAssignStudents.Location = New System.Drawing.Point(8, 176)
        Me.btnAssignStudents.Name = "btnAssignStudents"
        Me.btnAssignStudents.Size = New System.Drawing.Size(195, 27)
        Me.btnAssignStudents.TabIndex = 1
        Me.btnAssignStudents.Text = "Assign to Selected Students"
        Me.btnAssignStudents.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(712, 23)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(56, 27)
        Me.btnExit.TabIndex = 17
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ReSize1
        '
        Me.ReSize1.About = Nothing
        Me.ReSize1.AutoCenterFormOnLoad = False
        Me.ReSize1.Enabled = True
        Me.ReSize1.HostContainer = Me
        Me.ReSize1.InitialHostContainerHeight = 262.0R
        Me.ReSize1.InitialHostContainerWidth = 784.0R
        Me.ReSize1.Tag = Nothing
        '
        'CostumeAssign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 262)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.StudentFrame)
        Me.Controls.Add(Me.CostumeGrid)
        Me.Controls.Add(Me.ClTeacher)
        Me.Controls.Add(Me.ClEnd)
        Me.Controls.Add(Me.ClStart)
        Me.Controls.Add(Me.ClDay)
        Me.Controls.Add(Me.ClRoom)
        Me.Controls.Add(Me.ClLevel)
        Me.Controls.Add(Me.ClType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "CostumeAssign"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Assign Costume to Class"
        CType(Me.CostumeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostumeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Costume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClRosterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB_Class, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StudentFrame.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB_Costume As SolsaDex.DB_Costume
    Friend WithEvents CostumeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CostumeTableAdapter As SolsaDex.DB_CostumeTableAdapters.CostumeTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ClType As System.Windows.Forms.Label
    Friend WithEvents ClLevel As System.Windows.Forms.Label
    Friend WithEvents ClRoom As System.Windows.Forms.Label
    Friend WithEvents ClDay As System.Windows.Forms.Label
    Friend WithEvents ClStart As System.Windows.Forms.Label
    Friend WithEvents ClEnd As System.Windows.Forms.Label
    Friend WithEvents ClTeacher As System.Windows.Forms.Label
    Friend WithEvents CostumeGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DB_Class As DB_Class
    Friend WithEvents ClRosterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClRosterTableAdapter As SolsaDex.DB_ClassTableAdapters.ClRosterTableAdapter
    Friend WithEvents StudentFrame As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnAssignStudents As System.Windows.Forms.Button
    Friend WithEvents StudentList As System.Windows.Forms.ListBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ReSize1 As LarcomAndYoung.Windows.Forms.ReSize
End Class

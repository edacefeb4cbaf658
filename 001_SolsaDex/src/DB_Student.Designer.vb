Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DB_Student"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DB_Student
    Inherits Global.System.Data.DataSet
    
    Private tableMailCode As MailCodeDataTable
    
    Private tableStuMail As StuMailDataTable
    
    Private tableStuSchool As StuSchoolDataTable
    
    Private tableStuDoctor As StuDoctorDataTable
    
    Private tableSkills As SkillsDataTable
    
    Private tableStuHistory As StuHistoryDataTable
    
    Private tableStuWait As StuWaitDataTable
    
    Private tableAcctStuFee As AcctStuFeeDataTable
    
    Private tableClassCard1 As ClassCard1DataTable
    
    Private tableClassCard2 As ClassCard2DataTable
    
    Private tableClRoster As ClRosterDataTable
    
    Private tablePOReport As POReportDataTable
    
    Private tableClAttend As ClAttendDataTable
    
    Private tableAccount As AccountDataTable
    
    Private tableStudent As StudentDataTable
    
    Private tableStuSkill As StuSkillDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MailCode")) Is Nothing) Then
                MyBase.Tables.Add(New MailCodeDataTable(ds.Tables("MailCode")))
            End If
            If (Not (ds.Tables("StuMail")) Is Nothing) Then
                MyBase.Tables.Add(New StuMailDataTable(ds.Tables("StuMail")))
            End If
            If (Not (ds.Tables("StuSchool")) Is Nothing) Then
                MyBase.Tables.Add(New StuSchoolDataTable(ds.Tables("StuSchool")))
            End If
            If (Not (ds.Tables("StuDoctor")) Is Nothing) Then
                MyBase.Tables.Add(New StuDoctorDataTable(ds.Tables("StuDoctor")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("StuHistory")) Is Nothing) Then
                MyBase.Tables.Add(New StuHistoryDataTable(ds.Tables("StuHistory")))
            End If
            If (Not (ds.Tables("StuWait")) Is Nothing) Then
                MyBase.Tables.Add(New StuWaitDataTable(ds.Tables("StuWait")))
            End If
            If (Not (ds.Tables("AcctStuFee")) Is Nothing) Then
                MyBase.Tables.Add(New AcctStuFeeDataTable(ds.Tables("AcctStuFee")))
            End If
            If (Not (ds.Tables("ClassCard1")) Is Nothing) Then
                MyBase.Tables.Add(New ClassCard1DataTable(ds.Tables("ClassCard1")))
            End If
            If (Not (ds.Tables("ClassCard2")) Is Nothing) Then
                MyBase.Tables.Add(New ClassCard2DataTable(ds.Tables("ClassCard2")))
            End If
            If (Not (ds.Tables("ClRoster")) Is Nothing) Then
                MyBase.Tables.Add(New ClRosterDataTable(ds.Tables("ClRoster")))
            End If
            If (Not (ds.Tables("POReport")) Is Nothing) Then
                MyBase.Tables.Add(New POReportDataTable(ds.Tables("POReport")))
            End If
            If (Not (ds.Tables("ClAttend")) Is Nothing) Then
                MyBase.Tables.Add(New ClAttendDataTable(ds.Tables("ClAttend")))
            End If
            If (Not (ds.Tables("Account")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDataTable(ds.Tables("Account")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("StuSkill")) Is Nothing) Then
                MyBase.Tables.Add(New StuSkillDataTable(ds.Tables("StuSkill")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MailCode() As MailCodeDataTable
        Get
            Return Me.tableMailCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuMail() As StuMailDataTable
        Get
            Return Me.tableStuMail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuSchool() As StuSchoolDataTable
        Get
            Return Me.tableStuSchool
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuDoctor() As StuDoctorDataTable
        Get
            Return Me.tableStuDoctor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Skills() As SkillsDataTable
        Get
            Return Me.tableSkills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuHistory() As StuHistoryDataTable
        Get
            Return Me.tableStuHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuWait() As StuWaitDataTable
        Get
            Return Me.tableStuWait
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcctStuFee() As AcctStuFeeDataTable
        Get
            Return Me.tableAcctStuFee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClassCard1() As ClassCard1DataTable
        Get
            Return Me.tableClassCard1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClassCard2() As ClassCard2DataTable
        Get
            Return Me.tableClassCard2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClRoster() As ClRosterDataTable
        Get
            Return Me.tableClRoster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POReport() As POReportDataTable
        Get
            Return Me.tablePOReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClAttend() As ClAttendDataTable
        Get
            Return Me.tableClAttend
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Account() As AccountDataTable
        Get
            Return Me.tableAccount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Student() As StudentDataTable
        Get
            Return Me.tableStudent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StuSkill() As StuSkillDataTable
        Get
            Return Me.tableStuSkill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_Student = CType(MyBase.Clone,DB_Student)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MailCode")) Is Nothing) Then
                MyBase.Tables.Add(New MailCodeDataTable(ds.Tables("MailCode")))
            End If
            If (Not (ds.Tables("StuMail")) Is Nothing) Then
                MyBase.Tables.Add(New StuMailDataTable(ds.Tables("StuMail")))
            End If
            If (Not (ds.Tables("StuSchool")) Is Nothing) Then
                MyBase.Tables.Add(New StuSchoolDataTable(ds.Tables("StuSchool")))
            End If
            If (Not (ds.Tables("StuDoctor")) Is Nothing) Then
                MyBase.Tables.Add(New StuDoctorDataTable(ds.Tables("StuDoctor")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("StuHistory")) Is Nothing) Then
                MyBase.Tables.Add(New StuHistoryDataTable(ds.Tables("StuHistory")))
            End If
            If (Not (ds.Tables("StuWait")) Is Nothing) Then
                MyBase.Tables.Add(New StuWaitDataTable(ds.Tables("StuWait")))
            End If
            If (Not (ds.Tables("AcctStuFee")) Is Nothing) Then
                MyBase.Tables.Add(New AcctStuFeeDataTable(ds.Tables("AcctStuFee")))
            End If
            If (Not (ds.Tables("ClassCard1")) Is Nothing) Then
                MyBase.Tables.Add(New ClassCard1DataTable(ds.Tables("ClassCard1")))
            End If
            If (Not (ds.Tables("ClassCard2")) Is Nothing) Then
                MyBase.Tables.Add(New ClassCard2DataTable(ds.Tables("ClassCard2")))
            End If
            If (Not (ds.Tables("ClRoster")) Is Nothing) Then
                MyBase.Tables.Add(New ClRosterDataTable(ds.Tables("ClRoster")))
            End If
            If (Not (ds.Tables("POReport")) Is Nothing) Then
                MyBase.Tables.Add(New POReportDataTable(ds.Tables("POReport")))
            End If
            If (Not (ds.Tables("ClAttend")) Is Nothing) Then
                MyBase.Tables.Add(New ClAttendDataTable(ds.Tables("ClAttend")))
            End If
            If (Not (ds.Tables("Account")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDataTable(ds.Tables("Account")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("StuSkill")) Is Nothing) Then
                MyBase.Tables.Add(New StuSkillDataTable(ds.Tables("StuSkill")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMailCode = CType(MyBase.Tables("MailCode"),MailCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailCode) Is Nothing) Then
                Me.tableMailCode.InitVars
            End If
        End If
        Me.tableStuMail = CType(MyBase.Tables("StuMail"),StuMailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuMail) Is Nothing) Then
                Me.tableStuMail.InitVars
            End If
        End If
        Me.tableStuSchool = CType(MyBase.Tables("StuSchool"),StuSchoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuSchool) Is Nothing) Then
                Me.tableStuSchool.InitVars
            End If
        End If
        Me.tableStuDoctor = CType(MyBase.Tables("StuDoctor"),StuDoctorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuDoctor) Is Nothing) Then
                Me.tableStuDoctor.InitVars
            End If
        End If
        Me.tableSkills = CType(MyBase.Tables("Skills"),SkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkills) Is Nothing) Then
                Me.tableSkills.InitVars
            End If
        End If
        Me.tableStuHistory = CType(MyBase.Tables("StuHistory"),StuHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuHistory) Is Nothing) Then
                Me.tableStuHistory.InitVars
            End If
        End If
        Me.tableStuWait = CType(MyBase.Tables("StuWait"),StuWaitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuWait) Is Nothing) Then
                Me.tableStuWait.InitVars
            End If
        End If
        Me.tableAcctStuFee = CType(MyBase.Tables("AcctStuFee"),AcctStuFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcctStuFee) Is Nothing) Then
                Me.tableAcctStuFee.InitVars
            End If
        End If
        Me.tableClassCard1 = CType(MyBase.Tables("ClassCard1"),ClassCard1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassCard1) Is Nothing) Then
                Me.tableClassCard1.InitVars
            End If
        End If
        Me.tableClassCard2 = CType(MyBase.Tables("ClassCard2"),ClassCard2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassCard2) Is Nothing) Then
                Me.tableClassCard2.InitVars
            End If
        End If
        Me.tableClRoster = CType(MyBase.Tables("ClRoster"),ClRosterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClRoster) Is Nothing) Then
                Me.tableClRoster.InitVars
            End If
        End If
        Me.tablePOReport = CType(MyBase.Tables("POReport"),POReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOReport) Is Nothing) Then
                Me.tablePOReport.InitVars
            End If
        End If
        Me.tableClAttend = CType(MyBase.Tables("ClAttend"),ClAttendDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClAttend) Is Nothing) Then
                Me.tableClAttend.InitVars
            End If
        End If
        Me.tableAccount = CType(MyBase.Tables("Account"),AccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccount) Is Nothing) Then
                Me.tableAccount.InitVars
            End If
        End If
        Me.tableStudent = CType(MyBase.Tables("Student"),StudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudent) Is Nothing) Then
                Me.tableStudent.InitVars
            End If
        End If
        Me.tableStuSkill = CType(MyBase.Tables("StuSkill"),StuSkillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuSkill) Is Nothing) Then
                Me.tableStuSkill.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DB_Student"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_Student.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMailCode = New MailCodeDataTable()
        MyBase.Tables.Add(Me.tableMailCode)
        Me.tableStuMail = New StuMailDataTable()
        MyBase.Tables.Add(Me.tableStuMail)
        Me.tableStuSchool = New StuSchoolDataTable()
        MyBase.Tables.Add(Me.tableStuSchool)
        Me.tableStuDoctor = New StuDoctorDataTable()
        MyBase.Tables.Add(Me.tableStuDoctor)
        Me.tableSkills = New SkillsDataTable()
        MyBase.Tables.Add(Me.tableSkills)
        Me.tableStuHistory = New StuHistoryDataTable()
        MyBase.Tables.Add(Me.tableStuHistory)
        Me.tableStuWait = New StuWaitDataTable()
        MyBase.Tables.Add(Me.tableStuWait)
        Me.tableAcctStuFee = New AcctStuFeeDataTable()
        MyBase.Tables.Add(Me.tableAcctStuFee)
        Me.tableClassCard1 = New ClassCard1DataTable()
        MyBase.Tables.Add(Me.tableClassCard1)
        Me.tableClassCard2 = New ClassCard2DataTable()
        MyBase.Tables.Add(Me.tableClassCard2)
        Me.tableClRoster = New ClRosterDataTable()
        MyBase.Tables.Add(Me.tableClRoster)
        Me.tablePOReport = New POReportDataTable()
        MyBase.Tables.Add(Me.tablePOReport)
        Me.tableClAttend = New ClAttendDataTable()
        MyBase.Tables.Add(Me.tableClAttend)
        Me.tableAccount = New AccountDataTable()
        MyBase.Tables.Add(Me.tableAccount)
        Me.tableStudent = New StudentDataTable()
        MyBase.Tables.Add(Me.tableStudent)
        Me.tableStuSkill = New StuSkillDataTable()
        MyBase.Tables.Add(Me.tableStuSkill)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMailCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuMail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuSchool() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuDoctor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuWait() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcctStuFee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClassCard1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClassCard2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClRoster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePOReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClAttend() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuSkill() As Boolean
        Return false
    End Function
    
End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DB_Setup"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DB_Setup
    Inherits Global.System.Data.DataSet
    
    Private tableAcctAlert As AcctAlertDataTable
    
    Private tableAcctBilling As AcctBillingDataTable
    
    Private tableAcctSource As AcctSourceDataTable
    
    Private tableAcctStuFee As AcctStuFeeDataTable
    
    Private tableChgCode As ChgCodeDataTable
    
    Private tableClRoom As ClRoomDataTable
    
    Private tableMailCode As MailCodeDataTable
    
    Private tableSkills As SkillsDataTable
    
    Private tableStuDoctor As StuDoctorDataTable
    
    Private tableStuSchool As StuSchoolDataTable
    
    Private tableTuitionClass As TuitionClassDataTable
    
    Private tableTuitionTime As TuitionTimeDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableStudent As StudentDataTable
    
    Private tableSchool As SchoolDataTable
    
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
            If (Not (ds.Tables("AcctAlert")) Is Nothing) Then
                MyBase.Tables.Add(New AcctAlertDataTable(ds.Tables("AcctAlert")))
            End If
            If (Not (ds.Tables("AcctBilling")) Is Nothing) Then
                MyBase.Tables.Add(New AcctBillingDataTable(ds.Tables("AcctBilling")))
            End If
            If (Not (ds.Tables("AcctSource")) Is Nothing) Then
                MyBase.Tables.Add(New AcctSourceDataTable(ds.Tables("AcctSource")))
            End If
            If (Not (ds.Tables("AcctStuFee")) Is Nothing) Then
                MyBase.Tables.Add(New AcctStuFeeDataTable(ds.Tables("AcctStuFee")))
            End If
            If (Not (ds.Tables("ChgCode")) Is Nothing) Then
                MyBase.Tables.Add(New ChgCodeDataTable(ds.Tables("ChgCode")))
            End If
            If (Not (ds.Tables("ClRoom")) Is Nothing) Then
                MyBase.Tables.Add(New ClRoomDataTable(ds.Tables("ClRoom")))
            End If
            If (Not (ds.Tables("MailCode")) Is Nothing) Then
                MyBase.Tables.Add(New MailCodeDataTable(ds.Tables("MailCode")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("StuDoctor")) Is Nothing) Then
                MyBase.Tables.Add(New StuDoctorDataTable(ds.Tables("StuDoctor")))
            End If
            If (Not (ds.Tables("StuSchool")) Is Nothing) Then
                MyBase.Tables.Add(New StuSchoolDataTable(ds.Tables("StuSchool")))
            End If
            If (Not (ds.Tables("TuitionClass")) Is Nothing) Then
                MyBase.Tables.Add(New TuitionClassDataTable(ds.Tables("TuitionClass")))
            End If
            If (Not (ds.Tables("TuitionTime")) Is Nothing) Then
                MyBase.Tables.Add(New TuitionTimeDataTable(ds.Tables("TuitionTime")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("School")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolDataTable(ds.Tables("School")))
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
    Public ReadOnly Property AcctAlert() As AcctAlertDataTable
        Get
            Return Me.tableAcctAlert
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcctBilling() As AcctBillingDataTable
        Get
            Return Me.tableAcctBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AcctSource() As AcctSourceDataTable
        Get
            Return Me.tableAcctSource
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
    Public ReadOnly Property ChgCode() As ChgCodeDataTable
        Get
            Return Me.tableChgCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClRoom() As ClRoomDataTable
        Get
            Return Me.tableClRoom
        End Get
    End Property
    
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
    Public ReadOnly Property Skills() As SkillsDataTable
        Get
            Return Me.tableSkills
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
    Public ReadOnly Property StuSchool() As StuSchoolDataTable
        Get
            Return Me.tableStuSchool
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TuitionClass() As TuitionClassDataTable
        Get
            Return Me.tableTuitionClass
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TuitionTime() As TuitionTimeDataTable
        Get
            Return Me.tableTuitionTime
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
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
    Public ReadOnly Property School() As SchoolDataTable
        Get
            Return Me.tableSchool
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
        Dim cln As DB_Setup = CType(MyBase.Clone,DB_Setup)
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
            If (Not (ds.Tables("AcctAlert")) Is Nothing) Then
                MyBase.Tables.Add(New AcctAlertDataTable(ds.Tables("AcctAlert")))
            End If
            If (Not (ds.Tables("AcctBilling")) Is Nothing) Then
                MyBase.Tables.Add(New AcctBillingDataTable(ds.Tables("AcctBilling")))
            End If
            If (Not (ds.Tables("AcctSource")) Is Nothing) Then
                MyBase.Tables.Add(New AcctSourceDataTable(ds.Tables("AcctSource")))
            End If
            If (Not (ds.Tables("AcctStuFee")) Is Nothing) Then
                MyBase.Tables.Add(New AcctStuFeeDataTable(ds.Tables("AcctStuFee")))
            End If
            If (Not (ds.Tables("ChgCode")) Is Nothing) Then
                MyBase.Tables.Add(New ChgCodeDataTable(ds.Tables("ChgCode")))
            End If
            If (Not (ds.Tables("ClRoom")) Is Nothing) Then
                MyBase.Tables.Add(New ClRoomDataTable(ds.Tables("ClRoom")))
            End If
            If (Not (ds.Tables("MailCode")) Is Nothing) Then
                MyBase.Tables.Add(New MailCodeDataTable(ds.Tables("MailCode")))
            End If
            If (Not (ds.Tables("Skills")) Is Nothing) Then
                MyBase.Tables.Add(New SkillsDataTable(ds.Tables("Skills")))
            End If
            If (Not (ds.Tables("StuDoctor")) Is Nothing) Then
                MyBase.Tables.Add(New StuDoctorDataTable(ds.Tables("StuDoctor")))
            End If
            If (Not (ds.Tables("StuSchool")) Is Nothing) Then
                MyBase.Tables.Add(New StuSchoolDataTable(ds.Tables("StuSchool")))
            End If
            If (Not (ds.Tables("TuitionClass")) Is Nothing) Then
                MyBase.Tables.Add(New TuitionClassDataTable(ds.Tables("TuitionClass")))
            End If
            If (Not (ds.Tables("TuitionTime")) Is Nothing) Then
                MyBase.Tables.Add(New TuitionTimeDataTable(ds.Tables("TuitionTime")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Student")) Is Nothing) Then
                MyBase.Tables.Add(New StudentDataTable(ds.Tables("Student")))
            End If
            If (Not (ds.Tables("School")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolDataTable(ds.Tables("School")))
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
        Me.tableAcctAlert = CType(MyBase.Tables("AcctAlert"),AcctAlertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcctAlert) Is Nothing) Then
                Me.tableAcctAlert.InitVars
            End If
        End If
        Me.tableAcctBilling = CType(MyBase.Tables("AcctBilling"),AcctBillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcctBilling) Is Nothing) Then
                Me.tableAcctBilling.InitVars
            End If
        End If
        Me.tableAcctSource = CType(MyBase.Tables("AcctSource"),AcctSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcctSource) Is Nothing) Then
                Me.tableAcctSource.InitVars
            End If
        End If
        Me.tableAcctStuFee = CType(MyBase.Tables("AcctStuFee"),AcctStuFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAcctStuFee) Is Nothing) Then
                Me.tableAcctStuFee.InitVars
            End If
        End If
        Me.tableChgCode = CType(MyBase.Tables("ChgCode"),ChgCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChgCode) Is Nothing) Then
                Me.tableChgCode.InitVars
            End If
        End If
        Me.tableClRoom = CType(MyBase.Tables("ClRoom"),ClRoomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClRoom) Is Nothing) Then
                Me.tableClRoom.InitVars
            End If
        End If
        Me.tableMailCode = CType(MyBase.Tables("MailCode"),MailCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailCode) Is Nothing) Then
                Me.tableMailCode.InitVars
            End If
        End If
        Me.tableSkills = CType(MyBase.Tables("Skills"),SkillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSkills) Is Nothing) Then
                Me.tableSkills.InitVars
            End If
        End If
        Me.tableStuDoctor = CType(MyBase.Tables("StuDoctor"),StuDoctorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuDoctor) Is Nothing) Then
                Me.tableStuDoctor.InitVars
            End If
        End If
        Me.tableStuSchool = CType(MyBase.Tables("StuSchool"),StuSchoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStuSchool) Is Nothing) Then
                Me.tableStuSchool.InitVars
            End If
        End If
        Me.tableTuitionClass = CType(MyBase.Tables("TuitionClass"),TuitionClassDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTuitionClass) Is Nothing) Then
                Me.tableTuitionClass.InitVars
            End If
        End If
        Me.tableTuitionTime = CType(MyBase.Tables("TuitionTime"),TuitionTimeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTuitionTime) Is Nothing) Then
                Me.tableTuitionTime.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableStudent = CType(MyBase.Tables("Student"),StudentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStudent) Is Nothing) Then
                Me.tableStudent.InitVars
            End If
        End If
        Me.tableSchool = CType(MyBase.Tables("School"),SchoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchool) Is Nothing) Then
                Me.tableSchool.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DB_Setup"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_Setup.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcctAlert = New AcctAlertDataTable()
        MyBase.Tables.Add(Me.tableAcctAlert)
        Me.tableAcctBilling = New AcctBillingDataTable()
        MyBase.Tables.Add(Me.tableAcctBilling)
        Me.tableAcctSource = New AcctSourceDataTable()
        MyBase.Tables.Add(Me.tableAcctSource)
        Me.tableAcctStuFee = New AcctStuFeeDataTable()
        MyBase.Tables.Add(Me.tableAcctStuFee)
        Me.tableChgCode = New ChgCodeDataTable()
        MyBase.Tables.Add(Me.tableChgCode)
        Me.tableClRoom = New ClRoomDataTable()
        MyBase.Tables.Add(Me.tableClRoom)
        Me.tableMailCode = New MailCodeDataTable()
        MyBase.Tables.Add(Me.tableMailCode)
        Me.tableSkills = New SkillsDataTable()
        MyBase.Tables.Add(Me.tableSkills)
        Me.tableStuDoctor = New StuDoctorDataTable()
        MyBase.Tables.Add(Me.tableStuDoctor)
        Me.tableStuSchool = New StuSchoolDataTable()
        MyBase.Tables.Add(Me.tableStuSchool)
        Me.tableTuitionClass = New TuitionClassDataTable()
        MyBase.Tables.Add(Me.tableTuitionClass)
        Me.tableTuitionTime = New TuitionTimeDataTable()
        MyBase.Tables.Add(Me.tableTuitionTime)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableStudent = New StudentDataTable()
        MyBase.Tables.Add(Me.tableStudent)
        Me.tableSchool = New SchoolDataTable()
        MyBase.Tables.Add(Me.tableSchool)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcctAlert() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcctBilling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcctSource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAcctStuFee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeChgCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClRoom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMailCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSkills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuDoctor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStuSchool() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTuitionClass() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTuitionTime() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStudent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSchool() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class

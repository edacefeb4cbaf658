'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DB_ApplyPaymentCostume
    Inherits Global.System.Data.DataSet
    
    Private tablePOReport As POReportDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POReport() As POReportDataTable
        Get
            Return Me.tablePOReport
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_ApplyPaymentCostume = CType(MyBase.Clone,DB_ApplyPaymentCostume)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tablePOReport = CType(MyBase.Tables("POReport"),POReportDataTable)
        If (Not (Me.tablePOReport) Is Nothing) Then
            Me.tablePOReport.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DB_ApplyPaymentCostume"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_ApplyPaymentCostume.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePOReport = New POReportDataTable()
        MyBase.Tables.Add(Me.tablePOReport)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub POReportRowChangeEventHandler(ByVal sender As Object, ByVal e As POReportRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class POReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of POReportRow)
        
        Private columnVName As Global.System.Data.DataColumn
        
        Private columnCostID As Global.System.Data.DataColumn
        
        Private columnCostumeName As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnStuID As Global.System.Data.DataColumn
        
        Private columnStudentName As Global.System.Data.DataColumn
        
        Private columnClID As Global.System.Data.DataColumn
        
        Private columnClassName As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "POReport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As POReportRow
            Get
                Return CType(Me.Rows(index),POReportRow)
            End Get
        End Property
        
        Public Event POReportRowChanging As POReportRowChangeEventHandler
        
        Public Event POReportRowChanged As POReportRowChangeEventHandler
        
        Public Event POReportRowDeleting As POReportRowChangeEventHandler
        
        Public Event POReportRowDeleted As POReportRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POReportDataTable = CType(MyBase.Clone,POReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POReportDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnVName = MyBase.Columns("VName")
            Me.columnCostID = MyBase.Columns("CostID")
            Me.columnCostumeName = MyBase.Columns("CostumeName")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnStuID = MyBase.Columns("StuID")
            Me.columnStudentName = MyBase.Columns("StudentName")
            Me.columnClID = MyBase.Columns("ClID")
            Me.columnClassName = MyBase.Columns("ClassName")
            Me.columnPaid = MyBase.Columns("Paid")
        End Sub
        
        Private Sub InitClass()
            Me.columnVName = New Global.System.Data.DataColumn("VName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVName)
            Me.columnCostID = New Global.System.Data.DataColumn("CostID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostID)
            Me.columnCostumeName = New Global.System.Data.DataColumn("CostumeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostumeName)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnStuID = New Global.System.Data.DataColumn("StuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStuID)
            Me.columnStudentName = New Global.System.Data.DataColumn("StudentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentName)
            Me.columnClID = New Global.System.Data.DataColumn("ClID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClID)
            Me.columnClassName = New Global.System.Data.DataColumn("ClassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassName)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POReportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POReportRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.POReportRowChangedEvent) Is Nothing) Then
                RaiseEvent POReportRowChanged(Me, New POReportRowChangeEvent(CType(e.Row,POReportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.POReportRowChangingEvent) Is Nothing) Then
                RaiseEvent POReportRowChanging(Me, New POReportRowChangeEvent(CType(e.Row,POReportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.POReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent POReportRowDeleted(Me, New POReportRowChangeEvent(CType(e.Row,POReportRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.POReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent POReportRowDeleting(Me, New POReportRowChangeEvent(CType(e.Row,POReportRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POReportRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class POReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As POReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As POReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As POReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

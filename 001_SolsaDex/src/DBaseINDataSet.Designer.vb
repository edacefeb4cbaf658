'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DBaseINDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableInvCategory As InvCategoryDataTable
    
    Private tableInvColor As InvColorDataTable
    
    Private tableInvDepartment As InvDepartmentDataTable
    
    Private tableInventory As InventoryDataTable
    
    Private tableInvReceipt As InvReceiptDataTable
    
    Private tableInvSize As InvSizeDataTable
    
    Private tableInvStyle As InvStyleDataTable
    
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
    Public ReadOnly Property InvCategory() As InvCategoryDataTable
        Get
            Return Me.tableInvCategory
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvColor() As InvColorDataTable
        Get
            Return Me.tableInvColor
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvDepartment() As InvDepartmentDataTable
        Get
            Return Me.tableInvDepartment
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvReceipt() As InvReceiptDataTable
        Get
            Return Me.tableInvReceipt
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvSize() As InvSizeDataTable
        Get
            Return Me.tableInvSize
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvStyle() As InvStyleDataTable
        Get
            Return Me.tableInvStyle
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DBaseINDataSet = CType(MyBase.Clone,DBaseINDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableInvCategory = CType(MyBase.Tables("InvCategory"),InvCategoryDataTable)
        If (Not (Me.tableInvCategory) Is Nothing) Then
            Me.tableInvCategory.InitVars
        End If
        Me.tableInvColor = CType(MyBase.Tables("InvColor"),InvColorDataTable)
        If (Not (Me.tableInvColor) Is Nothing) Then
            Me.tableInvColor.InitVars
        End If
        Me.tableInvDepartment = CType(MyBase.Tables("InvDepartment"),InvDepartmentDataTable)
        If (Not (Me.tableInvDepartment) Is Nothing) Then
            Me.tableInvDepartment.InitVars
        End If
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (Not (Me.tableInventory) Is Nothing) Then
            Me.tableInventory.InitVars
        End If
        Me.tableInvReceipt = CType(MyBase.Tables("InvReceipt"),InvReceiptDataTable)
        If (Not (Me.tableInvReceipt) Is Nothing) Then
            Me.tableInvReceipt.InitVars
        End If
        Me.tableInvSize = CType(MyBase.Tables("InvSize"),InvSizeDataTable)
        If (Not (Me.tableInvSize) Is Nothing) Then
            Me.tableInvSize.InitVars
        End If
        Me.tableInvStyle = CType(MyBase.Tables("InvStyle"),InvStyleDataTable)
        If (Not (Me.tableInvStyle) Is Nothing) Then
            Me.tableInvStyle.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DBaseINDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBaseINDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInvCategory = New InvCategoryDataTable()
        MyBase.Tables.Add(Me.tableInvCategory)
        Me.tableInvColor = New InvColorDataTable()
        MyBase.Tables.Add(Me.tableInvColor)
        Me.tableInvDepartment = New InvDepartmentDataTable()
        MyBase.Tables.Add(Me.tableInvDepartment)
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableInvReceipt = New InvReceiptDataTable()
        MyBase.Tables.Add(Me.tableInvReceipt)
        Me.tableInvSize = New InvSizeDataTable()
        MyBase.Tables.Add(Me.tableInvSize)
        Me.tableInvStyle = New InvStyleDataTable()
        MyBase.Tables.Add(Me.tableInvStyle)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub InvCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InvCategoryRowChangeEvent)
    
    Public Delegate Sub InvColorRowChangeEventHandler(ByVal sender As Object, ByVal e As InvColorRowChangeEvent)
    
    Public Delegate Sub InvDepartmentRowChangeEventHandler(ByVal sender As Object, ByVal e As InvDepartmentRowChangeEvent)
    
    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)
    
    Public Delegate Sub InvReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As InvReceiptRowChangeEvent)
    
    Public Delegate Sub InvSizeRowChangeEventHandler(ByVal sender As Object, ByVal e As InvSizeRowChangeEvent)
    
    Public Delegate Sub InvStyleRowChangeEventHandler(ByVal sender As Object, ByVal e As InvStyleRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvCategoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvCategoryRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvCategory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
            End Get
        End Property
        
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvCategoryRow
            Get
                Return CType(Me.Rows(index),InvCategoryRow)
            End Get
        End Property
        
        Public Event InvCategoryRowChanging As InvCategoryRowChangeEventHandler
        
        Public Event InvCategoryRowChanged As InvCategoryRowChangeEventHandler
        
        Public Event InvCategoryRowDeleting As InvCategoryRowChangeEventHandler
        
        Public Event InvCategoryRowDeleted As InvCategoryRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvCategoryDataTable = CType(MyBase.Clone,InvCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvCategoryDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvCategoryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvCategoryRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvCategoryRowChangedEvent) Is Nothing) Then
                RaiseEvent InvCategoryRowChanged(Me, New InvCategoryRowChangeEvent(CType(e.Row,InvCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvCategoryRowChangingEvent) Is Nothing) Then
                RaiseEvent InvCategoryRowChanging(Me, New InvCategoryRowChangeEvent(CType(e.Row,InvCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvCategoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvCategoryRowDeleted(Me, New InvCategoryRowChangeEvent(CType(e.Row,InvCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvCategoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvCategoryRowDeleting(Me, New InvCategoryRowChangeEvent(CType(e.Row,InvCategoryRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvColorDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvColorRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvColor"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvColorRow
            Get
                Return CType(Me.Rows(index),InvColorRow)
            End Get
        End Property
        
        Public Event InvColorRowChanging As InvColorRowChangeEventHandler
        
        Public Event InvColorRowChanged As InvColorRowChangeEventHandler
        
        Public Event InvColorRowDeleting As InvColorRowChangeEventHandler
        
        Public Event InvColorRowDeleted As InvColorRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvColorDataTable = CType(MyBase.Clone,InvColorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvColorDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnColor = MyBase.Columns("Color")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvColorRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvColorRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvColorRowChangedEvent) Is Nothing) Then
                RaiseEvent InvColorRowChanged(Me, New InvColorRowChangeEvent(CType(e.Row,InvColorRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvColorRowChangingEvent) Is Nothing) Then
                RaiseEvent InvColorRowChanging(Me, New InvColorRowChangeEvent(CType(e.Row,InvColorRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvColorRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvColorRowDeleted(Me, New InvColorRowChangeEvent(CType(e.Row,InvColorRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvColorRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvColorRowDeleting(Me, New InvColorRowChangeEvent(CType(e.Row,InvColorRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvDepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvDepartmentRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnInvGLNo As Global.System.Data.DataColumn
        
        Private columnCostGLNo As Global.System.Data.DataColumn
        
        Private columnSalesGLNo As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvDepartment"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvDepartmentRow
            Get
                Return CType(Me.Rows(index),InvDepartmentRow)
            End Get
        End Property
        
        Public Event InvDepartmentRowChanging As InvDepartmentRowChangeEventHandler
        
        Public Event InvDepartmentRowChanged As InvDepartmentRowChangeEventHandler
        
        Public Event InvDepartmentRowDeleting As InvDepartmentRowChangeEventHandler
        
        Public Event InvDepartmentRowDeleted As InvDepartmentRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvDepartmentDataTable = CType(MyBase.Clone,InvDepartmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvDepartmentDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnInvGLNo = MyBase.Columns("InvGLNo")
            Me.columnCostGLNo = MyBase.Columns("CostGLNo")
            Me.columnSalesGLNo = MyBase.Columns("SalesGLNo")
            Me.columnTax = MyBase.Columns("Tax")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnInvGLNo = New Global.System.Data.DataColumn("InvGLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvGLNo)
            Me.columnCostGLNo = New Global.System.Data.DataColumn("CostGLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostGLNo)
            Me.columnSalesGLNo = New Global.System.Data.DataColumn("SalesGLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesGLNo)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvDepartmentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvDepartmentRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvDepartmentRowChangedEvent) Is Nothing) Then
                RaiseEvent InvDepartmentRowChanged(Me, New InvDepartmentRowChangeEvent(CType(e.Row,InvDepartmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvDepartmentRowChangingEvent) Is Nothing) Then
                RaiseEvent InvDepartmentRowChanging(Me, New InvDepartmentRowChangeEvent(CType(e.Row,InvDepartmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvDepartmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvDepartmentRowDeleted(Me, New InvDepartmentRowChangeEvent(CType(e.Row,InvDepartmentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvDepartmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvDepartmentRowDeleting(Me, New InvDepartmentRowChangeEvent(CType(e.Row,InvDepartmentRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InventoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnInvID As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnProdCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnOnHand As Global.System.Data.DataColumn
        
        Private columnMinQty As Global.System.Data.DataColumn
        
        Private columnOrderQty As Global.System.Data.DataColumn
        
        Private columnAvgCost As Global.System.Data.DataColumn
        
        Private columnListPrice As Global.System.Data.DataColumn
        
        Private columnSalePrice As Global.System.Data.DataColumn
        
        Private columnTotalSold As Global.System.Data.DataColumn
        
        Private columnTotalRec As Global.System.Data.DataColumn
        
        Private columnOnSale As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnLastSold As Global.System.Data.DataColumn
        
        Private columnLastRec As Global.System.Data.DataColumn
        
        Private columnLabels As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Inventory"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InventoryRow
            Get
                Return CType(Me.Rows(index),InventoryRow)
            End Get
        End Property
        
        Public Event InventoryRowChanging As InventoryRowChangeEventHandler
        
        Public Event InventoryRowChanged As InventoryRowChangeEventHandler
        
        Public Event InventoryRowDeleting As InventoryRowChangeEventHandler
        
        Public Event InventoryRowDeleted As InventoryRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventoryDataTable = CType(MyBase.Clone,InventoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventoryDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnInvID = MyBase.Columns("InvID")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnProdCode = MyBase.Columns("ProdCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnStyle = MyBase.Columns("Style")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnOnHand = MyBase.Columns("OnHand")
            Me.columnMinQty = MyBase.Columns("MinQty")
            Me.columnOrderQty = MyBase.Columns("OrderQty")
            Me.columnAvgCost = MyBase.Columns("AvgCost")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnSalePrice = MyBase.Columns("SalePrice")
            Me.columnTotalSold = MyBase.Columns("TotalSold")
            Me.columnTotalRec = MyBase.Columns("TotalRec")
            Me.columnOnSale = MyBase.Columns("OnSale")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnLastSold = MyBase.Columns("LastSold")
            Me.columnLastRec = MyBase.Columns("LastRec")
            Me.columnLabels = MyBase.Columns("Labels")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnInvID = New Global.System.Data.DataColumn("InvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvID)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnProdCode = New Global.System.Data.DataColumn("ProdCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnStyle = New Global.System.Data.DataColumn("Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyle)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnOnHand = New Global.System.Data.DataColumn("OnHand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnHand)
            Me.columnMinQty = New Global.System.Data.DataColumn("MinQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinQty)
            Me.columnOrderQty = New Global.System.Data.DataColumn("OrderQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderQty)
            Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgCost)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnSalePrice = New Global.System.Data.DataColumn("SalePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalePrice)
            Me.columnTotalSold = New Global.System.Data.DataColumn("TotalSold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSold)
            Me.columnTotalRec = New Global.System.Data.DataColumn("TotalRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRec)
            Me.columnOnSale = New Global.System.Data.DataColumn("OnSale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnSale)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnLastSold = New Global.System.Data.DataColumn("LastSold", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSold)
            Me.columnLastRec = New Global.System.Data.DataColumn("LastRec", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRec)
            Me.columnLabels = New Global.System.Data.DataColumn("Labels", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabels)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventoryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventoryRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InventoryRowChangedEvent) Is Nothing) Then
                RaiseEvent InventoryRowChanged(Me, New InventoryRowChangeEvent(CType(e.Row,InventoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InventoryRowChangingEvent) Is Nothing) Then
                RaiseEvent InventoryRowChanging(Me, New InventoryRowChangeEvent(CType(e.Row,InventoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InventoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent InventoryRowDeleted(Me, New InventoryRowChangeEvent(CType(e.Row,InventoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InventoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent InventoryRowDeleting(Me, New InventoryRowChangeEvent(CType(e.Row,InventoryRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvReceiptDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvReceiptRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnInvID As Global.System.Data.DataColumn
        
        Private columnRType As Global.System.Data.DataColumn
        
        Private columnRDate As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnUnitCost As Global.System.Data.DataColumn
        
        Private columnUnitPrice As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvReceipt"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvReceiptRow
            Get
                Return CType(Me.Rows(index),InvReceiptRow)
            End Get
        End Property
        
        Public Event InvReceiptRowChanging As InvReceiptRowChangeEventHandler
        
        Public Event InvReceiptRowChanged As InvReceiptRowChangeEventHandler
        
        Public Event InvReceiptRowDeleting As InvReceiptRowChangeEventHandler
        
        Public Event InvReceiptRowDeleted As InvReceiptRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvReceiptDataTable = CType(MyBase.Clone,InvReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvReceiptDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnInvID = MyBase.Columns("InvID")
            Me.columnRType = MyBase.Columns("RType")
            Me.columnRDate = MyBase.Columns("RDate")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnUnitCost = MyBase.Columns("UnitCost")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnInvID = New Global.System.Data.DataColumn("InvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvID)
            Me.columnRType = New Global.System.Data.DataColumn("RType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRType)
            Me.columnRDate = New Global.System.Data.DataColumn("RDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRDate)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnUnitCost = New Global.System.Data.DataColumn("UnitCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitCost)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvReceiptRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvReceiptRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvReceiptRowChangedEvent) Is Nothing) Then
                RaiseEvent InvReceiptRowChanged(Me, New InvReceiptRowChangeEvent(CType(e.Row,InvReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvReceiptRowChangingEvent) Is Nothing) Then
                RaiseEvent InvReceiptRowChanging(Me, New InvReceiptRowChangeEvent(CType(e.Row,InvReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvReceiptRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvReceiptRowDeleted(Me, New InvReceiptRowChangeEvent(CType(e.Row,InvReceiptRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvReceiptRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvReceiptRowDeleting(Me, New InvReceiptRowChangeEvent(CType(e.Row,InvReceiptRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvSizeDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvSizeRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvSize"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvSizeRow
            Get
                Return CType(Me.Rows(index),InvSizeRow)
            End Get
        End Property
        
        Public Event InvSizeRowChanging As InvSizeRowChangeEventHandler
        
        Public Event InvSizeRowChanged As InvSizeRowChangeEventHandler
        
        Public Event InvSizeRowDeleting As InvSizeRowChangeEventHandler
        
        Public Event InvSizeRowDeleted As InvSizeRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvSizeDataTable = CType(MyBase.Clone,InvSizeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvSizeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnSize = MyBase.Columns("Size")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvSizeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvSizeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvSizeRowChangedEvent) Is Nothing) Then
                RaiseEvent InvSizeRowChanged(Me, New InvSizeRowChangeEvent(CType(e.Row,InvSizeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvSizeRowChangingEvent) Is Nothing) Then
                RaiseEvent InvSizeRowChanging(Me, New InvSizeRowChangeEvent(CType(e.Row,InvSizeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvSizeRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvSizeRowDeleted(Me, New InvSizeRowChangeEvent(CType(e.Row,InvSizeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvSizeRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvSizeRowDeleting(Me, New InvSizeRowChangeEvent(CType(e.Row,InvSizeRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InvStyleDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvStyleRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvStyle"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvStyleRow
            Get
                Return CType(Me.Rows(index),InvStyleRow)
            End Get
        End Property
        
        Public Event InvStyleRowChanging As InvStyleRowChangeEventHandler
        
        Public Event InvStyleRowChanged As InvStyleRowChangeEventHandler
        
        Public Event InvStyleRowDeleting As InvStyleRowChangeEventHandler
        
        Public Event InvStyleRowDeleted As InvStyleRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvStyleDataTable = CType(MyBase.Clone,InvStyleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvStyleDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnStyle = MyBase.Columns("Style")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnStyle = New Global.System.Data.DataColumn("Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyle)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvStyleRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvStyleRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvStyleRowChangedEvent) Is Nothing) Then
                RaiseEvent InvStyleRowChanged(Me, New InvStyleRowChangeEvent(CType(e.Row,InvStyleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvStyleRowChangingEvent) Is Nothing) Then
                RaiseEvent InvStyleRowChanging(Me, New InvStyleRowChangeEvent(CType(e.Row,InvStyleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvStyleRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvStyleRowDeleted(Me, New InvStyleRowChangeEvent(CType(e.Row,InvStyleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvStyleRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvStyleRowDeleting(Me, New InvStyleRowChangeEvent(CType(e.Row,InvStyleRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvCategoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvCategory As InvCategoryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvCategory = CType(Me.Table,InvCategoryDataTable)
        End Sub
        
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvCategory.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'InvCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvCategory.SchIDColumn) = value
            End Set
        End Property
        
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvCategory.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'InvCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvCategory.CategoryColumn) = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvCategory.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'InvCategory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvCategory.DescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvColorRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvDepartmentRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InventoryRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvReceiptRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvSizeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InvStyleRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvCategoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvCategoryRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvColorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvColorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvColorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvColorRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvDepartmentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvDepartmentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvDepartmentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvDepartmentRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InventoryRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvReceiptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvReceiptRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvSizeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvSizeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvSizeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvSizeRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class InvStyleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InvStyleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As InvStyleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InvStyleRow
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

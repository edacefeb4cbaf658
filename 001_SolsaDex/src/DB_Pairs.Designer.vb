'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DB_Pairs
    Inherits Global.System.Data.DataSet
    
    Private tableChgPairs As ChgPairsDataTable
    
    Private tablePmtPairs As PmtPairsDataTable
    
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
    Public ReadOnly Property ChgPairs() As ChgPairsDataTable
        Get
            Return Me.tableChgPairs
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PmtPairs() As PmtPairsDataTable
        Get
            Return Me.tablePmtPairs
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_Pairs = CType(MyBase.Clone,DB_Pairs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableChgPairs = CType(MyBase.Tables("ChgPairs"),ChgPairsDataTable)
        If (Not (Me.tableChgPairs) Is Nothing) Then
            Me.tableChgPairs.InitVars
        End If
        Me.tablePmtPairs = CType(MyBase.Tables("PmtPairs"),PmtPairsDataTable)
        If (Not (Me.tablePmtPairs) Is Nothing) Then
            Me.tablePmtPairs.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DB_Pairs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_Pairs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChgPairs = New ChgPairsDataTable()
        MyBase.Tables.Add(Me.tableChgPairs)
        Me.tablePmtPairs = New PmtPairsDataTable()
        MyBase.Tables.Add(Me.tablePmtPairs)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub ChgPairsRowChangeEventHandler(ByVal sender As Object, ByVal e As ChgPairsRowChangeEvent)
    
    Public Delegate Sub PmtPairsRowChangeEventHandler(ByVal sender As Object, ByVal e As PmtPairsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChgPairsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChgPairsRow)
        
        Private columnPDate As Global.System.Data.DataColumn
        
        Private columnTType As Global.System.Data.DataColumn
        
        Private columnTDesc As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTID As Global.System.Data.DataColumn
        
        Private columnPAmt As Global.System.Data.DataColumn
        
        Private columnSTax As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ChgPairs"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChgPairsRow
            Get
                Return CType(Me.Rows(index),ChgPairsRow)
            End Get
        End Property
        
        Public Event ChgPairsRowChanging As ChgPairsRowChangeEventHandler
        
        Public Event ChgPairsRowChanged As ChgPairsRowChangeEventHandler
        
        Public Event ChgPairsRowDeleting As ChgPairsRowChangeEventHandler
        
        Public Event ChgPairsRowDeleted As ChgPairsRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChgPairsDataTable = CType(MyBase.Clone,ChgPairsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChgPairsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPDate = MyBase.Columns("PDate")
            Me.columnTType = MyBase.Columns("TType")
            Me.columnTDesc = MyBase.Columns("TDesc")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTID = MyBase.Columns("TID")
            Me.columnPAmt = MyBase.Columns("PAmt")
            Me.columnSTax = MyBase.Columns("STax")
            Me.columnAcctID = MyBase.Columns("AcctID")
        End Sub
        
        Private Sub InitClass()
            Me.columnPDate = New Global.System.Data.DataColumn("PDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDate)
            Me.columnTType = New Global.System.Data.DataColumn("TType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTType)
            Me.columnTDesc = New Global.System.Data.DataColumn("TDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDesc)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTID = New Global.System.Data.DataColumn("TID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTID)
            Me.columnPAmt = New Global.System.Data.DataColumn("PAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAmt)
            Me.columnSTax = New Global.System.Data.DataColumn("STax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTax)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChgPairsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChgPairsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChgPairsRowChangedEvent) Is Nothing) Then
                RaiseEvent ChgPairsRowChanged(Me, New ChgPairsRowChangeEvent(CType(e.Row,ChgPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChgPairsRowChangingEvent) Is Nothing) Then
                RaiseEvent ChgPairsRowChanging(Me, New ChgPairsRowChangeEvent(CType(e.Row,ChgPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChgPairsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChgPairsRowDeleted(Me, New ChgPairsRowChangeEvent(CType(e.Row,ChgPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChgPairsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChgPairsRowDeleting(Me, New ChgPairsRowChangeEvent(CType(e.Row,ChgPairsRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PmtPairsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PmtPairsRow)
        
        Private columnPDate As Global.System.Data.DataColumn
        
        Private columnTType As Global.System.Data.DataColumn
        
        Private columnTDesc As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTID As Global.System.Data.DataColumn
        
        Private columnPAmt As Global.System.Data.DataColumn
        
        Private columnSTax As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PmtPairs"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PmtPairsRow
            Get
                Return CType(Me.Rows(index),PmtPairsRow)
            End Get
        End Property
        
        Public Event PmtPairsRowChanging As PmtPairsRowChangeEventHandler
        
        Public Event PmtPairsRowChanged As PmtPairsRowChangeEventHandler
        
        Public Event PmtPairsRowDeleting As PmtPairsRowChangeEventHandler
        
        Public Event PmtPairsRowDeleted As PmtPairsRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PmtPairsDataTable = CType(MyBase.Clone,PmtPairsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PmtPairsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPDate = MyBase.Columns("PDate")
            Me.columnTType = MyBase.Columns("TType")
            Me.columnTDesc = MyBase.Columns("TDesc")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTID = MyBase.Columns("TID")
            Me.columnPAmt = MyBase.Columns("PAmt")
            Me.columnSTax = MyBase.Columns("STax")
            Me.columnAcctID = MyBase.Columns("AcctID")
        End Sub
        
        Private Sub InitClass()
            Me.columnPDate = New Global.System.Data.DataColumn("PDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDate)
            Me.columnTType = New Global.System.Data.DataColumn("TType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTType)
            Me.columnTDesc = New Global.System.Data.DataColumn("TDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDesc)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTID = New Global.System.Data.DataColumn("TID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTID)
            Me.columnPAmt = New Global.System.Data.DataColumn("PAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAmt)
            Me.columnSTax = New Global.System.Data.DataColumn("STax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTax)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PmtPairsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PmtPairsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PmtPairsRowChangedEvent) Is Nothing) Then
                RaiseEvent PmtPairsRowChanged(Me, New PmtPairsRowChangeEvent(CType(e.Row,PmtPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PmtPairsRowChangingEvent) Is Nothing) Then
                RaiseEvent PmtPairsRowChanging(Me, New PmtPairsRowChangeEvent(CType(e.Row,PmtPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PmtPairsRowDeletedEvent) Is Nothing) Then
                RaiseEvent PmtPairsRowDeleted(Me, New PmtPairsRowChangeEvent(CType(e.Row,PmtPairsRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PmtPairsRowDeletingEvent) Is Nothing) Then
                RaiseEvent PmtPairsRowDeleting(Me, New PmtPairsRowChangeEvent(CType(e.Row,PmtPairsRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChgPairsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PmtPairsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ChgPairsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ChgPairsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ChgPairsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ChgPairsRow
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
    Public Class PmtPairsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PmtPairsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PmtPairsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PmtPairsRow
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

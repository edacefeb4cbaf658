'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DB_POS
    Inherits Global.System.Data.DataSet
    
    Private tablePConfig As PConfigDataTable
    
    Private tablePInvHdr As PInvHdrDataTable
    
    Private tablePInvLines As PInvLinesDataTable
    
    Private tablePInvList As PInvListDataTable
    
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
    Public ReadOnly Property PConfig() As PConfigDataTable
        Get
            Return Me.tablePConfig
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PInvHdr() As PInvHdrDataTable
        Get
            Return Me.tablePInvHdr
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PInvLines() As PInvLinesDataTable
        Get
            Return Me.tablePInvLines
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PInvList() As PInvListDataTable
        Get
            Return Me.tablePInvList
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_POS = CType(MyBase.Clone,DB_POS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tablePConfig = CType(MyBase.Tables("PConfig"),PConfigDataTable)
        If (Not (Me.tablePConfig) Is Nothing) Then
            Me.tablePConfig.InitVars
        End If
        Me.tablePInvHdr = CType(MyBase.Tables("PInvHdr"),PInvHdrDataTable)
        If (Not (Me.tablePInvHdr) Is Nothing) Then
            Me.tablePInvHdr.InitVars
        End If
        Me.tablePInvLines = CType(MyBase.Tables("PInvLines"),PInvLinesDataTable)
        If (Not (Me.tablePInvLines) Is Nothing) Then
            Me.tablePInvLines.InitVars
        End If
        Me.tablePInvList = CType(MyBase.Tables("PInvList"),PInvListDataTable)
        If (Not (Me.tablePInvList) Is Nothing) Then
            Me.tablePInvList.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DB_POS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_POS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePConfig = New PConfigDataTable()
        MyBase.Tables.Add(Me.tablePConfig)
        Me.tablePInvHdr = New PInvHdrDataTable()
        MyBase.Tables.Add(Me.tablePInvHdr)
        Me.tablePInvLines = New PInvLinesDataTable()
        MyBase.Tables.Add(Me.tablePInvLines)
        Me.tablePInvList = New PInvListDataTable()
        MyBase.Tables.Add(Me.tablePInvList)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub PConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As PConfigRowChangeEvent)
    
    Public Delegate Sub PInvHdrRowChangeEventHandler(ByVal sender As Object, ByVal e As PInvHdrRowChangeEvent)
    
    Public Delegate Sub PInvLinesRowChangeEventHandler(ByVal sender As Object, ByVal e As PInvLinesRowChangeEvent)
    
    Public Delegate Sub PInvListRowChangeEventHandler(ByVal sender As Object, ByVal e As PInvListRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of PConfigRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnRec40Col As Global.System.Data.DataColumn
        
        Private columnRecHeader As Global.System.Data.DataColumn
        
        Private columnRecFooter As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnApplyChange As Global.System.Data.DataColumn
        
        Private columnDiscType As Global.System.Data.DataColumn
        
        Private columnDiscAmt As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PConfig"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PConfigRow
            Get
                Return CType(Me.Rows(index),PConfigRow)
            End Get
        End Property
        
        Public Event PConfigRowChanging As PConfigRowChangeEventHandler
        
        Public Event PConfigRowChanged As PConfigRowChangeEventHandler
        
        Public Event PConfigRowDeleting As PConfigRowChangeEventHandler
        
        Public Event PConfigRowDeleted As PConfigRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PConfigDataTable = CType(MyBase.Clone,PConfigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PConfigDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnRec40Col = MyBase.Columns("Rec40Col")
            Me.columnRecHeader = MyBase.Columns("RecHeader")
            Me.columnRecFooter = MyBase.Columns("RecFooter")
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnApplyChange = MyBase.Columns("ApplyChange")
            Me.columnDiscType = MyBase.Columns("DiscType")
            Me.columnDiscAmt = MyBase.Columns("DiscAmt")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnRec40Col = New Global.System.Data.DataColumn("Rec40Col", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec40Col)
            Me.columnRecHeader = New Global.System.Data.DataColumn("RecHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecHeader)
            Me.columnRecFooter = New Global.System.Data.DataColumn("RecFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecFooter)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnApplyChange = New Global.System.Data.DataColumn("ApplyChange", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyChange)
            Me.columnDiscType = New Global.System.Data.DataColumn("DiscType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscType)
            Me.columnDiscAmt = New Global.System.Data.DataColumn("DiscAmt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscAmt)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PConfigRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PConfigRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PConfigRowChangedEvent) Is Nothing) Then
                RaiseEvent PConfigRowChanged(Me, New PConfigRowChangeEvent(CType(e.Row,PConfigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PConfigRowChangingEvent) Is Nothing) Then
                RaiseEvent PConfigRowChanging(Me, New PConfigRowChangeEvent(CType(e.Row,PConfigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PConfigRowDeletedEvent) Is Nothing) Then
                RaiseEvent PConfigRowDeleted(Me, New PConfigRowChangeEvent(CType(e.Row,PConfigRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PConfigRowDeletingEvent) Is Nothing) Then
                RaiseEvent PConfigRowDeleting(Me, New PConfigRowChangeEvent(CType(e.Row,PConfigRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PInvHdrDataTable
        Inherits Global.System.Data.TypedTableBase(Of PInvHdrRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnChgID As Global.System.Data.DataColumn
        
        Private columnPmtID As Global.System.Data.DataColumn
        
        Private columnPmtTotal As Global.System.Data.DataColumn
        
        Private columnInvTotal As Global.System.Data.DataColumn
        
        Private columnST1 As Global.System.Data.DataColumn
        
        Private columnST2 As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnChange As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PInvHdr"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PInvHdrRow
            Get
                Return CType(Me.Rows(index),PInvHdrRow)
            End Get
        End Property
        
        Public Event PInvHdrRowChanging As PInvHdrRowChangeEventHandler
        
        Public Event PInvHdrRowChanged As PInvHdrRowChangeEventHandler
        
        Public Event PInvHdrRowDeleting As PInvHdrRowChangeEventHandler
        
        Public Event PInvHdrRowDeleted As PInvHdrRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PInvHdrDataTable = CType(MyBase.Clone,PInvHdrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PInvHdrDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnChgID = MyBase.Columns("ChgID")
            Me.columnPmtID = MyBase.Columns("PmtID")
            Me.columnPmtTotal = MyBase.Columns("PmtTotal")
            Me.columnInvTotal = MyBase.Columns("InvTotal")
            Me.columnST1 = MyBase.Columns("ST1")
            Me.columnST2 = MyBase.Columns("ST2")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnChgID = New Global.System.Data.DataColumn("ChgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgID)
            Me.columnPmtID = New Global.System.Data.DataColumn("PmtID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPmtID)
            Me.columnPmtTotal = New Global.System.Data.DataColumn("PmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPmtTotal)
            Me.columnInvTotal = New Global.System.Data.DataColumn("InvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvTotal)
            Me.columnST1 = New Global.System.Data.DataColumn("ST1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1)
            Me.columnST2 = New Global.System.Data.DataColumn("ST2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnChange = New Global.System.Data.DataColumn("Change", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChange)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PInvHdrRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PInvHdrRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PInvHdrRowChangedEvent) Is Nothing) Then
                RaiseEvent PInvHdrRowChanged(Me, New PInvHdrRowChangeEvent(CType(e.Row,PInvHdrRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PInvHdrRowChangingEvent) Is Nothing) Then
                RaiseEvent PInvHdrRowChanging(Me, New PInvHdrRowChangeEvent(CType(e.Row,PInvHdrRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PInvHdrRowDeletedEvent) Is Nothing) Then
                RaiseEvent PInvHdrRowDeleted(Me, New PInvHdrRowChangeEvent(CType(e.Row,PInvHdrRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PInvHdrRowDeletingEvent) Is Nothing) Then
                RaiseEvent PInvHdrRowDeleting(Me, New PInvHdrRowChangeEvent(CType(e.Row,PInvHdrRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PInvLinesDataTable
        Inherits Global.System.Data.TypedTableBase(Of PInvLinesRow)
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Private columnInvLineNo As Global.System.Data.DataColumn
        
        Private columnInvID As Global.System.Data.DataColumn
        
        Private columnProdCode As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnST1 As Global.System.Data.DataColumn
        
        Private columnST2 As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PInvLines"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PInvLinesRow
            Get
                Return CType(Me.Rows(index),PInvLinesRow)
            End Get
        End Property
        
        Public Event PInvLinesRowChanging As PInvLinesRowChangeEventHandler
        
        Public Event PInvLinesRowChanged As PInvLinesRowChangeEventHandler
        
        Public Event PInvLinesRowDeleting As PInvLinesRowChangeEventHandler
        
        Public Event PInvLinesRowDeleted As PInvLinesRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PInvLinesDataTable = CType(MyBase.Clone,PInvLinesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PInvLinesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnInvLineNo = MyBase.Columns("InvLineNo")
            Me.columnInvID = MyBase.Columns("InvID")
            Me.columnProdCode = MyBase.Columns("ProdCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnST1 = MyBase.Columns("ST1")
            Me.columnST2 = MyBase.Columns("ST2")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSchID = MyBase.Columns("SchID")
        End Sub
        
        Private Sub InitClass()
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnInvLineNo = New Global.System.Data.DataColumn("InvLineNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvLineNo)
            Me.columnInvID = New Global.System.Data.DataColumn("InvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvID)
            Me.columnProdCode = New Global.System.Data.DataColumn("ProdCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnST1 = New Global.System.Data.DataColumn("ST1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1)
            Me.columnST2 = New Global.System.Data.DataColumn("ST2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PInvLinesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PInvLinesRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PInvLinesRowChangedEvent) Is Nothing) Then
                RaiseEvent PInvLinesRowChanged(Me, New PInvLinesRowChangeEvent(CType(e.Row,PInvLinesRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PInvLinesRowChangingEvent) Is Nothing) Then
                RaiseEvent PInvLinesRowChanging(Me, New PInvLinesRowChangeEvent(CType(e.Row,PInvLinesRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PInvLinesRowDeletedEvent) Is Nothing) Then
                RaiseEvent PInvLinesRowDeleted(Me, New PInvLinesRowChangeEvent(CType(e.Row,PInvLinesRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PInvLinesRowDeletingEvent) Is Nothing) Then
                RaiseEvent PInvLinesRowDeleting(Me, New PInvLinesRowChangeEvent(CType(e.Row,PInvLinesRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PInvListDataTable
        Inherits Global.System.Data.TypedTableBase(Of PInvListRow)
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnAcctName As Global.System.Data.DataColumn
        
        Private columnInvDate As Global.System.Data.DataColumn
        
        Private columnInvTotal As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PInvList"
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PInvListRow
            Get
                Return CType(Me.Rows(index),PInvListRow)
            End Get
        End Property
        
        Public Event PInvListRowChanging As PInvListRowChangeEventHandler
        
        Public Event PInvListRowChanged As PInvListRowChangeEventHandler
        
        Public Event PInvListRowDeleting As PInvListRowChangeEventHandler
        
        Public Event PInvListRowDeleted As PInvListRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PInvListDataTable = CType(MyBase.Clone,PInvListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PInvListDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnAcctName = MyBase.Columns("AcctName")
            Me.columnInvDate = MyBase.Columns("InvDate")
            Me.columnInvTotal = MyBase.Columns("InvTotal")
            Me.columnAcctID = MyBase.Columns("AcctID")
        End Sub
        
        Private Sub InitClass()
            Me.columnInvoiceID = New Global.System.Data.DataColumn("InvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceID)
            Me.columnAcctName = New Global.System.Data.DataColumn("AcctName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctName)
            Me.columnInvDate = New Global.System.Data.DataColumn("InvDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvDate)
            Me.columnInvTotal = New Global.System.Data.DataColumn("InvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvTotal)
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PInvListRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PInvListRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PInvListRowChangedEvent) Is Nothing) Then
                RaiseEvent PInvListRowChanged(Me, New PInvListRowChangeEvent(CType(e.Row,PInvListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PInvListRowChangingEvent) Is Nothing) Then
                RaiseEvent PInvListRowChanging(Me, New PInvListRowChangeEvent(CType(e.Row,PInvListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PInvListRowDeletedEvent) Is Nothing) Then
                RaiseEvent PInvListRowDeleted(Me, New PInvListRowChangeEvent(CType(e.Row,PInvListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PInvListRowDeletingEvent) Is Nothing) Then
                RaiseEvent PInvListRowDeleting(Me, New PInvListRowChangeEvent(CType(e.Row,PInvListRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PConfigRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PInvHdrRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PInvLinesRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PInvListRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PConfigRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PConfigRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PConfigRow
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
    Public Class PInvHdrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PInvHdrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PInvHdrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PInvHdrRow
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
    Public Class PInvLinesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PInvLinesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PInvLinesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PInvLinesRow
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
    Public Class PInvListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PInvListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PInvListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PInvListRow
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

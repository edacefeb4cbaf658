'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DB_ChgCode
    Inherits Global.System.Data.DataSet
    
    Private tableChgCode As ChgCodeDataTable
    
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
    Public ReadOnly Property ChgCode() As ChgCodeDataTable
        Get
            Return Me.tableChgCode
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_ChgCode = CType(MyBase.Clone,DB_ChgCode)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableChgCode = CType(MyBase.Tables("ChgCode"),ChgCodeDataTable)
        If (Not (Me.tableChgCode) Is Nothing) Then
            Me.tableChgCode.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DB_ChgCode"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_ChgCode.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChgCode = New ChgCodeDataTable()
        MyBase.Tables.Add(Me.tableChgCode)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub ChgCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As ChgCodeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ChgCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChgCodeRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnChgID As Global.System.Data.DataColumn
        
        Private columnGLNo As Global.System.Data.DataColumn
        
        Private columnChgDesc As Global.System.Data.DataColumn
        
        Private columnKind As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ChgCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
            End Get
        End Property
        
        Public ReadOnly Property ChgIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChgID
            End Get
        End Property
        
        Public ReadOnly Property GLNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLNo
            End Get
        End Property
        
        Public ReadOnly Property ChgDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChgDesc
            End Get
        End Property
        
        Public ReadOnly Property KindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKind
            End Get
        End Property
        
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChgCodeRow
            Get
                Return CType(Me.Rows(index),ChgCodeRow)
            End Get
        End Property
        
        Public Event ChgCodeRowChanging As ChgCodeRowChangeEventHandler
        
        Public Event ChgCodeRowChanged As ChgCodeRowChangeEventHandler
        
        Public Event ChgCodeRowDeleting As ChgCodeRowChangeEventHandler
        
        Public Event ChgCodeRowDeleted As ChgCodeRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ChgCodeDataTable = CType(MyBase.Clone,ChgCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ChgCodeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnChgID = MyBase.Columns("ChgID")
            Me.columnGLNo = MyBase.Columns("GLNo")
            Me.columnChgDesc = MyBase.Columns("ChgDesc")
            Me.columnKind = MyBase.Columns("Kind")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnTax = MyBase.Columns("Tax")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnChgID = New Global.System.Data.DataColumn("ChgID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgID)
            Me.columnGLNo = New Global.System.Data.DataColumn("GLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLNo)
            Me.columnChgDesc = New Global.System.Data.DataColumn("ChgDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgDesc)
            Me.columnKind = New Global.System.Data.DataColumn("Kind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKind)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChgCodeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChgCodeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ChgCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent ChgCodeRowChanged(Me, New ChgCodeRowChangeEvent(CType(e.Row,ChgCodeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ChgCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent ChgCodeRowChanging(Me, New ChgCodeRowChangeEvent(CType(e.Row,ChgCodeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ChgCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent ChgCodeRowDeleted(Me, New ChgCodeRowChangeEvent(CType(e.Row,ChgCodeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ChgCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent ChgCodeRowDeleting(Me, New ChgCodeRowChangeEvent(CType(e.Row,ChgCodeRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChgCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableChgCode As ChgCodeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChgCode = CType(Me.Table,ChgCodeDataTable)
        End Sub
        
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.SchIDColumn) = value
            End Set
        End Property
        
        Public Property ChgID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.ChgIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgID' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.ChgIDColumn) = value
            End Set
        End Property
        
        Public Property GLNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.GLNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLNo' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.GLNoColumn) = value
            End Set
        End Property
        
        Public Property ChgDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.ChgDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgDesc' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.ChgDescColumn) = value
            End Set
        End Property
        
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.KindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kind' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.KindColumn) = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.AmountColumn) = value
            End Set
        End Property
        
        Public Property Tax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChgCode.TaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChgCode.TaxColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ChgCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ChgCodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ChgCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ChgCodeRow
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

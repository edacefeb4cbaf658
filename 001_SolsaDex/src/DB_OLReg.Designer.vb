'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DB_OLReg
    Inherits Global.System.Data.DataSet
    
    Private tableAcctBilling As AcctBillingDataTable
    
    Private tableOLRegistration As OLRegistrationDataTable
    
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
    Public ReadOnly Property AcctBilling() As AcctBillingDataTable
        Get
            Return Me.tableAcctBilling
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OLRegistration() As OLRegistrationDataTable
        Get
            Return Me.tableOLRegistration
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB_OLReg = CType(MyBase.Clone,DB_OLReg)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableAcctBilling = CType(MyBase.Tables("AcctBilling"),AcctBillingDataTable)
        If (Not (Me.tableAcctBilling) Is Nothing) Then
            Me.tableAcctBilling.InitVars
        End If
        Me.tableOLRegistration = CType(MyBase.Tables("OLRegistration"),OLRegistrationDataTable)
        If (Not (Me.tableOLRegistration) Is Nothing) Then
            Me.tableOLRegistration.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DB_OLReg"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB_OLReg.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAcctBilling = New AcctBillingDataTable()
        MyBase.Tables.Add(Me.tableAcctBilling)
        Me.tableOLRegistration = New OLRegistrationDataTable()
        MyBase.Tables.Add(Me.tableOLRegistration)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub AcctBillingRowChangeEventHandler(ByVal sender As Object, ByVal e As AcctBillingRowChangeEvent)
    
    Public Delegate Sub OLRegistrationRowChangeEventHandler(ByVal sender As Object, ByVal e As OLRegistrationRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AcctBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcctBillingRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnCycleNo As Global.System.Data.DataColumn
        
        Private columnMultiply As Global.System.Data.DataColumn
        
        Private columnDiscType As Global.System.Data.DataColumn
        
        Private columnDiscAmount As Global.System.Data.DataColumn
        
        Private columnCycleName As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AcctBilling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
            End Get
        End Property
        
        Public ReadOnly Property CycleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycleNo
            End Get
        End Property
        
        Public ReadOnly Property MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiply
            End Get
        End Property
        
        Public ReadOnly Property DiscTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscType
            End Get
        End Property
        
        Public ReadOnly Property DiscAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscAmount
            End Get
        End Property
        
        Public ReadOnly Property CycleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCycleName
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcctBillingRow
            Get
                Return CType(Me.Rows(index),AcctBillingRow)
            End Get
        End Property
        
        Public Event AcctBillingRowChanging As AcctBillingRowChangeEventHandler
        
        Public Event AcctBillingRowChanged As AcctBillingRowChangeEventHandler
        
        Public Event AcctBillingRowDeleting As AcctBillingRowChangeEventHandler
        
        Public Event AcctBillingRowDeleted As AcctBillingRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcctBillingDataTable = CType(MyBase.Clone,AcctBillingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcctBillingDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnCycleNo = MyBase.Columns("CycleNo")
            Me.columnMultiply = MyBase.Columns("Multiply")
            Me.columnDiscType = MyBase.Columns("DiscType")
            Me.columnDiscAmount = MyBase.Columns("DiscAmount")
            Me.columnCycleName = MyBase.Columns("CycleName")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnCycleNo = New Global.System.Data.DataColumn("CycleNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycleNo)
            Me.columnMultiply = New Global.System.Data.DataColumn("Multiply", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiply)
            Me.columnDiscType = New Global.System.Data.DataColumn("DiscType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscType)
            Me.columnDiscAmount = New Global.System.Data.DataColumn("DiscAmount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscAmount)
            Me.columnCycleName = New Global.System.Data.DataColumn("CycleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCycleName)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcctBillingRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcctBillingRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcctBillingRowChangedEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowChanged(Me, New AcctBillingRowChangeEvent(CType(e.Row,AcctBillingRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcctBillingRowChangingEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowChanging(Me, New AcctBillingRowChangeEvent(CType(e.Row,AcctBillingRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcctBillingRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowDeleted(Me, New AcctBillingRowChangeEvent(CType(e.Row,AcctBillingRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcctBillingRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowDeleting(Me, New AcctBillingRowChangeEvent(CType(e.Row,AcctBillingRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OLRegistrationDataTable
        Inherits Global.System.Data.TypedTableBase(Of OLRegistrationRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnFileName As Global.System.Data.DataColumn
        
        Private columnPmtReqd As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnVISA As Global.System.Data.DataColumn
        
        Private columnAMEX As Global.System.Data.DataColumn
        
        Private columnDISCOVER As Global.System.Data.DataColumn
        
        Private columnCustNote As Global.System.Data.DataColumn
        
        Private columnPTerms1 As Global.System.Data.DataColumn
        
        Private columnPTerms2 As Global.System.Data.DataColumn
        
        Private columnPTerms3 As Global.System.Data.DataColumn
        
        Private columnPTerms4 As Global.System.Data.DataColumn
        
        Private columnPTerms5 As Global.System.Data.DataColumn
        
        Private columnPTerms6 As Global.System.Data.DataColumn
        
        Private columnPTerms7 As Global.System.Data.DataColumn
        
        Private columnPTerms8 As Global.System.Data.DataColumn
        
        Private columnPTerms9 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OLRegistration"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
            End Get
        End Property
        
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        Public ReadOnly Property PmtReqdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPmtReqd
            End Get
        End Property
        
        Public ReadOnly Property MCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC
            End Get
        End Property
        
        Public ReadOnly Property VISAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISA
            End Get
        End Property
        
        Public ReadOnly Property AMEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMEX
            End Get
        End Property
        
        Public ReadOnly Property DISCOVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOVER
            End Get
        End Property
        
        Public ReadOnly Property CustNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustNote
            End Get
        End Property
        
        Public ReadOnly Property PTerms1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms1
            End Get
        End Property
        
        Public ReadOnly Property PTerms2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms2
            End Get
        End Property
        
        Public ReadOnly Property PTerms3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms3
            End Get
        End Property
        
        Public ReadOnly Property PTerms4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms4
            End Get
        End Property
        
        Public ReadOnly Property PTerms5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms5
            End Get
        End Property
        
        Public ReadOnly Property PTerms6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms6
            End Get
        End Property
        
        Public ReadOnly Property PTerms7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms7
            End Get
        End Property
        
        Public ReadOnly Property PTerms8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms8
            End Get
        End Property
        
        Public ReadOnly Property PTerms9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTerms9
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As OLRegistrationRow
            Get
                Return CType(Me.Rows(index),OLRegistrationRow)
            End Get
        End Property
        
        Public Event OLRegistrationRowChanging As OLRegistrationRowChangeEventHandler
        
        Public Event OLRegistrationRowChanged As OLRegistrationRowChangeEventHandler
        
        Public Event OLRegistrationRowDeleting As OLRegistrationRowChangeEventHandler
        
        Public Event OLRegistrationRowDeleted As OLRegistrationRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OLRegistrationDataTable = CType(MyBase.Clone,OLRegistrationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OLRegistrationDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnPmtReqd = MyBase.Columns("PmtReqd")
            Me.columnMC = MyBase.Columns("MC")
            Me.columnVISA = MyBase.Columns("VISA")
            Me.columnAMEX = MyBase.Columns("AMEX")
            Me.columnDISCOVER = MyBase.Columns("DISCOVER")
            Me.columnCustNote = MyBase.Columns("CustNote")
            Me.columnPTerms1 = MyBase.Columns("PTerms1")
            Me.columnPTerms2 = MyBase.Columns("PTerms2")
            Me.columnPTerms3 = MyBase.Columns("PTerms3")
            Me.columnPTerms4 = MyBase.Columns("PTerms4")
            Me.columnPTerms5 = MyBase.Columns("PTerms5")
            Me.columnPTerms6 = MyBase.Columns("PTerms6")
            Me.columnPTerms7 = MyBase.Columns("PTerms7")
            Me.columnPTerms8 = MyBase.Columns("PTerms8")
            Me.columnPTerms9 = MyBase.Columns("PTerms9")
        End Sub
        
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnPmtReqd = New Global.System.Data.DataColumn("PmtReqd", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPmtReqd)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnVISA = New Global.System.Data.DataColumn("VISA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISA)
            Me.columnAMEX = New Global.System.Data.DataColumn("AMEX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMEX)
            Me.columnDISCOVER = New Global.System.Data.DataColumn("DISCOVER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOVER)
            Me.columnCustNote = New Global.System.Data.DataColumn("CustNote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustNote)
            Me.columnPTerms1 = New Global.System.Data.DataColumn("PTerms1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms1)
            Me.columnPTerms2 = New Global.System.Data.DataColumn("PTerms2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms2)
            Me.columnPTerms3 = New Global.System.Data.DataColumn("PTerms3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms3)
            Me.columnPTerms4 = New Global.System.Data.DataColumn("PTerms4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms4)
            Me.columnPTerms5 = New Global.System.Data.DataColumn("PTerms5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms5)
            Me.columnPTerms6 = New Global.System.Data.DataColumn("PTerms6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms6)
            Me.columnPTerms7 = New Global.System.Data.DataColumn("PTerms7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms7)
            Me.columnPTerms8 = New Global.System.Data.DataColumn("PTerms8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms8)
            Me.columnPTerms9 = New Global.System.Data.DataColumn("PTerms9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTerms9)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OLRegistrationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OLRegistrationRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OLRegistrationRowChangedEvent) Is Nothing) Then
                RaiseEvent OLRegistrationRowChanged(Me, New OLRegistrationRowChangeEvent(CType(e.Row,OLRegistrationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OLRegistrationRowChangingEvent) Is Nothing) Then
                RaiseEvent OLRegistrationRowChanging(Me, New OLRegistrationRowChangeEvent(CType(e.Row,OLRegistrationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OLRegistrationRowDeletedEvent) Is Nothing) Then
                RaiseEvent OLRegistrationRowDeleted(Me, New OLRegistrationRowChangeEvent(CType(e.Row,OLRegistrationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OLRegistrationRowDeletingEvent) Is Nothing) Then
                RaiseEvent OLRegistrationRowDeleting(Me, New OLRegistrationRowChangeEvent(CType(e.Row,OLRegistrationRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcctBillingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcctBilling As AcctBillingDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcctBilling = CType(Me.Table,AcctBillingDataTable)
        End Sub
        
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.SchIDColumn) = value
            End Set
        End Property
        
        Public Property CycleNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.CycleNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CycleNo' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.CycleNoColumn) = value
            End Set
        End Property
        
        Public Property Multiply() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.MultiplyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Multiply' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.MultiplyColumn) = value
            End Set
        End Property
        
        Public Property DiscType() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.DiscTypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscType' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.DiscTypeColumn) = value
            End Set
        End Property
        
        Public Property DiscAmount() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.DiscAmountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscAmount' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.DiscAmountColumn) = value
            End Set
        End Property
        
        Public Property CycleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcctBilling.CycleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CycleName' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctBilling.CycleNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OLRegistrationRow
        Inherits Global.System.Data.DataRow
        
        Private tableOLRegistration As OLRegistrationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOLRegistration = CType(Me.Table,OLRegistrationDataTable)
        End Sub
        
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.SchIDColumn) = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.FileNameColumn) = value
            End Set
        End Property
        
        Public Property PmtReqd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PmtReqdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PmtReqd' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PmtReqdColumn) = value
            End Set
        End Property
        
        Public Property MC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.MCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.MCColumn) = value
            End Set
        End Property
        
        Public Property VISA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.VISAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VISA' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.VISAColumn) = value
            End Set
        End Property
        
        Public Property AMEX() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.AMEXColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMEX' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.AMEXColumn) = value
            End Set
        End Property
        
        Public Property DISCOVER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.DISCOVERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOVER' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.DISCOVERColumn) = value
            End Set
        End Property
        
        Public Property CustNote() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.CustNoteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNote' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.CustNoteColumn) = value
            End Set
        End Property
        
        Public Property PTerms1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms1' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms1Column) = value
            End Set
        End Property
        
        Public Property PTerms2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms2' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms2Column) = value
            End Set
        End Property
        
        Public Property PTerms3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms3' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms3Column) = value
            End Set
        End Property
        
        Public Property PTerms4() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms4' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms4Column) = value
            End Set
        End Property
        
        Public Property PTerms5() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms5' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms5Column) = value
            End Set
        End Property
        
        Public Property PTerms6() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms6' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms6Column) = value
            End Set
        End Property
        
        Public Property PTerms7() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms7' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms7Column) = value
            End Set
        End Property
        
        Public Property PTerms8() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms8' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms8Column) = value
            End Set
        End Property
        
        Public Property PTerms9() As String
            Get
                Try 
                    Return CType(Me(Me.tableOLRegistration.PTerms9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTerms9' in table 'OLRegistration' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOLRegistration.PTerms9Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class AcctBillingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AcctBillingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As AcctBillingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AcctBillingRow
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
    Public Class OLRegistrationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OLRegistrationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As OLRegistrationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As OLRegistrationRow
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

Partial Public Class DB_Costume
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CostumeDataTable
        Inherits Global.System.Data.TypedTableBase(Of CostumeRow)
        
        Private columnCostID As Global.System.Data.DataColumn
        
        Private columnCostumeName As Global.System.Data.DataColumn
        
        Private columnCatalogNo As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnPageNo As Global.System.Data.DataColumn
        
        Private columnSizeTblNo As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnCostumeFor As Global.System.Data.DataColumn
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnVName As Global.System.Data.DataColumn
        
        Private columnMaxSize1 As Global.System.Data.DataColumn
        
        Private columnMaxSize2 As Global.System.Data.DataColumn
        
        Private columnMaxSize3 As Global.System.Data.DataColumn
        
        Private columnMaxSize4 As Global.System.Data.DataColumn
        
        Private columnCost1 As Global.System.Data.DataColumn
        
        Private columnCost2 As Global.System.Data.DataColumn
        
        Private columnCost3 As Global.System.Data.DataColumn
        
        Private columnCost4 As Global.System.Data.DataColumn
        
        Private columnPrice1 As Global.System.Data.DataColumn
        
        Private columnPrice2 As Global.System.Data.DataColumn
        
        Private columnPrice3 As Global.System.Data.DataColumn
        
        Private columnPrice4 As Global.System.Data.DataColumn
        
        Private columnAllowDuplicate As Global.System.Data.DataColumn
        
        Private columnMaxSize5 As Global.System.Data.DataColumn
        
        Private columnMaxSize6 As Global.System.Data.DataColumn
        
        Private columnMaxSize7 As Global.System.Data.DataColumn
        
        Private columnCost5 As Global.System.Data.DataColumn
        
        Private columnCost6 As Global.System.Data.DataColumn
        
        Private columnCost7 As Global.System.Data.DataColumn
        
        Private columnPrice5 As Global.System.Data.DataColumn
        
        Private columnPrice6 As Global.System.Data.DataColumn
        
        Private columnPrice7 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCostumeRow(ByVal CostID As Integer, ByVal CostumeName As String, ByVal CatalogNo As String, ByVal Color As String, ByVal PageNo As String, ByVal SizeTblNo As Integer, ByVal Quantity As Integer, ByVal CostumeFor As Integer, ByVal VID As Integer, ByVal VName As String, ByVal MaxSize1 As Integer, ByVal MaxSize2 As Integer, ByVal MaxSize3 As Integer, ByVal MaxSize4 As Integer, ByVal Cost1 As Decimal, ByVal Cost2 As Decimal, ByVal Cost3 As Decimal, ByVal Cost4 As Decimal, ByVal Price1 As Decimal, ByVal Price2 As Decimal, ByVal Price3 As Decimal, ByVal Price4 As Decimal, ByVal AllowDuplicate As Boolean, ByVal MaxSize5 As Integer, ByVal MaxSize6 As Integer, ByVal MaxSize7 As Integer, ByVal Cost5 As Decimal, ByVal Cost6 As Decimal, ByVal Cost7 As Decimal, ByVal Price5 As Decimal, ByVal Price6 As Decimal, ByVal Price7 As Decimal) As CostumeRow
            Dim rowCostumeRow As CostumeRow = CType(Me.NewRow,CostumeRow)
            Dim columnValuesArray() As Object = New Object() {CostID, CostumeName, CatalogNo, Color, PageNo, SizeTblNo, Quantity, CostumeFor, VID, VName, MaxSize1, MaxSize2, MaxSize3, MaxSize4, Cost1, Cost2, Cost3, Cost4, Price1, Price2, Price3, Price4, AllowDuplicate, MaxSize5, MaxSize6, MaxSize7, Cost5, Cost6, Cost7, Price5, Price6, Price7}
            rowCostumeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCostumeRow)
            Return rowCostumeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CostumeDataTable = CType(MyBase.Clone,CostumeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CostumeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCostID = MyBase.Columns("CostID")
            Me.columnCostumeName = MyBase.Columns("CostumeName")
            Me.columnCatalogNo = MyBase.Columns("CatalogNo")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnPageNo = MyBase.Columns("PageNo")
            Me.columnSizeTblNo = MyBase.Columns("SizeTblNo")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnCostumeFor = MyBase.Columns("CostumeFor")
            Me.columnVID = MyBase.Columns("VID")
            Me.columnVName = MyBase.Columns("VName")
            Me.columnMaxSize1 = MyBase.Columns("MaxSize1")
            Me.columnMaxSize2 = MyBase.Columns("MaxSize2")
            Me.columnMaxSize3 = MyBase.Columns("MaxSize3")
            Me.columnMaxSize4 = MyBase.Columns("MaxSize4")
            Me.columnCost1 = MyBase.Columns("Cost1")
            Me.columnCost2 = MyBase.Columns("Cost2")
            Me.columnCost3 = MyBase.Columns("Cost3")
            Me.columnCost4 = MyBase.Columns("Cost4")
            Me.columnPrice1 = MyBase.Columns("Price1")
            Me.columnPrice2 = MyBase.Columns("Price2")
            Me.columnPrice3 = MyBase.Columns("Price3")
            Me.columnPrice4 = MyBase.Columns("Price4")
            Me.columnAllowDuplicate = MyBase.Columns("AllowDuplicate")
            Me.columnMaxSize5 = MyBase.Columns("MaxSize5")
            Me.columnMaxSize6 = MyBase.Columns("MaxSize6")
            Me.columnMaxSize7 = MyBase.Columns("MaxSize7")
            Me.columnCost5 = MyBase.Columns("Cost5")
            Me.columnCost6 = MyBase.Columns("Cost6")
            Me.columnCost7 = MyBase.Columns("Cost7")
            Me.columnPrice5 = MyBase.Columns("Price5")
            Me.columnPrice6 = MyBase.Columns("Price6")
            Me.columnPrice7 = MyBase.Columns("Price7")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCostID = New Global.System.Data.DataColumn("CostID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostID)
            Me.columnCostumeName = New Global.System.Data.DataColumn("CostumeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostumeName)
            Me.columnCatalogNo = New Global.System.Data.DataColumn("CatalogNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatalogNo)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnPageNo = New Global.System.Data.DataColumn("PageNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNo)
            Me.columnSizeTblNo = New Global.System.Data.DataColumn("SizeTblNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSizeTblNo)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnCostumeFor = New Global.System.Data.DataColumn("CostumeFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostumeFor)
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnVName = New Global.System.Data.DataColumn("VName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVName)
            Me.columnMaxSize1 = New Global.System.Data.DataColumn("MaxSize1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize1)
            Me.columnMaxSize2 = New Global.System.Data.DataColumn("MaxSize2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize2)
            Me.columnMaxSize3 = New Global.System.Data.DataColumn("MaxSize3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize3)
            Me.columnMaxSize4 = New Global.System.Data.DataColumn("MaxSize4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize4)
            Me.columnCost1 = New Global.System.Data.DataColumn("Cost1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost1)
            Me.columnCost2 = New Global.System.Data.DataColumn("Cost2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost2)
            Me.columnCost3 = New Global.System.Data.DataColumn("Cost3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost3)
            Me.columnCost4 = New Global.System.Data.DataColumn("Cost4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost4)
            Me.columnPrice1 = New Global.System.Data.DataColumn("Price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1)
            Me.columnPrice2 = New Global.System.Data.DataColumn("Price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice2)
            Me.columnPrice3 = New Global.System.Data.DataColumn("Price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice3)
            Me.columnPrice4 = New Global.System.Data.DataColumn("Price4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice4)
            Me.columnAllowDuplicate = New Global.System.Data.DataColumn("AllowDuplicate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowDuplicate)
            Me.columnMaxSize5 = New Global.System.Data.DataColumn("MaxSize5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize5)
            Me.columnMaxSize6 = New Global.System.Data.DataColumn("MaxSize6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize6)
            Me.columnMaxSize7 = New Global.System.Data.DataColumn("MaxSize7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxSize7)
            Me.columnCost5 = New Global.System.Data.DataColumn("Cost5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost5)
            Me.columnCost6 = New Global.System.Data.DataColumn("Cost6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost6)
            Me.columnCost7 = New Global.System.Data.DataColumn("Cost7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost7)
            Me.columnPrice5 = New Global.System.Data.DataColumn("Price5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice5)
            Me.columnPrice6 = New Global.System.Data.DataColumn("Price6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice6)
            Me.columnPrice7 = New Global.System.Data.DataColumn("Price7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice7)
            Me.columnCostumeName.MaxLength = 40
            Me.columnCatalogNo.MaxLength = 10
            Me.columnColor.MaxLength = 10
            Me.columnPageNo.MaxLength = 5
            Me.columnVName.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCostumeRow() As CostumeRow
            Return CType(Me.NewRow,CostumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CostumeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CostumeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CostumeRowChanged(Me, New CostumeRowChangeEvent(CType(e.Row,CostumeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CostumeRowChanging(Me, New CostumeRowChangeEvent(CType(e.Row,CostumeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CostumeRowDeleted(Me, New CostumeRowChangeEvent(CType(e.Row,CostumeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CostumeRowDeleting(Me, New CostumeRowChangeEvent(CType(e.Row,CostumeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCostumeRow(ByVal row As CostumeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Costume = New DB_Costume()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CostumeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ClCostumeRow
        Inherits Global.System.Data.DataRow
        
        Private tableClCostume As ClCostumeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClCostume = CType(Me.Table,ClCostumeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.ClIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.ClIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.CostIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.CostIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.VIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StuID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.StuIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StuID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.StuIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.SchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcctID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClCostume.AcctIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctID' in table 'ClCostume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClCostume.AcctIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.ClIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClIDNull()
            Me(Me.tableClCostume.ClIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCostIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.CostIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCostIDNull()
            Me(Me.tableClCostume.CostIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.VIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVIDNull()
            Me(Me.tableClCostume.VIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStuIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.StuIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStuIDNull()
            Me(Me.tableClCostume.StuIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.SchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSchIDNull()
            Me(Me.tableClCostume.SchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAcctIDNull() As Boolean
            Return Me.IsNull(Me.tableClCostume.AcctIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAcctIDNull()
            Me(Me.tableClCostume.AcctIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POReportRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOReport As POReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOReport = CType(Me.Table,POReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOReport.VIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VID' in table 'POReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOReport.VIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOReport.VNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VName' in table 'POReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOReport.VNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOReport.CostIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostID' in table 'POReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOReport.CostIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostumeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOReport.CostumeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostumeName' in table 'POReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOReport.CostumeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Post() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePOReport.PostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post' in table 'POReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOReport.PostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

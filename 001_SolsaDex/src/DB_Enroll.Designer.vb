Option Strict Off
Option Explicit On

Partial Public Class DB_Enroll
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClRosterDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClRosterRow)
        
        Private columnClID As Global.System.Data.DataColumn
        
        Private columnTuition As Global.System.Data.DataColumn
        
        Private columnEdit As Global.System.Data.DataColumn
        
        Private columnRecital As Global.System.Data.DataColumn
        
        Private columnClType As Global.System.Data.DataColumn
        
        Private columnClLevel As Global.System.Data.DataColumn
        
        Private columnClRoom As Global.System.Data.DataColumn
        
        Private columnClDay As Global.System.Data.DataColumn
        
        Private columnClStart As Global.System.Data.DataColumn
        
        Private columnClStop As Global.System.Data.DataColumn
        
        Private columnClInstructor As Global.System.Data.DataColumn
        
        Private columnClass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClRosterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClID = MyBase.Columns("ClID")
            Me.columnTuition = MyBase.Columns("Tuition")
            Me.columnEdit = MyBase.Columns("Edit")
            Me.columnRecital = MyBase.Columns("Recital")
            Me.columnClType = MyBase.Columns("ClType")
            Me.columnClLevel = MyBase.Columns("ClLevel")
            Me.columnClRoom = MyBase.Columns("ClRoom")
            Me.columnClDay = MyBase.Columns("ClDay")
            Me.columnClStart = MyBase.Columns("ClStart")
            Me.columnClStop = MyBase.Columns("ClStop")
            Me.columnClInstructor = MyBase.Columns("ClInstructor")
            Me.columnClass = MyBase.Columns("Class")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClID = New Global.System.Data.DataColumn("ClID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClID)
            Me.columnTuition = New Global.System.Data.DataColumn("Tuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuition)
            Me.columnEdit = New Global.System.Data.DataColumn("Edit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdit)
            Me.columnRecital = New Global.System.Data.DataColumn("Recital", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecital)
            Me.columnClType = New Global.System.Data.DataColumn("ClType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClType)
            Me.columnClLevel = New Global.System.Data.DataColumn("ClLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClLevel)
            Me.columnClRoom = New Global.System.Data.DataColumn("ClRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClRoom)
            Me.columnClDay = New Global.System.Data.DataColumn("ClDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClDay)
            Me.columnClStart = New Global.System.Data.DataColumn("ClStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStart)
            Me.columnClStop = New Global.System.Data.DataColumn("ClStop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStop)
            Me.columnClInstructor = New Global.System.Data.DataColumn("ClInstructor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClInstructor)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnClType.ReadOnly = true
            Me.columnClType.MaxLength = 8
            Me.columnClLevel.ReadOnly = true
            Me.columnClLevel.MaxLength = 3
            Me.columnClRoom.ReadOnly = true
            Me.columnClRoom.MaxLength = 3
            Me.columnClDay.ReadOnly = true
            Me.columnClDay.MaxLength = 3
            Me.columnClStart.ReadOnly = true
            Me.columnClStart.MaxLength = 7
            Me.columnClStop.ReadOnly = true
            Me.columnClStop.MaxLength = 7
            Me.columnClInstructor.ReadOnly = true
            Me.columnClInstructor.MaxLength = 35
            Me.columnClass.ReadOnly = true
            Me.columnClass.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewClRosterRow() As ClRosterRow
            Return CType(Me.NewRow,ClRosterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClRosterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClRosterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClRosterRowChangedEvent) Is Nothing) Then
                RaiseEvent ClRosterRowChanged(Me, New ClRosterRowChangeEvent(CType(e.Row,ClRosterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClRosterRowChangingEvent) Is Nothing) Then
                RaiseEvent ClRosterRowChanging(Me, New ClRosterRowChangeEvent(CType(e.Row,ClRosterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClRosterRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClRosterRowDeleted(Me, New ClRosterRowChangeEvent(CType(e.Row,ClRosterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClRosterRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClRosterRowDeleting(Me, New ClRosterRowChangeEvent(CType(e.Row,ClRosterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveClRosterRow(ByVal row As ClRosterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Enroll = New DB_Enroll()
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
            attribute2.FixedValue = "ClRosterDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ClWaitListDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClWaitListRow)
        
        Private columnWaitID As Global.System.Data.DataColumn
        
        Private columnClID As Global.System.Data.DataColumn
        
        Private columnClType As Global.System.Data.DataColumn
        
        Private columnClLevel As Global.System.Data.DataColumn
        
        Private columnClRoom As Global.System.Data.DataColumn
        
        Private columnClDay As Global.System.Data.DataColumn
        
        Private columnClStart As Global.System.Data.DataColumn
        
        Private columnClStop As Global.System.Data.DataColumn
        
        Private columnClInstructor As Global.System.Data.DataColumn
        
        Private columnClCur As Global.System.Data.DataColumn
        
        Private columnClMax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClWaitList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClRoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClRoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClStopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClStop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClInstructorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClInstructor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClCur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClWaitListRow
            Get
                Return CType(Me.Rows(index),ClWaitListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClWaitListRowChanging As ClWaitListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClWaitListRowChanged As ClWaitListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClWaitListRowDeleting As ClWaitListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClWaitListRowDeleted As ClWaitListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddClWaitListRow(ByVal row As ClWaitListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddClWaitListRow(ByVal ClID As Integer, ByVal ClType As String, ByVal ClLevel As String, ByVal ClRoom As String, ByVal ClDay As String, ByVal ClStart As String, ByVal ClStop As String, ByVal ClInstructor As String, ByVal ClCur As Integer, ByVal ClMax As Integer) As ClWaitListRow
            Dim rowClWaitListRow As ClWaitListRow = CType(Me.NewRow,ClWaitListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClID, ClType, ClLevel, ClRoom, ClDay, ClStart, ClStop, ClInstructor, ClCur, ClMax}
            rowClWaitListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClWaitListRow)
            Return rowClWaitListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClWaitListDataTable = CType(MyBase.Clone,ClWaitListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClWaitListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWaitID = MyBase.Columns("WaitID")
            Me.columnClID = MyBase.Columns("ClID")
            Me.columnClType = MyBase.Columns("ClType")
            Me.columnClLevel = MyBase.Columns("ClLevel")
            Me.columnClRoom = MyBase.Columns("ClRoom")
            Me.columnClDay = MyBase.Columns("ClDay")
            Me.columnClStart = MyBase.Columns("ClStart")
            Me.columnClStop = MyBase.Columns("ClStop")
            Me.columnClInstructor = MyBase.Columns("ClInstructor")
            Me.columnClCur = MyBase.Columns("ClCur")
            Me.columnClMax = MyBase.Columns("ClMax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWaitID = New Global.System.Data.DataColumn("WaitID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaitID)
            Me.columnClID = New Global.System.Data.DataColumn("ClID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClID)
            Me.columnClType = New Global.System.Data.DataColumn("ClType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClType)
            Me.columnClLevel = New Global.System.Data.DataColumn("ClLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClLevel)
            Me.columnClRoom = New Global.System.Data.DataColumn("ClRoom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClRoom)
            Me.columnClDay = New Global.System.Data.DataColumn("ClDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClDay)
            Me.columnClStart = New Global.System.Data.DataColumn("ClStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStart)
            Me.columnClStop = New Global.System.Data.DataColumn("ClStop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStop)
            Me.columnClInstructor = New Global.System.Data.DataColumn("ClInstructor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClInstructor)
            Me.columnClCur = New Global.System.Data.DataColumn("ClCur", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClCur)
            Me.columnClMax = New Global.System.Data.DataColumn("ClMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClMax)
            Me.columnWaitID.AutoIncrement = true
            Me.columnWaitID.AutoIncrementSeed = -1
            Me.columnWaitID.AutoIncrementStep = -1
            Me.columnWaitID.ReadOnly = true
            Me.columnClType.ReadOnly = true
            Me.columnClType.MaxLength = 8
            Me.columnClLevel.ReadOnly = true
            Me.columnClLevel.MaxLength = 3
            Me.columnClRoom.ReadOnly = true
            Me.columnClRoom.MaxLength = 3
            Me.columnClDay.ReadOnly = true
            Me.columnClDay.MaxLength = 3
            Me.columnClStart.ReadOnly = true
            Me.columnClStart.MaxLength = 7
            Me.columnClStop.ReadOnly = true
            Me.columnClStop.MaxLength = 7
            Me.columnClInstructor.ReadOnly = true
            Me.columnClInstructor.MaxLength = 35
            Me.columnClCur.ReadOnly = true
            Me.columnClMax.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewClWaitListRow() As ClWaitListRow
            Return CType(Me.NewRow,ClWaitListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClWaitListRow(builder)
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DB_Class
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClassRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnClID As Global.System.Data.DataColumn
        
        Private columnClType As Global.System.Data.DataColumn
        
        Private columnClLevel As Global.System.Data.DataColumn
        
        Private columnClRoom As Global.System.Data.DataColumn
        
        Private columnClDay As Global.System.Data.DataColumn
        
        Private columnClTime As Global.System.Data.DataColumn
        
        Private columnClStop As Global.System.Data.DataColumn
        
        Private columnClStart As Global.System.Data.DataColumn
        
        Private columnClCur As Global.System.Data.DataColumn
        
        Private columnClMax As Global.System.Data.DataColumn
        
        Private columnClInstructor As Global.System.Data.DataColumn
        
        Private columnClDescription As Global.System.Data.DataColumn
        
        Private columnClTuition As Global.System.Data.DataColumn
        
        Private columnClDayNo As Global.System.Data.DataColumn
        
        Private columnClLength As Global.System.Data.DataColumn
        
        Private columnClSong1 As Global.System.Data.DataColumn
        
        Private columnClSong2 As Global.System.Data.DataColumn
        
        Private columnClSong3 As Global.System.Data.DataColumn
        
        Private columnClSong4 As Global.System.Data.DataColumn
        
        Private columnClSLen1 As Global.System.Data.DataColumn
        
        Private columnClSLen2 As Global.System.Data.DataColumn
        
        Private columnClSLen3 As Global.System.Data.DataColumn
        
        Private columnClSLen4 As Global.System.Data.DataColumn
        
        Private columnClKey As Global.System.Data.DataColumn
        
        Private columnClTchID As Global.System.Data.DataColumn
        
        Private columnClAst1 As Global.System.Data.DataColumn
        
        Private columnClAst2 As Global.System.Data.DataColumn
        
        Private columnClAst3 As Global.System.Data.DataColumn
        
        Private columnClAst4 As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnClLAge As Global.System.Data.DataColumn
        
        Private columnClUAge As Global.System.Data.DataColumn
        
        Private columnClRequirements As Global.System.Data.DataColumn
        
        Private columnClWait As Global.System.Data.DataColumn
        
        Private columnRecital As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddClassRow(ByVal SchID As Integer, ByVal ClID As Integer, ByVal ClType As String, ByVal ClLevel As String, ByVal ClRoom As String, ByVal ClDay As String, ByVal ClTime As String, ByVal ClStop As String, ByVal ClStart As String, ByVal ClCur As Short, ByVal ClMax As Short, ByVal ClInstructor As String, ByVal ClDescription As String, ByVal ClTuition As Decimal, ByVal ClDayNo As String, ByVal ClLength As Short, ByVal ClSong1 As String, ByVal ClSong2 As String, ByVal ClSong3 As String, ByVal ClSong4 As String, ByVal ClSLen1 As String, ByVal ClSLen2 As String, ByVal ClSLen3 As String, ByVal ClSLen4 As String, ByVal ClKey As String, ByVal ClTchID As Integer, ByVal ClAst1 As Integer, ByVal ClAst2 As Integer, ByVal ClAst3 As Integer, ByVal ClAst4 As Integer, ByVal Notes As String, ByVal ClLAge As Short, ByVal ClUAge As Short, ByVal ClRequirements As String, ByVal ClWait As Integer, ByVal Recital As Boolean) As ClassRow
            Dim rowClassRow As ClassRow = CType(Me.NewRow,ClassRow)
            Dim columnValuesArray() As Object = New Object() {SchID, ClID, ClType, ClLevel, ClRoom, ClDay, ClTime, ClStop, ClStart, ClCur, ClMax, ClInstructor, ClDescription, ClTuition, ClDayNo, ClLength, ClSong1, ClSong2, ClSong3, ClSong4, ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClKey, ClTchID, ClAst1, ClAst2, ClAst3, ClAst4, Notes, ClLAge, ClUAge, ClRequirements, ClWait, Recital}
            rowClassRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClassRow)
            Return rowClassRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClID(ByVal ClID As Integer) As ClassRow
            Return CType(Me.Rows.Find(New Object() {ClID}),ClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClassDataTable = CType(MyBase.Clone,ClassDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClassDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnClID = MyBase.Columns("ClID")
            Me.columnClType = MyBase.Columns("ClType")
            Me.columnClLevel = MyBase.Columns("ClLevel")
            Me.columnClRoom = MyBase.Columns("ClRoom")
            Me.columnClDay = MyBase.Columns("ClDay")
            Me.columnClTime = MyBase.Columns("ClTime")
            Me.columnClStop = MyBase.Columns("ClStop")
            Me.columnClStart = MyBase.Columns("ClStart")
            Me.columnClCur = MyBase.Columns("ClCur")
            Me.columnClMax = MyBase.Columns("ClMax")
            Me.columnClInstructor = MyBase.Columns("ClInstructor")
            Me.columnClDescription = MyBase.Columns("ClDescription")
            Me.columnClTuition = MyBase.Columns("ClTuition")
            Me.columnClDayNo = MyBase.Columns("ClDayNo")
            Me.columnClLength = MyBase.Columns("ClLength")
            Me.columnClSong1 = MyBase.Columns("ClSong1")
            Me.columnClSong2 = MyBase.Columns("ClSong2")
            Me.columnClSong3 = MyBase.Columns("ClSong3")
            Me.columnClSong4 = MyBase.Columns("ClSong4")
            Me.columnClSLen1 = MyBase.Columns("ClSLen1")
            Me.columnClSLen2 = MyBase.Columns("ClSLen2")
            Me.columnClSLen3 = MyBase.Columns("ClSLen3")
            Me.columnClSLen4 = MyBase.Columns("ClSLen4")
            Me.columnClKey = MyBase.Columns("ClKey")
            Me.columnClTchID = MyBase.Columns("ClTchID")
            Me.columnClAst1 = MyBase.Columns("ClAst1")
            Me.columnClAst2 = MyBase.Columns("ClAst2")
            Me.columnClAst3 = MyBase.Columns("ClAst3")
            Me.columnClAst4 = MyBase.Columns("ClAst4")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnClLAge = MyBase.Columns("ClLAge")
            Me.columnClUAge = MyBase.Columns("ClUAge")
            Me.columnClRequirements = MyBase.Columns("ClRequirements")
            Me.columnClWait = MyBase.Columns("ClWait")
            Me.columnRecital = MyBase.Columns("Recital")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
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
            Me.columnClTime = New Global.System.Data.DataColumn("ClTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClTime)
            Me.columnClStop = New Global.System.Data.DataColumn("ClStop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStop)
            Me.columnClStart = New Global.System.Data.DataColumn("ClStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClStart)
            Me.columnClCur = New Global.System.Data.DataColumn("ClCur", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClCur)
            Me.columnClMax = New Global.System.Data.DataColumn("ClMax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClMax)
            Me.columnClInstructor = New Global.System.Data.DataColumn("ClInstructor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClInstructor)
            Me.columnClDescription = New Global.System.Data.DataColumn("ClDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClDescription)
            Me.columnClTuition = New Global.System.Data.DataColumn("ClTuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClTuition)
            Me.columnClDayNo = New Global.System.Data.DataColumn("ClDayNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClDayNo)
            Me.columnClLength = New Global.System.Data.DataColumn("ClLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClLength)
            Me.columnClSong1 = New Global.System.Data.DataColumn("ClSong1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSong1)
            Me.columnClSong2 = New Global.System.Data.DataColumn("ClSong2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSong2)
            Me.columnClSong3 = New Global.System.Data.DataColumn("ClSong3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSong3)
            Me.columnClSong4 = New Global.System.Data.DataColumn("ClSong4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSong4)
            Me.columnClSLen1 = New Global.System.Data.DataColumn("ClSLen1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSLen1)
            Me.columnClSLen2 = New Global.System.Data.DataColumn("ClSLen2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSLen2)
            Me.columnClSLen3 = New Global.System.Data.DataColumn("ClSLen3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSLen3)
            Me.columnClSLen4 = New Global.System.Data.DataColumn("ClSLen4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClSLen4)
            Me.columnClKey = New Global.System.Data.DataColumn("ClKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClKey)
            Me.columnClTchID = New Global.System.Data.DataColumn("ClTchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClTchID)
            Me.columnClAst1 = New Global.System.Data.DataColumn("ClAst1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClAst1)
            Me.columnClAst2 = New Global.System.Data.DataColumn("ClAst2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClAst2)
            Me.columnClAst3 = New Global.System.Data.DataColumn("ClAst3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClAst3)
            Me.columnClAst4 = New Global.System.Data.DataColumn("ClAst4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClAst4)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnClLAge = New Global.System.Data.DataColumn("ClLAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClLAge)
            Me.columnClUAge = New Global.System.Data.DataColumn("ClUAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClUAge)
            Me.columnClRequirements = New Global.System.Data.DataColumn("ClRequirements", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClRequirements)
            Me.columnClWait = New Global.System.Data.DataColumn("ClWait", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClWait)
            Me.columnRecital = New Global.System.Data.DataColumn("Recital", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecital)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClID}, true))
            Me.columnClID.AllowDBNull = false
            Me.columnClID.Unique = true
            Me.columnClType.MaxLength = 8
            Me.columnClLevel.MaxLength = 3
            Me.columnClRoom.MaxLength = 3
            Me.columnClDay.MaxLength = 3
            Me.columnClTime.MaxLength = 4
            Me.columnClStop.MaxLength = 7
            Me.columnClStart.MaxLength = 7
            Me.columnClInstructor.MaxLength = 35
            Me.columnClDescription.MaxLength = 35
            Me.columnClDayNo.MaxLength = 1
            Me.columnClSong1.MaxLength = 60
            Me.columnClSong2.MaxLength = 60
            Me.columnClSong3.MaxLength = 60
            Me.columnClSong4.MaxLength = 60
            Me.columnClSLen1.MaxLength = 5
            Me.columnClSLen2.MaxLength = 5
            Me.columnClSLen3.MaxLength = 5
            Me.columnClSLen4.MaxLength = 5
            Me.columnClKey.MaxLength = 5
            Me.columnNotes.MaxLength = 536870910
            Me.columnClRequirements.MaxLength = 255
            Me.ExtendedProperties.Add("Generator_RowClassName", "ClassRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "ClassRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "ClassRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "ClassDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableClass")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Class")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewClassRow() As ClassRow
            Return CType(Me.NewRow,ClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClassRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClassRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClassRowChangedEvent) Is Nothing) Then
                RaiseEvent ClassRowChanged(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClassRowChangingEvent) Is Nothing) Then
                RaiseEvent ClassRowChanging(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClassRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClassRowDeleted(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClassRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClassRowDeleting(Me, New ClassRowChangeEvent(CType(e.Row,ClassRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveClassRow(ByVal row As ClassRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Class = New DB_Class()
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
            attribute2.FixedValue = "ClassDataTable"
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
    Partial Public Class ClRosterDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClRosterRow)
        
        Private columnStuName As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnRecital As Global.System.Data.DataColumn
        
        Private columnBirthDate As Global.System.Data.DataColumn
        
        Private columnStuID As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Private columnClRID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClRoster"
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
        Public ReadOnly Property StuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AcctIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClRID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClRosterRow
            Get
                Return CType(Me.Rows(index),ClRosterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClRosterRowChanging As ClRosterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClRosterRowChanged As ClRosterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClRosterRowDeleting As ClRosterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClRosterRowDeleted As ClRosterRowChangeEventHandler
        
    End Class
    
End Class

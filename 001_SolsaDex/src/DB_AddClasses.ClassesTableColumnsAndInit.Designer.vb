Option Strict Off
Option Explicit On

Partial Public Class DB_AddClasses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClassesRow)
        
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
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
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
        Public ReadOnly Property ClTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClTime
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
        Public ReadOnly Property ClStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClStart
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClInstructorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClInstructor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClTuitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClTuition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClDayNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClDayNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSong1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSong1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSong2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSong2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSong3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSong3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSong4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSong4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSLen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSLen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSLen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSLen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSLen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSLen3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClSLen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClSLen4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClTchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClTchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClAst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClAst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClAst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClAst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClAst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClAst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClAst4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClAst4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClLAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClLAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClUAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClUAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClRequirementsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClRequirements
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClWaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClWait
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClassesRow
            Get
                Return CType(Me.Rows(index),ClassesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClassesRowChanging As ClassesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClassesRowChanged As ClassesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClassesRowDeleting As ClassesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClassesRowDeleted As ClassesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddClassesRow(ByVal row As ClassesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddClassesRow( _
                    ByVal SchID As Integer,  _
                    ByVal ClID As Integer,  _
                    ByVal ClType As String,  _
                    ByVal ClLevel As String,  _
                    ByVal ClRoom As String,  _
                    ByVal ClDay As String,  _
                    ByVal ClTime As String,  _
                    ByVal ClStop As String,  _
                    ByVal ClStart As String,  _
                    ByVal ClCur As Short,  _
                    ByVal ClMax As Short,  _
                    ByVal ClInstructor As String,  _
                    ByVal ClDescription As String,  _
                    ByVal ClTuition As Decimal,  _
                    ByVal ClDayNo As String,  _
                    ByVal ClLength As Short,  _
                    ByVal ClSong1 As String,  _
                    ByVal ClSong2 As String,  _
                    ByVal ClSong3 As String,  _
                    ByVal ClSong4 As String,  _
                    ByVal ClSLen1 As String,  _
                    ByVal ClSLen2 As String,  _
                    ByVal ClSLen3 As String,  _
                    ByVal ClSLen4 As String,  _
                    ByVal ClKey As String,  _
                    ByVal ClTchID As Integer,  _
                    ByVal ClAst1 As Integer,  _
                    ByVal ClAst2 As Integer,  _
                    ByVal ClAst3 As Integer,  _
                    ByVal ClAst4 As Integer,  _
                    ByVal Notes As String,  _
                    ByVal ClLAge As Short,  _
                    ByVal ClUAge As Short,  _
                    ByVal ClRequirements As String,  _
                    ByVal ClWait As Integer,  _
                    ByVal Recital As Boolean) As ClassesRow
            Dim rowClassesRow As ClassesRow = CType(Me.NewRow,ClassesRow)
            Dim columnValuesArray() As Object = New Object() {SchID, ClID, ClType, ClLevel, ClRoom, ClDay, ClTime, ClStop, ClStart, ClCur, ClMax, ClInstructor, ClDescription, ClTuition, ClDayNo, ClLength, ClSong1, ClSong2, ClSong3, ClSong4, ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClKey, ClTchID, ClAst1, ClAst2, ClAst3, ClAst4, Notes, ClLAge, ClUAge, ClRequirements, ClWait, Recital}
            rowClassesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClassesRow)
            Return rowClassesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByClID(ByVal ClID As Integer) As ClassesRow
            Return CType(Me.Rows.Find(New Object() {ClID}),ClassesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClassesDataTable = CType(MyBase.Clone,ClassesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClassesDataTable()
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
        End Sub
        
    End Class
    
End Class

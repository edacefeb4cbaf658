' Defines two strongly typed tables nested in the DB_Account data set: a student table keyed on
' StuID with status, tuition, class and name columns, and a one-column billing-name table. Each
' table creates its columns in InitClass and re-reads its column fields by name in InitVars after
' cloning or deserialization. NewRowFromBuilder makes the table produce typed rows, so NewRow, Add
' and Find hand back StudentRow or AcctBillingRow. Base row events are passed on as typed events
' after the base handler runs. GetTypedTableSchema gives the student table's XML schema and adds
' the data set's schema to a schema set unless its comparison finds a matching copy.
Option Explicit On
Option Strict On

Partial Public Class DB_Account
    Inherits System.Data.DataSet

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class StudentDataTable
        Inherits Global.System.Data.TypedTableBase(Of StudentRow)

        ''' <summary>
        ''' Raised from OnRowDeleting after the base handler, carrying the row cast to StudentRow
        ''' and the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event StudentRowDeleting As StudentRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event StudentRowDeleted As StudentRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was already made, usually by NewStudentRow; the row must not belong to
        ''' another table yet, and a StuID already present makes Rows.Add throw because of the
        ''' unique constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddStudentRow(ByVal row As StudentRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call; the parameter order must match the column
        ''' order set up in InitClass, because the values are copied by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddStudentRow(ByVal StuID As Integer, ByVal Status As Integer, ByVal TuitionSel As Short, ByVal NoClasses As Short, ByVal MTuition As Decimal, ByVal ClassTime As Short, ByVal FName As String, ByVal LName As String) As StudentRow
            ' NewRow goes through NewRowFromBuilder, which is why the cast to StudentRow holds.
            Dim rowStudentRow As StudentRow = CType(Me.NewRow, StudentRow)
            Dim columnValuesArray() As Object = New Object() {StuID, Status, TuitionSel, NoClasses, MTuition, ClassTime, FName, LName}
            ' ItemArray assigns by column index: StuID goes to column 0, Status to 1, and so on up
            ' to LName at 7; swapping two parameters of the same type, such as NoClasses and
            ' ClassTime, would store values in the wrong columns without any error.
            rowStudentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStudentRow)
            Return rowStudentRow
        End Function

        ''' <summary>
        ''' Looks up a row by its key; this works because InitClass marks StuID as the primary key.
        ''' When no row has that StuID, Rows.Find returns Nothing and so does this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByStuID(ByVal StuID As Integer) As StudentRow
            Return CType(Me.Rows.Find(New Object() {StuID}), StudentRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the table's schema into a new instance made by CreateInstance;
        ''' InitVars then points the column fields at the clone's own columns, otherwise the typed
        ''' column properties would refer to columns of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StudentDataTable = CType(MyBase.Clone, StudentDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class an instance of this typed table instead of a plain DataTable, so
        ''' clones and copies keep the typed rows and events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StudentDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column field by name from the current column collection; a name that is
        ''' missing leaves its field Nothing, so column names here must match those used in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnStuID = MyBase.Columns("StuID")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTuitionSel = MyBase.Columns("TuitionSel")
            Me.columnNoClasses = MyBase.Columns("NoClasses")
            Me.columnMTuition = MyBase.Columns("MTuition")
            Me.columnClassTime = MyBase.Columns("ClassTime")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnLName = MyBase.Columns("LName")
        End Sub

        ''' <summary>
        ''' Defines the schema once for a new table; the order of the Columns.Add calls fixes each
        ''' column's position, which AddStudentRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnStuID = New Global.System.Data.DataColumn("StuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStuID)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTuitionSel = New Global.System.Data.DataColumn("TuitionSel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuitionSel)
            Me.columnNoClasses = New Global.System.Data.DataColumn("NoClasses", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoClasses)
            Me.columnMTuition = New Global.System.Data.DataColumn("MTuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTuition)
            Me.columnClassTime = New Global.System.Data.DataColumn("ClassTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassTime)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            ' The final True makes this constraint the table's primary key, which Rows.Find in
            ' FindByStuID needs; adding a second row with an existing StuID then fails.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStuID}, True))
            ' StuID may not be null, so a row must get a StuID before it is added.
            Me.columnStuID.AllowDBNull = False
            Me.columnStuID.Unique = True
            ' Name columns reject strings longer than 20 and 35 characters when a value is
            ' assigned.
            Me.columnFName.MaxLength = 20
            Me.columnLName.MaxLength = 35
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not part of the table until
        ''' passed to AddStudentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewStudentRow() As StudentRow
            Return CType(Me.NewRow, StudentRow)
        End Function

        ''' <summary>
        ''' Called by the base table whenever it needs a new row, so every row made by this table is
        ''' a StudentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StudentRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StudentRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the same row and
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' StudentRowChangedEvent is the delegate field behind the StudentRowChanged event;
            ' checking it for Nothing skips building the event arguments when nobody listens.
            If (Not (Me.StudentRowChangedEvent) Is Nothing) Then
                RaiseEvent StudentRowChanged(Me, New StudentRowChangeEvent(CType(e.Row, StudentRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the change is applied, with the row cast to StudentRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.StudentRowChangingEvent) Is Nothing) Then
                RaiseEvent StudentRowChanging(Me, New StudentRowChangeEvent(CType(e.Row, StudentRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row has been deleted; the row passed on is in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.StudentRowDeletedEvent) Is Nothing) Then
                RaiseEvent StudentRowDeleted(Me, New StudentRowChangeEvent(CType(e.Row, StudentRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the delete is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.StudentRowDeletingEvent) Is Nothing) Then
                RaiseEvent StudentRowDeleting(Me, New StudentRowChangeEvent(CType(e.Row, StudentRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table rather than marking it Deleted, so there is
        ''' no pending deletion left for a data adapter to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveStudentRow(ByVal row As StudentRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for XML serialization of this table: it returns a complex type that
        ''' allows an inline schema and a diffgram, and makes sure the data set's own schema is in
        ''' the given set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Account = New DB_Account()
            ' First element in the sequence: any number of elements, from zero up, from the XML
            ' Schema namespace, checked loosely.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second element: at least one element from the diffgram namespace, checked loosely.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes tie the type to the data set's namespace and to this table's type
            ' name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StudentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set's schema is added only when its target namespace is new, or when no
            ' schema already held under that namespace passes the byte comparison below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set's schema is written to s1 once; each schema already in the set
                    ' under the same namespace is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that bytes from the previous candidate do not
                        ' stay in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A comparison happens only when the lengths match. For example, if both
                        ' are 500 bytes long and they first differ at byte 121, s1.Position stops
                        ' at 121, the test below fails, and the loop moves on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step until s1 is used up or a read pair
                            ' differs; the loop body is empty because ReadByte itself moves both
                            ' positions forward.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams, including when the Return inside the
                    ' loop runs.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no held schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class AcctBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcctBillingRow)

        ''' <summary>
        ''' The only column field; it is set by InitClass for a new table or by InitVars after
        ''' deserialization and cloning.
        ''' </summary>
        Private columnAcctBillingName As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name before building columns; BeginInit and EndInit put the column setup
        ''' inside one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcctBilling"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table without its columns. The source table
        ''' must belong to a DataSet, because table.DataSet is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' data set's value; otherwise this table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns and rows from serialized data; InitVars then
        ''' reconnects the column field to the restored column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AcctBillingNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctBillingName
            End Get
        End Property

        ''' <summary>
        ''' Row count of the table; hidden from property browsers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows; an index outside 0 to Count - 1 throws from the underlying
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcctBillingRow
            Get
                Return CType(Me.Rows(index), AcctBillingRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events below are raised from the matching overrides, each after its base
        ''' handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcctBillingRowChanging As AcctBillingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcctBillingRowChanged As AcctBillingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcctBillingRowDeleting As AcctBillingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AcctBillingRowDeleted As AcctBillingRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddAcctBillingRow(ByVal row As AcctBillingRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The name must be given here: ReadOnly only blocks changes once the row is in the table,
        ''' so setting it through ItemArray on the detached row is allowed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddAcctBillingRow(ByVal AcctBillingName As String) As AcctBillingRow
            Dim rowAcctBillingRow As AcctBillingRow = CType(Me.NewRow, AcctBillingRow)
            Dim columnValuesArray() As Object = New Object() {AcctBillingName}
            rowAcctBillingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAcctBillingRow)
            Return rowAcctBillingRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcctBillingDataTable = CType(MyBase.Clone, AcctBillingDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcctBillingDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Looks up the single column by name; it becomes Nothing if the column is missing.
            Me.columnAcctBillingName = MyBase.Columns("AcctBillingName")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Creates the only column, so AcctBillingName sits at index 0 in ItemArray.
            Me.columnAcctBillingName = New Global.System.Data.DataColumn("AcctBillingName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctBillingName)
            ' ReadOnly stops edits to AcctBillingName after a row is added; values can be set only
            ' before that.
            Me.columnAcctBillingName.ReadOnly = True
            ' Caps the column at 536870910 characters.
            Me.columnAcctBillingName.MaxLength = 536870910
        End Sub

        ''' <summary>
        ''' Returns a detached AcctBillingRow, made through NewRowFromBuilder; add it with
        ''' AddAcctBillingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewAcctBillingRow() As AcctBillingRow
            Return CType(Me.NewRow, AcctBillingRow)
        End Function

        ''' <summary>
        ''' Makes every row created by this table an AcctBillingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcctBillingRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcctBillingRow)
        End Function

        ''' <summary>
        ''' The base handler runs first; the typed event is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcctBillingRowChangedEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowChanged(Me, New AcctBillingRowChangeEvent(CType(e.Row, AcctBillingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcctBillingRowChangingEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowChanging(Me, New AcctBillingRowChangeEvent(CType(e.Row, AcctBillingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion, with the row in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcctBillingRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowDeleted(Me, New AcctBillingRowChangeEvent(CType(e.Row, AcctBillingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the delete is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcctBillingRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcctBillingRowDeleting(Me, New AcctBillingRowChangeEvent(CType(e.Row, AcctBillingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Takes the row out of the table completely instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveAcctBillingRow(ByVal row As AcctBillingRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class

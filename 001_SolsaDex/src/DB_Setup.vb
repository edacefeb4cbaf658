' Holds a typed DataSet with two strongly typed tables: TuitionTimeDataTable, whose rows carry
' SchID, Start, Stop and Amount and are keyed by Start, and UsersDataTable, whose columns include
' user name, password, e-mail, access and IDs. Each table creates its columns once, keeps direct
' references to them in fields, and rebinds those fields by column name whenever the table is
' cloned or deserialized, so the fields and the Columns collection must stay in step. Row events
' from the base DataTable are raised again as typed events that carry the typed row and the
' action. GetTypedTableSchema describes a table for XML serialization and adds the dataset schema
' to the caller's schema set only when no byte-identical copy is already there.
Partial Public Class DB_Setup
    Inherits System.Data.DataSet

    Partial Public Class TuitionTimeDataTable
        Inherits TypedTableBase(Of TuitionTimeRow)

        ''' <summary>
        ''' Returns the cached field, which is Nothing until InitClass or InitVars has assigned it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StartColumn() As DataColumn
            Get
                Return Me.columnStart
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StopColumn() As DataColumn
            Get
                Return Me.columnStop
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AmountColumn() As DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this can
                ' exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TuitionTimeRow
            Get
                ' The cast always succeeds because NewRowFromBuilder creates every row as a
                ' TuitionTimeRow; an index outside 0 to Count-1 throws from the Rows collection.
                Return CType(Me.Rows(index), TuitionTimeRow)
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddTuitionTimeRow(ByVal row As TuitionTimeRow)
            ' The row must be detached and belong to this table's schema; a Start value that is
            ' Nothing or already present fails the constraints set in InitClass, and the row is
            ' not added.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddTuitionTimeRow(ByVal SchID As Integer, ByVal Start As Single, ByVal _Stop As Single, ByVal Amount As Decimal) As TuitionTimeRow
            ' NewRow gives a detached row filled with column defaults; it only joins the table at
            ' the Rows.Add call below.
            Dim rowTuitionTimeRow As TuitionTimeRow = CType(Me.NewRow, TuitionTimeRow)
            ' Values are assigned by position, so this order must match the column order built in
            ' InitClass: SchID, Start, Stop, Amount. For example, AddTuitionTimeRow(3, 9.0, 10.5,
            ' 40D) yields SchID 3, Start 9.0, Stop 10.5, Amount 40.
            Dim columnValuesArray() As Object = New Object() {SchID, Start, _Stop, Amount}
            rowTuitionTimeRow.ItemArray = columnValuesArray
            ' A second call with Start 9.0 fails here on the unique constraint, so the new row
            ' never enters the table.
            Me.Rows.Add(rowTuitionTimeRow)
            Return rowTuitionTimeRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByStart(ByVal Start As Single) As TuitionTimeRow
            ' Rows.Find searches the primary key, which InitClass sets to Start. It returns
            ' Nothing when no row matches. The match is exact Single equality, so 9.0 and
            ' 9.0000001 are different keys.
            Return CType(Me.Rows.Find(New Object() {Start}), TuitionTimeRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a fresh instance made by CreateInstance.
            Dim cln As TuitionTimeDataTable = CType(MyBase.Clone, TuitionTimeDataTable)
            ' Rebinds the column fields to the clone's own columns by name, so typed accessors on
            ' the copy never point at this table's columns.
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base class a TuitionTimeDataTable rather than a plain DataTable, so Clone
            ' and similar base operations keep the typed class.
            Return New TuitionTimeDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' The names must match those used in InitClass exactly; the Columns indexer returns
            ' Nothing for an unknown name, which would leave the field empty.
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnStart = MyBase.Columns("Start")
            Me.columnStop = MyBase.Columns("Stop")
            Me.columnAmount = MyBase.Columns("Amount")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Column creation order fixes the ItemArray positions that AddTuitionTimeRow depends
            ' on.
            Me.columnSchID = New DataColumn("SchID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnStart = New DataColumn("Start", GetType(Single), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStart)
            Me.columnStop = New DataColumn("Stop", GetType(Single), Nothing, System.Data.MappingType.Element)
            ' The extended properties travel with the Stop column's metadata and record the
            ' property and field names tied to it.
            Me.columnStop.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "StopColumn")
            Me.columnStop.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStop")
            Me.columnStop.ExtendedProperties.Add("Generator_UserColumnName", "Stop")
            MyBase.Columns.Add(Me.columnStop)
            Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            ' The final True makes this unique constraint the table's primary key on Start, which
            ' FindByStart relies on; the next two lines also forbid nulls and duplicates on the
            ' column itself.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnStart}, True))
            Me.columnStart.AllowDBNull = False
            Me.columnStart.Unique = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewTuitionTimeRow() As TuitionTimeRow
            ' The returned row is detached; fill its fields and pass it to AddTuitionTimeRow(row)
            ' to put it in the table.
            Return CType(Me.NewRow, TuitionTimeRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every new row, which is why the typed casts elsewhere
            ' in the class hold.
            Return New TuitionTimeRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to expect when it builds rows internally.
            Return GetType(TuitionTimeRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so untyped RowChanged handlers fire before the typed
            ' event. Checking the backing delegate skips creating the event arguments when nothing
            ' is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.TuitionTimeRowChangedEvent) Is Nothing) Then
                RaiseEvent TuitionTimeRowChanged(Me, New TuitionTimeRowChangeEvent(CType(e.Row, TuitionTimeRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed; the typed event is raised after the base
            ' RowChanging event, with the same row and action.
            MyBase.OnRowChanging(e)
            If (Not (Me.TuitionTimeRowChangingEvent) Is Nothing) Then
                RaiseEvent TuitionTimeRowChanging(Me, New TuitionTimeRowChangeEvent(CType(e.Row, TuitionTimeRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Uses the same pattern as OnRowChanged: base handlers first, then the typed event
            ' only when it has subscribers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TuitionTimeRowDeletedEvent) Is Nothing) Then
                RaiseEvent TuitionTimeRowDeleted(Me, New TuitionTimeRowChangeEvent(CType(e.Row, TuitionTimeRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires while the row is still readable, before the deletion takes effect.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TuitionTimeRowDeletingEvent) Is Nothing) Then
                RaiseEvent TuitionTimeRowDeleting(Me, New TuitionTimeRowChangeEvent(CType(e.Row, TuitionTimeRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveTuitionTimeRow(ByVal row As TuitionTimeRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' delete is left for a later update to send to a database.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is any number of XML Schema elements followed by
            ' one required diffgram element, both processed laxly.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Setup = New DB_Setup()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the dataset namespace and the table type name, so a reader
            ' of the schema can map the type back to this class.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TuitionTimeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Takes the schema of the whole DB_Setup dataset, not just this table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each one is
            ' compared byte by byte with this schema in serialized form; an identical match
            ' returns early and leaves the set unchanged.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate, so only that schema's bytes are
                        ' compared.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths cannot match and are skipped
                        ' without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first differing byte or at the end of s1; since the
                            ' lengths are equal, s2 never runs out first.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end means every byte matched. For example, a second
                            ' call with the same set finds the schema added by the first call and
                            ' returns here.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Runs when the namespace is absent or no stored schema matched byte for byte, so a
            ' differing schema under the same namespace is still added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class UsersDataTable
        Inherits TypedTableBase(Of UsersRow)

        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the table is marked as initializing while
        ''' columns and constraints are set up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Users"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an untyped table. table.DataSet must not be Nothing,
        ''' because each comparison reads the dataset's value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' dataset's, so settings the table inherits keep following the dataset. Locales are
            ' compared by their string names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied; columns are not copied by this
            ' constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table's columns and rows from the serialized data,
            ' and InitVars then binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SchIDColumn() As DataColumn
            Get
                ' Like every column property in this class, this returns the cached field rather
                ' than looking the column up by name.
                Return Me.columnSchID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UserNameColumn() As DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PassWordColumn() As DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AccessColumn() As DataColumn
            Get
                Return Me.columnAccess
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UserIDColumn() As DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                ' The cast relies on the table producing UsersRow objects; an index outside 0 to
                ' Count-1 throws from the Rows collection.
                Return CType(Me.Rows(index), UsersRow)
            End Get
        End Property

        ''' <summary>
        ''' Subscribers to these four events receive a UsersRow instead of an untyped DataRow,
        ''' together with the change action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UsersRowChanging As UsersRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UsersRowChanged As UsersRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UsersRowDeleting As UsersRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event UsersRowDeleted As UsersRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            ' The row must be detached and built from this table's schema; Rows.Add throws if it
            ' already belongs to a table or breaks a constraint.
            Me.Rows.Add(row)
        End Sub

    End Class

End Class

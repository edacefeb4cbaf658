' Defines part of the DB_Post typed DataSet: the Account table and the typed rows of the
' AcctBilling, AcctMail and ChgCode tables. AccountDataTable builds its columns in InitClass in a
' fixed order, and AddAccountRow fills them from a positional array in that same order.
' FindByAcctID looks rows up through the primary-key constraint on AcctID, and the four row-event
' overrides re-raise the base DataTable events as typed AccountRow events. InitVars rebinds the
' column fields by name after Clone. Each row class keeps its owning table from construction, so
' its properties can read and write cells through that table's column objects, and it turns a
' DBNull cast failure into a StrongTypingException.
Option Explicit On
Option Strict On

Imports System.IO


Partial Public Class DB_Post
    Inherits System.Data.DataSet

    Partial Public Class AccountDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountRow)

        ''' <summary>
        ''' Column for AcctID. InitClass makes it the primary key (Constraint1) and marks it
        ''' non-null and unique, so both FindByAcctID and the duplicate check in Rows.Add depend on
        ''' this column.
        ''' </summary>
        Private columnAcctID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Column for AcctName, which InitClass marks read-only and gives the largest length cap of
        ''' the string columns.
        ''' </summary>
        Private columnAcctName As Global.System.Data.DataColumn

        ''' <summary>
        ''' Short column. It sits at index 2 of the AddAccountRow value array.
        ''' </summary>
        Private columnBillingFreq As Global.System.Data.DataColumn

        Private columnTuitionSel As Global.System.Data.DataColumn

        Private columnMTuition As Global.System.Data.DataColumn

        Private columnAccountFeeAmount As Global.System.Data.DataColumn

        ''' <summary>
        ''' First of the twelve Decimal columns CT01 to CT12. They occupy indexes 6 to 17 of the
        ''' AddAccountRow value array, in numeric order.
        ''' </summary>
        Private columnCT01 As Global.System.Data.DataColumn

        Private columnCT02 As Global.System.Data.DataColumn

        Private columnCT03 As Global.System.Data.DataColumn

        Private columnCT04 As Global.System.Data.DataColumn

        Private columnCT05 As Global.System.Data.DataColumn

        Private columnCT06 As Global.System.Data.DataColumn

        Private columnCT07 As Global.System.Data.DataColumn

        Private columnCT08 As Global.System.Data.DataColumn

        Private columnCT09 As Global.System.Data.DataColumn

        Private columnCT10 As Global.System.Data.DataColumn

        Private columnCT11 As Global.System.Data.DataColumn

        Private columnCT12 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal column that follows CT12 at index 18, ahead of the Boolean CCMonthly at index
        ''' 19.
        ''' </summary>
        Private columnCTuition As Global.System.Data.DataColumn

        Private columnCCMonthly As Global.System.Data.DataColumn

        Private columnCCDate As Global.System.Data.DataColumn

        Private columnCCConsentID As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column that InitClass caps at 8 characters. A longer value is rejected when it is
        ''' assigned.
        ''' </summary>
        Private columnCCTrail As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column capped at 5 characters, not a date type, so callers must format the value
        ''' themselves.
        ''' </summary>
        Private columnCCExpire As Global.System.Data.DataColumn

        Private columnEMail As Global.System.Data.DataColumn

        Private columnLName As Global.System.Data.DataColumn

        Private columnFName As Global.System.Data.DataColumn

        ''' <summary>
        ''' Last column, at index 27, giving 28 columns in all. It is a string capped at 100
        ''' characters.
        ''' </summary>
        Private columnCCToken As Global.System.Data.DataColumn

        ''' <summary>
        ''' Raised from OnRowChanging only when a handler is attached. It passes the row cast to
        ''' AccountRow along with the DataRowAction that started the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountRowChanging As AccountRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountRowChanged As AccountRowChangeEventHandler

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountRowDeleting As AccountRowChangeEventHandler

        ''' <summary>
        ''' Raised after the row is marked deleted. Reading the row's current values in a handler
        ''' then throws a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event AccountRowDeleted As AccountRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built elsewhere, typically one from NewAccountRow. Rows.Add checks the AcctID
        ''' constraint, so a duplicate or null AcctID throws and the row stays detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddAccountRow(ByVal row As AccountRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one step. The 28 arguments are placed by position, so their
        ''' order must match the column order in InitClass. Reordering either one silently puts
        ''' values into the wrong columns whenever the types convert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddAccountRow(ByVal AcctID As Integer, ByVal AcctName As String, ByVal BillingFreq As Short, ByVal TuitionSel As Short, ByVal MTuition As Decimal, ByVal AccountFeeAmount As Decimal, ByVal CT01 As Decimal, ByVal CT02 As Decimal, ByVal CT03 As Decimal, ByVal CT04 As Decimal, ByVal CT05 As Decimal, ByVal CT06 As Decimal, ByVal CT07 As Decimal, ByVal CT08 As Decimal, ByVal CT09 As Decimal, ByVal CT10 As Decimal, ByVal CT11 As Decimal, ByVal CT12 As Decimal, ByVal CTuition As Decimal, ByVal CCMonthly As Boolean, ByVal CCDate As Short, ByVal CCConsentID As Integer, ByVal CCTrail As String, ByVal CCExpire As String, ByVal EMail As String, ByVal LName As String, ByVal FName As String, ByVal CCToken As String) As AccountRow
            Dim rowAccountRow As AccountRow = CType(Me.NewRow, AccountRow)
            ' Index 0 is AcctID, 6 to 17 are CT01 to CT12, 19 is CCMonthly and 27 is CCToken. For
            ' example, swapping CT01 and CT02 here would store each month's amount under the other
            ' column with no error.
            Dim columnValuesArray() As Object = New Object() {AcctID, AcctName, BillingFreq, TuitionSel, MTuition, AccountFeeAmount, CT01, CT02, CT03, CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CTuition, CCMonthly, CCDate, CCConsentID, CCTrail, CCExpire, EMail, LName, FName, CCToken}
            ' Assigning ItemArray converts each value to its column type and applies the MaxLength
            ' caps. A 9-character CCTrail, for example, throws here before the row is ever added.
            rowAccountRow.ItemArray = columnValuesArray
            ' The unique constraint is checked only when the row is added. A second row with
            ' AcctID 42 throws a ConstraintException, and the function returns nothing.
            Me.Rows.Add(rowAccountRow)
            Return rowAccountRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByAcctID(ByVal AcctID As Integer) As AccountRow
            ' Rows.Find searches on the primary key set by Constraint1. When no row matches, it
            ' returns Nothing, and the cast passes Nothing through, so callers must test the
            ' result. FindByAcctID(42) on an empty table yields Nothing.
            Return CType(Me.Rows.Find(New Object() {AcctID}), AccountRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the structure but not the data, and it makes the new table through
        ''' CreateInstance, so the copy is an AccountDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After cloning, the copy's column fields still have to be pointed at its own columns.
            ' InitVars does that by name, and without it the copy's column fields would not refer
            ' to its columns.
            Dim cln As AccountDataTable = CType(MyBase.Clone, AccountDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this type, as in Clone.
        ''' Returning the typed class keeps the typed accessors and events on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field to the existing column of the same name. Each lookup returns
        ''' Nothing when no column has that name, so a renamed column leaves its field unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnAcctName = MyBase.Columns("AcctName")
            Me.columnBillingFreq = MyBase.Columns("BillingFreq")
            Me.columnTuitionSel = MyBase.Columns("TuitionSel")
            Me.columnMTuition = MyBase.Columns("MTuition")
            Me.columnAccountFeeAmount = MyBase.Columns("AccountFeeAmount")
            Me.columnCT01 = MyBase.Columns("CT01")
            Me.columnCT02 = MyBase.Columns("CT02")
            Me.columnCT03 = MyBase.Columns("CT03")
            Me.columnCT04 = MyBase.Columns("CT04")
            Me.columnCT05 = MyBase.Columns("CT05")
            Me.columnCT06 = MyBase.Columns("CT06")
            Me.columnCT07 = MyBase.Columns("CT07")
            Me.columnCT08 = MyBase.Columns("CT08")
            Me.columnCT09 = MyBase.Columns("CT09")
            Me.columnCT10 = MyBase.Columns("CT10")
            Me.columnCT11 = MyBase.Columns("CT11")
            Me.columnCT12 = MyBase.Columns("CT12")
            Me.columnCTuition = MyBase.Columns("CTuition")
            Me.columnCCMonthly = MyBase.Columns("CCMonthly")
            Me.columnCCDate = MyBase.Columns("CCDate")
            Me.columnCCConsentID = MyBase.Columns("CCConsentID")
            Me.columnCCTrail = MyBase.Columns("CCTrail")
            Me.columnCCExpire = MyBase.Columns("CCExpire")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnLName = MyBase.Columns("LName")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnCCToken = MyBase.Columns("CCToken")
        End Sub

        ''' <summary>
        ''' Creates the 28 columns and their rules. The Columns.Add order fixes each column's index,
        ''' which is the order AddAccountRow relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' The Nothing argument means the column has no computed expression.
            ' MappingType.Element writes its values as child elements in XML.
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnAcctName = New Global.System.Data.DataColumn("AcctName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctName)
            Me.columnBillingFreq = New Global.System.Data.DataColumn("BillingFreq", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingFreq)
            Me.columnTuitionSel = New Global.System.Data.DataColumn("TuitionSel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuitionSel)
            Me.columnMTuition = New Global.System.Data.DataColumn("MTuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTuition)
            Me.columnAccountFeeAmount = New Global.System.Data.DataColumn("AccountFeeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountFeeAmount)
            Me.columnCT01 = New Global.System.Data.DataColumn("CT01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT01)
            Me.columnCT02 = New Global.System.Data.DataColumn("CT02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT02)
            Me.columnCT03 = New Global.System.Data.DataColumn("CT03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT03)
            Me.columnCT04 = New Global.System.Data.DataColumn("CT04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT04)
            Me.columnCT05 = New Global.System.Data.DataColumn("CT05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT05)
            Me.columnCT06 = New Global.System.Data.DataColumn("CT06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT06)
            Me.columnCT07 = New Global.System.Data.DataColumn("CT07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT07)
            Me.columnCT08 = New Global.System.Data.DataColumn("CT08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT08)
            Me.columnCT09 = New Global.System.Data.DataColumn("CT09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT09)
            Me.columnCT10 = New Global.System.Data.DataColumn("CT10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT10)
            Me.columnCT11 = New Global.System.Data.DataColumn("CT11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT11)
            Me.columnCT12 = New Global.System.Data.DataColumn("CT12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT12)
            Me.columnCTuition = New Global.System.Data.DataColumn("CTuition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTuition)
            ' The single Boolean column, at index 19.
            Me.columnCCMonthly = New Global.System.Data.DataColumn("CCMonthly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCMonthly)
            Me.columnCCDate = New Global.System.Data.DataColumn("CCDate", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCDate)
            Me.columnCCConsentID = New Global.System.Data.DataColumn("CCConsentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCConsentID)
            Me.columnCCTrail = New Global.System.Data.DataColumn("CCTrail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCTrail)
            Me.columnCCExpire = New Global.System.Data.DataColumn("CCExpire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCExpire)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnCCToken = New Global.System.Data.DataColumn("CCToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCToken)
            ' The True argument makes this unique constraint the table's primary key, which
            ' Rows.Find in FindByAcctID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcctID}, True))
            ' A row without an AcctID is refused, so every stored row can be found by its key.
            Me.columnAcctID.AllowDBNull = False
            Me.columnAcctID.Unique = True
            ' A read-only column cannot be changed on a row once that row is in the table.
            Me.columnAcctName.ReadOnly = True
            ' Length caps for the string columns. Assigning a longer string to any of them throws
            ' an ArgumentException instead of truncating the value.
            Me.columnAcctName.MaxLength = 536870910
            Me.columnCCTrail.MaxLength = 8
            Me.columnCCExpire.MaxLength = 5
            Me.columnEMail.MaxLength = 255
            Me.columnLName.MaxLength = 35
            Me.columnFName.MaxLength = 20
            Me.columnCCToken.MaxLength = 100
        End Sub

        ''' <summary>
        ''' Returns a detached row with the table's schema. The row joins the table only when it is
        ''' passed to AddAccountRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewAccountRow() As AccountRow
            ' The cast always succeeds because NewRow creates rows through NewRowFromBuilder.
            Return CType(Me.NewRow, AccountRow)
        End Function

        ''' <summary>
        ''' The base table calls this for each row it creates, so every row in this table is an
        ''' AccountRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row class to use when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' the typed AccountRowChanged handlers.
            MyBase.OnRowChanged(e)
            ' AccountRowChangedEvent is the delegate behind the AccountRowChanged event. Testing
            ' it skips building the event-args object when no handler is attached.
            If (Not (Me.AccountRowChangedEvent) Is Nothing) Then
                RaiseEvent AccountRowChanged(Me, New AccountRowChangeEvent(CType(e.Row, AccountRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, raised before the change is applied, so a handler that
            ' throws stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.AccountRowChangingEvent) Is Nothing) Then
                RaiseEvent AccountRowChanging(Me, New AccountRowChangeEvent(CType(e.Row, AccountRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for deletion. By this point the row is already marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.AccountRowDeletedEvent) Is Nothing) Then
                RaiseEvent AccountRowDeleted(Me, New AccountRowChangeEvent(CType(e.Row, AccountRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted. Like the other overrides, the typed event
            ' is raised only when a handler is attached.
            MyBase.OnRowDeleting(e)
            If (Not (Me.AccountRowDeletingEvent) Is Nothing) Then
                RaiseEvent AccountRowDeleting(Me, New AccountRowChangeEvent(CType(e.Row, AccountRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it deleted. The row therefore
        ''' does not show up later as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveAccountRow(ByVal row As AccountRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes this table for XML schema export. It returns a complex type holding an
        ''' inline-schema wildcard and a diffgram wildcard, and it makes sure xs holds the DB_Post
        ''' schema exactly once per identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DB_Post instance, used only to read the DataSet's namespace and
            ' serializable schema.
            Dim ds As DB_Post = New DB_Post()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: any number of elements from the XML Schema namespace, including
            ' none. Lax processing validates them only when a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: one diffgram element, which carries the row data. MinOccurs is 1,
            ' and MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader map the XML back to
            ' DB_Post and AccountDataTable.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AccountDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds a schema for this target namespace, each candidate is compared
            ' byte for byte with dsSchema so an identical copy is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once. s2 is cleared and reused for each candidate
                    ' schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first differing byte or at the end of s1. If two
                            ' 500-byte writes differ at byte 120, Position ends at 121 and the
                            ' next candidate is tried.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Because the lengths are equal, reaching the end of s1 means every
                            ' byte matched, so the schema is already present and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace, or when none of those schemas
            ' matched byte for byte. In the second case a further schema with the same namespace
            ' is added.
            xs.Add(dsSchema)
            Return type
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcctBillingRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached by the constructor. Every property goes through it to find its
        ''' column object.
        ''' </summary>
        Private tableAcctBilling As AcctBillingDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, which makes Me.Table usable on
            ' the next line.
            MyBase.New(rb)
            ' The cast holds because AcctBillingDataTable creates this row, so the row's table is
            ' always of that type.
            Me.tableAcctBilling = CType(Me.Table, AcctBillingDataTable)
        End Sub

        ''' <summary>
        ''' The getter casts the cell. A DBNull cell makes the cast throw InvalidCastException,
        ''' which is rethrown as StrongTypingException with the original kept as the inner
        ''' exception. Call IsSchIDNull first when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SchID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.SchIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcctBilling.SchIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as SchID. Check IsCycleNoNull before reading a cell that may be
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CycleNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.CycleNoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CycleNo' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcctBilling.CycleNoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Single column, so the stored value has single-precision rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Multiply() As Single
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.MultiplyColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Multiply' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableAcctBilling.MultiplyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean column. An empty cell throws on read instead of reading as False, so check
        ''' IsDiscTypeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DiscType() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.DiscTypeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscType' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableAcctBilling.DiscTypeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Single like Multiply, with the same DBNull handling as the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DiscAmount() As Single
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.DiscAmountColumn), Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscAmount' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableAcctBilling.DiscAmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Even for a String, a DBNull cell throws StrongTypingException instead of returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CycleName() As String
            Get
                Try
                    Return CType(Me(Me.tableAcctBilling.CycleNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CycleName' in table 'AcctBilling' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAcctBilling.CycleNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSchIDNull() As Boolean
            ' Tests the cell for DBNull without reading it through the typed getter. This is the
            ' safe check before reading SchID.
            Return Me.IsNull(Me.tableAcctBilling.SchIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSchIDNull()
            ' Stores Convert.DBNull so the cell becomes empty. The typed getter throws for it
            ' until a value is set again.
            Me(Me.tableAcctBilling.SchIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCycleNoNull() As Boolean
            Return Me.IsNull(Me.tableAcctBilling.CycleNoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCycleNoNull()
            ' Empties the cell, after which the CycleNo getter throws until a new value is stored.
            Me(Me.tableAcctBilling.CycleNoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMultiplyNull() As Boolean
            Return Me.IsNull(Me.tableAcctBilling.MultiplyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMultiplyNull()
            ' Empties the Multiply cell, after which the typed getter throws until a new value is
            ' stored.
            Me(Me.tableAcctBilling.MultiplyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDiscTypeNull() As Boolean
            Return Me.IsNull(Me.tableAcctBilling.DiscTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDiscTypeNull()
            ' Empties the cell, after which the typed getter throws until a new value is stored.
            Me(Me.tableAcctBilling.DiscTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDiscAmountNull() As Boolean
            Return Me.IsNull(Me.tableAcctBilling.DiscAmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDiscAmountNull()
            ' Empties the cell, after which the typed getter throws until a new value is stored.
            Me(Me.tableAcctBilling.DiscAmountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCycleNameNull() As Boolean
            Return Me.IsNull(Me.tableAcctBilling.CycleNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCycleNameNull()
            ' Empties the cell, after which the typed getter throws until a new value is stored.
            Me(Me.tableAcctBilling.CycleNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AcctMailRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, set in the constructor from Me.Table.
        ''' </summary>
        Private tableAcctMail As AcctMailDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because AcctMailDataTable creates these rows.
            Me.tableAcctMail = CType(Me.Table, AcctMailDataTable)
        End Sub

        ''' <summary>
        ''' Unlike Status, this getter has no Try block and the class has no IsAcctIDNull, so a
        ''' DBNull cell surfaces as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AcctID() As Integer
            Get
                Return CType(Me(Me.tableAcctMail.AcctIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcctMail.AcctIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Status may be empty. Check IsStatusNull before reading, because a DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Status() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAcctMail.StatusColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'AcctMail' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAcctMail.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableAcctMail.StatusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetStatusNull()
            ' Empties the Status cell, after which the Status getter throws until a value is
            ' stored.
            Me(Me.tableAcctMail.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChgCodeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owning ChgCodeDataTable in tableChgCode, which every property below reads its
        ''' column from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChgCode = CType(Me.Table, ChgCodeDataTable)
        End Sub

        ''' <summary>
        ''' Same DBNull handling as the other SchID getter, with a message naming the ChgCode table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SchID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableChgCode.SchIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableChgCode.SchIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No Try block here, so a DBNull ChgID throws InvalidCastException instead of
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ChgID() As Integer
            Get
                Return CType(Me(Me.tableChgCode.ChgIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableChgCode.ChgIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String column. An empty cell throws on read instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property GLNo() As String
            Get
                Try
                    Return CType(Me(Me.tableChgCode.GLNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLNo' in table 'ChgCode' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableChgCode.GLNoColumn) = value
            End Set
        End Property

    End Class

End Class

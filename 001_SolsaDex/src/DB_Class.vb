' Extends a DataSet with strongly typed row classes. Each class wraps DataRow's untyped indexer in
' properties that read and write one column as Integer, Short, Single, Decimal or String. Every
' row reaches its columns through a field that holds its owning typed table, and the constructors
' shown set that field by casting the row's Table. Most getters catch InvalidCastException and
' rethrow it as StrongTypingException naming the column, so callers test the matching Is...Null
' function before reading. The Set...Null methods store DBNull, after which that test returns True
' and the wrapped getter throws.
Partial Class DB_Class
    Inherits DataSet

    Partial Public Class ClWaitListRow
        Inherits DataRow

        ''' <summary>
        ''' Returns True when the Phone cell holds DBNull, using DataRow.IsNull keyed by the column
        ''' object from the typed ClWaitList table field. DebuggerNonUserCode makes the debugger
        ''' step over this and every similarly marked member, so breakpoints inside may be skipped
        ''' when stepping.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableClWaitList.PhoneColumn)
        End Function

        ''' <summary>
        ''' Stores Convert.DBNull, which is DBNull.Value, through the normal indexer. The usual
        ''' DataRow rules therefore apply: column change events fire, an Unchanged attached row
        ''' becomes Modified, and constraints on the column are still enforced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPhoneNull()
            Me(Me.tableClWaitList.PhoneColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test as IsPhoneNull, applied to the Notes column; it reads the cell without
        ''' converting it, so it cannot throw a cast error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableClWaitList.NotesColumn)
        End Function

        ''' <summary>
        ''' Clears Notes to DBNull; afterwards IsNotesNull returns True until a non-null value is
        ''' written through the indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNotesNull()
            Me(Me.tableClWaitList.NotesColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for AcctID. It checks only for DBNull, so a zero or empty value stored in the
        ''' cell counts as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAcctIDNull() As Boolean
            Return Me.IsNull(Me.tableClWaitList.AcctIDColumn)
        End Function

        ''' <summary>
        ''' Clears AcctID to DBNull in the current version of the row; the original version keeps
        ''' its old value until AcceptChanges is called on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAcctIDNull()
            Me(Me.tableClWaitList.AcctIDColumn) = System.Convert.DBNull
        End Sub

    End Class
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ClMeasurementsRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table that owns this row. The constructor sets it once, and every property and
        ''' null helper uses its column properties as indexer keys.
        ''' </summary>
        Private tableClMeasurements As ClMeasurementsDataTable

        ''' <summary>
        ''' Friend, so rows of this type can be built only from within the same assembly, from a
        ''' DataRowBuilder handed over during row creation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs after MyBase.New because the base constructor is what attaches Table.
            ' If the row belonged to a table of another type, CType would throw
            ' InvalidCastException here and no row would be created.
            Me.tableClMeasurements = CType(Me.Table, ClMeasurementsDataTable)
        End Sub

        ''' <summary>
        ''' StuID has no Try/Catch and no null helper pair, so a DBNull cell reaches the caller as a
        ''' plain InvalidCastException from the conversion rather than a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StuID() As Integer
            Get
                Return CType(Me(Me.tableClMeasurements.StuIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed and handed to the DataRow indexer, which checks it against
                ' the column's type and any constraints the table defines on it.
                Me(Me.tableClMeasurements.StuIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text column. A DBNull cell cannot become a String here, so the getter throws; use
        ''' IsStuNameNull first when the value may be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StuName() As String
            Get
                ' Only InvalidCastException is caught. Other errors from the indexer, such as
                ' reading a deleted row, pass through unchanged.
                Try
                    Return CType(Me(Me.tableClMeasurements.StuNameColumn), String)
                Catch e As InvalidCastException
                    ' The original exception is kept as the inner exception, and the message names
                    ' both column and table so the failing cell can be found from the error alone.
                    Throw New StrongTypingException("The value for column 'StuName' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableClMeasurements.StuNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: with the Status cell set by SetStatusNull, CType raises InvalidCastException,
        ''' the Catch turns it into a StrongTypingException about 'Status', and IsStatusNull would
        ''' have returned True beforehand.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Status() As Integer
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.StatusColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Status' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableClMeasurements.StatusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Single column. Example: after Bust = 34.5F the getter returns 34.5, and IsBustNull is
        ''' False. After SetBustNull, IsBustNull is True and this getter throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Bust() As Single
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.BustColumn), Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Bust' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                ' Setting any value, including 0, replaces a DBNull. Only SetBustNull puts the
                ' cell back to null.
                Me(Me.tableClMeasurements.BustColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Single wrapper pattern as Bust, keyed by HipsColumn; Single holds about seven
        ''' significant digits, so values that round-trip through text may differ in their last
        ''' digit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Hips() As Single
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.HipsColumn), Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Hips' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableClMeasurements.HipsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Waist follows the Bust pattern; the property and its IsWaistNull/SetWaistNull helpers
        ''' all address WaistColumn, so renaming one column needs all three changed together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Waist() As Single
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.WaistColumn), Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Waist' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableClMeasurements.WaistColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Inseam getter and setter use InseamColumn. A DBNull cell makes only the getter fail; the
        ''' setter always writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Inseam() As Single
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.InseamColumn), Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Inseam' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableClMeasurements.InseamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Girth is the last measurement property. Its null helpers at the end of the class use the
        ''' same column key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Girth() As Single
            Get
                Try
                    Return CType(Me(Me.tableClMeasurements.GirthColumn), Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Girth' in table 'ClMeasurements' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Single)
                Me(Me.tableClMeasurements.GirthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads StuNameColumn without conversion, so this is the way to detect a missing name
        ''' without catching StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsStuNameNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.StuNameColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull to the name cell; the StuName getter will then throw until a string is
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetStuNameNull()
            Me(Me.tableClMeasurements.StuNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell a missing Status from a real value before the Integer getter, which
        ''' has no way to return "no value", is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.StatusColumn)
        End Function

        ''' <summary>
        ''' Clears Status to DBNull, so it takes part in the row's change tracking like any other
        ''' write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetStatusNull()
            Me(Me.tableClMeasurements.StatusColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for Bust, checked before the Single getter to avoid the StrongTypingException
        ''' path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBustNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.BustColumn)
        End Function

        ''' <summary>
        ''' Clears Bust; a value of 0 and DBNull are different states, and only this method produces
        ''' the latter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBustNull()
            Me(Me.tableClMeasurements.BustColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Hips cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHipsNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.HipsColumn)
        End Function

        ''' <summary>
        ''' Sets the Hips cell to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHipsNull()
            Me(Me.tableClMeasurements.HipsColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Waist cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsWaistNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.WaistColumn)
        End Function

        ''' <summary>
        ''' Sets the Waist cell to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetWaistNull()
            Me(Me.tableClMeasurements.WaistColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Inseam cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInseamNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.InseamColumn)
        End Function

        ''' <summary>
        ''' Sets the Inseam cell to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInseamNull()
            Me(Me.tableClMeasurements.InseamColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Girth cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsGirthNull() As Boolean
            Return Me.IsNull(Me.tableClMeasurements.GirthColumn)
        End Function

        ''' <summary>
        ''' Sets the Girth cell to DBNull; IsGirthNull then reports True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetGirthNull()
            Me(Me.tableClMeasurements.GirthColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TeacherRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed Teacher table that owns the row, filled in by the constructor and used as the
        ''' source of every column key below.
        ''' </summary>
        Private tableTeacher As TeacherDataTable
        
        ''' <summary>
        ''' Builds a row from a DataRowBuilder and caches the owning table with the same
        ''' post-base-constructor cast used by the other row classes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTeacher = CType(Me.Table,TeacherDataTable)
        End Sub
        
        ''' <summary>
        ''' StaffID reads like StuID: it has no DBNull wrapping and no null helper pair, so a null
        ''' cell surfaces as InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StaffID() As Integer
            Get
                Return CType(Me(Me.tableTeacher.StaffIDColumn),Integer)
            End Get
            Set
                ' Set has no parameter list, so VB supplies the implicit value parameter of the
                ' property's type, Integer.
                Me(Me.tableTeacher.StaffIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column that may be null. Read it only after IsStaffTypeNull returns False, or be
        ''' ready for StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StaffType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTeacher.StaffTypeColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StaffType' in table 'Teacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeacher.StaffTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getter for TchName. An empty string converts normally; only DBNull or another
        ''' unconvertible value triggers the wrapped exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TchName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTeacher.TchNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TchName' in table 'Teacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeacher.TchNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when StaffType holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsStaffTypeNull() As Boolean
            Return Me.IsNull(Me.tableTeacher.StaffTypeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into StaffType through the indexer, subject to the column's null rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetStaffTypeNull()
            Me(Me.tableTeacher.StaffTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when TchName holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTchNameNull() As Boolean
            Return Me.IsNull(Me.tableTeacher.TchNameColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into TchName; the getter then throws until a name is written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTchNameNull()
            Me(Me.tableTeacher.TchNameColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MailCodeRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed MailCode table owning this row; both properties below key off its columns.
        ''' </summary>
        Private tableMailCode As MailCodeDataTable
        
        ''' <summary>
        ''' Creates the row from a builder and caches the owning MailCode table by casting Table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableMailCode = CType(Me.Table,MailCodeDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the ID properties of the other classes, this code column is wrapped and has null
        ''' helpers, so a MailCode row can exist without a code value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MailCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMailCode.MailCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MailCode' in table 'MailCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMailCode.MailCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. A DBNull cell makes the getter throw StrongTypingException naming
        ''' 'Description' in 'MailCode'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMailCode.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'MailCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMailCode.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for the code column. Use it before reading MailCode on rows where the code may
        ''' be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMailCodeNull() As Boolean
            Return Me.IsNull(Me.tableMailCode.MailCodeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the code column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMailCodeNull()
            Me(Me.tableMailCode.MailCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Description.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMailCode.DescriptionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into Description; other columns of the row are untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDescriptionNull()
            Me(Me.tableMailCode.DescriptionColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClassRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed Class table owning this row. All fourteen properties use its column objects.
        ''' </summary>
        Private tableClass As ClassDataTable
        
        ''' <summary>
        ''' Builds the row and caches the owning Class table; the cast fails with
        ''' InvalidCastException if Table is of another type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableClass = CType(Me.Table,ClassDataTable)
        End Sub
        
        ''' <summary>
        ''' SchID is wrapped for DBNull, unlike ClID below, so it is the nullable one of the two
        ''' Integer columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClass.SchIDColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SchID' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.SchIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClID() As Integer
            Get
                ' ClID reads without a Try, so a DBNull cell here gives a raw
                ' InvalidCastException.
                Return CType(Me(Me.tableClass.ClIDColumn),Integer)
            End Get
            Set
                Me(Me.tableClass.ClIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of several text columns. No null helpers for the Class columns appear here, so the
        ''' DataRow.IsNull overloads that take a column name or DataColumn are the way to test
        ''' before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClType() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClType' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClLevel is stored and returned as text, with no parsing or validation in the accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClLevelColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClLevel' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClLevelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same text wrapper pattern for ClRoom.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClRoom() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClRoomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClRoom' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClRoomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClDay is a String, so any checking of its contents is left to the code that writes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClDayColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClDay' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClDayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClTime is held as text. Sorting or comparing these values compares characters, not
        ''' times: for example "10:00" sorts before "9:00".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClTimeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClTime' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClStop is text like ClStart. No check ties it to ClStart, so a stop value earlier than
        ''' the start is stored as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClStop() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClStopColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClStop' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClStopColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClStart returns the stored string unchanged; a DBNull cell raises StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClStartColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClStart' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClStartColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with a range of -32768 to 32767. The setter accepts only a Short, so larger
        ''' counts must be converted, and fail, in the caller before they reach the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClCur() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClCurColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClCur' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                ' No relationship to ClMax is enforced when this is set; the two cells are written
                ' independently.
                Me(Me.tableClass.ClCurColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column read with the same DBNull wrapping as ClCur.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClMax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClMaxColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClMax' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClMaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClInstructor is held as free text, not as a key into another table, in this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClInstructor() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClInstructorColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClInstructor' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClInstructorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text getter for ClDescription; an empty string is a valid value and is distinct from
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClDescription' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClass.ClDescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values: for example 125.50 stays 125.50 and sums of amounts
        ''' do not drift, unlike the Single measurement columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClTuition() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClass.ClTuitionColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClTuition' in table 'Class' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell; the indexer checks it against the column's
                ' type and constraints like the other setters.
                Me(Me.tableClass.ClTuitionColumn) = value
            End Set
        End Property
        
    End Class
End Class

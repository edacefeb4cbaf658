Partial Public Class DB_MainMenu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountMCDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountMCRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountMCRowChanged As AccountMCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountMCRowDeleting As AccountMCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountMCRowDeleted As AccountMCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountMCRow(ByVal row As AccountMCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountMCRow(ByVal AcctID As Integer, ByVal AcctName As String, ByVal Phone As String, ByVal Status As Integer, ByVal DateReg As Date, ByVal LName As String, ByVal FName As String, ByVal EMail As String) As AccountMCRow
            Dim rowAccountMCRow As AccountMCRow = CType(Me.NewRow,AccountMCRow)
            Dim columnValuesArray() As Object = New Object() {AcctID, AcctName, Phone, Status, DateReg, LName, FName, EMail}
            rowAccountMCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountMCRow)
            Return rowAccountMCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcctID(ByVal AcctID As Integer) As AccountMCRow
            Return CType(Me.Rows.Find(New Object() {AcctID}),AccountMCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountMCDataTable = CType(MyBase.Clone,AccountMCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountMCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnAcctName = MyBase.Columns("AcctName")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDateReg = MyBase.Columns("DateReg")
            Me.columnLName = MyBase.Columns("LName")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnEMail = MyBase.Columns("EMail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAcctID = New Global.System.Data.DataColumn("AcctID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctID)
            Me.columnAcctName = New Global.System.Data.DataColumn("AcctName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctName)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDateReg = New Global.System.Data.DataColumn("DateReg", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReg)
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            Me.columnFName = New Global.System.Data.DataColumn("FName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFName)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAcctID}, true))
            Me.columnAcctID.AllowDBNull = false
            Me.columnAcctID.Unique = true
            Me.columnAcctName.ReadOnly = true
            Me.columnAcctName.MaxLength = 536870910
            Me.columnPhone.MaxLength = 14
            Me.columnLName.MaxLength = 35
            Me.columnFName.MaxLength = 20
            Me.columnEMail.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccountMCRow() As AccountMCRow
            Return CType(Me.NewRow,AccountMCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccountMCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccountMCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AccountMCRowChanged(Me, New AccountMCRowChangeEvent(CType(e.Row,AccountMCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AccountMCRowChanging(Me, New AccountMCRowChangeEvent(CType(e.Row,AccountMCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AccountMCRowDeleted(Me, New AccountMCRowChangeEvent(CType(e.Row,AccountMCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AccountMCRowDeleting(Me, New AccountMCRowChangeEvent(CType(e.Row,AccountMCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAccountMCRow(ByVal row As AccountMCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_MainMenu = New DB_MainMenu()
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
            attribute2.FixedValue = "AccountMCDataTable"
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
    Partial Public Class SchoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnDefaultCity As Global.System.Data.DataColumn
        
        Private columnDefaultState As Global.System.Data.DataColumn
        
        Private columnDefaultZip As Global.System.Data.DataColumn
        
        Private columnDefaultAreaCode As Global.System.Data.DataColumn
        
        Private columnPhoneMask As Global.System.Data.DataColumn
        
        Private columnClassTuition As Global.System.Data.DataColumn
        
        Private columnDiscType As Global.System.Data.DataColumn
        
        Private columnDiscAmount As Global.System.Data.DataColumn
        
        Private columnDiscRound As Global.System.Data.DataColumn
        
        Private columnClassSizeMax As Global.System.Data.DataColumn
        
        Private columnClassLength As Global.System.Data.DataColumn
        
        Private columnLateChgType As Global.System.Data.DataColumn
        
        Private columnLateChgAmt As Global.System.Data.DataColumn
        
        Private columnSName As Global.System.Data.DataColumn
        
        Private columnSAddress As Global.System.Data.DataColumn
        
        Private columnSAddress2 As Global.System.Data.DataColumn
        
        Private columnSCity As Global.System.Data.DataColumn
        
        Private columnSState As Global.System.Data.DataColumn
        
        Private columnSZip As Global.System.Data.DataColumn
        
        Private columnSPhone As Global.System.Data.DataColumn
        
        Private columnSFax As Global.System.Data.DataColumn
        
        Private columnSContact As Global.System.Data.DataColumn
        
        Private columnSessionName As Global.System.Data.DataColumn
        
        Private columnSRegNo As Global.System.Data.DataColumn
        
        Private columnSPassWord As Global.System.Data.DataColumn
        
        Private columnOPassWord As Global.System.Data.DataColumn
        
        Private columnCPassword As Global.System.Data.DataColumn
        
        Private columnAcctProg As Global.System.Data.DataColumn
        
        Private columnBankAcct As Global.System.Data.DataColumn
        
        Private columnCustDepAcct As Global.System.Data.DataColumn
        
        Private columnRefundAcct As Global.System.Data.DataColumn
        
        Private columnARAcct As Global.System.Data.DataColumn
        
        Private columnDiscountAcct As Global.System.Data.DataColumn
        
        Private columnST1Acct As Global.System.Data.DataColumn
        
        Private columnST1Desc As Global.System.Data.DataColumn
        
        Private columnST1Rate As Global.System.Data.DataColumn
        
        Private columnST2Acct As Global.System.Data.DataColumn
        
        Private columnST2Desc As Global.System.Data.DataColumn
        
        Private columnST2Rate As Global.System.Data.DataColumn
        
        Private columnBackupDate As Global.System.Data.DataColumn
        
        Private columnBackupPath As Global.System.Data.DataColumn
        
        Private columnClassSortOrder As Global.System.Data.DataColumn
        
        Private columnConfirmNote As Global.System.Data.DataColumn
        
        Private columnStatementNote As Global.System.Data.DataColumn
        
        Private columnPaymentTerms As Global.System.Data.DataColumn
        
        Private columnCouponNote As Global.System.Data.DataColumn
        
        Private columnRegistrationNote As Global.System.Data.DataColumn
        
        Private columnReceiptNote As Global.System.Data.DataColumn
        
        Private columnCostumeNote As Global.System.Data.DataColumn
        
        Private columnRConfirmNote As Global.System.Data.DataColumn
        
        Private columnTuitionSelect As Global.System.Data.DataColumn
        
        Private columnBalFwd As Global.System.Data.DataColumn
        
        Private columnBackColor As Global.System.Data.DataColumn
        
        Private columnStudentGradeUpdate As Global.System.Data.DataColumn
        
        Private columnClassConflictChk As Global.System.Data.DataColumn
        
        Private columnHideAcct As Global.System.Data.DataColumn
        
        Private columnRegStu01 As Global.System.Data.DataColumn
        
        Private columnRegStu02 As Global.System.Data.DataColumn
        
        Private columnRegStu03 As Global.System.Data.DataColumn
        
        Private columnRegStu04 As Global.System.Data.DataColumn
        
        Private columnRegStu05 As Global.System.Data.DataColumn
        
        Private columnRegStu06 As Global.System.Data.DataColumn
        
        Private columnShipName As Global.System.Data.DataColumn
        
        Private columnShipAddr As Global.System.Data.DataColumn
        
        Private columnShipAddr2 As Global.System.Data.DataColumn
        
        Private columnShipCity As Global.System.Data.DataColumn
        
        Private columnShipState As Global.System.Data.DataColumn
        
        Private columnShipZip As Global.System.Data.DataColumn
        
        Private columnShipPhone As Global.System.Data.DataColumn
        
        Private columnCloseout As Global.System.Data.DataColumn
        
        Private columnDrawer As Global.System.Data.DataColumn
        
        Private columnSWebSite As Global.System.Data.DataColumn
        
        Private columnCCProcessor As Global.System.Data.DataColumn
        
        Private columnCCMerchantNo As Global.System.Data.DataColumn
        
        Private columnCCUserName As Global.System.Data.DataColumn
        
        Private columnCCPassword As Global.System.Data.DataColumn
        
        Private columnSTaxID As Global.System.Data.DataColumn
        
        Private columnSEMail As Global.System.Data.DataColumn
        
        Private columnEMailSig As Global.System.Data.DataColumn
        
        Private columnEMailSrvr As Global.System.Data.DataColumn
        
        Private columnEMailAcct As Global.System.Data.DataColumn
        
        Private columnEMailPwrd As Global.System.Data.DataColumn
        
        Private columnEMailAuth As Global.System.Data.DataColumn
        
        Private columnEMailPort As Global.System.Data.DataColumn
        
        Private columnStmtFmt As Global.System.Data.DataColumn
        
        Private columnStmtType As Global.System.Data.DataColumn
        
        Private columnStmtSNames As Global.System.Data.DataColumn
        
        Private columnTaxCreditNote As Global.System.Data.DataColumn
        
        Private columnEMailCon As Global.System.Data.DataColumn
        
        Private columnEMailReg As Global.System.Data.DataColumn
        
        Private columnEMailRec As Global.System.Data.DataColumn
        
        Private columnEMailStm As Global.System.Data.DataColumn
        
        Private columnYearUpdate As Global.System.Data.DataColumn
        
        Private columnEMailSize As Global.System.Data.DataColumn
        
        Private columnCCBatchNo As Global.System.Data.DataColumn
        
        Private columnCCMaxAmt As Global.System.Data.DataColumn
        
        Private columnStmtTitle As Global.System.Data.DataColumn
        
        Private columnEMailChr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "School"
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
        Public ReadOnly Property SchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultAreaCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultAreaCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneMaskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneMask
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClassTuitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassTuition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscRoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscRound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClassSizeMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassSizeMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClassLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LateChgTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLateChgType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LateChgAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLateChgAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSContact
            End Get
        End Property
        
    End Class
    
End Class

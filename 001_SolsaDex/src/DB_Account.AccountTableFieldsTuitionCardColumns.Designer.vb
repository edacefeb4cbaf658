Partial Public Class DB_Account
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AccountDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountRow)
        
        Private columnSchID As Global.System.Data.DataColumn
        
        Private columnAcctID As Global.System.Data.DataColumn
        
        Private columnLName As Global.System.Data.DataColumn
        
        Private columnFName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnDateReg As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnInactiveDate As Global.System.Data.DataColumn
        
        Private columnPrivateF As Global.System.Data.DataColumn
        
        Private columnP1Name As Global.System.Data.DataColumn
        
        Private columnP1Phone As Global.System.Data.DataColumn
        
        Private columnP1Work As Global.System.Data.DataColumn
        
        Private columnP2Name As Global.System.Data.DataColumn
        
        Private columnP2Phone As Global.System.Data.DataColumn
        
        Private columnP2Work As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnMTuition As Global.System.Data.DataColumn
        
        Private columnClassTime As Global.System.Data.DataColumn
        
        Private columnLastPmtDate As Global.System.Data.DataColumn
        
        Private columnLastPmtAmt As Global.System.Data.DataColumn
        
        Private columnBillingFreq As Global.System.Data.DataColumn
        
        Private columnP1Cell As Global.System.Data.DataColumn
        
        Private columnP2Cell As Global.System.Data.DataColumn
        
        Private columnE1Name As Global.System.Data.DataColumn
        
        Private columnE1Phone As Global.System.Data.DataColumn
        
        Private columnE2Name As Global.System.Data.DataColumn
        
        Private columnE2Phone As Global.System.Data.DataColumn
        
        Private columnE3Name As Global.System.Data.DataColumn
        
        Private columnE3Phone As Global.System.Data.DataColumn
        
        Private columnE4Name As Global.System.Data.DataColumn
        
        Private columnE4Phone As Global.System.Data.DataColumn
        
        Private columnTuitionSel As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnAcctSSN As Global.System.Data.DataColumn
        
        Private columnCTuition As Global.System.Data.DataColumn
        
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
        
        Private columnCCType As Global.System.Data.DataColumn
        
        Private columnCCNumber As Global.System.Data.DataColumn
        
        Private columnCCExpire As Global.System.Data.DataColumn
        
        Private columnCCTrail As Global.System.Data.DataColumn
        
        Private columnAlert As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnCCMonthly As Global.System.Data.DataColumn
        
        Private columnCCDate As Global.System.Data.DataColumn
        
        Private columnAccountFee As Global.System.Data.DataColumn
        
        Private columnAccountFeeAmount As Global.System.Data.DataColumn
        
        Private columnNoStudents As Global.System.Data.DataColumn
        
        Private columnCCCVV As Global.System.Data.DataColumn
        
        Private columnP1EMail As Global.System.Data.DataColumn
        
        Private columnP2EMail As Global.System.Data.DataColumn
        
        Private columnCCFName As Global.System.Data.DataColumn
        
        Private columnCCLName As Global.System.Data.DataColumn
        
        Private columnCCAddress As Global.System.Data.DataColumn
        
        Private columnCCCity As Global.System.Data.DataColumn
        
        Private columnCCState As Global.System.Data.DataColumn
        
        Private columnCCZip As Global.System.Data.DataColumn
        
        Private columnCCConsentID As Global.System.Data.DataColumn
        
        Private columnCCToken As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountRowChanging As AccountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountRowChanged As AccountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountRowDeleting As AccountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AccountRowDeleted As AccountRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CT12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCExpireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCExpire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCTrailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCTrail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCMonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCMonthly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccountFeeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountFeeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoStudentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoStudents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCCVVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCCVV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P1EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1EMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P2EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2EMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCFNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCFName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCLNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCLName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCConsentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCConsentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CCTokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCToken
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountRow
            Get
                Return CType(Me.Rows(index),AccountRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAccountRow(ByVal row As AccountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAccountRow( _
                    ByVal SchID As Integer,  _
                    ByVal AcctID As Integer,  _
                    ByVal LName As String,  _
                    ByVal FName As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal ZipCode As String,  _
                    ByVal Phone As String,  _
                    ByVal DateReg As Date,  _
                    ByVal Status As Integer,  _
                    ByVal InactiveDate As Date,  _
                    ByVal PrivateF As Boolean,  _
                    ByVal P1Name As String,  _
                    ByVal P1Phone As String,  _
                    ByVal P1Work As String,  _
                    ByVal P2Name As String,  _
                    ByVal P2Phone As String,  _
                    ByVal P2Work As String,  _
                    ByVal Balance As Decimal,  _
                    ByVal MTuition As Decimal,  _
                    ByVal ClassTime As Short,  _
                    ByVal LastPmtDate As Date,  _
                    ByVal LastPmtAmt As Decimal,  _
                    ByVal BillingFreq As Short,  _
                    ByVal P1Cell As String,  _
                    ByVal P2Cell As String,  _
                    ByVal E1Name As String,  _
                    ByVal E1Phone As String,  _
                    ByVal E2Name As String,  _
                    ByVal E2Phone As String,  _
                    ByVal E3Name As String,  _
                    ByVal E3Phone As String,  _
                    ByVal E4Name As String,  _
                    ByVal E4Phone As String,  _
                    ByVal TuitionSel As Short,  _
                    ByVal Notes As String,  _
                    ByVal EMail As String,  _
                    ByVal AcctSSN As String,  _
                    ByVal CTuition As Decimal,  _
                    ByVal CT01 As Decimal,  _
                    ByVal CT02 As Decimal,  _
                    ByVal CT03 As Decimal,  _
                    ByVal CT04 As Decimal,  _
                    ByVal CT05 As Decimal,  _
                    ByVal CT06 As Decimal,  _
                    ByVal CT07 As Decimal,  _
                    ByVal CT08 As Decimal,  _
                    ByVal CT09 As Decimal,  _
                    ByVal CT10 As Decimal,  _
                    ByVal CT11 As Decimal,  _
                    ByVal CT12 As Decimal,  _
                    ByVal CCType As Short,  _
                    ByVal CCNumber As String,  _
                    ByVal CCExpire As String,  _
                    ByVal CCTrail As String,  _
                    ByVal Alert As String,  _
                    ByVal Source As String,  _
                    ByVal CCMonthly As Boolean,  _
                    ByVal CCDate As Short,  _
                    ByVal AccountFee As String,  _
                    ByVal AccountFeeAmount As Decimal,  _
                    ByVal NoStudents As Short,  _
                    ByVal CCCVV As String,  _
                    ByVal P1EMail As String,  _
                    ByVal P2EMail As String,  _
                    ByVal CCFName As String,  _
                    ByVal CCLName As String,  _
                    ByVal CCAddress As String,  _
                    ByVal CCCity As String,  _
                    ByVal CCState As String,  _
                    ByVal CCZip As String,  _
                    ByVal CCConsentID As Integer,  _
                    ByVal CCToken As String) As AccountRow
            Dim rowAccountRow As AccountRow = CType(Me.NewRow,AccountRow)
            Dim columnValuesArray() As Object = New Object() {SchID, AcctID, LName, FName, Address, City, State, ZipCode, Phone, DateReg, Status, InactiveDate, PrivateF, P1Name, P1Phone, P1Work, P2Name, P2Phone, P2Work, Balance, MTuition, ClassTime, LastPmtDate, LastPmtAmt, BillingFreq, P1Cell, P2Cell, E1Name, E1Phone, E2Name, E2Phone, E3Name, E3Phone, E4Name, E4Phone, TuitionSel, Notes, EMail, AcctSSN, CTuition, CT01, CT02, CT03, CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CCType, CCNumber, CCExpire, CCTrail, Alert, Source, CCMonthly, CCDate, AccountFee, AccountFeeAmount, NoStudents, CCCVV, P1EMail, P2EMail, CCFName, CCLName, CCAddress, CCCity, CCState, CCZip, CCConsentID, CCToken}
            rowAccountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAccountRow)
            Return rowAccountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAcctID(ByVal AcctID As Integer) As AccountRow
            Return CType(Me.Rows.Find(New Object() {AcctID}),AccountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccountDataTable = CType(MyBase.Clone,AccountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccountDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnLName = MyBase.Columns("LName")
            Me.columnFName = MyBase.Columns("FName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnDateReg = MyBase.Columns("DateReg")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnInactiveDate = MyBase.Columns("InactiveDate")
            Me.columnPrivateF = MyBase.Columns("PrivateF")
            Me.columnP1Name = MyBase.Columns("P1Name")
            Me.columnP1Phone = MyBase.Columns("P1Phone")
            Me.columnP1Work = MyBase.Columns("P1Work")
            Me.columnP2Name = MyBase.Columns("P2Name")
            Me.columnP2Phone = MyBase.Columns("P2Phone")
            Me.columnP2Work = MyBase.Columns("P2Work")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnMTuition = MyBase.Columns("MTuition")
            Me.columnClassTime = MyBase.Columns("ClassTime")
            Me.columnLastPmtDate = MyBase.Columns("LastPmtDate")
            Me.columnLastPmtAmt = MyBase.Columns("LastPmtAmt")
            Me.columnBillingFreq = MyBase.Columns("BillingFreq")
            Me.columnP1Cell = MyBase.Columns("P1Cell")
            Me.columnP2Cell = MyBase.Columns("P2Cell")
            Me.columnE1Name = MyBase.Columns("E1Name")
            Me.columnE1Phone = MyBase.Columns("E1Phone")
            Me.columnE2Name = MyBase.Columns("E2Name")
            Me.columnE2Phone = MyBase.Columns("E2Phone")
            Me.columnE3Name = MyBase.Columns("E3Name")
            Me.columnE3Phone = MyBase.Columns("E3Phone")
            Me.columnE4Name = MyBase.Columns("E4Name")
            Me.columnE4Phone = MyBase.Columns("E4Phone")
            Me.columnTuitionSel = MyBase.Columns("TuitionSel")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnAcctSSN = MyBase.Columns("AcctSSN")
            Me.columnCTuition = MyBase.Columns("CTuition")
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
            Me.columnCCType = MyBase.Columns("CCType")
            Me.columnCCNumber = MyBase.Columns("CCNumber")
            Me.columnCCExpire = MyBase.Columns("CCExpire")
            Me.columnCCTrail = MyBase.Columns("CCTrail")
            Me.columnAlert = MyBase.Columns("Alert")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnCCMonthly = MyBase.Columns("CCMonthly")
            Me.columnCCDate = MyBase.Columns("CCDate")
            Me.columnAccountFee = MyBase.Columns("AccountFee")
            Me.columnAccountFeeAmount = MyBase.Columns("AccountFeeAmount")
            Me.columnNoStudents = MyBase.Columns("NoStudents")
            Me.columnCCCVV = MyBase.Columns("CCCVV")
            Me.columnP1EMail = MyBase.Columns("P1EMail")
            Me.columnP2EMail = MyBase.Columns("P2EMail")
            Me.columnCCFName = MyBase.Columns("CCFName")
            Me.columnCCLName = MyBase.Columns("CCLName")
            Me.columnCCAddress = MyBase.Columns("CCAddress")
            Me.columnCCCity = MyBase.Columns("CCCity")
            Me.columnCCState = MyBase.Columns("CCState")
            Me.columnCCZip = MyBase.Columns("CCZip")
            Me.columnCCConsentID = MyBase.Columns("CCConsentID")
            Me.columnCCToken = MyBase.Columns("CCToken")
        End Sub
        
    End Class
    
End Class

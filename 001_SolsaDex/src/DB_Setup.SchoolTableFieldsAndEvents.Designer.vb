Option Strict Off
Option Explicit On

Partial Public Class DB_Setup
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailPwrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailPwrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailAuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailAuth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StmtFmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStmtFmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StmtTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStmtType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StmtSNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStmtSNames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TaxCreditNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCreditNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailReg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailRecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailRec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailStmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailStm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YearUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CCBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CCMaxAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCMaxAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property StmtTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStmtTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EMailChrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailChr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SchoolRow
            Get
                Return CType(Me.Rows(index),SchoolRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event SchoolRowChanging As SchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event SchoolRowChanged As SchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event SchoolRowDeleting As SchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event SchoolRowDeleted As SchoolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddSchoolRow(ByVal row As SchoolRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddSchoolRow( _
                    ByVal SchID As Integer,  _
                    ByVal DefaultCity As String,  _
                    ByVal DefaultState As String,  _
                    ByVal DefaultZip As String,  _
                    ByVal DefaultAreaCode As String,  _
                    ByVal PhoneMask As String,  _
                    ByVal ClassTuition As Single,  _
                    ByVal DiscType As Boolean,  _
                    ByVal DiscAmount As Single,  _
                    ByVal DiscRound As Single,  _
                    ByVal ClassSizeMax As Short,  _
                    ByVal ClassLength As Short,  _
                    ByVal LateChgType As Boolean,  _
                    ByVal LateChgAmt As Single,  _
                    ByVal SName As String,  _
                    ByVal SAddress As String,  _
                    ByVal SAddress2 As String,  _
                    ByVal SCity As String,  _
                    ByVal SState As String,  _
                    ByVal SZip As String,  _
                    ByVal SPhone As String,  _
                    ByVal SFax As String,  _
                    ByVal SContact As String,  _
                    ByVal SessionName As String,  _
                    ByVal SRegNo As String,  _
                    ByVal SPassWord As String,  _
                    ByVal OPassWord As String,  _
                    ByVal CPassword As String,  _
                    ByVal AcctProg As Short,  _
                    ByVal BankAcct As String,  _
                    ByVal CustDepAcct As String,  _
                    ByVal RefundAcct As String,  _
                    ByVal ARAcct As String,  _
                    ByVal DiscountAcct As String,  _
                    ByVal ST1Acct As String,  _
                    ByVal ST1Desc As String,  _
                    ByVal ST1Rate As Single,  _
                    ByVal ST2Acct As String,  _
                    ByVal ST2Desc As String,  _
                    ByVal ST2Rate As Single,  _
                    ByVal BackupDate As Date,  _
                    ByVal BackupPath As String,  _
                    ByVal ClassSortOrder As Short,  _
                    ByVal ConfirmNote As String,  _
                    ByVal StatementNote As String,  _
                    ByVal PaymentTerms As String,  _
                    ByVal CouponNote As String,  _
                    ByVal RegistrationNote As String,  _
                    ByVal ReceiptNote As String,  _
                    ByVal CostumeNote As String,  _
                    ByVal RConfirmNote As String,  _
                    ByVal TuitionSelect As Short,  _
                    ByVal BalFwd As Boolean,  _
                    ByVal BackColor As Integer,  _
                    ByVal StudentGradeUpdate As Date,  _
                    ByVal ClassConflictChk As Boolean,  _
                    ByVal HideAcct As Boolean,  _
                    ByVal RegStu01 As Single,  _
                    ByVal RegStu02 As Single,  _
                    ByVal RegStu03 As Single,  _
                    ByVal RegStu04 As Single,  _
                    ByVal RegStu05 As Single,  _
                    ByVal RegStu06 As Single,  _
                    ByVal ShipName As String,  _
                    ByVal ShipAddr As String,  _
                    ByVal ShipAddr2 As String,  _
                    ByVal ShipCity As String,  _
                    ByVal ShipState As String,  _
                    ByVal ShipZip As String,  _
                    ByVal ShipPhone As String,  _
                    ByVal Closeout As Date,  _
                    ByVal Drawer As Decimal,  _
                    ByVal SWebSite As String,  _
                    ByVal CCProcessor As String,  _
                    ByVal CCMerchantNo As Integer,  _
                    ByVal CCUserName As String,  _
                    ByVal CCPassword As String,  _
                    ByVal STaxID As String,  _
                    ByVal SEMail As String,  _
                    ByVal EMailSig As String,  _
                    ByVal EMailSrvr As String,  _
                    ByVal EMailAcct As String,  _
                    ByVal EMailPwrd As String,  _
                    ByVal EMailAuth As Short,  _
                    ByVal EMailPort As Short,  _
                    ByVal StmtFmt As Short,  _
                    ByVal StmtType As Short,  _
                    ByVal StmtSNames As Boolean,  _
                    ByVal TaxCreditNote As String,  _
                    ByVal EMailCon As String,  _
                    ByVal EMailReg As String,  _
                    ByVal EMailRec As String,  _
                    ByVal EMailStm As String,  _
                    ByVal YearUpdate As Date,  _
                    ByVal EMailSize As Integer,  _
                    ByVal CCBatchNo As Integer,  _
                    ByVal CCMaxAmt As Decimal,  _
                    ByVal StmtTitle As String,  _
                    ByVal EMailChr As String) As SchoolRow
            Dim rowSchoolRow As SchoolRow = CType(Me.NewRow,SchoolRow)
            Dim columnValuesArray() As Object = New Object() {SchID, DefaultCity, DefaultState, DefaultZip, DefaultAreaCode, PhoneMask, ClassTuition, DiscType, DiscAmount, DiscRound, ClassSizeMax, ClassLength, LateChgType, LateChgAmt, SName, SAddress, SAddress2, SCity, SState, SZip, SPhone, SFax, SContact, SessionName, SRegNo, SPassWord, OPassWord, CPassword, AcctProg, BankAcct, CustDepAcct, RefundAcct, ARAcct, DiscountAcct, ST1Acct, ST1Desc, ST1Rate, ST2Acct, ST2Desc, ST2Rate, BackupDate, BackupPath, ClassSortOrder, ConfirmNote, StatementNote, PaymentTerms, CouponNote, RegistrationNote, ReceiptNote, CostumeNote, RConfirmNote, TuitionSelect, BalFwd, BackColor, StudentGradeUpdate, ClassConflictChk, HideAcct, RegStu01, RegStu02, RegStu03, RegStu04, RegStu05, RegStu06, ShipName, ShipAddr, ShipAddr2, ShipCity, ShipState, ShipZip, ShipPhone, Closeout, Drawer, SWebSite, CCProcessor, CCMerchantNo, CCUserName, CCPassword, STaxID, SEMail, EMailSig, EMailSrvr, EMailAcct, EMailPwrd, EMailAuth, EMailPort, StmtFmt, StmtType, StmtSNames, TaxCreditNote, EMailCon, EMailReg, EMailRec, EMailStm, YearUpdate, EMailSize, CCBatchNo, CCMaxAmt, StmtTitle, EMailChr}
            rowSchoolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchoolRow)
            Return rowSchoolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchoolDataTable = CType(MyBase.Clone,SchoolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchoolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnSchID = MyBase.Columns("SchID")
            Me.columnDefaultCity = MyBase.Columns("DefaultCity")
            Me.columnDefaultState = MyBase.Columns("DefaultState")
            Me.columnDefaultZip = MyBase.Columns("DefaultZip")
            Me.columnDefaultAreaCode = MyBase.Columns("DefaultAreaCode")
            Me.columnPhoneMask = MyBase.Columns("PhoneMask")
            Me.columnClassTuition = MyBase.Columns("ClassTuition")
            Me.columnDiscType = MyBase.Columns("DiscType")
            Me.columnDiscAmount = MyBase.Columns("DiscAmount")
            Me.columnDiscRound = MyBase.Columns("DiscRound")
            Me.columnClassSizeMax = MyBase.Columns("ClassSizeMax")
            Me.columnClassLength = MyBase.Columns("ClassLength")
            Me.columnLateChgType = MyBase.Columns("LateChgType")
            Me.columnLateChgAmt = MyBase.Columns("LateChgAmt")
            Me.columnSName = MyBase.Columns("SName")
            Me.columnSAddress = MyBase.Columns("SAddress")
            Me.columnSAddress2 = MyBase.Columns("SAddress2")
            Me.columnSCity = MyBase.Columns("SCity")
            Me.columnSState = MyBase.Columns("SState")
            Me.columnSZip = MyBase.Columns("SZip")
            Me.columnSPhone = MyBase.Columns("SPhone")
            Me.columnSFax = MyBase.Columns("SFax")
            Me.columnSContact = MyBase.Columns("SContact")
            Me.columnSessionName = MyBase.Columns("SessionName")
            Me.columnSRegNo = MyBase.Columns("SRegNo")
            Me.columnSPassWord = MyBase.Columns("SPassWord")
            Me.columnOPassWord = MyBase.Columns("OPassWord")
            Me.columnCPassword = MyBase.Columns("CPassword")
            Me.columnAcctProg = MyBase.Columns("AcctProg")
            Me.columnBankAcct = MyBase.Columns("BankAcct")
            Me.columnCustDepAcct = MyBase.Columns("CustDepAcct")
            Me.columnRefundAcct = MyBase.Columns("RefundAcct")
            Me.columnARAcct = MyBase.Columns("ARAcct")
            Me.columnDiscountAcct = MyBase.Columns("DiscountAcct")
            Me.columnST1Acct = MyBase.Columns("ST1Acct")
            Me.columnST1Desc = MyBase.Columns("ST1Desc")
            Me.columnST1Rate = MyBase.Columns("ST1Rate")
            Me.columnST2Acct = MyBase.Columns("ST2Acct")
            Me.columnST2Desc = MyBase.Columns("ST2Desc")
            Me.columnST2Rate = MyBase.Columns("ST2Rate")
            Me.columnBackupDate = MyBase.Columns("BackupDate")
            Me.columnBackupPath = MyBase.Columns("BackupPath")
            Me.columnClassSortOrder = MyBase.Columns("ClassSortOrder")
            Me.columnConfirmNote = MyBase.Columns("ConfirmNote")
            Me.columnStatementNote = MyBase.Columns("StatementNote")
            Me.columnPaymentTerms = MyBase.Columns("PaymentTerms")
            Me.columnCouponNote = MyBase.Columns("CouponNote")
            Me.columnRegistrationNote = MyBase.Columns("RegistrationNote")
            Me.columnReceiptNote = MyBase.Columns("ReceiptNote")
            Me.columnCostumeNote = MyBase.Columns("CostumeNote")
            Me.columnRConfirmNote = MyBase.Columns("RConfirmNote")
            Me.columnTuitionSelect = MyBase.Columns("TuitionSelect")
            Me.columnBalFwd = MyBase.Columns("BalFwd")
            Me.columnBackColor = MyBase.Columns("BackColor")
            Me.columnStudentGradeUpdate = MyBase.Columns("StudentGradeUpdate")
            Me.columnClassConflictChk = MyBase.Columns("ClassConflictChk")
            Me.columnHideAcct = MyBase.Columns("HideAcct")
            Me.columnRegStu01 = MyBase.Columns("RegStu01")
            Me.columnRegStu02 = MyBase.Columns("RegStu02")
            Me.columnRegStu03 = MyBase.Columns("RegStu03")
            Me.columnRegStu04 = MyBase.Columns("RegStu04")
            Me.columnRegStu05 = MyBase.Columns("RegStu05")
            Me.columnRegStu06 = MyBase.Columns("RegStu06")
            Me.columnShipName = MyBase.Columns("ShipName")
            Me.columnShipAddr = MyBase.Columns("ShipAddr")
            Me.columnShipAddr2 = MyBase.Columns("ShipAddr2")
            Me.columnShipCity = MyBase.Columns("ShipCity")
            Me.columnShipState = MyBase.Columns("ShipState")
            Me.columnShipZip = MyBase.Columns("ShipZip")
            Me.columnShipPhone = MyBase.Columns("ShipPhone")
            Me.columnCloseout = MyBase.Columns("Closeout")
            Me.columnDrawer = MyBase.Columns("Drawer")
            Me.columnSWebSite = MyBase.Columns("SWebSite")
            Me.columnCCProcessor = MyBase.Columns("CCProcessor")
            Me.columnCCMerchantNo = MyBase.Columns("CCMerchantNo")
            Me.columnCCUserName = MyBase.Columns("CCUserName")
            Me.columnCCPassword = MyBase.Columns("CCPassword")
            Me.columnSTaxID = MyBase.Columns("STaxID")
            Me.columnSEMail = MyBase.Columns("SEMail")
            Me.columnEMailSig = MyBase.Columns("EMailSig")
            Me.columnEMailSrvr = MyBase.Columns("EMailSrvr")
            Me.columnEMailAcct = MyBase.Columns("EMailAcct")
            Me.columnEMailPwrd = MyBase.Columns("EMailPwrd")
            Me.columnEMailAuth = MyBase.Columns("EMailAuth")
            Me.columnEMailPort = MyBase.Columns("EMailPort")
            Me.columnStmtFmt = MyBase.Columns("StmtFmt")
            Me.columnStmtType = MyBase.Columns("StmtType")
            Me.columnStmtSNames = MyBase.Columns("StmtSNames")
            Me.columnTaxCreditNote = MyBase.Columns("TaxCreditNote")
            Me.columnEMailCon = MyBase.Columns("EMailCon")
            Me.columnEMailReg = MyBase.Columns("EMailReg")
            Me.columnEMailRec = MyBase.Columns("EMailRec")
            Me.columnEMailStm = MyBase.Columns("EMailStm")
            Me.columnYearUpdate = MyBase.Columns("YearUpdate")
            Me.columnEMailSize = MyBase.Columns("EMailSize")
            Me.columnCCBatchNo = MyBase.Columns("CCBatchNo")
            Me.columnCCMaxAmt = MyBase.Columns("CCMaxAmt")
            Me.columnStmtTitle = MyBase.Columns("StmtTitle")
            Me.columnEMailChr = MyBase.Columns("EMailChr")
        End Sub
        
    End Class
    
End Class

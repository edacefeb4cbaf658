Option Strict Off
Option Explicit On

Partial Public Class DB_MainMenu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSchoolRow(ByVal SchID As Integer, ByVal DefaultCity As String, ByVal DefaultState As String, ByVal DefaultZip As String, ByVal DefaultAreaCode As String, ByVal PhoneMask As String, ByVal ClassTuition As Single, ByVal DiscType As Boolean, ByVal DiscAmount As Single, ByVal DiscRound As Single, ByVal ClassSizeMax As Short, ByVal ClassLength As Short, ByVal LateChgType As Boolean, ByVal LateChgAmt As Single, ByVal SName As String, ByVal SAddress As String, ByVal SAddress2 As String, ByVal SCity As String, ByVal SState As String, ByVal SZip As String, ByVal SPhone As String, ByVal SFax As String, ByVal SContact As String, ByVal SessionName As String, ByVal SRegNo As String, ByVal SPassWord As String, ByVal OPassWord As String, ByVal CPassword As String, ByVal AcctProg As Short, ByVal BankAcct As String, ByVal CustDepAcct As String, ByVal RefundAcct As String, ByVal ARAcct As String, ByVal DiscountAcct As String, ByVal ST1Acct As String, ByVal ST1Desc As String, ByVal ST1Rate As Single, ByVal ST2Acct As String, ByVal ST2Desc As String, ByVal ST2Rate As Single, ByVal BackupDate As Date, ByVal BackupPath As String, ByVal ClassSortOrder As Short, ByVal ConfirmNote As String, ByVal StatementNote As String, ByVal PaymentTerms As String, ByVal CouponNote As String, ByVal RegistrationNote As String, ByVal ReceiptNote As String, ByVal CostumeNote As String, ByVal RConfirmNote As String, ByVal TuitionSelect As Short, ByVal BalFwd As Boolean, ByVal BackColor As Integer, ByVal StudentGradeUpdate As Date, ByVal ClassConflictChk As Boolean, ByVal HideAcct As Boolean, ByVal RegStu01 As Single, ByVal RegStu02 As Single, ByVal RegStu03 As Single, ByVal RegStu04 As Single, ByVal RegStu05 As Single, ByVal RegStu06 As Single, ByVal ShipName As String, ByVal ShipAddr As String, ByVal ShipAddr2 As String, ByVal ShipCity As String, ByVal ShipState As String, ByVal ShipZip As String, ByVal ShipPhone As String, ByVal Closeout As Date, ByVal Drawer As Decimal, ByVal SWebSite As String, ByVal CCProcessor As String, ByVal CCMerchantNo As Integer, ByVal CCUserName As String, ByVal CCPassword As String, ByVal STaxID As String, ByVal SEMail As String, ByVal EMailSig As String, ByVal EMailSrvr As String, ByVal EMailAcct As String, ByVal EMailPwrd As String, ByVal EMailAuth As Short, ByVal EMailPort As Short, ByVal StmtFmt As Short, ByVal StmtType As Short, ByVal StmtSNames As Boolean, ByVal TaxCreditNote As String, ByVal EMailCon As String, ByVal EMailReg As String, ByVal EMailRec As String, ByVal EMailStm As String, ByVal YearUpdate As Date, ByVal EMailSize As Integer, ByVal CCBatchNo As Integer, ByVal CCMaxAmt As Decimal, ByVal StmtTitle As String, ByVal EMailChr As String) As SchoolRow
            Dim rowSchoolRow As SchoolRow = CType(Me.NewRow,SchoolRow)
            Dim columnValuesArray() As Object = New Object() {SchID, DefaultCity, DefaultState, DefaultZip, DefaultAreaCode, PhoneMask, ClassTuition, DiscType, DiscAmount, DiscRound, ClassSizeMax, ClassLength, LateChgType, LateChgAmt, SName, SAddress, SAddress2, SCity, SState, SZip, SPhone, SFax, SContact, SessionName, SRegNo, SPassWord, OPassWord, CPassword, AcctProg, BankAcct, CustDepAcct, RefundAcct, ARAcct, DiscountAcct, ST1Acct, ST1Desc, ST1Rate, ST2Acct, ST2Desc, ST2Rate, BackupDate, BackupPath, ClassSortOrder, ConfirmNote, StatementNote, PaymentTerms, CouponNote, RegistrationNote, ReceiptNote, CostumeNote, RConfirmNote, TuitionSelect, BalFwd, BackColor, StudentGradeUpdate, ClassConflictChk, HideAcct, RegStu01, RegStu02, RegStu03, RegStu04, RegStu05, RegStu06, ShipName, ShipAddr, ShipAddr2, ShipCity, ShipState, ShipZip, ShipPhone, Closeout, Drawer, SWebSite, CCProcessor, CCMerchantNo, CCUserName, CCPassword, STaxID, SEMail, EMailSig, EMailSrvr, EMailAcct, EMailPwrd, EMailAuth, EMailPort, StmtFmt, StmtType, StmtSNames, TaxCreditNote, EMailCon, EMailReg, EMailRec, EMailStm, YearUpdate, EMailSize, CCBatchNo, CCMaxAmt, StmtTitle, EMailChr}
            rowSchoolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchoolRow)
            Return rowSchoolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchoolDataTable = CType(MyBase.Clone,SchoolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchoolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSchID = New Global.System.Data.DataColumn("SchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchID)
            Me.columnDefaultCity = New Global.System.Data.DataColumn("DefaultCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCity)
            Me.columnDefaultState = New Global.System.Data.DataColumn("DefaultState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultState)
            Me.columnDefaultZip = New Global.System.Data.DataColumn("DefaultZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultZip)
            Me.columnDefaultAreaCode = New Global.System.Data.DataColumn("DefaultAreaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultAreaCode)
            Me.columnPhoneMask = New Global.System.Data.DataColumn("PhoneMask", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneMask)
            Me.columnClassTuition = New Global.System.Data.DataColumn("ClassTuition", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassTuition)
            Me.columnDiscType = New Global.System.Data.DataColumn("DiscType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscType)
            Me.columnDiscAmount = New Global.System.Data.DataColumn("DiscAmount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscAmount)
            Me.columnDiscRound = New Global.System.Data.DataColumn("DiscRound", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscRound)
            Me.columnClassSizeMax = New Global.System.Data.DataColumn("ClassSizeMax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassSizeMax)
            Me.columnClassLength = New Global.System.Data.DataColumn("ClassLength", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassLength)
            Me.columnLateChgType = New Global.System.Data.DataColumn("LateChgType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateChgType)
            Me.columnLateChgAmt = New Global.System.Data.DataColumn("LateChgAmt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLateChgAmt)
            Me.columnSName = New Global.System.Data.DataColumn("SName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSName)
            Me.columnSAddress = New Global.System.Data.DataColumn("SAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddress)
            Me.columnSAddress2 = New Global.System.Data.DataColumn("SAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAddress2)
            Me.columnSCity = New Global.System.Data.DataColumn("SCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCity)
            Me.columnSState = New Global.System.Data.DataColumn("SState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSState)
            Me.columnSZip = New Global.System.Data.DataColumn("SZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZip)
            Me.columnSPhone = New Global.System.Data.DataColumn("SPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPhone)
            Me.columnSFax = New Global.System.Data.DataColumn("SFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFax)
            Me.columnSContact = New Global.System.Data.DataColumn("SContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSContact)
            Me.columnSessionName = New Global.System.Data.DataColumn("SessionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessionName)
            Me.columnSRegNo = New Global.System.Data.DataColumn("SRegNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRegNo)
            Me.columnSPassWord = New Global.System.Data.DataColumn("SPassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPassWord)
            Me.columnOPassWord = New Global.System.Data.DataColumn("OPassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPassWord)
            Me.columnCPassword = New Global.System.Data.DataColumn("CPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPassword)
            Me.columnAcctProg = New Global.System.Data.DataColumn("AcctProg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcctProg)
            Me.columnBankAcct = New Global.System.Data.DataColumn("BankAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAcct)
            Me.columnCustDepAcct = New Global.System.Data.DataColumn("CustDepAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustDepAcct)
            Me.columnRefundAcct = New Global.System.Data.DataColumn("RefundAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefundAcct)
            Me.columnARAcct = New Global.System.Data.DataColumn("ARAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARAcct)
            Me.columnDiscountAcct = New Global.System.Data.DataColumn("DiscountAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAcct)
            Me.columnST1Acct = New Global.System.Data.DataColumn("ST1Acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1Acct)
            Me.columnST1Desc = New Global.System.Data.DataColumn("ST1Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1Desc)
            Me.columnST1Rate = New Global.System.Data.DataColumn("ST1Rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST1Rate)
            Me.columnST2Acct = New Global.System.Data.DataColumn("ST2Acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2Acct)
            Me.columnST2Desc = New Global.System.Data.DataColumn("ST2Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2Desc)
            Me.columnST2Rate = New Global.System.Data.DataColumn("ST2Rate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST2Rate)
            Me.columnBackupDate = New Global.System.Data.DataColumn("BackupDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackupDate)
            Me.columnBackupPath = New Global.System.Data.DataColumn("BackupPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackupPath)
            Me.columnClassSortOrder = New Global.System.Data.DataColumn("ClassSortOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassSortOrder)
            Me.columnConfirmNote = New Global.System.Data.DataColumn("ConfirmNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmNote)
            Me.columnStatementNote = New Global.System.Data.DataColumn("StatementNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatementNote)
            Me.columnPaymentTerms = New Global.System.Data.DataColumn("PaymentTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTerms)
            Me.columnCouponNote = New Global.System.Data.DataColumn("CouponNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponNote)
            Me.columnRegistrationNote = New Global.System.Data.DataColumn("RegistrationNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationNote)
            Me.columnReceiptNote = New Global.System.Data.DataColumn("ReceiptNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptNote)
            Me.columnCostumeNote = New Global.System.Data.DataColumn("CostumeNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostumeNote)
            Me.columnRConfirmNote = New Global.System.Data.DataColumn("RConfirmNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRConfirmNote)
            Me.columnTuitionSelect = New Global.System.Data.DataColumn("TuitionSelect", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuitionSelect)
            Me.columnBalFwd = New Global.System.Data.DataColumn("BalFwd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalFwd)
            Me.columnBackColor = New Global.System.Data.DataColumn("BackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackColor)
            Me.columnStudentGradeUpdate = New Global.System.Data.DataColumn("StudentGradeUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudentGradeUpdate)
            Me.columnClassConflictChk = New Global.System.Data.DataColumn("ClassConflictChk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassConflictChk)
            Me.columnHideAcct = New Global.System.Data.DataColumn("HideAcct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHideAcct)
            Me.columnRegStu01 = New Global.System.Data.DataColumn("RegStu01", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu01)
            Me.columnRegStu02 = New Global.System.Data.DataColumn("RegStu02", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu02)
            Me.columnRegStu03 = New Global.System.Data.DataColumn("RegStu03", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu03)
            Me.columnRegStu04 = New Global.System.Data.DataColumn("RegStu04", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu04)
            Me.columnRegStu05 = New Global.System.Data.DataColumn("RegStu05", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu05)
            Me.columnRegStu06 = New Global.System.Data.DataColumn("RegStu06", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegStu06)
            Me.columnShipName = New Global.System.Data.DataColumn("ShipName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipName)
            Me.columnShipAddr = New Global.System.Data.DataColumn("ShipAddr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddr)
            Me.columnShipAddr2 = New Global.System.Data.DataColumn("ShipAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipAddr2)
            Me.columnShipCity = New Global.System.Data.DataColumn("ShipCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipCity)
            Me.columnShipState = New Global.System.Data.DataColumn("ShipState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipState)
            Me.columnShipZip = New Global.System.Data.DataColumn("ShipZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipZip)
            Me.columnShipPhone = New Global.System.Data.DataColumn("ShipPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipPhone)
            Me.columnCloseout = New Global.System.Data.DataColumn("Closeout", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseout)
            Me.columnDrawer = New Global.System.Data.DataColumn("Drawer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawer)
            Me.columnSWebSite = New Global.System.Data.DataColumn("SWebSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSWebSite)
            Me.columnCCProcessor = New Global.System.Data.DataColumn("CCProcessor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCProcessor)
            Me.columnCCMerchantNo = New Global.System.Data.DataColumn("CCMerchantNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCMerchantNo)
            Me.columnCCUserName = New Global.System.Data.DataColumn("CCUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCUserName)
            Me.columnCCPassword = New Global.System.Data.DataColumn("CCPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCPassword)
            Me.columnSTaxID = New Global.System.Data.DataColumn("STaxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTaxID)
            Me.columnSEMail = New Global.System.Data.DataColumn("SEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEMail)
            Me.columnEMailSig = New Global.System.Data.DataColumn("EMailSig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailSig)
            Me.columnEMailSrvr = New Global.System.Data.DataColumn("EMailSrvr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailSrvr)
            Me.columnEMailAcct = New Global.System.Data.DataColumn("EMailAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAcct)
            Me.columnEMailPwrd = New Global.System.Data.DataColumn("EMailPwrd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailPwrd)
            Me.columnEMailAuth = New Global.System.Data.DataColumn("EMailAuth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAuth)
            Me.columnEMailPort = New Global.System.Data.DataColumn("EMailPort", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailPort)
            Me.columnStmtFmt = New Global.System.Data.DataColumn("StmtFmt", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStmtFmt)
            Me.columnStmtType = New Global.System.Data.DataColumn("StmtType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStmtType)
            Me.columnStmtSNames = New Global.System.Data.DataColumn("StmtSNames", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStmtSNames)
            Me.columnTaxCreditNote = New Global.System.Data.DataColumn("TaxCreditNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCreditNote)
            Me.columnEMailCon = New Global.System.Data.DataColumn("EMailCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailCon)
            Me.columnEMailReg = New Global.System.Data.DataColumn("EMailReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailReg)
            Me.columnEMailRec = New Global.System.Data.DataColumn("EMailRec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailRec)
            Me.columnEMailStm = New Global.System.Data.DataColumn("EMailStm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailStm)
            Me.columnYearUpdate = New Global.System.Data.DataColumn("YearUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearUpdate)
            Me.columnEMailSize = New Global.System.Data.DataColumn("EMailSize", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailSize)
            Me.columnCCBatchNo = New Global.System.Data.DataColumn("CCBatchNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCBatchNo)
            Me.columnCCMaxAmt = New Global.System.Data.DataColumn("CCMaxAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCMaxAmt)
            Me.columnStmtTitle = New Global.System.Data.DataColumn("StmtTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStmtTitle)
            Me.columnEMailChr = New Global.System.Data.DataColumn("EMailChr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailChr)
            Me.columnDefaultCity.MaxLength = 20
            Me.columnDefaultState.MaxLength = 3
            Me.columnDefaultZip.MaxLength = 10
            Me.columnDefaultAreaCode.MaxLength = 3
            Me.columnPhoneMask.MaxLength = 14
            Me.columnSName.MaxLength = 45
            Me.columnSAddress.MaxLength = 35
            Me.columnSAddress2.MaxLength = 35
            Me.columnSCity.MaxLength = 20
            Me.columnSState.MaxLength = 3
            Me.columnSZip.MaxLength = 10
            Me.columnSPhone.MaxLength = 14
            Me.columnSFax.MaxLength = 14
            Me.columnSContact.MaxLength = 35
            Me.columnSessionName.MaxLength = 45
            Me.columnSRegNo.MaxLength = 10
            Me.columnSPassWord.MaxLength = 15
            Me.columnOPassWord.MaxLength = 15
            Me.columnCPassword.MaxLength = 15
            Me.columnBankAcct.MaxLength = 4
            Me.columnCustDepAcct.MaxLength = 4
            Me.columnRefundAcct.MaxLength = 4
            Me.columnARAcct.MaxLength = 4
            Me.columnDiscountAcct.MaxLength = 4
            Me.columnST1Acct.MaxLength = 4
            Me.columnST1Desc.MaxLength = 25
            Me.columnST2Acct.MaxLength = 4
            Me.columnST2Desc.MaxLength = 25
            Me.columnBackupPath.MaxLength = 255
            Me.columnConfirmNote.MaxLength = 536870910
            Me.columnStatementNote.MaxLength = 536870910
            Me.columnPaymentTerms.MaxLength = 536870910
            Me.columnCouponNote.MaxLength = 200
            Me.columnRegistrationNote.MaxLength = 536870910
            Me.columnReceiptNote.MaxLength = 536870910
            Me.columnCostumeNote.MaxLength = 536870910
            Me.columnRConfirmNote.MaxLength = 536870910
            Me.columnShipName.MaxLength = 45
            Me.columnShipAddr.MaxLength = 35
            Me.columnShipAddr2.MaxLength = 35
            Me.columnShipCity.MaxLength = 20
            Me.columnShipState.MaxLength = 3
            Me.columnShipZip.MaxLength = 10
            Me.columnShipPhone.MaxLength = 14
            Me.columnSWebSite.MaxLength = 255
            Me.columnCCProcessor.MaxLength = 4
            Me.columnCCUserName.MaxLength = 15
            Me.columnCCPassword.MaxLength = 15
            Me.columnSTaxID.MaxLength = 14
            Me.columnSEMail.MaxLength = 255
            Me.columnEMailSig.MaxLength = 255
            Me.columnEMailSrvr.MaxLength = 255
            Me.columnEMailAcct.MaxLength = 50
            Me.columnEMailPwrd.MaxLength = 50
            Me.columnTaxCreditNote.MaxLength = 255
            Me.columnEMailCon.MaxLength = 255
            Me.columnEMailReg.MaxLength = 255
            Me.columnEMailRec.MaxLength = 255
            Me.columnEMailStm.MaxLength = 255
            Me.columnStmtTitle.MaxLength = 100
            Me.columnEMailChr.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSchoolRow() As SchoolRow
            Return CType(Me.NewRow,SchoolRow)
        End Function
        
    End Class
    
End Class

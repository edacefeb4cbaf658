Option Strict Off
Option Explicit On

Partial Public Class DB_Setup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchoolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchoolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SchoolRowChangedEvent) Is Nothing) Then
                RaiseEvent SchoolRowChanged(Me, New SchoolRowChangeEvent(CType(e.Row,SchoolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SchoolRowChangingEvent) Is Nothing) Then
                RaiseEvent SchoolRowChanging(Me, New SchoolRowChangeEvent(CType(e.Row,SchoolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SchoolRowDeletedEvent) Is Nothing) Then
                RaiseEvent SchoolRowDeleted(Me, New SchoolRowChangeEvent(CType(e.Row,SchoolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SchoolRowDeletingEvent) Is Nothing) Then
                RaiseEvent SchoolRowDeleting(Me, New SchoolRowChangeEvent(CType(e.Row,SchoolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSchoolRow(ByVal row As SchoolRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB_Setup = New DB_Setup()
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
            attribute2.FixedValue = "SchoolDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AcctAlertRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcctAlert As AcctAlertDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAcctAlert = CType(Me.Table,AcctAlertDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcctAlert.SchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchID' in table 'AcctAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctAlert.SchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertID() As Integer
            Get
                Return CType(Me(Me.tableAcctAlert.AlertIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAcctAlert.AlertIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alert() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcctAlert.AlertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alert' in table 'AcctAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctAlert.AlertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Color() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcctAlert.ColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'AcctAlert' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcctAlert.ColorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

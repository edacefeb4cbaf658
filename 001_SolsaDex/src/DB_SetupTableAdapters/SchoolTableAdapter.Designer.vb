Option Strict Off
Option Explicit On

Namespace DB_SetupTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class SchoolTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "School"
            tableMapping.ColumnMappings.Add("SchID", "SchID")
            tableMapping.ColumnMappings.Add("DefaultCity", "DefaultCity")
            tableMapping.ColumnMappings.Add("DefaultState", "DefaultState")
            tableMapping.ColumnMappings.Add("DefaultZip", "DefaultZip")
            tableMapping.ColumnMappings.Add("DefaultAreaCode", "DefaultAreaCode")
            tableMapping.ColumnMappings.Add("PhoneMask", "PhoneMask")
            tableMapping.ColumnMappings.Add("ClassTuition", "ClassTuition")
            tableMapping.ColumnMappings.Add("DiscType", "DiscType")
            tableMapping.ColumnMappings.Add("DiscAmount", "DiscAmount")
            tableMapping.ColumnMappings.Add("DiscRound", "DiscRound")
            tableMapping.ColumnMappings.Add("ClassSizeMax", "ClassSizeMax")
            tableMapping.ColumnMappings.Add("ClassLength", "ClassLength")
            tableMapping.ColumnMappings.Add("LateChgType", "LateChgType")
            tableMapping.ColumnMappings.Add("LateChgAmt", "LateChgAmt")
            tableMapping.ColumnMappings.Add("SName", "SName")
            tableMapping.ColumnMappings.Add("SAddress", "SAddress")
            tableMapping.ColumnMappings.Add("SAddress2", "SAddress2")
            tableMapping.ColumnMappings.Add("SCity", "SCity")
            tableMapping.ColumnMappings.Add("SState", "SState")
            tableMapping.ColumnMappings.Add("SZip", "SZip")
            tableMapping.ColumnMappings.Add("SPhone", "SPhone")
            tableMapping.ColumnMappings.Add("SFax", "SFax")
            tableMapping.ColumnMappings.Add("SContact", "SContact")
            tableMapping.ColumnMappings.Add("SessionName", "SessionName")
            tableMapping.ColumnMappings.Add("SRegNo", "SRegNo")
            tableMapping.ColumnMappings.Add("SPassWord", "SPassWord")
            tableMapping.ColumnMappings.Add("OPassWord", "OPassWord")
            tableMapping.ColumnMappings.Add("CPassword", "CPassword")
            tableMapping.ColumnMappings.Add("AcctProg", "AcctProg")
            tableMapping.ColumnMappings.Add("BankAcct", "BankAcct")
            tableMapping.ColumnMappings.Add("CustDepAcct", "CustDepAcct")
            tableMapping.ColumnMappings.Add("RefundAcct", "RefundAcct")
            tableMapping.ColumnMappings.Add("ARAcct", "ARAcct")
            tableMapping.ColumnMappings.Add("DiscountAcct", "DiscountAcct")
            tableMapping.ColumnMappings.Add("ST1Acct", "ST1Acct")
            tableMapping.ColumnMappings.Add("ST1Desc", "ST1Desc")
            tableMapping.ColumnMappings.Add("ST1Rate", "ST1Rate")
            tableMapping.ColumnMappings.Add("ST2Acct", "ST2Acct")
            tableMapping.ColumnMappings.Add("ST2Desc", "ST2Desc")
            tableMapping.ColumnMappings.Add("ST2Rate", "ST2Rate")
            tableMapping.ColumnMappings.Add("BackupDate", "BackupDate")
            tableMapping.ColumnMappings.Add("BackupPath", "BackupPath")
            tableMapping.ColumnMappings.Add("ClassSortOrder", "ClassSortOrder")
            tableMapping.ColumnMappings.Add("ConfirmNote", "ConfirmNote")
            tableMapping.ColumnMappings.Add("StatementNote", "StatementNote")
            tableMapping.ColumnMappings.Add("PaymentTerms", "PaymentTerms")
            tableMapping.ColumnMappings.Add("CouponNote", "CouponNote")
            tableMapping.ColumnMappings.Add("RegistrationNote", "RegistrationNote")
            tableMapping.ColumnMappings.Add("ReceiptNote", "ReceiptNote")
            tableMapping.ColumnMappings.Add("CostumeNote", "CostumeNote")
            tableMapping.ColumnMappings.Add("RConfirmNote", "RConfirmNote")
            tableMapping.ColumnMappings.Add("TuitionSelect", "TuitionSelect")
            tableMapping.ColumnMappings.Add("BalFwd", "BalFwd")
            tableMapping.ColumnMappings.Add("BackColor", "BackColor")
            tableMapping.ColumnMappings.Add("StudentGradeUpdate", "StudentGradeUpdate")
            tableMapping.ColumnMappings.Add("ClassConflictChk", "ClassConflictChk")
            tableMapping.ColumnMappings.Add("HideAcct", "HideAcct")
            tableMapping.ColumnMappings.Add("RegStu01", "RegStu01")
            tableMapping.ColumnMappings.Add("RegStu02", "RegStu02")
            tableMapping.ColumnMappings.Add("RegStu03", "RegStu03")
            tableMapping.ColumnMappings.Add("RegStu04", "RegStu04")
            tableMapping.ColumnMappings.Add("RegStu05", "RegStu05")
            tableMapping.ColumnMappings.Add("RegStu06", "RegStu06")
            tableMapping.ColumnMappings.Add("ShipName", "ShipName")
            tableMapping.ColumnMappings.Add("ShipAddr", "ShipAddr")
            tableMapping.ColumnMappings.Add("ShipAddr2", "ShipAddr2")
            tableMapping.ColumnMappings.Add("ShipCity", "ShipCity")
            tableMapping.ColumnMappings.Add("ShipState", "ShipState")
            tableMapping.ColumnMappings.Add("ShipZip", "ShipZip")
            tableMapping.ColumnMappings.Add("ShipPhone", "ShipPhone")
            tableMapping.ColumnMappings.Add("Closeout", "Closeout")
            tableMapping.ColumnMappings.Add("Drawer", "Drawer")
            tableMapping.ColumnMappings.Add("SWebSite", "SWebSite")
            tableMapping.ColumnMappings.Add("CCProcessor", "CCProcessor")
            tableMapping.ColumnMappings.Add("CCMerchantNo", "CCMerchantNo")
            tableMapping.ColumnMappings.Add("CCUserName", "CCUserName")
            tableMapping.ColumnMappings.Add("CCPassword", "CCPassword")
            tableMapping.ColumnMappings.Add("STaxID", "STaxID")
            tableMapping.ColumnMappings.Add("SEMail", "SEMail")
            tableMapping.ColumnMappings.Add("EMailSig", "EMailSig")
            tableMapping.ColumnMappings.Add("EMailSrvr", "EMailSrvr")
            tableMapping.ColumnMappings.Add("EMailAcct", "EMailAcct")
            tableMapping.ColumnMappings.Add("EMailPwrd", "EMailPwrd")
            tableMapping.ColumnMappings.Add("EMailAuth", "EMailAuth")
            tableMapping.ColumnMappings.Add("EMailPort", "EMailPort")
            tableMapping.ColumnMappings.Add("StmtFmt", "StmtFmt")
            tableMapping.ColumnMappings.Add("StmtType", "StmtType")
            tableMapping.ColumnMappings.Add("StmtSNames", "StmtSNames")
            tableMapping.ColumnMappings.Add("TaxCreditNote", "TaxCreditNote")
            tableMapping.ColumnMappings.Add("EMailCon", "EMailCon")
            tableMapping.ColumnMappings.Add("EMailReg", "EMailReg")
            tableMapping.ColumnMappings.Add("EMailRec", "EMailRec")
            tableMapping.ColumnMappings.Add("EMailStm", "EMailStm")
            tableMapping.ColumnMappings.Add("YearUpdate", "YearUpdate")
            tableMapping.ColumnMappings.Add("EMailSize", "EMailSize")
            tableMapping.ColumnMappings.Add("CCBatchNo", "CCBatchNo")
            tableMapping.ColumnMappings.Add("CCMaxAmt", "CCMaxAmt")
            tableMapping.ColumnMappings.Add("StmtTitle", "StmtTitle")
            tableMapping.ColumnMappings.Add("EMailChr", "EMailChr")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.SolsaDex.My.MySettings.Default.DBase01ConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SchID, DefaultCity, DefaultState, DefaultZip, DefaultAreaCode, PhoneMask,"& _ 
                " ClassTuition, DiscType, DiscAmount, DiscRound, ClassSizeMax, ClassLength, LateC"& _ 
                "hgType, LateChgAmt, SName, SAddress, SAddress2, SCity, SState, SZip, SPhone, SFa"& _ 
                "x, SContact, SessionName, SRegNo, SPassWord, OPassWord, CPassword, AcctProg, Ban"& _ 
                "kAcct, CustDepAcct, RefundAcct, ARAcct, DiscountAcct, ST1Acct, ST1Desc, ST1Rate,"& _ 
                " ST2Acct, ST2Desc, ST2Rate, BackupDate, BackupPath, ClassSortOrder, ConfirmNote,"& _ 
                " StatementNote, PaymentTerms, CouponNote, RegistrationNote, ReceiptNote, Costume"& _ 
                "Note, RConfirmNote, TuitionSelect, BalFwd, BackColor, StudentGradeUpdate, ClassC"& _ 
                "onflictChk, HideAcct, RegStu01, RegStu02, RegStu03, RegStu04, RegStu05, RegStu06"& _ 
                ", ShipName, ShipAddr, ShipAddr2, ShipCity, ShipState, ShipZip, ShipPhone, Closeo"& _ 
                "ut, Drawer, SWebSite, CCProcessor, CCMerchantNo, CCUserName, CCPassword, STaxID,"& _ 
                " SEMail, EMailSig, EMailSrvr, EMailAcct, EMailPwrd, EMailAuth, EMailPort, StmtFm"& _ 
                "t, StmtType, StmtSNames, TaxCreditNote, EMailCon, EMailReg, EMailRec, EMailStm, "& _ 
                "YearUpdate, EMailSize, CCBatchNo, CCMaxAmt, StmtTitle, EMailChr FROM School WHER"& _ 
                "E (SchID = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DB_Setup.SchoolDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace

Option Strict Off
Option Explicit On

Partial Public Class DB_Setup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu04' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu05' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu06' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipName' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipAddr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipAddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipAddr' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipAddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipAddr2' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipCity' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipState() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipState' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipZip' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShipPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ShipPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipPhone' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ShipPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Closeout() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CloseoutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Closeout' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CloseoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Drawer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSchool.DrawerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drawer' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.DrawerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SWebSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SWebSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SWebSite' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SWebSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCProcessor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCProcessorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCProcessor' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCProcessorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCMerchantNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCMerchantNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCMerchantNo' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCMerchantNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCUserName' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCPassword' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STaxID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.STaxIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STaxID' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.STaxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SEMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEMail' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SEMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailSig() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailSigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailSig' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailSigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailSrvr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailSrvrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailSrvr' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailSrvrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailPwrd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailPwrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailPwrd' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailPwrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailAuth() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailAuthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAuth' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailAuthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailPort() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailPortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailPort' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StmtFmt() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StmtFmtColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StmtFmt' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StmtFmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StmtType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StmtTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StmtType' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StmtTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StmtSNames() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StmtSNamesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StmtSNames' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StmtSNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TaxCreditNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.TaxCreditNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCreditNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.TaxCreditNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailCon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailCon' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailReg() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailReg' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailRec() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailRecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailRec' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailStm() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailStmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailStm' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailStmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YearUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchool.YearUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearUpdate' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.YearUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailSize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailSizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailSize' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCBatchNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCBatchNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCBatchNo' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCBatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CCMaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CCMaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCMaxAmt' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CCMaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StmtTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StmtTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StmtTitle' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StmtTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMailChr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.EMailChrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailChr' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.EMailChrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSchIDNull() As Boolean
            Return Me.IsNull(Me.tableSchool.SchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSchIDNull()
            Me(Me.tableSchool.SchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class DB_Setup
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPhone' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFax' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SContact() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SContact' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SessionName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SessionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SessionName' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SessionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SRegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SRegNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRegNo' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SRegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.SPassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPassWord' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.SPassWordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.OPassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPassWord' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.OPassWordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPassword' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AcctProg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.AcctProgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctProg' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.AcctProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.BankAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.BankAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustDepAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CustDepAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustDepAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CustDepAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RefundAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RefundAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefundAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RefundAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ARAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ARAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiscountAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.DiscountAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.DiscountAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST1Acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST1AcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST1Acct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST1AcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST1Desc' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST1Rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST1RateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST1Rate' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST2Acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST2AcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST2Acct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST2AcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST2Desc' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ST2Rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ST2RateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST2Rate' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ST2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchool.BackupDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackupDate' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.BackupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.BackupPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackupPath' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.BackupPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClassSortOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ClassSortOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassSortOrder' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ClassSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConfirmNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ConfirmNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConfirmNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ConfirmNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatementNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StatementNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatementNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StatementNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.PaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerms' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.PaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CouponNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CouponNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CouponNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CouponNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegistrationNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegistrationNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegistrationNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReceiptNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ReceiptNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ReceiptNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostumeNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.CostumeNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostumeNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.CostumeNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RConfirmNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RConfirmNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RConfirmNote' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RConfirmNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TuitionSelect() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSchool.TuitionSelectColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TuitionSelect' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.TuitionSelectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BalFwd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchool.BalFwdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalFwd' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.BalFwdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackColor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool.BackColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BackColor' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.BackColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StudentGradeUpdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSchool.StudentGradeUpdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudentGradeUpdate' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.StudentGradeUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClassConflictChk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchool.ClassConflictChkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassConflictChk' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.ClassConflictChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HideAcct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSchool.HideAcctColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HideAcct' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.HideAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu01' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu02' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegStu03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSchool.RegStu03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegStu03' in table 'School' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool.RegStu03Column) = value
            End Set
        End Property
        
    End Class
    
End Class

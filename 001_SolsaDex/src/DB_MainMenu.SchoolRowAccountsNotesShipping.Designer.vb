Option Strict Off
Option Explicit On

Partial Public Class DB_MainMenu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class

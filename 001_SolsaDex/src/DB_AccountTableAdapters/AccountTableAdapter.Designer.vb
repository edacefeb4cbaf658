Namespace DB_AccountTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AccountTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Account"
            tableMapping.ColumnMappings.Add("SchID", "SchID")
            tableMapping.ColumnMappings.Add("AcctID", "AcctID")
            tableMapping.ColumnMappings.Add("LName", "LName")
            tableMapping.ColumnMappings.Add("FName", "FName")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("DateReg", "DateReg")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("InactiveDate", "InactiveDate")
            tableMapping.ColumnMappings.Add("PrivateF", "PrivateF")
            tableMapping.ColumnMappings.Add("P1Name", "P1Name")
            tableMapping.ColumnMappings.Add("P1Phone", "P1Phone")
            tableMapping.ColumnMappings.Add("P1Work", "P1Work")
            tableMapping.ColumnMappings.Add("P2Name", "P2Name")
            tableMapping.ColumnMappings.Add("P2Phone", "P2Phone")
            tableMapping.ColumnMappings.Add("P2Work", "P2Work")
            tableMapping.ColumnMappings.Add("Balance", "Balance")
            tableMapping.ColumnMappings.Add("MTuition", "MTuition")
            tableMapping.ColumnMappings.Add("ClassTime", "ClassTime")
            tableMapping.ColumnMappings.Add("LastPmtDate", "LastPmtDate")
            tableMapping.ColumnMappings.Add("LastPmtAmt", "LastPmtAmt")
            tableMapping.ColumnMappings.Add("BillingFreq", "BillingFreq")
            tableMapping.ColumnMappings.Add("P1Cell", "P1Cell")
            tableMapping.ColumnMappings.Add("P2Cell", "P2Cell")
            tableMapping.ColumnMappings.Add("E1Name", "E1Name")
            tableMapping.ColumnMappings.Add("E1Phone", "E1Phone")
            tableMapping.ColumnMappings.Add("E2Name", "E2Name")
            tableMapping.ColumnMappings.Add("E2Phone", "E2Phone")
            tableMapping.ColumnMappings.Add("E3Name", "E3Name")
            tableMapping.ColumnMappings.Add("E3Phone", "E3Phone")
            tableMapping.ColumnMappings.Add("E4Name", "E4Name")
            tableMapping.ColumnMappings.Add("E4Phone", "E4Phone")
            tableMapping.ColumnMappings.Add("TuitionSel", "TuitionSel")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("EMail", "EMail")
            tableMapping.ColumnMappings.Add("AcctSSN", "AcctSSN")
            tableMapping.ColumnMappings.Add("CTuition", "CTuition")
            tableMapping.ColumnMappings.Add("CT01", "CT01")
            tableMapping.ColumnMappings.Add("CT02", "CT02")
            tableMapping.ColumnMappings.Add("CT03", "CT03")
            tableMapping.ColumnMappings.Add("CT04", "CT04")
            tableMapping.ColumnMappings.Add("CT05", "CT05")
            tableMapping.ColumnMappings.Add("CT06", "CT06")
            tableMapping.ColumnMappings.Add("CT07", "CT07")
            tableMapping.ColumnMappings.Add("CT08", "CT08")
            tableMapping.ColumnMappings.Add("CT09", "CT09")
            tableMapping.ColumnMappings.Add("CT10", "CT10")
            tableMapping.ColumnMappings.Add("CT11", "CT11")
            tableMapping.ColumnMappings.Add("CT12", "CT12")
            tableMapping.ColumnMappings.Add("CCType", "CCType")
            tableMapping.ColumnMappings.Add("CCNumber", "CCNumber")
            tableMapping.ColumnMappings.Add("CCExpire", "CCExpire")
            tableMapping.ColumnMappings.Add("CCTrail", "CCTrail")
            tableMapping.ColumnMappings.Add("Alert", "Alert")
            tableMapping.ColumnMappings.Add("Source", "Source")
            tableMapping.ColumnMappings.Add("CCMonthly", "CCMonthly")
            tableMapping.ColumnMappings.Add("CCDate", "CCDate")
            tableMapping.ColumnMappings.Add("AccountFee", "AccountFee")
            tableMapping.ColumnMappings.Add("AccountFeeAmount", "AccountFeeAmount")
            tableMapping.ColumnMappings.Add("NoStudents", "NoStudents")
            tableMapping.ColumnMappings.Add("CCCVV", "CCCVV")
            tableMapping.ColumnMappings.Add("P1EMail", "P1EMail")
            tableMapping.ColumnMappings.Add("P2EMail", "P2EMail")
            tableMapping.ColumnMappings.Add("CCFName", "CCFName")
            tableMapping.ColumnMappings.Add("CCLName", "CCLName")
            tableMapping.ColumnMappings.Add("CCAddress", "CCAddress")
            tableMapping.ColumnMappings.Add("CCCity", "CCCity")
            tableMapping.ColumnMappings.Add("CCState", "CCState")
            tableMapping.ColumnMappings.Add("CCZip", "CCZip")
            tableMapping.ColumnMappings.Add("CCConsentID", "CCConsentID")
            tableMapping.ColumnMappings.Add("CCToken", "CCToken")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        SchID, AcctID, LName, FName, Address, City, State, ZipCode, Phone, D"& _ 
                "ateReg, Status, InactiveDate, PrivateF, P1Name, P1Phone, P1Work, P2Name, P2Phone,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         P2Work, Balance, MTuition, ClassTime, LastPmtDate, LastPmtAmt, Billing"& _ 
                "Freq, P1Cell, P2Cell, E1Name, E1Phone, E2Name, E2Phone, E3Name, E3Phone, E4Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         E4Phone, TuitionSel, Notes, EMail, AcctSSN, CTuition, CT01, CT02, CT03,"& _ 
                " CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CCType, CCNumber, CCExpire"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCTrail, Alert, Source, CCMonthly, CCDate, AccountFee, AccountFeeAmount,"& _ 
                " NoStudents, CCCVV, P1EMail, P2EMail, CCFName, CCLName, CCAddress, CCCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCState, CCZip, CCConsentID, CCToken"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Account"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (AcctID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AcctID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AcctID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        SchID, AcctID, LName, FName, Address, City, State, ZipCode, Phone, D"& _ 
                "ateReg, Status, InactiveDate, PrivateF, P1Name, P1Phone, P1Work, P2Name, P2Phone,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         P2Work, Balance, MTuition, ClassTime, LastPmtDate, LastPmtAmt, Billing"& _ 
                "Freq, P1Cell, P2Cell, E1Name, E1Phone, E2Name, E2Phone, E3Name, E3Phone, E4Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         E4Phone, TuitionSel, Notes, EMail, AcctSSN, CTuition, CT01, CT02, CT03,"& _ 
                " CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CCType, CCNumber, CCExpire"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCTrail, Alert, Source, CCMonthly, CCDate, AccountFee, AccountFeeAmount,"& _ 
                " NoStudents, CCCVV, P1EMail, P2EMail, CCFName, CCLName, CCAddress, CCCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCState, CCZip, CCConsentID, CCToken"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Account"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SchID = ?) and AcctID <>10000"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY LName,FName,AcctID"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SchID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SchID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        SchID, AcctID, LName, FName, Address, City, State, ZipCode, Phone, D"& _ 
                "ateReg, Status, InactiveDate, PrivateF, P1Name, P1Phone, P1Work, P2Name, P2Phone,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         P2Work, Balance, MTuition, ClassTime, LastPmtDate, LastPmtAmt, Billing"& _ 
                "Freq, P1Cell, P2Cell, E1Name, E1Phone, E2Name, E2Phone, E3Name, E3Phone, E4Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         E4Phone, TuitionSel, Notes, EMail, AcctSSN, CTuition, CT01, CT02, CT03,"& _ 
                " CT04, CT05, CT06, CT07, CT08, CT09, CT10, CT11, CT12, CCType, CCNumber, CCExpire"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCTrail, Alert, Source, CCMonthly, CCDate, AccountFee, AccountFeeAmount,"& _ 
                " NoStudents, CCCVV, P1EMail, P2EMail, CCFName, CCLName, CCAddress, CCCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CCState, CCZip, CCConsentID, CCToken"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Account"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (CCConsentID = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CCConsentID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CCConsentID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DB_Account.AccountDataTable, ByVal AcctID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AcctID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcctID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal AcctID As Global.System.Nullable(Of Integer)) As DB_Account.AccountDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AcctID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcctID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DB_Account.AccountDataTable = New DB_Account.AccountDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAll(ByVal dataTable As DB_Account.AccountDataTable, ByVal SchID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SchID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SchID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal SchID As Global.System.Nullable(Of Integer)) As DB_Account.AccountDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (SchID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SchID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DB_Account.AccountDataTable = New DB_Account.AccountDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByConsent(ByVal dataTable As DB_Account.AccountDataTable, ByVal CCConsentID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CCConsentID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CCConsentID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal CCConsentID As Global.System.Nullable(Of Integer)) As DB_Account.AccountDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (CCConsentID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CCConsentID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DB_Account.AccountDataTable = New DB_Account.AccountDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

Namespace DB_AddClassesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ClassesTableAdapter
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
            tableMapping.DataSetTable = "Classes"
            tableMapping.ColumnMappings.Add("SchID", "SchID")
            tableMapping.ColumnMappings.Add("ClID", "ClID")
            tableMapping.ColumnMappings.Add("ClType", "ClType")
            tableMapping.ColumnMappings.Add("ClLevel", "ClLevel")
            tableMapping.ColumnMappings.Add("ClRoom", "ClRoom")
            tableMapping.ColumnMappings.Add("ClDay", "ClDay")
            tableMapping.ColumnMappings.Add("ClTime", "ClTime")
            tableMapping.ColumnMappings.Add("ClStop", "ClStop")
            tableMapping.ColumnMappings.Add("ClStart", "ClStart")
            tableMapping.ColumnMappings.Add("ClCur", "ClCur")
            tableMapping.ColumnMappings.Add("ClMax", "ClMax")
            tableMapping.ColumnMappings.Add("ClInstructor", "ClInstructor")
            tableMapping.ColumnMappings.Add("ClDescription", "ClDescription")
            tableMapping.ColumnMappings.Add("ClTuition", "ClTuition")
            tableMapping.ColumnMappings.Add("ClDayNo", "ClDayNo")
            tableMapping.ColumnMappings.Add("ClLength", "ClLength")
            tableMapping.ColumnMappings.Add("ClSong1", "ClSong1")
            tableMapping.ColumnMappings.Add("ClSong2", "ClSong2")
            tableMapping.ColumnMappings.Add("ClSong3", "ClSong3")
            tableMapping.ColumnMappings.Add("ClSong4", "ClSong4")
            tableMapping.ColumnMappings.Add("ClSLen1", "ClSLen1")
            tableMapping.ColumnMappings.Add("ClSLen2", "ClSLen2")
            tableMapping.ColumnMappings.Add("ClSLen3", "ClSLen3")
            tableMapping.ColumnMappings.Add("ClSLen4", "ClSLen4")
            tableMapping.ColumnMappings.Add("ClKey", "ClKey")
            tableMapping.ColumnMappings.Add("ClTchID", "ClTchID")
            tableMapping.ColumnMappings.Add("ClAst1", "ClAst1")
            tableMapping.ColumnMappings.Add("ClAst2", "ClAst2")
            tableMapping.ColumnMappings.Add("ClAst3", "ClAst3")
            tableMapping.ColumnMappings.Add("ClAst4", "ClAst4")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("ClLAge", "ClLAge")
            tableMapping.ColumnMappings.Add("ClUAge", "ClUAge")
            tableMapping.ColumnMappings.Add("ClRequirements", "ClRequirements")
            tableMapping.ColumnMappings.Add("ClWait", "ClWait")
            tableMapping.ColumnMappings.Add("Recital", "Recital")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DBase01ConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        SchID, ClID, ClType, ClLevel, ClRoom, ClDay, ClTime, ClStop, ClStart, Cl"& _ 
                "Cur, ClMax, ClInstructor, ClDescription, ClTuition, ClDayNo, ClLength, ClSong1, ClSong2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ClSong3, ClSong4, ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClKey, ClTchID, ClAst1, ClAst"& _ 
                "2, ClAst3, ClAst4, Notes, ClLAge, ClUAge, ClRequirements, ClWait, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Recital"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Class"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _ 
                "(SchID = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ClType, ClLevel, Cl"& _ 
                "Room, ClDayNo, ClTime"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClDayNo, ClType, ClLevel, ClRoom, ClTim"& _ 
                "e"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClDayNo, ClTime, ClType, ClLevel, ClRoo"& _ 
                "m"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClLAge, ClDayNo, ClTime, ClType, ClLeve"& _ 
                "l, ClRoom"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClKey, ClDayNo, ClTime, ClType, ClLevel"& _ 
                ", ClRoom"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClLevel, ClDayNo, ClTime, ClType, ClRoo"& _ 
                "m"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClInstructor, ClDayNo, ClTime, ClType,"& _ 
                " ClLevel, ClRoom"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT ClAst1, ClAst2, ClAst3, ClAst4, ClCur, ClDay, ClDayNo, ClDescription, ClI"& _ 
                "D, ClInstructor, ClKey, ClLAge, ClLength, ClLevel, ClMax, ClRequirements, ClRoom"& _ 
                ", ClSLen1, ClSLen2, ClSLen3, ClSLen4, ClSong1, ClSong2, ClSong3, ClSong4, ClStart"& _ 
                ", ClStop, ClTchID, ClTime, ClTuition, ClType, ClUAge, ClWait, Notes, Recital, Sc"& _ 
                "hID FROM Class WHERE (SchID = 1) ORDER BY ClRoom, ClDayNo, ClTime, ClType, ClLeve"& _ 
                "l"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillBy0(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData0() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy1(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
        Public Overloads Overridable Function GetDataBy1() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy2(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataBy2() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy3(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        Public Overloads Overridable Function GetDataBy3() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy4(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        Public Overloads Overridable Function GetDataBy4() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy5(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function GetDataBy5() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy6(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
        Public Overloads Overridable Function GetDataBy6() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy7(ByVal dataTable As DB_AddClasses.ClassesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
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
        Public Overloads Overridable Function GetDataBy7() As DB_AddClasses.ClassesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As DB_AddClasses.ClassesDataTable = New DB_AddClasses.ClassesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace

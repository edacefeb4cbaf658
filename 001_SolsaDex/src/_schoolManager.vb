Imports System.Data.OleDb

''' <summary>
''' Work on the session's School row, the workstation rows (CData), the online registration
''' setup and the session as a whole (counts, backup date, compaction).
''' </summary>
Public Class _schoolManager

#Region "School"

    ''' <summary>
    ''' Loads the school settings of the row's SchID into oGlobal.School. The EMailAuth column
    ''' holds two choices: its ones digit (send me a copy) becomes School.EMailNotify and its tens
    ''' digit (authentication) oGlobal.EMailAuth. The card processor sets oGlobal.isEVO.
    ''' </summary>
    Public Sub loadSchool(ByVal School As DB_MainMenu.SchoolRow)
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM School WHERE SchID=?", School.Item("SchID"))
            If dr.Read Then oGlobal.School.SetFromDataReader(dr)
        End Using
        Dim EMailAuth As Integer = oGlobal.School.EMailNotify
        oGlobal.School.EMailNotify = EMailAuth Mod 10
        oGlobal.EMailAuth = EMailAuth \ 10
        oGlobal.isEVO = (oGlobal.School.CCProcessor = "EVO")
    End Sub

    ''' <summary>
    ''' Writes every column of the School row except its SchID.
    ''' </summary>
    Public Sub saveSchool(ByVal School As DB_Setup.SchoolRow)
        Dim Columns As New List(Of String), Values As New List(Of Object)
        For Each Column As DataColumn In School.Table.Columns
            If Column.ColumnName.ToUpper <> "SCHID" And Column.Expression = "" Then
                Columns.Add("[" & Column.ColumnName & "]=?")
                Values.Add(School.Item(Column))
            End If
        Next
        Values.Add(School.Item("SchID"))
        __DataBaseCore.ExecQuery("UPDATE School SET " & String.Join(", ", Columns) & " WHERE SchID=?", Values.ToArray)
    End Sub

    ''' <summary>
    ''' True when the key matches the school's PassKey (the CPassword column). An empty key, or
    ''' a school without one, never matches.
    ''' </summary>
    Public Function chkPassKey(ByVal PassKey As String) As Boolean
        Dim SchoolKey As String = __DataBaseCore.ExecScalarStr("SELECT CPassword FROM School WHERE SchID=?", oGlobal.SchID)
        If String.IsNullOrEmpty(PassKey) OrElse SchoolKey.Length = 0 Then Return False
        Return PassKey = SchoolKey
    End Function

    ''' <summary>
    ''' Returns the session name and fills the last backup date and the drive it went to.
    ''' </summary>
    Public Function getSessionBackup(ByVal SchID As Integer, ByRef BackupDate As Date, ByRef BackupPath As String) As String
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT SessionName, BackupDate, BackupPath FROM School WHERE SchID=?", SchID)
            If dr.Read Then
                If Not IsDBNull(dr.Item("BackupDate")) Then BackupDate = CDate(dr.Item("BackupDate"))
                BackupPath = Text(dr.Item("BackupPath"))
                Return Text(dr.Item("SessionName"))
            End If
        End Using
        Return ""
    End Function

    Public Sub SaveBackupDate_Drive(ByVal SchID As Integer, ByVal BackupDate As Date, ByVal BackupPath As String)
        __DataBaseCore.ExecQuery("UPDATE School SET BackupDate=?, BackupPath=? WHERE SchID=?", BackupDate, BackupPath, SchID)
    End Sub

    Public Sub saveOLRegistration(ByVal FileName As String, ByVal PmtReqd As Integer, ByVal AMEX As Boolean, ByVal DISCOVER As Boolean, ByVal MC As Boolean, ByVal VISA As Boolean, _
                                  ByVal PTerms1 As String, ByVal PTerms2 As String, ByVal PTerms3 As String, ByVal PTerms4 As String, ByVal PTerms5 As String, _
                                  ByVal PTerms6 As String, ByVal PTerms7 As String, ByVal PTerms8 As String, ByVal PTerms9 As String, ByVal CustNote As Boolean)
        If __DataBaseCore.ExecQuery("UPDATE OLRegistration SET FileName=?, PmtReqd=?, AMEX=?, DISCOVER=?, MC=?, VISA=?, PTerms1=?, PTerms2=?, PTerms3=?, PTerms4=?, PTerms5=?, PTerms6=?, PTerms7=?, PTerms8=?, PTerms9=?, CustNote=? WHERE SchID=?", _
                                   FileName, PmtReqd, AMEX, DISCOVER, MC, VISA, PTerms1, PTerms2, PTerms3, PTerms4, PTerms5, PTerms6, PTerms7, PTerms8, PTerms9, CustNote, oGlobal.SchID) = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO OLRegistration (SchID, FileName, PmtReqd, AMEX, DISCOVER, MC, VISA, PTerms1, PTerms2, PTerms3, PTerms4, PTerms5, PTerms6, PTerms7, PTerms8, PTerms9, CustNote) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", _
                                     oGlobal.SchID, FileName, PmtReqd, AMEX, DISCOVER, MC, VISA, PTerms1, PTerms2, PTerms3, PTerms4, PTerms5, PTerms6, PTerms7, PTerms8, PTerms9, CustNote)
        End If
    End Sub

#End Region

#Region "Computer"

    ''' <summary>
    ''' Loads this workstation's row into oGlobal.Computer. A workstation seen for the first time
    ''' gets a row of its own with the default settings.
    ''' </summary>
    Public Sub loadCData(ByVal CData As DB_MainMenu.CDataDataTable, ByVal CName As String)
        Dim Name As String = Left(CName, 20)
        For Each Row As DataRow In CData.Rows
            If String.Equals(Text(Row.Item("CName")), Name, StringComparison.OrdinalIgnoreCase) Then
                With oGlobal.Computer
                    .CName = Text(Row.Item("CName"))
                    .AcctLinkPath = Text(Row.Item("AcctLinkPath"))
                    .ReceiptPtr = Text(Row.Item("ReceiptPtr"))
                    .Receipt80 = Not IsDBNull(Row.Item("Receipt80")) AndAlso CBool(Row.Item("Receipt80"))
                    .ReceiptCopies = If(IsDBNull(Row.Item("ReceiptCopies")), 1, CInt(Row.Item("ReceiptCopies")))
                    .ScreenSize = If(IsDBNull(Row.Item("ScreenSize")), 1, CSng(Row.Item("ScreenSize")))
                    .TearBar = Not IsDBNull(Row.Item("TearBar")) AndAlso CBool(Row.Item("TearBar"))
                End With
                Return
            End If
        Next
        With oGlobal.Computer
            .CName = Name
            .AcctLinkPath = ""
            .ReceiptPtr = ""
            .Receipt80 = False
            .ReceiptCopies = 1
            .ScreenSize = 1
            .TearBar = False
        End With
        saveCData(oGlobal.Computer)
    End Sub

    Public Sub saveCData(ByVal Computer As Computer)
        If __DataBaseCore.ExecQuery("UPDATE CData SET AcctLinkPath=?, ReceiptPtr=?, Receipt80=?, ReceiptCopies=?, ScreenSize=?, TearBar=? WHERE CName=?", _
                                   Computer.AcctLinkPath, Computer.ReceiptPtr, Computer.Receipt80, Computer.ReceiptCopies, Computer.ScreenSize, Computer.TearBar, Computer.CName) = 0 Then
            __DataBaseCore.ExecQuery("INSERT INTO CData (CName, AcctLinkPath, ReceiptPtr, Receipt80, ReceiptCopies, ScreenSize, TearBar) VALUES (?, ?, ?, ?, ?, ?, ?)", _
                                     Computer.CName, Computer.AcctLinkPath, Computer.ReceiptPtr, Computer.Receipt80, Computer.ReceiptCopies, Computer.ScreenSize, Computer.TearBar)
        End If
    End Sub

#End Region

#Region "Session"

    Public Function getCountofAccounts(ByVal SchID As Integer, ByVal Status As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(AcctID) FROM Account WHERE SchID=? AND Status=?", SchID, Status)
    End Function

    Public Function getCountofStudents(ByVal SchID As Integer, ByVal Status As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(StuID) FROM Student WHERE SchID=? AND Status=?", SchID, Status)
    End Function

    Public Function getCountofClasses(ByVal SchID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(ClID) FROM Class WHERE SchID=?", SchID)
    End Function

    Public Function getCountofCostumes(ByVal SchID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM Costume WHERE SchID=?", SchID)
    End Function

    Public Function getCountofPOs(ByVal SchID As Integer) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(CostID) FROM POReport WHERE SchID=?", SchID)
    End Function

    ''' <summary>
    ''' The number of transactions of one type: C charges, P payments, R refunds, M credits.
    ''' </summary>
    Public Function getCountofTrans(ByVal SchID As Integer, ByVal TType As String) As Integer
        Return __DataBaseCore.ExecScalarI("SELECT COUNT(TID) FROM Trans WHERE SchID=? AND Type=?", SchID, TType)
    End Function

    ''' <summary>
    ''' Compacts the database file the way Compact Session Data does: through a copy in INIPath
    ''' that is compacted and copied back. No connection of __DataBaseCore may hold the file.
    ''' </summary>
    Public Sub CompactDB(ByVal DBFile As String)
        Dim TempDB As String = oGlobal.INIPath & "\Temp.accdb"
        Dim CompactedDB As String = oGlobal.INIPath & "\CompactDB.accdb"
        __DataBaseCore.resetConnections()
        My.Computer.FileSystem.CopyFile(DBFile, TempDB, True)
        If My.Computer.FileSystem.FileExists(CompactedDB) Then
            My.Computer.FileSystem.DeleteFile(CompactedDB)
        End If
        Dim jro As Object = CreateObject("JRO.JetEngine")
        jro.CompactDatabase(oGlobal.Provider & "Data Source=" & TempDB, _
                            oGlobal.Provider & "Data Source=" & CompactedDB & "; Jet OLEDB:Engine Type=5")
        My.Computer.FileSystem.CopyFile(CompactedDB, DBFile, True)
        My.Computer.FileSystem.DeleteFile(TempDB)
    End Sub

#End Region

    Private Shared Function Text(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return CStr(Value)
    End Function

End Class

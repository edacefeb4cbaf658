Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The check-in program's shared values. Login sets the folders, the connection string of the
''' session database, the session name and the staff member logged in; MainMenu sets ClID for the
''' attendance forms it opens.
''' </summary>
Module oGlobal

    ''' <summary>
    ''' Every form multiplies its size by ScreenSize when it is not 1, and its fonts by FontScale
    ''' when it is below 1.
    ''' </summary>
    Public ScreenSize As Single = 1
    Public FontScale As Single = 1

    Public Provider As String = "Provider=Microsoft.Jet.OLEDB.4.0; "
    Public ConnectionString As String
    Public InventoryConnectionString As String

    Public ReportPath As String
    Public DBPath As String
    ''' <summary>
    ''' The session database's file name with a leading "\", e.g. "\DBase01.accdb", so DBPath &amp;
    ''' DBName is the full path.
    ''' </summary>
    Public DBName As String
    Public DBNumber As Integer = 1

    Public SchID As Integer = 1
    Public SessionName As String = ""

    ''' <summary>
    ''' The staff member logged in; 0 is the administrator.
    ''' </summary>
    Public StaffID As Integer
    Public ClID As Integer

    ''' <summary>
    ''' Repoints every table of a report, and of each of its subreports, at the current database
    ''' before printing. Tables whose stored server name contains "DBaseIN" go to DBaseIN.accdb in
    ''' DBPath; all others go to the session database.
    ''' </summary>
    Public Sub SetDBLogonForReport(ByVal myReport As ReportDocument)
        For Each tbl As Table In myReport.Database.Tables
            If InStr(tbl.LogOnInfo.ConnectionInfo.ServerName, "DBaseIN") > 0 Then
                tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & "\DBaseIN.accdb"
            Else
                tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & DBName
            End If
            tbl.ApplyLogOnInfo(tbl.LogOnInfo)
        Next
        For i As Integer = 0 To myReport.Subreports.Count - 1
            Dim subDocument As ReportDocument = myReport.OpenSubreport(myReport.Subreports(i).Name)
            For Each tbl As Table In subDocument.Database.Tables
                If InStr(tbl.LogOnInfo.ConnectionInfo.ServerName, "DBaseIN") > 0 Then
                    tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & "\DBaseIN.accdb"
                Else
                    tbl.LogOnInfo.ConnectionInfo.ServerName = DBPath & DBName
                End If
                tbl.ApplyLogOnInfo(tbl.LogOnInfo)
            Next
        Next
    End Sub

End Module

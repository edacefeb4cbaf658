''' <summary>
''' A fresh session database (and inventory database) made from the shipped schema in a temporary folder,
''' with oGlobal pointed at it as the start form does.
''' </summary>
Public Module TestDb

    Public Function NewSession() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SolsaDexTest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema")
        SolsaDex.CreateDBase.CreateDatabase(Path.Combine(dir, "DBase01.accdb"), Path.Combine(schema, "DBase.sql"))
        SolsaDex.CreateDBase.CreateDatabase(Path.Combine(dir, "DBaseIN.accdb"), Path.Combine(schema, "DBaseIN.sql"))
        SolsaDex.oGlobal.DBPath = dir & "\"
        SolsaDex.oGlobal.DBName = "DBase01.accdb"
        SolsaDex.oGlobal.DBNumber = 1
        SolsaDex.oGlobal.INIPath = dir
        SolsaDex.oGlobal.ConnectionString = SolsaDex.oGlobal.Provider & "Data Source=" & dir & "\DBase01.accdb"
        SolsaDex.oGlobal.InventoryConnectionString = SolsaDex.oGlobal.Provider & "Data Source=" & dir & "\DBaseIN.accdb"
        Return dir
    End Function

End Module

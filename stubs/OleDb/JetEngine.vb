' Stands in for JRO.JetEngine (Jet Replication Objects, made through CreateObject): compacts the
' SQLite file a Jet connection string names into a new file.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.JRO

    <System.Runtime.InteropServices.ProgId("JRO.JetEngine")>
    Public Class JetEngine

        ''' <summary>
        ''' Writes a compacted copy of the source database to the destination; both are Jet
        ''' connection strings. Like Jet, it fails when the destination file already exists.
        ''' </summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim src As String = Global.System.Data.OleDb.OleDbConnection.DataSourcePath(SourceConnection)
            Dim dst As String = Global.System.Data.OleDb.OleDbConnection.DataSourcePath(Destconnection)
            If Not File.Exists(src) Then Throw New FileNotFoundException("Could not find file '" & src & "'.", src)
            If File.Exists(dst) Then Throw New IOException("Database already exists: '" & dst & "'.")
            Using cn As New SqliteConnection("Data Source=" & src & ";Version=3;Pooling=False")
                cn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO '" & dst.Replace("'", "''") & "'", cn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace

Imports System.Data.OleDb
Imports System.IO
Imports System.Text

''' <summary>
''' Makes a new, empty database file from a schema file (Schema\DBase.sql for a session database,
''' Schema\DBaseIN.sql for the inventory database), through the same OleDb classes the program uses.
''' </summary>
Public Module CreateDBase

    ''' <summary>
    ''' Creates dbFile (any file already there is replaced) and runs every statement of schemaFile
    ''' on it: the CREATE TABLE statements and the rows a new database starts with.
    ''' </summary>
    Public Sub CreateDatabase(ByVal dbFile As String, ByVal schemaFile As String)
        Dim path As String = OleDbConnection.DataSourcePath("Data Source=" & dbFile)
        Dim folder As String = IO.Path.GetDirectoryName(path)
        If folder <> "" Then Directory.CreateDirectory(folder)
        If File.Exists(path) Then File.Delete(path)
        File.WriteAllBytes(path, New Byte() {})

        Dim statements As List(Of String) = SplitStatements(File.ReadAllText(schemaFile.Replace("\"c, "/"c)))
        Using cn As New OleDbConnection(oGlobal.Provider & "Data Source=" & path)
            cn.Open()
            Dim tr As OleDbTransaction = cn.BeginTransaction()
            For Each sql As String In statements
                Using cmd As New OleDbCommand(sql, cn, tr)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            tr.Commit()
        End Using
    End Sub

    ''' <summary>The statements of an SQL file: split at ';' outside quotes, with '--' comment lines left out.</summary>
    Private Function SplitStatements(ByVal text As String) As List(Of String)
        Dim result As New List(Of String)
        Dim sb As New StringBuilder
        Dim inQuote As Boolean = False
        For Each line As String In text.Replace(vbCr, "").Split(vbLf(0))
            If Not inQuote AndAlso line.TrimStart().StartsWith("--") Then Continue For
            For Each c As Char In line
                If c = "'"c Then inQuote = Not inQuote
                If c = ";"c AndAlso Not inQuote Then
                    If sb.ToString().Trim() <> "" Then result.Add(sb.ToString().Trim())
                    sb.Clear()
                Else
                    sb.Append(c)
                End If
            Next
            sb.Append(vbLf)
        Next
        If sb.ToString().Trim() <> "" Then result.Add(sb.ToString().Trim())
        Return result
    End Function

End Module

' Stand-in for Chilkat.Zip (ChilkatDotNet4): builds a zip of files over the framework's
' System.IO.Compression, reports the write progress, and verifies a zip by reading it back.
Imports System.IO
Imports System.IO.Compression
Imports System.Text

Namespace Global.Chilkat

    Public Class WriteZipPercentDoneEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal percentDone As Integer)
            Me.PercentDone = percentDone
        End Sub

        Public ReadOnly Property PercentDone As Integer
    End Class

    Public Class Zip
        Implements IDisposable

        Private _zipPath As String = ""
        Private ReadOnly _entries As New List(Of KeyValuePair(Of String, String))   ' entry name, file

        Public Event OnWriteZipPercentDone(ByVal sender As Object, ByVal args As WriteZipPercentDoneEventArgs)

        Public ReadOnly Property LastErrorText As String = ""
        Public Property TempDir As String = ""
        Public Property EnableEvents As Boolean
        Public Property Comment As String = ""

        Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
            Return True
        End Function

        ''' <summary>Starts a new, empty zip to be written to the path.</summary>
        Public Function NewZip(ByVal zipPath As String) As Boolean
            _zipPath = zipPath
            _entries.Clear()
            Comment = ""
            _LastErrorText = ""
            Return True
        End Function

        ''' <summary>Adds a file, or a folder with all its files, to the zip.</summary>
        Public Function AppendOneFileOrDir(ByVal fileOrDirPath As String) As Boolean
            If File.Exists(fileOrDirPath) Then
                _entries.Add(New KeyValuePair(Of String, String)(Path.GetFileName(fileOrDirPath), fileOrDirPath))
            ElseIf Directory.Exists(fileOrDirPath) Then
                Dim root As String = Path.GetFullPath(fileOrDirPath).TrimEnd(Path.DirectorySeparatorChar)
                Dim baseLen As Integer = Path.GetDirectoryName(root).Length + 1
                For Each f As String In Directory.GetFiles(root, "*", SearchOption.AllDirectories)
                    _entries.Add(New KeyValuePair(Of String, String)(f.Substring(baseLen).Replace(Path.DirectorySeparatorChar, "/"c), f))
                Next
            Else
                _LastErrorText = "File or directory not found: " & fileOrDirPath
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Writes the zip (first to TempDir, then to its path), raising OnWriteZipPercentDone as the
        ''' bytes go in when EnableEvents is on; the comment goes in the zip's end record.
        ''' </summary>
        Public Function WriteZipAndClose() As Boolean
            Dim tempPath As String = Path.Combine(If(TempDir <> "", TempDir, Path.GetTempPath()), Path.GetRandomFileName())
            Try
                Dim total As Long = 0, done As Long = 0, lastPercent As Integer = -1
                For Each entry In _entries
                    total += New FileInfo(entry.Value).Length
                Next
                Dim buffer(81919) As Byte
                Using archive As ZipArchive = ZipFile.Open(tempPath, ZipArchiveMode.Create)
                    For Each entry In _entries
                        Using source As FileStream = File.OpenRead(entry.Value), target As Stream = archive.CreateEntry(entry.Key).Open()
                            Do
                                Dim n As Integer = source.Read(buffer, 0, buffer.Length)
                                If n = 0 Then Exit Do
                                target.Write(buffer, 0, n)
                                done += n
                                Dim percent As Integer = If(total = 0, 100, CInt(done * 100 \ total))
                                If EnableEvents AndAlso percent <> lastPercent Then
                                    lastPercent = percent
                                    RaiseEvent OnWriteZipPercentDone(Me, New WriteZipPercentDoneEventArgs(percent))
                                End If
                            Loop
                        End Using
                    Next
                End Using
                If Comment <> "" Then WriteComment(tempPath)
                File.Copy(tempPath, _zipPath, True)
                _LastErrorText = ""
                Return True
            Catch ex As Exception
                _LastErrorText = ex.Message
                Return False
            Finally
                If File.Exists(tempPath) Then File.Delete(tempPath)
                _entries.Clear()
            End Try
        End Function

        ' The end-of-central-directory record is the file's last 22 bytes while it has no comment;
        ' its last field is the comment length, followed by the comment itself.
        Private Sub WriteComment(ByVal zipPath As String)
            Dim text() As Byte = Encoding.Default.GetBytes(Comment)
            If text.Length > UShort.MaxValue Then ReDim Preserve text(UShort.MaxValue - 1)
            Using fs As New FileStream(zipPath, FileMode.Open, FileAccess.ReadWrite)
                Dim signature(3) As Byte
                fs.Seek(-22, SeekOrigin.End)
                fs.Read(signature, 0, 4)
                If BitConverter.ToInt32(signature, 0) <> &H6054B50 Then Throw New InvalidDataException("No end record in " & zipPath & ".")
                fs.Seek(-2, SeekOrigin.End)
                fs.Write(BitConverter.GetBytes(CUShort(text.Length)), 0, 2)
                fs.Write(text, 0, text.Length)
            End Using
        End Sub

        ''' <summary>Opens a zip and reads every entry through, which checks the file is whole.</summary>
        Public Function OpenZip(ByVal zipPath As String) As Boolean
            Try
                Dim buffer(81919) As Byte
                Using archive As ZipArchive = ZipFile.OpenRead(zipPath)
                    For Each entry As ZipArchiveEntry In archive.Entries
                        Dim count As Long = 0
                        Using s As Stream = entry.Open()
                            Do
                                Dim n As Integer = s.Read(buffer, 0, buffer.Length)
                                If n = 0 Then Exit Do
                                count += n
                            Loop
                        End Using
                        If count <> entry.Length Then Throw New InvalidDataException("Entry " & entry.FullName & " is incomplete.")
                    Next
                End Using
                ' Only the path is kept here. The entries read above are not added to the list, so
                ' a WriteZipAndClose after OpenZip writes just the files appended since, whereas
                ' in Chilkat the opened zip's entries stay part of the zip that is written.
                _zipPath = zipPath
                _LastErrorText = ""
                Return True
            Catch ex As Exception
                _LastErrorText = ex.Message
                Return False
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _entries.Clear()
        End Sub
    End Class

End Namespace

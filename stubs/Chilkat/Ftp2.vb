' Stand-in for Chilkat.Ftp2 (ChilkatDotNet4), as the update check and the online-registration
' uploads use it: log on to an FTP server, change the remote directory, read a file's size and
' time, and download or upload a file in the background while the caller polls. Each call is one
' request of the framework's FtpWebRequest.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Namespace Global.Chilkat

    Public Class Ftp2
        Implements IDisposable

        Private _connected As Boolean
        Private _remoteDir As String = "/"
        Private ReadOnly _asyncLog As New StringBuilder
        Private _asyncFinished As Boolean = True
        Private _asyncSuccess As Boolean
        Private _asyncBytes As Long

        Public Property Hostname As String = ""
        Public Property Username As String = ""
        Public Property Password As String = ""
        Public Property Passive As Boolean = True
        ''' <summary>Seconds to wait for the server.</summary>
        Public Property ConnectTimeout As Integer = 30
        Public Property IdleTimeoutMs As Integer = 60000
        ''' <summary>When set, every request and its outcome is added to this file.</summary>
        Public Property DebugLogFilePath As String = ""
        Public ReadOnly Property LastErrorText As String = ""

        ''' <summary>
        ''' The unlock code is ignored here and True is returned whatever it holds, while Chilkat
        ''' checks the code it is given.
        ''' </summary>
        Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
            Return True
        End Function

        Public Sub SleepMs(ByVal millisec As Integer)
            Thread.Sleep(millisec)
        End Sub

        ''' <summary>Logs on to Hostname and lists the start directory, which proves the data connection.</summary>
        Public Function Connect() As Boolean
            _remoteDir = "/"
            _connected = True
            _connected = Run(WebRequestMethods.Ftp.ListDirectory, "", Sub(r) r.GetResponseStream().CopyTo(Stream.Null))
            Return _connected
        End Function

        ''' <summary>
        ''' Only the local connected flag is cleared in this stub and nothing is sent to the server,
        ''' unlike Chilkat, which closes its control connection to the server.
        ''' </summary>
        Public Function Disconnect() As Boolean
            _connected = False
            Return True
        End Function

        Public Function ChangeRemoteDir(ByVal relativeDirPath As String) As Boolean
            Dim newDir As String = If(relativeDirPath.StartsWith("/"), relativeDirPath, _remoteDir & relativeDirPath)
            If Not newDir.EndsWith("/") Then newDir &= "/"
            Dim oldDir As String = _remoteDir
            _remoteDir = newDir
            If Run(WebRequestMethods.Ftp.ListDirectory, "", Sub(r) r.GetResponseStream().CopyTo(Stream.Null)) Then Return True
            _remoteDir = oldDir
            Return False
        End Function

        ''' <summary>The remote file's size in bytes; -1 when it cannot be had.</summary>
        Public Function GetSizeByName(ByVal filename As String) As Integer
            Dim size As Long = -1
            Run(WebRequestMethods.Ftp.GetFileSize, filename, Sub(r) size = r.ContentLength)
            Return CInt(Math.Min(size, Integer.MaxValue))
        End Function

        ''' <summary>The remote file's time as the server reports it (its modification time).</summary>
        Public Function GetCreateTimeByName(ByVal filename As String) As Date
            Dim time As Date
            Run(WebRequestMethods.Ftp.GetDateTimestamp, filename, Sub(r) time = r.LastModified)
            Return time
        End Function

        Public Function AsyncGetFileStart(ByVal remoteFilename As String, ByVal localFilename As String) As Boolean
            Return StartAsync(WebRequestMethods.Ftp.DownloadFile, remoteFilename,
                Sub(r)
                    Using source As Stream = r.GetResponseStream(), target As FileStream = File.Create(localFilename)
                        Copy(source, target)
                    End Using
                End Sub, Nothing)
        End Function

        Public Function AsyncPutFileStart(ByVal localFilename As String, ByVal remoteFilename As String) As Boolean
            If Not File.Exists(localFilename) Then
                _LastErrorText = "Local file not found: " & localFilename
                Return False
            End If
            Return StartAsync(WebRequestMethods.Ftp.UploadFile, remoteFilename, Nothing,
                Sub(q)
                    Using source As FileStream = File.OpenRead(localFilename), target As Stream = q.GetRequestStream()
                        Copy(source, target)
                    End Using
                End Sub)
        End Function

        Public ReadOnly Property AsyncFinished As Boolean
            Get
                Return Volatile.Read(_asyncFinished)
            End Get
        End Property

        Public ReadOnly Property AsyncSuccess As Boolean
            Get
                Return Volatile.Read(_asyncSuccess)
            End Get
        End Property

        Public ReadOnly Property AsyncBytesReceived As Long
            Get
                Return Interlocked.Read(_asyncBytes)
            End Get
        End Property

        ''' <summary>
        ''' Sent and received bytes share one counter in this stub, so this returns the same count
        ''' as AsyncBytesReceived, whereas Chilkat reports the two directions separately.
        ''' </summary>
        Public ReadOnly Property AsyncBytesSent As Long
            Get
                Return Interlocked.Read(_asyncBytes)
            End Get
        End Property

        Public ReadOnly Property AsyncLog As String
            Get
                SyncLock _asyncLog
                    Return _asyncLog.ToString()
                End SyncLock
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Disconnect()
        End Sub

        Private Function StartAsync(ByVal method As String, ByVal remoteFilename As String,
                                    ByVal readResponse As Action(Of FtpWebResponse), ByVal writeRequest As Action(Of FtpWebRequest)) As Boolean
            If Not _connected Then
                _LastErrorText = "Not connected."
                Return False
            End If
            If Not AsyncFinished Then
                _LastErrorText = "A transfer is already running."
                Return False
            End If
            SyncLock _asyncLog
                _asyncLog.Clear()
            End SyncLock
            Interlocked.Exchange(_asyncBytes, 0)
            Volatile.Write(_asyncSuccess, False)
            Volatile.Write(_asyncFinished, False)
            Dim worker As New Thread(
                Sub()
                    Dim ok As Boolean = Run(method, remoteFilename, readResponse, writeRequest, True)
                    Volatile.Write(_asyncSuccess, ok)
                    Volatile.Write(_asyncFinished, True)
                End Sub) With {.IsBackground = True}
            worker.Start()
            Return True
        End Function

        Private Sub Copy(ByVal source As Stream, ByVal target As Stream)
            Dim buffer(32767) As Byte
            Do
                Dim n As Integer = source.Read(buffer, 0, buffer.Length)
                If n = 0 Then Exit Do
                target.Write(buffer, 0, n)
                Interlocked.Add(_asyncBytes, n)
            Loop
        End Sub

        ''' <summary>Sends one request for a name in the current remote directory.</summary>
        Private Function Run(ByVal method As String, ByVal name As String, ByVal readResponse As Action(Of FtpWebResponse),
                             Optional ByVal writeRequest As Action(Of FtpWebRequest) = Nothing, Optional ByVal isAsync As Boolean = False) As Boolean
            Dim uri As String = "ftp://" & Hostname & _remoteDir & name
            If Not _connected Then
                Log(method & " " & uri & ": not connected", isAsync)
                Return False
            End If
            Try
                Dim request As FtpWebRequest = CType(WebRequest.Create(uri), FtpWebRequest)
                request.Method = method
                request.Credentials = New NetworkCredential(Username, Password)
                request.UsePassive = Passive
                request.UseBinary = True
                request.KeepAlive = False
                request.Proxy = Nothing
                request.Timeout = CInt(Math.Min(CLng(ConnectTimeout) * 1000, Integer.MaxValue))
                request.ReadWriteTimeout = IdleTimeoutMs
                If writeRequest IsNot Nothing Then writeRequest(request)
                Using response As FtpWebResponse = CType(request.GetResponse(), FtpWebResponse)
                    If readResponse IsNot Nothing Then readResponse(response)
                    Log(method & " " & uri & ": " & response.StatusDescription, isAsync)
                End Using
                If Not isAsync Then _LastErrorText = ""
                Return True
            Catch ex As Exception
                Log(method & " " & uri & ": " & ex.Message, isAsync)
                _LastErrorText = method & " " & uri & ": " & ex.Message
                Return False
            End Try
        End Function

        Private Sub Log(ByVal text As String, ByVal isAsync As Boolean)
            If isAsync Then
                SyncLock _asyncLog
                    _asyncLog.AppendLine(text)
                End SyncLock
            End If
            If DebugLogFilePath <> "" Then
                Try
                    File.AppendAllText(DebugLogFilePath, Now.ToString("s") & " " & text.TrimEnd() & Environment.NewLine)
                Catch ex As IOException
                End Try
            End If
        End Sub
    End Class

End Namespace

''' <summary>
''' Checks an FTP server for a newer installer of the running application and, on request, downloads
''' and launches it. The Load handler connects with the Chilkat Ftp2 component and reads the remote
''' installer's size and creation time. It shifts that time from US Eastern to local time and
''' compares it with the running executable's last write time, which sets the status label and may
''' enable btnDownload. btnDownload_Click opens its own connection, downloads the file
''' asynchronously while driving the progress bar, then starts the installer and exits the
''' application. Both handlers share the host, credentials, directory and file names held in the
''' fields, and HoursCheck controls both the age threshold and whether the form reports or silently
''' closes.
''' </summary>
Public Class CheckUpdate
    Private ReadOnly Property ftpHostName As String = My.Settings.UpdateFtpHost
    Private ReadOnly Property ftpUserName As String = My.Settings.UpdateFtpUser
    Private ReadOnly Property ftpPassword As String = My.Settings.UpdateFtpPassword
    Const RemoteDirectory As String = "/"

    ''' <summary>
    ''' Set only by btnDownload_MouseDown from the most recent mouse press; the failure branches of
    ''' btnDownload_Click read it to decide whether to also show the Chilkat async log and last
    ''' error text.
    ''' </summary>
    Dim ErrorDetails As Boolean = False

    ''' <summary>
    ''' Download target and launch path for the installer, kept under oGlobal.INIPath; Load deletes
    ''' it before each check.
    ''' </summary>
    Dim localFilename As String = oGlobal.INIPath & "\PelsaLor610.exe"
    Dim remoteFileName As String = "pelsalor610.exe"

    ''' <summary>
    ''' Two jobs: the hour threshold for "up to date", and a mode switch. At 2 the form shows itself
    ''' and reports every result; any other value makes Load close the form on no-update, up-to-date
    ''' or connect failure, so only an available update leaves it open.
    ''' </summary>
    Public HoursCheck As Integer = 2

    Private Sub CheckUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Scaling only shrinks: each direct child control's font is rebuilt at size times
        ' FontScale, e.g. 12 pt at 0.8 becomes 9.6 pt; a scale of 1 or more leaves fonts
        ' unchanged.
        If oGlobal.FontScale < 1 Then
            For Each ctrl In Controls
                ctrl.font = New Drawing.Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If
        CenterToParent()
        ' Load runs before the form is visible, so showing it here lets the status text and
        ' DoEvents repaint during the slow FTP check.
        If HoursCheck = 2 Then Show()
        lblStatus0.Text = "Checking for " & Application.ProductName & " update . . ."
        Application.DoEvents()

        Dim ftp3 As New Chilkat.Ftp2
        ' Removes any installer left by an earlier download before the check.
        If My.Computer.FileSystem.FileExists(localFilename) Then My.Computer.FileSystem.DeleteFile(localFilename)
        Dim success As Boolean

        success = ftp3.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

        If success Then
            ftp3.SleepMs(200)
            ' The debug log is deleted first so it holds only this check's FTP session.
            If My.Computer.FileSystem.FileExists(oGlobal.INIPath & "\FTPLogFile.txt") Then My.Computer.FileSystem.DeleteFile(oGlobal.INIPath & "\FTPLogFile.txt")
            ftp3.DebugLogFilePath = oGlobal.INIPath & "\FTPLogFile.txt"

            ftp3.Hostname = ftpHostName
            ftp3.Username = ftpUserName
            ftp3.Password = ftpPassword

            ' Passive mode is tried first, with ConnectTimeout 3 seconds and a 3000 ms idle
            ' timeout; if that connect fails, one retry is made in active mode.
            ftp3.Passive = True
            ftp3.ConnectTimeout = 3
            ftp3.IdleTimeoutMs = 3000
            success = ftp3.Connect()
            ftp3.SleepMs(100)
            If success <> True Then
                ftp3.Passive = False
                success = ftp3.Connect
            End If

            ' If the directory change fails, nothing is reported and the connection is simply
            ' closed below.
            If success Then
                success = ftp3.ChangeRemoteDir(RemoteDirectory)
                Application.DoEvents()

                If success Then
                    Dim size1 As System.Int64
                    size1 = ftp3.GetSizeByName(remoteFileName)
                    ' A zero size or a failed size query, which comes back as a non-positive
                    ' value, counts as no update.
                    If size1 <= 0 Then
                        If HoursCheck = 2 Then
                            lblStatus0.Text = "No " & Application.ProductName & " update available."
                            lblStatus0.BackColor = Color.LightPink
                        Else
                            Me.Close()
                        End If

                    Else
                        'Eastern Standard Time
                        Dim oTimeZoneInfoInternet As TimeZoneInfo = TimeZoneInfo.FindSystemTimeZoneById(If(Environment.OSVersion.Platform = PlatformID.Unix, "America/New_York", "Eastern Standard Time"))
                        Dim oTimeZoneInfoHere As TimeZoneInfo = TimeZoneInfo.Local
                        ' Difference between the Eastern and local UTC offsets, in minutes, taken
                        ' at the current time. Example: local Pacific (−480) and Eastern (−300)
                        ' give 180, so a remote time of 12:00 is shifted back to 09:00 local.
                        Dim nMinutes As Double = oTimeZoneInfoInternet.GetUtcOffset(Now).TotalMinutes - oTimeZoneInfoHere.GetUtcOffset(Now).TotalMinutes
                        Dim FileCreateTime As Date = DateAdd(DateInterval.Minute, -nMinutes, ftp3.GetCreateTimeByName(remoteFileName))
                        ' The running executable's last write time stands in for the installed
                        ' build's age.
                        Dim FileWriteTime As Date = My.Computer.FileSystem.GetFileInfo(Application.ExecutablePath).LastWriteTime
                        'Is the program less than 2 hours old
                        If DateDiff(DateInterval.Hour, FileWriteTime, FileCreateTime) < HoursCheck Then
                            If HoursCheck = 2 Then
                                lblStatus0.Text = Application.ProductName & " is up to date."
                                lblStatus0.BackColor = Color.LightSkyBlue
                            Else
                                Me.Close()
                            End If
                        Else
                            btnDownload.Enabled = True
                            lblStatus0.Text = Application.ProductName & " update available."
                            lblStatus0.BackColor = Color.LightGreen
                        End If
                    End If
                    Application.DoEvents()

                End If
                ftp3.Disconnect()


            Else
                If HoursCheck = 2 Then
                    lblStatus0.Text = Application.ProductName & " cannot connect to Internet."
                    lblStatus0.BackColor = Color.LightPink
                Else
                    Me.Close()
                End If


            End If

        End If
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' A fresh FTP object and connection; nothing from the Load handler's session is reused.
        Dim ftp3 As New Chilkat.Ftp2
        Dim success As Boolean
        Dim size1 As System.Int64
        Dim ExitCode As Integer
        Dim MessageBoxInfo1 As New Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo

        ' One message-box info object is reused by every failure path below, each replacing only
        ' its formatted text.
        With MessageBoxInfo1
            .Buttons = MessageBoxButtons.OK
            .Icon = MessageBoxIcon.None
            .Caption = "DanceWorks 6 Download Failed"

        End With


        btnDownload.Enabled = False
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        lblStatus0.Text = "Connecting to Internet ..."
        lblStatus0.BackColor = Color.LightYellow
        Application.DoEvents()

        success = ftp3.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

        If success Then


            ftp3.Hostname = ftpHostName
            ftp3.Username = ftpUserName
            ftp3.Password = ftpPassword

            ftp3.Passive = True
            ftp3.ConnectTimeout = 3
            ftp3.IdleTimeoutMs = 3000
            success = ftp3.Connect()
            If success <> True Then
                ftp3.Passive = False
                success = ftp3.Connect
            End If

            If success Then
                success = ftp3.ChangeRemoteDir(RemoteDirectory)

                If success Then

                    size1 = ftp3.GetSizeByName(remoteFileName)

                    lblStatus0.Text = "Downloading " & Application.ProductName & " update."

                    ' Progress is counted in thousands of bytes on both Maximum and Value, e.g. a
                    ' 5,000,000-byte file gives a Maximum of 5000.
                    ProgressBar1.Maximum = size1 / 1000
                    Application.DoEvents()

                    ' Starts a background transfer; the loop below polls it on the UI thread.
                    success = ftp3.AsyncGetFileStart(remoteFileName, localFilename)

                    If success Then

                        ' Polls every 100 ms and pumps messages so the progress bar and form stay
                        ' responsive until the transfer ends.
                        Do While Not ftp3.AsyncFinished

                            ftp3.SleepMs(100)
                            ProgressBar1.Value = ftp3.AsyncBytesReceived / 1000
                            Application.DoEvents()

                        Loop

                        If ftp3.AsyncSuccess Then
                            lblStatus0.Text = Application.ProductName & " Update Download Complete!"
                            lblStatus0.BackColor = Color.LightGreen
                            ' Forces the bar to full, since the last poll may have read fewer
                            ' bytes than the total.
                            ProgressBar1.Value = ProgressBar1.Maximum
                            Application.DoEvents()
                            ftp3.Disconnect()
                            ' Jumps past the Exit Sub into the install steps; this is the only way
                            ' to reach DoUpdate.
                            GoTo DoUpdate

                        Else
                            With MessageBoxInfo1
                                .TextFormatted = "We encountered a problem downloading" & _
                                    "<br/>DanceWorks 6 update." & _
                                    "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & _
                                    "<br/>M-Th: 10:00 am to 5:00 pm ET" & _
                                    "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                            End With
                            UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)

                            ' Extra diagnostics only when the last press on btnDownload was a
                            ' right-button press.
                            If ErrorDetails = True Then
                                MsgBox(ftp3.AsyncLog, MsgBoxStyle.OkOnly, "ChilKat Async Log")

                                MsgBox(ftp3.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")

                            End If
                            ftp3.Disconnect()
                            ProgressBar1.Visible = False
                            lblStatus0.Visible = False

                        End If

                    Else
                        With MessageBoxInfo1
                            .TextFormatted = "We encountered a problem starting the" & _
                                "<br/>transfer of DanceWorks 6 update." & _
                                "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & _
                                "<br/>M-Th: 10:00 am to 5:00 pm ET" & _
                                "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                        End With
                        UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)
                        If ErrorDetails = True Then
                            MsgBox(ftp3.AsyncLog, MsgBoxStyle.OkOnly, "ChilKat Async Log")

                            MsgBox(ftp3.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")

                        End If
                        ftp3.Disconnect()
                        ProgressBar1.Visible = False
                    End If

                Else
                    With MessageBoxInfo1
                        .TextFormatted = "We encountered a problem locating the" & _
                            "<br/>DanceWorks 6 update." & _
                            "<br/>in " & RemoteDirectory & _
                            "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & _
                            "<br/>M-Th: 10:00 am to 5:00 pm ET" & _
                            "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                    End With
                    UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)
                    ftp3.Disconnect()
                    ProgressBar1.Visible = False
                End If

            Else
                With MessageBoxInfo1
                    .TextFormatted = "We encountered a problem connecting to the internet." & _
                        "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & _
                        "<br/>M-Th: 10:00 am to 5:00 pm ET" & _
                        "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"

                End With
                UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)
                ProgressBar1.Visible = False
            End If

        Else
            With MessageBoxInfo1
                .TextFormatted = "We encountered a problem unlocking the ftp control." & _
                   "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & _
                   "<br/>M-Th: 10:00 am to 5:00 pm ET" & _
                   "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            End With
            UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)
            ProgressBar1.Visible = False
        End If

        Exit Sub

DoUpdate:
        MsgBox(Application.ProductName & " update file download complete." & Chr(13) & "Preparing to install " & Application.ProductName & " update.", MsgBoxStyle.Information, Application.ProductName & " Update Installation")
        Application.DoEvents()

        ' With more than one floating user, the user is told the update must be installed on every
        ' networked computer as well.
        If Login.LFile1.FloatingUsersCount > 1 Then
            MsgBox("This update must be downloaded and" & Chr(13) & "installed on all computers in this network.", MsgBoxStyle.Information, Application.ProductName & " Update Installation")

        End If

        ' A failed Shell raises no exception here, so ExitCode keeps its initial 0 and the failure
        ' branch below runs.
        On Error Resume Next
        ' Shell returns the started process's ID, which is nonzero when the installer launched.
        ExitCode = Shell(localFilename, AppWinStyle.NormalFocus)

        If ExitCode = 0 Then
            With MessageBoxInfo1
                .TextFormatted = "We were unable to successfully start the installation" & _
                    "<br/>of the DanceWorks 6 update." & _
                     "&nbsp;&nbsp;Installation file: " & _
                     "<br/>'" & localFilename & "'" & _
                     "<br/><a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a><br/>M-Th: 10:00 am to 5:00 pm ET" & _
                     "<br/>F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                .Caption = "DanceWorks 6 Update Installation Failed"
            End With
            UltraMessageBoxManager1.ShowMessageBox(MessageBoxInfo1)
            Me.Close()
        Else
            ' After a successful launch, the form closes and the application exits; End then stops
            ' the process at once.
            Me.Close()
            Windows.Forms.Application.Exit()
            End
        End If
        On Error GoTo 0


    End Sub

    Private Sub btnDownload_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDownload.MouseDown
        If e.Button = MouseButtons.Right Then
            ' A right-button press turns on the detailed error dialogs for the next download
            ' attempt; any other button turns them off.
            ErrorDetails = True
        Else
            ErrorDetails = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class

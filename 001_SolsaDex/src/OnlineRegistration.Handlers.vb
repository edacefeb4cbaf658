Imports System.IO

Partial Public Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fetches the registrations the web site has gathered for this school, "RegFileName.reg" in
    ''' the FTP root, into INIPath, in the manner of the class upload: passive mode first, then one
    ''' retry in active mode, and a right press adds the diagnostic message boxes. The list of
    ''' families is shown and Process Registrations appears when the file holds at least one.
    ''' </summary>
    Private Sub btnDownload_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles btnDownload.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ErrorDetails = True
        Else
            ErrorDetails = False
        End If

        ' In demo mode the sample registrations copied by Load are all there is to process.
        If oGlobal.demo_OLReg = True Then
            MsgBox("Online Registration must be registered to" & Chr(13) & _
                   "download registrations.", _
                   MsgBoxStyle.Information, _
                   "Download Registrations")
            Exit Sub
        End If

        Dim ftp As Chilkat.Ftp2 = New Chilkat.Ftp2
        Dim Success As Boolean
        Dim FileSize As Integer
        Dim Received As Boolean = False
        Dim AddFileName As String = RegFileName.Text & ".reg"
        Dim FileName As String = oGlobal.INIPath & "\" & RegFileName.Text & ".reg"

        Me.btnDownload.Enabled = False
        Me.btnUpload.Enabled = False
        Me.btnSetup.Enabled = False
        Me.lblStatus0.BackColor = Color.LightYellow
        Me.lblStatus0.Text = "Connecting . . ."
        Me.lblStatus0.Visible = True
        System.Windows.Forms.Application.DoEvents()

        Success = ftp.UnlockComponent("CHILKAT_UNLOCK_CODE")
        If Success = False Then
            MsgBox("We encountered a problem unlocking the ftp control.", MsgBoxStyle.Information, "Download Registrations")
            GoTo DownloadDone
        End If
        ftp.Hostname = Me.ftpHostName
        ftp.Username = Me.ftpUserName
        ftp.Password = Me.ftpPassword
        ftp.Passive = True
        ftp.ConnectTimeout = 60
        ftp.IdleTimeoutMs = 60000
        Success = ftp.Connect()
        If Success = False Then
            ftp.Passive = False
            Success = ftp.Connect()
        End If
        If Success = False Then
            MsgBox("We encountered a problem connecting to the internet.", MsgBoxStyle.Information, "Download Registrations")
            If ErrorDetails = True Then
                MsgBox("Hostname: " & ftpHostName & " Username: " & ftpUserName & Chr(13) & _
                       ftp.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")
            End If
            GoTo DownloadDone
        End If
        Success = ftp.ChangeRemoteDir(RemoteDirectory)
        If Success = False Then
            MsgBox("We encountered a problem locating " & RemoteDirectory, MsgBoxStyle.Information, "Download Registrations")
            GoTo DownloadDone
        End If

        ' No file, or an empty one, means nobody has registered since the last download.
        FileSize = ftp.GetSizeByName(AddFileName)
        If FileSize <= 0 Then
            MsgBox("There are no online registrations" & Chr(13) & _
                   "waiting to be downloaded.", MsgBoxStyle.Information, "Download Registrations")
            GoTo DownloadDone
        End If

        Me.lblStatus0.Text = "Transferring Registrations . . ."
        Me.ProgressBar2.Value = 0
        Me.ProgressBar2.Maximum = FileSize
        Me.ProgressBar2.Visible = True
        System.Windows.Forms.Application.DoEvents()
        Success = ftp.AsyncGetFileStart(AddFileName, FileName)
        If Success = False Then
            MsgBox("You are not able to download registrations" & Chr(13) & _
                   "at this time." & Chr(13) & Chr(13) & _
                   "Please try again later.", MsgBoxStyle.Information, "Download Registrations")
            If ErrorDetails = True Then
                MsgBox(ftp.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")
            End If
            GoTo DownloadDone
        End If
        Do Until ftp.AsyncFinished = True
            ftp.SleepMs(500)
            ProgressBar2.Value = Math.Min(ftp.AsyncBytesReceived, ProgressBar2.Maximum)
            System.Windows.Forms.Application.DoEvents()
        Loop
        If ftp.AsyncSuccess Then
            Me.ProgressBar2.Value = Me.ProgressBar2.Maximum
            ' The same test as Load: only a file with a completed family can be processed.
            If loadRegListBox(FileName) > 0 Then
                Received = True
            Else
                MsgBox("The downloaded file holds no registrations.", MsgBoxStyle.Information, "Download Registrations")
            End If
        Else
            MsgBox("You are not able to download registrations" & Chr(13) & _
                   "at this time." & Chr(13) & Chr(13) & _
                   "Please try again later.", MsgBoxStyle.Information, "Download Registrations")
            If ErrorDetails = True Then
                MsgBox(ftp.AsyncLog, MsgBoxStyle.OkOnly, "ChilKat Async Log")
            End If
        End If
' Every failure after the component is created comes here, so the connection is always closed.
DownloadDone:
        ftp.Disconnect()
        ftp.Dispose()
        ftp = Nothing

        btnProcess.Visible = Received
        Me.btnDownload.Enabled = Not Received
        Me.btnUpload.Enabled = True
        Me.btnSetup.Enabled = True
        Me.lblStatus0.Visible = False
        Me.ProgressBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Processes the downloaded registrations one family at a time. ReadFile reads the family into
    ''' this form's variables and OnlineRegAcct, shown for it, finds or adds the account, adds and
    ''' enrolls the students and takes the charges and payment. Afterwards the file is moved to
    ''' INIPath\Documents under the time it was processed, so the next download starts afresh.
    ''' </summary>
    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        Dim rdr As StreamReader
        Dim i As Integer
        Dim registrations As String = oGlobal.INIPath & "\" & RegFileName.Text & ".reg"

        Try
            rdr = My.Computer.FileSystem.OpenTextFileReader(registrations)
        Catch exc As Exception
            MsgBox("Processing Error: " & vbCr & exc.Message, MsgBoxStyle.Information, "Process Registrations")
            Exit Sub
        End Try
        Try
        Do While rdr.EndOfStream = False
            ClearRegistration()
            ReadFile(rdr)
            ' Lines after the last !End read as a family with no account and no student.
            If AFName = "" And ALName = "" And NoofStudents < 0 Then Continue Do
            If AFName = "" And ALName = "" Then
                ' As in btnPrint_Click, a blank account name is taken from Parent1, split at the
                ' last space.
                Dim k As Integer = P1Name.LastIndexOf(" ")
                If k <= 0 Then k = P1Name.Length
                AFName = Strings.Left(P1Name, k)
                ALName = Mid(P1Name, k + 2)
            End If
            For i = 0 To NoofStudents
                StuName(i) = SFName(i) & " " & SLName(i)
            Next

            ' The fields are filled before ShowDialog because OnlineRegAcct_Load searches the
            ' accounts for RField1, RField0 and enables one row per student name.
            With OnlineRegAcct
                .RField0.Text = AFName
                .RField1.Text = ALName
                .RField2.Text = AAddress
                .RField3.Text = ACity
                .RField4.Text = AState
                .RField5.Text = AZip
                .RField6.Text = APhone
                .RField7.Text = AEMail
                .RField8.Text = P1Name
                .RField9.Text = P1Phone
                .RField10.Text = P1Cell
                .RField11.Text = P2Name
                .RField12.Text = P2Phone
                .RField13.Text = P2Cell
                .RField14.Text = E1Name
                .RField15.Text = E1Phone
                .RField16.Text = E2Name
                .RField17.Text = E2Phone
                .RField18.Text = E3Name
                .RField19.Text = E3Phone
                .RField20.Text = E4Name
                .RField21.Text = E4Phone
                .StuName1.Text = StuName(0)
                .StuName2.Text = StuName(1)
                .StuName3.Text = StuName(2)
                .StuName4.Text = StuName(3)
                .StuName5.Text = StuName(4)
                .StuName6.Text = StuName(5)
                .ShowDialog()
                .Dispose()
            End With
        Loop
        Finally
        rdr.Close()
        End Try

        My.Computer.FileSystem.MoveFile(registrations, oGlobal.INIPath & "\Documents\" & RegFileName.Text & "_" & Format(Now, "yyyyMMddHHmmss") & ".reg")
        ListBox1.Visible = False
        btnProcess.Visible = False
        btnDownload.Enabled = True
        lblRegistrationsReceived.Text = "Click 'Download Registrations' button" & vbCr _
            & "to check for online registrations."
        MsgBox("Online registrations processed.", MsgBoxStyle.Information, "Process Registrations")
    End Sub

    ''' <summary>
    ''' ReadFile sets only the fields a family's lines carry, so these are blanked first; otherwise
    ''' a family without a second parent, a note or a doctor would take the previous family's.
    ''' </summary>
    Private Sub ClearRegistration()
        Dim i As Integer
        AFName = ""
        ALName = ""
        P1Name = ""
        P1Phone = ""
        P1Cell = ""
        P2Name = ""
        P2Phone = ""
        P2Cell = ""
        E1Name = ""
        E1Phone = ""
        E2Name = ""
        E2Phone = ""
        E3Name = ""
        E3Phone = ""
        E4Name = ""
        E4Phone = ""
        AcctNote = ""
        PTerm = 0
        PaymentTerm = ""
        NoofStudents = -1
        For i = 0 To 6
            StuName(i) = ""
            SAllergy(i) = ""
            SMedical(i) = ""
            SDrName(i) = ""
            SDrPhone(i) = ""
        Next
    End Sub

End Class

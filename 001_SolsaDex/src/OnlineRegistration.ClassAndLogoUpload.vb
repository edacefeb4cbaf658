' Builds a school class file from the form's settings and selected grid rows, and uploads it or a
' chosen logo image to an FTP server with the Chilkat Ftp2 component. The class upload writes a
' local ".sch" file under oGlobal.DBPath, then connects, changes to the remote root and polls an
' asynchronous put while a progress bar and status label report the transfer. The logo upload
' picks a file with a dialog and follows the same connect-and-poll sequence with separate logo
' credentials. Both uploads disable the form's buttons while running, skip the transfer in demo
' mode, and jump to a shared label that disconnects and disposes the FTP object.
Imports System.IO
Imports EasyPayDevices

Partial Public Class OnlineRegistration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Host, user and password come from application settings; the class upload uses all three,
    ''' while the logo upload uses only the host.
    ''' </summary>
    Private ReadOnly Property ftpHostName As String = My.Settings.OLRegFtpHost
    Private ReadOnly Property ftpUserName As String = My.Settings.OLRegFtpUser
    Private ReadOnly Property ftpPassword As String = My.Settings.OLRegFtpPassword
    ''' <summary>
    ''' Logo uploads log in with these constants instead of the settings-based user and password.
    ''' </summary>
    Const ftpLogoUser = "regimage"
    Const ftpLogoPW = "FTP_LOGO_PASSWORD"

    ''' <summary>
    ''' Event triggered when the select classes button is clicked.
    ''' Flags or unflags all class rows to be upload.
    ''' </summary>
    Private Sub btnSelectClasses_Click(sender As Object, e As EventArgs) Handles btnSelectClasses.Click
        ' The button's caption holds the toggle state, so renaming either caption string here
        ' breaks the switch between selecting and clearing.
        If btnSelectClasses.Text = "Select All Classes" Then
            btnSelectClasses.Text = "Clear All Classes"
            For i = 0 To (ClassGrid.Rows.Count - 1)
                ' Hidden rows are skipped, so "select all" only selects the rows the grid
                ' currently shows.
                If ClassGrid.Rows(i).Hidden = False Then
                    ClassGrid.Rows(i).Selected = True
                End If
            Next
        Else
            btnSelectClasses.Text = "Select All Classes"
            ClassGrid.Selected.Rows.Clear()
        End If
        ' The row count is checked first because an empty grid has no row 0 to activate.
        If ClassGrid.Rows.Count > 0 Then
            Me.ClassGrid.ActiveRow = ClassGrid.Rows(0)
            Me.ClassGrid.ActiveRowScrollRegion.ScrollRowIntoView(ClassGrid.ActiveRow)
        End If
        ' The label shows the selection count after either branch, for example 0 after clearing.
        lblSelectedClasses.Text = "Selected Classes: " & Me.ClassGrid.Selected.Rows.Count.ToString
    End Sub

    ''' <summary>
    ''' The upload runs on mouse down for either button; a right-button press sets ErrorDetails,
    ''' which adds host, user and Chilkat log and error text to the failure messages below.
    ''' </summary>
    Private Sub btnUploadClasses_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles btnUploadClasses.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ErrorDetails = True
        Else
            ErrorDetails = False
        End If

        ' One Ftp2 instance serves the whole method and is released at FTPDone.
        Dim ftp As Chilkat.Ftp2 = New Chilkat.Ftp2

        Dim mmrec As String

        Dim Success As Boolean

        Dim FileName As String
        Dim AddFileName As String

        Dim MessageDlg As Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo = New Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo
        MessageDlg.Buttons = MessageBoxButtons.OK
        MessageDlg.Icon = MessageBoxIcon.None
        MessageDlg.Caption = "DanceWorks 6 Upload Classes"

        ' The school e-mail is written into the file, so the upload stops before anything is
        ' written when it is blank.
        If String.IsNullOrWhiteSpace(Me.SchEMail.Text) Then
            MsgBox("The school e-mail address is not setup." & Chr(13) & _
                   "Please go to Setup System in DanceWorks" & Chr(13) & _
                   "to setup you school's Email address.", MsgBoxStyle.Information)
            Exit Sub
        End If

        If Me.ClassGrid.Selected.Rows.Count = 0 Then
            MsgBox("No classes selected to transfer.", MsgBoxStyle.Information)
            Me.ClassGrid.Focus()
            Exit Sub
        End If

        ' The buttons are disabled because the DoEvents calls below let the form handle clicks
        ' while this method is still running; they are re-enabled at the end.
        Me.btnUploadLogo.Enabled = False
        Me.btnUploadClasses.Enabled = False
        Me.btnCancelClasses.Enabled = False
        Me.btnSelectClasses.Enabled = False

        ' The remote name is only the file name, and the local copy sits in the database folder;
        ' for a RegFileName of "abc" these are "abc.sch" and oGlobal.DBPath & "\abc.sch".
        AddFileName = Me.RegFileName.Text & ".sch"
        FileName = oGlobal.DBPath & "\" & Me.RegFileName.Text & ".sch"

        ' Passing False overwrites any earlier file of the same name instead of appending to it.
        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FileName, False)
        ' The Finally block closes the writer even if a write throws, so the file is flushed and
        ' released before FileLen and the upload read it.
        Try
        ' Each header line has the form !Key,"value", with the value wrapped in Chr(34) double
        ' quotes.
        objWriter.WriteLine("!School," & Chr(34) & oGlobal.School.SName & Chr(34))
        objWriter.WriteLine("!Session," & Chr(34) & oGlobal.School.SessionName & Chr(34))
        objWriter.WriteLine("!Phone," & Chr(34) & oGlobal.School.SPhone & Chr(34))
        objWriter.WriteLine("!Email," & Chr(34) & Me.SchEMail.Text & Chr(34))
        objWriter.WriteLine("!Regno," & Chr(34) & oGlobal.School.SRegNo & Chr(34))
        ' Option values 0, 1 and 2 map to Yes, Opt and No; any other value writes no !Pmtreqd
        ' line.
        Select Case Me.optPmtRequired.Value
            Case 0
                objWriter.WriteLine("!Pmtreqd,""Yes""")
            Case 1
                objWriter.WriteLine("!Pmtreqd,""Opt""")
            Case 2
                objWriter.WriteLine("!Pmtreqd,""No""")
        End Select
        ' Format with "Yes/No" turns the checkbox Boolean into the text Yes or No.
        objWriter.WriteLine("!MC," & Chr(34) & Format(Me.chkMC.Checked, "Yes/No") & Chr(34))
        objWriter.WriteLine("!VISA," & Chr(34) & Format(Me.chkVISA.Checked, "Yes/No") & Chr(34))
        objWriter.WriteLine("!AMEX," & Chr(34) & Format(Me.chkAMEX.Checked, "Yes/No") & Chr(34))
        objWriter.WriteLine("!DISC," & Chr(34) & Format(Me.chkDiscover.Checked, "Yes/No") & Chr(34))
        objWriter.WriteLine("!CustNote," & Chr(34) & Format(Me.chkAcceptNote.Checked, "Yes/No") & Chr(34))
        ' A payment-term line is written only for each checked frequency, tagged with its number 1
        ' to 9, so unchecked terms leave gaps in the numbering.
        If Me.chkBillFreq1.Checked = True Then _
        objWriter.WriteLine("!Pterms,1," & Chr(34) & Me.BillFreq1.Text & Chr(34))
        If Me.chkBillFreq2.Checked = True Then _
        objWriter.WriteLine("!Pterms,2," & Chr(34) & Me.BillFreq2.Text & Chr(34))
        If Me.chkBillFreq3.Checked = True Then _
        objWriter.WriteLine("!Pterms,3," & Chr(34) & Me.BillFreq3.Text & Chr(34))
        If Me.chkBillFreq4.Checked = True Then _
        objWriter.WriteLine("!Pterms,4," & Chr(34) & Me.BillFreq4.Text & Chr(34))
        If Me.chkBillFreq5.Checked = True Then _
        objWriter.WriteLine("!Pterms,5," & Chr(34) & Me.BillFreq5.Text & Chr(34))
        If Me.chkBillFreq6.Checked = True Then _
        objWriter.WriteLine("!Pterms,6," & Chr(34) & Me.BillFreq6.Text & Chr(34))
        If Me.chkBillFreq7.Checked = True Then _
        objWriter.WriteLine("!Pterms,7," & Chr(34) & Me.BillFreq7.Text & Chr(34))
        If Me.chkBillFreq8.Checked = True Then _
        objWriter.WriteLine("!Pterms,8," & Chr(34) & Me.BillFreq8.Text & Chr(34))
        If Me.chkBillFreq9.Checked = True Then _
        objWriter.WriteLine("!Pterms,9," & Chr(34) & Me.BillFreq9.Text & Chr(34))
        ' !NoStudents is a bare flag line with no value.
        If Me.chkDisplayClassSize.Checked = True Then _
        objWriter.WriteLine("!NoStudents")
        Dim rowEnum As Infragistics.Win.UltraWinGrid.RowEnumerator = ClassGrid.Selected.Rows.GetEnumerator
        Do While (rowEnum.MoveNext)
            Dim selectedRow As Infragistics.Win.UltraWinGrid.UltraGridRow = rowEnum.Current
            ' Each selected row becomes one !Class line of fourteen quoted fields in a fixed
            ' order; the reader of the file depends on that order.
            mmrec = "!Class,"
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClID").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClType").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClLevel").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClDay").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClStart").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClStop").Value & Chr(34) & ","
            ' ClCur and ClMax are formatted with "#0" so a value such as 12.0 is written as "12"
            ' without decimals.
            mmrec = mmrec & Chr(34) & Format(selectedRow.Cells("ClCur").Value, "#0") & Chr(34) & ","
            mmrec = mmrec & Chr(34) & Format(selectedRow.Cells("ClMax").Value, "#0") & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClInstructor").Value & Chr(34) & ","
            ' Double quotes in the description are replaced with apostrophes so they cannot end
            ' the quoted field early.
            mmrec = mmrec & Chr(34) & Replace(selectedRow.Cells("ClDescription").Value, Chr(34), "'") & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClDayNo").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClTime").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClLAge").Value & Chr(34) & ","
            mmrec = mmrec & Chr(34) & selectedRow.Cells("ClUAge").Value & Chr(34) & ","
            ' Every field, including the last, is followed by a comma, so each class line ends
            ' with a trailing comma.
            objWriter.WriteLine(mmrec)
        Loop
        ' !End marks the end of the record list.
        objWriter.WriteLine("!End")
        Finally
            objWriter.Close()
        End Try
        ' In demo mode the local file is still written, but nothing is uploaded.
        If oGlobal.demo_OLReg = True Then
            MsgBox("Online Registration must be registered to" & Chr(13) & _
                   "upload the school class file.", _
                   MsgBoxStyle.Information, _
                   "Upload School Classes")
        Else
            Me.lblStatus.BackColor = Color.LightYellow
            Me.lblStatus.Text = "Connecting . . ."
            Me.lblStatus.Visible = True
            Me.ProgressBar1.Value = 0
            ' The progress bar counts bytes, so its maximum is the local file's length and
            ' AsyncBytesSent can be assigned to Value directly.
            Me.ProgressBar1.Maximum = FileLen(FileName)
            Me.ProgressBar1.Visible = True
            ' DoEvents lets the status label and progress bar paint before the blocking Chilkat
            ' calls start.
            System.Windows.Forms.Application.DoEvents()
            ftp.SleepMs(500)
            ' The component must be unlocked before any connection call; failure skips straight to
            ' cleanup.
            Success = ftp.UnlockComponent("CHILKAT_UNLOCK_CODE")
            If Success = False Then
                MessageDlg.TextFormatted = "We encountered a problem unlocking the ftp control." & "<br/>" & _
                                           "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                           "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                           "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
                GoTo FTPDone
            End If
            ftp.Hostname = Me.ftpHostName
            ftp.Username = Me.ftpUserName
            ftp.Password = Me.ftpPassword
            ' A passive-mode connection is tried first, and a single active-mode retry follows if
            ' it fails.
            ftp.Passive = True
            ' Both timeouts are in milliseconds, so 60000 gives 60 seconds.
            ftp.ConnectTimeout = 60000
            ftp.IdleTimeoutMs = 60000
            Success = ftp.Connect()
            If Success = False Then
                ftp.Passive = False
                Success = ftp.Connect()
            End If
            If Success = False Then
                MessageDlg.TextFormatted = "We encountered a problem connecting to the internet." & "<br/>" & _
                                           "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                           "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                           "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
                ' Only a right-click start shows the host, user and Chilkat error text.
                If ErrorDetails = True Then
                    MsgBox("Hostname: " & ftpHostName & " " & _
                        "Username: " & ftpUserName & Chr(13) & _
                        ftp.LastErrorText, MsgBoxStyle.OkOnly, _
                        "ChilKat Last Error Text")
                End If
                GoTo FTPDone
            End If
            ' The upload goes to the server's root directory, and failing to reach it ends the
            ' transfer.
            Success = ftp.ChangeRemoteDir("/")
            If Success = False Then
                MessageDlg.TextFormatted = "We encountered a problem locating" & "<br/>" & _
                                           "/" & "<br/>" & _
                                           "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                           "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                           "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
                Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
                GoTo FTPDone
            End If
            Me.lblStatus.Text = "Transferring Class List to Internet ..."
            System.Windows.Forms.Application.DoEvents()
            ftp.SleepMs(500)
            ' AsyncPutFileStart returns as soon as the background transfer begins; the loop below
            ' waits for it to finish.
            Success = ftp.AsyncPutFileStart(FileName, AddFileName)
            If Success = False Then
                MsgBox("You are not able to upload your classes" & Chr(13) & _
                       "at this time because the file is in use" & Chr(13) & _
                       "by one of your customers." & Chr(13) & Chr(13) & _
                       "Please try again later.", MsgBoxStyle.Information, "Start Class Upload")
                If ErrorDetails = True Then
                    MsgBox(ftp.AsyncLog, MsgBoxStyle.OkOnly, "ChilKat Async Log")
                    MsgBox(ftp.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")
                End If
                GoTo FTPDone
            End If

            ' The loop polls every 500 ms, copying the bytes sent into the progress bar and
            ' pumping UI messages so the form stays responsive.
            Do Until ftp.AsyncFinished = True
                ftp.SleepMs(500)
                ProgressBar1.Value = ftp.AsyncBytesSent
                System.Windows.Forms.Application.DoEvents()
            Loop
            ' AsyncSuccess reports the outcome of the finished background transfer, which is
            ' separate from the start call's result.
            If ftp.AsyncSuccess Then
                Me.lblStatus.Text = "Transfer Complete !"
                Me.lblStatus.BackColor = Color.LightGreen
                Me.lblStatus.Refresh()
                Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
                System.Windows.Forms.Application.DoEvents()
                MsgBox("Class Upload Complete!", MsgBoxStyle.Exclamation, "Upload Class List")
            Else
                ProgressBar1.Visible = False
                MsgBox("You are not able to upload your classes" & Chr(13) & _
                       "at this time because the file is in use" & Chr(13) & _
                       "by one of your customers." & Chr(13) & Chr(13) & _
                       "Please try again later.", MsgBoxStyle.Information, "Class Upload")
                If ErrorDetails = True Then
                    MsgBox(ftp.AsyncLog, MsgBoxStyle.OkOnly, "ChilKat Async Log")
                    MsgBox(ftp.LastErrorText, MsgBoxStyle.OkOnly, "ChilKat Last Error Text")
                End If
            End If
' Every path after the component is created ends here, whether the transfer succeeded or failed,
' so Disconnect and Dispose always run once.
FTPDone:
            ftp.Disconnect()
            ftp.Dispose()
            ftp = Nothing
        End If

        ' The controls are restored and the cancel button is renamed "Exit" whether or not the
        ' upload ran or succeeded.
        Me.btnUploadClasses.Enabled = True
        Me.btnUploadLogo.Enabled = True
        Me.btnCancelClasses.Enabled = True
        Me.btnCancelClasses.Text = "Exit"
        Me.btnSelectClasses.Enabled = True
        Me.lblStatus.Visible = False
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Uploads a user-chosen image as "&lt;RegFileName&gt;.jpg", following the same unlock,
    ''' connect, root-directory and poll sequence as the class upload but with logo credentials and
    ''' shorter timeouts.
    ''' </summary>
    Private Sub btnUploadLogo_Click(sender As System.Object, e As System.EventArgs) Handles btnUploadLogo.Click
        Dim ftp As Chilkat.Ftp2 = New Chilkat.Ftp2

        Dim Success As Boolean

        Dim FileName As String
        Dim AddFileName As String

        Dim openDlg As New OpenFileDialog()
        Dim MessageDlg As Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo = New Infragistics.Win.UltraMessageBox.UltraMessageBoxInfo
        MessageDlg.Buttons = MessageBoxButtons.OK
        MessageDlg.Icon = MessageBoxIcon.None
        MessageDlg.Caption = "DanceWorks 6 Upload Logo"

        ' The dialog requires an existing single file, opens in the database folder, and lists
        ' .jpg files first while still allowing any file.
        openDlg.CheckFileExists = True
        openDlg.Multiselect = False
        openDlg.ReadOnlyChecked = True
        openDlg.ShowReadOnly = False
        openDlg.Title = "Select Logo File"
        openDlg.Filter = "Logo Files (*.jpg)|*.jpg|All Files (*.*)|*.*"
        openDlg.FilterIndex = 1
        openDlg.InitialDirectory = oGlobal.DBPath
        ' The dialog's return value is not used; a cancelled dialog is recognised later by an
        ' empty FileName.
        openDlg.ShowDialog()
        ' The demo check runs after the dialog, so the user can pick a file before being told the
        ' upload is unavailable.
        If oGlobal.demo_OLReg = True Then
            MsgBox("Online Registration must be registered to" & Chr(13) & _
                   "upload the school logo file.", _
                   MsgBoxStyle.Information, _
                   "Upload School Logo")
            openDlg.Dispose()
            Exit Sub
        End If
        If openDlg.FileName = "" Then
            MsgBox("No logo file selected" & Chr(13) & _
                   "Logo Upload cancelled.", _
                   MsgBoxStyle.Information, _
                   "Upload School Logo")
            openDlg.Dispose()
            Exit Sub
        Else
            FileName = openDlg.FileName
            ' The remote name always ends in ".jpg", whatever the extension of the chosen local
            ' file.
            AddFileName = RegFileName.Text & ".jpg"
        End If
        openDlg.Dispose()

        ' The select-classes button is not part of this disable and re-enable set.
        Me.btnUploadLogo.Enabled = False
        Me.btnUploadClasses.Enabled = False
        Me.btnCancelClasses.Enabled = False
        Me.lblStatus.BackColor = Color.LightYellow
        Me.lblStatus.Text = "Connecting . . ."
        Me.lblStatus.Visible = True
        Me.ProgressBar1.Value = 0
        ' As in the class upload, the progress maximum is the file size in bytes.
        Me.ProgressBar1.Maximum = FileLen(FileName)
        Me.ProgressBar1.Visible = True
        System.Windows.Forms.Application.DoEvents()
        ftp.SleepMs(500)
        Success = ftp.UnlockComponent("CHILKAT_UNLOCK_CODE")
        If Success = False Then
            MessageDlg.TextFormatted = "We encountered a problem unlocking the ftp control." & "<br/>" & _
                                       "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                       "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                       "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
            GoTo LogoDone
        End If
        ftp.Hostname = Me.ftpHostName
        ' The logo login uses the constants declared at the top together with the same host as the
        ' class upload.
        ftp.Username = Me.ftpLogoUser
        ftp.Password = Me.ftpLogoPW
        ftp.Passive = True
        ' The logo transfer allows 30 seconds for connecting and idling, compared with 60 for the
        ' class file.
        ftp.ConnectTimeout = 30000
        ftp.IdleTimeoutMs = 30000
        Success = ftp.Connect()
        If Success = False Then
            ftp.Passive = False
            Success = ftp.Connect()
        End If
        If Success = False Then
            MessageDlg.TextFormatted = "We encountered a problem connecting to the internet." & "<br/>" & _
                                       "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                       "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                       "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
            GoTo LogoDone
        End If
        Success = ftp.ChangeRemoteDir("/")
        If Success = False Then
            MessageDlg.TextFormatted = "We encountered a problem locating" & "<br/>" & _
                                       "/" & "<br/>" & _
                                       "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                       "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                       "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
            GoTo LogoDone
        End If
        Me.lblStatus.Text = "Transferring Logo . . ."
        System.Windows.Forms.Application.DoEvents()
        ftp.SleepMs(500)
        ' The file is sent under AddFileName in the remote root, replacing whatever the server
        ' does with an existing file of that name.
        Success = ftp.AsyncPutFileStart(FileName, AddFileName)
        If Success = False Then
            MessageDlg.TextFormatted = "We encountered a problem starting transfer" & "<br/>" & _
                                       "of the school logo file " & AddFileName & "<br/>" & _
                                       "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                       "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                       "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
            GoTo LogoDone
        End If

        ' The same 500 ms polling loop drives the progress bar until the background transfer
        ' reports finished.
        Do Until ftp.AsyncFinished = True
            ftp.SleepMs(500)
            ProgressBar1.Value = ftp.AsyncBytesSent
            System.Windows.Forms.Application.DoEvents()
        Loop
        If ftp.AsyncSuccess Then
            Me.lblStatus.Text = "Logo Transferred !"
            Me.lblStatus.BackColor = Color.LightGreen
            Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
            System.Windows.Forms.Application.DoEvents()
            MsgBox("School Logo Upload Complete!", MsgBoxStyle.Exclamation, "Upload School Logo")
        Else
            MessageDlg.TextFormatted = "We encountered a problem during transfer" & "<br/>" & _
                                       "of the school logo file " & AddFileName & "<br/>" & _
                                       "<a  href = 'www.vendor.example/support/connect-to-a-technician'> Connect to Technician</a>" & "<br/>" & _
                                       "M-Th: 10:00 am to 5:00 pm ET" & "<br/>" & _
                                       "F:&nbsp;&nbsp;&nbsp; 10:00 am to 2:00 pm ET"
            Me.UltraMessageBoxManager1.ShowMessageBox(MessageDlg)
        End If
' All exits after the dialog stage meet here to disconnect and dispose the component before the
' controls are restored.
LogoDone:
        ftp.Disconnect()
        ftp.Dispose()
        ftp = Nothing

        Me.btnUploadLogo.Enabled = True
        Me.btnUploadClasses.Enabled = True
        Me.btnCancelClasses.Enabled = True
        Me.btnCancelClasses.Text = "Exit"
        Me.lblStatus.Visible = False
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' The cancel or exit button does not close the form; it switches the registration tab control
    ''' back to its first tab.
    ''' </summary>
    Private Sub btnCancelClasses_Click(sender As Object, e As EventArgs) Handles btnCancelClasses.Click
        RegistrationTab.SelectTab(0)
    End Sub

End Class

' Backs up the chosen Access databases as one zip file each, through a three-tab wizard: the list
' tab, the selection check, and the backup run. btnNext1_Click builds the list from DBase01 to
' DBase10 plus DBaseIN. btnNext2_Click requires at least one checked item, and btnBackup_Click
' stages, zips, reopens and date-stamps each checked item. To read or stamp a session, the code
' briefly points the shared oGlobal.ConnectionString at that database and calls
' __DataBaseCore.resetConnections, then restores the saved string. The single Zip field both
' builds archives and raises the progress events that move ProgressBar1.
Imports Chilkat
Public Class DBBackup
    ''' <summary>
    ''' Declared WithEvents so Zip_WriteZipPercentDone can handle OnWriteZipPercentDone; once
    ''' EnableEvents is set, the archive write reports progress to the form.
    ''' </summary>
    Private WithEvents Zip As New Chilkat.Zip()

    Private Sub DBBackup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Purpose:   To clean up object references
        '
        '
        'Inputs:        NONE
        'Returns:       NONE
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        Zip.Dispose()
        ' After closing, the field is Nothing, so no handler may touch Zip again.
        Zip = Nothing
        MyBase.Dispose()
        GC.Collect()
    End Sub

    Private Sub DBBackup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Purpose: To call appropriate routines to process the
        '         heading and display data
        '
        'Inputs:        NONE
        'Returns:       NONE
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++

        'code block to adjust screen properly
        Dim ctrl As Object
        ' Fonts are only ever scaled down, never up; at FontScale 0.8 a 10pt font becomes 8pt.
        ' Controls is typed Object so font is reached late-bound.
        If oGlobal.FontScale < 1 Then
            For Each ctrl In Me.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
            ' Me.Controls lists only top-level controls, so the children of GroupBox1 need their
            ' own pass.
            For Each ctrl In GroupBox1.Controls
                ctrl.font = New Font(CStr(ctrl.font.name), ctrl.font.size * oGlobal.FontScale)
            Next
        End If

        Me.CenterToParent()

        'set up screen
        Me.Text = Application.ProductName & " -Backup Database V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        ' An empty saved path means no backup target was ever recorded, so C:\ is offered.
        If oGlobal.School.BackupPath.Length = 0 Then
            BackupDrive.Text = "C:\"
        Else
            ' Only the first letter of a saved drive is kept, so "E:\Studio" offers "E:\" if that
            ' drive still exists; a saved folder (paths without drive letters) is offered if it still
            ' exists; else C:\.
            If My.Computer.FileSystem.DirectoryExists(Microsoft.VisualBasic.Left(oGlobal.School.BackupPath, 1) + ":\") Then
                BackupDrive.Text = Microsoft.VisualBasic.Left(oGlobal.School.BackupPath, 1) + ":\"
            ElseIf My.Computer.FileSystem.DirectoryExists(oGlobal.School.BackupPath) Then
                BackupDrive.Text = oGlobal.School.BackupPath
            Else
                BackupDrive.Text = "C:\"
            End If

        End If

        
    End Sub


    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Purpose: To clean up before exiting and exit
        '
        'Inputs:        NONE
        'Returns:       NONE
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        Me.Close()
    End Sub


    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Purpose: To backup data to a cd/dvd/flash room and updates onscreen 
        '         flag as to the latest backup date
        '
        'Inputs:        NONE
        'Returns:       NONE
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        Dim mySchool As New _schoolManager

        Dim saveConnection As String = oGlobal.ConnectionString
        Dim dteBackUpDate As DateTime
        Dim strDBName As String = ""
        Dim strDesc As String
        Dim strTempPath As String = ""
        Dim success As Boolean

        ' Every Chilkat call below depends on this unlock succeeding. On failure the sub leaves
        ' before anything has changed.
        success = Zip.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
        If (success <> True) Then
            MsgBox(Zip.LastErrorText)
            Exit Sub
        End If
        ' Chilkat builds its temporary files in the INI folder, the same place the databases are
        ' staged.
        Zip.TempDir = oGlobal.INIPath

        ' curDrive is where the zips are actually written. It starts as the chosen drive but may
        ' be redirected below; BackupDrive.Text stays the name shown to the user.
        Dim blDriveReady As Boolean = False
        'check drive, make sure it is available
        Dim curDrive As String = BackupDrive.Text

        'look for CDRom
        For Each drSource As System.IO.DriveInfo In My.Computer.FileSystem.Drives
            ' DriveInfo.Name has the form "E:\", so only a drive-root choice matches. A folder
            ' choice matches nothing and leaves blDriveReady False.
            If drSource.Name = BackupDrive.Text Then
                ' An optical drive is never written directly. The zips go to the per-user burn
                ' staging folder for the detected Windows version, and the drive counts as ready
                ' without checking for a disc. Any other WindowsVer value leaves curDrive as the
                ' drive root.
                If drSource.DriveType = IO.DriveType.CDRom Then
                    'CDRom
                    Dim strUser As String = Split(My.User.Name, "\")(1)
                    If oGlobal.WindowsVer = 4 Then 'Windows 7
                        curDrive = "C:\Users\" & strUser & "\AppData\Local\Microsoft\Windows\Burn\Burn\"
                    ElseIf oGlobal.WindowsVer = 3 Then 'Vista
                        'C:\Users\User name\AppData\Local\Microsoft\Windows\Burn\Burn\
                        curDrive = "C:\Users\" & strUser & "\AppData\Local\Microsoft\Windows\Burn\Burn\"
                    ElseIf oGlobal.WindowsVer = 2 Then 'Windows XP SP2
                        'C:\Documents and Settings\User\Local Settings\Application Data\Microsoft\CD Burning\
                        curDrive = "C:\Documents and Settings\" & strUser & "\Local Settings\Application Data\Microsoft\CD Burning\"
                    ElseIf oGlobal.WindowsVer = 1 Then 'Windows XP SP1
                        'C:\Documents and Settings\User\Local Settings\Application Data\Microsoft\CD Burning\
                        curDrive = "C:\Documents and Settings\" & strUser & "\Local Settings\Application Data\Microsoft\CD Burning\"
                    End If

                    blDriveReady = True
                    Exit For
                Else
                    ' Other drive types are ready only if IsReady reports media present.
                    blDriveReady = drSource.IsReady
                    Exit For
                End If
            End If
        Next
        If blDriveReady = False Then
            ' OK continues without rechecking readiness; the write test below decides whether the
            ' destination can be used.
            If MsgBox("Insert Back Up Disk. Click 'OK' to continue.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, _
                      "Backup Session Data") = MsgBoxResult.Cancel Then
                Exit Sub
            End If

        End If


        'check drive, make sure it is available
        Try
            ' Creating and deleting a throwaway file proves the destination is writable before any
            ' state changes. A failure exits here, so the connection string has not yet been
            ' switched and needs no restore.
            Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(curDrive & "DWBackup.tst", False)
            objWriter.Close()
            objWriter.Dispose()
            My.Computer.FileSystem.DeleteFile(curDrive & "DWBackup.tst")
        Catch myEX As Exception
            MsgBox("Your computer restricts you" & Chr(13) & "from backing up to drive: " & BackupDrive.Text & _
                   Chr(13) & "Please choose another drive letter.", MsgBoxStyle.Information, _
                   "Backup Session Data")
            Exit Sub
        End Try
        ' Disabled so the DoEvents calls in the loop cannot start a second run. Only ErrHandler
        ' re-enables it.
        btnBackup.Enabled = False

        ProgressBar1.Value = 0


        ' Enabling events lets WriteZipAndClose drive the progress bar.
        Zip.EnableEvents = True
        System.Windows.Forms.Application.DoEvents()

        For Each selectedItem In DBList.CheckedItems
            ' Items begin with a seven-character key: "DBase03 ..." gives "DBase03" and "DBaseIN
            ' ..." gives "DBaseIN".
            strDBName = Microsoft.VisualBasic.Left(selectedItem, 7)

            'clear out display fields
            BackupFile.BackColor = SystemColors.Window
            BackupFile.Text = "Backing up: " + strDBName & ".accdb"
            Destination.Text = BackupDrive.Text + strDBName.ToUpper & ".Zip"
            System.Windows.Forms.Application.DoEvents()

            Try
                If strDBName = "DBaseIN" Then
                    'backup of product inventory
                    strDesc = "Product Inventory"
                    ' When DBPath and INIPath are the same folder (ignoring case), the file is
                    ' already where the zip reads it from, so no copy is made.
                    If oGlobal.DBPath.ToUpper = oGlobal.INIPath.ToUpper Then
                    Else
                        My.Computer.FileSystem.CopyFile(oGlobal.DBPath & "\" & "DBaseIN.accdb", oGlobal.INIPath & "\DBaseIN.accdb", True)
                    End If
                Else
                    ' Points the global connection at this session so getSessionBackup and
                    ' SaveBackupDate_Drive act on it.
                    oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\" & strDBName & ".accdb"
                    __DataBaseCore.resetConnections()
                    strDesc = mySchool.getSessionBackup(oGlobal.SchID, dteBackUpDate, strTempPath)

                    ' The new date and drive are recorded before the copy and zip. ErrHandler
                    ' writes back the date and path variables handed to getSessionBackup, so a
                    ' failed run does not leave a false backup date.
                    mySchool.SaveBackupDate_Drive(oGlobal.SchID, Now(), BackupDrive.Text)

                    'now copy selected file
                    My.Computer.FileSystem.CopyFile(oGlobal.DBPath & "\" & strDBName & ".accdb", oGlobal.INIPath & "\backup.accdb", True)
                End If
            Catch ex As Exception
                MsgBox("Error copying database " + strDBName + ".accdb" + Chr(13) + "from " + _
                        oGlobal.DBPath + Chr(13) + "to " + oGlobal.INIPath + Chr(13) + ex.Message _
                       , MsgBoxStyle.Information, "Backup Database")
                GoTo ErrHandler
            End Try
            ' The zip is named from the upper-cased key, for example curDrive & "DBASE03.Zip". A
            ' burn-folder redirect puts it in the staging folder, not on the disc.
            success = Zip.NewZip(curDrive + strDBName.ToUpper & ".Zip")
            If (success <> True) Then
                MsgBox("Error creating New Zip File" & Chr(13) + Zip.LastErrorText)
                GoTo ErrHandler
            End If
            ' The archive comment carries the session description, or "Product Inventory" for
            ' DBaseIN.
            Zip.Comment = strDesc

            If strDBName = "DBaseIN" Then
                success = Zip.AppendOneFileOrDir(oGlobal.INIPath & "\DBaseIN.accdb")
            Else
                ' Every session zip is built from the same staged file, backup.accdb, which the
                ' copy overwrites for each item.
                success = Zip.AppendOneFileOrDir(oGlobal.INIPath & "\backup.accdb")
            End If

            If (success <> True) Then
                MsgBox("Error adding file to Zip File" & Chr(13) + Zip.LastErrorText)
                GoTo ErrHandler
            End If

            success = Zip.WriteZipAndClose()
            If (success <> True) Then
                MsgBox("Error Writing and Closing Zip File" & Chr(13) + Zip.LastErrorText)
                GoTo ErrHandler
            End If

            'now verify zip file is okay
            BackupFile.BackColor = SystemColors.Window
            BackupFile.Text = "Verifying: " + strDBName + ".zip"
            System.Windows.Forms.Application.DoEvents()

            ' Verification only checks that the written archive can be reopened; contents are not
            ' compared.
            success = Zip.OpenZip(curDrive + strDBName.ToUpper & ".Zip")
            If (success <> True) Then
                MsgBox("Error Opening Zip File" & Chr(13) + Zip.LastErrorText)
                GoTo ErrHandler
            End If

            ' Reset for each item so the next archive's progress starts from empty.
            ProgressBar1.Value = 0
            System.Windows.Forms.Application.DoEvents()
        Next

        DBList.ClearSelected()
        ProgressBar1.Value = ProgressBar1.Maximum
        BackupFile.BackColor = SystemColors.Window
        BackupFile.Text = "Requested files have been successfully backed up."
        Destination.Text = BackupDrive.Text
        System.Windows.Forms.Application.DoEvents()
        ' curDrive still contains the chosen drive name unless it was redirected to a burn folder.
        ' A CD choice "E:\" becomes a C:\ staging path, so the user is reminded to burn.
        If InStr(curDrive, BackupDrive.Text) > 0 Then
            MsgBox("Requested files have been successfully backed up.", MsgBoxStyle.Information, "Backup Session Data Complete")
        Else
            MsgBox("Requested files have been successfully backed up." & Chr(13) & "Please make sure that you burn these files to your CD.", MsgBoxStyle.Information, "Backup Session Data Complete")
        End If

        ' Restored so the rest of the program again uses the session it had open.
        oGlobal.ConnectionString = saveConnection
        __DataBaseCore.resetConnections()
        Exit Sub

' Reached by every GoTo in the loop. Archives already finished for earlier items are left in
' place.
ErrHandler:
        ProgressBar1.Value = 0
        ' DBaseIN has no session record, so only a session's backup date is written back.
        If strDBName <> "DBaseIN" Then
            'save it to drive
            mySchool.SaveBackupDate_Drive(oGlobal.SchID, dteBackUpDate, strTempPath)
        End If

        oGlobal.ConnectionString = saveConnection
        __DataBaseCore.resetConnections()
        Destination.Text = BackupDrive.Text
        btnBackup.Enabled = True
        ' Red marks the failed item; the button is enabled again so the user can retry.
        BackupFile.BackColor = Color.Red


        BackupFile.Text = "Back up error - on file: " & strDBName & ".accdb"
        MsgBox("Error backing up: " & strDBName & ".accdb", MsgBoxStyle.Critical, "Backup Database")

    End Sub
    Private Sub Zip_WriteZipPercentDone(ByVal sender As Object, ByVal args As Chilkat.WriteZipPercentDoneEventArgs) Handles Zip.OnWriteZipPercentDone
        ' Fires repeatedly during WriteZipAndClose because EnableEvents was set; the reported
        ' percent becomes the bar's value.
        ProgressBar1.Value = args.PercentDone
    End Sub

    Private Sub btnChangeDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeDrive.Click
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        'Purpose: To allow the user to choose the drive
        '         the session data is backed up to
        '
        'Inputs:        NONE
        'Returns:       NONE
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        FolderBrowser.ShowNewFolderButton = False
        FolderBrowser.Description = "Select Backup Drive"
        FolderBrowser.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowser.ShowDialog()
        ' Only a non-empty selection replaces the current target.
        If FolderBrowser.SelectedPath.Length > 0 Then
            ' Keeps the text up to and including ":\", so "E:\Backups\Studio" gives "E:\"; a path
            ' without a drive letter ("/media/stick") is kept whole, ending in its separator.
            BackupDrive.Text = If(InStr(FolderBrowser.SelectedPath, ":\") > 0, Microsoft.VisualBasic.Mid(FolderBrowser.SelectedPath, 1, InStr(FolderBrowser.SelectedPath, ":\") + 1), FolderBrowser.SelectedPath.TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar)
        End If

    End Sub

    Private Sub btnNext1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext1.Click

        ' Each database's description and last backup date are read through its own temporary
        ' connection.
        Dim mySchool As New _schoolManager

        Dim saveConnection As String = oGlobal.ConnectionString
        Dim dteBackUpDate As DateTime
        Dim i As Integer
        Dim strTempPath As String = ""

        'now add in whether or not sessions have been backed up
        Tab1.SelectTab(1)

        DBList.Items.Clear()  'was listing twice - had two DBName items!
        ' Checks DBase01 to DBase10; Format(i, "00") turns 3 into "03". Missing files are skipped,
        ' so the list can have gaps.
        For i = 1 To 10 '6.1 support 10 db
            If My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\" & "DBase" & Format(i, "00") & ".accdb") _
                = True Then
                Dim strDBName As String = "DBase" & Format(i, "00")
                oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\" & strDBName & ".accdb"
                __DataBaseCore.resetConnections()

                Dim strDesc As String = mySchool.getSessionBackup(oGlobal.SchID, dteBackUpDate, strTempPath)

                ' The date follows the description padded to 50 characters, giving "DBase02
                ' <description padded> Mar 04, 2010"-style lines. A description longer than 50
                ' characters is not cut and pushes its date further right.
                Dim strBackupDate As String = Format(dteBackUpDate, "  MMM dd, yyyy")
                DBList.Items.Add(strDBName & " " & strDesc.PadRight(50) & strBackupDate)
            End If
        Next

        'check and see if DBaseIN can be seen
        DBList.Items.Add("DBaseIN " & "Product Inventory Records".PadRight(50))

        'set the one current session to checkbox
        DBList.SetItemChecked(DBList.FindString("DBase" & Format(oGlobal.DBNumber, "00")), True)


        ' Puts back the connection that was open before the list was built.
        oGlobal.ConnectionString = saveConnection
        __DataBaseCore.resetConnections()
        DBList.Enabled = True
        btnNext2.Enabled = True
        btnBack1.Enabled = True
    End Sub

    Private Sub btnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click
        ' Going back from the list tab locks the list and its buttons until Next is pressed again.
        DBList.Enabled = False
        btnNext2.Enabled = False
        btnBack1.Enabled = False
        Tab1.SelectTab(0)
    End Sub

    Private Sub btnNext2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext2.Click
        ' The backup loop needs at least one checked item, so an empty selection stops here.
        If DBList.CheckedItems.Count = 0 Then
            MsgBox("Nothing is selected to backup." + Chr(13) + "Please make a selection from the list.", MsgBoxStyle.Information, "Backup Data")
            Exit Sub
        End If
        DBList.Enabled = False
        btnNext2.Enabled = False
        btnBack1.Enabled = False
        btnBackup.Enabled = True
        btnBack2.Enabled = True
        Tab1.SelectTab(2)

        'setup screen for backup - may be called from from back button - so default settings again
        ProgressBar1.Value = 0


        ' Previews only the first checked item; btnBackup_Click updates these fields for each item
        ' as it runs.
        Dim strDBName As String = Mid(DBList.CheckedItems(0), 1, 7)

        'clear out display fields
        BackupFile.BackColor = SystemColors.Window
        BackupFile.Text = "Backing up: " + strDBName & ".accdb"
        Destination.Text = BackupDrive.Text + strDBName.ToUpper & ".Zip"

    End Sub

    Private Sub btnBack2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack2.Click
        ' Disables backup before returning to the list, so a changed selection must pass through
        ' btnNext2_Click again.
        btnBackup.Enabled = False
        btnBack2.Enabled = False
        DBList.Enabled = True
        btnNext2.Enabled = True
        btnBack1.Enabled = True
        Tab1.SelectTab(1)
    End Sub
End Class

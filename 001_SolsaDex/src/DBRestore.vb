Imports System.IO
Imports System.IO.Compression
Imports System.Data.OleDb

''' <summary>
''' Restores session and inventory databases from the zips Backup Data writes: DBASE01.Zip ..
''' DBASE10.Zip, each holding the session database as backup.accdb, and DBASEIN.Zip holding
''' DBaseIN.accdb. The checked zips of the chosen folder replace the databases of the same name
''' in DBPath.
''' </summary>
Public Class DBRestore

    Private Sub DBRestore_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " -Restore Database V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog

        ' The drive or folder the session's last backup went to (once only a drive's letter), else the data folder.
        Dim LastDrive As String = ""
        Call New _schoolManager().getSessionBackup(oGlobal.SchID, Nothing, LastDrive)
        ' A one-letter value is taken as a drive letter, so "E" becomes "E:\" and is used only if
        ' that drive exists; an empty value fails both tests and falls back to the data folder.
        If LastDrive.Length = 1 AndAlso Directory.Exists(LastDrive & ":\") Then
            RestoreFolder.Text = LastDrive & ":\"
        ElseIf LastDrive.Length > 1 AndAlso Directory.Exists(LastDrive) Then
            RestoreFolder.Text = LastDrive
        Else
            RestoreFolder.Text = oGlobal.INIPath
        End If
        ' Setting the text above fires TextChanged only when the value changes, so this call fills
        ' the list even when the text stayed the same.
        ListBackups()
    End Sub

    ''' <summary>
    ''' Lists the backup zips in the folder as "DBase03  date of the backup".
    ''' </summary>
    Private Sub ListBackups()
        BackupList.Items.Clear()
        If Not Directory.Exists(RestoreFolder.Text) Then Exit Sub
        For Each ZipFileName As String In Directory.GetFiles(RestoreFolder.Text)
            Dim strDBName As String = Path.GetFileNameWithoutExtension(ZipFileName)
            ' A name must be exactly seven characters, starting with DBASE and ending in IN or a
            ' number from 1 to 10; "dbase03.zip" passes because "03" gives 3, while "DBASE11" and
            ' "DBASE3" are skipped.
            If Path.GetExtension(ZipFileName).ToUpper = ".ZIP" AndAlso strDBName.Length = 7 AndAlso strDBName.ToUpper.StartsWith("DBASE") AndAlso _
               (strDBName.ToUpper.EndsWith("IN") OrElse (IsNumeric(strDBName.Substring(5)) AndAlso CInt(strDBName.Substring(5)) >= 1 AndAlso CInt(strDBName.Substring(5)) <= 10)) Then
                ' The prefix is given one spelling here because the first seven characters of this
                ' entry later become both the zip lookup name and the database file name.
                strDBName = "DBase" & strDBName.Substring(5).ToUpper
                BackupList.Items.Add(strDBName & "  " & Format(File.GetLastWriteTime(ZipFileName), "MMM dd, yyyy  h:mm tt"))
            End If
        Next
        ' Restore is enabled only when at least one backup is listed.
        btnRestore.Enabled = BackupList.Items.Count > 0
    End Sub

    ''' <summary>
    ''' Every change of the folder text, typed or chosen, rebuilds the list from that folder.
    ''' </summary>
    Private Sub RestoreFolder_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreFolder.TextChanged
        ListBackups()
    End Sub

    Private Sub btnChangeFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFolder.Click
        FolderBrowser.ShowNewFolderButton = False
        FolderBrowser.Description = "Select the folder of the backup files"
        If Directory.Exists(RestoreFolder.Text) Then FolderBrowser.SelectedPath = RestoreFolder.Text
        If FolderBrowser.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            RestoreFolder.Text = FolderBrowser.SelectedPath
        End If
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        If BackupList.CheckedItems.Count = 0 Then
            MsgBox("Nothing is selected to restore." & vbCr & "Please make a selection from the list.", MsgBoxStyle.Information, "Restore Data")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not start the restore.
        If MsgBox("The data of the checked sessions will be replaced by the backup." & vbCr & _
                  "This operation CANNOT be reversed." & vbCr & "Are you sure you want to proceed?", _
                  MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Restore Data") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Each backup is extracted to this one temporary file first, and the file is overwritten
        ' for every item.
        Dim TempFile As String = oGlobal.INIPath & "\restore.accdb"
        Dim Restored As Integer = 0
        ' Both buttons stay disabled while the loop runs, because DoEvents lets clicks through
        ' between items.
        btnRestore.Enabled = False
        btnMainMenu.Enabled = False
        ProgressBar1.Maximum = BackupList.CheckedItems.Count
        ProgressBar1.Value = 0
        For Each selectedItem As Object In BackupList.CheckedItems
            ' The list entry starts with the seven-character database name, such as "DBase03",
            ' followed by the date.
            Dim strDBName As String = Microsoft.VisualBasic.Left(selectedItem.ToString, 7)
            RestoreFile.BackColor = SystemColors.Window
            RestoreFile.Text = "Restoring: " & strDBName & ".accdb"
            Application.DoEvents()
            Try
                Using Archive As ZipArchive = ZipFile.OpenRead(BackupZip(strDBName))
                    Dim Entry As ZipArchiveEntry = Nothing
                    For Each ZipEntry As ZipArchiveEntry In Archive.Entries
                        ' The first entry ending in .accdb is used whatever its name, so both
                        ' backup.accdb and DBaseIN.accdb are found.
                        If ZipEntry.Name.ToLower.EndsWith(".accdb") Then
                            Entry = ZipEntry
                            Exit For
                        End If
                    Next
                    If Entry Is Nothing Then Throw New InvalidDataException("The zip holds no database.")
                    Entry.ExtractToFile(TempFile, True)
                End Using
                ' No connection of the program may hold the database while it is replaced.
                __DataBaseCore.resetConnections()
                ' The extracted file replaces the database of the same name; for example, DBase03
                ' becomes DBPath\DBase03.accdb.
                File.Copy(TempFile, oGlobal.DBPath & "\" & strDBName & ".accdb", True)
                File.Delete(TempFile)
                Restored += 1
            Catch ex As Exception
                ' The first failure stops the loop. Items restored before it stay replaced, and
                ' later checked items are left untouched.
                ProgressBar1.Value = 0
                RestoreFile.BackColor = Color.Red
                RestoreFile.Text = "Restore error - on file: " & strDBName & ".accdb"
                MsgBox("Error restoring: " & strDBName & ".accdb" & vbCr & ex.Message, MsgBoxStyle.Critical, "Restore Database")
                Exit For
            End Try
            ProgressBar1.Value += 1
        Next

        ' The school settings in use come from the restored current session.
        If Restored > 0 AndAlso File.Exists(oGlobal.DBPath & oGlobal.DBName) Then
            Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM School WHERE SchID=?", oGlobal.SchID)
                If dr.Read Then oGlobal.School.SetFromDataReader(dr)
            End Using
        End If
        btnMainMenu.Enabled = True
        btnRestore.Enabled = True
        ' The success message appears only when every checked item was restored. After an error,
        ' Restored falls short of the count, and the red error text stays on screen.
        If Restored = BackupList.CheckedItems.Count Then
            RestoreFile.Text = "Requested files have been successfully restored."
            MsgBox("Requested files have been successfully restored.", MsgBoxStyle.Information, "Restore Data Complete")
        End If
    End Sub

    ''' <summary>
    ''' The zip of the database in the folder, whatever the case of its name.
    ''' </summary>
    Private Function BackupZip(ByVal strDBName As String) As String
        For Each ZipFileName As String In Directory.GetFiles(RestoreFolder.Text)
            If Path.GetFileName(ZipFileName).ToUpper = strDBName.ToUpper & ".ZIP" Then Return ZipFileName
        Next
        ' If no file in the folder matches, this built path does not exist, so OpenRead throws and
        ' the restore loop reports the error.
        Return Path.Combine(RestoreFolder.Text, strDBName.ToUpper & ".Zip")
    End Function

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

End Class

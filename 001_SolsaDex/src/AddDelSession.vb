Imports System.Data.OleDb

''' <summary>
''' Adds a session database (DBase01..DBase10 in DBPath), made from the schema shipped with the
''' program, or deletes one. A new session may take the school's setup, users and charge codes
''' from the current session, so the same user can log in to it. When the user moves to the new
''' session, or deletes the current one, oGlobal.DBNumber names the session Login offers and
''' oGlobal.ChangeSession tells the menu to return to Login.
''' </summary>
Public Class AddDelSession

    Private Sub AddDelSession_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Add / Delete Session V" & Application.ProductVersion
        Me.BackColor = oGlobal.ColorDialog
        LoadSessions()
    End Sub

    ''' <summary>
    ''' Lists the sessions as "DBaseNN  Session Name" and the free numbers for a new one. Each
    ''' session is opened in turn for its name, so the current connection is saved and restored.
    ''' </summary>
    Private Sub LoadSessions()
        Dim oSchMgr As New _schoolManager
        Dim saveConnection As String = oGlobal.ConnectionString
        Dim BackupDate As Date
        Dim BackupPath As String = ""

        SessionList.Items.Clear()
        NewSessionNo.Items.Clear()
        For i As Integer = 1 To 10
            Dim strDBName As String = "DBase" & Format(i, "00")
            If My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\" & strDBName & ".accdb") Then
                oGlobal.ConnectionString = oGlobal.Provider & "Data Source=" & oGlobal.DBPath & "\" & strDBName & ".accdb"
                __DataBaseCore.resetConnections()
                Dim strDesc As String = oSchMgr.getSessionBackup(oGlobal.SchID, BackupDate, BackupPath)
                If i = oGlobal.DBNumber Then strDesc &= "  (current)"
                SessionList.Items.Add(strDBName & "  " & strDesc)
            Else
                NewSessionNo.Items.Add(strDBName)
            End If
        Next
        oGlobal.ConnectionString = saveConnection
        __DataBaseCore.resetConnections()

        If NewSessionNo.Items.Count > 0 Then NewSessionNo.SelectedIndex = 0
        btnAdd.Enabled = NewSessionNo.Items.Count > 0
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If NewSessionNo.SelectedIndex < 0 Then Exit Sub
        If NewSessionName.Text.Trim.Length = 0 Then
            MsgBox("Please enter the name of the new session.", MsgBoxStyle.Information, "Add Session")
            NewSessionName.Select()
            Exit Sub
        End If

        Dim strDBName As String = NewSessionNo.Text
        Dim dbFile As String = oGlobal.DBPath & "\" & strDBName & ".accdb"
        Me.UseWaitCursor = True
        Application.DoEvents()
        Try
            CreateDBase.CreateDatabase(dbFile, SchemaFolder() & "\DBase.sql")
            Using cn As New OleDbConnection(oGlobal.Provider & "Data Source=" & dbFile)
                cn.Open()
                If CopySetup.Checked Then
                    CopyTable(cn, "School")
                    CopyTable(cn, "Users")
                    CopyTable(cn, "ChgCode")
                End If
                Using cmd As New OleDbCommand("UPDATE School SET SessionName=?, BackupDate=?, BackupPath=? WHERE SchID=?", cn)
                    cmd.Parameters.AddWithValue("?", NewSessionName.Text.Trim)
                    cmd.Parameters.AddWithValue("?", #1/1/1900#)
                    cmd.Parameters.AddWithValue("?", "")
                    cmd.Parameters.AddWithValue("?", oGlobal.SchID)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            Me.UseWaitCursor = False
            ' A half-made database is not left behind as a session.
            If My.Computer.FileSystem.FileExists(dbFile) Then My.Computer.FileSystem.DeleteFile(dbFile)
            MsgBox("Error adding session " & strDBName & vbCr & ex.Message, MsgBoxStyle.Critical, "Add Session")
            Exit Sub
        End Try
        Me.UseWaitCursor = False

        If MsgBox("Session " & strDBName & " '" & NewSessionName.Text.Trim & "' has been added." & vbCr & vbCr & _
                  "Change to the new session now?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Add Session") = MsgBoxResult.Yes Then
            oGlobal.DBNumber = CInt(Mid(strDBName, 6, 2))
            oGlobal.ChangeSession = True
            Me.Close()
            Exit Sub
        End If
        NewSessionName.Text = ""
        LoadSessions()
    End Sub

    ''' <summary>
    ''' Replaces the school's rows of Table in the new database with those of the current session.
    ''' </summary>
    Private Sub CopyTable(ByVal cn As OleDbConnection, ByVal Table As String)
        Using cmd As New OleDbCommand("DELETE FROM [" & Table & "] WHERE SchID=?", cn)
            cmd.Parameters.AddWithValue("?", oGlobal.SchID)
            cmd.ExecuteNonQuery()
        End Using
        Using dr As OleDbDataReader = __DataBaseCore.ExecQueryReturnDR("SELECT * FROM [" & Table & "] WHERE SchID=?", oGlobal.SchID)
            Do While dr.Read
                Dim Columns As New List(Of String)
                Dim Marks As New List(Of String)
                Using cmd As New OleDbCommand("", cn)
                    For i As Integer = 0 To dr.FieldCount - 1
                        Columns.Add("[" & dr.GetName(i) & "]")
                        Marks.Add("?")
                        cmd.Parameters.AddWithValue("?", dr.Item(i))
                    Next
                    cmd.CommandText = "INSERT INTO [" & Table & "] (" & String.Join(", ", Columns) & ") VALUES (" & String.Join(", ", Marks) & ")"
                    cmd.ExecuteNonQuery()
                End Using
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' The folder of the schema files named in the settings; a relative one is beside the program.
    ''' </summary>
    Private Function SchemaFolder() As String
        Dim Folder As String = My.Settings.SchemaPath.TrimEnd("\"c, "/"c)
        If IO.Path.IsPathRooted(Folder) Then Return Folder
        Return Application.StartupPath & "\" & Folder
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If SessionList.SelectedIndex < 0 Then
            MsgBox("Please select the session to delete.", MsgBoxStyle.Information, "Delete Session")
            Exit Sub
        End If
        If SessionList.Items.Count = 1 Then
            MsgBox("The only session cannot be deleted.", MsgBoxStyle.Information, "Delete Session")
            Exit Sub
        End If

        Dim strDBName As String = Microsoft.VisualBasic.Left(SessionList.Text, 7)
        Dim DBNumber As Integer = CInt(Mid(strDBName, 6, 2))
        If MsgBox("Delete session " & SessionList.Text & "?" & vbCr & vbCr & "All data of this session will be lost." & vbCr & _
                  "This operation CANNOT be reversed.", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Delete Session") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        Try
            __DataBaseCore.resetConnections()
            My.Computer.FileSystem.DeleteFile(oGlobal.DBPath & "\" & strDBName & ".accdb")
        Catch ex As Exception
            MsgBox("Error deleting session " & strDBName & vbCr & ex.Message, MsgBoxStyle.Critical, "Delete Session")
            Exit Sub
        End Try

        If DBNumber = oGlobal.DBNumber Then
            ' The current session is gone: Login offers the first session left.
            For i As Integer = 1 To 10
                If My.Computer.FileSystem.FileExists(oGlobal.DBPath & "\DBase" & Format(i, "00") & ".accdb") Then
                    oGlobal.DBNumber = i
                    Exit For
                End If
            Next
            oGlobal.ChangeSession = True
            MsgBox("The current session has been deleted." & vbCr & "Please log in to another session.", MsgBoxStyle.Information, "Delete Session")
            Me.Close()
            Exit Sub
        End If
        LoadSessions()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Me.Close()
    End Sub

End Class

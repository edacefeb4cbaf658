''' <summary>
''' Compacts two Access databases, the session database and DBaseIN.accdb, and shows each file's
''' size before and after. The Load handler scales fonts and reads the starting sizes. The Compact
''' button copies each database to Temp.accdb, compacts that copy with the JRO JetEngine COM object
''' into CompactDB.accdb, and then copies the result back over the original. A one-second Timer1
''' sets the shared TimerDone flag, which each compact loop waits on while it pumps messages. An
''' exception skips the remaining steps, and the temporary files are deleted afterwards in either
''' case.
''' </summary>
Public Class CompactDBase

  ''' <summary>
  ''' Set by Timer1_Tick and read by the two wait loops in btnCompact_Click, which reset it to False
  ''' before waiting.
  ''' </summary>
  Dim TimerDone As Boolean = False
  Private Sub CompactDBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    'Form Display

    If oGlobal.FontScale < 1 Then
      ' Only the form's direct child controls are rescaled, through late binding. For example,
      ' 10pt at a FontScale of 0.8 becomes 8pt.
      For Each c As Object In Me.Controls
        c.font = New Drawing.Font(CStr(c.font.name), c.font.size * oGlobal.FontScale)
      Next
    End If
    Me.CenterToParent()
    Me.Text = Application.ProductName & " -Compact Session Data V" & Application.ProductVersion
    SessionName.Text = oGlobal.School.SessionName

    Dim foo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(oGlobal.DBPath & oGlobal.DBName)
    ' Integer division truncates, so 1,536,500 bytes shows as "1,500 Kbytes".
    DBSize1.Text = Format(foo.Length \ 1024, "###,###,##0") & " Kbytes"

    Dim foo2 As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(oGlobal.DBPath & "\DBaseIN.accdb")
    INSize1.Text = Format(foo2.Length \ 1024, "###,###,##0") & " Kbytes"

  End Sub

  Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
    Me.Close()
  End Sub

  Private Sub btnCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompact.Click

    Dim I_DBName As String
    Dim I_TempDBName As String
    Dim Temp_DBName As String
    Dim DidCompact As Boolean = False

    I_DBName = oGlobal.DBPath & oGlobal.DBName
    I_TempDBName = oGlobal.INIPath & "\Temp.accdb"
    Temp_DBName = oGlobal.INIPath & "\CompactDB.accdb"

    ' Both buttons stay disabled while DoEvents pumps messages, so the user cannot start a second
    ' run or close the form mid-copy.
    btnCompact.Enabled = False
    btnMainMenu.Enabled = False
    Timer1.Interval = 1000
    Timer1.Enabled = True

    Try
      Application.UseWaitCursor = True

      'Copy Session Db to TempDB
      Processing.Text = "Copying Data Base . . ."
      Processing.Visible = True
      Application.DoEvents()
      My.Computer.FileSystem.CopyFile(I_DBName, I_TempDBName, True)

      'Compact TempDB to SessionDB
      Processing.Text = "Compacting Data Base . . ."

      Timer1.Start()
      TimerDone = False
      ' CompactDatabase runs only on the first pass. Later passes just pump messages until a tick
      ' sets TimerDone, so each phase lasts at least until the next tick.
      Dim Do_Once As Boolean = True
      While Not TimerDone
        Application.DoEvents()
        If Do_Once Then
          Do_Once = False
          ' The output file is removed first so that stale data from an earlier run is not kept.
          If My.Computer.FileSystem.FileExists(Temp_DBName) Then
            My.Computer.FileSystem.DeleteFile(Temp_DBName)
          End If
          'Open DataBase
          Dim jro As Object

          jro = CreateObject("JRO.JetEngine")
          Application.DoEvents()
          ' The source is the temporary copy, not the live file. The output connection string also
          ' sets the Jet OLEDB engine type.
          jro.CompactDatabase(oGlobal.Provider & "Data Source=" & I_TempDBName, _
                                    oGlobal.Provider & "Data Source=" & Temp_DBName & _
                                    "; Jet OLEDB:Engine Type=5")
        End If
      End While
      Dim foo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Temp_DBName)
      DBSize2.Text = Format(foo.Length \ 1024, "###,###,##0") & " Kbytes"
      Application.DoEvents()
      ' The compacted file overwrites the original. CompactDB.accdb is kept here and deleted
      ' before the inventory phase reuses it.
      My.Computer.FileSystem.CopyFile(Temp_DBName, I_DBName, True)
      My.Computer.FileSystem.DeleteFile(I_TempDBName)

      'Copy Inventory Db to TempDB
      I_DBName = oGlobal.DBPath & "\DBaseIN.accdb"
      I_TempDBName = oGlobal.INIPath & "\Temp.accdb"
      Processing.Text = "Copying Inventory Data . . ."
      Processing.Visible = True
      Application.DoEvents()
      My.Computer.FileSystem.CopyFile(I_DBName, I_TempDBName, True)

      'Compact TempDB to InventoryDB
      Processing.Text = "Compacting Inventory Data . . ."
      Timer1.Start()
      TimerDone = False
      Do_Once = True
      While Not TimerDone
        Application.DoEvents()
        If Do_Once Then
          Do_Once = False
          If My.Computer.FileSystem.FileExists(Temp_DBName) Then
            My.Computer.FileSystem.DeleteFile(Temp_DBName)
          End If
          'Open DataBase
          Dim jro2 As Object

          jro2 = CreateObject("JRO.JetEngine")
          Application.DoEvents()
          jro2.CompactDatabase(oGlobal.Provider & "Data Source=" & I_TempDBName, _
                                    oGlobal.Provider & "Data Source=" & Temp_DBName & _
                                    "; Jet OLEDB:Engine Type=5")
        End If
      End While
      Application.DoEvents()
      foo = My.Computer.FileSystem.GetFileInfo(Temp_DBName)
      INSize2.Text = Format(foo.Length \ 1024, "###,###,##0") & " Kbytes"
      Application.DoEvents()
      My.Computer.FileSystem.CopyFile(Temp_DBName, I_DBName, True)
      My.Computer.FileSystem.DeleteFile(I_TempDBName)

      ' Set only after both phases finish, so the completion message appears only then.
      DidCompact = True
      Application.UseWaitCursor = False

    Catch ex As Exception
      MsgBox("Error Compacting Session Data" & Chr(13) & I_DBName _
               & Chr(13) & ex.Message, MsgBoxStyle.Information, "Compact Session Data Error")
    End Try

    ' Runs after success or failure, so no temporary file is left behind.
    If My.Computer.FileSystem.FileExists(Temp_DBName) Then
      My.Computer.FileSystem.DeleteFile(Temp_DBName)
    End If
    If My.Computer.FileSystem.FileExists(I_TempDBName) Then
      My.Computer.FileSystem.DeleteFile(I_TempDBName)
    End If

    Application.UseWaitCursor = False

    Processing.Visible = False
    ' btnCompact is not re-enabled, so compaction can run only once each time the form is opened.
    Timer1.Enabled = False
    btnMainMenu.Enabled = True

    If DidCompact Then
      MsgBox("Compact Session Data complete.", MsgBoxStyle.Information, "Compact Session Data")
    End If

  End Sub

  Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    TimerDone = True
  End Sub
End Class

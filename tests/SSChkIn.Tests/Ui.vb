Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Runs a user action while a timer answers the modal windows it opens (those open before are left alone): each
''' message box gets the answer given and its text is kept; any other modal form is handed to onForm, which fills it
''' in, and is then closed. onForm runs from the form's own message loop, so the dialogs it opens in turn are answered
''' the same way.
''' </summary>
Public Module Ui

    Public Function Run(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK,
                        Optional ByVal onForm As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse seen.Contains(f) Then Continue For
                    seen.Add(f)
                    If f.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = answer
                    ElseIf onForm Is Nothing Then
                        f.DialogResult = DialogResult.Cancel
                    Else
                        f.BeginInvoke(New MethodInvoker(
                            Sub()
                                Try
                                    onForm(f)
                                Catch ex As Exception
                                    If failure Is Nothing Then failure = ex
                                End Try
                                If Not f.IsDisposed AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.Cancel
                            End Sub))
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New InvalidOperationException("Filling in a dialog failed: " & failure.Message, failure)
        Return texts
    End Function

    ''' <summary>Waits for the test printer (CUPS' PDF queue) to file a page printed after the given time.</summary>
    Public Function PrintedSince(ByVal Since As Date) As String
        Dim dir As String = Environment.GetEnvironmentVariable("SOLSADEX_TEST_PRINTDIR")
        For i As Integer = 1 To 100
            Dim found As String = Directory.GetFiles(dir, "*.pdf").FirstOrDefault(Function(f) File.GetLastWriteTimeUtc(f) >= Since)
            If found IsNot Nothing AndAlso New FileInfo(found).Length > 0 Then Return found
            Threading.Thread.Sleep(200)
        Next
        Return Nothing
    End Function

    ''' <summary>The user presses a key in the control (its KeyDown handlers run).</summary>
    Public Sub Press(ByVal Target As Control, ByVal Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>The timer's interval has passed (its Tick handlers run).</summary>
    Public Sub Tick(ByVal Target As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>The user clicks the button in the grid row's cell of column Key.</summary>
    Public Sub ClickCellButton(ByVal Grid As UltraGrid, ByVal Row As Integer, ByVal Key As String)
        Dim view As DataGridView = Grid.Controls.OfType(Of DataGridView)().Single()
        Dim e As New DataGridViewCellMouseEventArgs(view.Columns(Key).Index, Row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>The user clicks the grid row's cell of column Key with the left button: the grid's view gets the button's
    ''' window messages at the cell's middle and handles them as it does a user's.</summary>
    Public Sub MouseOn(ByVal Grid As UltraGrid, ByVal Row As Integer, ByVal Key As String)
        Dim view As DataGridView = Grid.Controls.OfType(Of DataGridView)().Single()
        Dim r As Drawing.Rectangle = view.GetCellDisplayRectangle(view.Columns(Key).Index, Row, True)
        Dim at As New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        wndProc.Invoke(view, {Message.Create(view.Handle, &H201, New IntPtr(1), at)}) ' WM_LBUTTONDOWN
        wndProc.Invoke(view, {Message.Create(view.Handle, &H202, IntPtr.Zero, at)}) ' WM_LBUTTONUP
        Application.DoEvents()
    End Sub

    ''' <summary>The texts of column Key in the grid's rows shown.</summary>
    Public Function Column(ByVal Grid As UltraGrid, ByVal Key As String) As String()
        Return Grid.Rows.Cast(Of UltraGridRow)().Where(Function(r) Not r.Hidden).Select(Function(r) r.Cells(Key).Text).ToArray()
    End Function

End Module

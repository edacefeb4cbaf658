''' <summary>
''' Runs a user action while a timer answers the modal windows it opens, as a user at the screen would:
''' each message box gets the answer given and its text is kept; any other modal form is handed to
''' onForm (which fills it in and closes it), else it is cancelled.
''' </summary>
Public Module Ui

    Public Function Run(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK,
                        Optional ByVal onForm As Action(Of Form) = Nothing) As List(Of String)
        Return Run(action, {answer}, onForm)
    End Function

    ''' <summary>As Run, with the message boxes answered in turn by answers (the last answer for any further box).</summary>
    Public Function Run(ByVal action As Action, ByVal answers() As DialogResult, ByVal onForm As Action(Of Form)) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse seen.Contains(f) Then Continue For
                    seen.Add(f)
                    If f.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = answers(Math.Min(texts.Count, answers.Length) - 1)
                    ElseIf onForm IsNot Nothing Then
                        onForm(f)
                    Else
                        f.DialogResult = DialogResult.Cancel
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

    ''' <summary>The messages the test mail server has filed so far (Maildir "new"), oldest first.</summary>
    Public Function Mails() As List(Of String)
        Dim box As String = Path.Combine(Environment.GetEnvironmentVariable("SOLSADEX_TEST_MAILDIR"), "new")
        If Not Directory.Exists(box) Then Return New List(Of String)
        Return Directory.GetFiles(box).OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).Select(Function(f) File.ReadAllText(f)).ToList()
    End Function

End Module

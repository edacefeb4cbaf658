''' <summary>
''' Dialog for editing one recital song's title and length. On load it shrinks fonts and resizes the
''' form from the global scale settings, then centres it on its parent. The length box accepts only
''' digits, colons and backspace, and is rewritten as mm:ss by ClLength when it loses focus. Update
''' saves through _recitalManager only when both ClID and SongNo are positive, copies the values
''' onto Recital and closes with OK.
''' </summary>
Public Class RecitalSong
#Region "Variables"
   Public ClID As Integer
   Public SongNo As Integer

#End Region

#Region "Functions and Procedures"
   ''' <summary>
   ''' Splits the text at the first colon, and any non-numeric part counts as zero. The minutes and
   ''' seconds are added to today's midnight and formatted as mm:ss, so hours are dropped: "75:90"
   ''' becomes 76:30, which is 1:16:30 and shows as "16:30". Blank input returns "".
   ''' </summary>
   Private Function ClLength(ByVal SLen As String) As String
      'Converts Length to Time
      Dim MinPart As Integer = 0
      Dim SecPart As Integer = 0
      If SLen.Trim.Length = 0 Then
         ClLength = ""
      Else
         Dim IPos As Integer = InStr(SLen, ":")
         If IPos = 0 Then
            ' Without a colon the whole text is minutes, so "3" gives "03:00".
            If IsNumeric(SLen) Then MinPart = CInt(SLen)
            SecPart = 0
         ElseIf IPos = 1 Then
            ' A leading colon means seconds only, so ":45" gives "00:45".
            MinPart = 0
            If IsNumeric(Mid(SLen, 2)) Then
               SecPart = CInt(Mid(SLen, 2))
            Else
               SecPart = 0
            End If
         Else
            If IsNumeric(Mid(SLen, 1, IPos - 1)) Then MinPart = CInt(Mid(SLen, 1, IPos - 1))
            If IsNumeric(Mid(SLen, IPos + 1)) Then
               SecPart = CInt(Mid(SLen, IPos + 1))
            Else
               SecPart = 0
            End If
         End If
         Dim clTime As Date = DateAdd(DateInterval.Minute, MinPart, Now.Date)
         clTime = DateAdd(DateInterval.Second, SecPart, clTime)
         ClLength = Format(clTime, "mm:ss")
      End If
   End Function
#End Region

#Region "Activate and Load"
   Private Sub RecitalSong_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
      SongTitle.Focus()
   End Sub

    Private Sub RecitalSong_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Scale the fonts of the controls on this form
        If oGlobal.FontScale < 1 Then
            For Each ctl In Me.Controls
                ' Fonts are only ever reduced, and a scale of 1 or more leaves them unchanged.
                ctl.font = New System.Drawing.Font(CStr(ctl.font.name), ctl.font.size * oGlobal.FontScale)
            Next
        End If

        'Perform screen scaling if required
        If oGlobal.ScreenSize <> 1 Then
            ' The form is resized before CenterToParent so that centring uses the new size.
            Me.Width = Me.Width * oGlobal.ScreenSize
            Me.Height = Me.Height * oGlobal.ScreenSize
        End If
        CenterToParent()
    End Sub
#End Region

   Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
      Dim clMngr As New _recitalManager
      ' If either id is not positive nothing is stored, and the values only go back through
      ' Recital.
      If ClID > 0 And SongNo > 0 Then
         clMngr.updateSongTitle(ClID, SongNo, SongTitle.Text, SongLength.Text)
      End If
      Recital.SongTitle = SongTitle.Text
      ' The "00:00" default is applied after the save, so the manager still receives an empty
      ' length.
      If SongLength.Text.Length = 0 Then SongLength.Text = "00:00"
      Recital.SongLen = SongLength.Text
      Me.DialogResult = Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

   Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
      Me.DialogResult = Windows.Forms.DialogResult.Cancel
      Me.Close()
   End Sub

   Private Sub ClSLen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SongLength.GotFocus
      SongLength.SelectAll()
   End Sub

   Private Sub ClSLen1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SongLength.KeyPress
      ' Chr(8) is backspace. Any other key is blanked out.
      If Not (IsNumeric(e.KeyChar) Or e.KeyChar = ":" Or e.KeyChar = Chr(8)) Then
         e.KeyChar = ""
      End If
   End Sub

   Private Sub ClSLen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SongLength.LostFocus
      ' Normalises whatever was typed as soon as the user leaves the box.
      SongLength.Text = ClLength(SongLength.Text)
   End Sub

   Private Sub ClSong1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SongTitle.GotFocus
      SongTitle.SelectAll()
   End Sub
End Class

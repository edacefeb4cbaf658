' Stand-in for EasyPayDevices.CardSwipe, a keyboard-wedge magnetic card reader: reads the keystrokes
' of a card's track text as they are typed into a box ("%B<account>^<LAST/FIRST>^<YYMM>...?" for
' track 1, ";<account>=<YYMM>...?" for track 2) and hands back the card's fields.

Namespace Global.EasyPayDevices

    Public Class CardSwipe
        Private ReadOnly _track As New System.Text.StringBuilder
        Private _reading As Char          ' "%" or ";" while inside a track, else Nothing

        Public ReadOnly Property Done As Boolean
        Public ReadOnly Property Track1 As String = ""
        Public ReadOnly Property Track2 As String = ""
        Public ReadOnly Property AccountNo As String = ""
        Public ReadOnly Property ExpirationMonth As String = ""
        Public ReadOnly Property ExpirationYear As String = ""
        Public ReadOnly Property FirstName As String = ""
        Public ReadOnly Property LastName As String = ""

        ''' <summary>
        ''' Takes one keystroke typed into the box (sender); True while the keystrokes are a card's
        ''' track text. Done is set when track 2 ends, or at the Enter after a swipe of track 1 alone.
        ''' </summary>
        Public Function readCard(ByVal keyChar As String, ByVal sender As Object) As Boolean
            If String.IsNullOrEmpty(keyChar) Then Return _reading <> Nothing
            Dim ch As Char = keyChar(0)
            If _reading = Nothing Then
                Select Case ch
                    Case "%"c, ";"c
                        _reading = ch
                        _track.Clear()
                        Return True
                    Case ControlChars.Cr, ControlChars.Lf
                        If _Track1 <> "" Then _Done = True
                        Return _Track1 <> ""
                    Case Else
                        Return False
                End Select
            End If
            If ch <> "?"c Then
                _track.Append(ch)
                Return True
            End If
            If _reading = "%"c Then ReadTrack1(_track.ToString()) Else ReadTrack2(_track.ToString())
            _reading = Nothing
            Return True
        End Function

        Private Sub ReadTrack1(ByVal text As String)
            _Track1 = text
            Dim fields() As String = text.Split("^"c)
            If fields.Length < 3 Then Return
            _AccountNo = fields(0).Substring(1).Trim()      ' after the format code "B"
            Dim names() As String = fields(1).Split("/"c)
            _LastName = names(0).Trim()
            _FirstName = If(names.Length > 1, names(1).Trim(), "")
            ReadExpiration(fields(2))
        End Sub

        Private Sub ReadTrack2(ByVal text As String)
            _Track2 = text
            Dim fields() As String = text.Split("="c)
            If fields.Length < 2 Then Return
            If _AccountNo = "" Then _AccountNo = fields(0).Trim()
            If _ExpirationYear = "" Then ReadExpiration(fields(1))
            _Done = True
        End Sub

        Private Sub ReadExpiration(ByVal yymm As String)
            If yymm.Length < 4 Then Return
            _ExpirationYear = yymm.Substring(0, 2)
            _ExpirationMonth = yymm.Substring(2, 2)
        End Sub

        ''' <summary>Clears the last card, ready for the next swipe.</summary>
        Public Sub reset()
            _track.Clear()
            _reading = Nothing
            _Done = False
            _Track1 = "" : _Track2 = "" : _AccountNo = ""
            _ExpirationMonth = "" : _ExpirationYear = "" : _FirstName = "" : _LastName = ""
        End Sub
    End Class

End Namespace

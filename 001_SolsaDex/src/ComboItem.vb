''' <summary>
''' An entry of a combo box filled by hand: the list shows the text; the value is the code it
''' stands for (a charge code's GL number).
''' </summary>
Public Class ComboItem

    Private m_Text As String
    Private m_Value As String

    Public Sub New(ByVal Text As String, ByVal Value As String)
        m_Text = Text
        m_Value = Value
    End Sub

    ''' <summary>
    ''' A combo box shows an item through ToString.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return m_Text
    End Function

End Class

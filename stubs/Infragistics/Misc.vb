' Stand-in for the smaller Infragistics components the forms place: UltraDataSource (a band of typed columns),
' UltraMessageBoxManager (shows its UltraMessageBoxInfo through the framework's MessageBox) and UltraActivityIndicator
' (a marquee progress bar). Written from the programs' calls only.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace Infragistics.Win.UltraWinDataSource
    Public Class UltraDataColumn
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public Property DataType As Type = GetType(String)
    End Class

    Public Class UltraDataColumnsCollection
        Friend ReadOnly Items As New List(Of UltraDataColumn)
        Public Sub AddRange(columns As Object())
            Items.AddRange(columns.Cast(Of UltraDataColumn))
        End Sub
    End Class

    Public Class UltraDataBand
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Public ReadOnly Property Columns As New UltraDataColumnsCollection
    End Class

    Public Class UltraDataSource
        Inherits Component
        Implements ISupportInitialize
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Band As New UltraDataBand
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.UltraMessageBox
    Public Class UltraMessageBoxInfo
        Public Property Caption As String = ""
        Public Property TextFormatted As String = ""
        Public Property Buttons As MessageBoxButtons = MessageBoxButtons.OK
        Public Property Icon As MessageBoxIcon = MessageBoxIcon.None
    End Class

    Public Class UltraMessageBoxManager
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ContainingControl As Form

        ''' <summary>Shows the message with its formatting tags turned into plain text (&lt;br/&gt; into line breaks).</summary>
        Public Function ShowMessageBox(info As UltraMessageBoxInfo) As DialogResult
            Dim text = Regex.Replace(info.TextFormatted, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            ' A link becomes its text followed by its address in brackets, because the framework's
            ' MessageBox cannot show the clickable links that Infragistics' formatted text
            ' renders.
            text = Regex.Replace(text, "<a\s[^>]*href\s*=\s*'([^']*)'[^>]*>(.*?)</a>", "$2 ($1)", RegexOptions.IgnoreCase)
            text = System.Net.WebUtility.HtmlDecode(Regex.Replace(text, "<[^>]+>", ""))
            Return MessageBox.Show(ContainingControl, text, info.Caption, info.Buttons, info.Icon)
        End Function
    End Class
End Namespace

Namespace Infragistics.Win.UltraActivityIndicator
    Public Class UltraActivityIndicator
        Inherits ProgressBar
        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
        Public Property AnimationEnabled As Boolean
            Get
                Return MarqueeAnimationSpeed > 0
            End Get
            Set(value As Boolean)
                MarqueeAnimationSpeed = If(value, 100, 0)
            End Set
        End Property
        ''' <summary>
        ''' This value is stored but never read, so it does not change the marquee's speed as it
        ''' does in Infragistics; only AnimationEnabled does.
        ''' </summary>
        Public Property AnimationSpeed As Integer
    End Class
End Namespace

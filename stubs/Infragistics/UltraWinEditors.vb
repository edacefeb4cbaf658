' Stand-in for the Infragistics editors (Infragistics.Win.UltraWinEditors): UltraOptionSet as a set of radio buttons,
' UltraDateTimeEditor on a DateTimePicker (with an empty state), UltraNumericEditor on a TextBox. Each hands back the
' Value the user picked or typed and raises ValueChanged. Written from the programs' calls only.
Imports System.ComponentModel
Imports System.Drawing
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>
    ''' Builds the Infragistics editors on standard WinForms controls. UltraOptionSet lays radio
    ''' buttons out in columns and tracks one checked index. UltraDateTimeEditor fronts a
    ''' DateTimePicker and shows its empty state as a blank custom format. UltraNumericEditor
    ''' filters keystrokes into a TextBox and parses, clamps and rounds that text on each read of
    ''' Value. The option set and the date editor hold back ValueChanged between BeginInit and
    ''' EndInit.
    ''' </summary>
    Public Enum NumericType
        [Integer]
        [Decimal]
    End Enum

    Public Class UltraOptionSet
        Inherits Control
        Implements ISupportInitialize
        Private _checked As Integer = -1
        Private _initializing As Boolean
        Private ReadOnly _buttons As New List(Of RadioButton)

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Items = New ValueListItemsCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ItemSpacingVertical As Integer
        Public Property ItemSpacingHorizontal As Integer
        Public Property ItemOrigin As Point
        Public Property MinColumnWidth As Integer
        Public Property MaxColumnWidth As Integer
        Public Property BackColorInternal As Color

        ''' <summary>Index of the checked item, -1 for none; setting it checks that item and raises ValueChanged.</summary>
        Public Property CheckedIndex As Integer
            Get
                Return _checked
            End Get
            Set(value As Integer)
                If value = _checked Then Return
                _checked = value
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = value)
                Next
                If Not _initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>DataValue of the checked item; setting it checks the item holding that value.</summary>
        Public Property Value As Object
            Get
                Return If(_checked >= 0 AndAlso _checked < Items.Count, Items(_checked).DataValue, Nothing)
            End Get
            Set(value As Object)
                Dim it = Items.Find(value)
                CheckedIndex = If(it Is Nothing, -1, Items.IndexOf(it))
            End Set
        End Property

        Friend Sub ItemsChanged()
            For Each b In _buttons
                b.Dispose()
            Next
            _buttons.Clear()
            For i = 0 To Items.Count - 1
                Dim idx = i
                Dim b As New RadioButton With {.Text = Items(i).DisplayText, .AutoCheck = False, .AutoSize = False,
                    .Checked = (i = _checked), .BackColor = Color.Transparent}
                AddHandler b.Click, Sub(s, e) CheckedIndex = idx
                _buttons.Add(b)
                Controls.Add(b)
            Next
            PerformLayout()
        End Sub

        ''' <summary>Items fill a column top to bottom, then the next column to the right.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _buttons.Count = 0 Then Return
            Dim itemH = Font.Height + 4
            Dim spaceV = ItemSpacingVertical, spaceH = If(ItemSpacingHorizontal > 0, ItemSpacingHorizontal, 8)
            Dim perCol = Math.Max(1, (ClientSize.Height - ItemOrigin.Y + spaceV) \ (itemH + spaceV))
            Dim x = ItemOrigin.X, i = 0
            Using g = CreateGraphics()
                While i < _buttons.Count
                    Dim colButtons = _buttons.Skip(i).Take(perCol).ToList()
                    Dim w = colButtons.Max(Function(b) CInt(g.MeasureString(b.Text, Font).Width) + 24)
                    If MinColumnWidth > 0 Then w = Math.Max(w, MinColumnWidth)
                    If MaxColumnWidth > 0 Then w = Math.Min(w, MaxColumnWidth)
                    Dim y = ItemOrigin.Y
                    For Each b In colButtons
                        b.Bounds = New Rectangle(x, y, w, itemH)
                        y += itemH + spaceV
                    Next
                    x += w + spaceH
                    i += perCol
                End While
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub
    End Class

    ''' <summary>Date editor; an empty editor (NullText shown) has Value Nothing.</summary>
    Public Class UltraDateTimeEditor
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _picker As New DateTimePicker With {.Dock = DockStyle.Fill, .Format = DateTimePickerFormat.Short}
        Private _empty As Boolean
        Private _initializing, _setting As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Controls.Add(_picker)
            AddHandler _picker.ValueChanged, Sub(s, e)
                                                 If _setting Then Return
                                                 ShowEmpty(False)
                                                 OnValueChanged()
                                             End Sub
        End Sub

        Public Property Appearance As New Appearance
        Public Property NullText As String = ""

        Public Property MinDate As Date
            Get
                Return _picker.MinDate
            End Get
            Set(value As Date)
                _picker.MinDate = value
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return _picker.Value
            End Get
            Set(value As Date)
                Me.Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Return If(_empty, Nothing, CObj(_picker.Value))
            End Get
            Set(value As Object)
                Dim wasEmpty = _empty, old = _picker.Value
                _setting = True
                Try
                    If value Is Nothing OrElse TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso Trim(CStr(value)) = "") Then
                        ShowEmpty(True)
                    Else
                        Dim d = CDate(value)
                        If d < _picker.MinDate Then d = _picker.MinDate
                        _picker.Value = d
                        ShowEmpty(False)
                    End If
                Finally
                    _setting = False
                End Try
                If wasEmpty <> _empty OrElse old <> _picker.Value Then OnValueChanged()
            End Set
        End Property

        Private Sub ShowEmpty(empty As Boolean)
            _empty = empty
            If empty Then
                _picker.Format = DateTimePickerFormat.Custom
                _picker.CustomFormat = If(NullText = "", " ", NullText)
            Else
                _picker.Format = DateTimePickerFormat.Short
            End If
        End Sub

        Private Sub OnValueChanged()
            If Not _initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            _picker.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub
    End Class

    ''' <summary>Numeric editor: Value is the typed number (Integer, or Decimal for NumericType.Decimal) kept within
    ''' MinValue / MaxValue.</summary>
    Public Class UltraNumericEditor
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _box As New TextBox With {.Dock = DockStyle.Fill}
        Private _appearance As New Appearance

        Public Sub New()
            Controls.Add(_box)
            AddHandler _box.KeyPress, Sub(s, e)
                                          If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "-"c AndAlso
                                              Not (NumericType = NumericType.Decimal AndAlso e.KeyChar.ToString() = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator) Then e.Handled = True
                                      End Sub
            AddHandler _box.Leave, Sub(s, e) Value = Value
        End Sub

        Public Property FormatString As String
        ''' <summary>
        ''' MaskInput and PromptChar are kept but never read, so typing is filtered only to digits,
        ''' minus and the decimal separator; the Infragistics editor shapes input by the mask.
        ''' </summary>
        Public Property MaskInput As String
        Public Property PromptChar As Char
        Public Property MinValue As Object
        Public Property MaxValue As Object
        Public Property NumericType As NumericType

        Public Property Appearance As Appearance
            Get
                Return _appearance
            End Get
            Set(value As Appearance)
                _appearance = value
                If value Is Nothing Then Return
                _box.TextAlign = If(value.TextHAlign = HAlign.Center, HorizontalAlignment.Center, If(value.TextHAlign = HAlign.Right, HorizontalAlignment.Right, HorizontalAlignment.Left))
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim d As Decimal
                Decimal.TryParse(_box.Text, d)
                If MinValue IsNot Nothing AndAlso d < CDec(MinValue) Then d = CDec(MinValue)
                If MaxValue IsNot Nothing AndAlso d > CDec(MaxValue) Then d = CDec(MaxValue)
                If NumericType = NumericType.Decimal Then Return d
                Return CInt(Math.Round(d))
            End Get
            Set(value As Object)
                Dim d = If(value Is Nothing OrElse TypeOf value Is DBNull, 0D, CDec(value))
                _box.Text = If(String.IsNullOrEmpty(FormatString), d.ToString(), d.ToString(FormatString)).Trim()
            End Set
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            _box.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

' Stand-in for the Infragistics Windows Forms core (Infragistics.Win, Infragistics.Win.UltraWinTabs, Infragistics.Shared):
' appearances, value lists and the enums the designers set. Written from the programs' calls only.
Imports System.Drawing

Namespace Infragistics.Shared
    ''' <summary>Base of the keyed objects (columns, bands, tabs, value lists).</summary>
    Public MustInherit Class KeyedSubObjectBase
        Public Overridable Property Key As String = ""
    End Class
End Namespace

Namespace Infragistics.Win

    Public Enum UIElementBorderStyle
        None
        Solid
        Dotted
        Raised
        Inset
    End Enum
    Public Enum GradientStyle
        Horizontal
        Vertical
        Elliptical
        VerticalBump
        ForwardDiagonal
        GlassTop50
        ElliptivalGlow
    End Enum
    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum
    Public Enum TextTrimming
        EllipsisCharacter
        Word
    End Enum
    Public Enum GradientAlignment
        Element
    End Enum
    Public Enum HeaderStyle
        WindowsXPCommand
        XPThemed
        WindowsVista
    End Enum
    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum
    Public Enum VAlign
        Middle
        Bottom
    End Enum
    Public Enum Alpha
        Opaque
    End Enum

    Public Class FontData
        Public Property SizeInPoints As Single
    End Class

    ''' <summary>Colours, alignment and image of an element; Color.Empty / Default mean "not set".</summary>
    Public Class Appearance
        ''' <summary>
        ''' Only the BackColor, ForeColor, Image and TextHAlign setters raise this hook; setting any
        ''' other property here, such as BorderColor, BackColor2 or the gradient style, raises
        ''' nothing, whereas an Infragistics appearance notifies its owner on each property change.
        ''' </summary>
        Friend Changed As Action
        Private _back, _fore As Color
        Private _image As Object
        Private _h As HAlign

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Changed?.Invoke()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Changed?.Invoke()
            End Set
        End Property
        Public Property Image As Object
            Get
                Return _image
            End Get
            Set(value As Object)
                _image = value : Changed?.Invoke()
            End Set
        End Property
        Public Property TextHAlign As HAlign
            Get
                Return _h
            End Get
            Set(value As HAlign)
                _h = value : Changed?.Invoke()
            End Set
        End Property
        Public Property TextHAlignAsString As String
            Get
                Return _h.ToString()
            End Get
            Set(value As String)
                TextHAlign = CType([Enum].Parse(GetType(HAlign), value, True), HAlign)
            End Set
        End Property
        Public Property TextVAlign As VAlign
        Public Property TextVAlignAsString As String
            Get
                Return TextVAlign.ToString()
            End Get
            Set(value As String)
                TextVAlign = CType([Enum].Parse(GetType(VAlign), value, True), VAlign)
            End Set
        End Property
        Public ReadOnly Property FontData As New FontData
        Public Property BorderColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property TextTrimming As TextTrimming
        Public Property ImageHAlign As HAlign
        Public Property BackColorAlpha As Alpha

        Public Sub ResetForeColor()
            ForeColor = Color.Empty
        End Sub

        Friend Shared Function Align(h As HAlign, fallback As DataGridViewContentAlignment) As DataGridViewContentAlignment
            Select Case h
                Case HAlign.Left : Return DataGridViewContentAlignment.MiddleLeft
                Case HAlign.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HAlign.Right : Return DataGridViewContentAlignment.MiddleRight
            End Select
            Return fallback
        End Function
    End Class

    Public Class ValueListItem
        Friend Owner As ValueListItemsCollection
        Public Property DataValue As Object
        Public Property DisplayText As String
        Public Property Appearance As Appearance = New Appearance

        ''' <summary>True checks this item in the option set that holds it.</summary>
        Public Property CheckState As Boolean
            Get
                Dim os = TryCast(Owner?.Owner, UltraWinEditors.UltraOptionSet)
                Return os IsNot Nothing AndAlso os.CheckedIndex = Owner.IndexOf(Me)
            End Get
            Set(value As Boolean)
                Dim os = TryCast(Owner?.Owner, UltraWinEditors.UltraOptionSet)
                If os Is Nothing Then Return
                If value Then
                    os.CheckedIndex = Owner.IndexOf(Me)
                ElseIf os.CheckedIndex = Owner.IndexOf(Me) Then
                    os.CheckedIndex = -1
                End If
            End Set
        End Property

        ''' <summary>Loose match of a stored value with this item's DataValue (0 matches 0S, "P" matches "P").</summary>
        Friend Function Matches(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse DataValue Is Nothing Then Return False
            If Object.Equals(DataValue, value) Then Return True
            If IsNumeric(DataValue) AndAlso IsNumeric(value) Then Return CDec(DataValue) = CDec(value)
            Return String.Equals(CStr(DataValue), CStr(value), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class ValueListItemsCollection
        Friend ReadOnly Owner As Object
        Friend ReadOnly Items As New List(Of ValueListItem)

        Friend Sub New(owner As Object)
            Me.Owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ValueListItem
            Get
                Return Items(index)
            End Get
        End Property
        Friend ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function Add(dataValue As Object, displayText As String) As ValueListItem
            Dim it As New ValueListItem With {.DataValue = dataValue, .DisplayText = displayText}
            AddRange(New ValueListItem() {it})
            Return it
        End Function

        Public Sub AddRange(valueListItems As ValueListItem())
            For Each it In valueListItems
                it.Owner = Me
                Items.Add(it)
            Next
            TryCast(Owner, UltraWinEditors.UltraOptionSet)?.ItemsChanged()
        End Sub

        Friend Function IndexOf(it As ValueListItem) As Integer
            Return Items.IndexOf(it)
        End Function

        Friend Function Find(value As Object) As ValueListItem
            Return Items.FirstOrDefault(Function(i) i.Matches(value))
        End Function
    End Class

    Public Class ValueList
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Public ReadOnly Property ValueListItems As New ValueListItemsCollection(Me)
    End Class

    ''' <summary>Hit-test element of a grid: ElementFromPoint finds what lies under a point of the grid.</summary>
    Public Class UIElement
        Private ReadOnly _grid As UltraWinGrid.UltraGrid
        Private ReadOnly _col As UltraWinGrid.UltraGridColumn
        Private ReadOnly _row As UltraWinGrid.UltraGridRow

        Friend Sub New(grid As UltraWinGrid.UltraGrid, col As UltraWinGrid.UltraGridColumn, row As UltraWinGrid.UltraGridRow)
            _grid = grid : _col = col : _row = row
        End Sub

        ''' <summary>
        ''' This stub hit-tests the grid's DataGridView and returns a new element holding only the
        ''' column and row under the point, whatever element it is called on; Infragistics instead
        ''' returns the deepest element of its element tree under the point, such as a header, cell
        ''' or scroll bar.
        ''' </summary>
        Public Function ElementFromPoint(point As Point) As UIElement
            Dim hit = _grid.View.HitTest(point.X, point.Y)
            Dim col As UltraWinGrid.UltraGridColumn = Nothing, row As UltraWinGrid.UltraGridRow = Nothing
            If hit.ColumnIndex >= 0 Then col = TryCast(_grid.View.Columns(hit.ColumnIndex).Tag, UltraWinGrid.UltraGridColumn)
            If hit.RowIndex >= 0 AndAlso hit.RowIndex < _grid.Rows.Count Then row = _grid.Rows(hit.RowIndex)
            Return New UIElement(_grid, col, row)
        End Function

        ''' <summary>
        ''' Only column, row and cell are answered here, and a cell only when both a row and a
        ''' column were hit; any other type gives Nothing, unlike Infragistics, which looks through
        ''' the element's parents for a context of the asked type.
        ''' </summary>
        Public Function GetContext(type As Type) As Object
            If type Is GetType(UltraWinGrid.UltraGridColumn) Then Return _col
            If type Is GetType(UltraWinGrid.UltraGridRow) Then Return _row
            If type Is GetType(UltraWinGrid.UltraGridCell) AndAlso _row IsNot Nothing AndAlso _col IsNot Nothing Then Return _row.Cells(_col.Key)
            Return Nothing
        End Function
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinTabs
    Public Enum TabOrientation
        TopLeft
    End Enum
    Public Enum TabLayoutStyle
        SingleRowSizeToFit
        MultiRowTabsPerRow
    End Enum
End Namespace

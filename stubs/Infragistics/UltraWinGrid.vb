' Stand-in for the Infragistics UltraWinGrid (Infragistics.Win.UltraWinGrid): an UltraGrid drawn by a WinForms
' DataGridView in virtual mode. It binds its DataSource (BindingSource, DataTable, DataSet, lists), keeps the designer's
' band/column layout, holds rows in display order (sorting, hiding, selection, active row) and raises the grid events
' the programs handle. Written from the programs' calls only.
Imports System.ComponentModel
Imports System.Drawing
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

#Region "Enums"
    ''' <summary>
    ''' Builds the UltraGrid on a virtual-mode DataGridView. Binding turns DataSource into an IList,
    ''' maps its item properties onto band 0's columns and rebuilds rows keyed by data item.
    ''' SortAndShow then orders the rows, and SyncView pushes the count, visibility, sort glyphs,
    ''' current row and selection to the view. Column setters route through Changed to SyncColumns
    ''' or ApplyColumn, and cell writes go through UpdateCell with the Before/After events. View
    ''' events run inside InView, which defers SyncView to a posted message, and GridView counts
    ''' SelBatch so the steps of one click's selection change are reported once.
    ''' </summary>
    Public Enum CellClickAction
        RowSelect = 1
        EditAndSelectText
        CellSelect
        Edit
    End Enum
    Public Enum Activation
        AllowEdit
        NoEdit
        Disabled
        ActivateOnly
    End Enum
    Public Enum SortIndicator
        None
        Ascending
        Descending
        Disabled
    End Enum
    Public Enum ButtonDisplayStyle
        Always
        OnMouseEnter
    End Enum
    Public Enum ColumnStyle
        Button = 1
        CheckBox
        DropDownList
        [Date]
        URL
    End Enum
    Public Enum AutoFitStyle
        None
        ResizeAllColumns
        ExtendLastColumn
    End Enum
    Public Enum AllowColMoving
        NotAllowed
        WithinBand
    End Enum
    Public Enum AllowColSizing
        Free
        None
    End Enum
    Public Enum HeaderClickAction
        SortMulti
        SortSingle
    End Enum
    Public Enum ScrollBounds
        ScrollToFill
    End Enum
    Public Enum ScrollStyle
        Immediate
    End Enum
    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum
    Public Enum Scrollbars
        Automatic
        Vertical
        Both
        Horizontal
        RowLevel
    End Enum
    Public Enum Nullable
        Null
        EmptyString
    End Enum
    Public Enum UpdateMode
        OnUpdate
    End Enum
    Public Enum SelectType
        [Single] = 1
    End Enum
    Public Enum RowLayoutStyle
        ColumnLayout = 1
    End Enum
    Public Enum RowSelectorHeaderStyle
        None
        ExtendFirstColumn
        ColumnChooserButton
        SeparateElement
    End Enum
    Public Enum ClippingOverride
        No
        Yes
    End Enum
    Public Enum UltraGridAction
        EnterEditMode
    End Enum
#End Region

#Region "Layout objects"
    Public Class ColumnHeader
        Friend Column As UltraGridColumn
        Private _caption As String
        Private _pos As Integer
        Public Property Appearance As Appearance = New Appearance
        Public Property Caption As String
            Get
                Return If(_caption, Column?.Key)
            End Get
            Set(value As String)
                _caption = value : Column?.Changed(False)
            End Set
        End Property
        Public Property VisiblePosition As Integer
            Get
                Return _pos
            End Get
            Set(value As Integer)
                _pos = value : Column?.Changed(True)
            End Set
        End Property
    End Class

    Public Class RowLayoutColumnInfo
        Public Property PreferredCellSize As Size
    End Class

    Public Class UltraGridColumn
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Friend Band As UltraGridBand
        Friend Prop As PropertyDescriptor
        Friend View As DataGridViewColumn
        Private _sort As SortIndicator
        Private _hidden As Boolean
        Private _width As Integer
        Private _style As ColumnStyle
        Private _vl As ValueList
        Private _act As Activation
        Private _click As CellClickAction?

        Public Sub New(key As String)
            Me.Key = key
            Header.Column = Me
        End Sub
        Public Sub New(key As String, index As Integer)
            Me.New(key)
        End Sub
        Public Sub New(key As String, index As Integer, valueList As Object, sortedIndex As Integer, sortIndicator As SortIndicator, isGroupByColumn As Boolean)
            Me.New(key)
            _sort = sortIndicator
        End Sub

        Public ReadOnly Property Header As New ColumnHeader
        Public ReadOnly Property RowLayoutColumnInfo As New RowLayoutColumnInfo
        Public Property CellAppearance As Appearance = New Appearance
        Public Property CellButtonAppearance As Appearance = New Appearance
        Public Property ButtonDisplayStyle As ButtonDisplayStyle
        Public Property NullText As String = ""
        Public Property Nullable As Nullable
        Public Property TabStop As Boolean = True
        Public Property Format As String
        Public Property DataType As Type
        Public Property MinWidth As Integer
        Public Property MaxLength As Integer
        Public Property DefaultCellValue As Object

        Public Property SortIndicator As SortIndicator
            Get
                Return _sort
            End Get
            Set(value As SortIndicator)
                _sort = value
                If Band IsNot Nothing Then Band.SortedColumns.Track(Me) : Grid?.SortAndShow()
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(value As Boolean)
                _hidden = value : Changed(False)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed(False)
            End Set
        End Property
        Public Property Style As ColumnStyle
            Get
                Return _style
            End Get
            Set(value As ColumnStyle)
                _style = value : Changed(True)
            End Set
        End Property
        Public Property ValueList As ValueList
            Get
                Return _vl
            End Get
            Set(value As ValueList)
                _vl = value : Changed(True)
            End Set
        End Property
        Public Property CellActivation As Activation
            Get
                Return _act
            End Get
            Set(value As Activation)
                _act = value : Changed(False)
            End Set
        End Property
        Public Property CellClickAction As CellClickAction
            Get
                Return If(_click, If(Band?.Layout?.Override.CellClickAction, CellClickAction.Edit))
            End Get
            Set(value As CellClickAction)
                _click = value : Changed(False)
            End Set
        End Property

        Friend Property SortIndicatorValue As SortIndicator
            Get
                Return _sort
            End Get
            Set(value As SortIndicator)
                _sort = value
            End Set
        End Property

        Friend ReadOnly Property Grid As UltraGrid
            Get
                Return Band?.Layout?.Grid
            End Get
        End Property

        ''' <summary>Cells of this column take typed edits: editable activation, an edit click action, updates allowed.</summary>
        Friend ReadOnly Property CanEdit As Boolean
            Get
                If _act <> Activation.AllowEdit OrElse _style = ColumnStyle.Button Then Return False
                If CellClickAction = CellClickAction.RowSelect OrElse CellClickAction = CellClickAction.CellSelect Then Return False
                Dim ov = If(Band?.Layout?.Override, Nothing)
                Return ov Is Nothing OrElse ov.AllowUpdate <> DefaultableBoolean.False
            End Get
        End Property

        Friend Sub Changed(structural As Boolean)
            Dim g = Grid
            If g Is Nothing Then Return
            If structural Then g.SyncColumns() Else g.ApplyColumn(Me)
        End Sub
    End Class

    Public Class ColumnsCollection
        Private ReadOnly _band As UltraGridBand
        Friend ReadOnly Items As New List(Of UltraGridColumn)

        Friend Sub New(band As UltraGridBand)
            _band = band
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Dim c = Find(key)
                If c Is Nothing Then Throw New ArgumentException("Key not found: " & key, NameOf(key))
                Return c
            End Get
        End Property

        Public Sub AddRange(columns As Object())
            For Each c As UltraGridColumn In columns
                Add(c)
            Next
        End Sub

        Friend Sub Add(c As UltraGridColumn)
            c.Band = _band
            Items.Add(c)
            _band.SortedColumns.Track(c)
        End Sub

        Friend Function Find(key As String) As UltraGridColumn
            Return Items.FirstOrDefault(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class SortedColumnsCollection
        Private ReadOnly _band As UltraGridBand
        Friend ReadOnly Items As New List(Of UltraGridColumn)

        Friend Sub New(band As UltraGridBand)
            _band = band
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                Return If(Items.FirstOrDefault(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)), _band.Columns(key))
            End Get
        End Property

        Public Function Add(column As UltraGridColumn, descending As Boolean) As Integer
            column.SortIndicator = If(descending, SortIndicator.Descending, SortIndicator.Ascending)
            Return Items.IndexOf(column)
        End Function

        Public Sub Clear()
            ClearIndicators()
            _band.Layout?.Grid?.SortAndShow()
        End Sub

        Friend Sub ClearIndicators()
            For Each c In Items.ToArray()
                c.SortIndicatorValue = SortIndicator.None
            Next
            Items.Clear()
        End Sub

        ''' <summary>Keeps the list in step with a column's indicator.</summary>
        Friend Sub Track(c As UltraGridColumn)
            Dim sorted = c.SortIndicator = SortIndicator.Ascending OrElse c.SortIndicator = SortIndicator.Descending
            If sorted AndAlso Not Items.Contains(c) Then Items.Add(c)
            If Not sorted Then Items.Remove(c)
        End Sub
    End Class

    Public Class UltraGridOverride
        Private _click As CellClickAction?
        Public Property ActiveRowAppearance As Appearance = New Appearance
        Public Property ActiveCellAppearance As Appearance = New Appearance
        Public Property CardAreaAppearance As Appearance = New Appearance
        Public Property CellAppearance As Appearance = New Appearance
        Public Property GroupByRowAppearance As Appearance = New Appearance
        Public Property HeaderAppearance As Appearance = New Appearance
        Public Property RowAppearance As Appearance = New Appearance
        Public Property TemplateAddRowAppearance As Appearance = New Appearance
        Public Property SelectedRowAppearance As Appearance = New Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property AllowColMoving As AllowColMoving
        Public Property AllowColSizing As AllowColSizing
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellPadding As Integer
        Public Property RowSelectorHeaderStyle As RowSelectorHeaderStyle
        Public Property RowSelectorWidth As Integer
        Public Property SelectTypeRow As SelectType
        Public Property AllowUpdate As DefaultableBoolean
        Public Property CellClickAction As CellClickAction
            Get
                Return If(_click, CellClickAction.Edit)
            End Get
            Set(value As CellClickAction)
                _click = value
            End Set
        End Property
    End Class

    Public Class UltraGridBand
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Friend Layout As UltraGridLayout

        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
            Columns = New ColumnsCollection(Me)
            SortedColumns = New SortedColumnsCollection(Me)
        End Sub

        Public ReadOnly Property Columns As ColumnsCollection
        Public ReadOnly Property SortedColumns As SortedColumnsCollection
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property MaxRows As Integer
        Public Property RowLayoutStyle As RowLayoutStyle
        Public Property SummaryFooterCaption As String
        Public Property ColHeadersVisible As Boolean = True
        Public Property AddButtonCaption As String
    End Class

    Public Class BandsCollection
        Private ReadOnly _layout As UltraGridLayout
        Friend ReadOnly Items As New List(Of UltraGridBand)

        Friend Sub New(layout As UltraGridLayout)
            _layout = layout
        End Sub

        ''' <summary>Band 0 always exists: a grid without a designer layout gets an empty one.</summary>
        Default Public ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                If index = 0 AndAlso Items.Count = 0 Then Add(New UltraGridBand("Band 0", -1))
                Return Items(index)
            End Get
        End Property

        Friend Sub Add(band As UltraGridBand)
            band.Layout = _layout
            Items.Add(band)
        End Sub
    End Class

    Public Class BandsSerializer
        Private ReadOnly _layout As UltraGridLayout
        Friend Sub New(layout As UltraGridLayout)
            _layout = layout
        End Sub
        Public Sub Add(band As UltraGridBand)
            _layout.Bands.Add(band)
        End Sub
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance = New Appearance
        Public Property BandLabelAppearance As Appearance = New Appearance
        Public Property PromptAppearance As Appearance = New Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property Hidden As Boolean
    End Class

    Public Class EmptyRowSettings
        Public Property ShowEmptyRows As Boolean
    End Class

    Public Class ValueListsCollection
        Private ReadOnly _lists As New List(Of ValueList)

        Default Public ReadOnly Property Item(key As String) As ValueList
            Get
                Dim vl = _lists.FirstOrDefault(Function(l) String.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase))
                If vl Is Nothing Then Throw New ArgumentException("Key not found: " & key, NameOf(key))
                Return vl
            End Get
        End Property
        Public Function Exists(key As String) As Boolean
            Return _lists.Any(Function(l) String.Equals(l.Key, key, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Function Add(key As String) As ValueList
            Dim vl As New ValueList With {.Key = key}
            _lists.Add(vl)
            Return vl
        End Function
    End Class

    Public Class UltraGridLayout
        Friend ReadOnly Grid As UltraGrid
        Private _fit As AutoFitStyle

        Friend Sub New(grid As UltraGrid)
            Me.Grid = grid
            Bands = New BandsCollection(Me)
            BandsSerializer = New BandsSerializer(Me)
        End Sub

        Public ReadOnly Property Bands As BandsCollection
        Public ReadOnly Property BandsSerializer As BandsSerializer
        Public ReadOnly Property ValueLists As New ValueListsCollection
        Public ReadOnly Property Override As New UltraGridOverride
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property EmptyRowSettings As New EmptyRowSettings
        Public Property Appearance As Appearance = New Appearance
        Public Property CaptionAppearance As Appearance = New Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property Scrollbars As Scrollbars
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        ''' <summary>
        ''' Stored but never read, like GroupByBox, so no group-by box appears and rows cannot be
        ''' grouped by dragging a header, unlike the OutlookGroupBy view in Infragistics.
        ''' </summary>
        Public Property ViewStyleBand As ViewStyleBand
        Public Property DefaultSelectedBackColor As Color
        Public Property DefaultSelectedForeColor As Color

        Public Property AutoFitStyle As AutoFitStyle
            Get
                Return _fit
            End Get
            Set(value As AutoFitStyle)
                _fit = value : Grid.SyncColumns()
            End Set
        End Property

        Public ReadOnly Property Rows As RowsCollection
            Get
                Return Grid.Rows
            End Get
        End Property

        Public ReadOnly Property UIElement As UIElement
            Get
                Return New UIElement(Grid, Nothing, Nothing)
            End Get
        End Property
    End Class

    Public Class RowScrollRegion
        Private ReadOnly _grid As UltraGrid
        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub
        Public Sub ScrollRowIntoView(row As UltraGridRow)
            _grid.ScrollIntoView(row)
        End Sub
    End Class
#End Region

#Region "Rows and cells"
    Public Class UltraGridCell
        Friend ReadOnly _row As UltraGridRow
        Friend ReadOnly _col As UltraGridColumn
        Friend _appearance, _activeAppearance As Appearance
        Private _hidden As Boolean

        Friend Sub New(row As UltraGridRow, col As UltraGridColumn)
            _row = row : _col = col
        End Sub

        Public ReadOnly Property Row As UltraGridRow
            Get
                Return _row
            End Get
        End Property
        Public ReadOnly Property Column As UltraGridColumn
            Get
                Return _col
            End Get
        End Property

        Public Property Value As Object
            Get
                Return _row.GetValue(_col)
            End Get
            Set(value As Object)
                _row.Grid.UpdateCell(Me, value, False)
            End Set
        End Property

        Public Sub SetValue(value As Object, storeInUndo As Boolean)
            ' storeInUndo is ignored and this stub keeps no undo history; in the Infragistics
            ' grid, true records the change so it can be undone.
            Me.Value = value
        End Sub

        ''' <summary>Shown text: the editor's text while editing, else the value-list text, the formatted value or the column's NullText.</summary>
        Public ReadOnly Property Text As String
            Get
                Dim v = _row.Grid.View
                If IsInEditMode Then Return CStr(v.CurrentCell.EditedFormattedValue)
                Dim val = Value
                If _col.ValueList IsNot Nothing Then
                    Dim it = _col.ValueList.ValueListItems.Find(val)
                    If it IsNot Nothing Then Return it.DisplayText
                End If
                If val Is Nothing OrElse TypeOf val Is DBNull Then Return If(_col.NullText, "")
                If Not String.IsNullOrEmpty(_col.Format) AndAlso TypeOf val Is IFormattable Then Return DirectCast(val, IFormattable).ToString(_col.Format, Nothing)
                If TypeOf val Is Date AndAlso CDate(val).TimeOfDay = TimeSpan.Zero Then Return CDate(val).ToShortDateString()
                Return val.ToString()
            End Get
        End Property

        Public ReadOnly Property OriginalValue As Object
            Get
                Return If(IsInEditMode, _row.Grid.EditOriginal, Value)
            End Get
        End Property

        Public ReadOnly Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then _appearance = New Appearance With {.Changed = AddressOf _row.Invalidate}
                Return _appearance
            End Get
        End Property
        Public ReadOnly Property ActiveAppearance As Appearance
            Get
                If _activeAppearance Is Nothing Then _activeAppearance = New Appearance With {.Changed = AddressOf _row.Invalidate}
                Return _activeAppearance
            End Get
        End Property

        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(value As Boolean)
                _hidden = value : _row.Invalidate()
            End Set
        End Property

        Public Property ToolTipText As String

        Public ReadOnly Property CanEnterEditMode As Boolean
            Get
                Return _col.CanEdit AndAlso Not _hidden
            End Get
        End Property

        Public ReadOnly Property IsInEditMode As Boolean
            Get
                Dim v = _row.Grid.View
                Return v.IsCurrentCellInEditMode AndAlso v.CurrentCell IsNot Nothing AndAlso
                    v.CurrentCell.RowIndex = _row.Index AndAlso v.Columns(v.CurrentCell.ColumnIndex).Tag Is _col
            End Get
        End Property

        Public Sub CancelUpdate()
            If IsInEditMode Then _row.Grid.View.CancelEdit() : _row.Grid.View.EndEdit()
        End Sub
    End Class

    Public Class CellsCollection
        Implements IEnumerable
        Private ReadOnly _row As UltraGridRow
        Friend Sub New(row As UltraGridRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraGridCell
            Get
                Return _row.Cell(_row.Grid.Band0.Columns(key))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _row.Grid.Band0.Columns.Items.Count
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _row.Grid.Band0.Columns.Items.Select(Function(c) _row.Cell(c)).GetEnumerator()
        End Function
    End Class

    Public Class UltraGridRow
        Friend ReadOnly Grid As UltraGrid
        Friend ListObject As Object
        Friend ListIndex As Integer
        Friend Removed, Initializing As Boolean
        Private _index As Integer
        Private _hidden As Boolean
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _cellMap As New Dictionary(Of UltraGridColumn, UltraGridCell)

        Friend Sub New(grid As UltraGrid)
            Me.Grid = grid
            Cells = New CellsCollection(Me)
        End Sub

        Public ReadOnly Property Cells As CellsCollection
        Public Property ToolTipText As String

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property
        Friend Sub SetIndex(i As Integer)
            _index = i
        End Sub

        Public ReadOnly Property IsDataRow As Boolean
            Get
                ' Fixed at True because this stub makes no group-by or other special rows; in
                ' Infragistics a group-by row returns False.
                Return True
            End Get
        End Property

        Public Property Hidden As Boolean
            Get
                Return _hidden
            End Get
            Set(value As Boolean)
                If _hidden = value Then Return
                _hidden = value
                Grid.ShowRow(Me, False)
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Grid.Selected.Rows.Items.Contains(Me)
            End Get
            Set(value As Boolean)
                Grid.SelectRow(Me, value)
            End Set
        End Property

        ''' <summary>Deletes the row's data item; with displayPrompt the user confirms first.</summary>
        Public Function Delete(displayPrompt As Boolean) As Boolean
            ' No BeforeRowsDeleted or AfterRowsDeleted event is raised here, unlike the
            ' Infragistics grid.
            If displayPrompt AndAlso MessageBox.Show("You have selected 1 row for deletion." & vbCrLf & "Choose Yes to delete the row or No to exit.",
                                                     "Delete Rows", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return False
            Dim drv = TryCast(ListObject, DataRowView)
            If drv IsNot Nothing Then
                drv.Delete()
            Else
                Grid.List.Remove(ListObject)
            End If
            Return True
        End Function

        Friend Function Cell(c As UltraGridColumn) As UltraGridCell
            Dim x As UltraGridCell = Nothing
            If Not _cellMap.TryGetValue(c, x) Then x = New UltraGridCell(Me, c) : _cellMap(c) = x
            Return x
        End Function
        Friend Function PeekCell(c As UltraGridColumn) As UltraGridCell
            Dim x As UltraGridCell = Nothing
            _cellMap.TryGetValue(c, x)
            Return x
        End Function

        Friend Function GetValue(c As UltraGridColumn) As Object
            If c.Prop IsNot Nothing AndAlso ListObject IsNot Nothing Then Return c.Prop.GetValue(ListObject)
            Dim v As Object = Nothing
            Return If(_values.TryGetValue(c.Key, v), v, c.DefaultCellValue)
        End Function

        ''' <summary>Writes a value: bound columns convert it to the data type and write the data item.</summary>
        Friend Sub Store(c As UltraGridColumn, v As Object)
            If c.Prop Is Nothing OrElse ListObject Is Nothing Then
                _values(c.Key) = v : Invalidate() : Return
            End If
            Dim t = If(Global.System.Nullable.GetUnderlyingType(c.Prop.PropertyType), c.Prop.PropertyType)
            Dim drv = TryCast(ListObject, DataRowView)
            If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso t IsNot GetType(String)) Then
                v = If(drv IsNot Nothing, DBNull.Value, Nothing)
            ElseIf t IsNot GetType(Object) AndAlso Not t.IsInstanceOfType(v) Then
                v = Convert.ChangeType(v, t)
            End If
            If drv IsNot Nothing Then drv.Row(c.Prop.Name) = v Else c.Prop.SetValue(ListObject, v)
            Invalidate()
        End Sub

        Friend Sub Invalidate()
            If Not Removed AndAlso _index < Grid.View.RowCount Then Grid.View.InvalidateRow(_index)
        End Sub
    End Class

    ''' <summary>Enumerates a snapshot of rows, so rows may change while being walked.</summary>
    Public Class RowEnumerator
        Implements IEnumerator
        Private ReadOnly _rows As UltraGridRow()
        Private _i As Integer = -1

        Friend Sub New(rows As IEnumerable(Of UltraGridRow))
            _rows = rows.ToArray()
        End Sub
        Public ReadOnly Property Current As UltraGridRow
            Get
                Return _rows(_i)
            End Get
        End Property
        Private ReadOnly Property CurrentObject As Object Implements IEnumerator.Current
            Get
                Return Current
            End Get
        End Property
        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            _i += 1
            Return _i < _rows.Length
        End Function
        Public Sub Reset() Implements IEnumerator.Reset
            _i = -1
        End Sub
    End Class

    Public Class RowsCollection
        Implements IEnumerable
        Friend Items As New List(Of UltraGridRow)

        Default Public ReadOnly Property Item(index As Integer) As UltraGridRow
            Get
                Return Items(index)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public ReadOnly Property VisibleRowCount As Integer
            Get
                Return Items.Where(Function(r) Not r.Hidden).Count()
            End Get
        End Property
        Public Function GetEnumerator() As RowEnumerator
            Return New RowEnumerator(Items)
        End Function
        Private Function GetEnumeratorObject() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class SelectedRowsCollection
        Implements IEnumerable
        Friend ReadOnly Items As New List(Of UltraGridRow)
        Private ReadOnly _grid As UltraGrid

        Friend Sub New(grid As UltraGrid)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Sub Clear()
            If Items.Count = 0 Then Return
            Items.Clear()
            _grid.SelectionChangedByCode()
        End Sub
        Public Function GetEnumerator() As RowEnumerator
            Return New RowEnumerator(Items)
        End Function
        Private Function GetEnumeratorObject() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Selected
        Friend Sub New(grid As UltraGrid)
            Rows = New SelectedRowsCollection(grid)
        End Sub
        Public ReadOnly Property Rows As SelectedRowsCollection
    End Class
#End Region

#Region "Event args"
    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public ReadOnly Property Layout As UltraGridLayout
        Friend Sub New(layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
    End Class

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow
        Friend Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell
        Friend Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    Public Class ClickCellEventArgs
        Inherits CellEventArgs
        Friend Sub New(cell As UltraGridCell)
            MyBase.New(cell)
        End Sub
    End Class

    Public Class DoubleClickCellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell
        Friend Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow
        Friend Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
    End Class

    Public Class DoubleClickRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow
        Friend Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
    End Class

    Public Class BandEventArgs
        Inherits EventArgs
        Public ReadOnly Property Band As UltraGridBand
        Friend Sub New(band As UltraGridBand)
            Me.Band = band
        End Sub
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
    End Class

    Public Class BeforeExitEditModeEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class BeforeCellUpdateEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property Cell As UltraGridCell
        Public ReadOnly Property NewValue As Object
        Friend Sub New(cell As UltraGridCell, newValue As Object)
            Me.Cell = cell : Me.NewValue = newValue
        End Sub
    End Class

    Public Class CellDataErrorEventArgs
        Inherits EventArgs
        Public Property RestoreOriginalValue As Boolean = True
        Public Property RaiseErrorEvent As Boolean = True
    End Class
#End Region

    ''' <summary>The grid control: a DataGridView child shows the rows of band 0.</summary>
    Public Class UltraGrid
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly View As GridView
        Private ReadOnly _layout As UltraGridLayout
        Private ReadOnly _rows As RowsCollection
        Private ReadOnly _selected As Selected
        Private ReadOnly _scroll As RowScrollRegion
        Private _source As Object
        Friend List As IList
        Private _bl As IBindingList
        Private _props As PropertyDescriptorCollection
        Private _byKey As New Dictionary(Of Object, UltraGridRow)
        Private _active, _dirtyRow As UltraGridRow
        Private _initializing, _rebuilding, _again, _viewPending, _posted, _viewHasHidden, _viewHasSel As Boolean
        Private _sync, _inView As Integer
        Private _storing As UltraGridRow
        Private _initPending As Boolean
        Private ReadOnly _updating As New HashSet(Of UltraGridCell)
        Private ReadOnly _hooked As New HashSet(Of Control)
        Friend EditOriginal As Object
        Friend SelBatch As Integer
        Private _selDirty As Boolean

        Public Event InitializeLayout(sender As Object, e As InitializeLayoutEventArgs)
        Public Event InitializeRow(sender As Object, e As InitializeRowEventArgs)
        Public Event ClickCellButton(sender As Object, e As CellEventArgs)
        Public Event ClickCell(sender As Object, e As ClickCellEventArgs)
        Public Event DoubleClickCell(sender As Object, e As DoubleClickCellEventArgs)
        Public Event DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs)
        Public Event BeforeRowActivate(sender As Object, e As RowEventArgs)
        Public Event AfterRowActivate(sender As Object, e As EventArgs)
        Public Event AfterRowUpdate(sender As Object, e As RowEventArgs)
        Public Event AfterSelectChange(sender As Object, e As AfterSelectChangeEventArgs)
        Public Event AfterSortChange(sender As Object, e As BandEventArgs)
        Public Event BeforeExitEditMode(sender As Object, e As BeforeExitEditModeEventArgs)
        Public Event AfterExitEditMode(sender As Object, e As EventArgs)
        Public Event BeforeCellUpdate(sender As Object, e As BeforeCellUpdateEventArgs)
        Public Event AfterCellUpdate(sender As Object, e As CellEventArgs)
        Public Event CellChange(sender As Object, e As CellEventArgs)
        Public Event CellDataError(sender As Object, e As CellDataErrorEventArgs)
        Public Event AfterCellListCloseUp(sender As Object, e As CellEventArgs)
        Public Event InitializePrint(sender As Object, e As CancelablePrintEventArgs)
        Public Event InitializePrintPreview(sender As Object, e As CancelablePrintPreviewEventArgs)

        Public Sub New()
            _layout = New UltraGridLayout(Me)
            _rows = New RowsCollection
            _selected = New Selected(Me)
            _scroll = New RowScrollRegion(Me)
            View = New GridView(Me) With {.Dock = DockStyle.Fill, .VirtualMode = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .AutoGenerateColumns = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .RowHeadersWidth = 22, .BackgroundColor = SystemColors.Window}
            Controls.Add(View)
            AddHandler View.CellValueNeeded, Sub(s, e) InView(Sub() OnValueNeeded(e))
            AddHandler View.CellValuePushed, Sub(s, e) InView(Sub() OnValuePushed(e))
            AddHandler View.CellFormatting, Sub(s, e) OnFormatting(e)
            AddHandler View.CellPainting, Sub(s, e) OnPainting(e)
            AddHandler View.CellToolTipTextNeeded, Sub(s, e) OnToolTip(e)
            AddHandler View.CurrentCellChanged, Sub(s, e) InView(AddressOf OnCurrentCellChanged)
            AddHandler View.SelectionChanged, Sub(s, e) InView(AddressOf OnViewSelectionChanged)
            AddHandler View.CellMouseClick, Sub(s, e) InView(Sub() OnCellMouseClick(e))
            AddHandler View.CellMouseDoubleClick, Sub(s, e) InView(Sub() OnCellMouseDoubleClick(e))
            AddHandler View.ColumnHeaderMouseClick, Sub(s, e) InView(Sub() OnHeaderClick(e))
            AddHandler View.CellBeginEdit, Sub(s, e) EditOriginal = CellAt(e.RowIndex, e.ColumnIndex)?.Value
            AddHandler View.CellValidating, Sub(s, e) InView(Sub() OnCellValidating(e))
            AddHandler View.CellEndEdit, Sub(s, e) InView(Sub() RaiseEvent AfterExitEditMode(Me, EventArgs.Empty))
            AddHandler View.DataError, Sub(s, e) InView(Sub() OnDataError(e))
            AddHandler View.CurrentCellDirtyStateChanged, Sub(s, e) InView(AddressOf OnDirty)
            AddHandler View.EditingControlShowing, Sub(s, e) HookEditor(e.Control)
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return _layout
            End Get
        End Property
        Public ReadOnly Property Rows As RowsCollection
            Get
                Return _rows
            End Get
        End Property
        Public ReadOnly Property Selected As Selected
            Get
                Return _selected
            End Get
        End Property
        Public ReadOnly Property ActiveRowScrollRegion As RowScrollRegion
            Get
                Return _scroll
            End Get
        End Property
        ''' <summary>
        ''' Kept but not read: Store writes each cell value to the data item at once. Infragistics
        ''' commits edits according to UpdateMode, and OnUpdate waits for an explicit Update call.
        ''' </summary>
        Public Property UpdateMode As UpdateMode

        Friend ReadOnly Property Band0 As UltraGridBand
            Get
                Return _layout.Bands(0)
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                If Not _initializing Then Bind()
            End Set
        End Property

        Public Sub DataBind()
            Bind()
        End Sub

        Public Property ActiveRow As UltraGridRow
            Get
                Return _active
            End Get
            Set(value As UltraGridRow)
                If value IsNot Nothing AndAlso (value.Grid IsNot Me OrElse value.Removed) Then Return
                Activate(value, True)
            End Set
        End Property

        Public ReadOnly Property ActiveCell As UltraGridCell
            Get
                If View.CurrentCell Is Nothing Then Return Nothing
                Return CellAt(View.CurrentCell.RowIndex, View.CurrentCell.ColumnIndex)
            End Get
        End Property

        Public Function PerformAction(action As UltraGridAction) As Boolean
            Return View.CurrentCell IsNot Nothing AndAlso View.BeginEdit(True)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            If _source IsNot Nothing Then Bind() Else SyncColumns()
        End Sub

#Region "Binding and rows"
        Private Sub Bind()
            If _bl IsNot Nothing Then RemoveHandler _bl.ListChanged, AddressOf OnListChanged
            List = ResolveList(_source)
            _bl = TryCast(List, IBindingList)
            If _bl IsNot Nothing Then AddHandler _bl.ListChanged, AddressOf OnListChanged
            _props = If(List Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(List))
            For Each r In _rows.Items
                r.Removed = True
            Next
            _rows.Items = New List(Of UltraGridRow) : _byKey.Clear() : _selected.Rows.Items.Clear()
            _active = Nothing : _dirtyRow = Nothing
            Dim band = Band0
            For Each c In band.Columns.Items
                c.Prop = Nothing
            Next
            If _props IsNot Nothing Then
                For Each pd As PropertyDescriptor In _props
                    If pd.PropertyType IsNot GetType(String) AndAlso pd.PropertyType IsNot GetType(Byte()) AndAlso
                        GetType(IEnumerable).IsAssignableFrom(pd.PropertyType) Then Continue For
                    Dim c = band.Columns.Find(pd.Name)
                    If c Is Nothing Then
                        c = New UltraGridColumn(pd.Name)
                        c.Header.VisiblePosition = band.Columns.Items.Count + 1000
                        band.Columns.Add(c)
                    End If
                    c.Prop = pd
                Next
            End If
            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(_layout))
            SyncColumns()
            Rebuild(True)
        End Sub

        Private Shared Function ResolveList(src As Object) As IList
            If src Is Nothing Then Return Nothing
            Dim ds = TryCast(src, DataSet)
            ' A DataSet gives only its first table here, and collection-typed properties are
            ' skipped in Bind; Infragistics also shows related lists as child bands.
            If ds IsNot Nothing Then Return If(ds.Tables.Count > 0, ds.Tables(0).DefaultView, Nothing)
            If TypeOf src Is IListSource Then Return DirectCast(src, IListSource).GetList()
            If TypeOf src Is IList Then Return DirectCast(src, IList)
            If TypeOf src Is IEnumerable Then Return New ArrayList(DirectCast(src, IEnumerable).Cast(Of Object)().ToArray())
            Return New ArrayList From {src}
        End Function

        Private Shared Function RowKey(item As Object) As Object
            Return If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item)
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    Dim r As UltraGridRow = Nothing
                    Dim k = If(e.NewIndex >= 0 AndAlso e.NewIndex < List.Count, RowKey(List(e.NewIndex)), Nothing)
                    If k IsNot Nothing AndAlso _byKey.TryGetValue(k, r) Then
                        r.ListObject = List(e.NewIndex)
                        If r Is _storing Then _initPending = True Else FireInitializeRow(r)
                        r.Invalidate()
                    Else
                        Rebuild(False)
                    End If
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    Bind()
                Case ListChangedType.Reset
                    Dim now = ListBindingHelper.GetListItemProperties(List)
                    Dim names = Function(p As PropertyDescriptorCollection) String.Join("|", p.Cast(Of PropertyDescriptor).Select(Function(d) d.Name))
                    If _props Is Nothing OrElse names(now) <> names(_props) Then Bind() Else Rebuild(True)
                Case Else
                    Rebuild(False)
            End Select
        End Sub

        ''' <summary>Re-reads the list into rows (keeping rows whose data item stays), raises InitializeRow for new rows
        ''' (or for all), then sorts and refreshes the view.</summary>
        Private Sub Rebuild(fireAll As Boolean)
            If _rebuilding Then _again = True : Return
            _rebuilding = True
            Try
                Do
                    _again = False
                    Dim rows As New List(Of UltraGridRow), map As New Dictionary(Of Object, UltraGridRow), fresh As New HashSet(Of UltraGridRow)
                    If List IsNot Nothing Then
                        For i = 0 To List.Count - 1
                            Dim item = List(i), k = RowKey(item), r As UltraGridRow = Nothing
                            If k Is Nothing OrElse map.ContainsKey(k) OrElse Not _byKey.TryGetValue(k, r) Then r = New UltraGridRow(Me) : fresh.Add(r)
                            r.ListObject = item : r.ListIndex = i : r.SetIndex(rows.Count)
                            rows.Add(r)
                            If k IsNot Nothing AndAlso Not map.ContainsKey(k) Then map(k) = r
                        Next
                    End If
                    For Each r In _rows.Items
                        r.Removed = True
                    Next
                    For Each r In rows
                        r.Removed = False
                    Next
                    _rows.Items = rows : _byKey = map
                    If _active IsNot Nothing AndAlso _active.Removed Then _active = Nothing
                    If _dirtyRow IsNot Nothing AndAlso _dirtyRow.Removed Then _dirtyRow = Nothing
                    _selected.Rows.Items.RemoveAll(Function(r) r.Removed)
                    For Each r In rows
                        If _again Then Exit For ' an InitializeRow handler changed the list: the rows are read again
                        If (fireAll OrElse fresh.Contains(r)) AndAlso Not r.Removed Then FireInitializeRow(r)
                    Next
                    fireAll = fireAll AndAlso _again
                Loop While _again
            Finally
                _rebuilding = False
            End Try
            SortAndShow()
        End Sub

        Private Sub FireInitializeRow(r As UltraGridRow)
            If r.Initializing Then Return
            r.Initializing = True
            Try
                RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(r))
            Finally
                r.Initializing = False
            End Try
        End Sub

        ''' <summary>Orders the rows by the sorted columns (else by list order) and shows them.</summary>
        Friend Sub SortAndShow()
            Dim keys = Band0.SortedColumns.Items.ToArray()
            Dim items = _rows.Items
            Dim unordered = Enumerable.Range(1, Math.Max(0, items.Count - 1)).Any(Function(i) items(i - 1).ListIndex > items(i).ListIndex)
            If keys.Length > 0 OrElse unordered Then
                items.Sort(Function(a, b)
                               For Each c In keys
                                   Dim x = CompareValues(a.GetValue(c), b.GetValue(c))
                                   If x <> 0 Then Return If(c.SortIndicator = SortIndicator.Descending, -x, x)
                               Next
                               Return a.ListIndex.CompareTo(b.ListIndex)
                           End Function)
            End If
            For i = 0 To items.Count - 1
                items(i).SetIndex(i)
            Next
            SyncView()
        End Sub

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim na = a Is Nothing OrElse TypeOf a Is DBNull, nb = b Is Nothing OrElse TypeOf b Is DBNull
            If na OrElse nb Then Return If(na, 0, 1) - If(nb, 0, 1)
            If TypeOf a Is String OrElse TypeOf b Is String Then Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is Boolean Then Return CDec(a).CompareTo(CDec(b))
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function

        ''' <summary>Sets a cell's value with BeforeCellUpdate / AfterCellUpdate; a cell already inside its own update
        ''' events is written without raising them again. Bad editor input raises CellDataError. The row's InitializeRow
        ''' that the new value brings follows AfterCellUpdate.</summary>
        Friend Sub UpdateCell(cell As UltraGridCell, v As Object, fromEditor As Boolean)
            If _updating.Contains(cell) Then cell.Row.Store(cell.Column, v) : Return
            _updating.Add(cell)
            Dim outer As Boolean = _storing Is Nothing
            If outer Then _storing = cell.Row : _initPending = False
            Try
                Dim b As New BeforeCellUpdateEventArgs(cell, v)
                RaiseEvent BeforeCellUpdate(Me, b)
                If b.Cancel Then Return
                Try
                    cell.Row.Store(cell.Column, v)
                Catch ex As Exception When fromEditor AndAlso (TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse
                                                             TypeOf ex Is OverflowException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is DataException)
                    Dim d As New CellDataErrorEventArgs
                    RaiseEvent CellDataError(Me, d)
                    If d.RaiseErrorEvent Then MessageBox.Show("Unable to update the data value: " & ex.Message, "Data Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    cell.Row.Invalidate()
                    Return
                End Try
                _dirtyRow = cell.Row
                RaiseEvent AfterCellUpdate(Me, New CellEventArgs(cell))
                If outer AndAlso _initPending AndAlso Not cell.Row.Removed Then
                    _storing = Nothing
                    FireInitializeRow(cell.Row)
                End If
            Finally
                _updating.Remove(cell)
                If outer Then _storing = Nothing : _initPending = False
            End Try
        End Sub
#End Region

#Region "Activation and selection"
        Private Sub Activate(row As UltraGridRow, moveView As Boolean)
            If row Is _active Then Return
            If row IsNot Nothing Then RaiseEvent BeforeRowActivate(Me, New RowEventArgs(row))
            _active = row
            If _dirtyRow IsNot Nothing AndAlso _dirtyRow IsNot row Then
                Dim d = _dirtyRow
                _dirtyRow = Nothing
                RaiseEvent AfterRowUpdate(Me, New RowEventArgs(d))
            End If
            If moveView Then SyncView() Else View.Invalidate()
            Dim bs = TryCast(_source, BindingSource)
            If row IsNot Nothing AndAlso bs IsNot Nothing AndAlso List Is bs AndAlso row.ListIndex < bs.Count Then bs.Position = row.ListIndex
            If row IsNot Nothing Then RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
        End Sub

        Friend Sub SelectRow(row As UltraGridRow, value As Boolean)
            Dim items = _selected.Rows.Items
            If value = items.Contains(row) OrElse (value AndAlso row.Removed) Then Return
            If value Then
                If View.MultiSelect Then items.Add(row) Else items.Clear() : items.Add(row)
            Else
                items.Remove(row)
            End If
            ShowRow(row, Not View.MultiSelect)
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub

        ''' <summary>Shows one row's hidden / selected state; anything more goes through SyncView.</summary>
        Friend Sub ShowRow(row As UltraGridRow, full As Boolean)
            If full OrElse row Is _active OrElse _inView > 0 OrElse _initializing OrElse row.Removed OrElse row.Index >= View.RowCount Then
                SyncView()
                Return
            End If
            _sync += 1
            Try
                View.Rows(row.Index).Visible = Not row.Hidden
                _viewHasHidden = _viewHasHidden OrElse row.Hidden
                If Not row.Hidden Then View.Rows(row.Index).Selected = row.Selected
                _viewHasSel = True
            Finally
                _sync -= 1
            End Try
        End Sub

        Friend Sub SelectionChangedByCode()
            SyncView()
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub

        Friend Sub ScrollIntoView(row As UltraGridRow)
            If row Is Nothing OrElse row.Removed OrElse row.Hidden OrElse Not View.IsHandleCreated OrElse row.Index >= View.RowCount Then Return
            If Not View.Rows(row.Index).Displayed Then View.FirstDisplayedScrollingRowIndex = row.Index
        End Sub
#End Region

#Region "View"
        ''' <summary>Runs a view event; view updates it causes wait until the view has finished its own work.</summary>
        Private Sub InView(a As Action)
            _inView += 1
            Try
                a()
            Finally
                _inView -= 1
                If _inView = 0 AndAlso _viewPending AndAlso Not _posted AndAlso IsHandleCreated Then
                    _posted = True
                    BeginInvoke(New MethodInvoker(Sub()
                                                      _posted = False
                                                      If Not _viewPending Then Return
                                                      _viewPending = False
                                                      SyncView()
                                                  End Sub))
                End If
            End Try
        End Sub

        Friend Function ColumnAt(index As Integer) As UltraGridColumn
            Return If(index >= 0 AndAlso index < View.Columns.Count, TryCast(View.Columns(index).Tag, UltraGridColumn), Nothing)
        End Function

        Private Function CellAt(rowIndex As Integer, colIndex As Integer) As UltraGridCell
            Dim c = ColumnAt(colIndex)
            If c Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= _rows.Count Then Return Nothing
            Return _rows(rowIndex).Cell(c)
        End Function

        Private Function ShownColumns() As IEnumerable(Of DataGridViewColumn)
            Return View.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex)
        End Function

        ''' <summary>Rebuilds the view's columns from band 0 (visible order, styles, widths, layout settings).</summary>
        Friend Sub SyncColumns()
            If _initializing Then Return
            _sync += 1
            Try
                If View.IsCurrentCellInEditMode Then View.CancelEdit()
                View.CurrentCell = Nothing
                View.Columns.Clear()
                Dim cols = Band0.Columns.Items
                For Each c In cols.OrderBy(Function(x) x.Header.VisiblePosition).ThenBy(Function(x) cols.IndexOf(x))
                    Dim dc As DataGridViewColumn
                    If c.Style = ColumnStyle.Button Then
                        dc = New DataGridViewButtonColumn
                    ElseIf c.Style = ColumnStyle.CheckBox OrElse (c.Style = 0 AndAlso c.ValueList Is Nothing AndAlso c.Prop IsNot Nothing AndAlso c.Prop.PropertyType Is GetType(Boolean)) Then
                        dc = New DataGridViewCheckBoxColumn
                    ElseIf c.ValueList IsNot Nothing Then
                        Dim cb As New DataGridViewComboBoxColumn With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton}
                        cb.Items.AddRange(c.ValueList.ValueListItems.Items.Select(Function(it) CObj(it.DisplayText)).ToArray())
                        dc = cb
                    Else
                        dc = New DataGridViewTextBoxColumn
                    End If
                    dc.Name = c.Key : dc.Tag = c : c.View = dc
                    View.Columns.Add(dc)
                    ApplyColumn(c)
                Next
                Dim ov = Band0.Override, lo = _layout.Override
                Dim sel = If(ov.RowSelectors <> DefaultableBoolean.Default, ov.RowSelectors, lo.RowSelectors)
                View.RowHeadersVisible = sel <> DefaultableBoolean.False
                View.ColumnHeadersVisible = Band0.ColHeadersVisible
                View.AllowUserToResizeColumns = lo.AllowColSizing <> AllowColSizing.None
                View.AllowUserToOrderColumns = lo.AllowColMoving = AllowColMoving.WithinBand
                View.MultiSelect = lo.SelectTypeRow <> SelectType.Single AndAlso ov.SelectTypeRow <> SelectType.Single
                View.ScrollBars = If(_layout.Scrollbars = Scrollbars.Vertical, ScrollBars.Vertical, If(_layout.Scrollbars = Scrollbars.Horizontal, ScrollBars.Horizontal, ScrollBars.Both))
                If _layout.AutoFitStyle = AutoFitStyle.ExtendLastColumn Then
                    Dim last = ShownColumns().LastOrDefault()
                    If last IsNot Nothing Then last.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End If
            Finally
                _sync -= 1
            End Try
            SyncView()
        End Sub

        Friend Sub ApplyColumn(c As UltraGridColumn)
            Dim dc = c.View
            If dc Is Nothing OrElse dc.DataGridView IsNot View Then Return
            dc.HeaderText = c.Header.Caption
            dc.MinimumWidth = Math.Max(2, c.MinWidth)
            If c.Width > 0 Then dc.Width = Math.Max(dc.MinimumWidth, c.Width)
            If _layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns Then
                dc.FillWeight = Math.Max(1, Math.Min(1000, If(c.Width > 0, c.Width, 100)))
                dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End If
            dc.Visible = Not c.Hidden
            dc.ReadOnly = Not c.CanEdit
            dc.SortMode = If(c.SortIndicator = SortIndicator.Disabled, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Programmatic)
            If Not TypeOf dc Is DataGridViewCheckBoxColumn Then dc.DefaultCellStyle.NullValue = c.NullText
            If Not String.IsNullOrEmpty(c.Format) Then dc.DefaultCellStyle.Format = c.Format
            dc.DefaultCellStyle.Alignment = Appearance.Align(c.CellAppearance.TextHAlign, dc.DefaultCellStyle.Alignment)
            dc.HeaderCell.Style.Alignment = Appearance.Align(c.Header.Appearance.TextHAlign, dc.HeaderCell.Style.Alignment)
        End Sub

        ''' <summary>Brings the view in step with the rows: count, hidden rows, sort glyphs, current row and selection.
        ''' While a view event runs the update waits for the message loop.</summary>
        Friend Sub SyncView()
            If _initializing Then Return
            If _inView > 0 Then
                _viewPending = True
                Return
            End If
            _sync += 1
            Try
                If View.Columns.Count = 0 Then Return
                If View.RowCount <> _rows.Count Then
                    If View.CurrentCell IsNot Nothing AndAlso View.CurrentCell.RowIndex >= _rows.Count Then
                        If View.IsCurrentCellInEditMode Then View.CancelEdit()
                        View.CurrentCell = Nothing
                    End If
                    View.RowCount = _rows.Count
                End If
                Dim want = If(_active Is Nothing OrElse _active.Hidden, -1, _active.Index)
                Dim cur = If(View.CurrentCell Is Nothing, -1, View.CurrentCell.RowIndex)
                Dim colIdx = If(View.CurrentCell Is Nothing, -1, View.CurrentCell.ColumnIndex)
                If cur >= 0 AndAlso cur <> want Then View.CurrentCell = Nothing
                Dim anyHidden = _rows.Items.Any(Function(r) r.Hidden)
                If anyHidden OrElse _viewHasHidden Then
                    For i = 0 To _rows.Count - 1
                        If View.Rows(i).Visible = _rows(i).Hidden Then View.Rows(i).Visible = Not _rows(i).Hidden
                    Next
                End If
                _viewHasHidden = anyHidden
                For Each dc As DataGridViewColumn In View.Columns
                    Dim c = DirectCast(dc.Tag, UltraGridColumn)
                    If dc.SortMode = DataGridViewColumnSortMode.Programmatic Then
                        dc.HeaderCell.SortGlyphDirection = If(c.SortIndicator = SortIndicator.Ascending, SortOrder.Ascending,
                                                           If(c.SortIndicator = SortIndicator.Descending, SortOrder.Descending, SortOrder.None))
                    End If
                Next
                If want >= 0 AndAlso View.CurrentCell Is Nothing Then
                    Dim col = If(colIdx >= 0 AndAlso View.Columns(colIdx).Visible, View.Columns(colIdx), ShownColumns().FirstOrDefault())
                    If col IsNot Nothing Then View.CurrentCell = View(col.Index, want)
                End If
                Dim sel = New HashSet(Of Integer)(_selected.Rows.Items.Where(Function(r) Not r.Hidden).Select(Function(r) r.Index))
                If sel.Count > 0 OrElse _viewHasSel Then
                    For Each vr In View.SelectedRows.Cast(Of DataGridViewRow).ToList()
                        If Not sel.Remove(vr.Index) Then vr.Selected = False
                    Next
                    For Each i In sel
                        View.Rows(i).Selected = True
                    Next
                    _viewHasSel = _selected.Rows.Count > 0
                End If
                View.Invalidate()
            Finally
                _sync -= 1
            End Try
        End Sub

        Private Sub OnValueNeeded(e As DataGridViewCellValueEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing OrElse cell.Hidden Then Return
            Dim v = cell.Value
            If TypeOf v Is DBNull Then v = Nothing
            If cell.Column.ValueList IsNot Nothing Then
                e.Value = cell.Column.ValueList.ValueListItems.Find(v)?.DisplayText
            ElseIf cell.Column.Style = ColumnStyle.Button Then
                e.Value = If(v, cell.Column.NullText)
            ElseIf TypeOf View.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = v IsNot Nothing AndAlso CBool(v)
            Else
                e.Value = v
            End If
        End Sub

        Private Sub OnValuePushed(e As DataGridViewCellValueEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing Then Return
            Dim v = e.Value
            If cell.Column.ValueList IsNot Nothing Then
                Dim it = cell.Column.ValueList.ValueListItems.Items.FirstOrDefault(Function(i) i.DisplayText = CStr(v))
                If it IsNot Nothing Then v = it.DataValue
            End If
            UpdateCell(cell, v, True)
        End Sub

        Private Sub OnFormatting(e As DataGridViewCellFormattingEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If c Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= _rows.Count Then Return
            Dim cell = _rows(e.RowIndex).PeekCell(c)
            If cell IsNot Nothing Then ApplyAppearance(e.CellStyle, cell._appearance)
            If _rows(e.RowIndex) Is _active Then
                ApplyAppearance(e.CellStyle, _layout.Override.ActiveRowAppearance)
                ApplyAppearance(e.CellStyle, Band0.Override.ActiveRowAppearance)
                If cell IsNot Nothing Then ApplyAppearance(e.CellStyle, cell._activeAppearance)
            End If
        End Sub

        Private Shared Sub ApplyAppearance(s As DataGridViewCellStyle, a As Appearance)
            If a Is Nothing Then Return
            If Not a.BackColor.IsEmpty Then s.BackColor = a.BackColor : s.SelectionBackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then s.ForeColor = a.ForeColor : s.SelectionForeColor = a.ForeColor
            s.Alignment = Appearance.Align(a.TextHAlign, s.Alignment)
        End Sub

        Private Sub OnPainting(e As DataGridViewCellPaintingEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing OrElse Not cell.Hidden Then Return
            e.PaintBackground(e.ClipBounds, False)
            e.Handled = True
        End Sub

        Private Sub OnToolTip(e As DataGridViewCellToolTipTextNeededEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell IsNot Nothing Then e.ToolTipText = If(cell.ToolTipText, cell.Row.ToolTipText)
        End Sub

        Private Sub OnCurrentCellChanged()
            If _sync > 0 OrElse View.CurrentCell Is Nothing Then Return
            Dim i = View.CurrentCell.RowIndex
            If i >= 0 AndAlso i < _rows.Count Then Activate(_rows(i), False)
        End Sub

        ''' <summary>The user's clicks and keys select rows; selection the view makes by itself is put back.</summary>
        Private Sub OnViewSelectionChanged()
            _viewHasSel = True
            If _sync > 0 Then Return
            If SelBatch > 0 Then _selDirty = True : Return
            If Not _selDirty Then
                _viewPending = True
                Return
            End If
            _selDirty = False
            Dim now = View.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index).Where(Function(i) i < _rows.Count).
                OrderBy(Function(i) i).Select(Function(i) _rows(i)).ToList()
            Dim items = _selected.Rows.Items
            If now.Count = items.Count AndAlso now.All(Function(r) items.Contains(r)) Then Return
            items.Clear() : items.AddRange(now)
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub

        Private Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing Then Return
            If cell.Column.Style = ColumnStyle.Button AndAlso e.Button = MouseButtons.Left Then
                If Not cell.Hidden Then AfterMouse(Sub() RaiseEvent ClickCellButton(Me, New CellEventArgs(cell)))
                Return
            End If
            AfterMouse(Sub()
                           RaiseEvent ClickCell(Me, New ClickCellEventArgs(cell))
                           If e.Button = MouseButtons.Left AndAlso cell.CanEnterEditMode AndAlso Not View.IsCurrentCellInEditMode AndAlso View.CurrentCell IsNot Nothing AndAlso
                               View.CurrentCell.RowIndex = cell.Row.Index AndAlso View.CurrentCell.ColumnIndex = e.ColumnIndex Then View.BeginEdit(True)
                       End Sub)
        End Sub

        Private Sub OnCellMouseDoubleClick(e As DataGridViewCellMouseEventArgs)
            Dim cell = CellAt(e.RowIndex, e.ColumnIndex)
            If cell Is Nothing Then Return
            AfterMouse(Sub()
                           RaiseEvent DoubleClickCell(Me, New DoubleClickCellEventArgs(cell))
                           RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs(cell.Row))
                       End Sub)
        End Sub

        ''' <summary>The view raises its cell clicks inside its own mouse handling, before the grid's MouseClick and while it
        ''' still holds the mouse. The grid's click events follow once that is done: their handlers see MouseClick first,
        ''' and a dialog they show runs outside the view's mouse handling.</summary>
        Private Sub AfterMouse(raise As Action)
            If IsHandleCreated Then BeginInvoke(raise) Else raise()
        End Sub

        Private Sub OnHeaderClick(e As DataGridViewCellMouseEventArgs)
            Dim c = ColumnAt(e.ColumnIndex)
            If e.Button <> MouseButtons.Left OrElse c Is Nothing OrElse c.SortIndicator = SortIndicator.Disabled Then Return
            Dim band = c.Band
            Dim desc = c.SortIndicator = SortIndicator.Ascending
            If (ModifierKeys And Keys.Control) = 0 OrElse _layout.Override.HeaderClickAction = HeaderClickAction.SortSingle Then band.SortedColumns.ClearIndicators()
            c.SortIndicatorValue = If(desc, SortIndicator.Descending, SortIndicator.Ascending)
            band.SortedColumns.Track(c)
            SortAndShow()
            RaiseEvent AfterSortChange(Me, New BandEventArgs(band))
        End Sub

        Private Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            If Not View.IsCurrentCellInEditMode Then Return
            Dim a As New BeforeExitEditModeEventArgs
            RaiseEvent BeforeExitEditMode(Me, a)
            e.Cancel = a.Cancel
        End Sub

        Private Sub OnDataError(e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If Not View.IsCurrentCellInEditMode Then Return
            Dim d As New CellDataErrorEventArgs
            RaiseEvent CellDataError(Me, d)
            If d.RaiseErrorEvent Then MessageBox.Show("Unable to update the data value: " & e.Exception?.Message, "Data Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If d.RestoreOriginalValue Then View.CancelEdit()
            e.Cancel = Not d.RestoreOriginalValue
        End Sub

        Private Sub OnDirty()
            Dim cell = ActiveCell
            If cell IsNot Nothing AndAlso TypeOf View.CurrentCell Is DataGridViewCheckBoxCell Then RaiseEvent CellChange(Me, New CellEventArgs(cell))
        End Sub

        ''' <summary>Editors report typing (CellChange), list close-up and keys to the grid's handlers.</summary>
        Private Sub HookEditor(ed As Control)
            If Not _hooked.Add(ed) Then Return
            AddHandler ed.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler ed.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler ed.TextChanged, Sub(s, e)
                                           Dim cell = ActiveCell
                                           If cell IsNot Nothing AndAlso cell.IsInEditMode Then RaiseEvent CellChange(Me, New CellEventArgs(cell))
                                       End Sub
            Dim cb = TryCast(ed, ComboBox)
            If cb IsNot Nothing Then
                AddHandler cb.DropDownClosed, Sub(s, e)
                                                  Dim cell = ActiveCell
                                                  If cell IsNot Nothing Then RaiseEvent AfterCellListCloseUp(Me, New CellEventArgs(cell))
                                              End Sub
            End If
        End Sub

        ''' <summary>A click or key changes the view's selection in steps; the grid reports the result once.</summary>
        Friend Sub EndSelBatch()
            SelBatch -= 1
            If SelBatch = 0 AndAlso _selDirty Then InView(AddressOf OnViewSelectionChanged)
        End Sub

        Friend Sub KeyDownFromView(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
        Friend Sub KeyPressFromView(e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub
        Friend Sub MouseFromView(e As EventArgs, kind As Integer)
            Select Case kind
                Case 0 : OnMouseDown(DirectCast(e, MouseEventArgs))
                Case 1 : OnMouseUp(DirectCast(e, MouseEventArgs))
                Case 2 : OnMouseClick(DirectCast(e, MouseEventArgs))
                Case 3 : OnClick(e)
                Case 4 : OnDoubleClick(e)
            End Select
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            View.Focus()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim context = View.BindingContext ' creates the form's binding context now, not in the middle of an edit
            _viewPending = False
            SyncView()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _bl IsNot Nothing Then RemoveHandler _bl.ListChanged, AddressOf OnListChanged : _bl = Nothing
            MyBase.Dispose(disposing)
        End Sub
#End Region

#Region "Printing"
        Friend Sub RaiseInitializePrint(e As CancelablePrintEventArgs)
            RaiseEvent InitializePrint(Me, e)
        End Sub

        ''' <summary>Shows the grid's rows in a print preview after InitializePrintPreview.</summary>
        Public Sub PrintPreview()
            Using doc As New UltraGridPrintDocument With {.Grid = Me, .DocumentName = Text}
                Dim a As New CancelablePrintPreviewEventArgs(doc)
                RaiseEvent InitializePrintPreview(Me, a)
                If a.Cancel Then Return
                doc.Prepared = a.DefaultLogicalPageLayoutInfo
                Using dlg As New PrintPreviewDialog With {.Document = doc, .Width = 900, .Height = 700}
                    dlg.ShowDialog(FindForm())
                End Using
            End Using
        End Sub
#End Region
    End Class

    ''' <summary>The DataGridView inside an UltraGrid: keys and mouse reach the grid's own events first.</summary>
    Friend Class GridView
        Inherits DataGridView
        Private ReadOnly _owner As UltraGrid

        Friend Sub New(owner As UltraGrid)
            _owner = owner
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            _owner.KeyDownFromView(e)
            If e.KeyCode = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then e.Handled = True
            If e.Handled Then Return
            _owner.SelBatch += 1
            Try
                MyBase.OnKeyDown(e)
            Finally
                _owner.EndSelBatch()
            End Try
        End Sub
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then
                _owner.KeyDownFromView(New KeyEventArgs(keyData))
                Return True
            End If
            _owner.SelBatch += 1
            Try
                Return MyBase.ProcessDialogKey(keyData)
            Finally
                _owner.EndSelBatch()
            End Try
        End Function
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            _owner.KeyPressFromView(e)
            If Not e.Handled Then MyBase.OnKeyPress(e)
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _owner.MouseFromView(e, 0)
            _owner.SelBatch += 1
            Try
                MyBase.OnMouseDown(e)
            Finally
                _owner.EndSelBatch()
            End Try
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _owner.SelBatch += 1
            Try
                MyBase.OnMouseUp(e)
            Finally
                _owner.EndSelBatch()
            End Try
            _owner.MouseFromView(e, 1)
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            _owner.SelBatch += 1
            Try
                MyBase.OnMouseMove(e)
            Finally
                _owner.EndSelBatch()
            End Try
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            _owner.MouseFromView(e, 2)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _owner.MouseFromView(e, 3)
        End Sub
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            _owner.MouseFromView(e, 4)
        End Sub
    End Class
End Namespace

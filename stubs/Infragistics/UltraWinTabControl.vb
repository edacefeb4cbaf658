' Stand-in for the Infragistics UltraWinTabControl (Infragistics.Win.UltraWinTabControl): an UltraTabControl on the
' WinForms TabControl whose UltraTabs show their designer pages; tabs can be hidden, disabled, selected and carry an
' image. Written from the programs' calls only.
Imports System.ComponentModel
Imports System.Drawing
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabs

Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>
    ''' Imitates the Infragistics tab control on top of the WinForms TabControl, with each UltraTab
    ''' paired to its designer page. Pages the designer adds are held back until their tab is added.
    ''' A visible tab's page is then inserted among the shown tabs in collection order, and a hidden
    ''' tab's page is removed. A tab's appearance image goes into a shared ImageList that the page's
    ''' ImageIndex points at.
    ''' </summary>
    Public Enum UltraTabControlStyle
        Flat
        Excel
        VisualStudio2005
        VisualStudio
    End Enum

    ''' <summary>A tab's page; the designer adds it to the tab control, which shows it once its tab is added.</summary>
    Public Class UltraTabPageControl
        Inherits TabPage
        Friend Tab As UltraTab
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits UltraTabPageControl
    End Class

    Public Class UltraTab
        Inherits Infragistics.Shared.KeyedSubObjectBase
        Friend Owner As UltraTabControl
        Private _page As UltraTabPageControl
        Private _text As String = ""
        Private _appearance As Appearance
        Private _visible As Boolean = True

        Public Property TabPage As UltraTabPageControl
            Get
                Return _page
            End Get
            Set(value As UltraTabPageControl)
                _page = value
                If value IsNot Nothing Then value.Tab = Me : value.Text = _text
            End Set
        End Property
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If _page IsNot Nothing Then _page.Text = value
            End Set
        End Property
        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance
                Return _appearance
            End Get
            Set(value As Appearance)
                _appearance = value
                If value IsNot Nothing Then value.Changed = Sub() Owner?.ShowImage(Me)
                Owner?.ShowImage(Me)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _page Is Nothing OrElse _page.Enabled
            End Get
            Set(value As Boolean)
                If _page IsNot Nothing Then _page.Enabled = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Owner?.Place(Me)
            End Set
        End Property
        Public WriteOnly Property Active As Boolean
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Tabs.Items.IndexOf(Me))
            End Get
        End Property
    End Class

    Public Class UltraTabsCollection
        Private ReadOnly _owner As UltraTabControl
        Friend ReadOnly Items As New List(Of UltraTab)

        Friend Sub New(owner As UltraTabControl)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(key As String) As UltraTab
            Get
                Dim t = Items.FirstOrDefault(Function(x) String.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase))
                If t Is Nothing Then Throw New ArgumentException("Key not found: " & key, NameOf(key))
                Return t
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As UltraTab
            Get
                Return Items(index)
            End Get
        End Property

        Public Sub AddRange(tabs As UltraTab())
            For Each t In tabs
                t.Owner = _owner
                Items.Add(t)
                _owner.Place(t)
                _owner.ShowImage(t)
            Next
        End Sub
    End Class

    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _initializing, _placing As Boolean
        Private ReadOnly _pages As New List(Of UltraTabPageControl)

        Public Event SelectedTabChanged As EventHandler

        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
        Public ReadOnly Property TabHeaderAreaAppearance As New Appearance
        Public Shadows Property Appearance As Appearance = New Appearance
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        ''' <summary>
        ''' In this stub, Style, TabOrientation, UseHotTracking, UseOsThemes, MaxVisibleTabRows and
        ''' TabsPerRow are only stored and change nothing on screen. The Infragistics control uses
        ''' them when it draws its tabs.
        ''' </summary>
        Public Property Style As UltraTabControlStyle
        Public Property TabOrientation As TabOrientation
        Public Property UseHotTracking As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Property MaxVisibleTabRows As Integer
        Public Property TabsPerRow As Integer
        Private _layoutStyle As TabLayoutStyle
        Public Property TabLayoutStyle As TabLayoutStyle
            Get
                Return _layoutStyle
            End Get
            Set(value As TabLayoutStyle)
                _layoutStyle = value : Multiline = value = TabLayoutStyle.MultiRowTabsPerRow
            End Set
        End Property

        Public Shadows Property SelectedTab As UltraTab
            Get
                Return TryCast(MyBase.SelectedTab, UltraTabPageControl)?.Tab
            End Get
            Set(value As UltraTab)
                If value?.TabPage IsNot Nothing AndAlso TabPages.Contains(value.TabPage) Then MyBase.SelectedTab = value.TabPage
            End Set
        End Property

        ''' <summary>Shows a visible tab's page at its place among the visible tabs, or takes a hidden one out.</summary>
        Friend Sub Place(t As UltraTab)
            Dim page = t.TabPage
            If page Is Nothing Then Return
            _placing = True
            Try
                If Not t.Visible Then
                    TabPages.Remove(page)
                ElseIf Not TabPages.Contains(page) Then
                    Dim pos = Tabs.Items.TakeWhile(Function(x) x IsNot t).Count(Function(x) x.TabPage IsNot Nothing AndAlso TabPages.Contains(x.TabPage))
                    TabPages.Insert(pos, page)
                End If
            Finally
                _placing = False
            End Try
        End Sub

        Friend Sub ShowImage(t As UltraTab)
            Dim img = TryCast(t.Appearance.Image, Image)
            If t.TabPage Is Nothing Then Return
            If img Is Nothing Then t.TabPage.ImageIndex = -1 : Return
            If ImageList Is Nothing Then ImageList = New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
            ImageList.Images.Add(img)
            t.TabPage.ImageIndex = ImageList.Images.Count - 1
        End Sub

        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New PageCollection(Me)
        End Function

        ''' <summary>Pages the designer adds wait until their tab places them.</summary>
        Private Class PageCollection
            Inherits TabControl.ControlCollection
            Private ReadOnly _o As UltraTabControl
            Public Sub New(owner As UltraTabControl)
                MyBase.New(owner)
                _o = owner
            End Sub
            Public Overrides Sub Add(value As Control)
                Dim p = TryCast(value, UltraTabPageControl)
                If p IsNot Nothing AndAlso Not _o._placing Then
                    If Not _o._pages.Contains(p) Then _o._pages.Add(p)
                    If p.Tab IsNot Nothing AndAlso p.Tab.Owner Is _o Then _o.Place(p.Tab)
                    Return
                End If
                MyBase.Add(value)
            End Sub
        End Class

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not _initializing Then RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each p In _pages.Where(Function(x) x.Parent Is Nothing).ToArray()
                    p.Dispose()
                Next
                SharedControlsPage?.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

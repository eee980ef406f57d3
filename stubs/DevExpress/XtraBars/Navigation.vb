' Stand-in for DevExpress.XtraBars.Navigation (DevExpress WinForms suite): TabPane (page headers in a row on top) and
' NavigationPane (page buttons in a column on the left), each showing one of its pages at a time.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Navigation

    Public Delegate Sub SelectedPageChangedEventHandler(sender As Object, e As SelectedPageChangedEventArgs)

    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage
            Me.Page = page
        End Sub

        Public ReadOnly Property OldPage As NavigationPageBase
        Public ReadOnly Property Page As NavigationPageBase
    End Class

    ''' <summary>A page of a TabPane or NavigationPane: a panel holding the page's controls.</summary>
    Public Class NavigationPageBase
        Inherits Panel

        Private _caption As String = ""
        Private _pageText As String = ""
        Private _pageVisible As Boolean = True

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property Image As Image

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        ''' <summary>The header's text; the Caption when empty.</summary>
        Public Property PageText As String
            Get
                Return _pageText
            End Get
            Set(value As String)
                _pageText = If(value, "")
                Changed()
            End Set
        End Property

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                Changed()
            End Set
        End Property

        Friend ReadOnly Property HeaderText As String
            Get
                If _pageText <> "" Then Return _pageText
                If _caption <> "" Then Return _caption
                Return Text
            End Get
        End Property

        Friend Property Host As NavigationPageHost

        Private Sub Changed()
            If Host IsNot Nothing Then Host.PagesChanged()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Not Appearance.BackColor.IsEmpty Then
                Using b As New SolidBrush(Appearance.BackColor)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            Else
                MyBase.OnPaintBackground(e)
            End If
        End Sub
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)

        Private ReadOnly _owner As NavigationPageHost

        Friend Sub New(owner As NavigationPageHost)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(p)
        End Sub
    End Class

    ''' <summary>The page switching shared by TabPane and NavigationPane.</summary>
    Public MustInherit Class NavigationPageHost
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Strip As New DevExpress.XtraTab.TabHeaderStrip
        Private ReadOnly _pages As NavigationPageCollection
        Private _selected As NavigationPageBase
        Private _pending As NavigationPageBase
        Private _initializing As Boolean

        ''' <summary>
        ''' This stub raises only SelectedPageChanged and SelectedPageIndexChanged, after the
        ''' switch, so a handler cannot cancel a selection; DevExpress also raises a cancelable
        ''' SelectedPageChanging before the page changes.
        ''' </summary>
        Public Event SelectedPageChanged As SelectedPageChangedEventHandler
        Public Event SelectedPageIndexChanged As EventHandler

        Protected Sub New(vertical As Boolean)
            _pages = New NavigationPageCollection(Me)
            Strip.Vertical = vertical
            Controls.Add(Strip)
            ' A header click here switches pages at once with nothing to veto it, unlike
            ' DevExpress, where a SelectedPageChanging handler can set Cancel and keep the old
            ' page.
            AddHandler Strip.HeaderClick, Sub(i) SelectPage(TryCast(Strip.Headers(i).Tag, NavigationPageBase), True)
            Size = New Size(400, 300)
        End Sub

        Public ReadOnly Property Pages As NavigationPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property RegularSize As Size

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value IsNot Nothing AndAlso Not _pages.Contains(value) Then
                    _pending = value
                    Return
                End If
                SelectPage(value, Not _initializing)
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, _pages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedPage = _pages(value)
            End Set
        End Property

        Private Sub SelectPage(page As NavigationPageBase, raise As Boolean)
            If page Is _selected Then Return
            Dim old = _selected
            _selected = page
            For Each p In _pages
                p.Visible = p Is page
            Next
            PagesChanged()
            If raise Then
                RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(old, page))
                RaiseEvent SelectedPageIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Friend Sub PageAdded(p As NavigationPageBase)
            p.Host = Me
            If p.Parent IsNot Me Then Controls.Add(p)
            p.Visible = False
            If p Is _pending OrElse _selected Is Nothing Then
                _pending = Nothing
                SelectPage(p, False)
            End If
            PagesChanged()
        End Sub

        Friend Sub PageRemoved(p As NavigationPageBase)
            p.Host = Nothing
            If p.Parent Is Me Then Controls.Remove(p)
            If p Is _selected Then
                _selected = Nothing
                Dim nextPage = _pages.FirstOrDefault(Function(x) x.PageVisible)
                If nextPage IsNot Nothing Then SelectPage(nextPage, Not _initializing)
            End If
            PagesChanged()
        End Sub

        Friend Sub PagesChanged()
            If _selected IsNot Nothing AndAlso Not _selected.PageVisible Then
                Dim nextPage = _pages.FirstOrDefault(Function(x) x.PageVisible AndAlso x IsNot _selected)
                If nextPage IsNot Nothing Then
                    SelectPage(nextPage, Not _initializing)
                    Return
                End If
            End If
            Dim headers As New List(Of DevExpress.XtraTab.TabHeaderStrip.Header)
            Dim sel = -1
            For Each p In _pages
                If Not p.PageVisible Then Continue For
                If p Is _selected Then sel = headers.Count
                headers.Add(New DevExpress.XtraTab.TabHeaderStrip.Header With {.Text = p.HeaderText, .Image = p.Image, .Tag = p})
            Next
            Strip.SetHeaders(headers, sel)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim client As Rectangle
            If Strip.Vertical Then
                Strip.SetBounds(0, 0, Strip.VerticalHeaderWidth, Height)
                client = New Rectangle(Strip.VerticalHeaderWidth, 0, Math.Max(0, Width - Strip.VerticalHeaderWidth), Height)
            Else
                Strip.SetBounds(0, 0, Width, Strip.HeaderHeight)
                client = New Rectangle(0, Strip.HeaderHeight, Width, Math.Max(0, Height - Strip.HeaderHeight))
            End If
            For Each p In _pages
                p.Bounds = client
            Next
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Not Appearance.BackColor.IsEmpty Then
                Using b As New SolidBrush(Appearance.BackColor)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            Else
                MyBase.OnPaintBackground(e)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            PagesChanged()
        End Sub
    End Class

    ''' <summary>Pages with tab headers in a row on top.</summary>
    Public Class TabPane
        Inherits NavigationPageHost

        Public Sub New()
            MyBase.New(False)
        End Sub
    End Class

    ''' <summary>Pages with their buttons in a column on the left.</summary>
    Public Class NavigationPane
        Inherits NavigationPageHost

        Public Sub New()
            MyBase.New(True)
        End Sub
    End Class
End Namespace

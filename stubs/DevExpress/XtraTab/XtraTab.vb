' Stand-in for DevExpress.XtraTab (DevExpress WinForms suite): XtraTabControl and its XtraTabPages, a tab control
' that shows one page at a time under a row of headers.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraTab

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    ''' <summary>Appearance of a page's header and client area (kept, the header is drawn plainly).</summary>
    Public Class PageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property PageClient As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>A page of an XtraTabControl: a panel that holds the page's controls.</summary>
    Public Class XtraTabPage
        Inherits Panel

        Private _pageVisible As Boolean = True
        Private _pageEnabled As Boolean = True

        Public ReadOnly Property Appearance As New PageAppearance

        Public ReadOnly Property TabControl As XtraTabControl
            Get
                Return TryCast(Parent, XtraTabControl)
            End Get
        End Property

        ''' <summary>False removes the page's header (and leaves the page if it was shown).</summary>
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If TabControl IsNot Nothing Then TabControl.PagesChanged()
            End Set
        End Property

        ''' <summary>False greys the page's header out; a click on it then does nothing.</summary>
        Public Property PageEnabled As Boolean
            Get
                Return _pageEnabled
            End Get
            Set(value As Boolean)
                If _pageEnabled = value Then Return
                _pageEnabled = value
                Enabled = value
                If TabControl IsNot Nothing Then TabControl.PagesChanged()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If TabControl IsNot Nothing Then TabControl.PagesChanged()
        End Sub
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(p)
        End Sub

        Protected Overrides Sub ClearItems()
            Dim old = Me.ToList()
            MyBase.ClearItems()
            For Each p In old
                _owner.PageRemoved(p)
            Next
        End Sub
    End Class

    ''' <summary>A tab control: a row of headers over the selected page.</summary>
    Public Class XtraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _strip As New TabHeaderStrip
        Private ReadOnly _pages As XtraTabPageCollection
        Private _selected As XtraTabPage
        Private _pendingSelected As XtraTabPage
        Private _initializing As Boolean

        ''' <summary>
        ''' Only this after-the-fact event exists in this stub. DevExpress's control also raises
        ''' SelectedPageChanging beforehand, and a handler there can cancel the switch.
        ''' </summary>
        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public Sub New()
            _pages = New XtraTabPageCollection(Me)
            Controls.Add(_strip)
            ' Only header clicks are handled here, and the strip's close buttons stay off.
            ' DevExpress's control can show page close buttons and raise CloseButtonClick for
            ' them.
            AddHandler _strip.HeaderClick, AddressOf OnHeaderClick
            Size = New Size(300, 300)
        End Sub

        Public ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return _selected
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not _pages.Contains(value) Then
                    ' The designer picks the page before it adds the pages.
                    _pendingSelected = value
                    Return
                End If
                SelectPage(value, Not _initializing)
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, _pages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedTabPage = _pages(value)
            End Set
        End Property

        Private Sub SelectPage(page As XtraTabPage, raise As Boolean)
            If page Is _selected Then Return
            Dim prev = _selected
            _selected = page
            For Each p In _pages
                p.Visible = p Is page
            Next
            PagesChanged()
            If raise Then OnSelectedPageChanged(New TabPageChangedEventArgs(prev, page))
        End Sub

        Protected Overridable Sub OnSelectedPageChanged(e As TabPageChangedEventArgs)
            RaiseEvent SelectedPageChanged(Me, e)
        End Sub

        Private Sub OnHeaderClick(index As Integer)
            Dim p = TryCast(_strip.Headers(index).Tag, XtraTabPage)
            If p IsNot Nothing AndAlso p.PageEnabled Then SelectPage(p, True)
        End Sub

        Friend Sub PageAdded(p As XtraTabPage)
            If p.Parent IsNot Me Then Controls.Add(p)
            p.Visible = False
            If p Is _pendingSelected OrElse _selected Is Nothing Then
                _pendingSelected = Nothing
                SelectPage(p, False)
            End If
            PagesChanged()
        End Sub

        Friend Sub PageRemoved(p As XtraTabPage)
            If p.Parent Is Me Then Controls.Remove(p)
            If p Is _selected Then
                _selected = Nothing
                Dim nextPage = _pages.FirstOrDefault(Function(x) x.PageVisible)
                If nextPage IsNot Nothing Then SelectPage(nextPage, Not _initializing)
            End If
            PagesChanged()
        End Sub

        ''' <summary>Redraws the headers after a page was added, removed, renamed, hidden or disabled.</summary>
        Friend Sub PagesChanged()
            If _selected IsNot Nothing AndAlso Not _selected.PageVisible Then
                Dim nextPage = _pages.FirstOrDefault(Function(x) x.PageVisible AndAlso x IsNot _selected)
                If nextPage IsNot Nothing Then
                    SelectPage(nextPage, Not _initializing)
                    Return
                End If
            End If
            Dim headers As New List(Of TabHeaderStrip.Header)
            Dim sel = -1
            For Each p In _pages
                If Not p.PageVisible Then Continue For
                If p Is _selected Then sel = headers.Count
                headers.Add(New TabHeaderStrip.Header With {.Text = p.Text, .Enabled = p.PageEnabled, .Tag = p})
            Next
            _strip.SetHeaders(headers, sel)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            ' The header row always sits along the top in this stub, whatever the settings.
            ' DevExpress's control can also put it at the bottom, left or right through
            ' HeaderLocation.
            _strip.SetBounds(0, 0, Width, _strip.HeaderHeight)
            Dim client = New Rectangle(0, _strip.HeaderHeight, Width, Math.Max(0, Height - _strip.HeaderHeight))
            For Each p In _pages
                p.Bounds = client
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            PagesChanged()
        End Sub
    End Class
End Namespace

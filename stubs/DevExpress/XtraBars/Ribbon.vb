' Stand-in for DevExpress.XtraBars.Ribbon (DevExpress WinForms suite): RibbonForm and RibbonControl with its pages,
' page categories and page groups. The ribbon shows a row of page tabs and, under it, the selected page's groups,
' each a tool strip of its item links with the group's caption under it; a click on an item raises its ItemClick.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        MacOffice
        TabletOffice
        OfficeUniversal
        Office2019
    End Enum

    Public Class RibbonOptionsTouch
        Public Property ShowTouchUISelectorInQAT As Boolean
        Public Property TouchUI As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>A form whose top is a RibbonControl.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private _ribbon As RibbonControl

        ''' <summary>
        ''' Only stored; nothing in this stub reads AllowFormGlass, so the form's frame is the same
        ''' for every value.
        ''' </summary>
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
                If value IsNot Nothing AndAlso value.Parent Is Nothing Then Controls.Add(value)
            End Set
        End Property
    End Class

    ''' <summary>The item that minimizes or expands the ribbon.</summary>
    Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem

        Friend Overrides Sub OnClick(link As BarItemLink)
            If Ribbon IsNot Nothing Then Ribbon.Minimized = Not Ribbon.Minimized
            MyBase.OnClick(link)
        End Sub
    End Class

    Public Class RibbonBarItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _owner As RibbonControl

        Friend Sub New(owner As RibbonControl)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            item.Ribbon = _owner
        End Sub
    End Class

    Public Class RibbonPageGroupItemLinkCollection
        Inherits BarItemLinkCollection
    End Class

    ''' <summary>A group of item links on a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Private ReadOnly _links As New RibbonPageGroupItemLinkCollection

        Public Sub New()
            AddHandler _links.Changed, Sub() Changed()
        End Sub

        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Glyph As Image
        Public ReadOnly Property ImageUri As New DevExpress.Utils.DxImageUri
        ''' <summary>
        ''' Only stored: RibbonGroupPanel draws the caption text alone. In DevExpress a true value
        ''' puts a small caption button in the group's caption.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public Property Page As RibbonPage

        Public ReadOnly Property ItemLinks As RibbonPageGroupItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If Page IsNot Nothing Then Page.Changed()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)

        Private ReadOnly _owner As RibbonPage

        Friend Sub New(owner As RibbonPage)
            _owner = owner
        End Sub

        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPageGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Text = text)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            item.Page = _owner
            _owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Changed()
        End Sub
    End Class

    ''' <summary>A page (tab) of the ribbon.</summary>
    Public Class RibbonPage
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True
        Private ReadOnly _groups As RibbonPageGroupCollection

        Public Sub New()
            _groups = New RibbonPageGroupCollection(Me)
        End Sub

        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' Image and ImageAlign are only stored. RefreshView builds each tab header from the page's
        ''' Text alone, so no page image appears in this stub's tabs.
        ''' </summary>
        Public Property Image As Image
        Public Property ImageAlign As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
        Public ReadOnly Property ImageUri As New DevExpress.Utils.DxImageUri
        Public Property Category As RibbonPageCategory
        Friend Property OwnerRibbon As RibbonControl

        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property Ribbon As RibbonControl
            Get
                If OwnerRibbon IsNot Nothing Then Return OwnerRibbon
                If Category IsNot Nothing Then Return Category.Ribbon
                Return Nothing
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Ribbon IsNot Nothing Then Ribbon.PagesChanged(Me)
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)

        Private ReadOnly _ribbon As RibbonControl
        Private ReadOnly _category As RibbonPageCategory

        Friend Sub New(ribbon As RibbonControl, category As RibbonPageCategory)
            _ribbon = ribbon
            _category = category
        End Sub

        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If _ribbon IsNot Nothing Then item.OwnerRibbon = _ribbon
            If _category IsNot Nothing Then item.Category = _category
            item.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            Dim r = p.Ribbon
            If _ribbon IsNot Nothing Then p.OwnerRibbon = Nothing
            If _category IsNot Nothing Then p.Category = Nothing
            If r IsNot Nothing Then r.PagesChanged(p)
        End Sub
    End Class

    ''' <summary>A named set of pages (contextual tabs); its pages show after the ribbon's own pages.</summary>
    Public Class RibbonPageCategory
        Inherits Component

        Private ReadOnly _pages As RibbonPageCollection
        Private _visible As Boolean = True

        Public Sub New()
            _pages = New RibbonPageCollection(Nothing, Me)
        End Sub

        Public Property Name As String = ""
        ''' <summary>
        ''' Text and Color are not drawn by this stub, where a category's pages become plain tabs
        ''' after the ribbon's own pages. DevExpress shows the category's caption over its pages'
        ''' tabs and tints them with Color.
        ''' </summary>
        Public Property Text As String = ""
        Public Property Color As Color = Color.Empty
        Friend Property Ribbon As RibbonControl

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.PagesChanged(Nothing)
            End Set
        End Property
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits Collection(Of RibbonPageCategory)

        Private ReadOnly _owner As RibbonControl

        Friend Sub New(owner As RibbonControl)
            _owner = owner
        End Sub

        Public Sub AddRange(categories As RibbonPageCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageCategory)
            If item Is Nothing OrElse Contains(item) Then Return
            MyBase.InsertItem(index, item)
            item.Ribbon = _owner
            _owner.PagesChanged(Nothing)
        End Sub
    End Class

    ''' <summary>A ribbon group drawn as a tool strip with the group's caption under it.</summary>
    Friend Class RibbonGroupPanel
        Inherits Panel

        Private ReadOnly _caption As String

        Public Sub New(caption As String)
            _caption = caption
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = New Rectangle(0, Height - 18, Width - 2, 17)
            TextRenderer.DrawText(e.Graphics, _caption, Font, r, SystemColors.GrayText,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            e.Graphics.DrawLine(SystemPens.ControlDark, Width - 1, 4, Width - 1, Height - 4)
        End Sub
    End Class

    ''' <summary>The ribbon: page tabs over the selected page's groups of bar item links.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager

        ''' <summary>
        ''' Fixed pixel sizes: this stub's ribbon is always 26 or 122 pixels tall. DevExpress
        ''' computes the ribbon's height from its skin, style and item sizes.
        ''' </summary>
        Private Const TabHeight As Integer = 26
        Private Const PageHeight As Integer = 96

        Private ReadOnly _tabs As New DevExpress.XtraTab.TabHeaderStrip
        Private ReadOnly _pageHost As New Panel
        Private ReadOnly _pages As RibbonPageCollection
        Private ReadOnly _categories As RibbonPageCategoryCollection
        Private ReadOnly _items As RibbonBarItems
        Private ReadOnly _expandCollapse As New RibbonExpandCollapseItem
        Private _selected As RibbonPage
        Private _shownPage As RibbonPage
        Private _minimized As Boolean
        Private _popupOpen As Boolean
        Private _initializing As Boolean
        Private _dirty As Boolean = True

        Public Event ItemClick As ItemClickEventHandler
        Public Event MinimizedChanged As EventHandler
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            _pages = New RibbonPageCollection(Me, Nothing)
            _categories = New RibbonPageCategoryCollection(Me)
            _items = New RibbonBarItems(Me)
            _items.Add(_expandCollapse)
            Dock = DockStyle.Top
            _tabs.HeaderHeight = TabHeight - 2
            _pageHost.BackColor = SystemColors.Window
            Controls.Add(_pageHost)
            Controls.Add(_tabs)
            AddHandler _tabs.HeaderClick, AddressOf OnTabClick
            AddHandler _tabs.HeaderDoubleClick, Sub() Minimized = Not Minimized
            AddHandler _tabs.Click, Sub() OnClick(EventArgs.Empty)
            AddHandler _pageHost.Click, Sub() OnClick(EventArgs.Empty)
            UpdateHeight()
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property PageCategories As RibbonPageCategoryCollection
            Get
                Return _categories
            End Get
        End Property

        Public ReadOnly Property Items As RibbonBarItems
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property ExpandCollapseItem As RibbonExpandCollapseItem
            Get
                Return _expandCollapse
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property OptionsTouch As New RibbonOptionsTouch
        Public Property MaxItemId As Integer
        Public Property AutoSizeItems As Boolean
        ''' <summary>
        ''' PopupShowMode, AutoSizeItems and MaxItemId are only stored here; no code in this stub
        ''' reads them.
        ''' </summary>
        Public Property PopupShowMode As PopupShowMode = PopupShowMode.Default
        ''' <summary>
        ''' RibbonStyle is only stored, and nothing in this stub reads it, so every value gives the
        ''' same layout. In DevExpress the chosen style changes the ribbon's look and arrangement.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle = RibbonControlStyle.Default

        ''' <summary>Pages shown as tabs: the ribbon's own, then those of its categories.</summary>
        Private Function VisiblePages() As List(Of RibbonPage)
            Dim list = _pages.Where(Function(p) p.Visible).ToList()
            For Each c In _categories
                If c.Visible Then list.AddRange(c.Pages.Where(Function(p) p.Visible))
            Next
            Return list
        End Function

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                If value Is _selected Then Return
                _selected = value
                RefreshView()
                If Not _initializing Then RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>True shows only the page tabs; a click on a tab then opens its page until an item is clicked.</summary>
        Public Property Minimized As Boolean
            Get
                Return _minimized
            End Get
            Set(value As Boolean)
                If _minimized = value Then Return
                _minimized = value
                _popupOpen = False
                UpdateHeight()
                RaiseEvent MinimizedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub OnTabClick(index As Integer)
            Dim page = TryCast(_tabs.Headers(index).Tag, RibbonPage)
            ' When minimized, a tab click here makes the control itself taller to show the page,
            ' so controls docked below it move down. DevExpress instead shows the minimized
            ' ribbon's page in a popup over the form's content.
            If _minimized Then
                If page Is _selected AndAlso _popupOpen Then
                    _popupOpen = False
                Else
                    _popupOpen = True
                End If
                SelectedPage = page
                UpdateHeight()
            Else
                SelectedPage = page
            End If
        End Sub

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
            If _popupOpen Then
                _popupOpen = False
                UpdateHeight()
            End If
        End Sub

        Private Sub UpdateHeight()
            Dim showPage = Not _minimized OrElse _popupOpen
            _pageHost.Visible = showPage
            Height = If(showPage, TabHeight + PageHeight, TabHeight)
            PerformLayout()
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            ' The ribbon's height follows its content, whatever size the designer wrote.
            Dim showPage = Not _minimized OrElse _popupOpen
            MyBase.SetBoundsCore(x, y, width, If(showPage, TabHeight + PageHeight, TabHeight), specified)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            _tabs.SetBounds(0, 0, Width, TabHeight)
            _pageHost.SetBounds(0, TabHeight, Width, PageHeight)
        End Sub

        ''' <summary>Called when a page, group or link changed: rebuilds the tabs and the shown page.</summary>
        Friend Sub PagesChanged(page As RibbonPage)
            _dirty = True
            If _initializing Then Return
            RefreshView()
        End Sub

        Private Sub RefreshView()
            If _initializing Then Return
            Dim pages = VisiblePages()
            If _selected Is Nothing OrElse Not pages.Contains(_selected) Then
                _selected = pages.FirstOrDefault()
            End If
            Dim headers = pages.Select(Function(p) New DevExpress.XtraTab.TabHeaderStrip.Header With {.Text = p.Text, .Tag = p}).ToList()
            _tabs.SetHeaders(headers, pages.IndexOf(_selected))
            If _dirty OrElse _shownPage IsNot _selected Then
                _dirty = False
                _shownPage = _selected
                BuildPage(_selected)
            End If
        End Sub

        Private Sub BuildPage(page As RibbonPage)
            _pageHost.SuspendLayout()
            For Each c In _pageHost.Controls.Cast(Of Control)().ToArray()
                _pageHost.Controls.Remove(c)
                c.Dispose()
            Next
            If page IsNot Nothing Then
                Dim x = 2
                For Each g In page.Groups
                    If Not g.Visible Then Continue For
                    Dim gp As New RibbonGroupPanel(g.Text)
                    Dim ts As New ToolStrip With {
                        .GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True,
                        .CanOverflow = False, .ImageScalingSize = New Size(32, 32), .BackColor = SystemColors.Window,
                        .RenderMode = ToolStripRenderMode.System, .Padding = New Padding(1), .Font = Font}
                    BarViews.FillStrip(ts.Items, g.ItemLinks, True)
                    gp.Controls.Add(ts)
                    ts.Location = New Point(2, 2)
                    Dim captionW = TextRenderer.MeasureText(g.Text, Font).Width + 12
                    Dim w = Math.Max(ts.PreferredSize.Width + 6, captionW)
                    gp.SetBounds(x, 0, w, PageHeight - 2)
                    AddHandler gp.Click, Sub() OnClick(EventArgs.Empty)
                    _pageHost.Controls.Add(gp)
                    x += w + 2
                Next
            End If
            _pageHost.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            _dirty = True
            RefreshView()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _dirty Then RefreshView()
        End Sub
    End Class

    ''' <summary>A round menu of bar item links; shown here as a context menu.</summary>
    Public Class RadialMenu
        Inherits PopupMenuBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property AutoExpand As Boolean
    End Class

    ''' <summary>A drop-down gallery attached to a ribbon (kept; nothing links it in a group here).</summary>
    Public Class GalleryDropDown
        Inherits PopupMenu

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace

' Stand-in for DevExpress.XtraBars (DevExpress WinForms suite): BarManager with its bars, the dock controls that show
' them on the form's edges, popup menus and the bar/docking controller.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
        Public Property MultiLine As Boolean
        Public Property DrawSizeGrip As Boolean
    End Class

    ''' <summary>A toolbar, main menu or status bar of a BarManager.</summary>
    Public Class Bar
        Inherits Component

        Private ReadOnly _links As New BarItemLinkCollection
        Private ReadOnly _persist As LinksInfo

        Public Sub New()
            _persist = New LinksInfo(_links)
            AddHandler _links.Changed, Sub() If Manager IsNot Nothing Then Manager.RefreshBars()
        End Sub

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property Visible As Boolean = True
        Public ReadOnly Property OptionsBar As New BarOptions
        Public Property Manager As BarManager

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return _persist
            End Get
        End Property

        Public Function AddItem(item As BarItem) As BarItemLink
            Return _links.Add(item)
        End Function
    End Class

    Public Class Bars
        Inherits Collection(Of Bar)

        Private ReadOnly _owner As BarManager

        Friend Sub New(owner As BarManager)
            _owner = owner
        End Sub

        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            MyBase.InsertItem(index, item)
            item.Manager = _owner
            _owner.RefreshBars()
        End Sub
    End Class

    Public Class BarManagerItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _owner As BarManager

        Friend Sub New(owner As BarManager)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then item.Manager = _owner
        End Sub
    End Class

    Public Class BarDockControls
        Inherits Collection(Of BarDockControl)

        Private ReadOnly _owner As BarManager

        Friend Sub New(owner As BarManager)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarDockControl)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            If item.Manager IsNot _owner Then item.Manager = _owner
            _owner.RefreshBars()
        End Sub
    End Class

    ''' <summary>Holds the bars of a form, the items they link to, and shows the bars in the BarDockControls.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize, DevExpress.Utils.Menu.IDXMenuManager

        Private ReadOnly _bars As Bars
        Private ReadOnly _items As BarManagerItems
        Private ReadOnly _dockControls As BarDockControls
        Private _initializing As Boolean

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            _bars = New Bars(Me)
            _items = New BarManagerItems(Me)
            _dockControls = New BarDockControls(Me)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As Bars
            Get
                Return _bars
            End Get
        End Property

        Public ReadOnly Property Items As BarManagerItems
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property DockControls As BarDockControls
            Get
                Return _dockControls
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection

        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property DockManager As Docking.DockManager
        Public Property Controller As BarAndDockingController
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property AllowCustomization As Boolean = True

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            RefreshBars()
        End Sub

        ''' <summary>Shows each visible bar as a tool strip in the dock control of its side.</summary>
        Friend Sub RefreshBars()
            If _initializing Then Return
            For Each dc In _dockControls
                Dim side As BarDockStyle
                Select Case dc.Dock
                    Case DockStyle.Top : side = BarDockStyle.Top
                    Case DockStyle.Bottom : side = BarDockStyle.Bottom
                    Case DockStyle.Left : side = BarDockStyle.Left
                    Case DockStyle.Right : side = BarDockStyle.Right
                    Case Else : side = BarDockStyle.None
                End Select
                dc.ShowBars(_bars.Where(Function(b) b.Visible AndAlso b.DockStyle = side).
                            OrderBy(Function(b) b.DockRow).ThenBy(Function(b) b.DockCol).ToList())
            Next
        End Sub
    End Class

    ''' <summary>The strip along one edge of the form where the manager's bars of that side are shown.</summary>
    Public Class BarDockControl
        Inherits Control

        Private _manager As BarManager

        Public Property Manager As BarManager
            Get
                Return _manager
            End Get
            Set(value As BarManager)
                _manager = value
                If value IsNot Nothing Then value.DockControls.Add(Me)
            End Set
        End Property

        Friend Sub ShowBars(bars As List(Of Bar))
            SuspendLayout()
            For Each c In Controls.Cast(Of Control)().ToArray()
                Controls.Remove(c)
                c.Dispose()
            Next
            Dim vertical = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
            Dim total As Integer = 0
            For Each b In bars
                Dim ts As ToolStrip
                If b Is _manager.StatusBar Then
                    ts = New StatusStrip With {.SizingGrip = False}
                Else
                    ts = New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
                End If
                ts.Dock = If(vertical, DockStyle.Left, DockStyle.Top)
                If vertical Then ts.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                ts.Text = b.Text
                BarViews.FillStrip(ts.Items, b.ItemLinks, False)
                Controls.Add(ts)
                ts.BringToFront()
                total += If(vertical, ts.PreferredSize.Width, ts.PreferredSize.Height)
            Next
            If vertical Then Width = total Else Height = total
            ResumeLayout()
        End Sub
    End Class

    Public Class BarManagerProperties
        Public Property AllowLinkLighting As Boolean = True
        Public Property DefaultGlyphSize As Size = New Size(16, 16)
        Public Property DefaultLargeGlyphSize As Size = New Size(32, 32)
    End Class

    ''' <summary>Look-and-feel settings shared by bars and dock panels (kept, not applied).</summary>
    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property PropertiesBar As New BarManagerProperties

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A context menu of bar item links, shown at a screen point.</summary>
    Public Class PopupMenuBase
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _links As New BarItemLinkCollection
        Private ReadOnly _persist As LinksInfo
        Private _menu As ContextMenuStrip
        Private _closed As ContextMenuStrip

        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Public Sub New()
            _persist = New LinksInfo(_links)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return _persist
            End Get
        End Property

        Public ReadOnly Property Opened As Boolean
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
        End Property

        Public Function AddItem(item As BarItem) As BarItemLink
            Return _links.Add(item)
        End Function

        ''' <summary>Shows the menu at a point given in screen coordinates.</summary>
        Public Sub ShowPopup(p As Point)
            HidePopup()
            If _closed IsNot Nothing Then
                _closed.Dispose()
                _closed = Nothing
            End If
            _menu = New ContextMenuStrip()
            BarViews.FillMenu(_menu.Items, _links)
            AddHandler _menu.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            RaiseEvent Popup(Me, EventArgs.Empty)
            _menu.Show(p)
        End Sub

        Public Sub HidePopup()
            If _menu IsNot Nothing Then
                ' Closed now, disposed at the next ShowPopup: this may run inside the menu's own click.
                _closed = _menu
                _menu = Nothing
                _closed.Close()
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupMenu
        Inherits PopupMenuBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace

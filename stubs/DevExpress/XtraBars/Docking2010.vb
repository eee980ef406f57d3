' Stand-in for DevExpress.XtraBars.Docking2010 (DevExpress WinForms suite): DocumentManager with a TabbedView shows
' the MDI children of its form maximized, one tab each in a header row over them (a click activates a child, the
' cross closes it).

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Docking2010.Views

    ''' <summary>The base of the document manager's views.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Manager As DocumentManager

        Friend Overridable Sub Attach(parent As Form)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BaseViewCollection
        Inherits Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed

    ''' <summary>The root of the tabbed view's document layout (kept).</summary>
    Public Class DockingContainer
        Public Property Element As Object
    End Class

    ''' <summary>Shows the MDI children as tabs.</summary>
    Public Class TabbedView
        Inherits BaseView

        Private ReadOnly _strip As New DevExpress.XtraTab.TabHeaderStrip With {.ShowCloseButtons = True, .Dock = DockStyle.Top, .Visible = False}
        Private ReadOnly _hooked As New HashSet(Of Form)
        Private _parent As Form
        Private _clientHooked As Boolean

        Public Sub New()
            AddHandler _strip.HeaderClick, AddressOf OnHeaderClick
            AddHandler _strip.HeaderCloseClick, AddressOf OnHeaderClose
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
            AddHandler _strip.HeaderClick, AddressOf OnHeaderClick
            AddHandler _strip.HeaderCloseClick, AddressOf OnHeaderClose
        End Sub

        ''' <summary>
        ''' Created empty and never read, so no document groups are laid out from it in this stub;
        ''' in DevExpress the tabbed view's root container holds its layout of documents and
        ''' document groups.
        ''' </summary>
        Public ReadOnly Property RootContainer As New DockingContainer

        Friend Overrides Sub Attach(parent As Form)
            If _parent Is parent Then Return
            _parent = parent
            parent.Controls.Add(_strip)
            AddHandler parent.MdiChildActivate, Sub() RefreshTabs()
            PlaceStrip()
            RefreshTabs()
        End Sub

        ''' <summary>Makes each document fill the MDI client area, without borders, as a tabbed document.</summary>
        Private Sub FitChildren()
            Dim client = _parent.Controls.OfType(Of MdiClient)().FirstOrDefault()
            If client Is Nothing Then Return
            If Not _clientHooked Then
                _clientHooked = True
                AddHandler client.Resize, Sub() FitChildren()
            End If
            For Each f In _parent.MdiChildren
                If f.IsDisposed Then Continue For
                If f.WindowState <> FormWindowState.Normal Then f.WindowState = FormWindowState.Normal
                If f.FormBorderStyle <> FormBorderStyle.None Then f.FormBorderStyle = FormBorderStyle.None
                f.Bounds = client.ClientRectangle
            Next
        End Sub

        ''' <summary>Keeps the tab row just over the MDI client area.</summary>
        Private Sub PlaceStrip()
            Dim client = _parent.Controls.OfType(Of MdiClient)().FirstOrDefault()
            _strip.BringToFront()
            If client IsNot Nothing Then client.BringToFront()
        End Sub

        Private Sub RefreshTabs()
            If _parent Is Nothing Then Return
            Dim children = _parent.MdiChildren.Where(Function(f) f.Visible AndAlso Not f.IsDisposed).ToList()
            For Each c In children
                If _hooked.Add(c) Then
                    AddHandler c.TextChanged, Sub() RefreshTabs()
                    AddHandler c.VisibleChanged, Sub() RefreshTabs()
                    AddHandler c.FormClosed, Sub(s, e)
                                                 _hooked.Remove(CType(s, Form))
                                                 RefreshTabs()
                                             End Sub
                End If
            Next
            Dim active = _parent.ActiveMdiChild
            FitChildren()
            Dim headers = children.Select(Function(f) New DevExpress.XtraTab.TabHeaderStrip.Header With {.Text = f.Text, .Tag = f}).ToList()
            _strip.SetHeaders(headers, children.IndexOf(active))
            _strip.Visible = children.Count > 0
        End Sub

        Private Sub OnHeaderClick(index As Integer)
            Dim f = TryCast(_strip.Headers(index).Tag, Form)
            If f Is Nothing OrElse f.IsDisposed Then Return
            f.Activate()
            f.BringToFront()
            RefreshTabs()
        End Sub

        Private Sub OnHeaderClose(index As Integer)
            Dim f = TryCast(_strip.Headers(index).Tag, Form)
            If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010

    ''' <summary>Manages the MDI children of a form through its View (a TabbedView shows them as tabs).</summary>
    Public Class DocumentManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form
        Private _view As Views.BaseView
        Private _initializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property ViewCollection As New Views.BaseViewCollection
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager

        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                _mdiParent = value
                TryAttach()
            End Set
        End Property

        Public Property View As Views.BaseView
            Get
                Return _view
            End Get
            Set(value As Views.BaseView)
                _view = value
                If value IsNot Nothing Then value.Manager = Me
                TryAttach()
            End Set
        End Property

        Private Sub TryAttach()
            If _initializing OrElse _mdiParent Is Nothing OrElse _view Is Nothing Then Return
            If _mdiParent.IsMdiContainer Then
                _view.Attach(_mdiParent)
            Else
                ' The designer makes the form an MDI container after it sets MdiParent.
                AddHandler _mdiParent.Load, Sub() If _mdiParent.IsMdiContainer Then _view.Attach(_mdiParent)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            TryAttach()
        End Sub
    End Class
End Namespace

' Stand-in for DevExpress.XtraBars (DevExpress WinForms suite): bar items (buttons, sub-menus, editors), their links
' and the click event. Each item draws itself as a WinForms ToolStripItem wherever it is linked (a ribbon group,
' a bar, a popup menu) and raises ItemClick when that is clicked.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' Mimics DevExpress bar items with stock WinForms tool strip items: BarViews turns each link
    ''' into a ToolStripButton, a drop-down button, a menu item or a hosted editor row, the item
    ''' keeps those views and updates their text, image, enabled and visible state when its
    ''' properties change, and a click on a view raises ItemClick on the item and then on its ribbon
    ''' or bar manager, where DevExpress draws these with its own painted controls instead.
    ''' </summary>
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum PopupShowMode
        [Default]
        Classic
        Inplace
    End Enum

    ''' <summary>The images of a bar item.</summary>
    Public Class BarItemImageOptions
        Friend Owner As BarItem
        Private _image As Image
        Private _largeImage As Image

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If Owner IsNot Nothing Then Owner.RefreshViews()
            End Set
        End Property

        Public Property LargeImage As Image
            Get
                Return _largeImage
            End Get
            Set(value As Image)
                _largeImage = value
                If Owner IsNot Nothing Then Owner.RefreshViews()
            End Set
        End Property

        ''' <summary>
        ''' ImageIndex, LargeImageIndex and ImageUri are stored but never read for drawing here,
        ''' because DisplayImage uses only Image and LargeImage, so an item given only an index or a
        ''' URI shows no image, unlike DevExpress, which looks these up in an image collection or
        ''' image library.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public ReadOnly Property ImageUri As New DevExpress.Utils.DxImageUri
    End Class

    ''' <summary>The base of all bar items: a caption, images and the ItemClick event.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private ReadOnly _imageOptions As New BarItemImageOptions
        ''' <summary>The ToolStripItems currently showing this item.</summary>
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemDoubleClick As ItemClickEventHandler

        Public Sub New()
            _imageOptions.Owner = Me
        End Sub

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Hint As String = ""
        Public Property Description As String = ""
        ''' <summary>
        ''' Stored only: this stub has no radial menu, so the value has no effect.
        ''' </summary>
        Public Property CloseRadialMenuOnItemClick As Boolean
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Default
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl

        Public ReadOnly Property ImageOptions As BarItemImageOptions
            Get
                Return _imageOptions
            End Get
        End Property

        Public Property Glyph As Image
            Get
                Return _imageOptions.Image
            End Get
            Set(value As Image)
                _imageOptions.Image = value
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return _imageOptions.LargeImage
            End Get
            Set(value As Image)
                _imageOptions.LargeImage = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                RefreshViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RefreshViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                RefreshViews()
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Raises ItemClick as if the item had been clicked.</summary>
        Public Sub PerformClick()
            OnClick(Nothing)
        End Sub

        ''' <summary>Raises ItemClick on the item, then on the bar manager or ribbon that owns it.</summary>
        Friend Overridable Sub OnClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            Dim sender As Object = If(CObj(Ribbon), If(CObj(Manager), Me))
            RaiseEvent ItemClick(sender, e)
            If Ribbon IsNot Nothing Then Ribbon.RaiseItemClick(e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(e)
        End Sub

        Friend Sub OnDoubleClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim sender As Object = If(CObj(Ribbon), If(CObj(Manager), Me))
            RaiseEvent ItemDoubleClick(sender, New ItemClickEventArgs(Me, link))
        End Sub

        Friend Function DisplayImage(large As Boolean) As Image
            If large Then Return If(_imageOptions.LargeImage, _imageOptions.Image)
            Return If(_imageOptions.Image, _imageOptions.LargeImage)
        End Function

        ''' <summary>Makes the WinForms item that shows this bar item in a tool strip (inMenu False) or a menu.</summary>
        Friend Overridable Function CreateView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem
            If inMenu Then
                v = New ToolStripMenuItem(_caption, DisplayImage(False))
            Else
                Dim b As New ToolStripButton(_caption, DisplayImage(large))
                b.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                b.TextImageRelation = If(large, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                b.ImageScaling = ToolStripItemImageScaling.None
                v = b
            End If
            v.DoubleClickEnabled = True
            AddHandler v.Click, Sub() OnClick(link)
            AddHandler v.DoubleClick, Sub() OnDoubleClick(link)
            Return v
        End Function

        ''' <summary>Makes the view and keeps it in step with Caption, Enabled and Visibility.</summary>
        Friend Function GetView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Dim v = CreateView(link, large, inMenu)
            If v Is Nothing Then Return Nothing
            v.Tag = link
            v.Enabled = _enabled
            v.Visible = IsShown
            If Hint <> "" Then v.ToolTipText = Hint
            Views.Add(v)
            AddHandler v.Disposed, Sub() Views.Remove(v)
            Return v
        End Function

        ''' <summary>
        ''' A later change to Hint is not copied to views that already exist, and a hosted editor
        ''' row gets only Enabled and Visible, so its caption label keeps the text it was built
        ''' with; DevExpress shows such changes on links that are already displayed.
        ''' </summary>
        Friend Overridable Sub RefreshViews()
            For Each v In Views.ToArray()
                v.Enabled = _enabled
                v.Visible = IsShown
                If TypeOf v Is ToolStripControlHost Then Continue For
                v.Text = _caption
                Dim link = TryCast(v.Tag, BarItemLink)
                Dim large = TypeOf v Is ToolStripButton AndAlso CType(v, ToolStripButton).TextImageRelation = TextImageRelation.ImageAboveText
                v.Image = DisplayImage(large AndAlso Not (TypeOf v Is ToolStripMenuItem))
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Sub New()
        End Sub

        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager
            Me.Caption = caption
        End Sub
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem

        Friend Overrides Function CreateView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Return MyBase.CreateView(link, True, inMenu)
        End Function
    End Class

    ''' <summary>An item that holds other items' links (a sub-menu).</summary>
    Public Class BarCustomContainerItem
        Inherits BarItem

        Private ReadOnly _links As New BarItemLinkCollection
        Private ReadOnly _persist As LinksInfo

        Public Sub New()
            _persist = New LinksInfo(_links)
        End Sub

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

        Public Sub AddItems(items As BarItem())
            _links.AddRange(items)
        End Sub

        Friend Overrides Function CreateView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripDropDownItem
            If inMenu Then
                v = New ToolStripMenuItem(Caption, DisplayImage(False))
            Else
                Dim b As New ToolStripDropDownButton(Caption, DisplayImage(large))
                b.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                b.TextImageRelation = If(large, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                b.ImageScaling = ToolStripItemImageScaling.None
                v = b
            End If
            BarViews.FillMenu(v.DropDownItems, _links)
            Return v
        End Function
    End Class

    Public Class BarSubItem
        Inherits BarCustomContainerItem
    End Class

    ''' <summary>A menu of the form's dock panels (shown as a plain sub-menu).</summary>
    Public Class BarDockingMenuItem
        Inherits BarSubItem
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem

        ''' <summary>Galleries of bar items are not drawn.</summary>
        Friend Overrides Function CreateView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Return Nothing
        End Function
    End Class

    ''' <summary>The skin gallery: skins are not supported, so it shows nothing.</summary>
    Public Class SkinRibbonGalleryBarItem
        Inherits RibbonGalleryBarItem
    End Class

    ''' <summary>An item that shows an editor (made by Edit, a repository item) and holds its EditValue.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        Private ReadOnly _editors As New List(Of DevExpress.XtraEditors.BaseEdit)
        Private _syncing As Boolean

        Public Event EditValueChanged As EventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditWidth As Integer = 120
        Public Property EditHeight As Integer = -1
        Public Property CaptionAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                _editValue = value
                _syncing = True
                Try
                    For Each ed In _editors
                        ed.EditValue = value
                    Next
                Finally
                    _syncing = False
                End Try
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateView(link As BarItemLink, large As Boolean, inMenu As Boolean) As ToolStripItem
            Dim ed As DevExpress.XtraEditors.BaseEdit = If(Edit IsNot Nothing, Edit.CreateEditor(), New DevExpress.XtraEditors.BaseEdit())
            If ed Is Nothing Then Return Nothing
            ed.EditValue = _editValue
            ed.Width = EditWidth
            _editors.Add(ed)
            AddHandler ed.EditValueChanged, Sub()
                                                 If _syncing Then Return
                                                 EditValue = ed.EditValue
                                             End Sub
            AddHandler ed.Disposed, Sub() _editors.Remove(ed)
            Dim row As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty, .BackColor = SystemColors.Window}
            If Caption <> "" Then
                row.Controls.Add(New Label With {.Text = Caption, .AutoSize = True, .Margin = New Padding(2, 5, 2, 0), .BackColor = SystemColors.Window})
            End If
            ed.Margin = New Padding(2)
            If ed.Height < 20 Then ed.Height = 21
            row.Controls.Add(ed)
            Dim host As New ToolStripControlHost(row)
            host.AutoSize = True
            Return host
        End Function
    End Class

    ''' <summary>One appearance of an item in a bar, a ribbon group or a menu.</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)

        Friend Event Changed As EventHandler

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            Add(l)
            Return l
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item) With {.BeginGroup = beginGroup}
            Add(l)
            Return l
        End Function

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>How the designer writes a link: the item and whether a group starts before it.</summary>
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>The designer's list of links; each one added becomes a link in ItemLinks.</summary>
    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing AndAlso item.Item IsNot Nothing Then _links.Add(item.Item, item.BeginGroup)
        End Sub
    End Class

    ''' <summary>Builds WinForms tool strip items for links.</summary>
    Friend Module BarViews

        Friend Sub FillMenu(target As ToolStripItemCollection, links As IEnumerable(Of BarItemLink))
            For Each l In links
                If l.Item Is Nothing Then Continue For
                Dim v = l.Item.GetView(l, False, True)
                If v Is Nothing Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(v)
            Next
        End Sub

        Friend Sub FillStrip(target As ToolStripItemCollection, links As IEnumerable(Of BarItemLink), large As Boolean)
            For Each l In links
                If l.Item Is Nothing Then Continue For
                Dim style = l.Item.RibbonStyle
                Dim itemLarge As Boolean
                If style = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Default Then
                    itemLarge = l.Item.ImageOptions.LargeImage IsNot Nothing OrElse l.Item.ImageOptions.Image Is Nothing
                Else
                    itemLarge = (style And DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large) <> 0
                End If
                itemLarge = large AndAlso itemLarge
                Dim v = l.Item.GetView(l, itemLarge, False)
                If v Is Nothing Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(v)
            Next
        End Sub
    End Module
End Namespace

' Stand-in for DevExpress.XtraBars.Ribbon's gallery (DevExpress WinForms suite): GalleryControl shows its gallery's
' groups of items as clickable thumbnails (image and caption), checks them per ItemCheckMode and raises the item
' click events; CalcHitInfo tells which group or item is under a point.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Ribbon.Gallery

    Public Enum ItemCheckMode
        None
        SingleCheck
        SingleRadio
        Multiple
        SingleCheckInGroup
        SingleRadioInGroup
    End Enum

    Public Enum CheckDrawMode
        [Default]
        ImageAndText
        OnlyImage
        Standard
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Ribbon.ViewInfo

    ''' <summary>What lies under a point of a gallery control.</summary>
    Public Class RibbonHitInfo
        Public Property HitPoint As Point
        Public Property GalleryItemGroup As DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Public Property GalleryItem As DevExpress.XtraBars.Ribbon.GalleryItem

        Public ReadOnly Property InGalleryGroup As Boolean
            Get
                Return GalleryItemGroup IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property InGalleryItem As Boolean
            Get
                Return GalleryItem IsNot Nothing
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)
    Public Delegate Sub GalleryItemCustomDrawEventHandler(sender As Object, e As GalleryItemCustomDrawEventArgs)

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs

        Public Sub New(gallery As BaseGallery, item As GalleryItem)
            Me.Gallery = gallery
            Me.Item = item
        End Sub

        Public ReadOnly Property Gallery As BaseGallery
        Public ReadOnly Property Item As GalleryItem
    End Class

    Public Class GalleryItemCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(item As GalleryItem, graphics As Graphics, bounds As Rectangle)
            Me.Item = item
            Me.Graphics = graphics
            Me.Bounds = bounds
        End Sub

        Public ReadOnly Property Item As GalleryItem
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        ''' <summary>True when the handler drew the part itself.</summary>
        Public Property Handled As Boolean
    End Class

    ''' <summary>An image with a caption in a gallery group.</summary>
    Public Class GalleryItem
        Private _image As Image
        Private _caption As String = ""
        Private _checked As Boolean
        Private _visible As Boolean = True
        Friend Group As GalleryItemGroup

        Public Sub New()
        End Sub

        Public Sub New(image As Image, caption As String, description As String)
            _image = image
            _caption = If(caption, "")
            Me.Description = description
        End Sub

        Public Sub New(image As Image, hoverImage As Image, caption As String, description As String)
            Me.New(image, caption, description)
            Me.HoverImage = hoverImage
        End Sub

        Public Property Description As String = ""
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Value As Object
        Public Property HoverImage As Image
        Public Property ImageIndex As Integer = -1
        ''' <summary>
        ''' Stored but never read: hovering shows a plain tooltip built from Hint, or from
        ''' Description when Hint is empty. DevExpress shows an item's SuperTip when one is set.
        ''' </summary>
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.StateAppearances

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property GalleryGroup As GalleryItemGroup
            Get
                Return Group
            End Get
        End Property

        Private Sub Changed()
            If Group IsNot Nothing Then Group.Changed()
        End Sub
    End Class

    Public Class GalleryItemCollection
        Inherits Collection(Of GalleryItem)

        Private ReadOnly _owner As GalleryItemGroup

        Friend Sub New(owner As GalleryItemGroup)
            _owner = owner
        End Sub

        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GalleryItem)
            MyBase.InsertItem(index, item)
            item.Group = _owner
            _owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Group = Nothing
            MyBase.RemoveItem(index)
            _owner.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Me
                i.Group = Nothing
            Next
            MyBase.ClearItems()
            _owner.Changed()
        End Sub
    End Class

    ''' <summary>A captioned group of gallery items.</summary>
    Public Class GalleryItemGroup
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private ReadOnly _items As GalleryItemCollection
        Friend Gallery As BaseGallery

        Public Sub New()
            _items = New GalleryItemCollection(Me)
        End Sub

        Public Property Tag As Object

        Public ReadOnly Property Items As GalleryItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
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

        Public Function GetCheckedItems() As List(Of GalleryItem)
            Return _items.Where(Function(i) i.Checked).ToList()
        End Function

        Public Function GetCheckedItemsCount() As Integer
            Return _items.Where(Function(i) i.Checked).Count()
        End Function

        Friend Sub Changed()
            If Gallery IsNot Nothing Then Gallery.Changed()
        End Sub
    End Class

    Public Class GalleryItemGroupCollection
        Inherits Collection(Of GalleryItemGroup)

        Private ReadOnly _owner As BaseGallery

        Friend Sub New(owner As BaseGallery)
            _owner = owner
        End Sub

        Public Sub AddRange(groups As GalleryItemGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GalleryItemGroup)
            MyBase.InsertItem(index, item)
            item.Gallery = _owner
            _owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.Changed()
        End Sub
    End Class

    ''' <summary>Appearances of a gallery's parts (kept; captions use ItemCaptionAppearance.Normal's colour).</summary>
    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaptionAppearance As New DevExpress.Utils.StateAppearances
        Public ReadOnly Property ItemDescriptionAppearance As New DevExpress.Utils.StateAppearances
        ''' <summary>
        ''' Never read: group captions are always drawn in bold control text on the control colour,
        ''' so setting this appearance changes nothing here, unlike DevExpress, where it styles the
        ''' group captions.
        ''' </summary>
        Public ReadOnly Property GroupCaption As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>The settings and groups of a gallery.</summary>
    Public Class BaseGallery
        Private ReadOnly _groups As GalleryItemGroupCollection
        Friend Owner As GalleryControl

        Public Event ItemClick As GalleryItemClickEventHandler
        Public Event ItemDoubleClick As GalleryItemClickEventHandler
        Public Event ItemRightClick As GalleryItemClickEventHandler
        Public Event CustomDrawItemText As GalleryItemCustomDrawEventHandler
        Public Event CustomDrawItemImage As GalleryItemCustomDrawEventHandler

        Public Sub New()
            _groups = New GalleryItemGroupCollection(Me)
        End Sub

        Public ReadOnly Property Groups As GalleryItemGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property Appearance As New GalleryAppearances
        Public Property ImageSize As Size = New Size(64, 64)
        ''' <summary>
        ''' HoverImageSize, AllowHoverImages and each item's HoverImage are stored but never read,
        ''' so no hover image ever appears in this stub. DevExpress shows an item's hover image on
        ''' mouse-over when AllowHoverImages is set.
        ''' </summary>
        Public Property HoverImageSize As Size = Size.Empty
        Public Property AllowHoverImages As Boolean
        Public Property ShowGroupCaption As Boolean = True
        Public Property ShowItemText As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ItemSize As Size = Size.Empty
        Public Property MaxItemWidth As Integer
        Public Property UseMaxImageSize As Boolean
        Public Property ItemCheckMode As DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.None
        ''' <summary>
        ''' Stored but never read: every checked item gets the same highlight fill and frame. In
        ''' DevExpress this mode chooses which parts of a checked item are drawn as checked.
        ''' </summary>
        Public Property CheckDrawMode As DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode = DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode.Default
        ''' <summary>
        ''' Never read: item cells always start at the control's left edge. In DevExpress this
        ''' setting aligns the gallery content horizontally.
        ''' </summary>
        Public Property ContentHorzAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
        ''' <summary>A DevExpress.Utils.Drawing.ImageLayoutMode: Stretch fills the cell, the others keep the image's proportions.</summary>
        Public Property ItemImageLayout As Object

        Public Function GetCheckedItems() As List(Of GalleryItem)
            Return _groups.SelectMany(Function(g) g.GetCheckedItems()).ToList()
        End Function

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.GalleryChanged()
        End Sub

        Friend Sub RaiseItemClick(e As GalleryItemClickEventArgs)
            RaiseEvent ItemClick(Owner, e)
        End Sub

        Friend Sub RaiseItemDoubleClick(e As GalleryItemClickEventArgs)
            RaiseEvent ItemDoubleClick(Owner, e)
        End Sub

        Friend Sub RaiseItemRightClick(e As GalleryItemClickEventArgs)
            RaiseEvent ItemRightClick(Owner, e)
        End Sub

        Friend Sub RaiseCustomDrawItemText(e As GalleryItemCustomDrawEventArgs)
            RaiseEvent CustomDrawItemText(Owner, e)
        End Sub

        Friend Sub RaiseCustomDrawItemImage(e As GalleryItemCustomDrawEventArgs)
            RaiseEvent CustomDrawItemImage(Owner, e)
        End Sub
    End Class

    Public Class GalleryControlGallery
        Inherits BaseGallery
    End Class

    ''' <summary>The inner client control that the designer puts in a GalleryControl; the gallery control draws itself.</summary>
    Public Class GalleryControlClient
        Inherits Control

        Public Property GalleryControl As GalleryControl

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            ' Hidden as soon as it is parented, because this stub's GalleryControl paints groups
            ' and items itself. In DevExpress the client control is the part that shows the
            ' gallery.
            Visible = False
        End Sub
    End Class

    ''' <summary>A scrollable grid of gallery items grouped under captions.</summary>
    Public Class GalleryControl
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const GroupCaptionHeight As Integer = 20
        Private Const CaptionHeight As Integer = 18
        Private Const CellPad As Integer = 4

        Private ReadOnly _gallery As New GalleryControlGallery
        Private ReadOnly _cells As New List(Of KeyValuePair(Of Rectangle, GalleryItem))
        Private ReadOnly _groupRects As New List(Of KeyValuePair(Of Rectangle, GalleryItemGroup))
        Private _hot As GalleryItem
        Private _initializing As Boolean
        Private ReadOnly _tip As New ToolTip
        Private _boldFont As Font

        Public Event ItemClick As GalleryItemClickEventHandler
        Public Event ItemDoubleClick As GalleryItemClickEventHandler
        Public Event ItemRightClick As GalleryItemClickEventHandler
        Public Event CustomDrawItemText As GalleryItemCustomDrawEventHandler
        Public Event CustomDrawItemImage As GalleryItemCustomDrawEventHandler

        Public Sub New()
            _gallery.Owner = Me
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            AutoScroll = True
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Gallery As GalleryControlGallery
            Get
                Return _gallery
            End Get
        End Property

        Public Property DesignGalleryGroupIndex As Integer
        Public Property DesignGalleryItemIndex As Integer

        Friend Sub GalleryChanged()
            If _initializing Then Return
            LayoutCells()
            Invalidate()
        End Sub

        Private Function CellSize() As Size
            Dim img = If(_gallery.ImageSize.IsEmpty, New Size(64, 64), _gallery.ImageSize)
            Dim w = img.Width + 2 * CellPad
            Dim h = img.Height + 2 * CellPad + If(_gallery.ShowItemText, CaptionHeight, 0)
            If Not _gallery.ItemSize.IsEmpty Then
                w = Math.Max(w, _gallery.ItemSize.Width)
                h = Math.Max(h, _gallery.ItemSize.Height)
            End If
            Return New Size(w, h)
        End Function

        ''' <summary>Places groups and item cells; the scroll range follows the content's height.</summary>
        Private Sub LayoutCells()
            _cells.Clear()
            _groupRects.Clear()
            Dim cell = CellSize()
            Dim avail = Math.Max(cell.Width, ClientSize.Width - 4)
            Dim cols = Math.Max(1, avail \ cell.Width)
            If _gallery.ColumnCount > 0 Then cols = Math.Min(cols, _gallery.ColumnCount)
            Dim y = 2
            For Each g In _gallery.Groups
                If Not g.Visible Then Continue For
                Dim top = y
                If _gallery.ShowGroupCaption Then y += GroupCaptionHeight
                Dim n = 0
                For Each it In g.Items
                    If Not it.Visible Then Continue For
                    Dim col = n Mod cols
                    Dim row = n \ cols
                    _cells.Add(New KeyValuePair(Of Rectangle, GalleryItem)(
                        New Rectangle(2 + col * cell.Width, y + row * cell.Height, cell.Width, cell.Height), it))
                    n += 1
                Next
                Dim rows = If(n = 0, 0, (n - 1) \ cols + 1)
                y += rows * cell.Height + 4
                _groupRects.Add(New KeyValuePair(Of Rectangle, GalleryItemGroup)(New Rectangle(0, top, Math.Max(avail, cols * cell.Width), y - top), g))
            Next
            AutoScrollMinSize = New Size(0, y)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutCells()
            Invalidate()
        End Sub

        Private Function ImageRect(img As Image, box As Rectangle) As Rectangle
            Dim mode = If(_gallery.ItemImageLayout Is Nothing, "", _gallery.ItemImageLayout.ToString())
            If mode = "Stretch" OrElse img.Width <= 0 OrElse img.Height <= 0 Then Return box
            If mode = "Default" OrElse mode = "" Then
                If img.Width <= box.Width AndAlso img.Height <= box.Height Then
                    Return New Rectangle(box.X + (box.Width - img.Width) \ 2, box.Y + (box.Height - img.Height) \ 2, img.Width, img.Height)
                End If
            End If
            Dim scale = Math.Min(box.Width / img.Width, box.Height / img.Height)
            Dim w = CInt(img.Width * scale)
            Dim h = CInt(img.Height * scale)
            Return New Rectangle(box.X + (box.Width - w) \ 2, box.Y + (box.Height - h) \ 2, w, h)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            If _gallery.ShowGroupCaption Then
                For Each kv In _groupRects
                    Dim r = New Rectangle(kv.Key.X, kv.Key.Y, Math.Max(kv.Key.Width, ClientSize.Width), GroupCaptionHeight - 2)
                    g.FillRectangle(SystemBrushes.Control, r)
                    TextRenderer.DrawText(g, kv.Value.Caption, BoldFont, New Rectangle(r.X + 4, r.Y, r.Width - 4, r.Height),
                                          SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                Next
            End If
            Dim imgSize = If(_gallery.ImageSize.IsEmpty, New Size(64, 64), _gallery.ImageSize)
            For Each kv In _cells
                Dim r = kv.Key
                Dim it = kv.Value
                If it.Checked Then
                    Using b As New SolidBrush(ControlPaint.Light(SystemColors.Highlight, 1.4F))
                        g.FillRectangle(b, r)
                    End Using
                    g.DrawRectangle(SystemPens.Highlight, r.X, r.Y, r.Width - 1, r.Height - 1)
                ElseIf it Is _hot Then
                    Using b As New SolidBrush(ControlPaint.Light(SystemColors.Highlight, 1.8F))
                        g.FillRectangle(b, r)
                    End Using
                End If
                Dim box = New Rectangle(r.X + CellPad, r.Y + CellPad, r.Width - 2 * CellPad, imgSize.Height)
                Dim imgArgs As New GalleryItemCustomDrawEventArgs(it, g, box)
                RaiseEvent CustomDrawItemImage(Me, imgArgs)
                _gallery.RaiseCustomDrawItemImage(imgArgs)
                If Not imgArgs.Handled AndAlso it.Image IsNot Nothing Then
                    Try
                        g.DrawImage(it.Image, ImageRect(it.Image, box))
                    Catch
                    End Try
                End If
                If _gallery.ShowItemText Then
                    Dim tr = New Rectangle(r.X + 2, box.Bottom + 1, r.Width - 4, CaptionHeight - 2)
                    Dim textArgs As New GalleryItemCustomDrawEventArgs(it, g, tr)
                    RaiseEvent CustomDrawItemText(Me, textArgs)
                    _gallery.RaiseCustomDrawItemText(textArgs)
                    If Not textArgs.Handled Then
                        Dim fc = it.AppearanceCaption.Normal.ForeColor
                        If fc.IsEmpty Then fc = _gallery.Appearance.ItemCaptionAppearance.Normal.ForeColor
                        If fc.IsEmpty Then fc = SystemColors.ControlText
                        TextRenderer.DrawText(g, it.Caption, Font, tr, fc,
                                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
                    End If
                End If
            Next
        End Sub

        Private ReadOnly Property BoldFont As Font
            Get
                If _boldFont Is Nothing Then _boldFont = New Font(Font, FontStyle.Bold)
                Return _boldFont
            End Get
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            _boldFont = Nothing
        End Sub

        ''' <summary>The group and item under a point given in the control's client coordinates.</summary>
        Public Function CalcHitInfo(p As Point) As ViewInfo.RibbonHitInfo
            Dim hi As New ViewInfo.RibbonHitInfo With {.HitPoint = p}
            Dim q = New Point(p.X - AutoScrollPosition.X, p.Y - AutoScrollPosition.Y)
            For Each kv In _groupRects
                If kv.Key.Contains(q) Then hi.GalleryItemGroup = kv.Value
            Next
            For Each kv In _cells
                If kv.Key.Contains(q) Then
                    hi.GalleryItem = kv.Value
                    hi.GalleryItemGroup = kv.Value.GalleryGroup
                End If
            Next
            Return hi
        End Function

        Private Function ItemAt(p As Point) As GalleryItem
            Return CalcHitInfo(p).GalleryItem
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim it = ItemAt(e.Location)
            If it IsNot _hot Then
                _hot = it
                _tip.SetToolTip(Me, If(it Is Nothing, "", If(it.Hint <> "", it.Hint, it.Description)))
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim it = ItemAt(e.Location)
            If it Is Nothing Then Return
            Dim args As New GalleryItemClickEventArgs(_gallery, it)
            If e.Button = MouseButtons.Right Then
                RaiseEvent ItemRightClick(Me, args)
                _gallery.RaiseItemRightClick(args)
                Return
            End If
            If e.Button <> MouseButtons.Left Then Return
            ToggleCheck(it)
            RaiseEvent ItemClick(Me, args)
            _gallery.RaiseItemClick(args)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim it = ItemAt(e.Location)
            If it Is Nothing Then Return
            Dim args As New GalleryItemClickEventArgs(_gallery, it)
            RaiseEvent ItemDoubleClick(Me, args)
            _gallery.RaiseItemDoubleClick(args)
        End Sub

        Private Sub ToggleCheck(it As GalleryItem)
            Select Case _gallery.ItemCheckMode
                Case DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.Multiple
                    it.Checked = Not it.Checked
                Case DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheck, DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleRadio
                    Dim newState = If(_gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleRadio, True, Not it.Checked)
                    For Each g In _gallery.Groups
                        For Each other In g.Items
                            If other IsNot it Then other.Checked = False
                        Next
                    Next
                    it.Checked = newState
                Case DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheckInGroup, DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleRadioInGroup
                    Dim newState = If(_gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleRadioInGroup, True, Not it.Checked)
                    If it.GalleryGroup IsNot Nothing Then
                        For Each other In it.GalleryGroup.Items
                            If other IsNot it Then other.Checked = False
                        Next
                    End If
                    it.Checked = newState
            End Select
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            GalleryChanged()
        End Sub
    End Class
End Namespace

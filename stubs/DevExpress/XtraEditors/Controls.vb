' Stand-in for DevExpress.XtraEditors.Controls (DevExpress WinForms suite): the editors' enums, buttons, item
' collections and event arguments.

Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates the DevExpress editor enums, editor buttons, item collections and event arguments.
    ''' The collections raise CollectionChanged on each change, and ComboBoxItemCollection batches
    ''' these between BeginUpdate and EndUpdate. A button's own Changed reaches its collection's
    ''' event.
    ''' </summary>
    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum RadioGroupItemsLayout
        [Default]
        Column
        Columns
        Flow
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = -1
        Close = 0
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Ellipsis
        Redo
        Undo
        Combo
        Delete
        Search
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        DropDown
        Clear
        Separator
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        UserDefined
    End Enum

    Public Enum StyleIndeterminate
        Inactive
        Grayed
        Unchecked
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ShowDropDown
        Never
        SingleClick
        DoubleClick
    End Enum

    Public Enum PopupBorderStyles
        [Default]
        Simple
        Flat
        Style3D
        NoBorder
    End Enum

    Public Enum PictureStoreMode
        [Default]
        [Image]
        ByteArray
    End Enum

    Public Enum ExceptionMode
        [Default]
        DisplayError
        ThrowException
        NoAction
        Ignore
    End Enum

    ''' <summary>A button at an edge of a ButtonEdit (the drop-down arrow of a combo box, a "..." button...).</summary>
    Public Class EditorButton
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _caption As String = ""
        Private _kind As ButtonPredefines = ButtonPredefines.Ellipsis

        Friend Event Changed As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            _kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.New(kind)
            _caption = If(caption, "")
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image)
            Me.New(kind, caption)
            Me.Width = width
            _enabled = enabled
            _visible = visible
            Me.IsLeft = isLeft
            Me.ImageLocation = imageLocation
            Me.Image = image
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut,
                       appearance As AppearanceObject, toolTip As String, tag As Object, superTip As SuperToolTip,
                       enableImageTransparency As Boolean)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image)
            Me.Shortcut = shortcut
            If appearance IsNot Nothing Then Me.Appearance.Assign(appearance)
            Me.ToolTip = If(toolTip, "")
            Me.Tag = tag
            Me.SuperTip = superTip
            Me.EnableImageTransparency = enableImageTransparency
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image, imageUri As String,
                       shortcut As KeyShortcut, appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String,
                       tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            ' The hovered, pressed and disabled appearances passed here are dropped in this stub,
            ' whereas DevExpress keeps them as the button's AppearanceHovered, AppearancePressed
            ' and AppearanceDisabled.
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag,
                   superTip, enableImageTransparency)
            Me.ImageUri.Uri = If(imageUri, "")
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject, toolTip As String,
                       tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            ' As in the overload above, this stub drops the hovered, pressed and disabled
            ' appearances, which DevExpress keeps on the button.
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag,
                   superTip, enableImageTransparency)
        End Sub

        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property ImageLocation As ImageLocation
        Public Property Image As Image
        Public ReadOnly Property ImageUri As New DxImageUri
        Public Property Shortcut As KeyShortcut = KeyShortcut.Empty
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ToolTip As String = ""
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property EnableImageTransparency As Boolean
        Public Property IsDefaultButton As Boolean

        ''' <summary>True for the button an editor's settings start with; the designer's AddRange replaces it.</summary>
        Friend Property CreatedByDefault As Boolean

        ''' <summary>The index of this button in its collection.</summary>
        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.IndexOf(Me))
            End Get
        End Property

        Friend Property Collection As EditorButtonCollection

        ''' <summary>The text drawn on the button for its kind.</summary>
        Friend Function GetDisplayCaption() As String
            If _caption <> "" Then Return _caption
            Select Case _kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return ChrW(&H25BC)
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return ChrW(&H25B2)
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return ChrW(&H25C4)
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return ChrW(&H25BA)
                Case ButtonPredefines.Ellipsis : Return "..."
                Case ButtonPredefines.Delete, ButtonPredefines.Close, ButtonPredefines.Clear : Return "x"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Redo : Return ChrW(&H21B7)
                Case ButtonPredefines.Undo : Return ChrW(&H21B6)
                Case Else : Return If(Image Is Nothing, "...", "")
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(buttons As EditorButton())
            If buttons Is Nothing Then Return
            For i = Count - 1 To 0 Step -1
                If Me(i).CreatedByDefault Then RemoveAt(i)
            Next
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            Hook(item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            MyBase.SetItem(index, item)
            Hook(item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            If item IsNot Nothing Then
                RemoveHandler item.Changed, AddressOf OnButtonChanged
                item.Collection = Nothing
            End If
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each btn As EditorButton In Me
                RemoveHandler btn.Changed, AddressOf OnButtonChanged
                btn.Collection = Nothing
            Next
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Hook(item As EditorButton)
            If item Is Nothing Then Return
            item.Collection = Me
            AddHandler item.Changed, AddressOf OnButtonChanged
        End Sub

        Private Sub OnButtonChanged(sender As Object, e As EventArgs)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(b) b.Visible)
            End Get
        End Property

        Public Sub Assign(source As EditorButtonCollection)
            If source Is Nothing OrElse source Is Me Then Return
            Clear()
            For Each b In source
                ' In this stub, the copy gets only kind, caption, width, state, side, image
                ' location, image, tag, tooltip and shortcut. Appearance, SuperTip, ImageUri,
                ' EnableImageTransparency and IsDefaultButton are not copied, unlike DevExpress.
                Dim copy As New EditorButton(b.Kind, b.Caption, b.Width, b.Enabled, b.Visible, b.IsLeft, b.ImageLocation, b.Image)
                copy.Tag = b.Tag : copy.ToolTip = b.ToolTip : copy.Shortcut = b.Shortcut
                Add(copy)
            Next
        End Sub
    End Class

    ''' <summary>The items of a combo box (strings or any objects).</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Private _updating As Integer

        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(items As Object())
            If items Is Nothing Then Return
            BeginUpdate()
            Try
                For Each i In items
                    Add(i)
                Next
            Finally
                EndUpdate()
            End Try
        End Sub

        Public Sub AddRange(items As ICollection)
            If items Is Nothing Then Return
            BeginUpdate()
            Try
                For Each i In items
                    Add(i)
                Next
            Finally
                EndUpdate()
            End Try
        End Sub

        Public Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Sub EndUpdate()
            If _updating > 0 Then _updating -= 1
            If _updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Changed()
            If _updating = 0 Then RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub

        ''' <summary>The index of an item equal to the value (or, for a text, an item with that text).</summary>
        Friend Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim i = IndexOf(value)
            If i >= 0 Then Return i
            Dim text = value.ToString()
            For i = 0 To Count - 1
                If Me(i) IsNot Nothing AndAlso Me(i).ToString() = text Then Return i
            Next
            Return -1
        End Function

        Public Sub Assign(source As ComboBoxItemCollection)
            If source Is Nothing OrElse source Is Me Then Return
            BeginUpdate()
            Clear()
            For Each i In source
                Add(i)
            Next
            EndUpdate()
        End Sub
    End Class

    ''' <summary>An item of a RadioGroup: the value it stands for and the caption it shows.</summary>
    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub

        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object)
            Me.New(value, description, enabled)
            Me.Tag = tag
        End Sub

        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)

        Public Event CollectionChanged As EventHandler

        Public Sub AddRange(newItems As RadioGroupItem())
            If newItems Is Nothing Then Return
            For Each i In newItems
                Items.Add(i)
            Next
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Public Function GetItemIndexByValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            If value IsNot Nothing Then
                For i = 0 To Count - 1
                    If Me(i).Value IsNot Nothing AndAlso Me(i).Value.ToString() = value.ToString() Then Return i
                Next
            End If
            Return -1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As RadioGroupItem)
            MyBase.SetItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The value an editor is about to take; Cancel keeps the old one.</summary>
    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public Sub New(oldValue As Object, newValue As Object, cancel As Boolean)
            MyBase.New(cancel)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub

        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ''' <summary>The value typed into a cell editor, to be checked before it is stored.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

    Public Class InvalidValueExceptionEventArgs
        Inherits EventArgs

        Public Sub New(errorText As String, value As Object)
            Me.ErrorText = errorText
            Me.Value = value
        End Sub

        Public Property ErrorText As String
        Public Property Value As Object
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.Default
        Public Property WindowCaption As String = ""
    End Class

    Public Delegate Sub InvalidValueExceptionEventHandler(sender As Object, e As InvalidValueExceptionEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub ConvertEditValueEventHandler(sender As Object, e As ConvertEditValueEventArgs)

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(value As Object, displayText As String)
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Delegate Sub CustomDisplayTextEventHandler(sender As Object, e As CustomDisplayTextEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs

        Public Sub New(value As Object, accept As Boolean)
            Me.Value = value
            Me.AcceptValue = accept
        End Sub

        Public Property Value As Object
        Public Property AcceptValue As Boolean
    End Class

    Public Delegate Sub CloseUpEventHandler(sender As Object, e As CloseUpEventArgs)
End Namespace

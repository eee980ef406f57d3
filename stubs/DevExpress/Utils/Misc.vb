' Stand-in for DevExpress.Utils (DevExpress WinForms suite): small shared types (points, shortcuts, mouse
' arguments, image collections, layout enums).

Imports System.Runtime.Serialization

Namespace DevExpress.Utils

    ''' <summary>A point with Single coordinates (report controls' LocationFloat).</summary>
    <Serializable>
    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub

        Public Sub New(p As PointF)
            Me.New(p.X, p.Y)
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return X = 0 AndAlso Y = 0
            End Get
        End Property

        Public Function ToPointF() As PointF
            Return New PointF(X, Y)
        End Function

        Public Shared Widening Operator CType(p As PointFloat) As PointF
            Return New PointF(p.X, p.Y)
        End Operator

        Public Shared Widening Operator CType(p As PointF) As PointFloat
            Return New PointFloat(p.X, p.Y)
        End Operator

        Public Overrides Function ToString() As String
            Return String.Format("{0}, {1}", X, Y)
        End Function
    End Structure

    ''' <summary>A keyboard shortcut (editor buttons, popup close keys).</summary>
    Public Class KeyShortcut
        Public Sub New()
            Me.New(Keys.None)
        End Sub

        Public Sub New(key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys

        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> Keys.None
            End Get
        End Property

        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)

        Public Overrides Function ToString() As String
            Return If(Key = Keys.None, "", Key.ToString())
        End Function
    End Class

    ''' <summary>Mouse arguments that DevExpress controls raise; Handled stops the control's own handling.</summary>
    Public Class DXMouseEventArgs
        Inherits MouseEventArgs

        Public Sub New(buttons As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(buttons, clicks, x, y, delta)
        End Sub

        Public Sub New(e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Sub

        Public Property Handled As Boolean
        Public Property IsHMouseWheel As Boolean

        ''' <summary>The given arguments as DXMouseEventArgs (wrapped when they are plain MouseEventArgs).</summary>
        Public Shared Function GetMouseArgs(e As EventArgs) As DXMouseEventArgs
            Dim dx = TryCast(e, DXMouseEventArgs)
            If dx IsNot Nothing Then Return dx
            Dim m = TryCast(e, MouseEventArgs)
            If m IsNot Nothing Then Return New DXMouseEventArgs(m)
            Dim p = Control.MousePosition
            Return New DXMouseEventArgs(Control.MouseButtons, 1, p.X, p.Y, 0)
        End Function

        ''' <summary>Arguments for a mouse event on a control at the pointer's current place.</summary>
        Public Shared Function GetMouseArgs(control As Control, e As EventArgs) As DXMouseEventArgs
            Dim dx = TryCast(e, DXMouseEventArgs)
            If dx IsNot Nothing Then Return dx
            Dim m = TryCast(e, MouseEventArgs)
            If m IsNot Nothing Then Return New DXMouseEventArgs(m)
            Dim p = If(control Is Nothing, Control.MousePosition, control.PointToClient(Control.MousePosition))
            Return New DXMouseEventArgs(Control.MouseButtons, 1, p.X, p.Y, 0)
        End Function
    End Class

    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
        DoubleClick
    End Enum

    Public Enum ToolTipType
        [Default]
        Standard
        SuperTip
        Flyout
    End Enum

    ''' <summary>The stream of images that the designer writes for an ImageCollection.</summary>
    <Serializable, TypeConverter(GetType(ImageCollectionStreamerConverter))>
    Public Class ImageCollectionStreamer
        Implements ISerializable

        Public ReadOnly Property Images As New List(Of Image)

        Public Sub New()
        End Sub

        Public Sub New(collection As ImageCollection)
            If collection IsNot Nothing Then Images.AddRange(collection.Images)
        End Sub

        Protected Sub New(info As SerializationInfo, context As StreamingContext)
            Dim count As Integer = 0
            Try
                count = info.GetInt32("Count")
            Catch ex As SerializationException
            End Try
            For i = 0 To count - 1
                Dim img = TryCast(info.GetValue("Image" & i, GetType(Image)), Image)
                If img IsNot Nothing Then Images.Add(img)
            Next
        End Sub

        Public Sub GetObjectData(info As SerializationInfo, context As StreamingContext) Implements ISerializable.GetObjectData
            info.AddValue("Count", Images.Count)
            For i = 0 To Images.Count - 1
                info.AddValue("Image" & i, Images(i), GetType(Image))
            Next
        End Sub
    End Class

    ''' <summary>Reads an image stream kept as text in a resource file; an empty text is a stream of no images.</summary>
    Public Class ImageCollectionStreamerConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" Then Return New ImageCollectionStreamer()
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    ''' <summary>A list of images that controls pick by index.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _images As New List(Of Image)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As List(Of Image)
            Get
                Return _images
            End Get
        End Property

        Public Property ImageSize As New Size(16, 16)

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return New ImageCollectionStreamer(Me)
            End Get
            Set(value As ImageCollectionStreamer)
                _images.Clear()
                If value IsNot Nothing Then _images.AddRange(value.Images)
            End Set
        End Property

        Public Sub AddImage(image As Image)
            _images.Add(image)
        End Sub

        ''' <summary>
        ''' The key is ignored here, so an image can only be reached by its index, whereas
        ''' DevExpress keeps the key so the image can also be found by that name.
        ''' </summary>
        Public Sub AddImage(image As Image, key As String)
            _images.Add(image)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An image given by a name in DevExpress's image gallery (e.g. "Redo;Size16x16"): kept, not drawn.</summary>
    Public Class DxImageUri
        Public Property Uri As String = ""

        ''' <summary>
        ''' HasImage is fixed at False in this stub for any Uri, whereas DevExpress gives True when
        ''' the Uri names an image in its gallery.
        ''' </summary>
        Public ReadOnly Property HasImage As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return Uri
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing

    Public Enum ImageLayoutMode
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Stretch
        ZoomInside
        ZoomOutside
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum
End Namespace

Namespace DevExpress.Utils.Controls

    Public Enum SnapMode
        None
        OwnerControl
        OwnerForm
        SnapForms
        All
        [Default]
    End Enum
End Namespace

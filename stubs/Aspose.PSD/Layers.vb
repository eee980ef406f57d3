' Stand-in for Aspose.PSD's layers (Aspose.PSD.FileFormats.Psd.Layers): a layer is a 32-bit ARGB bitmap placed on the
' canvas at (Left, Top), with a name, an opacity and an optional mask; a text layer draws its text into its bitmap
' with System.Drawing.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Aspose.PSD.FileFormats.Psd.Layers.Text

Namespace Aspose.PSD.FileFormats.Psd.Layers

    ''' <summary>A layer's mask: a grey level (0 hides, 255 shows) for each pixel of its rectangle on the canvas, DefaultColor outside it.</summary>
    Public Class LayerMaskData
        Friend Left As Integer
        Friend Top As Integer
        Friend Width As Integer
        Friend Height As Integer
        Friend DefaultColor As Byte = 255
        Friend ImageData As Byte() = {}

        ''' <summary>The mask's level at a canvas point.</summary>
        Friend Function LevelAt(x As Integer, y As Integer) As Byte
            Dim mx = x - Left, my = y - Top
            If mx < 0 OrElse my < 0 OrElse mx >= Width OrElse my >= Height Then Return DefaultColor
            Return ImageData(my * Width + mx)
        End Function
    End Class

    Public Class Layer
        Inherits Image

        Friend Picture As Bitmap
        Friend Opacity As Byte = 255
        Friend Visible As Boolean = True
        Private mask As LayerMaskData

        ''' <summary>A layer holding the image read from the stream (any format System.Drawing reads), at (0, 0).</summary>
        Public Sub New(stream As Stream)
            Using ms As New MemoryStream()
                stream.CopyTo(ms)
                ms.Position = 0
                Using source = System.Drawing.Image.FromStream(ms)
                    Picture = Pixels.ToArgbBitmap(source)
                End Using
            End Using
            DisplayName = "Layer"
        End Sub

        Friend Sub New(bitmap As Bitmap, name As String)
            Me.Picture = bitmap
            DisplayName = name
        End Sub

        Public Property DisplayName As String
        Public Property Left As Integer
        Public Property Top As Integer

        Public Overrides ReadOnly Property Width As Integer
            Get
                Return Picture.Width
            End Get
        End Property

        Public Overrides ReadOnly Property Height As Integer
            Get
                Return Picture.Height
            End Get
        End Property

        Public ReadOnly Property LayerMaskData As LayerMaskData
            Get
                Return mask
            End Get
        End Property

        ''' <summary>Gives the layer a mask (Nothing removes it).</summary>
        Public Sub AddLayerMask(layerMask As LayerMaskData)
            mask = layerMask
        End Sub

        ''' <summary>Scales the layer's pixels to the new size, its top-left corner staying where it is.</summary>
        Public Sub Resize(newWidth As Integer, newHeight As Integer)
            If newWidth <= 0 OrElse newHeight <= 0 Then Throw New ArgumentOutOfRangeException("newWidth", "The new size must be positive.")
            If newWidth = Picture.Width AndAlso newHeight = Picture.Height Then Return
            Dim scaled As New Bitmap(newWidth, newHeight, PixelFormat.Format32bppArgb)
            Using g = Graphics.FromImage(scaled)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                Using attributes As New ImageAttributes()
                    attributes.SetWrapMode(Drawing2D.WrapMode.TileFlipXY)
                    g.DrawImage(Picture, New System.Drawing.Rectangle(0, 0, newWidth, newHeight), 0, 0, Picture.Width, Picture.Height, GraphicsUnit.Pixel, attributes)
                End Using
            End Using
            Picture.Dispose()
            Picture = scaled
        End Sub

        ''' <summary>The layer's pixels as they show on the canvas: its alpha times its opacity and its mask.</summary>
        Friend Function Effective() As Bitmap
            Dim argb = Pixels.GetArgb(Picture)
            If Opacity < 255 OrElse mask IsNot Nothing Then
                For y = 0 To Picture.Height - 1
                    For x = 0 To Picture.Width - 1
                        Dim i = y * Picture.Width + x
                        Dim a = (argb(i) >> 24) And &HFF
                        a = a * Opacity \ 255
                        If mask IsNot Nothing Then a = a * mask.LevelAt(Left + x, Top + y) \ 255
                        argb(i) = (a << 24) Or (argb(i) And &HFFFFFF)
                    Next
                Next
            End If
            Return Pixels.FromArgb(Picture.Width, Picture.Height, argb)
        End Function

        Public Overrides Sub Dispose()
            If Picture IsNot Nothing Then Picture.Dispose()
        End Sub
    End Class

    ''' <summary>A text layer: its text drawn in one style (font, size in pixels, fill colour); the bitmap is the text's extent.</summary>
    Public Class TextLayer
        Inherits Layer

        Private ReadOnly data As TextData

        Friend Sub New(text As String, area As Rectangle)
            MyBase.New(New Bitmap(1, 1, PixelFormat.Format32bppArgb), text)
            Left = area.X
            Top = area.Y
            data = New TextData(Me, text)
            Render()
        End Sub

        ''' <summary>A text layer read from a file: its pixels as they were, and its text when the file gave it.</summary>
        Friend Sub New(bitmap As Bitmap, name As String, text As String)
            MyBase.New(bitmap, name)
            data = New TextData(Me, If(text, ""))
        End Sub

        Public ReadOnly Property TextData As IText
            Get
                Return data
            End Get
        End Property

        ''' <summary>Replaces the text, keeping its style, and draws it again.</summary>
        Public Sub UpdateText(text As String)
            data.Portion.Text = text
            Render()
        End Sub

        Friend Sub Render()
            Dim style = data.Portion.Style
            Dim family = FontSettings.FamilyOf(style.FontName)
            Dim size = CSng(Math.Max(1, style.FontSize))
            Dim font As Font
            Try
                font = New Font(If(family, FontFamily.GenericSansSerif.Name), size, FontStyle.Regular, GraphicsUnit.Pixel)
            Catch ex As ArgumentException
                font = New Font(FontFamily.GenericSansSerif, size, FontStyle.Regular, GraphicsUnit.Pixel)
            End Try
            Using font
                Dim text = If(data.Portion.Text, "")
                Dim measured As SizeF
                Using probe As New Bitmap(1, 1), g = Graphics.FromImage(probe)
                    measured = g.MeasureString(text, font, PointF.Empty, StringFormat.GenericTypographic)
                End Using
                Dim w = Math.Max(1, CInt(Math.Ceiling(measured.Width)))
                Dim h = Math.Max(1, CInt(Math.Ceiling(measured.Height)))
                Dim b As New Bitmap(w, h, PixelFormat.Format32bppArgb)
                Using g = Graphics.FromImage(b), brush As New SolidBrush(style.FillColor.ToDrawing())
                    g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                    g.DrawString(text, font, brush, PointF.Empty, StringFormat.GenericTypographic)
                End Using
                Picture.Dispose()
                Picture = b
            End Using
        End Sub
    End Class

    Friend Class TextData
        Implements IText

        Private ReadOnly owner As TextLayer
        Friend ReadOnly Portion As TextPortion

        Friend Sub New(owner As TextLayer, text As String)
            Me.owner = owner
            Portion = New TextPortion With {.Text = text}
        End Sub

        Public ReadOnly Property Items As ITextPortion() Implements IText.Items
            Get
                Return {Portion}
            End Get
        End Property

        Public Sub UpdateLayerData() Implements IText.UpdateLayerData
            owner.Render()
        End Sub
    End Class

    Friend Class TextPortion
        Implements ITextPortion
        Friend Text As String
        Public ReadOnly Property Style As ITextStyle = New TextStyle() Implements ITextPortion.Style
    End Class

    Friend Class TextStyle
        Implements ITextStyle
        Public Property FontName As String Implements ITextStyle.FontName
        Public Property FontSize As Double = 12 Implements ITextStyle.FontSize
        Public Property FillColor As Color = Color.FromArgb(System.Drawing.Color.Black.ToArgb()) Implements ITextStyle.FillColor
    End Class
End Namespace

Namespace Aspose.PSD.FileFormats.Psd.Layers.Text

    ''' <summary>A text layer's text: its portions, and UpdateLayerData to draw the layer again after a style change.</summary>
    Public Interface IText
        ReadOnly Property Items As ITextPortion()
        Sub UpdateLayerData()
    End Interface

    Public Interface ITextPortion
        ReadOnly Property Style As ITextStyle
    End Interface

    Public Interface ITextStyle
        Property FontName As String
        Property FontSize As Double
        Property FillColor As Color
    End Interface
End Namespace

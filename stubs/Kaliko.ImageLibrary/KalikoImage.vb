' Stand-in for Kaliko.ImageLibrary's KalikoImage: an image held as a 32-bit ARGB System.Drawing bitmap that other
' images are drawn onto and that is saved in a given format and resolution.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace Kaliko.ImageLibrary

    Public Class KalikoImage
        Implements IDisposable

        Private bitmap As Bitmap

        ''' <summary>A new transparent image of the given size.</summary>
        Public Sub New(size As Size)
            bitmap = New Bitmap(size.Width, size.Height, PixelFormat.Format32bppArgb)
        End Sub

        ''' <summary>The image of a file; the file is read once and not kept open.</summary>
        Public Sub New(fileName As String)
            Using source = Image.FromStream(New MemoryStream(File.ReadAllBytes(fileName)))
                bitmap = Copy(source)
            End Using
        End Sub

        ''' <summary>A copy of an image (its resolution kept).</summary>
        Public Sub New(image As Image)
            bitmap = Copy(image)
        End Sub

        Private Shared Function Copy(source As Image) As Bitmap
            Dim b As New Bitmap(source.Width, source.Height, PixelFormat.Format32bppArgb)
            b.SetResolution(source.HorizontalResolution, source.VerticalResolution)
            Using g = Graphics.FromImage(b)
                g.DrawImage(source, New Rectangle(0, 0, source.Width, source.Height))
            End Using
            Return b
        End Function

        Public ReadOnly Property Width As Integer
            Get
                Return bitmap.Width
            End Get
        End Property

        Public ReadOnly Property Height As Integer
            Get
                Return bitmap.Height
            End Get
        End Property

        Public Property HorizontalResolution As Single
            Get
                Return bitmap.HorizontalResolution
            End Get
            Set(value As Single)
                bitmap.SetResolution(value, bitmap.VerticalResolution)
            End Set
        End Property

        Public Property VerticalResolution As Single
            Get
                Return bitmap.VerticalResolution
            End Get
            Set(value As Single)
                bitmap.SetResolution(bitmap.HorizontalResolution, value)
            End Set
        End Property

        ''' <summary>Draws another image over this one with its top-left corner at (x, y), pixel for pixel (its own resolution aside), blending by its alpha.</summary>
        Public Sub BlitImage(image As KalikoImage, x As Integer, y As Integer)
            Using g = Graphics.FromImage(bitmap)
                g.CompositingMode = Drawing2D.CompositingMode.SourceOver
                g.DrawImage(image.bitmap, New Rectangle(x, y, image.Width, image.Height), New Rectangle(0, 0, image.Width, image.Height), GraphicsUnit.Pixel)
            End Using
        End Sub

        ''' <summary>Saves the image in the format; with keepResolution the file carries the image's resolution, else 96 dpi.</summary>
        Public Sub SaveImage(fileName As String, format As ImageFormat, keepResolution As Boolean)
            If keepResolution Then
                bitmap.Save(fileName, format)
            Else
                Using b = Copy(bitmap)
                    b.SetResolution(96, 96)
                    b.Save(fileName, format)
                End Using
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If bitmap IsNot Nothing Then bitmap.Dispose()
            bitmap = Nothing
        End Sub
    End Class
End Namespace

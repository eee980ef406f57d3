' Stand-in for Aspose.PSD's PsdImage (Aspose.PSD.FileFormats.Psd): a Photoshop canvas with its layers kept as bitmaps.
' ToBitmap flattens the visible layers (normal blending, opacity and masks); Save writes a Photoshop file with the
' layers as pixel layers and the flattened image. Unlicensed, both carry the evaluation mark.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Aspose.PSD.FileFormats.Psd.Layers
Imports Aspose.PSD.ImageOptions

Namespace Aspose.PSD.FileFormats.Psd

    Public Class PsdImage
        Inherits Image

        Private ReadOnly canvasWidth As Integer
        Private ReadOnly canvasHeight As Integer
        Private layerList As New List(Of Layer)
        Friend Resolution As Double = 72
        Friend ReadOnlyMode As Boolean
        ''' <summary>The file's flattened image, used when the file has no layers.</summary>
        Friend Composite As Bitmap

        ''' <summary>A new transparent canvas with one empty layer.</summary>
        Public Sub New(width As Integer, height As Integer)
            Me.New(width, height, True)
        End Sub

        Friend Sub New(width As Integer, height As Integer, withFirstLayer As Boolean)
            If width <= 0 OrElse height <= 0 Then Throw New ArgumentOutOfRangeException("width", "The size must be positive.")
            canvasWidth = width
            canvasHeight = height
            If withFirstLayer Then layerList.Add(New Layer(New Bitmap(width, height, PixelFormat.Format32bppArgb), "Layer 0"))
        End Sub

        Public Overrides ReadOnly Property Width As Integer
            Get
                Return canvasWidth
            End Get
        End Property

        Public Overrides ReadOnly Property Height As Integer
            Get
                Return canvasHeight
            End Get
        End Property

        ''' <summary>The layers, bottom first.</summary>
        Public Property Layers As Layer()
            Get
                Return layerList.ToArray()
            End Get
            Set(value As Layer())
                layerList = New List(Of Layer)(If(value, {}))
            End Set
        End Property

        ''' <summary>Puts the layer on top.</summary>
        Public Sub AddLayer(layer As Layer)
            layerList.Add(layer)
        End Sub

        ''' <summary>Puts a new text layer on top, its text drawn from the rectangle's top-left corner; returns it.</summary>
        Public Function AddTextLayer(text As String, rect As Rectangle) As TextLayer
            Dim layer As New TextLayer(text, rect)
            layerList.Add(layer)
            Return layer
        End Function

        ''' <summary>The flattened image, with the evaluation mark.</summary>
        Public Function ToBitmap() As Bitmap
            Dim flat = Flatten()
            Evaluation.Mark(flat)
            Return flat
        End Function

        ''' <summary>Writes the canvas as a Photoshop file (PSB when a side is over 30000 pixels), with the evaluation mark.</summary>
        Public Sub Save(filePath As String, options As ImageOptionsBase)
            If ReadOnlyMode Then Throw New InvalidOperationException("The image was loaded in read-only mode and can't be saved.")
            Dim flat = Flatten()
            Evaluation.Mark(flat)
            Dim saved = New List(Of Layer)(layerList)
            saved.Add(Evaluation.MarkLayer(canvasWidth, canvasHeight))
            Using fs = File.Create(filePath)
                PsdFile.Write(fs, canvasWidth, canvasHeight, Resolution, saved, flat)
            End Using
            flat.Dispose()
        End Sub

        ''' <summary>The visible layers drawn bottom to top onto a transparent canvas; with no layers, the file's flattened image.</summary>
        Friend Function Flatten() As Bitmap
            Dim flat As New Bitmap(canvasWidth, canvasHeight, PixelFormat.Format32bppArgb)
            flat.SetResolution(CSng(Resolution), CSng(Resolution))
            Using g = Graphics.FromImage(flat)
                g.CompositingMode = Drawing2D.CompositingMode.SourceOver
                If layerList.Count = 0 AndAlso Composite IsNot Nothing Then
                    g.DrawImage(Composite, New System.Drawing.Rectangle(0, 0, canvasWidth, canvasHeight), New System.Drawing.Rectangle(0, 0, Composite.Width, Composite.Height), GraphicsUnit.Pixel)
                End If
                For Each layer In layerList
                    If Not layer.Visible OrElse layer.Width = 0 OrElse layer.Height = 0 Then Continue For
                    Using pixels = layer.Effective()
                        g.DrawImage(pixels, New System.Drawing.Rectangle(layer.Left, layer.Top, pixels.Width, pixels.Height), New System.Drawing.Rectangle(0, 0, pixels.Width, pixels.Height), GraphicsUnit.Pixel)
                    End Using
                Next
            End Using
            Return flat
        End Function

        Public Overrides Sub Dispose()
            For Each layer In layerList
                layer.Dispose()
            Next
            If Composite IsNot Nothing Then Composite.Dispose()
        End Sub
    End Class

    ''' <summary>The evaluation mark that the unlicensed library puts on every image it puts out.</summary>
    Friend Module Evaluation
        Private Const MarkText As String = "Evaluation only: Aspose.PSD stand-in, no licence"

        Friend Sub Mark(target As Bitmap)
            If License.IsLicensed Then Return
            Using g = Graphics.FromImage(target)
                Draw(g, target.Width, target.Height)
            End Using
        End Sub

        Friend Function MarkLayer(width As Integer, height As Integer) As Layer
            Dim b As New Bitmap(width, height, PixelFormat.Format32bppArgb)
            Using g = Graphics.FromImage(b)
                Draw(g, width, height)
            End Using
            Return New Layer(b, "Evaluation")
        End Function

        Private Sub Draw(g As Graphics, width As Integer, height As Integer)
            Dim size = Math.Max(8, Math.Min(width, height) \ 20)
            Using font As New Font(FontFamily.GenericSansSerif, size, FontStyle.Bold, GraphicsUnit.Pixel), brush As New SolidBrush(System.Drawing.Color.FromArgb(160, 255, 0, 0))
                g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                g.DrawString(MarkText, font, brush, New RectangleF(0, 0, width, height))
            End Using
        End Sub
    End Module
End Namespace

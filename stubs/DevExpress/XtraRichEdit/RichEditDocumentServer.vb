' Stand-in for DevExpress.XtraRichEdit and DevExpress.XtraRichEdit.API.Native (DevExpress WinForms suite): RichEditDocumentServer, its Document (sections with page size and margins, inline images) and the PDF export.

Imports System.IO

Namespace DevExpress.XtraRichEdit

    ''' <summary>A document without a view: built through Document and exported to PDF.</summary>
    Public Class RichEditDocumentServer
        Implements IDisposable

        Private ReadOnly _document As New API.Native.Document()

        Public ReadOnly Property Document As API.Native.Document
            Get
                Return _document
            End Get
        End Property

        ''' <summary>Writes the document as PDF: one page per section page, images laid out inline inside the
        ''' margins, left to right and top to bottom, starting a new page when one is full.</summary>
        Public Sub ExportToPdf(stream As Stream)
            If stream Is Nothing Then Throw New ArgumentNullException(NameOf(stream))
            Dim writer As New PdfImageWriter()
            Dim section = _document.Sections(0)
            Dim toPt = Function(v As Single) v * 72.0F / 300.0F
            Dim pageW = toPt(section.Page.Width), pageH = toPt(section.Page.Height)
            Dim left = toPt(section.Margins.Left), top = toPt(section.Margins.Top)
            Dim right = pageW - toPt(section.Margins.Right), bottom = pageH - toPt(section.Margins.Bottom)
            Dim page = writer.AddPage(pageW, pageH)
            Dim x = left, y = top, lineH = 0.0F
            For Each img In _document.Images
                Dim w = toPt(img.Size.Width), h = toPt(img.Size.Height)
                If x > left AndAlso x + w > right + 0.01F Then
                    x = left : y += lineH : lineH = 0
                End If
                If y > top AndAlso y + h > bottom + 0.01F Then
                    page = writer.AddPage(pageW, pageH)
                    x = left : y = top : lineH = 0
                End If
                page.Images.Add(New PdfImageWriter.PlacedImage With {.Image = img.Image, .Bounds = New RectangleF(x, y, w, h)})
                x += w
                lineH = Math.Max(lineH, h)
            Next
            writer.Save(stream)
        End Sub

        Public Sub ExportToPdf(fileName As String)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                ExportToPdf(fs)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each img In _document.Images
                img.Image.Dispose()
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.API.Native

    ''' <summary>The content of a rich edit document. Measures are in document units (1/300 inch).</summary>
    Public Class Document
        Private ReadOnly _sections As New SectionCollection()
        Private ReadOnly _images As New DocumentImageCollection()

        Public Sub New()
            _sections.AddSection(New Section())
        End Sub

        Public ReadOnly Property Sections As SectionCollection
            Get
                Return _sections
            End Get
        End Property

        Public ReadOnly Property Images As DocumentImageCollection
            Get
                Return _images
            End Get
        End Property
    End Class

    Public Class SectionCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of Section)

        Friend Sub New()
            MyBase.New(New List(Of Section))
        End Sub

        Friend Sub AddSection(s As Section)
            Items.Add(s)
        End Sub
    End Class

    ''' <summary>A section: its page size and margins. A new one is a Letter page (8.5 x 11 in) with 1 in margins.</summary>
    Public Class Section
        Public ReadOnly Property Page As New SectionPage()
        Public ReadOnly Property Margins As New SectionMargins()
    End Class

    Public Class SectionPage
        Public Property Width As Single = 2550
        Public Property Height As Single = 3300
    End Class

    Public Class SectionMargins
        Public Property Left As Single = 300
        Public Property Right As Single = 300
        Public Property Top As Single = 300
        Public Property Bottom As Single = 300
    End Class

    ''' <summary>An image in the document. Size is its size in document units, from its pixels and resolution.</summary>
    Public Class DocumentImage
        Friend ReadOnly Image As Image

        Friend Sub New(image As Image)
            Me.Image = image
            Dim dpiX = If(image.HorizontalResolution > 1, image.HorizontalResolution, 96.0F)
            Dim dpiY = If(image.VerticalResolution > 1, image.VerticalResolution, 96.0F)
            Size = New SizeF(image.Width / dpiX * 300.0F, image.Height / dpiY * 300.0F)
        End Sub

        Public Property Size As SizeF
    End Class

    Public Class DocumentImageCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of DocumentImage)

        Friend Sub New()
            MyBase.New(New List(Of DocumentImage))
        End Sub

        ''' <summary>Appends the image at the end of the document (a copy is kept, so the caller may dispose its own).</summary>
        Public Function Append(image As Image) As DocumentImage
            If image Is Nothing Then Throw New ArgumentNullException(NameOf(image))
            Dim copy As New Bitmap(image)
            copy.SetResolution(If(image.HorizontalResolution > 1, image.HorizontalResolution, 96.0F),
                               If(image.VerticalResolution > 1, image.VerticalResolution, 96.0F))
            Dim result As New DocumentImage(copy)
            Items.Add(result)
            Return result
        End Function
    End Class
End Namespace

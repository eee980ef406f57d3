' Stand-in for the PDF export of DevExpress.XtraRichEdit (DevExpress WinForms suite): a small PDF writer that lays out pages of images.

Imports System.IO
Imports System.IO.Compression
Imports System.Text

Namespace DevExpress.XtraRichEdit

    ''' <summary>Writes a PDF 1.4 file whose pages hold images placed at given positions (in points, from the
    ''' top-left corner of the page). Images are stored as Flate-compressed RGB on a white background.</summary>
    Friend NotInheritable Class PdfImageWriter

        Friend Class PlacedImage
            Public Image As Image
            Public Bounds As RectangleF
        End Class

        Friend Class Page
            Public Width As Single
            Public Height As Single
            Public ReadOnly Images As New List(Of PlacedImage)
        End Class

        Private ReadOnly _pages As New List(Of Page)

        Public Function AddPage(widthPt As Single, heightPt As Single) As Page
            Dim p As New Page With {.Width = widthPt, .Height = heightPt}
            _pages.Add(p)
            Return p
        End Function

        Public Sub Save(output As Stream)
            Dim body As New MemoryStream()
            Dim offsets As New List(Of Long)
            Dim writeObj = Sub(content As Byte())
                               offsets.Add(body.Position)
                               body.Write(content, 0, content.Length)
                           End Sub
            Dim ascii = Function(s As String) Encoding.ASCII.GetBytes(s)
            Dim inv = Globalization.CultureInfo.InvariantCulture

            WriteAscii(body, "%PDF-1.4" & vbLf)
            body.Write(New Byte() {AscW("%"c), &HE2, &HE3, &HCF, &HD3, 10}, 0, 6)

            ' Numbering: 1 catalog, 2 page tree, then for each page: page, contents, one object per image.
            Dim pageIds As New List(Of Integer)
            Dim nextId = 3
            For Each p In _pages
                pageIds.Add(nextId)
                nextId += 2 + p.Images.Count
            Next

            writeObj(ascii("1 0 obj" & vbLf & "<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf))
            Dim kids = String.Join(" ", pageIds.Select(Function(id) id & " 0 R"))
            writeObj(ascii(String.Format(inv, "2 0 obj" & vbLf & "<< /Type /Pages /Kids [{0}] /Count {1} >>" & vbLf & "endobj" & vbLf, kids, _pages.Count)))

            For pi = 0 To _pages.Count - 1
                Dim p = _pages(pi)
                Dim pageId = pageIds(pi)
                Dim contentId = pageId + 1
                Dim xobjects As New StringBuilder()
                Dim ops As New StringBuilder()
                For ii = 0 To p.Images.Count - 1
                    Dim im = p.Images(ii)
                    xobjects.AppendFormat(inv, "/Im{0} {1} 0 R ", ii, contentId + 1 + ii)
                    Dim b = im.Bounds
                    ops.AppendFormat(inv, "q {0:0.###} 0 0 {1:0.###} {2:0.###} {3:0.###} cm /Im{4} Do Q" & vbLf,
                                     b.Width, b.Height, b.X, p.Height - b.Y - b.Height, ii)
                Next
                writeObj(ascii(String.Format(inv,
                    "{0} 0 obj" & vbLf & "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {1:0.###} {2:0.###}] /Resources << /XObject << {3}>> >> /Contents {4} 0 R >>" & vbLf & "endobj" & vbLf,
                    pageId, p.Width, p.Height, xobjects.ToString(), contentId)))
                Dim content = Deflate(ascii(ops.ToString()))
                writeObj(Concat(ascii(String.Format(inv, "{0} 0 obj" & vbLf & "<< /Length {1} /Filter /FlateDecode >>" & vbLf & "stream" & vbLf, contentId, content.Length)),
                                content, ascii(vbLf & "endstream" & vbLf & "endobj" & vbLf)))
                For ii = 0 To p.Images.Count - 1
                    Dim w As Integer, h As Integer
                    Dim pixels = Deflate(RgbBytes(p.Images(ii).Image, w, h))
                    writeObj(Concat(ascii(String.Format(inv,
                        "{0} 0 obj" & vbLf & "<< /Type /XObject /Subtype /Image /Width {1} /Height {2} /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /FlateDecode /Length {3} >>" & vbLf & "stream" & vbLf,
                        contentId + 1 + ii, w, h, pixels.Length)), pixels, ascii(vbLf & "endstream" & vbLf & "endobj" & vbLf)))
                Next
            Next

            Dim xrefAt = body.Position
            Dim xref As New StringBuilder()
            xref.Append("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                xref.Append(o.ToString("0000000000", inv) & " 00000 n " & vbLf)
            Next
            xref.Append("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xrefAt & vbLf & "%%EOF" & vbLf)
            WriteAscii(body, xref.ToString())
            body.Position = 0
            body.CopyTo(output)
            output.Flush()
        End Sub

        Private Shared Sub WriteAscii(s As Stream, text As String)
            Dim b = Encoding.ASCII.GetBytes(text)
            s.Write(b, 0, b.Length)
        End Sub

        Private Shared Function Concat(ParamArray parts As Byte()()) As Byte()
            Return parts.SelectMany(Function(p) p).ToArray()
        End Function

        ''' <summary>The image's pixels as RGB rows, top row first, with transparency laid over white.</summary>
        Private Shared Function RgbBytes(image As Image, ByRef width As Integer, ByRef height As Integer) As Byte()
            width = Math.Max(1, image.Width)
            height = Math.Max(1, image.Height)
            Using bmp As New Bitmap(width, height, Imaging.PixelFormat.Format24bppRgb)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    g.DrawImage(image, New Rectangle(0, 0, width, height))
                End Using
                Dim data = bmp.LockBits(New Rectangle(0, 0, width, height), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format24bppRgb)
                Try
                    Dim row(data.Stride - 1) As Byte
                    Dim result(width * height * 3 - 1) As Byte
                    For y = 0 To height - 1
                        Runtime.InteropServices.Marshal.Copy(data.Scan0 + y * data.Stride, row, 0, data.Stride)
                        For x = 0 To width - 1
                            ' GDI+ keeps BGR order.
                            Dim i = (y * width + x) * 3
                            result(i) = row(x * 3 + 2)
                            result(i + 1) = row(x * 3 + 1)
                            result(i + 2) = row(x * 3)
                        Next
                    Next
                    Return result
                Finally
                    bmp.UnlockBits(data)
                End Try
            End Using
        End Function

        ''' <summary>zlib format (RFC 1950), as PDF's FlateDecode wants: header, deflate data, Adler-32.</summary>
        Private Shared Function Deflate(data As Byte()) As Byte()
            Using ms As New MemoryStream()
                ms.WriteByte(&H78) : ms.WriteByte(&H9C)
                Using z As New DeflateStream(ms, CompressionMode.Compress, True)
                    z.Write(data, 0, data.Length)
                End Using
                Dim a As UInteger = 1, b As UInteger = 0
                For Each x In data
                    a = (a + x) Mod 65521UI
                    b = (b + a) Mod 65521UI
                Next
                Dim adler = (b << 16) Or a
                ms.WriteByte(CByte((adler >> 24) And &HFF)) : ms.WriteByte(CByte((adler >> 16) And &HFF))
                ms.WriteByte(CByte((adler >> 8) And &HFF)) : ms.WriteByte(CByte(adler And &HFF))
                Return ms.ToArray()
            End Using
        End Function
    End Class
End Namespace

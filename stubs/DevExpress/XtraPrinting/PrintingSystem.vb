' Stand-in for DevExpress.XtraPrinting (DevExpress WinForms suite): PrintingSystem, the document of laid-out
' pages that a report or a link builds, and what is done with it: print through a PrintDocument, export to PDF
' or to an image.

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    ''' <summary>One page of a document: its size and what is drawn on it, in document units.</summary>
    Public Class Page
        Friend ReadOnly Items As New List(Of Action(Of Graphics))

        ''' <summary>Page size in document units.</summary>
        Friend Property SizeF As SizeF
        ''' <summary>Document units per inch (100 for hundredths of an inch, 254 for tenths of a millimetre).</summary>
        Friend Property Dpi As Single = 100.0F
        Friend Property BackColor As Color = Color.White

        Friend Sub New(size As SizeF, dpi As Single)
            Me.SizeF = size
            Me.Dpi = dpi
        End Sub

        Public Property Index As Integer

        ''' <summary>Page size in hundredths of an inch.</summary>
        Public ReadOnly Property PageSize As SizeF
            Get
                Return New SizeF(SizeF.Width * 100.0F / Dpi, SizeF.Height * 100.0F / Dpi)
            End Get
        End Property

        ''' <summary>Draws the page on a Graphics whose world transform already maps document units.</summary>
        Friend Sub Draw(g As Graphics)
            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each item In Items
                item(g)
            Next
        End Sub

        ''' <summary>The page as a picture with the given pixels per inch.</summary>
        Friend Function ToBitmap(pixelsPerInch As Single) As Bitmap
            Dim w As Integer = Math.Max(1, CInt(Math.Ceiling(SizeF.Width / Dpi * pixelsPerInch)))
            Dim h As Integer = Math.Max(1, CInt(Math.Ceiling(SizeF.Height / Dpi * pixelsPerInch)))
            Dim bmp As New Bitmap(w, h, PixelFormat.Format24bppRgb)
            bmp.SetResolution(pixelsPerInch, pixelsPerInch)
            Using g = Graphics.FromImage(bmp)
                g.Clear(If(BackColor.IsEmpty OrElse BackColor.A = 0, Color.White, BackColor))
                g.PageUnit = GraphicsUnit.Pixel
                g.ScaleTransform(pixelsPerInch / Dpi, pixelsPerInch / Dpi)
                Draw(g)
            End Using
            Return bmp
        End Function

        ''' <summary>Resolution used to turn the page into a picture for export: fine, within a size limit.</summary>
        Friend Function ExportResolution() As Single
            Dim longest As Single = Math.Max(SizeF.Width, SizeF.Height) / Dpi
            If longest <= 0 Then Return 300
            Return Math.Max(72.0F, Math.Min(300.0F, 4200.0F / longest))
        End Function
    End Class

    Public Class PageList
        Inherits System.Collections.ObjectModel.Collection(Of Page)
    End Class

    Public Class PrintDocumentEventArgs
        Inherits EventArgs

        Public Sub New(document As PrintDocument)
            PrintDocument = document
        End Sub

        Public ReadOnly Property PrintDocument As PrintDocument
    End Class

    Public Delegate Sub PrintDocumentEventHandler(sender As Object, e As PrintDocumentEventArgs)

    ''' <summary>Holds a document's pages and prints or exports them.</summary>
    Public Class PrintingSystemBase
        Inherits Component

        Private _printerSettings As PrinterSettings

        Public Event StartPrint As PrintDocumentEventHandler
        Public Event EndPrint As EventHandler
        Public Event DocumentChanged As EventHandler

        Public ReadOnly Property Pages As New PageList

        Public Property ShowMarginsWarning As Boolean = True
        Public Property ShowPrintStatusDialog As Boolean = True

        ''' <summary>The printer and copies the document is printed with.</summary>
        Friend ReadOnly Property PrinterSettings As PrinterSettings
            Get
                If _printerSettings Is Nothing Then _printerSettings = New PrinterSettings()
                Return _printerSettings
            End Get
        End Property

        ''' <summary>Builds the pages again; set by the report or link that owns the document.</summary>
        Friend Property Builder As Action

        Friend Sub SetPages(pages As IEnumerable(Of Page))
            Me.Pages.Clear()
            Dim i As Integer = 0
            For Each p In pages
                p.Index = i
                Me.Pages.Add(p)
                i += 1
            Next
            RaiseEvent DocumentChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub EnsureDocument()
            If Pages.Count = 0 AndAlso Builder IsNot Nothing Then Builder.Invoke()
        End Sub

        Public ReadOnly Property Document As PrintingSystemBase
            Get
                Return Me
            End Get
        End Property

        Public Sub ClearContent()
            Pages.Clear()
        End Sub

        ''' <summary>True when a printer of that name is installed.</summary>
        Friend Shared Function PrinterExists(name As String) As Boolean
            If String.IsNullOrEmpty(name) Then Return False
            For Each p As String In PrinterSettings.InstalledPrinters
                If String.Equals(p, name, StringComparison.OrdinalIgnoreCase) Then Return True
            Next
            Return False
        End Function

        ''' <summary>Sends the pages to a printer: the one named if it is installed, else the one in PrinterSettings
        ''' (the default printer unless another was chosen).</summary>
        Friend Sub PrintPages(printerName As String)
            EnsureDocument()
            If Pages.Count = 0 Then Return
            Using doc As New PrintDocument()
                doc.PrinterSettings = CType(PrinterSettings.Clone(), PrinterSettings)
                If PrinterExists(printerName) Then doc.PrinterSettings.PrinterName = printerName
                Dim first = Pages(0)
                ' The paper is the page as laid out: width by height, drawn upright. (Mono does not turn the
                ' drawing for landscape paper, so a wide page is printed on wide paper instead.)
                doc.DefaultPageSettings.PaperSize = New PaperSize("Custom", CInt(Math.Round(first.PageSize.Width)), CInt(Math.Round(first.PageSize.Height)))
                doc.DefaultPageSettings.Landscape = False
                doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
                doc.OriginAtMargins = False
                If ShowPrintStatusDialog Then
                    doc.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController())
                Else
                    doc.PrintController = New StandardPrintController()
                End If
                RaiseEvent StartPrint(Me, New PrintDocumentEventArgs(doc))
                Dim index As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim g = e.Graphics
                        Dim st = g.Save()
                        g.PageUnit = GraphicsUnit.Display
                        g.TranslateTransform(-e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY)
                        ' The page goes to the printer as a picture at the printer's resolution (at most 300 dpi):
                        ' Mono's printer graphics misplace text drawn through a scaled world transform.
                        Dim p = Pages(index)
                        Dim res As Single = Math.Max(150.0F, Math.Min(300.0F, g.DpiX))
                        Using bmp = p.ToBitmap(res)
                            g.InterpolationMode = InterpolationMode.HighQualityBicubic
                            g.DrawImage(bmp, New RectangleF(0, 0, p.PageSize.Width, p.PageSize.Height))
                        End Using
                        g.Restore(st)
                        index += 1
                        e.HasMorePages = index < Pages.Count
                    End Sub
                AddHandler doc.QueryPageSettings,
                    Sub(sender As Object, e As QueryPageSettingsEventArgs)
                        If index < Pages.Count Then
                            Dim p = Pages(index)
                            e.PageSettings.PaperSize = New PaperSize("Custom", CInt(Math.Round(p.PageSize.Width)), CInt(Math.Round(p.PageSize.Height)))
                        End If
                    End Sub
                doc.Print()
            End Using
            RaiseEvent EndPrint(Me, EventArgs.Empty)
        End Sub

        Public Sub ExportToPdf(path As String)
            Using fs As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                ExportToPdf(fs)
            End Using
        End Sub

        Public Sub ExportToPdf(stream As IO.Stream)
            EnsureDocument()
            PdfWriter.Write(Pages, stream)
        End Sub

        Public Sub ExportToImage(path As String)
            ExportToImage(path, FormatFromExtension(path))
        End Sub

        Public Sub ExportToImage(path As String, format As ImageFormat)
            Using fs As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                ExportToImage(fs, format)
            End Using
        End Sub

        Public Sub ExportToImage(stream As IO.Stream)
            ExportToImage(stream, ImageFormat.Png)
        End Sub

        ''' <summary>All the pages one under the other in one picture.</summary>
        Public Sub ExportToImage(stream As IO.Stream, format As ImageFormat)
            EnsureDocument()
            If Pages.Count = 0 Then Return
            Dim res As Single = 150
            Dim bitmaps As New List(Of Bitmap)
            For Each p In Pages
                bitmaps.Add(p.ToBitmap(res))
            Next
            Dim w = bitmaps.Max(Function(b) b.Width)
            Dim h = bitmaps.Sum(Function(b) b.Height)
            Using all As New Bitmap(w, h, PixelFormat.Format24bppRgb)
                all.SetResolution(res, res)
                Using g = Graphics.FromImage(all)
                    g.Clear(Color.White)
                    Dim y As Integer = 0
                    For Each b In bitmaps
                        g.DrawImageUnscaled(b, 0, y)
                        y += b.Height
                        b.Dispose()
                    Next
                End Using
                all.Save(stream, If(format, ImageFormat.Png))
            End Using
        End Sub

        Private Shared Function FormatFromExtension(path As String) As ImageFormat
            Select Case IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".jpg", ".jpeg" : Return ImageFormat.Jpeg
                Case ".bmp" : Return ImageFormat.Bmp
                Case ".gif" : Return ImageFormat.Gif
                Case ".tif", ".tiff" : Return ImageFormat.Tiff
                Case Else : Return ImageFormat.Png
            End Select
        End Function
    End Class

    Public Class PrintingSystem
        Inherits PrintingSystemBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Links As New LinkCollection(Me)
    End Class

    Public Class LinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of LinkBase)

        Private ReadOnly _owner As PrintingSystem

        Friend Sub New(owner As PrintingSystem)
            _owner = owner
        End Sub

        Public Overloads Sub AddRange(links As Object())
            For Each l In links
                Dim link = TryCast(l, LinkBase)
                If link IsNot Nothing Then Add(link)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As LinkBase)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing AndAlso item.PrintingSystemBase Is Nothing Then item.PrintingSystemBase = _owner
        End Sub
    End Class

    ''' <summary>Writes pages as a PDF file, each page one picture (Flate-compressed RGB).</summary>
    Friend Module PdfWriter

        Friend Sub Write(pages As IEnumerable(Of Page), stream As IO.Stream)
            Dim offsets As New List(Of Long)
            Dim pageList = pages.ToList()
            Dim body As New IO.MemoryStream()
            Dim enc = Text.Encoding.ASCII
            Dim put = Sub(s As String)
                          Dim b = enc.GetBytes(s)
                          body.Write(b, 0, b.Length)
                      End Sub
            Dim startObj = Sub(n As Integer)
                               While offsets.Count < n
                                   offsets.Add(0)
                               End While
                               offsets(n - 1) = body.Position
                               put(n & " 0 obj" & vbLf)
                           End Sub
            Dim inv = Globalization.CultureInfo.InvariantCulture
            put("%PDF-1.4" & vbLf & "%")
            body.Write(New Byte() {&HE2, &HE3, &HCF, &HD3, 10}, 0, 5)
            ' Objects: 1 catalog, 2 page tree, then for each page: page, content, image.
            Dim kids As New Text.StringBuilder()
            For i = 0 To pageList.Count - 1
                kids.Append((3 + i * 3) & " 0 R ")
            Next
            startObj(1)
            put("<< /Type /Catalog /Pages 2 0 R >>" & vbLf & "endobj" & vbLf)
            startObj(2)
            put("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pageList.Count & " >>" & vbLf & "endobj" & vbLf)
            For i = 0 To pageList.Count - 1
                Dim p = pageList(i)
                Dim wPt As Double = p.SizeF.Width / p.Dpi * 72.0
                Dim hPt As Double = p.SizeF.Height / p.Dpi * 72.0
                Dim pageObj = 3 + i * 3, contentObj = pageObj + 1, imageObj = pageObj + 2
                Dim res = p.ExportResolution()
                Dim pixels As Byte(), pw As Integer, ph As Integer
                Using bmp = p.ToBitmap(res)
                    pw = bmp.Width : ph = bmp.Height
                    pixels = RgbBytes(bmp)
                End Using
                Dim data = Zlib(pixels)
                startObj(pageObj)
                put(String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.###} {1:0.###}] /Resources << /XObject << /Im0 {2} 0 R >> >> /Contents {3} 0 R >>" & vbLf & "endobj" & vbLf,
                                  wPt, hPt, imageObj, contentObj))
                Dim content = String.Format(inv, "q {0:0.###} 0 0 {1:0.###} 0 0 cm /Im0 Do Q", wPt, hPt)
                startObj(contentObj)
                put("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream" & vbLf & "endobj" & vbLf)
                startObj(imageObj)
                put("<< /Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph &
                    " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /FlateDecode /Length " & data.Length & " >>" & vbLf & "stream" & vbLf)
                body.Write(data, 0, data.Length)
                put(vbLf & "endstream" & vbLf & "endobj" & vbLf)
            Next
            Dim xref = body.Position
            put("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                put(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            put("trailer" & vbLf & "<< /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            body.Position = 0
            body.CopyTo(stream)
            stream.Flush()
        End Sub

        Private Function RgbBytes(bmp As Bitmap) As Byte()
            Dim rect As New Rectangle(0, 0, bmp.Width, bmp.Height)
            Dim data = bmp.LockBits(rect, ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
            Try
                Dim stride = data.Stride
                Dim raw(stride * bmp.Height - 1) As Byte
                Runtime.InteropServices.Marshal.Copy(data.Scan0, raw, 0, raw.Length)
                Dim result(bmp.Width * 3 * bmp.Height - 1) As Byte
                Dim k As Integer = 0
                For y = 0 To bmp.Height - 1
                    Dim row = y * stride
                    For x = 0 To bmp.Width - 1
                        Dim i = row + x * 3
                        result(k) = raw(i + 2) : result(k + 1) = raw(i + 1) : result(k + 2) = raw(i)
                        k += 3
                    Next
                Next
                Return result
            Finally
                bmp.UnlockBits(data)
            End Try
        End Function

        ''' <summary>zlib stream (header, deflate data, Adler-32) as PDF's FlateDecode expects.</summary>
        Private Function Zlib(data As Byte()) As Byte()
            Using ms As New IO.MemoryStream()
                ms.WriteByte(&H78) : ms.WriteByte(&H9C)
                Using ds As New IO.Compression.DeflateStream(ms, IO.Compression.CompressionLevel.Optimal, True)
                    ds.Write(data, 0, data.Length)
                End Using
                Dim a As UInteger = 1, b As UInteger = 0
                For Each v In data
                    a = (a + v) Mod 65521UI
                    b = (b + a) Mod 65521UI
                Next
                Dim adler As UInteger = (b << 16) Or a
                ms.WriteByte(CByte((adler >> 24) And &HFF)) : ms.WriteByte(CByte((adler >> 16) And &HFF))
                ms.WriteByte(CByte((adler >> 8) And &HFF)) : ms.WriteByte(CByte(adler And &HFF))
                Return ms.ToArray()
            End Using
        End Function
    End Module
End Namespace

' Stand-in for DevExpress.XtraPdfViewer (DevExpress WinForms suite): PdfViewer, which shows and prints a PDF document; its pages are drawn by Debian's pdftoppm (poppler-utils).

Imports System.Diagnostics
Imports System.Drawing.Printing
Imports System.IO

Namespace DevExpress.XtraPdfViewer

    ''' <summary>
    ''' Shows the pages of a PDF document one under the other, fitted to the viewer's width, and prints them
    ''' through a PrintDocument. The pages are turned into pictures with pdftoppm.
    ''' </summary>
    Public Class PdfViewer
        Inherits Control

        Private Const ScreenDpi As Integer = 96
        Private Const PrintDpi As Integer = 200

        Private ReadOnly _scroller As New Panel()
        Private _document As Byte()
        Private _pages As New List(Of Bitmap)

        Public Sub New()
            _scroller.Dock = DockStyle.Fill
            _scroller.AutoScroll = True
            _scroller.BackColor = Color.FromArgb(128, 128, 128)
            Controls.Add(_scroller)
            AddHandler _scroller.Resize, Sub() LayoutPages()
        End Sub

        ''' <summary>The file the document was loaded from ("" when it came from a stream).</summary>
        Public ReadOnly Property DocumentFilePath As String = ""

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pages.Count
            End Get
        End Property

        Public Sub LoadDocument(path As String)
            LoadCore(File.ReadAllBytes(path))
            _DocumentFilePath = path
        End Sub

        ''' <summary>Loads the document from the stream's current position to its end (the stream may be closed afterwards).</summary>
        Public Sub LoadDocument(stream As Stream)
            If stream Is Nothing Then Throw New ArgumentNullException(NameOf(stream))
            Using ms As New MemoryStream()
                stream.CopyTo(ms)
                LoadCore(ms.ToArray())
            End Using
            _DocumentFilePath = ""
        End Sub

        Private Sub LoadCore(data As Byte())
            Dim pages = RenderPages(data, ScreenDpi)
            CloseDocument()
            _document = data
            _pages = pages
            LayoutPages()
        End Sub

        Public Sub CloseDocument()
            For Each c As Control In _scroller.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            For Each p In _pages
                p.Dispose()
            Next
            _pages = New List(Of Bitmap)
            _document = Nothing
        End Sub

        Private Sub LayoutPages()
            If _scroller.Controls.Count <> _pages.Count Then
                _scroller.Controls.Clear()
                For Each p In _pages
                    _scroller.Controls.Add(New PictureBox With {.Image = p, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.White})
                Next
            End If
            Dim width = Math.Max(50, _scroller.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 20)
            Dim y = 10 + _scroller.AutoScrollPosition.Y
            For i = 0 To _pages.Count - 1
                Dim p = _pages(i)
                Dim h = CInt(width * p.Height / Math.Max(1, p.Width))
                _scroller.Controls(i).SetBounds(10 + _scroller.AutoScrollPosition.X, y, width, h)
                y += h + 10
            Next
        End Sub

        ''' <summary>Prints every page (or the .NET settings' page range, when it names some pages) to the
        ''' printer named in the settings, each page fitted to the paper.</summary>
        Public Sub Print(printerSettings As DevExpress.Pdf.PdfPrinterSettings)
            If _document Is Nothing Then Throw New InvalidOperationException("No document is loaded.")
            If printerSettings Is Nothing Then printerSettings = New DevExpress.Pdf.PdfPrinterSettings()
            Dim pages = RenderPages(_document, PrintDpi)
            Try
                Dim settings = printerSettings.Settings
                Dim first = 0, last = pages.Count - 1
                If settings.PrintRange = PrintRange.SomePages AndAlso settings.FromPage > 0 Then
                    first = Math.Max(0, settings.FromPage - 1)
                    last = Math.Min(last, Math.Max(first, settings.ToPage - 1))
                End If
                Dim index = first
                Using doc As New PrintDocument()
                    doc.PrinterSettings = settings
                    doc.DocumentName = If(DocumentFilePath <> "", Path.GetFileName(DocumentFilePath), "PDF document")
                    AddHandler doc.QueryPageSettings,
                        Sub(sender, e)
                            Dim p = pages(index)
                            Select Case printerSettings.PageOrientation
                                Case DevExpress.Pdf.PdfPrintPageOrientation.Landscape : e.PageSettings.Landscape = True
                                Case DevExpress.Pdf.PdfPrintPageOrientation.Portrait : e.PageSettings.Landscape = False
                                Case Else : e.PageSettings.Landscape = p.Width > p.Height
                            End Select
                        End Sub
                    AddHandler doc.PrintPage,
                        Sub(sender, e)
                            Dim p = pages(index)
                            Dim area As RectangleF = e.PageBounds
                            Dim scale = Math.Min(area.Width / p.Width, area.Height / p.Height)
                            Dim w = p.Width * scale, h = p.Height * scale
                            e.Graphics.DrawImage(p, area.X + (area.Width - w) / 2, area.Y + (area.Height - h) / 2, w, h)
                            index += 1
                            e.HasMorePages = index <= last
                        End Sub
                    If pages.Count > 0 Then doc.Print()
                End Using
            Finally
                For Each p In pages
                    p.Dispose()
                Next
            End Try
        End Sub

        Public Sub Print()
            Print(New DevExpress.Pdf.PdfPrinterSettings())
        End Sub

        ''' <summary>Draws each page of the PDF with pdftoppm at the given resolution; the pictures keep it as
        ''' their resolution, so that their size in inches is the page's.</summary>
        Private Shared Function RenderPages(data As Byte(), dpi As Integer) As List(Of Bitmap)
            Dim dir = Path.Combine(Path.GetTempPath(), "pdfviewer-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(dir)
            Try
                Dim input = Path.Combine(dir, "document.pdf")
                File.WriteAllBytes(input, data)
                Dim start As New ProcessStartInfo("pdftoppm", "-r " & dpi & " -png """ & input & """ """ & Path.Combine(dir, "page") & """") With {
                    .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True, .CreateNoWindow = True}
                Dim errors As String
                Try
                    Using p = Process.Start(start)
                        errors = p.StandardError.ReadToEnd()
                        p.StandardOutput.ReadToEnd()
                        p.WaitForExit()
                        If p.ExitCode <> 0 Then Throw New IOException("The PDF document could not be read: " & errors.Trim())
                    End Using
                Catch ex As ComponentModel.Win32Exception
                    Throw New IOException("pdftoppm (poppler-utils) is needed to draw PDF pages.", ex)
                End Try
                Dim files = Directory.GetFiles(dir, "page-*.png").
                    OrderBy(Function(f) Integer.Parse(Path.GetFileNameWithoutExtension(f).Substring(5))).ToList()
                Dim result As New List(Of Bitmap)
                For Each f In files
                    Using loaded As New Bitmap(f)
                        Dim copy As New Bitmap(loaded)
                        copy.SetResolution(dpi, dpi)
                        result.Add(copy)
                    End Using
                Next
                Return result
            Finally
                Try
                    Directory.Delete(dir, True)
                Catch ex As IOException
                End Try
            End Try
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then CloseDocument()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

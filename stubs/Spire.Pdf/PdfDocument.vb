' Stand-in for Spire.PDF's PdfDocument: a PDF file's pages, counted and rendered to bitmaps through Debian's
' poppler-utils (pdfinfo for the page count, pdftoppm for a page at a resolution).
Imports System.Diagnostics
Imports System.Drawing
Imports System.Text.RegularExpressions

Namespace Spire.Pdf.Graphics
    Public Enum PdfImageType
        Bitmap
    End Enum
End Namespace

Namespace Spire.Pdf

    ''' <summary>The pages of a loaded document; setting Count lower drops the pages after it.</summary>
    Public Class PdfPageCollection
        Private pageCount As Integer

        Friend Sub New(count As Integer)
            pageCount = count
        End Sub

        Public Property Count As Integer
            Get
                Return pageCount
            End Get
            Set(value As Integer)
                If value < 0 Then Throw New ArgumentOutOfRangeException(NameOf(value))
                pageCount = Math.Min(value, pageCount)
            End Set
        End Property
    End Class

    Public Class PdfDocument
        Implements IDisposable

        Private fileName As String

        Public ReadOnly Property Pages As New PdfPageCollection(0)

        ''' <summary>Opens a PDF file and reads its page count; a file that is no readable PDF throws.</summary>
        Public Sub LoadFromFile(fileName As String)
            If Not File.Exists(fileName) Then Throw New FileNotFoundException("File not found: " & fileName, fileName)
            Dim info = Run("pdfinfo", Quote(fileName))
            Dim m = Regex.Match(info, "^Pages:\s+(\d+)", RegexOptions.Multiline)
            If Not m.Success Then Throw New InvalidDataException("Not a PDF document: " & fileName)
            Me.fileName = fileName
            _Pages = New PdfPageCollection(CInt(m.Groups(1).Value))
        End Sub

        ''' <summary>The page (from 0) rendered at dpiX by dpiY; the bitmap carries that resolution.</summary>
        Public Function SaveAsImage(pageIndex As Integer, type As Global.Spire.Pdf.Graphics.PdfImageType, dpiX As Integer, dpiY As Integer) As Image
            If fileName Is Nothing Then Throw New InvalidOperationException("No document is loaded.")
            If pageIndex < 0 OrElse pageIndex >= Pages.Count Then Throw New ArgumentOutOfRangeException(NameOf(pageIndex))
            Dim outPrefix = Path.Combine(Path.GetTempPath(), "spire-standin-" & Guid.NewGuid().ToString("N"))
            Dim n = pageIndex + 1
            Run("pdftoppm", String.Format("-f {0} -l {0} -rx {1} -ry {2} -png -singlefile {3} {4}", n, dpiX, dpiY, Quote(fileName), Quote(outPrefix)))
            Dim png = outPrefix & ".png"
            Try
                Using source = Image.FromStream(New MemoryStream(File.ReadAllBytes(png)))
                    Dim page As New Bitmap(source)
                    page.SetResolution(dpiX, dpiY)
                    Return page
                End Using
            Finally
                File.Delete(png)
            End Try
        End Function

        Public Sub Close()
            fileName = Nothing
            _Pages = New PdfPageCollection(0)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private Shared Function Quote(s As String) As String
            Return """" & s.Replace("""", "\""") & """"
        End Function

        ''' <summary>Runs a poppler tool and returns what it printed; a failure throws with its message.</summary>
        Private Shared Function Run(tool As String, arguments As String) As String
            Dim psi As New ProcessStartInfo(tool, arguments) With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .CreateNoWindow = True}
            Using p = Process.Start(psi)
                Dim err = p.StandardError.ReadToEndAsync()
                Dim out = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New InvalidDataException(tool & ": " & err.Result.Trim())
                Return out
            End Using
        End Function
    End Class
End Namespace

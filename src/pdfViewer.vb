''' <summary>
''' Shows or prints a PDF document; the caller loads it into PdfViewer1.
''' </summary>
Public Class pdfViewer

End Class

' Stand-in for DevExpress.Pdf (DevExpress WinForms suite): the printer settings used to print a PDF document.

Imports System.Drawing.Printing

Namespace DevExpress.Pdf

    Public Enum PdfPrintPageOrientation
        Auto
        Portrait
        Landscape
    End Enum

    ''' <summary>How a PDF document is printed: the .NET printer settings (printer, copies, pages) and the page
    ''' orientation (Auto turns each page to match its own shape).</summary>
    Public Class PdfPrinterSettings
        Private ReadOnly _settings As PrinterSettings

        Public Sub New()
            Me.New(New PrinterSettings())
        End Sub

        Public Sub New(settings As PrinterSettings)
            _settings = If(settings, New PrinterSettings())
        End Sub

        Public ReadOnly Property Settings As PrinterSettings
            Get
                Return _settings
            End Get
        End Property

        Public Property PageOrientation As PdfPrintPageOrientation = PdfPrintPageOrientation.Auto
    End Class
End Namespace

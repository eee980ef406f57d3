Imports System.Drawing.Drawing2D

''' <summary>
''' Shows a design laid out on the DTF print sheet: as many copies of the design, at its print size, as fit
''' the sheet with the gaps between them. Sizes are in inches; the preview is drawn at 20 dots per inch.
''' </summary>
Public Class dtfDesigner
    Public galleryItem As DevExpress.XtraBars.Ribbon.GalleryItem
    Public designImage As Image

    Private xGap As Double
    Private yGap As Double
    Private designWidth As Double
    Private designHeight As Double
    Private sheetWidth As Double
    Private sheetHeight As Double
    Private Const previewDpi As Integer = 20

    ''' <summary>Gaps between copies, the design's print size and the sheet's size, all in inches.</summary>
    Public Sub SetPrintStyle(ByVal xGap As Double, ByVal yGap As Double, ByVal width As Double, ByVal height As Double, ByVal sheetWidth As Double, ByVal sheetHeight As Double)
        Me.xGap = xGap
        Me.yGap = yGap
        designWidth = width
        designHeight = height
        Me.sheetWidth = sheetWidth
        Me.sheetHeight = sheetHeight
    End Sub

    ''' <summary>Draws the sheet with the design repeated on it into the viewer.</summary>
    Public Sub setVeiwerImg()
        If designImage Is Nothing OrElse designWidth <= 0 OrElse designHeight <= 0 OrElse sheetWidth <= 0 OrElse sheetHeight <= 0 Then
            viewerPe.Image = Nothing
            infoLb.Text = ""
            Return
        End If
        Dim sheet As New Bitmap(CInt(sheetWidth * previewDpi), CInt(sheetHeight * previewDpi))
        Dim columns As Integer = Math.Max(0, Math.Floor((sheetWidth + xGap) / (designWidth + xGap)))
        Dim rows As Integer = Math.Max(0, Math.Floor((sheetHeight + yGap) / (designHeight + yGap)))
        Using g As Graphics = Graphics.FromImage(sheet)
            g.Clear(Color.White)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            Dim w As Integer = CInt(designWidth * previewDpi)
            Dim h As Integer = CInt(designHeight * previewDpi)
            For r = 0 To rows - 1
                For c = 0 To columns - 1
                    Dim x As Integer = CInt(c * (designWidth + xGap) * previewDpi)
                    Dim y As Integer = CInt(r * (designHeight + yGap) * previewDpi)
                    g.DrawImage(designImage, x, y, w, h)
                    g.DrawRectangle(Pens.LightGray, x, y, w, h)
                Next
            Next
        End Using
        viewerPe.Image = sheet
        Dim name As String = If(galleryItem IsNot Nothing, galleryItem.Caption & "   ", "")
        infoLb.Text = name & designWidth & " x " & designHeight & " in, " & columns * rows & " pcs on a " & sheetWidth & " x " & sheetHeight & " in sheet"
    End Sub

    ''' <summary>A Code 128 barcode of the text, without the text under it.</summary>
    Public Function Drawbarcode(ByVal code As String) As Image
        Dim writer As New ZXing.BarcodeWriter()
        writer.Format = ZXing.BarcodeFormat.CODE_128
        writer.Options = New ZXing.Common.EncodingOptions With {
            .Width = 700,
            .Height = 180,
            .Margin = 0,
            .PureBarcode = True
        }
        Return writer.Write(code)
    End Function
End Class

' Returns a new bitmap 30 pixels wider than the image, with the text drawn in bold red at the
' top-left and the image drawn from x = 25.
Imports System
Imports System.Drawing
Public Class drawImg
    Public Function RedrawIcon(img As Drawing.Image, ByRef str As String) As Image
        Dim bmp As New Bitmap(img.Width + 30, img.Height)
        Dim g = Graphics.FromImage(bmp)
        g.DrawString(str, New Font("Arial", 12, FontStyle.Bold), Brushes.Red, 0, 0)

        g.DrawImage(img, 25, 0, img.Width, img.Height)
        Return bmp
    End Function
End Class

''' <summary>
''' Shows one image at full size (zoomed to the window); the caller sets PictureEdit1's image.
''' </summary>
Public Class imageViewer

End Class

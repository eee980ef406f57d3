' Stand-in for DevExpress.XtraPrinting (DevExpress WinForms suite): the drawing helpers that put text, borders,
' images and bars on a page. Every coordinate is in document units (dpi units per inch); fonts keep their size
' in points and are turned into world-unit fonts so that text scales with the page.

Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Namespace DevExpress.XtraPrinting

    Friend Module Painter

        Private _measureBitmap As Bitmap
        Private _measureGraphics As Graphics
        Private Const MeasureScale As Single = 8.0F

        ''' <summary>A font of the same face whose size is given in document units.</summary>
        Friend Function WorldFont(font As Font, dpi As Single, Optional scale As Single = 1.0F) As Font
            If font Is Nothing Then font = New Font("Times New Roman", 9.75F)
            Dim size As Single = font.SizeInPoints * dpi / 72.0F * scale
            If size <= 0 Then size = 1
            Return New Font(font.FontFamily, size, font.Style, GraphicsUnit.World)
        End Function

        Friend Function MakeFormat(alignment As TextAlignment, wordWrap As Boolean) As StringFormat
            Dim sf As New StringFormat()
            Select Case alignment
                Case TextAlignment.TopLeft, TextAlignment.MiddleLeft, TextAlignment.BottomLeft
                    sf.Alignment = StringAlignment.Near
                Case TextAlignment.TopCenter, TextAlignment.MiddleCenter, TextAlignment.BottomCenter
                    sf.Alignment = StringAlignment.Center
                Case Else
                    sf.Alignment = StringAlignment.Far
            End Select
            Select Case alignment
                Case TextAlignment.TopLeft, TextAlignment.TopCenter, TextAlignment.TopRight
                    sf.LineAlignment = StringAlignment.Near
                Case TextAlignment.MiddleLeft, TextAlignment.MiddleCenter, TextAlignment.MiddleRight
                    sf.LineAlignment = StringAlignment.Center
                Case Else
                    sf.LineAlignment = StringAlignment.Far
            End Select
            If Not wordWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            sf.Trimming = StringTrimming.None
            Return sf
        End Function

        Private Function MeasureGraphics() As Graphics
            If _measureGraphics Is Nothing Then
                _measureBitmap = New Bitmap(1, 1)
                _measureGraphics = Graphics.FromImage(_measureBitmap)
                _measureGraphics.PageUnit = GraphicsUnit.Pixel
                _measureGraphics.TextRenderingHint = TextRenderingHint.AntiAlias
            End If
            Return _measureGraphics
        End Function

        ''' <summary>The size text takes in document units; width limits the lines when wordWrap is on.</summary>
        Friend Function MeasureText(text As String, font As Font, width As Single, wordWrap As Boolean, dpi As Single) As SizeF
            If String.IsNullOrEmpty(text) Then Return SizeF.Empty
            Using f = WorldFont(font, dpi, MeasureScale), sf = MakeFormat(TextAlignment.TopLeft, wordWrap)
                Dim layoutWidth As Single = If(wordWrap AndAlso width > 0, width * MeasureScale, 0)
                Dim s As SizeF
                SyncLock GetType(Painter)
                    s = MeasureGraphics().MeasureString(text, f, New SizeF(layoutWidth, 0), sf)
                End SyncLock
                Return New SizeF(s.Width / MeasureScale, s.Height / MeasureScale)
            End Using
        End Function

        Friend Sub FillBack(g As Graphics, rect As RectangleF, color As Color)
            If color.IsEmpty OrElse color.A = 0 Then Return
            Using b As New SolidBrush(color)
                g.FillRectangle(b, rect)
            End Using
        End Sub

        Friend Function MakePen(color As Color, width As Single, dash As BorderDashStyle) As Pen
            Dim p As New Pen(If(color.IsEmpty, Color.Black, color), Math.Max(width, 0.01F))
            Select Case dash
                Case BorderDashStyle.Dash : p.DashStyle = DashStyle.Dash
                Case BorderDashStyle.Dot : p.DashStyle = DashStyle.Dot
                Case BorderDashStyle.DashDot : p.DashStyle = DashStyle.DashDot
                Case BorderDashStyle.DashDotDot : p.DashStyle = DashStyle.DashDotDot
                Case BorderDashStyle.Double : p.CompoundArray = New Single() {0.0F, 0.33F, 0.67F, 1.0F}
            End Select
            Return p
        End Function

        ''' <summary>Draws the chosen sides of a rectangle, inside it, width in document units.</summary>
        Friend Sub DrawBorders(g As Graphics, rect As RectangleF, sides As BorderSide, width As Single, color As Color, dash As BorderDashStyle)
            If sides = BorderSide.None OrElse width <= 0 Then Return
            Dim h As Single = width / 2
            Using p = MakePen(color, width, dash)
                If (sides And BorderSide.Left) <> 0 Then g.DrawLine(p, rect.Left + h, rect.Top, rect.Left + h, rect.Bottom)
                If (sides And BorderSide.Right) <> 0 Then g.DrawLine(p, rect.Right - h, rect.Top, rect.Right - h, rect.Bottom)
                If (sides And BorderSide.Top) <> 0 Then g.DrawLine(p, rect.Left, rect.Top + h, rect.Right, rect.Top + h)
                If (sides And BorderSide.Bottom) <> 0 Then g.DrawLine(p, rect.Left, rect.Bottom - h, rect.Right, rect.Bottom - h)
            End Using
        End Sub

        ''' <summary>Draws text in a rectangle; angle turns it counter-clockwise around the rectangle's centre.</summary>
        Friend Sub DrawText(g As Graphics, text As String, font As Font, color As Color, rect As RectangleF,
                            alignment As TextAlignment, wordWrap As Boolean, angle As Single, dpi As Single)
            If String.IsNullOrEmpty(text) OrElse rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Using f = WorldFont(font, dpi), sf = MakeFormat(alignment, wordWrap), b As New SolidBrush(If(color.IsEmpty, Color.Black, color))
                Dim oldHint = g.TextRenderingHint
                g.TextRenderingHint = TextRenderingHint.AntiAlias
                Dim a As Single = angle Mod 360
                If a = 0 Then
                    Dim st = g.Save()
                    g.IntersectClip(rect)
                    g.DrawString(text, f, b, rect, sf)
                    g.Restore(st)
                Else
                    Dim st = g.Save()
                    g.IntersectClip(rect)
                    g.TranslateTransform(rect.X + rect.Width / 2, rect.Y + rect.Height / 2)
                    g.RotateTransform(-a)
                    Dim swap As Boolean = (Math.Abs(a) Mod 180) = 90
                    Dim w As Single = If(swap, rect.Height, rect.Width)
                    Dim hh As Single = If(swap, rect.Width, rect.Height)
                    g.DrawString(text, f, b, New RectangleF(-w / 2, -hh / 2, w, hh), sf)
                    g.Restore(st)
                End If
                g.TextRenderingHint = oldHint
            End Using
        End Sub

        ''' <summary>The size of an image in document units when drawn at its own resolution.</summary>
        Friend Function NaturalSize(img As Image, dpi As Single) As SizeF
            Dim rx As Single = If(img.HorizontalResolution > 0, img.HorizontalResolution, 96.0F)
            Dim ry As Single = If(img.VerticalResolution > 0, img.VerticalResolution, 96.0F)
            Return New SizeF(img.Width / rx * dpi, img.Height / ry * dpi)
        End Function

        Private Function Place(size As SizeF, rect As RectangleF, alignment As ImageAlignment) As RectangleF
            Dim x As Single, y As Single
            Select Case alignment
                Case ImageAlignment.TopLeft, ImageAlignment.MiddleLeft, ImageAlignment.BottomLeft
                    x = rect.Left
                Case ImageAlignment.TopRight, ImageAlignment.MiddleRight, ImageAlignment.BottomRight
                    x = rect.Right - size.Width
                Case Else
                    x = rect.Left + (rect.Width - size.Width) / 2
            End Select
            Select Case alignment
                Case ImageAlignment.TopLeft, ImageAlignment.TopCenter, ImageAlignment.TopRight
                    y = rect.Top
                Case ImageAlignment.BottomLeft, ImageAlignment.BottomCenter, ImageAlignment.BottomRight
                    y = rect.Bottom - size.Height
                Case Else
                    y = rect.Top + (rect.Height - size.Height) / 2
            End Select
            Return New RectangleF(x, y, size.Width, size.Height)
        End Function

        ''' <summary>Draws an image in a rectangle the way a picture box's Sizing mode asks.</summary>
        Friend Sub DrawImage(g As Graphics, img As Image, rect As RectangleF, sizing As ImageSizeMode, alignment As ImageAlignment, dpi As Single)
            If img Is Nothing OrElse rect.Width <= 0 OrElse rect.Height <= 0 Then Return
            Dim st = g.Save()
            g.IntersectClip(rect)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.PixelOffsetMode = PixelOffsetMode.HighQuality
            Dim natural = NaturalSize(img, dpi)
            Select Case sizing
                Case ImageSizeMode.StretchImage
                    g.DrawImage(img, rect)
                Case ImageSizeMode.ZoomImage, ImageSizeMode.Squeeze, ImageSizeMode.Cover
                    Dim k As Single
                    If sizing = ImageSizeMode.Cover Then
                        k = Math.Max(rect.Width / img.Width, rect.Height / img.Height)
                    Else
                        k = Math.Min(rect.Width / img.Width, rect.Height / img.Height)
                    End If
                    Dim size As New SizeF(img.Width * k, img.Height * k)
                    If sizing = ImageSizeMode.Squeeze AndAlso natural.Width <= rect.Width AndAlso natural.Height <= rect.Height Then size = natural
                    g.DrawImage(img, Place(size, rect, If(alignment = ImageAlignment.Default, ImageAlignment.MiddleCenter, alignment)))
                Case ImageSizeMode.CenterImage
                    g.DrawImage(img, Place(natural, rect, ImageAlignment.MiddleCenter))
                Case ImageSizeMode.Tile
                    Dim y As Single = rect.Top
                    While y < rect.Bottom
                        Dim x As Single = rect.Left
                        While x < rect.Right
                            g.DrawImage(img, New RectangleF(x, y, natural.Width, natural.Height))
                            x += Math.Max(natural.Width, 1)
                        End While
                        y += Math.Max(natural.Height, 1)
                    End While
                Case Else ' Normal, AutoSize
                    g.DrawImage(img, Place(natural, rect, If(alignment = ImageAlignment.Default, ImageAlignment.TopLeft, alignment)))
            End Select
            g.Restore(st)
        End Sub

        ''' <summary>Reads an image from a file path or an http(s) address.</summary>
        Friend Function LoadImage(url As String) As Image
            If String.IsNullOrEmpty(url) Then Return Nothing
            Try
                Dim bytes As Byte()
                If url.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse url.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                    Using wc As New System.Net.WebClient()
                        bytes = wc.DownloadData(url)
                    End Using
                Else
                    Dim path As String = url
                    If path.StartsWith("file://", StringComparison.OrdinalIgnoreCase) Then path = New Uri(path).LocalPath
                    If Not IO.File.Exists(path) Then Return Nothing
                    bytes = IO.File.ReadAllBytes(path)
                End If
                Return Image.FromStream(New IO.MemoryStream(bytes))
            Catch ex As Exception
                Return Nothing
            End Try
        End Function
    End Module
End Namespace

' Stand-in for VectSharp (vector graphics): points, paths of lines and arcs, colours, and a Graphics that strokes and
' fills paths. Here Graphics draws at once onto a System.Drawing surface given to its constructor.
Imports SD = System.Drawing

Namespace VectSharp

    Public Structure Point
        Public X As Double
        Public Y As Double
        Public Sub New(x As Double, y As Double)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    ''' <summary>A colour with red, green, blue and alpha from 0 to 1.</summary>
    Public Structure Colour
        Public R As Double
        Public G As Double
        Public B As Double
        Public A As Double

        Friend Shared Function FromRgb(r As Byte, g As Byte, b As Byte) As Colour
            Return New Colour With {.R = r / 255.0, .G = g / 255.0, .B = b / 255.0, .A = 1}
        End Function

        Friend Function ToDrawing() As SD.Color
            Return SD.Color.FromArgb(CInt(A * 255), CInt(R * 255), CInt(G * 255), CInt(B * 255))
        End Function
    End Structure

    Public NotInheritable Class Colours
        Private Sub New()
        End Sub
        Public Shared ReadOnly Property Black As Colour = Colour.FromRgb(0, 0, 0)
        Public Shared ReadOnly Property Blue As Colour = Colour.FromRgb(0, 0, 255)
    End Class

    ''' <summary>A path made of figures; MoveTo starts a figure, LineTo and Arc extend it from the current point.</summary>
    Public Class GraphicsPath
        Friend ReadOnly Path As New SD.Drawing2D.GraphicsPath()
        Private current As Point?

        Public Function MoveTo(x As Double, y As Double) As GraphicsPath
            Path.StartFigure()
            current = New Point(x, y)
            Return Me
        End Function

        ''' <summary>A line from the current point to p; with no current point it only moves there.</summary>
        Public Function LineTo(p As Point) As GraphicsPath
            If current.HasValue Then
                Path.AddLine(ToF(current.Value), ToF(p))
            Else
                Path.StartFigure()
            End If
            current = p
            Return Me
        End Function

        ''' <summary>An arc of the circle (centre, radius) from startAngle to endAngle (radians, clockwise on screen as they grow), joined by a line to the current point.</summary>
        Public Function Arc(centre As Point, radius As Double, startAngle As Double, endAngle As Double) As GraphicsPath
            Dim start As New Point(centre.X + radius * Math.Cos(startAngle), centre.Y + radius * Math.Sin(startAngle))
            If current.HasValue Then Path.AddLine(ToF(current.Value), ToF(start))
            Dim rect As New SD.RectangleF(CSng(centre.X - radius), CSng(centre.Y - radius), CSng(2 * radius), CSng(2 * radius))
            Path.AddArc(rect, CSng(startAngle * 180 / Math.PI), CSng((endAngle - startAngle) * 180 / Math.PI))
            current = New Point(centre.X + radius * Math.Cos(endAngle), centre.Y + radius * Math.Sin(endAngle))
            Return Me
        End Function

        Private Shared Function ToF(p As Point) As SD.PointF
            Return New SD.PointF(CSng(p.X), CSng(p.Y))
        End Function
    End Class

    ''' <summary>Draws paths onto the System.Drawing surface it was made for.</summary>
    Public Class Graphics
        Private ReadOnly target As SD.Graphics

        Public Sub New(target As SD.Graphics)
            Me.target = target
        End Sub

        Public Sub StrokePath(path As GraphicsPath, colour As Colour, Optional lineWidth As Double = 1)
            Using pen As New SD.Pen(colour.ToDrawing(), CSng(lineWidth))
                target.DrawPath(pen, path.Path)
            End Using
        End Sub

        Public Sub FillPath(path As GraphicsPath, colour As Colour)
            Using brush As New SD.SolidBrush(colour.ToDrawing())
                target.FillPath(brush, path.Path)
            End Using
        End Sub
    End Class
End Namespace

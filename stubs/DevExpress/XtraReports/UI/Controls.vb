' Stand-in for DevExpress.XtraReports.UI (DevExpress WinForms suite): the report controls - label, table (rows,
' cells), picture box, bar code, line, shape, page break - each laid out and drawn in report units.

Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode

Namespace DevExpress.XtraReports.UI

    ''' <summary>Text in a rectangle: font, colours, alignment, padding, borders; grows to fit when CanGrow.</summary>
    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        ''' <summary>Text rotation in degrees, counter-clockwise.</summary>
        Public Property Angle As Single
        Public Property AutoWidth As Boolean
        Public Property Summary As New XRSummary
        Public Property TextFormatString As String = ""

        ''' <summary>The text as printed: without line breaks unless Multiline.</summary>
        Friend Function DisplayText() As String
            Dim t = If(Text, "")
            ' Here the format is applied to the Text string, not to a bound number or date as in
            ' DevExpress, where TextFormatString formats the control's value. A string ignores
            ' format specifiers, so "{0:c2}" on the text "5" prints "5", and only the format's
            ' literal parts, such as "Total: {0}", are added.
            If TextFormatString <> "" AndAlso t <> "" Then
                Try
                    t = String.Format(TextFormatString, t)
                Catch ex As FormatException
                End Try
            End If
            If Not Multiline Then t = t.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").TrimEnd()
            Return t
        End Function

        Private Function IsTurned() As Boolean
            Return (Math.Abs(CInt(Angle)) Mod 180) = 90
        End Function

        ''' <summary>Height the text needs at this width, padding included.</summary>
        Friend Function NeededHeight(ctx As RenderContext, width As Single) As Single
            Dim t = DisplayText()
            If t = "" OrElse Angle Mod 360 <> 0 Then Return 0
            Dim p = Padding.Scaled(ctx.Dpi)
            Dim s = Painter.MeasureText(t, Font, width - p.X - p.Width, WordWrap, ctx.Dpi)
            Return s.Height + p.Y + p.Height
        End Function

        Friend Function NeededWidth(ctx As RenderContext) As Single
            Dim p = Padding.Scaled(ctx.Dpi)
            Return Painter.MeasureText(DisplayText(), Font, 0, False, ctx.Dpi).Width + p.X + p.Width + 1
        End Function

        ''' <summary>Adds the label's drawing, in a rectangle of band coordinates.</summary>
        Friend Sub PaintInto(ctx As RenderContext, r As RenderResult, rect As RectangleF)
            AddBackground(ctx, r, rect)
            Dim t = DisplayText()
            If t <> "" Then
                Dim inner = Me.Inner(ctx, rect)
                Dim f = Font, c = ForeColor, a = TextAlignment, ww = WordWrap, ang = Angle, dpi = ctx.Dpi
                r.Paints.Add(Sub(g) Painter.DrawText(g, t, f, c, inner, a, ww, ang, dpi))
            End If
            AddBorders(ctx, r, rect)
        End Sub

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim w = WidthF, h = HeightF
            If AutoWidth AndAlso Not WordWrap Then w = Math.Max(w, NeededWidth(ctx))
            ' The height is only ever raised to fit the text, never lowered. CanShrink is not read
            ' here, so a label keeps at least HeightF even when its text is shorter, unlike
            ' DevExpress, where CanShrink lets a control shrink to its content.
            If CanGrow Then h = Math.Max(h, NeededHeight(ctx, w))
            Dim r As New RenderResult With {.Height = h, .Width = w}
            PaintInto(ctx, r, New RectangleF(x, y, w, h))
            Return r
        End Function
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Private _weight As Double = 1.0

        ''' <summary>Share of the row's width.</summary>
        Public Property Weight As Double
            Get
                Return _weight
            End Get
            Set(value As Double)
                _weight = value
            End Set
        End Property

        ''' <summary>Setting a cell's width sets its share of the row.</summary>
        Public Overrides Property WidthF As Single
            Get
                Dim row = TryCast(Parent, XRTableRow)
                If row IsNot Nothing AndAlso row.Table IsNot Nothing Then
                    Dim total = row.Cells.Sum(Function(c) c.Weight)
                    If total > 0 Then Return CSng(row.Table.WidthF * _weight / total)
                End If
                Return MyBase.WidthF
            End Get
            Set(value As Single)
                MyBase.WidthF = value
                _weight = value
            End Set
        End Property

        Public ReadOnly Property Row As XRTableRow
            Get
                Return TryCast(Parent, XRTableRow)
            End Get
        End Property
    End Class

    Public Class XRTableCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableCell)

        Private ReadOnly _row As XRTableRow

        Friend Sub New(row As XRTableRow)
            _row = row
        End Sub

        Public Sub AddRange(cells As XRTableCell())
            For Each c In cells
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XRTableCell)
            item.SetParent(_row)
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Private _weight As Double = 1.0
        Friend WeightSet As Boolean

        Public Sub New()
            Cells = New XRTableCellCollection(Me)
        End Sub

        Public ReadOnly Property Cells As XRTableCellCollection

        ''' <summary>Share of the table's height.</summary>
        Public Property Weight As Double
            Get
                Return _weight
            End Get
            Set(value As Double)
                _weight = value
                WeightSet = True
            End Set
        End Property

        Public ReadOnly Property Table As XRTable
            Get
                Return TryCast(Parent, XRTable)
            End Get
        End Property
    End Class

    Public Class XRTableRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableRow)

        Private ReadOnly _table As XRTable

        Friend Sub New(table As XRTable)
            _table = table
        End Sub

        Public Sub AddRange(rows As XRTableRow())
            For Each r In rows
                Add(r)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As XRTableRow)
            ' A row added to a laid-out table gets a row's height more room.
            If Not _table.Initializing AndAlso Count > 0 AndAlso _table.HeightF > 0 Then
                Dim avgWeight = Me.Average(Function(r) r.Weight)
                Dim avgHeight = _table.HeightF / Count
                If Not item.WeightSet Then item.Weight = avgWeight
                _table.HeightF += CSng(avgHeight * item.Weight / avgWeight)
            End If
            item.SetParent(_table)
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Rows of cells; a row grows to fit the cells that can grow.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Friend Initializing As Boolean

        Public Sub New()
            Rows = New XRTableRowCollection(Me)
        End Sub

        Public ReadOnly Property Rows As XRTableRowCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim result As New RenderResult With {.Width = WidthF}
            Dim content As New RenderResult()
            Dim totalWeight = Rows.Sum(Function(r) r.Weight)
            Dim cy = y
            For Each row In Rows.ToList()
                row.ApplyBindings(ctx)
                If Not row.Visible OrElse Not row.FireBeforePrint() OrElse Not row.Visible Then Continue For
                Dim nominal As Single = If(totalWeight > 0, CSng(HeightF * row.Weight / totalWeight), 0)
                Dim cellWeight = row.Cells.Sum(Function(c) c.Weight)
                Dim printed As New List(Of Tuple(Of XRTableCell, Single, Single)) ' cell, x, width
                Dim rowHeight = nominal
                Dim cx = x
                For Each cell In row.Cells.ToList()
                    Dim cw As Single = If(cellWeight > 0, CSng(WidthF * cell.Weight / cellWeight), 0)
                    cell.ApplyBindings(ctx)
                    If cell.Visible AndAlso cell.FireBeforePrint() AndAlso cell.Visible Then
                        printed.Add(Tuple.Create(cell, cx, cw))
                        If cell.CanGrow Then rowHeight = Math.Max(rowHeight, cell.NeededHeight(ctx, cw))
                    End If
                    cx += cw
                Next
                For Each p In printed
                    p.Item1.PaintInto(ctx, content, New RectangleF(p.Item2, cy, p.Item3, rowHeight))
                    p.Item1.FireAfterPrint()
                Next
                row.FireAfterPrint()
                cy += rowHeight
            Next
            result.Height = Math.Max(cy - y, If(Rows.Count = 0, HeightF, 0))
            Dim rect As New RectangleF(x, y, WidthF, result.Height)
            AddBackground(ctx, result, rect)
            result.Paints.AddRange(content.Paints)
            AddBorders(ctx, result, rect)
            Return result
        End Function
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property ImageUrl As String = ""
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal
        Public Property ImageAlignment As ImageAlignment = ImageAlignment.Default

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim img = Image
            If img Is Nothing AndAlso ImageUrl <> "" Then img = ctx.LoadImage(ImageUrl)
            Dim w = WidthF, h = HeightF
            If Sizing = ImageSizeMode.AutoSize AndAlso img IsNot Nothing Then
                Dim p = Padding.Scaled(ctx.Dpi)
                Dim n = Painter.NaturalSize(img, ctx.Dpi)
                w = n.Width + p.X + p.Width : h = n.Height + p.Y + p.Height
            End If
            Dim rect As New RectangleF(x, y, w, h)
            Dim r As New RenderResult With {.Height = h, .Width = w}
            AddBackground(ctx, r, rect)
            If img IsNot Nothing Then
                Dim inner = Me.Inner(ctx, rect)
                Dim s = Sizing, a = ImageAlignment, dpi = ctx.Dpi
                r.Paints.Add(Sub(g) Painter.DrawImage(g, img, inner, s, a, dpi))
            End If
            AddBorders(ctx, r, rect)
            Return r
        End Function
    End Class

    ''' <summary>A bar code of its Text in the chosen symbology, drawn bar by bar.</summary>
    Public Class XRBarCode
        Inherits XRControl

        Public Property Symbology As BarCodeGeneratorBase = New Code128Generator()
        ''' <summary>Width of the narrowest bar, in report units.</summary>
        Public Property [Module] As Single = 2.0F
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
        ''' <summary>Where the bars sit in the control, left to right.</summary>
        Public Property Alignment As TextAlignment = TextAlignment.TopLeft

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim rect As New RectangleF(x, y, WidthF, HeightF)
            Dim r As New RenderResult With {.Height = HeightF, .Width = WidthF}
            AddBackground(ctx, r, rect)
            Dim inner = Me.Inner(ctx, rect)
            Dim text = If(Me.Text, "")
            Dim dpi = ctx.Dpi
            Dim f = Font, color = ForeColor
            Dim matrix As ZXing.Common.BitMatrix = Nothing
            Dim errorText As String = Nothing
            If text = "" Then
                errorText = ""
            Else
                Try
                    matrix = If(Symbology, New Code128Generator()).Encode(text)
                Catch ex As Exception
                    errorText = "Invalid text for the bar code: " & text
                End Try
            End If
            If matrix Is Nothing Then
                If errorText <> "" Then
                    r.Paints.Add(Sub(g) Painter.DrawText(g, errorText, f, Color.Red, inner, TextAlignment.MiddleCenter, True, 0, dpi))
                End If
                AddBorders(ctx, r, rect)
                Return r
            End If

            Dim textHeight As Single = 0
            If ShowText AndAlso Not Symbology.IsTwoDimensional Then textHeight = Painter.MeasureText(text, f, 0, False, dpi).Height
            Dim bars As New RectangleF(inner.X, inner.Y, inner.Width, Math.Max(0, inner.Height - textHeight))
            Dim n = matrix.Width
            Dim m As Single
            If Symbology.IsTwoDimensional Then
                m = If(AutoModule, Math.Min(bars.Width, bars.Height) / n, [Module])
            Else
                m = If(AutoModule, bars.Width / n, [Module])
            End If
            Dim total = m * n
            Dim x0 As Single
            Select Case Alignment
                Case TextAlignment.TopCenter, TextAlignment.MiddleCenter, TextAlignment.BottomCenter
                    x0 = bars.X + (bars.Width - total) / 2
                Case TextAlignment.TopRight, TextAlignment.MiddleRight, TextAlignment.BottomRight
                    x0 = bars.Right - total
                Case Else
                    x0 = bars.X
            End Select
            Dim rects As New List(Of RectangleF)
            If Symbology.IsTwoDimensional Then
                Dim y0 As Single = bars.Y
                Select Case Alignment
                    Case TextAlignment.MiddleLeft, TextAlignment.MiddleCenter, TextAlignment.MiddleRight
                        y0 = bars.Y + (bars.Height - m * matrix.Height) / 2
                    Case TextAlignment.BottomLeft, TextAlignment.BottomCenter, TextAlignment.BottomRight
                        y0 = bars.Bottom - m * matrix.Height
                End Select
                For row = 0 To matrix.Height - 1
                    Dim col = 0
                    While col < n
                        If matrix(col, row) Then
                            Dim start = col
                            While col < n AndAlso matrix(col, row)
                                col += 1
                            End While
                            rects.Add(New RectangleF(x0 + start * m, y0 + row * m, (col - start) * m, m))
                        Else
                            col += 1
                        End If
                    End While
                Next
            Else
                Dim col = 0
                While col < n
                    If matrix(col, 0) Then
                        Dim start = col
                        While col < n AndAlso matrix(col, 0)
                            col += 1
                        End While
                        rects.Add(New RectangleF(x0 + start * m, bars.Y, (col - start) * m, bars.Height))
                    Else
                        col += 1
                    End If
                End While
            End If
            Dim clip = rect
            r.Paints.Add(Sub(g)
                             Dim st = g.Save()
                             g.IntersectClip(clip)
                             g.SmoothingMode = SmoothingMode.None
                             g.PixelOffsetMode = PixelOffsetMode.Half
                             Using b As New SolidBrush(color)
                                 For Each br In rects
                                     g.FillRectangle(b, br)
                                 Next
                             End Using
                             g.Restore(st)
                         End Sub)
            If textHeight > 0 Then
                Dim ta = TextAlignment
                Dim textRect As New RectangleF(Math.Min(x0, inner.X), bars.Bottom, Math.Max(total, inner.Width), textHeight)
                If Math.Abs(total - inner.Width) > 0.5F Then textRect = New RectangleF(x0, bars.Bottom, total, textHeight)
                Dim horizontal As TextAlignment
                Select Case ta
                    Case TextAlignment.TopLeft, TextAlignment.MiddleLeft, TextAlignment.BottomLeft : horizontal = TextAlignment.TopLeft
                    Case TextAlignment.TopRight, TextAlignment.MiddleRight, TextAlignment.BottomRight : horizontal = TextAlignment.TopRight
                    Case Else : horizontal = TextAlignment.TopCenter
                End Select
                r.Paints.Add(Sub(g) Painter.DrawText(g, text, f, color, textRect, horizontal, False, 0, dpi))
            End If
            AddBorders(ctx, r, rect)
            Return r
        End Function
    End Class

    Public Class XRLine
        Inherits XRControl

        ''' <summary>Line width in pixels (1/96 inch).</summary>
        Public Property LineWidth As Single = 1
        Public Property LineDirection As LineDirection = LineDirection.Horizontal
        Public Property LineStyle As DashStyle = DashStyle.Solid

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim rect As New RectangleF(x, y, WidthF, HeightF)
            Dim r As New RenderResult With {.Height = HeightF, .Width = WidthF}
            AddBackground(ctx, r, rect)
            Dim w = LineWidth * ctx.Dpi / 96.0F
            Dim c = ForeColor, dir = LineDirection, st = LineStyle
            r.Paints.Add(Sub(g)
                             Using p As New Pen(c, Math.Max(w, 0.01F))
                                 p.DashStyle = st
                                 Select Case dir
                                     Case LineDirection.Vertical
                                         g.DrawLine(p, rect.X + rect.Width / 2, rect.Top, rect.X + rect.Width / 2, rect.Bottom)
                                     Case LineDirection.Slant
                                         g.DrawLine(p, rect.Left, rect.Bottom, rect.Right, rect.Top)
                                     Case LineDirection.BackSlant
                                         g.DrawLine(p, rect.Left, rect.Top, rect.Right, rect.Bottom)
                                     Case Else
                                         g.DrawLine(p, rect.Left, rect.Y + rect.Height / 2, rect.Right, rect.Y + rect.Height / 2)
                                 End Select
                             End Using
                         End Sub)
            AddBorders(ctx, r, rect)
            Return r
        End Function
    End Class

    Public Class XRShape
        Inherits XRControl

        Public Property Shape As DevExpress.XtraPrinting.Shape.ShapeBase = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        ''' <summary>Outline width in pixels (1/96 inch).</summary>
        Public Property LineWidth As Single = 1
        Public Property FillColor As Color = Color.Transparent
        ''' <summary>
        ''' Render below never reads Angle or Stretch, so the shape is drawn unrotated in its padded
        ''' rectangle. In DevExpress, Angle rotates the shape.
        ''' </summary>
        Public Property Angle As Integer
        Public Property Stretch As Boolean

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim rect As New RectangleF(x, y, WidthF, HeightF)
            Dim r As New RenderResult With {.Height = HeightF, .Width = WidthF}
            AddBackground(ctx, r, rect)
            Dim w = LineWidth * ctx.Dpi / 96.0F
            Dim inner = Me.Inner(ctx, rect)
            inner.Inflate(-w / 2, -w / 2)
            Dim c = ForeColor, fill = FillColor, shp = Shape
            r.Paints.Add(Sub(g)
                             Using p As New Pen(c, Math.Max(w, 0.01F)), b As New SolidBrush(fill)
                                 If shp IsNot Nothing Then
                                     shp.Draw(g, inner, If(w > 0, p, Nothing), If(fill.A > 0, b, Nothing))
                                 ElseIf w > 0 Then
                                     g.DrawRectangle(p, inner.X, inner.Y, inner.Width, inner.Height)
                                 End If
                             End Using
                         End Sub)
            AddBorders(ctx, r, rect)
            Return r
        End Function
    End Class

    ''' <summary>Starts a new page at its place in the band.</summary>
    Public Class XRPageBreak
        Inherits XRControl

        Friend Overrides Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim r As New RenderResult With {.Height = 0, .Width = WidthF}
            r.Breaks.Add(y)
            Return r
        End Function
    End Class
End Namespace

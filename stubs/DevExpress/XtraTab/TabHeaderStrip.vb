' Stand-in for DevExpress.XtraTab (DevExpress WinForms suite): the painted row of tab headers that the tab controls,
' the ribbon's page tabs, the navigation panes and the tabbed MDI view share.

Namespace DevExpress.XtraTab

    ''' <summary>A row (or column) of clickable tab headers; the owner fills Headers and listens to the clicks.</summary>
    Friend Class TabHeaderStrip
        Inherits Control

        Friend Class Header
            Public Text As String = ""
            Public Image As Image
            Public Enabled As Boolean = True
            Public Tag As Object
            Public Bounds As Rectangle
            Public CloseBounds As Rectangle
        End Class

        Public ReadOnly Headers As New List(Of Header)
        Private _selectedIndex As Integer = -1
        Private _vertical As Boolean
        Private _hot As Integer = -1
        Private _boldFont As Font

        Public Property ShowCloseButtons As Boolean
        Public Property HeaderHeight As Integer = 24
        Public Property VerticalHeaderWidth As Integer = 130

        Public Event HeaderClick(index As Integer)
        Public Event HeaderDoubleClick(index As Integer)
        Public Event HeaderCloseClick(index As Integer)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            Height = HeaderHeight
        End Sub

        Public Property Vertical As Boolean
            Get
                Return _vertical
            End Get
            Set(value As Boolean)
                _vertical = value
                LayoutHeaders()
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                _selectedIndex = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Replaces the headers with a new set and repaints.</summary>
        Public Sub SetHeaders(list As IEnumerable(Of Header), selected As Integer)
            Headers.Clear()
            Headers.AddRange(list)
            _selectedIndex = selected
            _hot = -1
            LayoutHeaders()
        End Sub

        Public Sub LayoutHeaders()
            Dim pos As Integer = 2
            For Each h In Headers
                Dim textW = TextRenderer.MeasureText(If(h.Text, ""), Font).Width
                Dim w = textW + 16
                If h.Image IsNot Nothing Then w += 20
                If ShowCloseButtons Then w += 16
                If _vertical Then
                    h.Bounds = New Rectangle(2, pos, Math.Max(10, Width - 4), HeaderHeight)
                    pos += HeaderHeight + 2
                Else
                    h.Bounds = New Rectangle(pos, 2, w, Math.Max(10, Height - 2))
                    pos += w + 1
                End If
                If ShowCloseButtons Then
                    h.CloseBounds = New Rectangle(h.Bounds.Right - 16, h.Bounds.Top + (h.Bounds.Height - 12) \ 2, 12, 12)
                Else
                    h.CloseBounds = Rectangle.Empty
                End If
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutHeaders()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            _boldFont = Nothing
            LayoutHeaders()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(If(BackColor.IsEmpty, SystemColors.Control, BackColor))
            If _vertical Then
                g.DrawLine(SystemPens.ControlDark, Width - 1, 0, Width - 1, Height)
            Else
                g.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            End If
            For i = 0 To Headers.Count - 1
                Dim h = Headers(i)
                Dim r = h.Bounds
                Dim back As Color
                If i = _selectedIndex Then
                    back = SystemColors.Window
                ElseIf i = _hot AndAlso h.Enabled Then
                    back = ControlPaint.Light(SystemColors.Highlight, 1.6F)
                Else
                    back = ControlPaint.Light(SystemColors.Control)
                End If
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
                g.DrawRectangle(If(i = _selectedIndex, SystemPens.Highlight, SystemPens.ControlDark), r.X, r.Y, r.Width - 1, r.Height - 1)
                Dim x = r.X + 6
                If h.Image IsNot Nothing Then
                    Try
                        g.DrawImage(h.Image, New Rectangle(x, r.Y + (r.Height - 16) \ 2, 16, 16))
                    Catch
                    End Try
                    x += 20
                End If
                Dim textRect = New Rectangle(x, r.Y, r.Right - x - If(ShowCloseButtons, 16, 0), r.Height)
                TextRenderer.DrawText(g, If(h.Text, ""), If(i = _selectedIndex, BoldFont, Font), textRect,
                                      If(h.Enabled, SystemColors.ControlText, SystemColors.GrayText),
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
                If ShowCloseButtons Then
                    Dim c = h.CloseBounds
                    g.DrawLine(SystemPens.ControlDarkDark, c.Left + 2, c.Top + 2, c.Right - 2, c.Bottom - 2)
                    g.DrawLine(SystemPens.ControlDarkDark, c.Right - 2, c.Top + 2, c.Left + 2, c.Bottom - 2)
                End If
            Next
        End Sub

        Private ReadOnly Property BoldFont As Font
            Get
                If _boldFont Is Nothing Then _boldFont = New Font(Font, FontStyle.Bold)
                Return _boldFont
            End Get
        End Property

        Private Function HitTest(p As Point) As Integer
            For i = 0 To Headers.Count - 1
                If Headers(i).Bounds.Contains(p) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim i = HitTest(e.Location)
            If i <> _hot Then
                _hot = i
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = -1
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim i = HitTest(e.Location)
            If i < 0 Then Return
            If ShowCloseButtons AndAlso Headers(i).CloseBounds.Contains(e.Location) Then
                RaiseEvent HeaderCloseClick(i)
            ElseIf Headers(i).Enabled Then
                RaiseEvent HeaderClick(i)
            End If
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim i = HitTest(e.Location)
            If i >= 0 AndAlso Headers(i).Enabled Then RaiseEvent HeaderDoubleClick(i)
        End Sub
    End Class
End Namespace

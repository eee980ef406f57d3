' Stand-in for DevExpress.XtraWaitForm (DevExpress WinForms suite): ProgressPanel, a "Please Wait / Loading ..."
' panel with a moving bar, shown over a form while it loads.

Namespace DevExpress.XtraWaitForm

    Public Class ProgressPanel
        Inherits Control

        Private ReadOnly _timer As New Timer With {.Interval = 80}
        Private _phase As Integer
        Private _caption As String = "Please Wait"
        Private _description As String = "Loading ..."

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            Size = New Size(246, 66)
            AddHandler _timer.Tick, Sub()
                                         _phase = (_phase + 1) Mod 100
                                         Invalidate()
                                     End Sub
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' AppearanceCaption, AppearanceDescription and LookAndFeel are kept but never read in this
        ''' stub, unlike DevExpress, where they style the caption, the description and the
        ''' skin-drawn panel.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDescription As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property BarAnimationElementThickness As Integer = 2
        Public Property ShowCaption As Boolean = True
        Public Property ShowDescription As Boolean = True

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = If(value, "")
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            _timer.Enabled = Visible
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _timer.Enabled = Visible
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim back = If(Appearance.BackColor.IsEmpty, BackColor, Appearance.BackColor)
            If back <> Color.Transparent AndAlso Not back.IsEmpty Then
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, ClientRectangle)
                End Using
            End If
            ' A row of dots that runs from left to right.
            Dim y = 8
            Dim fc = If(Appearance.ForeColor.IsEmpty, SystemColors.ControlText, Appearance.ForeColor)
            Dim thickness = Math.Max(2, BarAnimationElementThickness * 2)
            For i = 0 To 4
                Dim pos = ((_phase * 3 + i * 8) Mod 100) / 100.0
                Dim x = CInt(pos * (Width - 10)) + 2
                Using b As New SolidBrush(SystemColors.Highlight)
                    g.FillEllipse(b, x, y, thickness + 2, thickness + 2)
                End Using
            Next
            Dim textTop = y + thickness + 10
            If ShowCaption Then
                Using f As New Font(Font.FontFamily, Font.Size + 2, FontStyle.Bold)
                    TextRenderer.DrawText(g, _caption, f, New Rectangle(4, textTop, Width - 8, 20), fc, TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                End Using
                textTop += 20
            End If
            If ShowDescription Then
                TextRenderer.DrawText(g, _description, Font, New Rectangle(4, textTop, Width - 8, 18), fc, TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

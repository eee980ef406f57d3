' Stand-in for DevExpress.XtraCharts (DevExpress WinForms suite): ChartControl that draws its series (bar, point, line) with GDI+.

Imports System.Drawing.Drawing2D

Namespace DevExpress.XtraCharts

    ''' <summary>
    ''' Paints bar, point and line series with GDI+ on one value axis and one category axis, and
    ''' redraws when the series collection, the data source's list or the control's size changes.
    ''' Each paint gathers the points of every visible series. A series takes them from Points, or,
    ''' when ArgumentDataMember and the first value member are set, reads DataSource through
    ''' ListBindingHelper and skips rows whose value is not a number. Arguments become categories in
    ''' the order they first appear, and the value range is widened to include zero and rounded out
    ''' to a 1, 2 or 5 step. Bars of several series share each category slot side by side, and only
    ''' the first value of each point is drawn or labelled. Only the Bar, Point and Line views exist
    ''' here, whereas the DevExpress library's ViewType offers many more, such as pie and area
    ''' views.
    ''' </summary>
    Public Enum ViewType
        Bar
        Point
        Line
    End Enum

    Public Enum ScaleType
        Qualitative
        Numerical
        DateTime
        Auto
    End Enum

    ''' <summary>One point of a series: its argument and its value(s).</summary>
    Public Class SeriesPoint
        Public Sub New()
        End Sub

        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = If(argument Is Nothing, "", Convert.ToString(argument))
            Me.Values = values
        End Sub

        Public Property Argument As String = ""
        Public Property Values As Double() = New Double() {}
    End Class

    Public Class SeriesPointCollection
        Inherits System.Collections.ObjectModel.Collection(Of SeriesPoint)

        Public Sub AddRange(points As SeriesPoint())
            For Each p In points
                Add(p)
            Next
        End Sub
    End Class

    ''' <summary>The data fields of the values of each point; as many as the view needs (one for these views).
    ''' AddRange fills them from the first.</summary>
    Public Class ValueDataMemberCollection
        Inherits System.Collections.ObjectModel.Collection(Of String)

        Friend Sub New(count As Integer)
            For i = 1 To count
                MyBase.InsertItem(i - 1, "")
            Next
        End Sub

        Public Sub AddRange(dataMembers As String())
            If dataMembers Is Nothing Then Return
            For i = 0 To Math.Min(Count, dataMembers.Length) - 1
                Me(i) = dataMembers(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As String)
            ' The number of value fields is fixed by the view; an added name fills the first empty one.
            For i = 0 To Count - 1
                If String.IsNullOrEmpty(Me(i)) Then
                    Me(i) = item
                    Return
                End If
            Next
        End Sub
    End Class

    ''' <summary>A named series of points drawn in one view. Its points come from ChartControl.DataSource through
    ''' ArgumentDataMember and ValueDataMembers when these are set, or else from Points.</summary>
    Public Class Series
        Private _viewType As ViewType

        Public Sub New()
            Me.New("", ViewType.Bar)
        End Sub

        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
            _viewType = viewType
        End Sub

        Public Property Name As String
        Public Property Visible As Boolean = True
        Public Property ArgumentScaleType As ScaleType = ScaleType.Auto
        Public Property ValueScaleType As ScaleType = ScaleType.Numerical
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New ValueDataMemberCollection(1)
        Public Property LabelsVisibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property Points As New SeriesPointCollection()

        Friend ReadOnly Property ViewKind As ViewType
            Get
                Return _viewType
            End Get
        End Property

        ''' <summary>The points to draw: read from the data source when the series is bound, else Points.</summary>
        Friend Function GetPoints(dataSource As Object) As List(Of SeriesPoint)
            Dim valueMember = If(ValueDataMembers.Count > 0, ValueDataMembers(0), "")
            If dataSource Is Nothing OrElse String.IsNullOrEmpty(ArgumentDataMember) OrElse String.IsNullOrEmpty(valueMember) Then
                Return Points.ToList()
            End If
            Dim result As New List(Of SeriesPoint)
            Dim list = ListBindingHelper.GetList(dataSource)
            If list Is Nothing Then Return result
            Dim props = ListBindingHelper.GetListItemProperties(dataSource)
            Dim argProp = props.Find(ArgumentDataMember, True)
            Dim valProp = props.Find(valueMember, True)
            If argProp Is Nothing OrElse valProp Is Nothing Then Return result
            For Each item In DirectCast(list, IEnumerable)
                Dim v = valProp.GetValue(item)
                Dim d As Double
                If v Is Nothing OrElse IsDBNull(v) OrElse Not Double.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture),
                        Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then Continue For
                Dim a = argProp.GetValue(item)
                result.Add(New SeriesPoint(If(a Is Nothing OrElse IsDBNull(a), "", a), d))
            Next
            Return result
        End Function
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)

        Friend Event Changed As EventHandler

        Public Sub AddRange(series As Series())
            For Each s In series
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Series)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Axis
        Public Property Visibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class AxisX
        Inherits Axis
    End Class

    Public Class AxisY
        Inherits Axis
    End Class

    ''' <summary>Base of the diagrams; ChartControl.Diagram is one once it holds a series.</summary>
    Public MustInherit Class Diagram
    End Class

    ''' <summary>The diagram of the XY views (bar, point, line): an argument axis and a value axis.</summary>
    Public Class XYDiagram
        Inherits Diagram

        Public ReadOnly Property AxisX As New AxisX()
        Public ReadOnly Property AxisY As New AxisY()
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Visibility As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    ''' <summary>
    ''' Draws its Series on an XY diagram. Bound series read DataSource again at each paint, and a data source that
    ''' reports list changes (a DataTable, a binding list) redraws the chart when its rows change.
    ''' </summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _series As New SeriesCollection()
        Private ReadOnly _legend As New Legend()
        Private _diagram As Diagram
        Private _dataSource As Object
        Private _boundList As IBindingList

        Private Shared ReadOnly Palette As Color() = {
            Color.FromArgb(91, 155, 213), Color.FromArgb(237, 125, 49), Color.FromArgb(112, 173, 71),
            Color.FromArgb(255, 192, 0), Color.FromArgb(68, 114, 196), Color.FromArgb(165, 165, 165)}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            AddHandler _series.Changed, Sub() Invalidate()
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        ''' <summary>The series as the designer writes them.</summary>
        <Browsable(False)>
        Public Property SeriesSerializable As Series()
            Get
                Return _series.ToArray()
            End Get
            Set(value As Series())
                _series.Clear()
                If value IsNot Nothing Then _series.AddRange(value)
            End Set
        End Property

        Public ReadOnly Property Legend As Legend
            Get
                Return _legend
            End Get
        End Property

        ''' <summary>The diagram of the series' view: an XYDiagram once a series is added, Nothing before.</summary>
        Public ReadOnly Property Diagram As Diagram
            Get
                If _diagram Is Nothing AndAlso _series.Count > 0 Then _diagram = New XYDiagram()
                Return _diagram
            End Get
        End Property

        ''' <summary>The designer writes Nothing here; the control keeps its own binding collection.</summary>
        Public Shadows Property DataBindings As ControlBindingsCollection
            Get
                Return MyBase.DataBindings
            End Get
            Set(value As ControlBindingsCollection)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _boundList IsNot Nothing Then RemoveHandler _boundList.ListChanged, AddressOf OnListChanged
                _boundList = Nothing
                _dataSource = value
                If value IsNot Nothing Then
                    _boundList = TryCast(ListBindingHelper.GetList(value), IBindingList)
                    If _boundList IsNot Nothing Then AddHandler _boundList.ListChanged, AddressOf OnListChanged
                End If
                Invalidate()
            End Set
        End Property

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If IsHandleCreated AndAlso InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf Invalidate))
            Else
                Invalidate()
            End If
        End Sub

        Public Sub RefreshData()
            Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawChart(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>Draws the chart into the given rectangle of a Graphics (the screen, a bitmap, a printer page).</summary>
        Public Sub DrawChart(g As Graphics, bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            Using back As New SolidBrush(BackColor)
                g.FillRectangle(back, bounds)
            End Using
            Dim visible = _series.Where(Function(s) s IsNot Nothing AndAlso s.Visible).ToList()
            If visible.Count = 0 Then Return
            Dim data = visible.Select(Function(s) s.GetPoints(_dataSource)).ToList()

            ' Arguments in the order they first appear; each is one category on the argument axis.
            Dim arguments As New List(Of String)
            For Each pts In data
                For Each p In pts
                    If Not arguments.Contains(p.Argument) Then arguments.Add(p.Argument)
                Next
            Next

            Dim font = Me.Font
            Dim xy = TryCast(Diagram, XYDiagram)
            Dim showY = xy Is Nothing OrElse xy.AxisY.Visibility <> DevExpress.Utils.DefaultBoolean.False
            Dim showX = xy Is Nothing OrElse xy.AxisX.Visibility <> DevExpress.Utils.DefaultBoolean.False
            Dim showLegend = _legend.Visibility <> DevExpress.Utils.DefaultBoolean.False

            ' Value range, with zero inside it, rounded out to a tidy step.
            Dim all = data.SelectMany(Function(l) l).Select(Function(p) If(p.Values.Length > 0, p.Values(0), 0.0)).ToList()
            Dim minV = Math.Min(0.0, If(all.Count > 0, all.Min(), 0.0))
            Dim maxV = Math.Max(0.0, If(all.Count > 0, all.Max(), 1.0))
            If maxV = minV Then maxV = minV + 1
            Dim stepV = NiceStep((maxV - minV) / 5)
            minV = Math.Floor(minV / stepV) * stepV
            maxV = Math.Ceiling(maxV / stepV) * stepV

            Dim textH = CInt(Math.Ceiling(g.MeasureString("0", font).Height))
            Dim leftPad = 10
            If showY Then
                Dim widest = 0.0F
                Dim v = minV
                While v <= maxV + stepV / 2
                    widest = Math.Max(widest, g.MeasureString(FormatValue(v), font).Width)
                    v += stepV
                End While
                leftPad = CInt(widest) + 14
            End If
            Dim legendW = 0
            If showLegend Then
                legendW = CInt(visible.Max(Function(s) g.MeasureString(If(s.Name, ""), font).Width)) + 36
            End If
            Dim plot As New Rectangle(bounds.Left + leftPad, bounds.Top + textH + 10,
                                      Math.Max(10, bounds.Width - leftPad - 16 - legendW),
                                      Math.Max(10, bounds.Height - textH * 2 - 30))

            Using axisPen As New Pen(Color.FromArgb(160, 160, 160)), gridPen As New Pen(Color.FromArgb(230, 230, 230)), textBrush As New SolidBrush(Color.FromArgb(60, 60, 60))
                Dim yOf = Function(val As Double) CSng(plot.Bottom - (val - minV) / (maxV - minV) * plot.Height)
                ' Value axis: grid lines and labels.
                Dim gv = minV
                While gv <= maxV + stepV / 2
                    Dim y = yOf(gv)
                    g.DrawLine(gridPen, plot.Left, y, plot.Right, y)
                    If showY Then
                        Dim s = FormatValue(gv)
                        Dim sz = g.MeasureString(s, font)
                        g.DrawString(s, font, textBrush, plot.Left - sz.Width - 4, y - sz.Height / 2)
                    End If
                    gv += stepV
                End While
                If showY Then g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(axisPen, plot.Left, yOf(0), plot.Right, yOf(0))

                ' Argument axis: one slot per category, labels thinned out so that they do not overlap.
                Dim n = Math.Max(1, arguments.Count)
                Dim slot = plot.Width / CSng(n)
                Dim xOf = Function(i As Integer) plot.Left + slot * (i + 0.5F)
                If showX AndAlso arguments.Count > 0 Then
                    Dim widest = arguments.Max(Function(a) g.MeasureString(a, font).Width) + 6
                    Dim every = Math.Max(1, CInt(Math.Ceiling(widest / slot)))
                    For i = 0 To arguments.Count - 1 Step every
                        Dim sz = g.MeasureString(arguments(i), font)
                        g.DrawString(arguments(i), font, textBrush, xOf(i) - sz.Width / 2, plot.Bottom + 4)
                        g.DrawLine(axisPen, xOf(i), plot.Bottom, xOf(i), plot.Bottom + 3)
                    Next
                End If

                Dim bars = visible.Where(Function(s) s.ViewKind = ViewType.Bar).ToList()
                For si = 0 To visible.Count - 1
                    Dim s = visible(si)
                    Dim seriesColor = Palette(si Mod Palette.Length)
                    Dim pts = data(si)
                    Dim positions = pts.Select(Function(p) New PointF(xOf(arguments.IndexOf(p.Argument)), yOf(If(p.Values.Length > 0, p.Values(0), 0.0)))).ToList()
                    Select Case s.ViewKind
                        Case ViewType.Bar
                            Dim bi = bars.IndexOf(s)
                            Dim barW = Math.Max(1.0F, slot * 0.7F / bars.Count)
                            Using b As New SolidBrush(seriesColor)
                                For k = 0 To positions.Count - 1
                                    Dim x = positions(k).X - slot * 0.35F + barW * bi
                                    Dim top = Math.Min(positions(k).Y, yOf(0)), bottom = Math.Max(positions(k).Y, yOf(0))
                                    g.FillRectangle(b, x, top, barW, Math.Max(1.0F, bottom - top))
                                    positions(k) = New PointF(x + barW / 2, positions(k).Y)
                                Next
                            End Using
                        Case ViewType.Line
                            If positions.Count > 1 Then
                                Using p As New Pen(seriesColor, 2)
                                    g.DrawLines(p, positions.ToArray())
                                End Using
                            End If
                            DrawMarkers(g, positions, seriesColor, 3)
                        Case ViewType.Point
                            DrawMarkers(g, positions, seriesColor, 4)
                    End Select
                    ' Point labels (the value) when shown; skipped where points are too close to read them.
                    If s.LabelsVisibility = DevExpress.Utils.DefaultBoolean.True Then
                        Dim lastRight = Single.MinValue
                        For k = 0 To positions.Count - 1
                            Dim txt = FormatValue(If(pts(k).Values.Length > 0, pts(k).Values(0), 0.0))
                            Dim sz = g.MeasureString(txt, font)
                            Dim x = positions(k).X - sz.Width / 2
                            If x < lastRight Then Continue For
                            Dim y = positions(k).Y - sz.Height - 4
                            Using frame As New SolidBrush(Color.FromArgb(230, Color.White)), border As New Pen(seriesColor)
                                g.FillRectangle(frame, x, y, sz.Width, sz.Height)
                                g.DrawRectangle(border, x, y, sz.Width, sz.Height)
                            End Using
                            g.DrawString(txt, font, textBrush, x, y)
                            lastRight = x + sz.Width + 2
                        Next
                    End If
                Next

                If showLegend Then
                    Dim ly = plot.Top
                    For si = 0 To visible.Count - 1
                        Using b As New SolidBrush(Palette(si Mod Palette.Length))
                            g.FillRectangle(b, plot.Right + 14, ly + 2, 12, textH - 4)
                        End Using
                        g.DrawString(If(visible(si).Name, ""), font, textBrush, plot.Right + 30, ly)
                        ly += textH + 4
                    Next
                End If
            End Using
        End Sub

        Private Shared Sub DrawMarkers(g As Graphics, positions As List(Of PointF), color As Color, radius As Single)
            Using b As New SolidBrush(color)
                For Each p In positions
                    g.FillEllipse(b, p.X - radius, p.Y - radius, radius * 2, radius * 2)
                Next
            End Using
        End Sub

        Private Shared Function NiceStep(rough As Double) As Double
            If rough <= 0 Then Return 1
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(rough)))
            Dim f = rough / mag
            Dim nice = If(f <= 1, 1, If(f <= 2, 2, If(f <= 5, 5, 10)))
            Return nice * mag
        End Function

        Private Shared Function FormatValue(v As Double) As String
            Return v.ToString("0.##", Globalization.CultureInfo.CurrentCulture)
        End Function
    End Class
End Namespace

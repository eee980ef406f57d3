' Stand-in for DevExpress.XtraReports.UI (DevExpress WinForms suite): XRControl, the base of report controls and
' bands - its place and size in report units, the style it takes from its parent when not set, its data
' bindings, its BeforePrint/AfterPrint events - and the collections and enumerations around it.

Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch = 0
        TenthsOfAMillimeter = 1
        Pixels = 2
    End Enum

    Public Enum LineDirection
        Horizontal = 0
        Vertical = 1
        Slant = 2
        BackSlant = 3
    End Enum

    Public Enum SummaryFunc
        Avg = 0
        Count
        Sum
        RunningSum
        Percentage
        Max
        Min
        Median
        Var
        VarP
        StdDev
        StdDevP
        DAvg
        DCount
        DSum
        DVar
        DVarP
        DStdDev
        DStdDevP
        RecordNumber
        Custom
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group
        Page
        Report
    End Enum

    ''' <summary>Which style properties a control takes from its own settings rather than from a style sheet.</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>A summary a label may show; kept as set (the reports here show the bound value).</summary>
    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property IgnoreNullValues As Boolean
        Public Property FormatString As String = ""
    End Class

    ''' <summary>
    ''' This stub keeps only a name, a condition and a data source. The DevExpress FormattingRule
    ''' also carries the formatting it applies to a control when the condition holds, and this stub
    ''' has none.
    ''' </summary>
    Public Class FormattingRule
        Inherits Component

        Public Property Name As String = ""
        Public Property Condition As String = ""
        Public Property DataSource As Object
        Public Property DataMember As String = ""
    End Class

    Public Class FormattingRuleSheet
        Inherits System.Collections.ObjectModel.Collection(Of FormattingRule)

        Public Sub AddRange(rules As FormattingRule())
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

    ''' <summary>Binds a property of a control (usually Text) to a data field or a report parameter.</summary>
    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = If(dataMember, "")
            Me.FormatString = If(formatString, "")
        End Sub

        Public Sub New(parameter As Parameters.Parameter, propertyName As String, formatString As String)
            Me.Parameter = parameter
            Me.PropertyName = propertyName
            Me.FormatString = If(formatString, "")
            Me.DataMember = ""
        End Sub

        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Property Parameter As Parameters.Parameter
        Public ReadOnly Property Control As XRControl
            Get
                Return _control
            End Get
        End Property
        Friend _control As XRControl

        ''' <summary>The bound value, formatted as text.</summary>
        Friend Function GetText(ctx As RenderContext) As String
            Dim v = GetValue(ctx)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If FormatString <> "" Then
                Try
                    If FormatString.Contains("{") Then Return String.Format(FormatString, v)
                    If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(FormatString, Nothing)
                Catch ex As FormatException
                End Try
            End If
            Return v.ToString()
        End Function

        Friend Function GetValue(ctx As RenderContext) As Object
            If Parameter IsNot Nothing Then Return Parameter.Value
            If ctx Is Nothing Then Return Nothing
            Return ctx.GetFieldValue(DataSource, DataMember)
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)

        Private ReadOnly _owner As XRControl

        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember)
            Add(b)
            Return b
        End Function

        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember, formatString)
            Add(b)
            Return b
        End Function

        Public Sub AddRange(bindings As XRBinding())
            For Each b In bindings
                Add(b)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                Return Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As XRBinding)
            ' A property has one binding: a new one replaces the old.
            Dim old = Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, item.PropertyName, StringComparison.OrdinalIgnoreCase))
            If old IsNot Nothing Then
                Dim i = IndexOf(old)
                RemoveAt(i)
                If index > i Then index -= 1
            End If
            item._control = _owner
            MyBase.InsertItem(Math.Min(index, Count), item)
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)

        Private ReadOnly _owner As XRControl

        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Public Sub AddRange(controls As XRControl())
            For Each c In controls
                Add(c)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As XRControl
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As XRControl)
            item.SetParent(_owner)
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).SetParent(Nothing)
            MyBase.RemoveItem(index)
        End Sub
    End Class

    ''' <summary>What a control puts on the band it is printed in.</summary>
    Friend Class RenderResult
        ''' <summary>Height the control takes once grown (report units).</summary>
        Friend Height As Single
        Friend Width As Single
        ''' <summary>Drawing actions in band coordinates.</summary>
        Friend ReadOnly Paints As New List(Of Action(Of Graphics))
        ''' <summary>Page breaks, as band y positions.</summary>
        Friend ReadOnly Breaks As New List(Of Single)
    End Class

    ''' <summary>Base of report controls and bands.</summary>
    Public Class XRControl
        Inherits Component

        Private _parent As XRControl
        Private _bounds As RectangleF
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private _borders As BorderSide?
        Private _borderWidth As Single?
        Private _dash As BorderDashStyle?
        Private _align As TextAlignment?
        Private _padding As PaddingInfo?
        Private _text As String = ""

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Public Sub New()
            Controls = New XRControlCollection(Me)
            DataBindings = New XRBindingCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Dpi As Single = 100.0F
        Public Overridable Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property WordWrap As Boolean = True
        ''' <summary>
        ''' The style getters below take their value from the control itself, then from the parent,
        ''' then from a fixed default, and never read these flags. In DevExpress, when a flag is
        ''' False, the control's style sheet value takes precedence over its own setting.
        ''' </summary>
        Public ReadOnly Property StylePriority As New StylePriority
        Public Property SnapLinePadding As PaddingInfo
        Public ReadOnly Property Controls As XRControlCollection
        Public ReadOnly Property DataBindings As XRBindingCollection

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
            End Set
        End Property

        Public ReadOnly Property Parent As XRControl
            Get
                Return _parent
            End Get
        End Property

        Friend Sub SetParent(p As XRControl)
            _parent = p
        End Sub

        ''' <summary>The band the control is in.</summary>
        Public ReadOnly Property Band As Band
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is Band
                    c = c.Parent
                End While
                Return TryCast(c, Band)
            End Get
        End Property

        ''' <summary>The report the control is in.</summary>
        Public ReadOnly Property RootReport As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return TryCast(c, XtraReport)
            End Get
        End Property

        ' ---- place and size, in report units ----

        Public Overridable Property BoundsF As RectangleF
            Get
                Return _bounds
            End Get
            Set(value As RectangleF)
                _bounds = value
            End Set
        End Property

        Public Property LocationFloat As PointFloat
            Get
                Return New PointFloat(BoundsF.X, BoundsF.Y)
            End Get
            Set(value As PointFloat)
                BoundsF = New RectangleF(value.X, value.Y, BoundsF.Width, BoundsF.Height)
            End Set
        End Property

        Public Property LocationF As PointF
            Get
                Return BoundsF.Location
            End Get
            Set(value As PointF)
                LocationFloat = New PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property SizeF As SizeF
            Get
                Return BoundsF.Size
            End Get
            Set(value As SizeF)
                BoundsF = New RectangleF(BoundsF.X, BoundsF.Y, value.Width, value.Height)
            End Set
        End Property

        Public Property LeftF As Single
            Get
                Return BoundsF.X
            End Get
            Set(value As Single)
                BoundsF = New RectangleF(value, BoundsF.Y, BoundsF.Width, BoundsF.Height)
            End Set
        End Property

        Public Property TopF As Single
            Get
                Return BoundsF.Y
            End Get
            Set(value As Single)
                BoundsF = New RectangleF(BoundsF.X, value, BoundsF.Width, BoundsF.Height)
            End Set
        End Property

        Public Overridable Property WidthF As Single
            Get
                Return BoundsF.Width
            End Get
            Set(value As Single)
                BoundsF = New RectangleF(BoundsF.X, BoundsF.Y, value, BoundsF.Height)
            End Set
        End Property

        Public Overridable Property HeightF As Single
            Get
                Return BoundsF.Height
            End Get
            Set(value As Single)
                BoundsF = New RectangleF(BoundsF.X, BoundsF.Y, BoundsF.Width, value)
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return CInt(Math.Round(LeftF))
            End Get
            Set(value As Integer)
                LeftF = value
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return CInt(Math.Round(TopF))
            End Get
            Set(value As Integer)
                TopF = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return CInt(Math.Round(WidthF))
            End Get
            Set(value As Integer)
                WidthF = value
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return CInt(Math.Round(HeightF))
            End Get
            Set(value As Integer)
                HeightF = value
            End Set
        End Property

        Public Property Location As Point
            Get
                Return New Point(Left, Top)
            End Get
            Set(value As Point)
                LocationFloat = New PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property Size As Size
            Get
                Return New Size(Width, Height)
            End Get
            Set(value As Size)
                SizeF = New SizeF(value.Width, value.Height)
            End Set
        End Property

        Public ReadOnly Property RightF As Single
            Get
                Return BoundsF.Right
            End Get
        End Property

        Public ReadOnly Property BottomF As Single
            Get
                Return BoundsF.Bottom
            End Get
        End Property

        ' ---- style: a value not set here comes from the parent ----

        Public Overridable Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                If _parent IsNot Nothing Then Return _parent.Font
                Return DefaultReportFont
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property

        Friend Shared ReadOnly DefaultReportFont As New Font("Times New Roman", 9.75F)

        Public Property ForeColor As Color
            Get
                If Not _foreColor.IsEmpty Then Return _foreColor
                If _parent IsNot Nothing Then Return _parent.ForeColor
                Return Color.Black
            End Get
            Set(value As Color)
                _foreColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                If Not _backColor.IsEmpty Then Return _backColor
                If _parent IsNot Nothing Then Return _parent.BackColor
                Return Color.Transparent
            End Get
            Set(value As Color)
                _backColor = value
            End Set
        End Property

        Friend ReadOnly Property OwnBackColor As Color
            Get
                Return _backColor
            End Get
        End Property

        Public Property BorderColor As Color
            Get
                If Not _borderColor.IsEmpty Then Return _borderColor
                If _parent IsNot Nothing Then Return _parent.BorderColor
                Return Color.Black
            End Get
            Set(value As Color)
                _borderColor = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                If _borders.HasValue Then Return _borders.Value
                If _parent IsNot Nothing Then Return _parent.Borders
                Return BorderSide.None
            End Get
            Set(value As BorderSide)
                _borders = value
            End Set
        End Property

        ''' <summary>Border width in pixels (1/96 inch).</summary>
        Public Property BorderWidth As Single
            Get
                If _borderWidth.HasValue Then Return _borderWidth.Value
                If _parent IsNot Nothing Then Return _parent.BorderWidth
                Return 1.0F
            End Get
            Set(value As Single)
                _borderWidth = value
            End Set
        End Property

        Public Property BorderDashStyle As BorderDashStyle
            Get
                If _dash.HasValue Then Return _dash.Value
                If _parent IsNot Nothing Then Return _parent.BorderDashStyle
                Return BorderDashStyle.Solid
            End Get
            Set(value As BorderDashStyle)
                _dash = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                If _align.HasValue Then Return _align.Value
                If _parent IsNot Nothing Then Return _parent.TextAlignment
                Return TextAlignment.TopLeft
            End Get
            Set(value As TextAlignment)
                _align = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                If _padding.HasValue Then Return _padding.Value
                If _parent IsNot Nothing Then Return _parent.Padding
                Return PaddingInfo.Empty
            End Get
            Set(value As PaddingInfo)
                _padding = value
            End Set
        End Property

        ' ---- events ----

        ''' <summary>Raises BeforePrint; False when a handler cancelled printing the control.</summary>
        Friend Function FireBeforePrint() As Boolean
            Dim e As New PrintEventArgs()
            OnBeforePrint(e)
            Return Not e.Cancel
        End Function

        Protected Overridable Sub OnBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Friend Sub FireAfterPrint()
            OnAfterPrint(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnAfterPrint(e As EventArgs)
            RaiseEvent AfterPrint(Me, e)
        End Sub

        ' ---- printing ----

        ''' <summary>Puts the bound values into the bound properties.</summary>
        Friend Sub ApplyBindings(ctx As RenderContext)
            For Each b In DataBindings
                If String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase) Then
                    Text = b.GetText(ctx)
                Else
                    Dim p = TypeDescriptor.GetProperties(Me).Find(b.PropertyName, True)
                    If p Is Nothing OrElse p.IsReadOnly Then Continue For
                    Dim v = b.GetValue(ctx)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    Try
                        If p.PropertyType Is GetType(String) Then
                            p.SetValue(Me, b.GetText(ctx))
                        ElseIf p.PropertyType.IsInstanceOfType(v) Then
                            p.SetValue(Me, v)
                        ElseIf p.PropertyType Is GetType(Image) AndAlso TypeOf v Is Byte() Then
                            p.SetValue(Me, Image.FromStream(New IO.MemoryStream(CType(v, Byte()))))
                        Else
                            p.SetValue(Me, Convert.ChangeType(v, p.PropertyType))
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next
        End Sub

        ''' <summary>Prints the control at (x, y) of its band: binds it, raises BeforePrint, lays it out, raises
        ''' AfterPrint. Nothing when it is hidden.</summary>
        Friend Function PrintAt(ctx As RenderContext, x As Single, y As Single) As RenderResult
            ApplyBindings(ctx)
            If Not Visible Then Return Nothing
            If Not FireBeforePrint() OrElse Not Visible Then Return Nothing
            Dim r = Render(ctx, x, y)
            FireAfterPrint()
            Return r
        End Function

        ''' <summary>Lays the control out at (x, y) in band coordinates.</summary>
        Friend Overridable Function Render(ctx As RenderContext, x As Single, y As Single) As RenderResult
            Dim r As New RenderResult With {.Height = HeightF, .Width = WidthF}
            AddFrame(ctx, r, New RectangleF(x, y, WidthF, HeightF))
            Return r
        End Function

        ''' <summary>Adds the background before and the borders after the control's content.</summary>
        Friend Sub AddBackground(ctx As RenderContext, r As RenderResult, rect As RectangleF)
            Dim back = BackColor
            If back.A > 0 Then r.Paints.Add(Sub(g) Painter.FillBack(g, rect, back))
        End Sub

        Friend Sub AddBorders(ctx As RenderContext, r As RenderResult, rect As RectangleF)
            Dim sides = Borders
            If sides = BorderSide.None Then Return
            Dim w = BorderWidth * ctx.Dpi / 96.0F
            Dim c = BorderColor
            Dim d = BorderDashStyle
            r.Paints.Add(Sub(g) Painter.DrawBorders(g, rect, sides, w, c, d))
        End Sub

        Friend Sub AddFrame(ctx As RenderContext, r As RenderResult, rect As RectangleF)
            AddBackground(ctx, r, rect)
            AddBorders(ctx, r, rect)
        End Sub

        ''' <summary>The rectangle inside the padding.</summary>
        Friend Function Inner(ctx As RenderContext, rect As RectangleF) As RectangleF
            Dim p = Padding.Scaled(ctx.Dpi)
            Return RectangleF.FromLTRB(rect.Left + p.Left, rect.Top + p.Top, Math.Max(rect.Left + p.Left, rect.Right - p.Width),
                                       Math.Max(rect.Top + p.Top, rect.Bottom - p.Height))
        End Function

        ''' <summary>Prints child controls in a rectangle of band coordinates; controls below one that grew move down.</summary>
        Friend Shared Function PrintChildren(ctx As RenderContext, children As IEnumerable(Of XRControl), x As Single, y As Single,
                                             designHeight As Single) As RenderResult
            Dim result As New RenderResult With {.Height = designHeight}
            Dim grown As New List(Of KeyValuePair(Of Single, Single)) ' original bottom -> growth
            Dim maxBottom As Single = designHeight
            Dim designMaxBottom As Single = 0
            For Each c In children.OrderBy(Function(k) k.TopF).ToList()
                Dim shift As Single = 0
                For Each gk In grown
                    If c.TopF >= gk.Key - 0.5F Then shift = Math.Max(shift, gk.Value)
                Next
                designMaxBottom = Math.Max(designMaxBottom, c.BottomF)
                Dim r = c.PrintAt(ctx, x + c.LeftF, y + c.TopF + shift)
                If r Is Nothing Then Continue For
                result.Paints.AddRange(r.Paints)
                result.Breaks.AddRange(r.Breaks)
                Dim growth = r.Height - c.HeightF
                If growth > 0.01F Then grown.Add(New KeyValuePair(Of Single, Single)(c.BottomF, shift + growth))
                maxBottom = Math.Max(maxBottom, c.TopF + shift + r.Height)
            Next
            ' The space under the lowest control stays as designed.
            Dim designGap = Math.Max(0, designHeight - designMaxBottom)
            result.Height = Math.Max(designHeight, maxBottom + If(maxBottom > designHeight, designGap, 0))
            Return result
        End Function
    End Class
End Namespace

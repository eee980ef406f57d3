' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): labels, buttons, panels, group boxes,
' separators and the message box, drawn with plain WinForms.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Labels, link labels, push and toggle buttons, bordered and captioned panels, separators and
    ''' a message box are all drawn here with plain WinForms painting and TextRenderer. Labels and
    ''' buttons share one image-settings class, whose GetImage returns the directly set image first
    ''' and otherwise the image at ImageIndex in an ImageList or ImageCollection. A label resizes
    ''' itself whenever its text, font, padding, appearance or image changes, using the size
    ''' GetPreferredSize measures. Button painting reads a ShowsPressed flag that CheckButton also
    ''' sets while it is checked. Panels shrink their DisplayRectangle by the border width and by a
    ''' caption height that GroupControl supplies.
    ''' </summary>
    Public Enum LabelLineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum LineOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    ''' <summary>The image settings of a label or a button.</summary>
    Public Class BaseControlImageOptions
        Private ReadOnly _owner As Control
        Private _image As Image

        Friend Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If _owner IsNot Nothing Then
                    _owner.Invalidate()
                    If TypeOf _owner Is LabelControl Then DirectCast(_owner, LabelControl).UpdateAutoSize()
                End If
            End Set
        End Property

        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1
        ''' <summary>
        ''' This is only stored: GetImage never reads it, so a label or button given only an SVG
        ''' image draws no image here, unlike DevExpress, which renders the vector image.
        ''' </summary>
        Public Property SvgImage As Object
        Public Property SvgImageSize As Size
        Public Property Location As ImageLocation = ImageLocation.Default
        Public Property ImageToTextAlignment As ImageAlignToText = ImageAlignToText.None
        Public Property ImageToTextIndent As Integer = 4
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property ImageUri As New DxImageUri

        ''' <summary>The image to draw: the one set, else the one of the image list.</summary>
        Friend Function GetImage() As Image
            If _image IsNot Nothing Then Return _image
            Dim list = TryCast(ImageList, ImageList)
            If list IsNot Nothing AndAlso ImageIndex >= 0 AndAlso ImageIndex < list.Images.Count Then Return list.Images(ImageIndex)
            Dim coll = TryCast(ImageList, ImageCollection)
            If coll IsNot Nothing AndAlso ImageIndex >= 0 AndAlso ImageIndex < coll.Images.Count Then Return coll.Images(ImageIndex)
            Return Nothing
        End Function
    End Class

    ''' <summary>A text label. By default it sizes itself to its text (AutoSizeMode).</summary>
    Public Class LabelControl
        Inherits BaseStyleControl

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private _lineVisible As Boolean
        Private _lineColor As Color = Color.Empty
        Private ReadOnly _imageOptions As BaseControlImageOptions

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
            BackColor = Color.Transparent
            _imageOptions = New BaseControlImageOptions(Me)
        End Sub

        Public ReadOnly Property ImageOptions As BaseControlImageOptions
            Get
                Return _imageOptions
            End Get
        End Property

        Public Property Image As Image
            Get
                Return _imageOptions.Image
            End Get
            Set(value As Image)
                _imageOptions.Image = value
            End Set
        End Property

        Public Property ImageAlignToText As ImageAlignToText
            Get
                Return _imageOptions.ImageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                _imageOptions.ImageToTextAlignment = value
                UpdateAutoSize()
            End Set
        End Property

        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' This is only stored: OnPaint always draws the label's text as plain text through
        ''' TextRenderer, unlike DevExpress, where True makes the label format HTML-like tags such
        ''' as &lt;b&gt; in its text.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
        Public Property ShowLineShadow As Boolean = True
        Public Property LineLocation As LineLocation = LineLocation.Default
        Public Property LineOrientation As LabelLineOrientation = LabelLineOrientation.Default
        Public Property LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
        Public Property UseMnemonic As Boolean = True
        Public Property IndentBetweenImageAndText As Integer = 4

        Public Property LineVisible As Boolean
            Get
                Return _lineVisible
            End Get
            Set(value As Boolean)
                _lineVisible = value : Invalidate()
            End Set
        End Property

        Public Property LineColor As Color
            Get
                Return _lineColor
            End Get
            Set(value As Color)
                _lineColor = value : Invalidate()
            End Set
        End Property

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                UpdateAutoSize()
            End Set
        End Property

        Public Overrides Property AutoSize As Boolean
            Get
                Return _autoSizeMode <> LabelAutoSizeMode.None
            End Get
            Set(value As Boolean)
                AutoSizeMode = If(value, LabelAutoSizeMode.Default, LabelAutoSizeMode.None)
            End Set
        End Property

        Private ReadOnly Property WrapsText As Boolean
            Get
                Return _autoSizeMode = LabelAutoSizeMode.Vertical OrElse Appearance.TextOptions.WordWrap = WordWrap.Wrap
            End Get
        End Property

        Private Function TextFlags() As TextFormatFlags
            Dim f = Appearance.TextOptions.ToTextFormatFlags(WrapsText)
            If Appearance.TextOptions.VAlignment = VertAlignment.Default Then
                f = f And Not (TextFormatFlags.VerticalCenter Or TextFormatFlags.Bottom)
                f = f Or TextFormatFlags.Top
            End If
            If Not UseMnemonic Then f = f Or TextFormatFlags.NoPrefix
            Return f
        End Function

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            If _imageOptions Is Nothing OrElse Appearance Is Nothing Then Return MyBase.GetPreferredSize(proposedSize)
            Dim font = GetPaintFont()
            Dim text = If(MyBase.Text, "")
            Dim measureText = If(text = "", " ", text)
            Dim width = If(_autoSizeMode = LabelAutoSizeMode.Vertical, Math.Max(1, Me.Width - Padding.Horizontal), Integer.MaxValue)
            Dim sz = TextRenderer.MeasureText(measureText, font, New Size(width, Integer.MaxValue), TextFlags() Or TextFormatFlags.NoPadding)
            If text = "" Then sz.Width = 0
            Dim img = _imageOptions.GetImage()
            If img IsNot Nothing Then
                sz.Width += img.Width + If(text = "", 0, IndentBetweenImageAndText)
                sz.Height = Math.Max(sz.Height, img.Height)
            End If
            Return New Size(sz.Width + Padding.Horizontal, sz.Height + Padding.Vertical)
        End Function

        ''' <summary>Resizes the label to its text when AutoSizeMode says so.</summary>
        Friend Sub UpdateAutoSize()
            If _imageOptions Is Nothing Then Return
            If _autoSizeMode = LabelAutoSizeMode.None OrElse Dock = DockStyle.Fill Then
                Invalidate()
                Return
            End If
            Dim pref = GetPreferredSize(Size.Empty)
            Select Case _autoSizeMode
                Case LabelAutoSizeMode.Vertical
                    Size = New Size(Width, pref.Height)
                Case Else
                    Size = pref
            End Select
            Invalidate()
        End Sub

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If _imageOptions IsNot Nothing AndAlso _autoSizeMode <> LabelAutoSizeMode.None AndAlso _autoSizeMode <> LabelAutoSizeMode.Vertical AndAlso Dock = DockStyle.None AndAlso
               (specified And BoundsSpecified.Size) <> 0 Then
                Dim pref = GetPreferredSize(Size.Empty)
                ' text anchored at the right grows to the left, as DevExpress's labels do
                If (Anchor And (AnchorStyles.Right Or AnchorStyles.Left)) = AnchorStyles.Right AndAlso (specified And BoundsSpecified.X) = 0 Then
                    x = Left + Me.Width - pref.Width
                End If
                width = pref.Width
                height = pref.Height
            End If
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            UpdateAutoSize()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdateAutoSize()
        End Sub

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            UpdateAutoSize()
        End Sub

        Protected Overrides Sub OnPaddingChanged(e As EventArgs)
            MyBase.OnPaddingChanged(e)
            UpdateAutoSize()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            If Not Appearance.BackColor.IsEmpty Then
                Using b As New SolidBrush(Appearance.BackColor)
                    g.FillRectangle(b, ClientRectangle)
                End Using
            End If
            Dim r = New Rectangle(Padding.Left, Padding.Top, Math.Max(0, Width - Padding.Horizontal), Math.Max(0, Height - Padding.Vertical))
            Dim img = _imageOptions.GetImage()
            If img IsNot Nothing Then
                Dim iy = r.Top + (r.Height - img.Height) \ 2
                g.DrawImage(img, r.Left, iy, img.Width, img.Height)
                Dim shift = img.Width + IndentBetweenImageAndText
                r = New Rectangle(r.Left + shift, r.Top, Math.Max(0, r.Width - shift), r.Height)
            End If
            Dim fore = If(Not Appearance.ForeColor.IsEmpty, Appearance.ForeColor, ForeColor)
            If Not Enabled Then fore = SystemColors.GrayText
            TextRenderer.DrawText(g, Text, GetPaintFont(), r, fore, TextFlags() Or TextFormatFlags.NoPadding)
            If _lineVisible Then
                Dim textWidth = TextRenderer.MeasureText(Text, GetPaintFont()).Width
                Dim y = Height \ 2
                Using p As New Pen(If(_lineColor.IsEmpty, SystemColors.ControlDark, _lineColor))
                    If textWidth + 4 < Width Then g.DrawLine(p, r.Left + textWidth + 4, y, Width - 1, y)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Enum LineLocation
        [Default]
        Top
        Center
        Bottom
        Left
        Right
    End Enum

    Public Class HyperlinkClickEventArgs
        Inherits EventArgs

        Public Property Link As String = ""
        Public Property Text As String = ""
        Public Property MouseArgs As MouseEventArgs
    End Class

    Public Delegate Sub HyperlinkClickEventHandler(sender As Object, e As HyperlinkClickEventArgs)

    ''' <summary>A label that looks like a link; its text may hold &lt;href=...&gt;...&lt;/href&gt;.</summary>
    Public Class HyperlinkLabelControl
        Inherits LabelControl

        Public Event HyperlinkClick As HyperlinkClickEventHandler

        Public Sub New()
            Cursor = Cursors.Hand
            MyBase.ForeColor = Color.Blue
        End Sub

        Public ReadOnly Property LinkAppearance As New AppearanceObject

        Private Shared ReadOnly HrefPattern As New System.Text.RegularExpressions.Regex("<href\s*=\s*([^>]*)>(.*?)</href>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        ''' <summary>The text shown: the markup's link texts without their tags.</summary>
        Private Function PlainText() As String
            Return HrefPattern.Replace(If(MyBase.Text, ""), "$2")
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim fore = If(Not LinkAppearance.ForeColor.IsEmpty, LinkAppearance.ForeColor,
                          If(Not Appearance.ForeColor.IsEmpty, Appearance.ForeColor, ForeColor))
            Using f As New Font(GetPaintFont(), GetPaintFont().Style Or FontStyle.Underline)
                TextRenderer.DrawText(e.Graphics, PlainText(), f, New Rectangle(Padding.Left, Padding.Top, Width, Height), fore,
                                      TextFormatFlags.Left Or TextFormatFlags.Top Or TextFormatFlags.NoPadding Or TextFormatFlags.NoPrefix)
            End Using
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim m = HrefPattern.Match(If(MyBase.Text, ""))
            Dim args As New HyperlinkClickEventArgs()
            args.MouseArgs = TryCast(e, MouseEventArgs)
            If m.Success Then
                args.Link = m.Groups(1).Value.Trim(""""c, "'"c)
                args.Text = m.Groups(2).Value
            Else
                args.Text = PlainText()
            End If
            RaiseEvent HyperlinkClick(Me, args)
        End Sub
    End Class

    Public Enum BaseButtonPaintStyle
        [Default]
        Light
    End Enum

    ''' <summary>The image settings of a button.</summary>
    Public Class SimpleButtonImageOptions
        Inherits BaseControlImageOptions

        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    ''' <summary>Base of the push buttons: drawn as a WinForms button, clicked by mouse, Space or Enter.</summary>
    Public Class BaseButton
        Inherits BaseStyleControl
        Implements IButtonControl

        Private _pressed As Boolean
        Private _hot As Boolean
        Private _isDefault As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.StandardClick, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
            TabStop = True
            Size = New Size(75, 23)
        End Sub

        Public Property DialogResult As DialogResult Implements IButtonControl.DialogResult
        Public Property AllowFocus As Boolean = True
        Public Property ShowFocusRectangle As DefaultBoolean = DefaultBoolean.Default
        Public Property PaintStyle As BaseButtonPaintStyle = BaseButtonPaintStyle.Default
        Public Property AutoWidthInLayoutControl As Boolean
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default

        Public Sub NotifyDefault(value As Boolean) Implements IButtonControl.NotifyDefault
            _isDefault = value
            Invalidate()
        End Sub

        Public Sub PerformClick() Implements IButtonControl.PerformClick
            If CanSelect OrElse (Visible AndAlso Enabled) Then OnClick(EventArgs.Empty)
        End Sub

        ''' <summary>True while the button is shown pressed (CheckButton stays pressed when checked).</summary>
        Protected Overridable ReadOnly Property ShowsPressed As Boolean
            Get
                Return _pressed
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If Not AllowFocus Then
            ElseIf CanFocus AndAlso Not Focused Then
                Focus()
            End If
            Dim form = FindForm()
            MyBase.OnClick(e)
            If DialogResult <> DialogResult.None AndAlso form IsNot Nothing Then form.DialogResult = DialogResult
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                _pressed = True
                Invalidate()
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            _hot = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            _hot = False
            _pressed = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter OrElse keyData = Keys.Space Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Space OrElse e.KeyCode = Keys.Enter Then
                e.Handled = True
                PerformClick()
            End If
        End Sub

        Protected Overrides Function ProcessMnemonic(charCode As Char) As Boolean
            If Enabled AndAlso Visible AndAlso IsMnemonic(charCode, Text) Then
                PerformClick()
                Return True
            End If
            Return MyBase.ProcessMnemonic(charCode)
        End Function

        ''' <summary>The image drawn on the button.</summary>
        Protected Overridable Function GetButtonImage() As Image
            Return Nothing
        End Function

        Protected Overridable ReadOnly Property ButtonImageLocation As ImageLocation
            Get
                Return ImageLocation.Default
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim r = ClientRectangle
            Dim back = If(Not Appearance.BackColor.IsEmpty, Appearance.BackColor, SystemColors.Control)
            Using b As New SolidBrush(If(ShowsPressed, ControlPaint.Dark(back, 0.05F), If(_hot AndAlso Enabled, ControlPaint.Light(back, 0.5F), back)))
                g.FillRectangle(b, r)
            End Using
            If BorderStyle <> BorderStyles.NoBorder Then
                Dim borderColor = If(Not Appearance.BorderColor.IsEmpty, Appearance.BorderColor,
                                     If(Focused OrElse _isDefault, SystemColors.Highlight, SystemColors.ControlDark))
                Using p As New Pen(borderColor)
                    g.DrawRectangle(p, 0, 0, r.Width - 1, r.Height - 1)
                End Using
                If ShowsPressed Then ControlPaint.DrawBorder3D(g, r, Border3DStyle.SunkenOuter)
            End If
            Dim fore = If(Not Enabled, SystemColors.GrayText, If(Not Appearance.ForeColor.IsEmpty, Appearance.ForeColor, ForeColor))
            Dim font = GetPaintFont()
            Dim caption = If(MyBase.Text, "")
            Dim img = GetButtonImage()
            Dim content = Rectangle.Inflate(r, -3, -2)
            If img IsNot Nothing Then
                Dim textSize = If(caption = "", Size.Empty, TextRenderer.MeasureText(g, caption, font, content.Size, TextFormatFlags.NoPrefix Or TextFormatFlags.SingleLine))
                Dim loc = ButtonImageLocation
                Dim imgW = Math.Min(img.Width, content.Width)
                Dim imgH = Math.Min(img.Height, content.Height)
                Dim ix, iy As Integer
                Dim textRect = content
                If caption = "" OrElse loc = ImageLocation.MiddleCenter Then
                    ix = content.Left + (content.Width - imgW) \ 2
                    iy = content.Top + (content.Height - imgH) \ 2
                ElseIf loc = ImageLocation.TopCenter Then
                    Dim total = imgH + 2 + textSize.Height
                    ix = content.Left + (content.Width - imgW) \ 2
                    iy = content.Top + Math.Max(0, (content.Height - total) \ 2)
                    textRect = New Rectangle(content.Left, iy + imgH + 2, content.Width, textSize.Height)
                ElseIf loc = ImageLocation.MiddleRight Then
                    Dim total = imgW + 4 + textSize.Width
                    Dim start = content.Left + Math.Max(0, (content.Width - total) \ 2)
                    textRect = New Rectangle(start, content.Top, textSize.Width, content.Height)
                    ix = start + textSize.Width + 4
                    iy = content.Top + (content.Height - imgH) \ 2
                Else
                    Dim total = imgW + 4 + textSize.Width
                    Dim start = content.Left + Math.Max(0, (content.Width - total) \ 2)
                    ix = start
                    iy = content.Top + (content.Height - imgH) \ 2
                    textRect = New Rectangle(start + imgW + 4, content.Top, Math.Max(0, content.Right - (start + imgW + 4)), content.Height)
                End If
                If Enabled Then
                    g.DrawImage(img, ix, iy, imgW, imgH)
                Else
                    ControlPaint.DrawImageDisabled(g, img, ix, iy, back)
                End If
                If caption <> "" AndAlso loc <> ImageLocation.MiddleCenter Then
                    TextRenderer.DrawText(g, caption, font, textRect, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                End If
            Else
                Dim flags = Appearance.TextOptions.ToTextFormatFlags(Appearance.TextOptions.WordWrap = WordWrap.Wrap)
                If Appearance.TextOptions.HAlignment = HorzAlignment.Default Then
                    flags = (flags And Not (TextFormatFlags.Left Or TextFormatFlags.Right)) Or TextFormatFlags.HorizontalCenter
                End If
                flags = flags And Not TextFormatFlags.NoPrefix
                TextRenderer.DrawText(g, caption, font, content, fore, flags)
            End If
            If Focused AndAlso ShowFocusRectangle <> DefaultBoolean.False Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(r, -3, -3))
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>A push button with an optional image.</summary>
    Public Class SimpleButton
        Inherits BaseButton

        Private ReadOnly _imageOptions As SimpleButtonImageOptions

        Public Sub New()
            _imageOptions = New SimpleButtonImageOptions(Me)
        End Sub

        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
            Get
                Return _imageOptions
            End Get
        End Property

        Public Property Image As Image
            Get
                Return _imageOptions.Image
            End Get
            Set(value As Image)
                _imageOptions.Image = value
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageOptions.Location
            End Get
            Set(value As ImageLocation)
                _imageOptions.Location = value
                Invalidate()
            End Set
        End Property

        Public Property ImageList As Object
            Get
                Return _imageOptions.ImageList
            End Get
            Set(value As Object)
                _imageOptions.ImageList = value
                Invalidate()
            End Set
        End Property

        Public Property ImageIndex As Integer
            Get
                Return _imageOptions.ImageIndex
            End Get
            Set(value As Integer)
                _imageOptions.ImageIndex = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property ImageUri As DxImageUri
            Get
                Return _imageOptions.ImageUri
            End Get
        End Property

        ''' <summary>
        ''' The value is only stored: BaseButton.OnPaint places the image by ButtonImageLocation
        ''' alone, unlike DevExpress, where this setting arranges the image against the caption.
        ''' </summary>
        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _imageOptions.ImageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                _imageOptions.ImageToTextAlignment = value
            End Set
        End Property

        Public Property ImageAlignment As HorzAlignment = HorzAlignment.Default
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default

        Protected Overrides Function GetButtonImage() As Image
            Return If(_imageOptions.GetImage(), If(Appearance.Options.UseImage, Appearance.Image, Nothing))
        End Function

        Protected Overrides ReadOnly Property ButtonImageLocation As ImageLocation
            Get
                Return _imageOptions.Location
            End Get
        End Property
    End Class

    ''' <summary>A button that stays pressed (Checked) after a click; buttons of one GroupIndex act as radio buttons.</summary>
    Public Class CheckButton
        Inherits SimpleButton

        Private _checked As Boolean

        Public Event CheckedChanged As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(check As Boolean)
            _checked = check
        End Sub

        Public Property GroupIndex As Integer = -1
        Public Property AllowAllUnchecked As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                If value AndAlso GroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each c As Control In Parent.Controls
                        Dim other = TryCast(c, CheckButton)
                        If other IsNot Nothing AndAlso other IsNot Me AndAlso other.GroupIndex = GroupIndex Then other.Checked = False
                    Next
                End If
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides ReadOnly Property ShowsPressed As Boolean
            Get
                Return _checked OrElse MyBase.ShowsPressed
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If GroupIndex >= 0 AndAlso _checked AndAlso Not AllowAllUnchecked Then
            Else
                Checked = Not _checked
            End If
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>A panel with a border (BorderStyle) and an Appearance.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub

        Private _borderStyle As BorderStyles = BorderStyles.Default
        Private ReadOnly _appearance As New AppearanceObject

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            AddHandler _appearance.Changed,
                Sub(s, e)
                    If Not _appearance.BackColor.IsEmpty Then BackColor = _appearance.BackColor
                    If Not _appearance.ForeColor.IsEmpty Then ForeColor = _appearance.ForeColor
                    If _appearance.HasFont Then Font = _appearance.Font
                    Invalidate()
                End Sub
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Me)
        Public Property ContentImage As Image
        ''' <summary>
        ''' OnPaint ignores this value and always centers ContentImage in the panel, unlike
        ''' DevExpress, which draws the image at the chosen alignment.
        ''' </summary>
        Public Property ContentImageAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
        Public Property AllowTouchScroll As Boolean
        Public Property ShowCaption As Boolean = True

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Protected ReadOnly Property BorderWidth As Integer
            Get
                Return If(_borderStyle = BorderStyles.NoBorder, 0, 1)
            End Get
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim b = BorderWidth
                Dim top = b + CaptionHeight
                Return New Rectangle(r.X + b, r.Y + top, Math.Max(0, r.Width - 2 * b), Math.Max(0, r.Height - top - b))
            End Get
        End Property

        ''' <summary>The height of the caption bar at the top (GroupControl has one).</summary>
        Protected Overridable ReadOnly Property CaptionHeight As Integer
            Get
                Return 0
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ContentImage IsNot Nothing Then
                Dim img = ContentImage
                Dim x = (Width - img.Width) \ 2, y = (Height - img.Height) \ 2
                e.Graphics.DrawImage(img, x, y, img.Width, img.Height)
            End If
            If _borderStyle <> BorderStyles.NoBorder Then
                Dim c = If(Not _appearance.BorderColor.IsEmpty, _appearance.BorderColor, SystemColors.ControlDark)
                If _borderStyle = BorderStyles.Style3D Then
                    ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Sunken)
                Else
                    Using p As New Pen(c)
                        e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                    End Using
                End If
            End If
        End Sub
    End Class

    ''' <summary>A panel with a caption bar that shows its Text.</summary>
    Public Class GroupControl
        Inherits PanelControl

        Private ReadOnly _appearanceCaption As New AppearanceObject

        Public Sub New()
            AddHandler _appearanceCaption.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property AppearanceCaption As AppearanceObject
            Get
                Return _appearanceCaption
            End Get
        End Property

        ''' <summary>
        ''' This is only stored: the caption bar is always drawn, and its space reserved, at the
        ''' top, unlike DevExpress, where Left, Right or Bottom moves the caption to that side.
        ''' </summary>
        Public Property CaptionLocation As Locations = Locations.Default
        Public Property CaptionImage As Image
        Public Property GroupStyle As Integer

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property CaptionHeight As Integer
            Get
                If Not ShowCaption Then Return 0
                Return _appearanceCaption.GetFont(Font).Height + 6
            End Get
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not ShowCaption Then Return
            Dim h = CaptionHeight
            Dim r = New Rectangle(0, 0, Width, h)
            Using b As New SolidBrush(If(Not _appearanceCaption.BackColor.IsEmpty, _appearanceCaption.BackColor, SystemColors.ControlLight))
                e.Graphics.FillRectangle(b, r)
            End Using
            Using p As New Pen(SystemColors.ControlDark)
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, h)
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            Dim x = 6
            If CaptionImage IsNot Nothing Then
                e.Graphics.DrawImage(CaptionImage, x, (h - Math.Min(h, CaptionImage.Height)) \ 2, Math.Min(h, CaptionImage.Width), Math.Min(h, CaptionImage.Height))
                x += Math.Min(h, CaptionImage.Width) + 4
            End If
            Dim fore = If(Not _appearanceCaption.ForeColor.IsEmpty, _appearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, _appearanceCaption.GetFont(Font), New Rectangle(x, 0, Math.Max(0, Width - x - 4), h), fore,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    Public Enum Locations
        [Default]
        Top
        Bottom
        Left
        Right
    End Enum

    ''' <summary>A line that separates controls.</summary>
    Public Class SeparatorControl
        Inherits BaseControl

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
            BackColor = Color.Transparent
            Padding = New Padding(9)
            Size = New Size(100, 19)
        End Sub

        Public Property LineColor As Color = Color.Empty
        Public Property LineThickness As Integer = 1
        Public Property LineOrientation As Orientation = Orientation.Horizontal
        Public Property LineStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
        Public Property AutoSizeMode As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(If(LineColor.IsEmpty, SystemColors.ControlDark, LineColor), Math.Max(1, LineThickness))
                p.DashStyle = LineStyle
                If LineOrientation = Orientation.Horizontal Then
                    Dim y = Height \ 2
                    e.Graphics.DrawLine(p, Padding.Left, y, Width - Padding.Right, y)
                Else
                    Dim x = Width \ 2
                    e.Graphics.DrawLine(p, x, Padding.Top, x, Height - Padding.Bottom)
                End If
            End Using
        End Sub
    End Class

    ''' <summary>DevExpress's message box: shows a WinForms MessageBox.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Both flags are only stored: every Show overload passes the text to the WinForms
        ''' MessageBox, which shows it as plain text, unlike DevExpress, where HTML text support
        ''' formats tags in the message.
        ''' </summary>
        Public Shared Property AllowHtmlText As Boolean
        Public Shared Property SmartTextWrap As Boolean

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon,
                                    defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons,
                                    icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons,
                                    icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function

        ''' <summary>
        ''' The allowHtmlText argument is dropped and the text reaches MessageBox.Show unchanged,
        ''' unlike DevExpress, where DefaultBoolean.True renders the HTML tags in the message.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon,
                                    allowHtmlText As DefaultBoolean) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        ''' <summary>
        ''' As in the overload without an owner, allowHtmlText is ignored here and the tags are
        ''' shown as literal text.
        ''' </summary>
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons,
                                    icon As MessageBoxIcon, allowHtmlText As DefaultBoolean) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class
End Namespace

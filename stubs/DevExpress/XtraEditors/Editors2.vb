' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): CheckEdit, ToggleSwitch, RadioGroup,
' PictureEdit, ProgressBarControl, TrackBarControl, RatingControl and ListBoxControl, with their settings.

Imports System.Net
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A check box: Checked/CheckState and EditValue (ValueChecked/ValueUnchecked) stay in step; Text is the caption.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Private ReadOnly _box As CheckBox
        Private _syncing As Boolean
        Private _lastState As CheckState = CheckState.Unchecked

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            _box = New CheckBox()
            _box.Dock = DockStyle.Fill
            _box.AutoSize = False
            _box.UseMnemonic = False
            _box.BackColor = Color.Transparent
            Controls.Add(_box)
            ForwardInput(_box)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
            TabStop = False
            AddHandler _box.CheckStateChanged, AddressOf OnBoxCheckStateChanged
            Size = New Size(75, 19)
            MyBase.EditValue = False
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CheckEdit"
            End Get
        End Property

        Public Property CheckState As CheckState
            Get
                Return Properties.StateFromValue(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = Properties.ValueFromState(value)
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        ''' <summary>The caption (Properties.Caption).</summary>
        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Private Sub OnBoxCheckStateChanged(sender As Object, e As EventArgs)
            If _syncing Then Return
            If Properties.ReadOnly Then
                OnEditValueSet()
                Return
            End If
            If Not SetEditValue(Properties.ValueFromState(_box.CheckState), False) Then OnEditValueSet()
        End Sub

        Protected Overrides Sub OnEditValueSet()
            If _box Is Nothing Then Return
            _syncing = True
            Try
                _box.CheckState = CheckState
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim state = CheckState
            If state = _lastState Then Return
            Dim wasChecked = _lastState = CheckState.Checked
            _lastState = state
            RaiseEvent CheckStateChanged(Me, EventArgs.Empty)
            Properties.RaiseCheckStateChanged(Me, EventArgs.Empty)
            If wasChecked <> (state = CheckState.Checked) Then
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                Properties.RaiseCheckedChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Public Sub Toggle()
            Checked = Not Checked
        End Sub

        Protected Friend Overrides Sub OnPropertiesChanged()
            ApplyProperties()
            OnEditValueSet()
            _lastState = CheckState
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub ApplyProperties()
            If _box Is Nothing Then Return
            Dim p = Properties
            _box.Text = p.Caption
            _box.ThreeState = p.AllowGrayed
            _box.AutoCheck = Not p.ReadOnly
            Dim f = MyBase.Font
            If p.Appearance.IsSet Then f = p.Appearance.GetFont(f)
            If Not _box.Font.Equals(f) Then _box.Font = f
            _box.ForeColor = If(p.Appearance.ForeColor.IsEmpty, ForeColor, p.Appearance.ForeColor)
            If Not p.Appearance.BackColor.IsEmpty Then _box.BackColor = p.Appearance.BackColor
            Select Case p.GlyphAlignment
                Case HorzAlignment.Far
                    _box.CheckAlign = ContentAlignment.MiddleRight
                    _box.TextAlign = ContentAlignment.MiddleRight
                Case HorzAlignment.Center
                    _box.CheckAlign = ContentAlignment.MiddleCenter
                Case Else
                    _box.CheckAlign = ContentAlignment.MiddleLeft
                    _box.TextAlign = ContentAlignment.MiddleLeft
            End Select
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If _box IsNot Nothing AndAlso _box.CanFocus Then _box.Focus()
        End Sub
    End Class

    ''' <summary>An on/off switch: IsOn and EditValue (True/False) stay in step; Toggled tells of a change.</summary>
    Public Class ToggleSwitch
        Inherits BaseEdit

        Public Event Toggled As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
            TabStop = True
            Size = New Size(95, 24)
            MyBase.EditValue = False
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ToggleSwitch"
            End Get
        End Property

        Public Property IsOn As Boolean
            Get
                Return Properties.IsOnValue(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueOn, Properties.ValueOff)
            End Set
        End Property

        Public Sub Toggle()
            If Properties.ReadOnly Then Return
            IsOn = Not IsOn
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent Toggled(Me, EventArgs.Empty)
            Properties.RaiseToggled(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If CanFocus Then Focus()
            Toggle()
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Space Then
                e.Handled = True
                Toggle()
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim h = Math.Min(Height - 4, 20)
            Dim w = h * 2
            Dim r = New Rectangle(2, (Height - h) \ 2, w, h)
            Dim onColor = If(Enabled, Color.FromArgb(0, 120, 215), SystemColors.GrayText)
            Using b As New SolidBrush(If(IsOn, onColor, SystemColors.ControlDark))
                g.FillEllipse(b, r.Left, r.Top, h, h)
                g.FillEllipse(b, r.Right - h, r.Top, h, h)
                g.FillRectangle(b, r.Left + h \ 2, r.Top, w - h, h)
            End Using
            Dim knob = h - 4
            Dim kx = If(IsOn, r.Right - knob - 2, r.Left + 2)
            g.FillEllipse(Brushes.White, kx, r.Top + 2, knob, knob)
            If Properties.ShowText Then
                Dim text = If(IsOn, Properties.OnText, Properties.OffText)
                Dim fore = If(Properties.Appearance.ForeColor.IsEmpty, ForeColor, Properties.Appearance.ForeColor)
                TextRenderer.DrawText(g, text, Properties.Appearance.GetFont(Font), New Rectangle(r.Right + 4, 0, Math.Max(0, Width - r.Right - 4), Height),
                                      If(Enabled, fore, SystemColors.GrayText), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
            If Focused Then ControlPaint.DrawFocusRectangle(g, ClientRectangle)
        End Sub

        Protected Overrides Sub OnEditValueSet()
            Invalidate()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>A group of radio buttons made from Properties.Items; EditValue is the picked item's Value.</summary>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly _buttons As New List(Of RadioButton)
        Private _syncing As Boolean
        Private _lastIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            TabStop = False
            Size = New Size(100, 96)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RadioGroup"
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value).Value
                End If
            End Set
        End Property

        ''' <summary>The caption of the picked item.</summary>
        Public Overrides Property Text As String
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i).Description, "")
            End Get
            Set(value As String)
                For i = 0 To Properties.Items.Count - 1
                    If Properties.Items(i).Description = value Then
                        SelectedIndex = i
                        Return
                    End If
                Next
            End Set
        End Property

        Protected Friend Overrides Sub OnPropertiesChanged()
            RebuildButtons()
            MyBase.OnPropertiesChanged()
            _lastIndex = SelectedIndex
        End Sub

        Private Sub RebuildButtons()
            SuspendLayout()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            Dim p = Properties
            Dim f = If(p.Appearance.IsSet, p.Appearance.GetFont(Font), Font)
            For i = 0 To p.Items.Count - 1
                Dim item = p.Items(i)
                Dim rb As New RadioButton()
                rb.Text = item.Description
                rb.Enabled = item.Enabled
                rb.Visible = item.Visible
                rb.AutoSize = False
                rb.UseMnemonic = False
                rb.Font = f
                rb.AutoCheck = False
                If Not p.Appearance.ForeColor.IsEmpty Then rb.ForeColor = p.Appearance.ForeColor
                rb.BackColor = Color.Transparent
                Dim index = i
                AddHandler rb.Click,
                    Sub(s, e)
                        If Properties.ReadOnly Then Return
                        SelectedIndex = index
                    End Sub
                ForwardInput(rb)
                _buttons.Add(rb)
                Controls.Add(rb)
            Next
            If Not p.Appearance.BackColor.IsEmpty Then BackColor = p.Appearance.BackColor
            LayoutButtons()
            OnEditValueSet()
            ResumeLayout()
        End Sub

        Private Sub LayoutButtons()
            If _buttons.Count = 0 Then Return
            Dim p = Properties
            Dim inner = Rectangle.Inflate(ClientRectangle, -2, -2)
            Dim cols As Integer
            If p.ItemsLayout = RadioGroupItemsLayout.Flow Then
                Dim x = inner.Left, y = inner.Top
                Dim h = Math.Max(_buttons(0).PreferredSize.Height, 17)
                For Each b In _buttons
                    Dim w = b.PreferredSize.Width + 4
                    If x > inner.Left AndAlso x + w > inner.Right Then
                        x = inner.Left : y += h
                    End If
                    b.SetBounds(x, y, w, h)
                    x += w
                Next
                Return
            End If
            If p.Columns > 0 Then
                cols = p.Columns
            ElseIf p.ItemsLayout = RadioGroupItemsLayout.Column Then
                cols = 1
            Else
                cols = _buttons.Count
            End If
            cols = Math.Max(1, Math.Min(cols, _buttons.Count))
            Dim rows = CInt(Math.Ceiling(_buttons.Count / cols))
            Dim cw = Math.Max(1, inner.Width \ cols)
            Dim rh = Math.Max(1, inner.Height \ rows)
            For i = 0 To _buttons.Count - 1
                Dim c = i Mod cols, r = i \ cols
                _buttons(i).SetBounds(inner.Left + c * cw, inner.Top + r * rh, cw, rh)
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnEditValueSet()
            _syncing = True
            Try
                Dim idx = SelectedIndex
                For i = 0 To _buttons.Count - 1
                    _buttons(i).Checked = (i = idx)
                Next
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            CheckIndexChange()
        End Sub

        Private Sub CheckIndexChange()
            Dim i = SelectedIndex
            If i = _lastIndex Then Return
            _lastIndex = i
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Dim i = Math.Max(0, SelectedIndex)
            If i < _buttons.Count AndAlso _buttons(i).CanFocus Then _buttons(i).Focus()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Properties.BorderStyle <> BorderStyles.NoBorder Then
                Using p As New Pen(SystemColors.ControlDark)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Shows an image. EditValue may be an Image or a Byte() array (an encoded picture); Image gives it as an
    ''' Image. Properties.SizeMode says how it fits.
    ''' </summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Private _decodedFrom As Byte()
        Private _decoded As Image

        Public Event LoadCompleted As AsyncCompletedEventHandler
        Public Event ImageChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            Size = New Size(100, 96)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "PictureEdit"
            End Get
        End Property

        ''' <summary>An image from an Image or from the bytes of an encoded picture (Nothing if it is neither).</summary>
        Friend Shared Function ImageFromValue(value As Object) As Image
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            Dim img = TryCast(value, Image)
            If img IsNot Nothing Then Return img
            Dim bytes = TryCast(value, Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Try
                    Using ms As New IO.MemoryStream(bytes)
                        Using loaded = Image.FromStream(ms)
                            Return New Bitmap(loaded)
                        End Using
                    End Using
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            Return Nothing
        End Function

        Public Property Image As Image
            Get
                Dim v = EditValue
                Dim bytes = TryCast(v, Byte())
                If bytes IsNot Nothing Then
                    If bytes IsNot _decodedFrom Then
                        _decodedFrom = bytes
                        _decoded = ImageFromValue(bytes)
                    End If
                    Return _decoded
                End If
                Return TryCast(v, Image)
            End Get
            Set(value As Image)
                If value IsNot Nothing AndAlso Properties.PictureStoreMode = PictureStoreMode.ByteArray Then
                    Using ms As New IO.MemoryStream()
                        value.Save(ms, If(value.RawFormat.Guid = Imaging.ImageFormat.MemoryBmp.Guid, Imaging.ImageFormat.Png, value.RawFormat))
                        EditValue = ms.ToArray()
                    End Using
                Else
                    EditValue = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnEditValueSet()
            Invalidate()
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            Invalidate()
            MyBase.OnEditValueChanged(e)
            RaiseEvent ImageChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Loads a picture from a file or a web address without blocking; LoadCompleted tells when it is shown.</summary>
        Public Sub LoadAsync(url As String)
            Dim t As New Threading.Thread(
                Sub()
                    Dim img As Image = Nothing
                    Dim err As Exception = Nothing
                    Try
                        img = LoadImage(url)
                    Catch ex As Exception
                        err = ex
                    End Try
                    Dim done As MethodInvoker =
                        Sub()
                            If err Is Nothing Then Image = img
                            RaiseEvent LoadCompleted(Me, New AsyncCompletedEventArgs(err, False, Nothing))
                        End Sub
                    Try
                        If IsHandleCreated AndAlso Not IsDisposed Then BeginInvoke(done) Else done()
                    Catch ex As Exception
                    End Try
                End Sub)
            t.IsBackground = True
            t.Start()
        End Sub

        Public Sub LoadImage()
            Using dlg As New OpenFileDialog()
                dlg.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif;*.tif;*.tiff|All files|*.*"
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then Image = LoadImage(dlg.FileName)
            End Using
        End Sub

        Private Shared Function LoadImage(url As String) As Image
            Dim bytes As Byte()
            If url.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse url.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                Using wc As New WebClient()
                    bytes = wc.DownloadData(url)
                End Using
            Else
                bytes = IO.File.ReadAllBytes(url)
            End If
            Return ImageFromValue(bytes)
        End Function

        Public Sub CopyImage()
            If Image IsNot Nothing Then Clipboard.SetImage(Image)
        End Sub

        Public Sub PasteImage()
            If Properties.ReadOnly Then Return
            If Clipboard.ContainsImage() Then Image = Clipboard.GetImage()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If CanFocus AndAlso Properties.AllowFocused Then Focus()
            MyBase.OnClick(e)
        End Sub

        ''' <summary>Where the image is drawn for the size mode.</summary>
        Private Function ImageBounds(img As Image, area As Rectangle) As Rectangle
            Dim iw = img.Width, ih = img.Height
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch
                    Return area
                Case PictureSizeMode.StretchHorizontal
                    Return Align(New Size(area.Width, ih), area)
                Case PictureSizeMode.StretchVertical
                    Return Align(New Size(iw, area.Height), area)
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze
                    If Properties.SizeMode = PictureSizeMode.Squeeze AndAlso iw <= area.Width AndAlso ih <= area.Height Then
                        Return Align(New Size(iw, ih), area)
                    End If
                    If iw = 0 OrElse ih = 0 Then Return area
                    Dim scale = Math.Min(area.Width / iw, area.Height / ih)
                    Return Align(New Size(CInt(iw * scale), CInt(ih * scale)), area)
                Case Else
                    Return Align(New Size(iw, ih), area)
            End Select
        End Function

        Private Function Align(size As Size, area As Rectangle) As Rectangle
            Dim a = Properties.PictureAlignment
            Dim x = area.Left, y = area.Top
            Select Case a
                Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                    x = area.Left + (area.Width - size.Width) \ 2
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    x = area.Right - size.Width
            End Select
            Select Case a
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    y = area.Top + (area.Height - size.Height) \ 2
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    y = area.Bottom - size.Height
            End Select
            Return New Rectangle(x, y, size.Width, size.Height)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim back = If(Not Properties.Appearance.BackColor.IsEmpty, Properties.Appearance.BackColor, BackColor)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, ClientRectangle)
            End Using
            Dim border = If(Properties.BorderStyle = BorderStyles.NoBorder, 0, 1)
            Dim area = Rectangle.Inflate(ClientRectangle, -border, -border)
            Dim img As Image = Nothing
            Try
                img = Image
            Catch ex As Exception
            End Try
            If img IsNot Nothing Then
                Try
                    ' The interpolation mode is always high-quality bicubic here because
                    ' Properties.PictureInterpolationMode is never read, whereas DevExpress scales
                    ' the image with the mode set in that property.
                    g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    Dim state = g.Save()
                    g.SetClip(area)
                    g.DrawImage(img, ImageBounds(img, area))
                    g.Restore(state)
                Catch ex As Exception
                End Try
            ElseIf Properties.NullText <> "" Then
                TextRenderer.DrawText(g, Properties.NullText, Font, area, SystemColors.GrayText,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            End If
            Dim caption = Properties.Caption
            If caption.Text <> "" Then
                Dim f = caption.Appearance.GetFont(Font)
                Dim fore = If(caption.Appearance.ForeColor.IsEmpty, ForeColor, caption.Appearance.ForeColor)
                Dim flags = TextFormatFlags.WordBreak Or TextFormatFlags.HorizontalCenter
                flags = flags Or If(caption.Alignment = ContentAlignment.TopCenter OrElse caption.Alignment = ContentAlignment.TopLeft OrElse caption.Alignment = ContentAlignment.TopRight,
                                    TextFormatFlags.Top, If(caption.Alignment = ContentAlignment.MiddleCenter, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom))
                TextRenderer.DrawText(g, caption.Text, f, Rectangle.Inflate(area, -2, -2), fore, flags)
            End If
            If border > 0 Then
                Using p As New Pen(SystemColors.ControlDark)
                    g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>A progress bar: Position between Properties.Minimum and Maximum; PerformStep adds Properties.Step.</summary>
    Public Class ProgressBarControl
        Inherits BaseEdit

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
            Size = New Size(100, 18)
            MyBase.EditValue = 0
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ProgressBarEdit"
            End Get
        End Property

        Public Property Position As Integer
            Get
                Return Properties.ToPosition(EditValue)
            End Get
            Set(value As Integer)
                EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
            End Set
        End Property

        Public Sub PerformStep()
            Position += Properties.Step
        End Sub

        Public Sub Increment(value As Integer)
            Position += value
        End Sub

        Public Sub Decrement(value As Integer)
            Position -= value
        End Sub

        Protected Overrides Sub OnEditValueSet()
            Invalidate()
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            Invalidate()
            MyBase.OnEditValueChanged(e)
            Update()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Properties.Paint(e.Graphics, ClientRectangle, EditValue, Font, ForeColor)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>
    ''' MarqueeProgressBarControl adds nothing to ProgressBarControl here, so it shows a static bar
    ''' driven by Position; the DevExpress marquee bar instead animates a moving block continuously
    ''' while it runs.
    ''' </summary>
    Public Class MarqueeProgressBarControl
        Inherits ProgressBarControl
    End Class

    ''' <summary>A slider: Value between Properties.Minimum and Maximum (hosts a WinForms TrackBar).</summary>
    Public Class TrackBarControl
        Inherits BaseEdit

        Private ReadOnly _bar As TrackBar
        Private _syncing As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _bar = New TrackBar()
            _bar.Dock = DockStyle.Fill
            _bar.AutoSize = False
            Controls.Add(_bar)
            ForwardInput(_bar)
            TabStop = False
            AddHandler _bar.ValueChanged,
                Sub(s, e)
                    If _syncing Then Return
                    If Properties.ReadOnly Then
                        OnEditValueSet()
                        Return
                    End If
                    SetEditValue(_bar.Value, False)
                End Sub
            Size = New Size(104, 45)
            MyBase.EditValue = 0
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTrackBar()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TrackBarControl"
            End Get
        End Property

        Public Property Value As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return Properties.Minimum
                Try
                    Return Convert.ToInt32(v)
                Catch ex As Exception
                    Return Properties.Minimum
                End Try
            End Get
            Set(value As Integer)
                EditValue = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
            End Set
        End Property

        Protected Overrides Sub OnEditValueSet()
            If _bar Is Nothing Then Return
            _syncing = True
            Try
                _bar.Value = Math.Max(_bar.Minimum, Math.Min(_bar.Maximum, Value))
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Friend Overrides Sub OnPropertiesChanged()
            ApplyProperties()
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub ApplyProperties()
            If _bar Is Nothing Then Return
            Dim p = Properties
            _syncing = True
            Try
                _bar.Minimum = Math.Min(p.Minimum, p.Maximum)
                _bar.Maximum = Math.Max(p.Minimum, p.Maximum)
                _bar.SmallChange = Math.Max(1, p.SmallChange)
                _bar.LargeChange = Math.Max(1, p.LargeChange)
                _bar.TickFrequency = Math.Max(1, p.TickFrequency)
                _bar.Orientation = p.Orientation
                _bar.Value = Math.Max(_bar.Minimum, Math.Min(_bar.Maximum, Value))
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If _bar IsNot Nothing AndAlso _bar.CanFocus Then _bar.Focus()
        End Sub
    End Class

    ''' <summary>Stars to rate with: Rating (0 to Properties.ItemCount) is the EditValue; a click sets it.</summary>
    Public Class RatingControl
        Inherits BaseEdit

        Private _hover As Integer = -1

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
            Size = New Size(120, 24)
            MyBase.EditValue = 0D
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRatingControl()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRatingControl
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRatingControl)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RatingControl"
            End Get
        End Property

        Public Property Rating As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return 0D
                Try
                    Return Convert.ToDecimal(v)
                Catch ex As Exception
                    Return 0D
                End Try
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Private Function StarSize() As Integer
            Return Math.Max(8, Math.Min(Height - 4, (Width - 4) \ Math.Max(1, Properties.ItemCount)))
        End Function

        Private Function StarAt(p As Point) As Integer
            Dim s = StarSize()
            Dim i = (p.X - 2) \ s
            If i < 0 OrElse i >= Properties.ItemCount Then Return -1
            Return i
        End Function

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim i = StarAt(e.Location)
            If i <> _hover Then
                _hover = i
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hover = -1
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Properties.ReadOnly OrElse e.Button <> MouseButtons.Left Then Return
            Dim i = StarAt(e.Location)
            If i >= 0 Then Rating = i + 1
        End Sub

        Protected Overrides Sub OnEditValueSet()
            Invalidate()
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            Invalidate()
            MyBase.OnEditValueChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim s = StarSize()
            Dim shown = If(_hover >= 0, _hover + 1, Rating)
            For i = 0 To Properties.ItemCount - 1
                Dim r = New RectangleF(2 + i * s, (Height - s) / 2.0F, s - 2, s - 2)
                Dim pts = StarPoints(r)
                Using b As New SolidBrush(If(i < shown, Color.Gold, SystemColors.ControlLight))
                    g.FillPolygon(b, pts)
                End Using
                g.DrawPolygon(Pens.DarkGoldenrod, pts)
            Next
        End Sub

        Private Shared Function StarPoints(r As RectangleF) As PointF()
            Dim cx = r.Left + r.Width / 2, cy = r.Top + r.Height / 2
            Dim outer = Math.Min(r.Width, r.Height) / 2, inner = outer * 0.45F
            Dim pts(9) As PointF
            For k = 0 To 9
                Dim ang = -Math.PI / 2 + k * Math.PI / 5
                Dim rad = If(k Mod 2 = 0, outer, inner)
                pts(k) = New PointF(CSng(cx + rad * Math.Cos(ang)), CSng(cy + rad * Math.Sin(ang)))
            Next
            Return pts
        End Function
    End Class

    ''' <summary>The items of a list box (hosted WinForms ListBox items).</summary>
    Public Class ListBoxItemCollection
        Implements IList

        Private ReadOnly _owner As BaseListBoxControl

        Friend Sub New(owner As BaseListBoxControl)
            _owner = owner
        End Sub

        Private ReadOnly Property Inner As ListBox.ObjectCollection
            Get
                Return _owner.InnerList.Items
            End Get
        End Property

        Default Public Property Item(index As Integer) As Object Implements IList.Item
            Get
                Return Inner(index)
            End Get
            Set(value As Object)
                Inner(index) = value
            End Set
        End Property

        Public ReadOnly Property Count As Integer Implements ICollection.Count
            Get
                Return Inner.Count
            End Get
        End Property

        Public Function Add(value As Object) As Integer Implements IList.Add
            Return Inner.Add(value)
        End Function

        Public Sub AddRange(items As Object())
            Inner.AddRange(items)
        End Sub

        Public Sub Insert(index As Integer, value As Object) Implements IList.Insert
            Inner.Insert(index, value)
        End Sub

        Public Sub Remove(value As Object) Implements IList.Remove
            Inner.Remove(value)
        End Sub

        Public Sub RemoveAt(index As Integer) Implements IList.RemoveAt
            Inner.RemoveAt(index)
        End Sub

        Public Sub Clear() Implements IList.Clear
            Inner.Clear()
        End Sub

        Public Function Contains(value As Object) As Boolean Implements IList.Contains
            Return Inner.Contains(value)
        End Function

        Public Function IndexOf(value As Object) As Integer Implements IList.IndexOf
            Return Inner.IndexOf(value)
        End Function

        Public Sub BeginUpdate()
            _owner.InnerList.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _owner.InnerList.EndUpdate()
        End Sub

        Public ReadOnly Property IsReadOnly As Boolean Implements IList.IsReadOnly
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property IsFixedSize As Boolean Implements IList.IsFixedSize
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property SyncRoot As Object Implements ICollection.SyncRoot
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property IsSynchronized As Boolean Implements ICollection.IsSynchronized
            Get
                Return False
            End Get
        End Property

        Public Sub CopyTo(array As Array, index As Integer) Implements ICollection.CopyTo
            For i = 0 To Count - 1
                array.SetValue(Inner(i), index + i)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Inner.GetEnumerator()
        End Function
    End Class

    ''' <summary>Base of the list boxes: hosts a WinForms ListBox (items, or a DataSource with Display/ValueMember).</summary>
    Public Class BaseListBoxControl
        Inherits BaseStyleControl
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly _list As ListBox
        Private ReadOnly _items As ListBoxItemCollection

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            _list = New ListBox()
            _list.Dock = DockStyle.Fill
            _list.IntegralHeight = False
            _list.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(_list)
            ForwardInput(_list)
            TabStop = False
            _items = New ListBoxItemCollection(Me)
            AddHandler _list.SelectedIndexChanged, Sub(s, e) OnSelectedIndexChanged(e)
            AddHandler _list.SelectedValueChanged, Sub(s, e) RaiseEvent SelectedValueChanged(Me, e)
            AddHandler _list.GotFocus, Sub(s, e) OnGotFocus(e)
            AddHandler _list.LostFocus, Sub(s, e) OnLostFocus(e)
            Size = New Size(120, 95)
        End Sub

        Friend ReadOnly Property InnerList As ListBox
            Get
                Return _list
            End Get
        End Property

        Protected Overridable Sub OnSelectedIndexChanged(e As EventArgs)
            RaiseEvent SelectedIndexChanged(Me, e)
        End Sub

        Protected Overrides Sub OnAppearanceChanged()
            MyBase.OnAppearanceChanged()
            If _list Is Nothing Then Return
            If Appearance.IsSet Then _list.Font = Appearance.GetFont(Font)
            If Not Appearance.ForeColor.IsEmpty Then _list.ForeColor = Appearance.ForeColor
            If Not Appearance.BackColor.IsEmpty Then _list.BackColor = Appearance.BackColor
        End Sub

        Public ReadOnly Property Items As ListBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _list.DataSource
            End Get
            Set(value As Object)
                _list.DataSource = value
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _list.DisplayMember
            End Get
            Set(value As String)
                _list.DisplayMember = value
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _list.ValueMember
            End Get
            Set(value As String)
                _list.ValueMember = value
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _list.SelectedIndex
            End Get
            Set(value As Integer)
                _list.SelectedIndex = value
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Return _list.SelectedItem
            End Get
            Set(value As Object)
                _list.SelectedItem = value
            End Set
        End Property

        Public Property SelectedValue As Object
            Get
                Return _list.SelectedValue
            End Get
            Set(value As Object)
                _list.SelectedValue = value
            End Set
        End Property

        Public ReadOnly Property SelectedIndices As ListBox.SelectedIndexCollection
            Get
                Return _list.SelectedIndices
            End Get
        End Property

        Public ReadOnly Property SelectedItems As ListBox.SelectedObjectCollection
            Get
                Return _list.SelectedItems
            End Get
        End Property

        Public Property SelectionMode As SelectionMode
            Get
                Return _list.SelectionMode
            End Get
            Set(value As SelectionMode)
                _list.SelectionMode = value
            End Set
        End Property

        Public Property MultiColumn As Boolean
            Get
                Return _list.MultiColumn
            End Get
            Set(value As Boolean)
                _list.MultiColumn = value
            End Set
        End Property

        Public Property ItemHeight As Integer
            Get
                Return _list.ItemHeight
            End Get
            Set(value As Integer)
                If value > 0 Then _list.ItemHeight = value
            End Set
        End Property

        ''' <summary>
        ''' SortOrder, HotTrackItems, HighlightedItemStyle and ItemAutoHeight are only stored and
        ''' never passed to the hosted ListBox, so items stay in insertion order with no hot
        ''' tracking; the DevExpress list box sorts its items by SortOrder and highlights the item
        ''' under the mouse when HotTrackItems is on.
        ''' </summary>
        Public Property SortOrder As SortOrder = SortOrder.None
        Public Property HotTrackItems As Boolean
        Public Property HighlightedItemStyle As Integer
        Public Property ItemAutoHeight As Boolean

        Public Property TopIndex As Integer
            Get
                Return _list.TopIndex
            End Get
            Set(value As Integer)
                _list.TopIndex = value
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return _list.Items.Count
            End Get
        End Property

        ''' <summary>The text of the selected item; setting it selects the item with that text.</summary>
        Public Overrides Property Text As String
            Get
                If _list Is Nothing Then Return MyBase.Text
                Dim item = _list.SelectedItem
                Return If(item Is Nothing, "", _list.GetItemText(item))
            End Get
            Set(value As String)
                If _list Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                For i = 0 To _list.Items.Count - 1
                    If _list.GetItemText(_list.Items(i)) = value Then
                        _list.SelectedIndex = i
                        Return
                    End If
                Next
            End Set
        End Property

        Public Function GetItemText(index As Integer) As String
            If index < 0 OrElse index >= _list.Items.Count Then Return ""
            Return _list.GetItemText(_list.Items(index))
        End Function

        Public Function GetItem(index As Integer) As Object
            If index < 0 OrElse index >= _list.Items.Count Then Return Nothing
            Return _list.Items(index)
        End Function

        Public Function GetItemValue(index As Integer) As Object
            Dim item = GetItem(index)
            If item Is Nothing OrElse String.IsNullOrEmpty(_list.ValueMember) Then Return item
            Dim prop = TypeDescriptor.GetProperties(item).Find(_list.ValueMember, True)
            Return If(prop Is Nothing, item, prop.GetValue(item))
        End Function

        Public Function IndexFromPoint(p As Point) As Integer
            Return _list.IndexFromPoint(p)
        End Function

        Public Function FindString(s As String) As Integer
            Return _list.FindString(s)
        End Function

        Public Sub SetSelected(index As Integer, value As Boolean)
            _list.SetSelected(index, value)
        End Sub

        Public Sub ClearSelected()
            _list.ClearSelected()
        End Sub

        Public Sub BeginUpdate()
            _list.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _list.EndUpdate()
        End Sub

        Public Function GetItemRectangle(index As Integer) As Rectangle
            Return _list.GetItemRectangle(index)
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
        End Sub

        Public Shadows Function Focus() As Boolean
            Return _list.Focus()
        End Function
    End Class

    Public Class ListBoxControl
        Inherits BaseListBoxControl
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ZoomingOperationMode
        [Default]
        MouseWheel
        ControlMouseWheel
    End Enum

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = "Check"
        Private _allowGrayed As Boolean
        Private _glyphAlignment As HorzAlignment = HorzAlignment.Default

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object = Nothing
        Public Property NullStyle As StyleIndeterminate = StyleIndeterminate.Grayed
        Public Property CheckStyle As CheckStyles = CheckStyles.Standard
        Public Property RadioGroupIndex As Integer = -1
        Public Property FullFocusRect As Boolean
        Public Property AllowFocused2 As Boolean
        Public Property GlyphVAlignment As VertAlignment = VertAlignment.Center

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CheckEdit"
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property AllowGrayed As Boolean
            Get
                Return _allowGrayed
            End Get
            Set(value As Boolean)
                _allowGrayed = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property GlyphAlignment As HorzAlignment
            Get
                Return _glyphAlignment
            End Get
            Set(value As HorzAlignment)
                _glyphAlignment = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The state a value stands for (ValueChecked, ValueUnchecked, else grayed/unchecked by NullStyle).</summary>
        Public Function StateFromValue(value As Object) As CheckState
            If SameValue(value, ValueChecked) Then Return CheckState.Checked
            If SameValue(value, ValueUnchecked) Then Return CheckState.Unchecked
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            If (value Is Nothing OrElse IsDBNull(value)) AndAlso (Not _allowGrayed OrElse NullStyle = StyleIndeterminate.Unchecked) Then Return CheckState.Unchecked
            If value Is Nothing OrElse IsDBNull(value) OrElse SameValue(value, ValueGrayed) Then Return If(_allowGrayed OrElse NullStyle = StyleIndeterminate.Grayed, CheckState.Indeterminate, CheckState.Unchecked)
            Return CheckState.Unchecked
        End Function

        Public Function ValueFromState(state As CheckState) As Object
            Select Case state
                Case CheckState.Checked : Return ValueChecked
                Case CheckState.Unchecked : Return ValueUnchecked
                Case Else : Return ValueGrayed
            End Select
        End Function

        Private Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If Object.Equals(a, b) Then Return True
            Try
                If TypeOf b Is Boolean AndAlso Not TypeOf a Is Boolean AndAlso Not TypeOf a Is DBNull Then Return CBool(a) = CBool(b)
            Catch ex As Exception
            End Try
            Return a.ToString() = b.ToString()
        End Function

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Return If(StateFromValue(editValue) = CheckState.Checked, "Checked", If(StateFromValue(editValue) = CheckState.Unchecked, "Unchecked", "Indeterminate"))
        End Function

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemCheckEdit)
            If src Is Nothing OrElse src Is Me Then Return
            _caption = src._caption : _allowGrayed = src._allowGrayed : _glyphAlignment = src._glyphAlignment
            ValueChecked = src.ValueChecked : ValueUnchecked = src.ValueUnchecked : ValueGrayed = src.ValueGrayed
            NullStyle = src.NullStyle : CheckStyle = src.CheckStyle
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New CheckEdit()
        End Function

        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub

        Friend Sub RaiseCheckStateChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit

        Private _onText As String = "On"
        Private _offText As String = "Off"
        Private _showText As Boolean = True

        Public Event Toggled As EventHandler

        Public Property ValueOn As Object = True
        Public Property ValueOff As Object = False

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ShowText As Boolean
            Get
                Return _showText
            End Get
            Set(value As Boolean)
                _showText = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Function IsOnValue(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If Object.Equals(value, ValueOn) Then Return True
            If Object.Equals(value, ValueOff) Then Return False
            Try
                Return CBool(value)
            Catch ex As Exception
                Return value.ToString() = Convert.ToString(ValueOn)
            End Try
        End Function

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ToggleSwitch"
            End Get
        End Property

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New ToggleSwitch()
        End Function

        Friend Sub RaiseToggled(sender As Object, e As EventArgs)
            RaiseEvent Toggled(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly _items As New RadioGroupItemCollection
        Private _columns As Integer
        Private _itemsLayout As RadioGroupItemsLayout = RadioGroupItemsLayout.Default

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler _items.CollectionChanged, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>
        ''' EnableFocusRect, GlyphAlignment, ItemHorzAlignment and ItemVertAlignment are not read by
        ''' RadioGroup, so the buttons always keep the WinForms defaults for glyph and text
        ''' placement; in DevExpress these settings position the glyphs and items.
        ''' </summary>
        Public Property EnableFocusRect As Boolean
        Public Property GlyphAlignment As HorzAlignment = HorzAlignment.Default
        Public Property ItemHorzAlignment As RadioItemHorzAlignment = RadioItemHorzAlignment.Default
        Public Property ItemVertAlignment As RadioItemVertAlignment = RadioItemVertAlignment.Default

        Public Property Columns As Integer
            Get
                Return _columns
            End Get
            Set(value As Integer)
                _columns = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ItemsLayout As RadioGroupItemsLayout
            Get
                Return _itemsLayout
            End Get
            Set(value As RadioGroupItemsLayout)
                _itemsLayout = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RadioGroup"
            End Get
        End Property

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim i = _items.GetItemIndexByValue(editValue)
            Return If(i >= 0, _items(i).Description, "")
        End Function

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New RadioGroup()
        End Function

        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
    End Class

    Public Enum RadioItemHorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum RadioItemVertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    ''' <summary>The caption drawn over a PictureEdit's image.</summary>
    Public Class PictureEditCaption
        Public Property Text As String = ""
        Public Property Alignment As ContentAlignment = ContentAlignment.BottomCenter
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' Offset is never read when PictureEdit paints the caption, so the caption sits where
        ''' Alignment alone puts it, unlike DevExpress, where Offset shifts the caption from that
        ''' spot.
        ''' </summary>
        Public Property Offset As Point
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip
        Private _pictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter

        ''' <summary>
        ''' ShowMenu and the zoom, scroll and camera settings below are only stored, because this
        ''' PictureEdit has no context menu, zooming or scroll bars; the DevExpress PictureEdit
        ''' shows a context menu with cut, copy, paste, load and save commands by default and can
        ''' zoom its image.
        ''' </summary>
        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility = CameraMenuItemVisibility.Auto
        Public Property ShowZoomSubMenu As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowScrollBars As Boolean
        Public Property ZoomAccelerationFactor As Double = 1.0
        Public Property ZoomingOperationMode As ZoomingOperationMode = ZoomingOperationMode.Default
        Public Property ZoomPercent As Double = 100
        Public Property AllowDisposeImage As Boolean
        Public Property AllowScrollViaMouseDrag As Boolean
        Public Property AllowZoomOnMouseWheel As DefaultBoolean = DefaultBoolean.Default
        Public Property ErrorImage As Image
        Public Property InitialImage As Image
        Public Property NullText As String = ""
        Public Property PictureStoreMode As PictureStoreMode = PictureStoreMode.Default
        Public Property PictureInterpolationMode As Drawing2D.InterpolationMode = Drawing2D.InterpolationMode.Default
        Public Property CustomHeight As Integer
        Public Property OptionsMask As Object
        Public ReadOnly Property Caption As New PictureEditCaption

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property PictureAlignment As ContentAlignment
            Get
                Return _pictureAlignment
            End Get
            Set(value As ContentAlignment)
                _pictureAlignment = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "PictureEdit"
            End Get
        End Property

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Return ""
        End Function

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemPictureEdit)
            If src Is Nothing OrElse src Is Me Then Return
            _sizeMode = src._sizeMode : _pictureAlignment = src._pictureAlignment
            ShowMenu = src.ShowMenu : NullText = src.NullText : PictureStoreMode = src.PictureStoreMode
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New PictureEdit()
        End Function
    End Class

    Public Enum ProgressViewStyle
        [Default]
        Broken
        Solid
    End Enum

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem

        ''' <summary>
        ''' ProgressViewStyle, EndColor and ProgressKind are not read by Paint, which always fills
        ''' one solid rectangle in StartColor, or in a fixed green when StartColor is empty;
        ''' DevExpress draws Broken as separate blocks and blends a gradient when both StartColor
        ''' and EndColor are set.
        ''' </summary>
        Public Property ProgressViewStyle As ProgressViewStyle = ProgressViewStyle.Default
        Public Property StartColor As Color = Color.Empty
        Public Property EndColor As Color = Color.Empty
        Public Property ShowTitle As Boolean
        Public Property ProgressKind As Integer
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar

        Private _minimum As Integer
        Private _maximum As Integer = 100

        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True
        Public Property DisplayFormatString As String = ""

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ProgressBarEdit"
            End Get
        End Property

        Friend Function ToPosition(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return _minimum
            Try
                Return CInt(Math.Round(Convert.ToDouble(value)))
            Catch ex As Exception
                Return _minimum
            End Try
        End Function

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim pos = ToPosition(editValue)
            If PercentView Then
                Dim range = Math.Max(1, _maximum - _minimum)
                Return CInt(Math.Round(100.0 * (pos - _minimum) / range)).ToString() & "%"
            End If
            Return pos.ToString()
        End Function

        ''' <summary>Draws a bar for a value (the standalone control and grid cells use it).</summary>
        Friend Sub Paint(g As Graphics, bounds As Rectangle, value As Object, font As Font, foreColor As Color)
            Using b As New SolidBrush(If(Appearance.BackColor.IsEmpty, SystemColors.Window, Appearance.BackColor))
                g.FillRectangle(b, bounds)
            End Using
            Dim pos = ToPosition(value)
            Dim range = Math.Max(1, _maximum - _minimum)
            Dim frac = Math.Max(0.0, Math.Min(1.0, (pos - _minimum) / CDbl(range)))
            Dim inner = Rectangle.Inflate(bounds, -2, -2)
            Dim filled = New Rectangle(inner.Left, inner.Top, CInt(inner.Width * frac), inner.Height)
            If filled.Width > 0 Then
                Using b As New SolidBrush(If(StartColor.IsEmpty, Color.FromArgb(6, 176, 37), StartColor))
                    g.FillRectangle(b, filled)
                End Using
            End If
            Using p As New Pen(SystemColors.ControlDark)
                g.DrawRectangle(p, bounds.Left, bounds.Top, bounds.Width - 1, bounds.Height - 1)
            End Using
            If ShowTitle Then
                TextRenderer.DrawText(g, GetDisplayText(value), Appearance.GetFont(font), bounds,
                                      If(Appearance.ForeColor.IsEmpty, foreColor, Appearance.ForeColor),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New ProgressBarControl()
        End Function
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem

        Private _minimum As Integer
        Private _maximum As Integer = 10
        Private _orientation As Orientation = Orientation.Horizontal

        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property TickFrequency As Integer = 1
        ''' <summary>
        ''' TickStyle, ShowValueToolTip and ShowLabels are never passed to the hosted TrackBar, so
        ''' changing them has no visible effect; in DevExpress, TickStyle places the tick marks and
        ''' ShowLabels draws value labels beside the scale.
        ''' </summary>
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public Property ShowValueToolTip As Boolean
        Public Property ShowLabels As Boolean

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(value As Integer)
                _minimum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(value As Integer)
                _maximum = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property Orientation As Orientation
            Get
                Return _orientation
            End Get
            Set(value As Orientation)
                _orientation = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TrackBarControl"
            End Get
        End Property

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New TrackBarControl()
        End Function
    End Class

    Public Class RepositoryItemRatingControl
        Inherits RepositoryItem

        Private _itemCount As Integer = 5

        ''' <summary>
        ''' FillPrecision is never read here; OnPaint colours each whole star whose index is below
        ''' the rating, so a Rating of 2.5 gives i = 0, 1 and 2 under 2.5 and shows three full gold
        ''' stars, whereas DevExpress can fill stars partially according to FillPrecision.
        ''' </summary>
        Public Property FillPrecision As Integer
        Public Property RatingAlignment As HorzAlignment = HorzAlignment.Default
        Public Property TextLocation As Integer

        Public Property ItemCount As Integer
            Get
                Return _itemCount
            End Get
            Set(value As Integer)
                _itemCount = Math.Max(1, value)
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RatingControl"
            End Get
        End Property

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New RatingControl()
        End Function
    End Class
End Namespace

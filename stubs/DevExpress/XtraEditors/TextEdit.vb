' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): TextEdit, MemoEdit, ButtonEdit and
' HyperLinkEdit, their settings, and masks. A TextEdit hosts a WinForms TextBox.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
        TimeSpan
        TimeSpanAdvancingCaret
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    ''' <summary>The input mask of a text editor. Numeric masks keep the typed text to a number.</summary>
    Public Class MaskProperties
        Public Event AfterChange As EventHandler

        Private _maskType As MaskType = MaskType.None
        Private _editMask As String = ""

        Public Property MaskType As MaskType
            Get
                Return _maskType
            End Get
            Set(value As MaskType)
                _maskType = value : RaiseEvent AfterChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(value As String)
                _editMask = If(value, "") : RaiseEvent AfterChange(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' These mask settings are only stored: no placeholders are shown and the mask never serves
        ''' as the display format, unlike DevExpress, which applies them to the typed and shown
        ''' text.
        ''' </summary>
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property BeepOnError As Boolean
        Public Property ShowPlaceHolders As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property PlaceHolder As Char = "_"c
        Public Property AutoComplete As AutoCompleteType = AutoCompleteType.Default
        Public Property Culture As Globalization.CultureInfo

        Public Sub Assign(source As MaskProperties)
            If source Is Nothing Then Return
            _maskType = source._maskType : _editMask = source._editMask
            UseMaskAsDisplayFormat = source.UseMaskAsDisplayFormat : BeepOnError = source.BeepOnError
            ShowPlaceHolders = source.ShowPlaceHolders : IgnoreMaskBlank = source.IgnoreMaskBlank
            SaveLiteral = source.SaveLiteral : PlaceHolder = source.PlaceHolder : AutoComplete = source.AutoComplete
            RaiseEvent AfterChange(Me, EventArgs.Empty)
        End Sub

        ''' <summary>False when a typed character can't go into a numeric mask.</summary>
        Friend Function AcceptsChar(c As Char) As Boolean
            ' Only numeric masks filter input in this stub. DateTime, RegEx, Simple and the other
            ' mask types take any character, while DevExpress holds the text to the mask. A
            ' numeric mask here also lets signs and separators in at any place and any number of
            ' times.
            If _maskType <> MaskType.Numeric Then Return True
            If Char.IsControl(c) OrElse Char.IsDigit(c) Then Return True
            Dim nf = If(Culture, Globalization.CultureInfo.CurrentCulture).NumberFormat
            If c = "-"c OrElse c = "+"c Then Return True
            If nf.NumberDecimalSeparator.Contains(c) OrElse nf.NumberGroupSeparator.Contains(c) OrElse c = "."c Then
                ' "d", "n0" and similar integer masks take no decimal point
                Dim m = _editMask.Trim().ToLowerInvariant()
                If c = "."c OrElse nf.NumberDecimalSeparator.Contains(c) Then
                    If m = "d" OrElse m.StartsWith("d") AndAlso m.Length > 1 AndAlso Char.IsDigit(m(1)) OrElse m = "n0" OrElse m = "f0" OrElse m = "0" Then Return False
                End If
                Return True
            End If
            Return False
        End Function
    End Class

    ''' <summary>The text box inside a text editor.</summary>
    Public Class MaskBox
        Inherits TextBox

        Public Sub MaskBoxScrollToCaret()
            ScrollToCaret()
        End Sub

        Public Property MaskBoxText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property MaskBoxSelectionStart As Integer
            Get
                Return SelectionStart
            End Get
            Set(value As Integer)
                SelectionStart = value
            End Set
        End Property

        Public Property MaskBoxSelectionLength As Integer
            Get
                Return SelectionLength
            End Get
            Set(value As Integer)
                SelectionLength = value
            End Set
        End Property

        Public Sub MaskBoxSelectAll()
            SelectAll()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors

    Public Class TextBoxMaskBox
        Inherits MaskBox

        Public Sub New(owner As TextEdit)
            Me.OwnerEdit = owner
        End Sub

        Public ReadOnly Property OwnerEdit As TextEdit
    End Class

    ''' <summary>
    ''' A one-line text editor. Its TextBox (MaskBox) takes the input; Text and EditValue stay in step (typing sets
    ''' EditValue to the text, setting EditValue shows it); the box's keys, clicks and focus are raised as the
    ''' editor's own events.
    ''' </summary>
    Public Class TextEdit
        Inherits BaseEdit

        Private ReadOnly _box As TextBoxMaskBox
        Private _showingValue As Boolean
        Private _explicitBack As Color = Color.Empty
        Private _explicitFore As Color = Color.Empty
        Private _fromBox As Boolean
        Private _contextPic As PictureBox

        Public Sub New()
            _box = New TextBoxMaskBox(Me)
            If IsMultiline Then
                _box.Multiline = True
                _box.AcceptsReturn = True
            End If
            _box.BorderStyle = System.Windows.Forms.BorderStyle.None
            SetStyle(ControlStyles.ResizeRedraw, True)
            Controls.Add(_box)
            ForwardInput(_box)
            AddHandler _box.TextChanged, AddressOf OnBoxTextChanged
            AddHandler _box.SizeChanged,
                Sub(sender, e)
                    ' Mono may give the box's new window an older size: lay it out again
                    If _box.Multiline AndAlso IsHandleCreated AndAlso Not IsDisposed AndAlso _box.Height < ClientSize.Height - 2 * BorderWidth - 1 Then
                        BeginInvoke(New MethodInvoker(AddressOf PerformLayout))
                    End If
                End Sub
            AddHandler _box.GotFocus, Sub(s, e) RaiseFocusEvent(True, e)
            AddHandler _box.LostFocus, Sub(s, e) RaiseFocusEvent(False, e)
            AddHandler _box.KeyPress, AddressOf OnBoxKeyPress
            AddHandler _box.Leave, Sub(s, e) OnBoxLeave()
            TabStop = False
            SetStyle(ControlStyles.Selectable, True)
            MyBase.BackColor = SystemColors.Window
            Size = New Size(100, 20)
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property

        ''' <summary>The TextBox that takes the input.</summary>
        Public ReadOnly Property MaskBox As TextBoxMaskBox
            Get
                Return _box
            End Get
        End Property

        ''' <summary>True for a multi-line editor (MemoEdit): its box is made multi-line.</summary>
        Protected Overridable ReadOnly Property IsMultiline As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>False for editors whose typed text becomes the value only when the editor is left (dates...).</summary>
        Protected Overridable ReadOnly Property UpdatesValueWhileTyping As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                If _box Is Nothing Then Return MyBase.Text
                Return _box.Text
            End Get
            Set(value As String)
                If value Is Nothing Then value = ""
                If _box Is Nothing Then MyBase.Text = value : Return
                If _box.Text = value Then
                    If Not UpdatesValueWhileTyping Then CommitText()
                    Return
                End If
                _box.Text = value
                If Not UpdatesValueWhileTyping Then CommitText()
            End Set
        End Property

        ''' <summary>The text shown for a value.</summary>
        Protected Overridable Function FormatEditValue(value As Object) As String
            ' A null value leaves the box empty here. DevExpress's TextEdit shows NullText in the
            ' editor for it. This stub uses NullText only in the repository item's GetDisplayText.
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If Not Properties.DisplayFormat.IsEmpty Then Return Properties.DisplayFormat.GetDisplayText(value)
            If Not Properties.EditFormat.IsEmpty Then Return Properties.EditFormat.GetDisplayText(value)
            Return Convert.ToString(value)
        End Function

        ''' <summary>The value that typed text stands for.</summary>
        Protected Overridable Function ParseText(text As String) As Object
            Return text
        End Function

        Protected Overrides Sub OnEditValueSet()
            ShowText(FormatEditValue(EditValue))
        End Sub

        ''' <summary>Puts a text into the box without making it the value.</summary>
        Protected Sub ShowText(text As String)
            If _box.Text = text Then Return
            _showingValue = True
            Try
                _box.Text = text
            Finally
                _showingValue = False
            End Try
            OnTextChanged(EventArgs.Empty)
        End Sub

        Private Sub OnBoxTextChanged(sender As Object, e As EventArgs)
            If _showingValue Then Return
            ' The value changes on every keystroke. EditValueChangedFiringMode.Buffered and
            ' EditValueChangedDelay, which in DevExpress delay EditValueChanged, are not read.
            If UpdatesValueWhileTyping Then SetEditValue(ParseText(_box.Text), False)
            OnTextChanged(e)
        End Sub

        ''' <summary>Makes the typed text the value (editors that don't do it while typing).</summary>
        Protected Sub CommitText()
            If UpdatesValueWhileTyping OrElse _showingValue Then Return
            Dim v = ParseText(_box.Text)
            If Not SetEditValue(v, False) Then Return
            ShowText(FormatEditValue(EditValue))
        End Sub

        Private Sub OnBoxLeave()
            If Not UpdatesValueWhileTyping Then CommitText()
        End Sub

        Private Sub OnBoxKeyPress(sender As Object, e As KeyPressEventArgs)
            If e.Handled Then Return
            If Not Properties.Mask.AcceptsChar(e.KeyChar) Then
                e.Handled = True
                If Properties.Mask.BeepOnError Then Media.SystemSounds.Beep.Play()
            ElseIf e.KeyChar = ChrW(13) AndAlso Not UpdatesValueWhileTyping Then
                CommitText()
            End If
        End Sub

        Private Sub RaiseFocusEvent(gotFocus As Boolean, e As EventArgs)
            _fromBox = True
            Try
                Invalidate()
                If gotFocus Then
                    OnGotFocus(e)
                    If Not Properties.AppearanceFocused.IsSet Then Return
                    ApplyProperties()
                Else
                    OnLostFocus(e)
                    If Properties.AppearanceFocused.IsSet Then ApplyProperties()
                End If
            Finally
                _fromBox = False
            End Try
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            If Not _fromBox Then
                ' the editor itself got the focus: hand it to the box, whose GotFocus is raised as the editor's
                If _box.CanFocus Then _box.Focus()
                Return
            End If
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            If Not _fromBox Then Return
            MyBase.OnLostFocus(e)
        End Sub

        Public Shadows Function Focus() As Boolean
            If _box.Visible AndAlso _box.CanFocus Then Return _box.Focus()
            Return MyBase.Focus()
        End Function

        Protected Overloads Overrides Sub [Select](directed As Boolean, forward As Boolean)
            If _box.Visible AndAlso _box.CanSelect Then
                _box.Select()
            Else
                MyBase.Select(directed, forward)
            End If
        End Sub

        Protected Friend Overrides Sub OnPropertiesChanged()
            ApplyProperties()
            OnEditValueSet()
            MyBase.OnPropertiesChanged()
        End Sub

        ''' <summary>Applies the settings (read-only, appearance, password char...) to the box.</summary>
        Protected Overridable Sub ApplyProperties()
            Dim p = Properties
            If _box Is Nothing OrElse p Is Nothing Then Return
            _box.ReadOnly = p.ReadOnly OrElse p.TextEditStyle <> TextEditStyles.Standard
            _box.Visible = p.TextEditStyle <> TextEditStyles.HideTextEditor
            _box.CharacterCasing = p.CharacterCasing
            ' A MaxLength of 0 gives the TextBox's 32767-character limit here, while DevExpress
            ' treats 0 as no limit.
            If p.MaxLength > 0 Then _box.MaxLength = p.MaxLength Else _box.MaxLength = 32767
            If p.UseSystemPasswordChar Then
                _box.UseSystemPasswordChar = True
            Else
                _box.UseSystemPasswordChar = False
                _box.PasswordChar = p.PasswordChar
            End If
            Select Case p.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center : _box.TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : _box.TextAlign = HorizontalAlignment.Right
                Case Else : _box.TextAlign = HorizontalAlignment.Left
            End Select
            Dim ap As AppearanceObject = p.Appearance
            If Not Enabled AndAlso p.AppearanceDisabled.IsSet Then
                ap = p.AppearanceDisabled
            ElseIf p.ReadOnly AndAlso p.AppearanceReadOnly.IsSet Then
                ap = p.AppearanceReadOnly
            ElseIf _box.Focused AndAlso p.AppearanceFocused.IsSet Then
                ap = p.AppearanceFocused
            End If
            Dim back = If(Not ap.BackColor.IsEmpty, ap.BackColor, If(Not p.Appearance.BackColor.IsEmpty, p.Appearance.BackColor,
                          If(Not _explicitBack.IsEmpty, _explicitBack, SystemColors.Window)))
            Dim fore = If(Not ap.ForeColor.IsEmpty, ap.ForeColor, If(Not p.Appearance.ForeColor.IsEmpty, p.Appearance.ForeColor,
                          If(Not _explicitFore.IsEmpty, _explicitFore, SystemColors.WindowText)))
            ' A text box can't be see-through: a transparent editor shows the colour of what it stands on.
            Dim holder As Control = Parent
            While back.A < 255
                back = If(holder Is Nothing, SystemColors.Control, holder.BackColor)
                holder = If(holder Is Nothing, Nothing, holder.Parent)
            End While
            _box.BackColor = back
            _box.ForeColor = fore
            MyBase.BackColor = back
            Dim f As Font = MyBase.Font
            If p.Appearance.IsSet Then f = p.Appearance.GetFont(f)
            If ap IsNot p.Appearance AndAlso (ap.HasFont OrElse ap.FontStyleDelta <> FontStyle.Regular OrElse ap.FontSizeDelta <> 0) Then f = ap.GetFont(f)
            If Not _box.Font.Equals(f) Then _box.Font = f
            If p.ContextImage IsNot Nothing Then
                If _contextPic Is Nothing Then
                    _contextPic = New PictureBox() With {.SizeMode = PictureBoxSizeMode.CenterImage}
                    AddSidePart(_contextPic, False)
                End If
                _contextPic.Image = p.ContextImage
                _contextPic.Width = p.ContextImage.Width + 4
                _contextPic.BackColor = back
                _contextPic.Visible = True
                PerformLayout()
            ElseIf _contextPic IsNot Nothing AndAlso _contextPic.Visible Then
                _contextPic.Visible = False
                PerformLayout()
            End If
            AdjustHeight()
        End Sub

        ''' <summary>The width of the border the editor draws around its box (0 for BorderStyles.NoBorder).</summary>
        Protected ReadOnly Property BorderWidth As Integer
            Get
                Dim p = TryCast(MyBase.Properties, RepositoryItemTextEdit)
                ' Every border style but NoBorder draws as the same one-pixel line here (see
                ' OnPaint), unlike DevExpress's distinct flat, 3D and other border looks.
                Return If(p IsNot Nothing AndAlso p.BorderStyle = BorderStyles.NoBorder, 0, 1)
            End Get
        End Property

        Private ReadOnly _leftParts As New List(Of Control)
        Private ReadOnly _rightParts As New List(Of Control)

        ''' <summary>Adds a part (buttons, an image) that sits at the left or the right of the text box.</summary>
        Protected Sub AddSidePart(part As Control, atRight As Boolean)
            If atRight Then _rightParts.Add(part) Else _leftParts.Add(part)
            Controls.Add(part)
            PerformLayout()
        End Sub

        ''' <summary>A one-line editor is at least as tall as its text (DevExpress's AutoHeight).</summary>
        Protected Overridable Sub AdjustHeight()
            If _box Is Nothing OrElse _box.Multiline Then Return
            Dim need = _box.PreferredHeight + 2 * BorderWidth + 2
            If Properties.AutoHeight AndAlso Dock <> DockStyle.Fill AndAlso Dock <> DockStyle.Left AndAlso Dock <> DockStyle.Right AndAlso Height < need Then Height = need
        End Sub

        ''' <summary>Places the parts inside the border: side parts at the edges, the box between them, in the middle.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _box Is Nothing Then Return
            Dim b = BorderWidth
            Dim area = New Rectangle(b, b, Math.Max(0, ClientSize.Width - 2 * b), Math.Max(0, ClientSize.Height - 2 * b))
            For Each part In _leftParts
                If Not part.Visible Then Continue For
                part.SetBounds(area.Left, area.Top, part.Width, area.Height)
                area = New Rectangle(area.Left + part.Width, area.Top, Math.Max(0, area.Width - part.Width), area.Height)
            Next
            For Each part In _rightParts
                If Not part.Visible Then Continue For
                Dim w = If(_box.Visible, part.Width, area.Width)
                part.SetBounds(area.Right - w, area.Top, w, area.Height)
                area = New Rectangle(area.Left, area.Top, Math.Max(0, area.Width - w), area.Height)
            Next
            If _box.Multiline Then
                _box.SetBounds(area.Left + 1, area.Top + 1, Math.Max(0, area.Width - 1), Math.Max(0, area.Height - 1))
            Else
                Dim h = _box.PreferredHeight
                _box.SetBounds(area.Left + 2, area.Top + Math.Max(0, (area.Height - h) \ 2), Math.Max(0, area.Width - 2), h)
            End If
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            PerformLayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BorderWidth = 0 Then Return
            Dim p = Properties
            Dim c = If(Not p.Appearance.BorderColor.IsEmpty, p.Appearance.BorderColor, If(ContainsFocus, SystemColors.Highlight, SystemColors.ControlDark))
            Using pen As New Pen(c)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                _explicitBack = value
                ApplyProperties()
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                If _box Is Nothing Then Return MyBase.ForeColor
                Return If(_explicitFore.IsEmpty, _box.ForeColor, _explicitFore)
            End Get
            Set(value As Color)
                _explicitFore = value
                MyBase.ForeColor = value
                ApplyProperties()
            End Set
        End Property

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            ApplyProperties()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            If _box IsNot Nothing Then _box.ContextMenuStrip = ContextMenuStrip
        End Sub

        Public Overrides Sub SelectAll()
            _box.SelectAll()
        End Sub

        Public Overrides Sub DeselectAll()
            _box.SelectionLength = 0
        End Sub

        Public Property SelectionStart As Integer
            Get
                Return _box.SelectionStart
            End Get
            Set(value As Integer)
                _box.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return _box.SelectionLength
            End Get
            Set(value As Integer)
                _box.SelectionLength = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return _box.SelectedText
            End Get
            Set(value As String)
                _box.SelectedText = value
            End Set
        End Property

        Public Overloads Sub [Select](start As Integer, length As Integer)
            _box.Select(start, length)
        End Sub

        Public Sub ScrollToCaret()
            _box.ScrollToCaret()
        End Sub

        Public Sub Copy()
            _box.Copy()
        End Sub

        Public Sub Cut()
            _box.Cut()
        End Sub

        Public Sub Paste()
            _box.Paste()
        End Sub

        Public Sub Undo()
            _box.Undo()
        End Sub

        Public Sub AppendText(text As String)
            _box.AppendText(text)
        End Sub

        Public ReadOnly Property CanUndo As Boolean
            Get
                Return _box.CanUndo
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                MyBase.EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Size = New Size(100, 96)
            ApplyProperties()
        End Sub

        Protected Overrides ReadOnly Property IsMultiline As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MemoEdit"
            End Get
        End Property

        Public Property Lines As String()
            Get
                Return MaskBox.Lines
            End Get
            Set(value As String())
                Text = If(value Is Nothing, "", String.Join(Environment.NewLine, value))
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = TryCast(MyBase.Properties, RepositoryItemMemoEdit)
            If p Is Nothing OrElse Not MaskBox.Multiline Then Return
            Dim wrap = p.WordWrap AndAlso p.Appearance.TextOptions.WordWrap <> WordWrap.NoWrap
            MaskBox.WordWrap = wrap
            MaskBox.ScrollBars = p.ScrollBars
            MaskBox.AcceptsTab = p.AcceptsTab
            MaskBox.AcceptsReturn = p.AcceptsReturn
        End Sub

    End Class

    ''' <summary>A text editor with buttons (EditorButton) at its side; a click on one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _buttonPanel As New Panel()
        Private ReadOnly _buttonControls As New List(Of Control)

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            _buttonPanel.Width = 0
            AddSidePart(_buttonPanel, True)
            AddHandler _buttonPanel.Resize,
                Sub(sender, e)
                    Dim hidden = Not MaskBox.Visible AndAlso _buttonControls.Count > 0
                    Dim x = 0
                    For i = 0 To _buttonControls.Count - 1
                        Dim b = _buttonControls(i)
                        If hidden Then
                            ' no text box: the buttons share the editor's width
                            Dim w = If(i = _buttonControls.Count - 1, _buttonPanel.ClientSize.Width - x, _buttonPanel.ClientSize.Width \ _buttonControls.Count)
                            b.SetBounds(x, 0, Math.Max(1, w), _buttonPanel.ClientSize.Height)
                            x += w
                        Else
                            b.Height = _buttonPanel.ClientSize.Height
                        End If
                    Next
                End Sub
            RebuildButtons()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ButtonEdit"
            End Get
        End Property

        Protected Friend Overrides Sub OnPropertiesChanged()
            RebuildButtons()
            MyBase.OnPropertiesChanged()
        End Sub

        ''' <summary>Makes one WinForms button per visible EditorButton.</summary>
        Friend Sub RebuildButtons()
            If _buttonPanel Is Nothing Then Return
            Dim p = TryCast(MyBase.Properties, RepositoryItemButtonEdit)
            If p Is Nothing Then Return
            For Each b In _buttonControls
                _buttonPanel.Controls.Remove(b)
                b.Dispose()
            Next
            _buttonControls.Clear()
            Dim x = 0
            Dim h = Math.Max(_buttonPanel.Height, 10)
            For Each eb In p.Buttons
                If Not eb.Visible Then Continue For
                Dim btn As New Controls.EditorButtonControl(eb)
                btn.Font = Font
                Dim w = btn.GetPreferredWidth()
                btn.SetBounds(x, 0, w, h)
                x += w
                Dim captured = eb
                AddHandler btn.MouseDown, Sub(s, e) If e.Button = MouseButtons.Left Then OnEditorButtonPressed(captured)
                AddHandler btn.Click, Sub(s, e) OnEditorButtonClick(captured)
                _buttonControls.Add(btn)
                _buttonPanel.Controls.Add(btn)
            Next
            _buttonPanel.Width = x
            PerformLayout()
        End Sub


        Protected Overridable Sub OnEditorButtonPressed(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            Properties.RaiseButtonPressed(Me, e)
        End Sub

        ''' <summary>A click on a button: raises ButtonClick.</summary>
        Protected Overridable Sub OnEditorButtonClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        ''' <summary>Clicks an editor button from code, as the user would.</summary>
        Public Sub PerformClick(button As EditorButton)
            If button Is Nothing Then Return
            OnEditorButtonPressed(button)
            OnEditorButtonClick(button)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Dim p = TryCast(MyBase.Properties, RepositoryItemButtonEdit)
            If p Is Nothing Then Return
            For Each eb In p.Buttons
                If eb.Visible AndAlso eb.Enabled AndAlso eb.Shortcut IsNot Nothing AndAlso eb.Shortcut.IsExist AndAlso eb.Shortcut.Key = e.KeyData Then
                    PerformClick(eb)
                    e.Handled = True
                    Return
                End If
            Next
        End Sub
    End Class

    ''' <summary>A text editor that shows a link; a click opens it (OpenLink may take over).</summary>
    Public Class HyperLinkEdit
        Inherits ButtonEdit

        Public Event OpenLink As OpenLinkEventHandler

        Public Sub New()
            AddHandler MaskBox.Click, Sub(s, e) ShowLink()
            MaskBox.Cursor = Cursors.Hand
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ' The link is always blue here, and LinkColor and Caption are not read. DevExpress
            ' paints the link in LinkColor and shows Caption in place of the value.
            MaskBox.ForeColor = Color.Blue
        End Sub

        Public Sub ShowLink()
            Dim e As New OpenLinkEventArgs(EditValue)
            RaiseEvent OpenLink(Me, e)
            Properties.RaiseOpenLink(Me, e)
            If e.Handled Then Return
            Dim link = Convert.ToString(e.EditValue)
            If link = "" Then Return
            Try
                Process.Start(link)
            Catch ex As Exception
            End Try
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>Draws one EditorButton of a ButtonEdit (its kind's glyph, its caption or its image).</summary>
    Friend Class EditorButtonControl
        Inherits Control

        Private ReadOnly _button As EditorButton
        Private _pressed As Boolean
        Private _hot As Boolean

        Public Sub New(button As EditorButton)
            _button = button
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            SetStyle(ControlStyles.Selectable Or ControlStyles.StandardDoubleClick, False)
            TabStop = False
            Enabled = button.Enabled
        End Sub

        Private Function ButtonImage() As Image
            Return If(_button.Image, If(_button.Appearance.Options.UseImage OrElse _button.Appearance.Image IsNot Nothing, _button.Appearance.Image, Nothing))
        End Function

        Public Function GetPreferredWidth() As Integer
            If _button.Width > 0 Then Return _button.Width
            Dim img = ButtonImage()
            Dim caption = _button.GetDisplayCaption()
            Dim w = 17
            If img IsNot Nothing Then w = Math.Max(w, img.Width + 6)
            If caption.Length > 1 AndAlso caption <> "..." Then w = Math.Max(w, TextRenderer.MeasureText(caption, Font).Width + 8)
            Return w
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim r = ClientRectangle
            g.FillRectangle(If(_pressed, SystemBrushes.ControlDark, If(_hot, SystemBrushes.ControlLight, SystemBrushes.Control)), r)
            Using p As New Pen(SystemColors.ControlDark)
                g.DrawLine(p, 0, 0, 0, Height)
            End Using
            Dim img = ButtonImage()
            If img IsNot Nothing Then
                Dim iw = Math.Min(img.Width, Width - 2), ih = Math.Min(img.Height, Height - 2)
                If Enabled Then
                    g.DrawImage(img, (Width - iw) \ 2, (Height - ih) \ 2, iw, ih)
                Else
                    ControlPaint.DrawImageDisabled(g, img, (Width - iw) \ 2, (Height - ih) \ 2, SystemColors.Control)
                End If
                If _button.Caption = "" Then Return
            End If
            Dim caption = If(img Is Nothing, _button.GetDisplayCaption(), _button.Caption)
            Dim f = Font
            Dim small = caption.Length = 1 AndAlso AscW(caption(0)) > 127
            If small Then f = New Font(Font.FontFamily, Math.Max(5.0F, Math.Min(Font.Size, 7.0F)))
            TextRenderer.DrawText(g, caption, f, r, If(Enabled, SystemColors.ControlText, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPadding)
            If small Then f.Dispose()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _pressed = e.Button = MouseButtons.Left
            Invalidate()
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
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs

        Public Sub New(editValue As Object)
            Me.EditValue = editValue
        End Sub

        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly _mask As New MaskProperties
        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard
        Private _passwordChar As Char = ChrW(0)
        Private _useSystemPasswordChar As Boolean
        Private _maxLength As Integer
        Private _characterCasing As CharacterCasing = CharacterCasing.Normal
        Private _nullText As String = ""

        Public Sub New()
            AddHandler _mask.AfterChange, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Mask As MaskProperties
            Get
                Return _mask
            End Get
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property

        Private _contextImage As Image

        ''' <summary>A small image drawn at the left of the text.</summary>
        Public Property ContextImage As Image
            Get
                Return _contextImage
            End Get
            Set(value As Image)
                _contextImage = value
                OnPropertiesChanged()
            End Set
        End Property

        Public ReadOnly Property ContextImageOptions As New ContextImageOptions(Me)

        ''' <summary>
        ''' These settings are only stored and no editor code reads them. For example, no prompt is
        ''' drawn for an empty value, and focusing does not select all text as DevExpress does with
        ''' AutoSelectAllOnFocus.
        ''' </summary>
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ShowNullValuePromptWhenFocused As Boolean
        Public Property HideSelection As Boolean = True
        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property EditValueChangedDelay As Integer
        Public Property AutoSelectAllOnFocus As Boolean

        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _characterCasing
            End Get
            Set(value As CharacterCasing)
                _characterCasing = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemTextEdit)
            If src Is Nothing OrElse src Is Me Then Return
            ' Only the fields below are copied. ContextImage, HideSelection, AllowNullInput,
            ' AutoSelectAllOnFocus and the firing-mode settings keep their own values, while
            ' DevExpress's Assign copies all settings.
            BeginInit()
            _mask.Assign(src._mask)
            _textEditStyle = src._textEditStyle
            _passwordChar = src._passwordChar
            _useSystemPasswordChar = src._useSystemPasswordChar
            _maxLength = src._maxLength
            _characterCasing = src._characterCasing
            _nullText = src._nullText
            NullValuePrompt = src.NullValuePrompt
            EndInit()
        End Sub

        Public Overrides Function GetDisplayText(format As DevExpress.Utils.FormatInfo, editValue As Object) As String
            If editValue Is Nothing OrElse IsDBNull(editValue) Then Return _nullText
            Return MyBase.GetDisplayText(format, editValue)
        End Function

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New TextEdit()
        End Function
    End Class

    Public Class ContextImageOptions
        Private ReadOnly _owner As RepositoryItemTextEdit

        Friend Sub New(owner As RepositoryItemTextEdit)
            _owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return _owner.ContextImage
            End Get
            Set(value As Image)
                _owner.ContextImage = value
            End Set
        End Property

        ''' <summary>
        ''' Stored only: the context image always sits at the left of the text here, while
        ''' DevExpress places it by its alignment.
        ''' </summary>
        Public Property Alignment As Integer
    End Class

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private _wordWrap As Boolean = True
        Private _scrollBars As ScrollBars = ScrollBars.Vertical

        Public Property LinesCount As Integer
        Public Property AcceptsTab As Boolean
        Public Property AcceptsReturn As Boolean = True

        Public Property WordWrap As Boolean
            Get
                Return _wordWrap
            End Get
            Set(value As Boolean)
                _wordWrap = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ScrollBars As ScrollBars
            Get
                Return _scrollBars
            End Get
            Set(value As ScrollBars)
                _scrollBars = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MemoEdit"
            End Get
        End Property

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemMemoEdit)
            If src Is Nothing OrElse src Is Me Then Return
            _wordWrap = src._wordWrap : _scrollBars = src._scrollBars
            LinesCount = src.LinesCount : AcceptsTab = src.AcceptsTab : AcceptsReturn = src.AcceptsReturn
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New MemoEdit()
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly _buttons As New EditorButtonCollection

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            AddHandler _buttons.CollectionChanged, Sub(s, e) OnPropertiesChanged()
            _buttons.Add(New EditorButton() With {.CreatedByDefault = True})
        End Sub

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property

        ''' <summary>
        ''' Stored only: the buttons always draw with the flat look of EditorButtonControl, while
        ''' DevExpress uses this style for the buttons' borders.
        ''' </summary>
        Public Property ButtonsStyle As BorderStyles = BorderStyles.Default

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ButtonEdit"
            End Get
        End Property

        Public Overrides Sub Assign(item As RepositoryItem)
            MyBase.Assign(item)
            Dim src = TryCast(item, RepositoryItemButtonEdit)
            If src Is Nothing OrElse src Is Me Then Return
            _buttons.Assign(src._buttons)
        End Sub

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New ButtonEdit()
        End Function

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        Friend Sub RaiseButtonPressed(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit

        Public Event OpenLink As OpenLinkEventHandler

        Public Sub New()
            Buttons.Clear()
        End Sub

        Public Property Caption As String = ""
        Public Property SingleClick As Boolean
        Public Property LinkColor As Color = Color.Empty

        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "HyperLinkEdit"
            End Get
        End Property

        Protected Overrides Function CreateEditorInstance() As BaseEdit
            Return New HyperLinkEdit()
        End Function

        Friend Sub RaiseOpenLink(sender As Object, e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
    End Class
End Namespace

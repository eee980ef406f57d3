' Stand-in for DevExpress.XtraEditors (DevExpress WinForms suite): the forms, the base controls and the base of
' every editor (BaseEdit and its settings, RepositoryItem).

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates the DevExpress form, control and editor bases on plain WinForms. Each
    ''' RepositoryItem tracks the editors that use it through weak references and pushes every
    ''' setting change to them. Editors pass their value changes and input through their own events
    ''' and then through their settings' events. Many look-and-feel options are only stored and
    ''' change nothing on screen.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum

    ''' <summary>The icon settings of a form (the image becomes the window's icon).</summary>
    Public Class FormIconOptions
        Private ReadOnly _form As Form
        Private _image As Image

        Friend Sub New(form As Form)
            _form = form
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Dim bmp = TryCast(value, Bitmap)
                If bmp IsNot Nothing Then
                    Try
                        _form.Icon = Icon.FromHandle(bmp.GetHicon())
                    Catch ex As Exception
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Only stored in this stub: an SVG image never becomes the window's icon, and ShowIcon
        ''' does not hide the icon, whereas DevExpress uses both.
        ''' </summary>
        Public Property SvgImage As Object
        Public Property ShowIcon As Boolean = True
    End Class

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            _iconOptions = New FormIconOptions(Me)
        End Sub

        Private ReadOnly _iconOptions As FormIconOptions
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' In this stub, FormBorderEffect, AllowFormSkin, AllowMdiBar and
        ''' ShowMdiChildCaptionInParentTitle are only stored and change nothing on screen, unlike
        ''' DevExpress, which applies them to the form.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect = FormBorderEffect.Default
        Public Property AllowFormSkin As Boolean = True
        Public Property AllowMdiBar As Boolean
        Public Property ShowMdiChildCaptionInParentTitle As Boolean

        Public ReadOnly Property IconOptions As FormIconOptions
            Get
                Return _iconOptions
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            Appearance.ApplyTo(Me)
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' <summary>Base of the DevExpress controls: tooltips, look and feel, and mouse events as DXMouseEventArgs.</summary>
    Public Class BaseControl
        Inherits Control

        Private _toolTip As String = ""
        Private _superTip As SuperToolTip
        Private _toolTipController As ToolTipController

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Me)
        ''' <summary>
        ''' In this stub, ToolTipTitle, ToolTipIconType and AllowHtmlTextInToolTip never reach the
        ''' tooltip, because UpdateToolTip passes text only, whereas DevExpress shows the title and
        ''' icon.
        ''' </summary>
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType = ToolTipIconType.None
        Public Property AllowHtmlTextInToolTip As DefaultBoolean = DefaultBoolean.Default

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                UpdateToolTip()
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As SuperToolTip)
                _superTip = value
                UpdateToolTip()
            End Set
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(value As ToolTipController)
                _toolTipController = value
                UpdateToolTip()
            End Set
        End Property

        Private Sub UpdateToolTip()
            Dim ctl = If(_toolTipController, ToolTipController.DefaultController)
            Dim text = _toolTip
            ' A SuperTip is shown only as the plain text it gives here, where DevExpress shows a
            ' formatted super tooltip.
            If _superTip IsNot Nothing AndAlso Not _superTip.IsEmpty Then text = _superTip.GetDisplayText()
            ctl.SetToolTip(Me, text)
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _toolTip <> "" OrElse _superTip IsNot Nothing Then UpdateToolTip()
        End Sub

        ''' <summary>Mouse arguments of a part inside this control, moved to this control's coordinates.</summary>
        Protected Function ToOwnArgs(part As Control, e As MouseEventArgs) As DXMouseEventArgs
            Dim p = e.Location
            If part IsNot Me Then p = PointToClient(part.PointToScreen(p))
            Return New DXMouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        ''' <summary>
        ''' Makes the input of a part inside this control (the text box of an editor...) reach the program's
        ''' handlers as events of this control.
        ''' </summary>
        Protected Sub ForwardInput(part As Control)
            ' Mono may give a part's new window the size it had before the layout: lay out again once it exists
            AddHandler part.SizeChanged,
                Sub(s, e)
                    If part.Dock <> DockStyle.Fill OrElse part.Height >= DisplayRectangle.Height Then Return
                    Dim box = TryCast(part, TextBoxBase)
                    If box IsNot Nothing AndAlso Not box.Multiline Then Return
                    If IsHandleCreated AndAlso Not IsDisposed Then BeginInvoke(New MethodInvoker(AddressOf PerformLayout))
                End Sub
            AddHandler part.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler part.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler part.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler part.PreviewKeyDown, Sub(s, e) OnPreviewKeyDown(e)
            AddHandler part.Click, Sub(s, e) OnClick(DXMouseEventArgs.GetMouseArgs(Me, e))
            AddHandler part.DoubleClick, Sub(s, e) OnDoubleClick(DXMouseEventArgs.GetMouseArgs(Me, e))
            AddHandler part.MouseDown, Sub(s, e) OnMouseDown(ToOwnArgs(part, e))
            AddHandler part.MouseUp, Sub(s, e) OnMouseUp(ToOwnArgs(part, e))
            AddHandler part.MouseMove, Sub(s, e) OnMouseMove(ToOwnArgs(part, e))
            AddHandler part.MouseWheel, Sub(s, e) OnMouseWheel(ToOwnArgs(part, e))
            AddHandler part.MouseEnter, Sub(s, e) OnMouseEnter(e)
            AddHandler part.MouseLeave,
                Sub(s, e)
                    If Not ClientRectangle.Contains(PointToClient(Control.MousePosition)) Then OnMouseLeave(e)
                End Sub
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' the parts inside (text box, buttons) take the control's final size
            If Controls.Count > 0 Then PerformLayout()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(DXMouseEventArgs.GetMouseArgs(Me, e))
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(DXMouseEventArgs.GetMouseArgs(Me, e))
        End Sub
    End Class

    ''' <summary>A control with an Appearance and a border style (labels, buttons, list boxes...).</summary>
    Public Class BaseStyleControl
        Inherits BaseControl

        Private ReadOnly _appearance As New AppearanceObject
        Private _borderStyle As BorderStyles = BorderStyles.Default

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) OnAppearanceChanged()
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overridable Sub OnAppearanceChanged()
            If Not _appearance.BackColor.IsEmpty Then MyBase.BackColor = _appearance.BackColor
            If Not _appearance.ForeColor.IsEmpty Then MyBase.ForeColor = _appearance.ForeColor
            Invalidate()
        End Sub

        ''' <summary>The font to draw with: the Appearance's, else the control's.</summary>
        Protected Function GetPaintFont() As Font
            Return _appearance.GetFont(MyBase.Font)
        End Function

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Base of the editors: holds an EditValue and the settings (Properties) it is made with.</summary>
    Public Class BaseEdit
        Inherits BaseControl

        Private _editValue As Object
        Private _properties As Repository.RepositoryItem
        Private _errorText As String = ""
        Private Shared _errorProvider As ErrorProvider

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event Modified As EventHandler
        ''' <summary>
        ''' Declared but never raised in this stub, whereas DevExpress raises it when the editor
        ''' gets an invalid value.
        ''' </summary>
        Public Event InvalidValue As InvalidValueExceptionEventHandler

        Public Sub New()
            _properties = CreateRepositoryItem()
            _properties.AttachEditor(Me)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As Repository.RepositoryItem
            Return New Repository.RepositoryItem()
        End Function

        Public ReadOnly Property Properties As Repository.RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>Makes this editor use the given settings object (an in-place editor made by RepositoryItem.CreateEditor).</summary>
        Friend Sub UseProperties(item As Repository.RepositoryItem)
            If item Is Nothing OrElse item Is _properties Then Return
            _properties.DetachEditor(Me)
            _properties = item
            item.AttachEditor(Me)
            OnPropertiesChanged()
        End Sub

        ''' <summary>Called when a setting of Properties changes: the editor applies it.</summary>
        Protected Friend Overridable Sub OnPropertiesChanged()
            Invalidate()
        End Sub

        ''' <summary>The editor's Properties.ReadOnly.</summary>
        Public Property [ReadOnly] As Boolean
            Get
                Return _properties.ReadOnly
            End Get
            Set(value As Boolean)
                _properties.ReadOnly = value
            End Set
        End Property

        Public Property MenuManager As Utils.Menu.IDXMenuManager
        Public Property EnterMoveNextControl As Boolean
        Public Property IsModified As Boolean
        Public Property InplaceType As InplaceType = InplaceType.Standalone
        Public Property CausesValidationOnPopup As Boolean = True

        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return GetType(BaseEdit).Name
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        Private _gridOldEditValue As Object

        ''' <summary>The value the editor had when editing began (when it got the focus, or when a grid opened it).</summary>
        Public ReadOnly Property OldEditValue As Object
            Get
                Return _gridOldEditValue
            End Get
        End Property

        ''' <summary>Sets OldEditValue (the grid sets it when it opens a cell editor).</summary>
        Friend Sub SetGridOldEditValue(value As Object)
            _gridOldEditValue = value
        End Sub

        ''' <summary>
        ''' Sets the value: asks EditValueChanging (which may cancel), stores it, lets the editor show it
        ''' (OnEditValueSet) and raises EditValueChanged. Returns False when the change was cancelled.
        ''' </summary>
        Protected Function SetEditValue(value As Object, updateDisplay As Boolean) As Boolean
            If _properties.IsLoading Then
                ' while the designer initializes the editor (between BeginInit and EndInit) no event is raised
                _editValue = value
                OnEditValueSet()
                Return True
            End If
            If ValuesEqual(_editValue, value) Then
                If updateDisplay Then OnEditValueSet()
                Return True
            End If
            Dim changing As New ChangingEventArgs(_editValue, value)
            OnEditValueChanging(changing)
            If changing.Cancel Then
                If Not updateDisplay Then OnEditValueSet()
                Return False
            End If
            _editValue = changing.NewValue
            If updateDisplay OrElse Not ValuesEqual(changing.NewValue, value) Then OnEditValueSet()
            IsModified = True
            OnEditValueChanged(EventArgs.Empty)
            Return True
        End Function

        Protected Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing AndAlso b Is Nothing Then Return True
            If a Is Nothing OrElse b Is Nothing Then Return False
            If a.GetType() IsNot b.GetType() Then Return False
            If TypeOf a Is Array Then Return a Is b
            Return Object.Equals(a, b)
        End Function

        ''' <summary>Shows the current EditValue (the editors override it).</summary>
        Protected Overridable Sub OnEditValueSet()
            Invalidate()
        End Sub

        Protected Overridable Sub OnEditValueChanging(e As ChangingEventArgs)
            RaiseEvent EditValueChanging(Me, e)
            If Not e.Cancel Then _properties.RaiseEditValueChanging(Me, e)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            _properties.RaiseEditValueChanged(Me, e)
            RaiseEvent Modified(Me, EventArgs.Empty)
        End Sub

        Public Property ErrorText As String
            Get
                Return _errorText
            End Get
            Set(value As String)
                _errorText = If(value, "")
                ' In this stub, one WinForms ErrorProvider shared by all editors shows the error
                ' beside the control, where DevExpress draws the error icon inside the editor
                ' itself.
                If _errorProvider Is Nothing Then _errorProvider = New ErrorProvider()
                _errorProvider.SetError(Me, _errorText)
            End Set
        End Property

        Public ReadOnly Property ErrorIcon As Image
            Get
                ' Always Nothing and read-only in this stub, whereas in DevExpress the error icon
                ' can be set.
                Return Nothing
            End Get
        End Property

        Public Overridable Function DoValidate() As Boolean
            ' Always True in this stub and raises no validation events, whereas DevExpress checks
            ' the editor's value when asked to validate.
            Return True
        End Function

        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub

        Public Overridable Sub SelectAll()
        End Sub

        Public Overridable Sub DeselectAll()
        End Sub

        Public Overridable Sub SendKey(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Public Overridable Sub SendMouse(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        ''' <summary>True when the editor or a part of it has the focus.</summary>
        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public ReadOnly Property EditorContainsFocus As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public Overridable ReadOnly Property IsEditorActive As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            _properties.RaiseKeyDown(Me, e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None Then
                Dim p = Parent
                If p IsNot Nothing Then
                    p.SelectNextControl(Me, True, True, True, True)
                    e.Handled = True
                End If
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            _properties.RaiseKeyPress(Me, e)
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            _properties.RaiseKeyUp(Me, e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            _properties.RaiseClick(Me, DXMouseEventArgs.GetMouseArgs(Me, e))
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            _properties.RaiseDoubleClick(Me, DXMouseEventArgs.GetMouseArgs(Me, e))
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _properties.RaiseMouseDown(Me, DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _properties.RaiseMouseUp(Me, DXMouseEventArgs.GetMouseArgs(e))
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            _gridOldEditValue = _editValue
            MyBase.OnEnter(e)
            _properties.RaiseEnter(Me, e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            _properties.RaiseLeave(Me, e)
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            _properties.RaiseValidating(Me, e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _properties IsNot Nothing Then _properties.DetachEditor(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Enum InplaceType
        Standalone
        Grid
        Bars
        Layout
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of an editor, shared by a standalone editor and by grid cells (ColumnEdit). The editors that
    ''' use these settings are told of each change; the events declared here fire for any of them.
    ''' </summary>
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _editors As New List(Of WeakReference(Of BaseEdit))
        Private _readOnly As Boolean
        Private _initCount As Integer
        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject
        Private ReadOnly _appearanceFocused As New DevExpress.Utils.AppearanceObject
        Private ReadOnly _appearanceReadOnly As New DevExpress.Utils.AppearanceObject
        Private ReadOnly _appearanceDisabled As New DevExpress.Utils.AppearanceObject
        Private ReadOnly _displayFormat As New DevExpress.Utils.FormatInfo
        Private ReadOnly _editFormat As New DevExpress.Utils.FormatInfo
        Private _borderStyle As Controls.BorderStyles = Controls.BorderStyles.Default

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As Controls.ChangingEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event PropertiesChanged As EventHandler

        Public Sub New()
            Dim changed As EventHandler = Sub(s, e) OnPropertiesChanged()
            AddHandler _appearance.Changed, changed
            AddHandler _appearanceFocused.Changed, changed
            AddHandler _appearanceReadOnly.Changed, changed
            AddHandler _appearanceDisabled.Changed, changed
            AddHandler _displayFormat.Changed, changed
            AddHandler _editFormat.Changed, changed
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property Tag As Object
        Public Property AllowFocused As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
        Public Property ExportMode As Integer
        Public Property AccessibleName As String = ""
        Public Property AccessibleDescription As String = ""
        Public Property AllowHtmlDraw As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Nothing)

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderStyle As Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As Controls.BorderStyles)
                _borderStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused As DevExpress.Utils.AppearanceObject
            Get
                Return _appearanceFocused
            End Get
        End Property

        Public ReadOnly Property AppearanceReadOnly As DevExpress.Utils.AppearanceObject
            Get
                Return _appearanceReadOnly
            End Get
        End Property

        Public ReadOnly Property AppearanceDisabled As DevExpress.Utils.AppearanceObject
            Get
                Return _appearanceDisabled
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As DevExpress.Utils.FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As DevExpress.Utils.FormatInfo
            Get
                Return _editFormat
            End Get
        End Property

        ''' <summary>The standalone editor these settings belong to (Nothing for a repository's item).</summary>
        Public ReadOnly Property OwnerEdit As BaseEdit
            Get
                Dim eds = Editors
                Return If(eds.Count > 0, eds(0), Nothing)
            End Get
        End Property

        Public ReadOnly Property IsDesignMode As Boolean
            Get
                Return DesignMode
            End Get
        End Property

        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "BaseEdit"
            End Get
        End Property

        Friend Sub AttachEditor(editor As BaseEdit)
            If Editors.Contains(editor) Then Return
            _editors.Add(New WeakReference(Of BaseEdit)(editor))
        End Sub

        Friend Sub DetachEditor(editor As BaseEdit)
            _editors.RemoveAll(Function(w)
                                   Dim ed As BaseEdit = Nothing
                                   Return Not w.TryGetTarget(ed) OrElse ed Is editor
                               End Function)
        End Sub

        ''' <summary>The editors that use these settings now (held weakly: cell editors that a grid drops may go).</summary>
        Friend ReadOnly Property Editors As List(Of BaseEdit)
            Get
                Dim alive As New List(Of BaseEdit)
                _editors.RemoveAll(Function(w)
                                       Dim ed As BaseEdit = Nothing
                                       If Not w.TryGetTarget(ed) OrElse ed.IsDisposed Then Return True
                                       alive.Add(ed)
                                       Return False
                                   End Function)
                Return alive
            End Get
        End Property

        ''' <summary>Tells the editors using these settings that a setting changed.</summary>
        Protected Sub OnPropertiesChanged()
            If _initCount > 0 Then Return
            For Each ed In Editors
                ed.OnPropertiesChanged()
            Next
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            If _initCount = 0 Then OnPropertiesChanged()
        End Sub

        Public Sub BeginUpdate()
            BeginInit()
        End Sub

        Public Sub EndUpdate()
            EndInit()
        End Sub

        Public Sub CancelUpdate()
            If _initCount > 0 Then _initCount -= 1
        End Sub

        ''' <summary>Copies the settings of another item (the events stay those of this one).</summary>
        Public Overridable Sub Assign(item As RepositoryItem)
            If item Is Nothing OrElse item Is Me Then Return
            BeginInit()
            Try
                _readOnly = item._readOnly
                AutoHeight = item.AutoHeight
                Tag = item.Tag
                AllowFocused = item.AllowFocused
                _borderStyle = item._borderStyle
                _appearance.Assign(item._appearance)
                _appearanceFocused.Assign(item._appearanceFocused)
                _appearanceReadOnly.Assign(item._appearanceReadOnly)
                _appearanceDisabled.Assign(item._appearanceDisabled)
                _displayFormat.Assign(item._displayFormat)
                _editFormat.Assign(item._editFormat)
            Finally
                EndInit()
            End Try
        End Sub

        ''' <summary>The editor that these settings make (used by grid cells and bar edit items): it uses this very item.</summary>
        Public Overridable Function CreateEditor() As BaseEdit
            Dim editor = CreateEditorInstance()
            editor.UseProperties(Me)
            Return editor
        End Function

        ''' <summary>A new editor of the kind these settings are for.</summary>
        Protected Overridable Function CreateEditorInstance() As BaseEdit
            Return New BaseEdit()
        End Function

        ''' <summary>The text that an editor with these settings shows for a value (grid cells draw it).</summary>
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return GetDisplayText(_displayFormat, editValue)
        End Function

        Public Overridable Function GetDisplayText(format As DevExpress.Utils.FormatInfo, editValue As Object) As String
            If format Is Nothing Then format = _displayFormat
            Return format.GetDisplayText(editValue)
        End Function

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Friend Sub RaiseEditValueChanging(sender As Object, e As Controls.ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub

        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Friend Sub RaiseDoubleClick(sender As Object, e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub

        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Friend Sub RaiseKeyUp(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub

        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Friend Sub RaiseMouseDown(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub

        Friend Sub RaiseMouseUp(sender As Object, e As MouseEventArgs)
            RaiseEvent MouseUp(sender, e)
        End Sub

        Friend Sub RaiseEnter(sender As Object, e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub

        Friend Sub RaiseLeave(sender As Object, e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub

        Friend Sub RaiseValidating(sender As Object, e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Menu

    ''' <summary>What shows an editor's context menu (a BarManager or a RibbonControl); kept, not used.</summary>
    Public Interface IDXMenuManager
    End Interface
End Namespace

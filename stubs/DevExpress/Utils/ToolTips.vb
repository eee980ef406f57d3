' Stand-in for DevExpress.Utils (DevExpress WinForms suite): tooltips - ToolTipController, SuperToolTip and
' their items - shown with a WinForms ToolTip.

Namespace DevExpress.Utils

    Public Class BaseToolTipObject
        Public Property Visible As Boolean = True
    End Class

    Public Class BaseToolTipItem
        Inherits BaseToolTipObject
        Public Property LeftIndent As Integer
        Public Property Tag As Object
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property Icon As Icon
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)

        Public Overloads Function Add(text As String) As ToolTipItem
            Dim item As New ToolTipItem With {.Text = text}
            Add(item)
            Return item
        End Function

        Public Function AddTitle(text As String) As ToolTipTitleItem
            Dim item As New ToolTipTitleItem With {.Text = text}
            Add(item)
            Return item
        End Function

        Public Function AddSeparator() As ToolTipSeparatorItem
            Dim item As New ToolTipSeparatorItem()
            Add(item)
            Return item
        End Function
    End Class

    ''' <summary>What SuperToolTip.Setup builds a tooltip from: a title, contents and a footer.</summary>
    Public Class SuperToolTipSetupArgs
        Public Property Title As New ToolTipTitleItem
        Public Property Contents As New ToolTipItem
        Public Property Footer As New ToolTipTitleItem
        Public Property ShowFooterSeparator As Boolean
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A tooltip of several items (title, text, separators); shown as their text, line by line.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxWidth As Integer
        Public Property FixedTooltipWidth As Boolean

        Public Sub Setup(args As SuperToolTipSetupArgs)
            Items.Clear()
            If args Is Nothing Then Return
            If args.Title IsNot Nothing AndAlso args.Title.Text <> "" Then Items.Add(args.Title)
            If args.Contents IsNot Nothing AndAlso (args.Contents.Text <> "" OrElse args.Contents.Image IsNot Nothing) Then Items.Add(args.Contents)
            If args.Footer IsNot Nothing AndAlso args.Footer.Text <> "" Then
                If args.ShowFooterSeparator Then Items.Add(New ToolTipSeparatorItem())
                Items.Add(args.Footer)
            End If
        End Sub

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return GetDisplayText() = ""
            End Get
        End Property

        ''' <summary>The text the tooltip shows: its items' texts, one a line.</summary>
        Public Function GetDisplayText() As String
            ' Only the text of visible ToolTipItem entries is kept. Images, icons, separators,
            ' appearance and HTML are dropped, whereas DevExpress draws a SuperToolTip with its
            ' images, separators and formatting.
            Dim lines As New List(Of String)
            For Each item In Items
                Dim t = TryCast(item, ToolTipItem)
                If t IsNot Nothing AndAlso t.Visible AndAlso t.Text <> "" Then lines.Add(t.Text)
            Next
            Return String.Join(Environment.NewLine, lines)
        End Function

        Public Overrides Function ToString() As String
            Return GetDisplayText()
        End Function
    End Class

    ''' <summary>The tooltip that a GetActiveObjectInfo handler returns for the object under the pointer.</summary>
    Public Class ToolTipControlInfo
        Public Sub New()
        End Sub

        Public Sub New([object] As Object, text As String)
            Me.Object = [object] : Me.Text = text
        End Sub

        Public Sub New([object] As Object, text As String, title As String)
            Me.New([object], text)
            Me.Title = title
        End Sub

        Public Sub New([object] As Object, text As String, title As String, iconType As ToolTipIconType)
            Me.New([object], text, title)
            Me.IconType = iconType
        End Sub

        Public Property [Object] As Object
        Public Property Text As String = ""
        Public Property Title As String = ""
        Public Property ToolTipImage As Image
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property IconType As ToolTipIconType = ToolTipIconType.None
        Public Property ToolTipPosition As Point = Point.Empty
        Public Property Interval As Integer = -1
        Public Property ImmediateToolTip As Boolean

        Friend Function GetDisplayText() As String
            If SuperTip IsNot Nothing AndAlso Not SuperTip.IsEmpty Then Return SuperTip.GetDisplayText()
            If Title <> "" AndAlso Text <> "" Then Return Title & Environment.NewLine & Text
            Return If(Text <> "", Text, Title)
        End Function
    End Class

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
    End Enum

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(control As Control, selectedObject As Object, info As ToolTipControlInfo, controlMousePosition As Point)
            Me.SelectedControl = control
            Me.SelectedObject = selectedObject
            Me.Info = info
            Me.ControlMousePosition = controlMousePosition
        End Sub

        Public ReadOnly Property SelectedControl As Control
        Public Property SelectedObject As Object
        Public Property Info As ToolTipControlInfo
        Public ReadOnly Property ControlMousePosition As Point
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' <summary>
    ''' Shows tooltips for the controls it serves: fixed texts given with SetToolTip/SetSuperTip, and, for a
    ''' control added with AddClientControl (e.g. a grid), the tooltip that the GetActiveObjectInfo handlers give
    ''' for the point under the mouse.
    ''' </summary>
    Public Class ToolTipController
        Inherits Component

        Private Shared _default As ToolTipController
        Private ReadOnly _tip As New ToolTip()
        Private ReadOnly _clients As New List(Of Control)
        Private _shownObject As Object
        Private _shownOn As Control

        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler
        Public Event BeforeShow As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Shared ReadOnly Property DefaultController As ToolTipController
            Get
                If _default Is Nothing Then _default = New ToolTipController()
                Return _default
            End Get
        End Property

        ''' <summary>
        ''' These settings and the two appearances below are only stored, and nothing in this stub
        ''' reads them, whereas DevExpress uses them to choose the tooltip's kind, shape, icon and
        ''' look.
        ''' </summary>
        Public Property ToolTipType As ToolTipType = ToolTipType.Default
        Public Property ShowBeak As Boolean
        Public Property Rounded As Boolean
        Public Property AllowHtmlText As Boolean
        Public Property KeepWhileHovered As Boolean
        Public Property CloseOnClick As DefaultBoolean = DefaultBoolean.Default
        Public Property IconType As ToolTipIconType = ToolTipIconType.None
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceTitle As New AppearanceObject

        Public Property Active As Boolean
            Get
                Return _tip.Active
            End Get
            Set(value As Boolean)
                _tip.Active = value
            End Set
        End Property

        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property

        Public Property ReshowDelay As Integer
            Get
                Return _tip.ReshowDelay
            End Get
            Set(value As Integer)
                _tip.ReshowDelay = value
            End Set
        End Property

        ''' <summary>Shows a fixed text when the pointer rests on the control (and on the parts inside it).</summary>
        Public Sub SetToolTip(control As Control, text As String)
            If control Is Nothing Then Return
            _tip.SetToolTip(control, text)
            For Each child As Control In control.Controls
                SetToolTip(child, text)
            Next
        End Sub

        Public Sub SetSuperTip(control As Control, superTip As SuperToolTip)
            SetToolTip(control, If(superTip Is Nothing, "", superTip.GetDisplayText()))
        End Sub

        ''' <summary>
        ''' The body is empty, so the title is thrown away, whereas DevExpress shows it as a heading
        ''' above the text set for the control.
        ''' </summary>
        Public Sub SetTitle(control As Control, title As String)
        End Sub

        Public Function GetToolTip(control As Control) As String
            If control Is Nothing Then Return ""
            Return _tip.GetToolTip(control)
        End Function

        ''' <summary>Serves a control: its GetActiveObjectInfo handlers give the tooltip under the pointer.</summary>
        Public Sub AddClientControl(control As Control)
            If control Is Nothing OrElse _clients.Contains(control) Then Return
            _clients.Add(control)
            Hook(control, control)
        End Sub

        Public Sub RemoveClientControl(control As Control)
            If control Is Nothing Then Return
            _clients.Remove(control)
            Unhook(control)
        End Sub

        Private ReadOnly _hooks As New Dictionary(Of Control, Tuple(Of MouseEventHandler, EventHandler, ControlEventHandler))

        Private Sub Hook(part As Control, client As Control)
            If _hooks.ContainsKey(part) Then Return
            Dim move As MouseEventHandler = Sub(s, e) OnClientMouseMove(client, part, e.Location)
            Dim leave As EventHandler = Sub(s, e) HideHint()
            Dim added As ControlEventHandler = Sub(s, e) Hook(e.Control, client)
            AddHandler part.MouseMove, move
            AddHandler part.MouseLeave, leave
            AddHandler part.ControlAdded, added
            _hooks(part) = Tuple.Create(move, leave, added)
            For Each child As Control In part.Controls
                Hook(child, client)
            Next
        End Sub

        Private Sub Unhook(part As Control)
            Dim h As Tuple(Of MouseEventHandler, EventHandler, ControlEventHandler) = Nothing
            If _hooks.TryGetValue(part, h) Then
                RemoveHandler part.MouseMove, h.Item1
                RemoveHandler part.MouseLeave, h.Item2
                RemoveHandler part.ControlAdded, h.Item3
                _hooks.Remove(part)
            End If
            For Each child As Control In part.Controls
                Unhook(child)
            Next
        End Sub

        Private Sub OnClientMouseMove(client As Control, part As Control, location As Point)
            Dim pt = location
            If part IsNot client Then pt = client.PointToClient(part.PointToScreen(location))
            Dim e As New ToolTipControllerGetActiveObjectInfoEventArgs(client, Nothing, Nothing, pt)
            RaiseEvent GetActiveObjectInfo(Me, e)
            If e.Info Is Nothing Then
                HideHint()
                Return
            End If
            If _shownOn Is part AndAlso Object.Equals(_shownObject, e.Info.Object) Then Return
            _shownObject = e.Info.Object
            _shownOn = part
            RaiseEvent BeforeShow(Me, EventArgs.Empty)
            Dim text = e.Info.GetDisplayText()
            ' The tip is always placed 12 pixels right of and 18 pixels below the pointer. The
            ' info's ToolTipPosition, Interval, ImmediateToolTip, IconType and ToolTipImage are
            ' not used, unlike DevExpress, which honours them.
            If text <> "" Then _tip.Show(text, part, location.X + 12, location.Y + 18)
        End Sub

        ''' <summary>Shows a text at a screen point until HideHint.</summary>
        Public Sub ShowHint(text As String, screenPoint As Point)
            Dim f = Form.ActiveForm
            ' When no form of the application is active, nothing is shown, whereas DevExpress
            ' shows the hint at the given screen point whichever form is active.
            If f Is Nothing Then Return
            Dim p = f.PointToClient(screenPoint)
            _tip.Show(text, f, p.X, p.Y)
            _shownOn = f
        End Sub

        Public Sub ShowHint(text As String)
            ShowHint(text, Control.MousePosition)
        End Sub

        Public Sub ShowHint(info As ToolTipControlInfo)
            If info IsNot Nothing Then ShowHint(info.GetDisplayText())
        End Sub

        Public Sub HideHint()
            If _shownOn IsNot Nothing Then
                Try
                    _tip.Hide(_shownOn)
                Catch ex As Exception
                End Try
            End If
            _shownOn = Nothing
            _shownObject = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each c In _clients.ToArray()
                    RemoveClientControl(c)
                Next
                _tip.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

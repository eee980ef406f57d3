' Stand-in for DevExpress.XtraBars.Alerter (DevExpress WinForms suite): AlertControl pops a small window with a
' caption, a text, an optional image and buttons near the screen's lower right corner; it closes itself after
' AutoFormDelay and raises AlertClick / ButtonClick.

Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>
    ''' Shows each alert as a plain fixed tool window built from WinForms labels, a picture box and
    ''' flat buttons, placed above the alerts still open at the lower right of the owner's screen;
    ''' clicking the caption, text or image raises AlertClick and clicking a button raises
    ''' ButtonClick, both through the AlertControl, which also drops the window from AlertFormList
    ''' once it closes.
    ''' </summary>
    Public Delegate Sub AlertClickEventHandler(sender As Object, e As AlertClickEventArgs)
    Public Delegate Sub AlertButtonClickEventHandler(sender As Object, e As AlertButtonClickEventArgs)

    ''' <summary>What an alert shows, and a Tag that comes back with its events.</summary>
    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption
            Me.Text = text
        End Sub

        Public Sub New(caption As String, text As String, image As Image)
            Me.New(caption, text)
            Me.Image = image
        End Sub

        Public Property Caption As String
        Public Property Text As String
        Public Property Image As Image
        Public Property Tag As Object
    End Class

    Public Class AlertButton
        Public Sub New()
        End Sub

        Public Sub New(image As Image)
            Me.Image = image
        End Sub

        Public Property Image As Image
        Public Property Hint As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Class AlertButtonCollection
        Inherits Collection(Of AlertButton)

        Public Sub AddRange(buttons As AlertButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class AlertClickEventArgs
        Inherits EventArgs

        Public Sub New(info As AlertInfo, form As AlertForm)
            Me.Info = info
            Me.AlertForm = form
        End Sub

        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As AlertForm
    End Class

    Public Class AlertButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(button As AlertButton, info As AlertInfo, form As AlertForm)
            Me.Button = button
            Me.Info = info
            Me.AlertForm = form
        End Sub

        Public ReadOnly Property Button As AlertButton
        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property AlertForm As AlertForm

        Public ReadOnly Property ButtonName As String
            Get
                Return If(Button Is Nothing, "", Button.Name)
            End Get
        End Property
    End Class

    ''' <summary>The small window of one alert.</summary>
    Public Class AlertForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly _timer As New Timer
        Private ReadOnly _control As AlertControl

        Friend Sub New(control As AlertControl, info As AlertInfo)
            _control = control
            Me.Info = info
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            ControlBox = True
            MinimizeBox = False
            MaximizeBox = False
            Text = If(info.Caption, "")
            ClientSize = New Size(320, 110)
            BackColor = SystemColors.Info

            Dim x = 8
            If info.Image IsNot Nothing Then
                Dim pic As New PictureBox With {.Image = info.Image, .SizeMode = PictureBoxSizeMode.Zoom, .Bounds = New Rectangle(8, 8, 48, 48)}
                AddHandler pic.Click, Sub() OnAlertClick()
                Controls.Add(pic)
                x = 64
            End If
            Dim captionLabel As New Label With {.Text = If(info.Caption, ""), .Font = New Font(Font, FontStyle.Bold),
                .Bounds = New Rectangle(x, 6, ClientSize.Width - x - 8, 20), .AutoEllipsis = True}
            control.AppearanceCaption.ApplyTo(captionLabel)
            Dim textLabel As New Label With {.Text = If(info.Text, ""), .Bounds = New Rectangle(x, 28, ClientSize.Width - x - 8, 50), .AutoEllipsis = True}
            control.AppearanceText.ApplyTo(textLabel)
            textLabel.Cursor = Cursors.Hand
            AddHandler captionLabel.Click, Sub() OnAlertClick()
            AddHandler textLabel.Click, Sub() OnAlertClick()
            Controls.Add(captionLabel)
            Controls.Add(textLabel)

            Dim bx = ClientSize.Width - 8
            Dim tip As New ToolTip
            For Each b In control.Buttons.Where(Function(z) z.Visible).Reverse()
                Dim btn As New Button With {.Image = b.Image, .Size = New Size(26, 24), .FlatStyle = FlatStyle.Flat}
                If b.Image Is Nothing Then btn.Text = If(b.Hint <> "", b.Hint, b.Name) : btn.AutoSize = True
                bx -= btn.Width + 4
                btn.Location = New Point(bx, ClientSize.Height - btn.Height - 6)
                If b.Hint <> "" Then tip.SetToolTip(btn, b.Hint)
                Dim button = b
                AddHandler btn.Click, Sub() _control.RaiseButtonClick(New AlertButtonClickEventArgs(button, Me.Info, Me))
                Controls.Add(btn)
            Next

            ' Delays under 500 ms are raised to 500 here, and the window appears and closes at
            ' once, without the show animation that DevExpress alerts use.
            _timer.Interval = Math.Max(500, control.AutoFormDelay)
            AddHandler _timer.Tick, Sub()
                                         _timer.Stop()
                                         Close()
                                     End Sub
        End Sub

        Public ReadOnly Property Info As AlertInfo

        Private Sub OnAlertClick()
            _control.RaiseAlertClick(New AlertClickEventArgs(Info, Me))
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            _timer.Start()
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            _timer.Stop()
            _control.FormClosed(Me)
            MyBase.OnFormClosed(e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Shows alerts: small windows that stack up from the lower right corner and close themselves.</summary>
    Public Class AlertControl
        Inherits Component

        Private ReadOnly _forms As New List(Of AlertForm)

        Public Event AlertClick As AlertClickEventHandler
        Public Event ButtonClick As AlertButtonClickEventHandler
        Public Event FormLoad As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>How long an alert stays, in milliseconds.</summary>
        Public Property AutoFormDelay As Integer = 7000
        Public ReadOnly Property Buttons As New AlertButtonCollection
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceText As New DevExpress.Utils.AppearanceObject

        Public ReadOnly Property AlertFormList As List(Of AlertForm)
            Get
                Return _forms
            End Get
        End Property

        Public Sub Show(owner As Form, info As AlertInfo)
            Dim f As New AlertForm(Me, info)
            Dim area = If(owner IsNot Nothing, Screen.FromControl(owner), Screen.PrimaryScreen).WorkingArea
            Dim offset = _forms.Sum(Function(x) x.Height + 6)
            f.Location = New Point(area.Right - f.Width - 8, area.Bottom - f.Height - 8 - offset)
            _forms.Add(f)
            ' FormLoad gets only EventArgs.Empty here and is raised before the window is shown,
            ' whereas DevExpress passes an AlertFormLoadEventArgs that names the alert form.
            RaiseEvent FormLoad(Me, EventArgs.Empty)
            f.Show()
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, New AlertInfo(caption, text))
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Show(owner, New AlertInfo(caption, text, image))
        End Sub

        Friend Sub FormClosed(f As AlertForm)
            _forms.Remove(f)
        End Sub

        Friend Sub RaiseAlertClick(e As AlertClickEventArgs)
            RaiseEvent AlertClick(Me, e)
        End Sub

        Friend Sub RaiseButtonClick(e As AlertButtonClickEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
    End Class
End Namespace

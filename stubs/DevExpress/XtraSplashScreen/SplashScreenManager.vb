' Stand-in for DevExpress.XtraSplashScreen (DevExpress WinForms suite): SplashScreenManager and the SplashScreen form
' it shows. Made with a parent form and a splash form type (as the designer does), it shows the splash at once and
' closes it ClosingDelay milliseconds after the parent form is shown.

Namespace DevExpress.XtraSplashScreen

    ''' <summary>The base of a program's splash form.</summary>
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
        End Sub
    End Class

    Public Class SplashScreenManager
        Inherits Component

        Private Shared _default As SplashScreenManager
        Private _form As Form
        Private ReadOnly _parent As Form
        Private ReadOnly _splashType As Type

        Public Sub New()
        End Sub

        ''' <summary>Shows the splash form of splashFormType now and closes it once parentForm has been shown.</summary>
        Public Sub New(parentForm As Form, splashFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _parent = parentForm
            _splashType = splashFormType
            _default = Me
            If splashFormType IsNot Nothing Then
                ShowSplash()
                If parentForm IsNot Nothing Then
                    AddHandler parentForm.Shown, Sub() CloseAfterDelay()
                    AddHandler parentForm.FormClosed, Sub() CloseSplash()
                End If
            End If
        End Sub

        ''' <summary>Milliseconds the splash stays after its parent form is shown.</summary>
        Public Property ClosingDelay As Integer

        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property

        Private Sub ShowSplash()
            If IsSplashFormVisible Then Return
            Try
                _form = CType(Activator.CreateInstance(_splashType), Form)
            Catch ex As Exception
                _form = Nothing
                Return
            End Try
            _form.Show()
            _form.Refresh()
        End Sub

        Private Sub CloseAfterDelay()
            If _form Is Nothing Then Return
            If ClosingDelay <= 0 Then
                CloseSplash()
                Return
            End If
            Dim t As New Timer With {.Interval = ClosingDelay}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   t.Dispose()
                                   CloseSplash()
                               End Sub
            t.Start()
        End Sub

        Private Sub CloseSplash()
            If _form IsNot Nothing AndAlso Not _form.IsDisposed Then _form.Close()
            _form = Nothing
        End Sub

        ''' <summary>Shows a splash form of the given type.</summary>
        Public Shared Sub ShowForm(splashFormType As Type)
            _default = New SplashScreenManager(Nothing, splashFormType, True, True)
        End Sub

        Public Shared Sub CloseForm()
            If _default IsNot Nothing Then _default.CloseSplash()
        End Sub
    End Class
End Namespace

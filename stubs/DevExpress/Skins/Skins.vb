' Stand-in for DevExpress.Skins (DevExpress WinForms suite): skin registration; the stand-in has no skins, so
' these calls are accepted and do nothing.

Namespace DevExpress.Skins

    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager()

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        Public Shared ReadOnly Property AllowFormSkins As Boolean
            Get
                Return _formSkins
            End Get
        End Property

        Private Shared _formSkins As Boolean

        Public Shared Sub EnableFormSkins()
            _formSkins = True
        End Sub

        Public Shared Sub DisableFormSkins()
            _formSkins = False
        End Sub

        Public Shared Sub EnableMdiFormSkins()
        End Sub

        Public Sub RegisterAssembly(asm As Reflection.Assembly)
        End Sub
    End Class
End Namespace

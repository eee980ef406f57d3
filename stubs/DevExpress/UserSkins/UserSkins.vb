' Stand-in for DevExpress.UserSkins (DevExpress WinForms suite): the bonus skins; registering them does
' nothing in the stand-in.

Namespace DevExpress.UserSkins

    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

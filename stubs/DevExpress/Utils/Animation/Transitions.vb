' Stand-in for DevExpress.Utils.Animation (DevExpress WinForms suite): the animated transitions a control may play when its content changes.

Namespace DevExpress.Utils.Animation

    ''' <summary>Base of the transition effects. The stand-in switches content at once, without animation.</summary>
    Public MustInherit Class BaseTransition
        ''' <summary>Length of the effect in milliseconds (kept; the stand-in does not animate).</summary>
        Public Property Duration As Integer = 500
    End Class

    ''' <summary>Pushes the old content out as the new content comes in.</summary>
    Public Class PushTransition
        Inherits BaseTransition
    End Class
End Namespace

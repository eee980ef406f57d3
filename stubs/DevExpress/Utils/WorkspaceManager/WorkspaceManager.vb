' Stand-in for DevExpress.Utils.WorkspaceManager (DevExpress WinForms suite): the component that saves and restores the layout of a form's controls.

Namespace DevExpress.Utils

    ''' <summary>Keeps the target form and the transition used when a workspace is applied. The program never
    ''' captures or applies a workspace, so nothing more is done.</summary>
    Public Class WorkspaceManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property TargetControl As Control

        Public Property TransitionType As Animation.BaseTransition
    End Class
End Namespace

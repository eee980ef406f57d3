' Stand-in for DevExpress.Utils.Behaviors (DevExpress WinForms suite): BehaviorManager, the component that holds the behaviors attached to controls.

Namespace DevExpress.Utils.Behaviors

    ''' <summary>Holds behaviors attached to controls. The program's forms attach none, so it only takes part in
    ''' the designer's initialisation.</summary>
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

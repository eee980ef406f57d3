' Stand-in for DevExpress.Utils.VisualEffects (DevExpress WinForms suite): AdornerUIManager, the component that draws adorners (badges, hints) over a form.

Namespace DevExpress.Utils.VisualEffects

    ''' <summary>Draws adorner elements over its Owner. The program's forms add no elements, so it keeps its
    ''' Owner and takes part in the designer's initialisation.</summary>
    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Owner As ContainerControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

' Stand-in for DevExpress.XtraLayout.Converter (DevExpress WinForms suite): LayoutConverter, a design-time component
' that turns plain layouts into layout controls; at run time it does nothing.

Namespace DevExpress.XtraLayout.Converter

    Public Class LayoutConverter
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class
End Namespace

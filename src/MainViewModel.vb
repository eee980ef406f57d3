' Declares an empty view model marked for DevExpress POCO view-model generation.
Imports DevExpress.Mvvm.DataAnnotations

<POCOViewModel>
Public Class MainViewModel
    Public Sub New()
    End Sub
End Class

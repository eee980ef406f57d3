''' <summary>
''' Subscribes to its base class's Load event with an empty handler that performs no work on load.
''' </summary>
Public Class CustomOrderManage

    Private Sub CustomOrderManage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

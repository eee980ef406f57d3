''' <summary>
''' Subscribes to its base class's Load event, but the handler is empty, so loading runs nothing
''' here.
''' </summary>
Public Class skuInfoDisplay
    Private Sub skuInfoDisplay_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

''' <summary>
''' Handles the base Load event and refreshBtn clicks, and exposes refreshPage taking a URL; all
''' three method bodies are empty.
''' </summary>
Public Class explorer

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click

    End Sub

    Private Sub explorer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub refreshPage(url As String)

    End Sub
End Class

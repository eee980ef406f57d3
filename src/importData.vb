''' <summary>
''' Public class declared here with nothing inside its body.
''' </summary>
Public Class importData

End Class

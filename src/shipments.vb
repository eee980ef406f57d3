''' <summary>
''' Declares shipments; the body contains no fields or methods.
''' </summary>
Public Class shipments

End Class

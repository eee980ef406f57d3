''' <summary>
''' Declares productLocation with no fields or methods in this body.
''' </summary>
Public Class productLocation

End Class

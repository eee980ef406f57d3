''' <summary>
''' Declares shelves with nothing declared inside its body.
''' </summary>
Public Class shelves

End Class

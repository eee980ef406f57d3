''' <summary>
''' An empty class: its body declares no fields, methods or events.
''' </summary>
Public Class cancelllationList

End Class

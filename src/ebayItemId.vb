''' <summary>
''' A public class declared here with no fields, methods or events.
''' </summary>
Public Class ebayItemId

End Class

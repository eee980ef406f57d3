''' <summary>
''' A public class that declares no fields, methods or events here.
''' </summary>
Public Class d

End Class

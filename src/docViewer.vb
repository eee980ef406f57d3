''' <summary>
''' Declares a public class that has no members of its own in this body.
''' </summary>
Public Class docViewer
End Class

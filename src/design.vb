''' <summary>
''' A public class with an empty body and no members declared here.
''' </summary>
Public Class design

End Class

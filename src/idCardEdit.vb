''' <summary>
''' A public class with no members declared in its body here.
''' </summary>
Public Class idCardEdit

End Class

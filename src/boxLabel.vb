''' <summary>
''' Declares public class boxLabel; this declaration defines no members or behavior.
''' </summary>
Public Class boxLabel

End Class

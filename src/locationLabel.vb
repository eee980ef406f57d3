''' <summary>
''' Declares public class locationLabel; this declaration defines no members or behavior.
''' </summary>
Public Class locationLabel

End Class

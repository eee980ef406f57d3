''' <summary>
''' A public class whose body here declares no members at all.
''' </summary>
Public Class finance

End Class

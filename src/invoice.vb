''' <summary>
''' Declares an empty public class whose only member is the implicit parameterless constructor.
''' </summary>
Public Class invoice

End Class

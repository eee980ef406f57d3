''' <summary>
''' Declares an empty public class; instances hold no state and define no behavior.
''' </summary>
Public Class dhlLabel

End Class

''' <summary>
''' An empty public class; its declaration here defines no members, state or logic.
''' </summary>
Public Class AddColorItemToProduct

End Class

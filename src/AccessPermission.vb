''' <summary>
''' An empty public class; its declaration here holds no fields, methods or behaviour.
''' </summary>
Public Class AccessPermission

End Class

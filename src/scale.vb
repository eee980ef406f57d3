''' <summary>
''' Declares scale; no members are defined within this body.
''' </summary>
Public Class scale

End Class

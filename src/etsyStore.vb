''' <summary>
''' Public class with an empty body; no members are declared here.
''' </summary>
Public Class etsyStore

End Class

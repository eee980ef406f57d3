''' <summary>
''' Declares outScanList with an empty body and no members of its own.
''' </summary>
Public Class outScanList

End Class

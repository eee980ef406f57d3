''' <summary>
''' Declares outBoundScan; this body adds no fields, methods or handlers.
''' </summary>
Public Class outBoundScan

End Class

''' <summary>
''' Declares waitForReport, with an empty body in this declaration.
''' </summary>
Public Class waitForReport

End Class

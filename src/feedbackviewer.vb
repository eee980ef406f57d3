''' <summary>
''' Declares the feedbackviewer class, which has no members here.
''' </summary>
Public Class feedbackviewer

End Class

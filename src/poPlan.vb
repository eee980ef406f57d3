''' <summary>
''' Declares poPlan; the body given here contains no members.
''' </summary>
Public Class poPlan

End Class

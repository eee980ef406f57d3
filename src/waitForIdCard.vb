''' <summary>
''' Declares waitForIdCard; its body here has no members.
''' </summary>
Public Class waitForIdCard

End Class

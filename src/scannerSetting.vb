''' <summary>
''' Declares scannerSetting, whose body here is left empty.
''' </summary>
Public Class scannerSetting

End Class

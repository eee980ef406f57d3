''' <summary>
''' Declares yepGift; nothing is defined inside this body.
''' </summary>
Public Class yepGift

End Class

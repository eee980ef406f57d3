''' <summary>
''' Declares packageDimension; its body here holds no members at all.
''' </summary>
Public Class packageDimension

End Class

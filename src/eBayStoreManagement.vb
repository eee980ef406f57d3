''' <summary>
''' Public class declared with an empty body; it has no members here.
''' </summary>
Public Class eBayStoreManagement

End Class

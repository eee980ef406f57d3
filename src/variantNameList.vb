''' <summary>
''' One variant name of an eBay listing and its values, as the server's variantNameValueList gives them,
''' e.g. {"name": "Color", "value": ["Black", "White"]}.
''' </summary>
Public Class variantNameList
    Public Property name As String
    Public Property value As String()
End Class

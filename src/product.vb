Imports Newtonsoft.Json.Linq

''' <summary>
''' Changes a product's fields on the server by its sku and tells the user the result. The fields are those
''' the product screens edit (enName, colorEN, size, model, weight, upc, retail_price, onsale_price,
''' dimension as "length,height,width"); applyToAll = 1 changes every sku of the same product.
''' </summary>
Public Class product

    Public Function reviseProduct(fields As Dictionary(Of String, String), sku As String) As Boolean
        Dim par As New Dictionary(Of String, String)(fields)
        par("action") = "reviseProduct"
        par("sku") = sku
        Dim req As New Request()
        Dim web As New Web()
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req.RequestData(par))
        If web.getResStatus() = False Then
            MsgBox(res, MsgBoxStyle.Critical)
            Return False
        End If
        Dim reply As JObject
        Try
            reply = JObject.Parse(res)
        Catch ex As Exception
            MsgBox("invalid Json String:" & vbCr & res, MsgBoxStyle.Critical)
            Return False
        End Try
        Dim result = reply("data")?("reviseProduct")
        If reply.Value(Of Boolean)("status") AndAlso result IsNot Nothing AndAlso result.Value(Of Boolean)("status") Then
            MsgBox(result("msg").ToString(), MsgBoxStyle.Information)
            Return True
        End If
        MsgBox(If(result IsNot Nothing, result("msg"), reply("msg")).ToString(), MsgBoxStyle.Critical)
        Return False
    End Function
End Class

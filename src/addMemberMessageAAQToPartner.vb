Imports Newtonsoft.Json.Linq

''' <summary>
''' A message from the shop to the buyers of one or more orders (eBay's AddMemberMessageAAQToPartner). The
''' server queues one message to each order's buyer; "@name" and "@addr" in the body become that buyer's
''' name and address. orderId is one id or a comma list; sku, when given, names the item asked about.
''' </summary>
Public Class addMemberMessageAAQToPartner
    Public Subject As String = ""
    Public Body As String = ""
    Public orderId As String = ""
    Public sku As String = ""

    ''' <summary>
    ''' Posts the message; answers a JObject {status, msg} (and the queued messages' ids as data), typed Object as
    ''' the callers read it late-bound (result.item("status") = True).
    ''' </summary>
    Public Function sendMessageTobuyer() As Object
        Dim par As New Dictionary(Of String, String)
        par.Add("action", "addMemberMessageAAQToPartner")
        par.Add("api", "AddMemberMessageAAQToPartner")
        par.Add("orderIds", orderId)
        par.Add("subject", Subject)
        par.Add("body", Body)
        par.Add("sku", sku)
        Dim req As New Request()
        Dim web As New Web()
        Dim res As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req.RequestData(par))
        If web.getResStatus() = False Then
            Return New JObject From {{"status", False}, {"msg", res}}
        End If
        Try
            Dim reply = JObject.Parse(res)
            Dim result = reply("data")?("addMemberMessageAAQToPartner")
            If reply.Value(Of Boolean)("status") AndAlso result IsNot Nothing Then Return CType(result, JObject)
            Return New JObject From {{"status", False}, {"msg", reply("msg")}}
        Catch ex As Exception
            Return New JObject From {{"status", False}, {"msg", "invalid Json String:" & vbCr & res}}
        End Try
    End Function
End Class

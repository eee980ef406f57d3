' Stand-in server: api.php actions of the program's own helpers (product, addMemberMessageAAQToPartner, NetHelper).
' Stores: products (one row a sku; goods_id ties the skus of one product together), orders (rows as getOrder
' answers them: userName, soldStoreId, buyerAddress{}, orderGoods[]), messages (the queue of messages to send,
' one row a message, in addMsgToQueue's fields).

Namespace StandInServer
    Partial Public Class Api

        ''' <summary>
        ''' product.reviseProduct: changes the sent fields of the sku's product row (colorEN is the column colorEn,
        ''' dimension "length,height,width" the three columns); applyToAll=1 changes every sku of the same goods_id.
        ''' </summary>
        <Action("reviseProduct")>
        Public Shared Function ReviseProduct(req As Incoming) As JObject
            Dim sku = req.Field("sku").Trim()
            If sku = "" Then Return Fail("sku is required!", "sku")
            Dim row = Store.Find("products", "sku", sku)
            If row Is Nothing Then Return Fail("sku " & sku & " not found!", "notFound")
            Dim changes As New JObject
            For Each c In Columns(req)
                Select Case c.Key
                    Case "sku", "applyToAll", "api"
                    Case "colorEN"
                        changes("colorEn") = c.Value
                    Case "dimension"
                        Dim parts = c.Value.Split(","c).Select(Function(p) p.Trim()).ToArray()
                        If parts.Length <> 3 OrElse Not parts.All(Function(p) IsNumeric(p)) Then Return Fail("dimension must be length,height,width!", "dimension")
                        changes("length") = parts(0)
                        changes("height") = parts(1)
                        changes("width") = parts(2)
                    Case Else
                        changes(c.Key) = c.Value
                End Select
            Next
            If Not changes.HasValues Then Return Fail("nothing to change!", "fields")
            changes("updatetime") = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            Dim goodsId = Store.Text(row("goods_id"))
            Dim count As Integer
            If req.Field("applyToAll") = "1" AndAlso goodsId <> "" Then
                count = Store.Update("products", "goods_id", goodsId, changes)
                Return Ok(count, count & " sku(s) of product " & goodsId & " updated!")
            End If
            count = Store.Update("products", "sku", sku, changes)
            Return Ok(count, sku & " updated!")
        End Function

        ''' <summary>
        ''' addMemberMessageAAQToPartner: queues the message to the buyer of each order of orderIds (a comma list) in
        ''' the messages store, "@name" and "@addr" in the body made that buyer's name and address; the item is the
        ''' order line of the sku, or the order's first line. Answers the queued messages' ids.
        ''' </summary>
        <Action("addMemberMessageAAQToPartner")>
        Public Shared Function AddMemberMessageAAQToPartner(req As Incoming) As JObject
            Dim ids = req.Field("orderIds").Split(","c).Select(Function(i) i.Trim()).Where(Function(i) i <> "").Distinct().ToList()
            If ids.Count = 0 Then Return Fail("order Id is required!", "orderIds")
            If req.Field("subject").Trim() = "" Then Return Fail("Message subject is required!", "subject")
            If req.Field("body").Trim() = "" Then Return Fail("Message body is required!", "body")
            Dim orders As New List(Of JObject)
            For Each id In ids
                Dim o = Store.Find("orders", "id", id)
                If o Is Nothing Then Return Fail("order Id:[" & id & "] not found!", "notFound")
                If Store.Text(o("userName")) = "" Then Return Fail("order Id:[" & id & "] has no buyer!", "buyer")
                orders.Add(o)
            Next
            Dim user = CurrentUser(req)
            Dim sku = req.Field("sku").Trim()
            Dim queued As New JArray
            For Each o In orders
                Dim addr = TryCast(o("buyerAddress"), JObject)
                Dim name = If(addr IsNot Nothing AndAlso Store.Text(addr("fullName")) <> "", Store.Text(addr("fullName")), Store.Text(o("userName")))
                Dim addrText = ""
                If addr IsNot Nothing Then
                    addrText = String.Join(", ", {Store.Text(addr("addressLine1")), Store.Text(addr("addressLine2")), Store.Text(addr("city")),
                                                  (Store.Text(addr("stateOrProvince")) & " " & Store.Text(addr("postalCode"))).Trim(), Store.Text(addr("countryCode"))}.Where(Function(p) p <> ""))
                End If
                Dim lines = If(TryCast(o("orderGoods"), JArray), New JArray()).OfType(Of JObject)().ToList()
                Dim line = If(sku = "", lines.FirstOrDefault(),
                              lines.FirstOrDefault(Function(l) String.Equals(Store.Text(l("sku")), sku, StringComparison.OrdinalIgnoreCase) OrElse
                                                               String.Equals(Store.Text(l("cleanSku")), sku, StringComparison.OrdinalIgnoreCase)))
                Dim msg As New JObject From {
                    {"api", "AddMemberMessageAAQToPartner"},
                    {"itemID", If(line Is Nothing, "", Store.Text(line("legacyItemId")))},
                    {"orderIds", Store.Text(o("id"))},
                    {"subject", req.Field("subject")},
                    {"body", req.Field("body").Replace("@name", name).Replace("@addr", addrText)},
                    {"parentMessageID", ""},
                    {"storeId", Store.Text(o("soldStoreId"))},
                    {"recipientID", Store.Text(o("userName"))},
                    {"attachments", ""},
                    {"sku", sku},
                    {"operator", If(user Is Nothing, "", Store.Text(user("uId")))},
                    {"createTime", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")},
                    {"isSent", 0}}
                queued.Add(Store.Add("messages", msg))
            Next
            Return Ok(queued, queued.Count & " message(s) queued")
        End Function

        ''' <summary>
        ''' uploadWalmartPicture (NetHelper's multipart post): keeps the file of the form field "file" under files/
        ''' &lt;folder&gt;/ with a name of its own and answers its path, which the program puts after the server's URL.
        ''' </summary>
        <Action("uploadWalmartPicture")>
        Public Shared Function UploadWalmartPicture(req As Incoming) As JObject
            Dim bytes As Byte() = Nothing
            If Not req.Files.TryGetValue("file", bytes) OrElse bytes.Length = 0 Then Return Fail("no file uploaded!", "file")
            Dim folder = If(req.Field("folder").Trim() = "", "walmart", req.Field("folder").Trim())
            Dim name = Path.GetFileName(req.FileNames("file").Replace("\"c, "/"c))
            Return Ok(Store.SaveFile(folder, DateTime.Now.ToString("yyyyMMddHHmmssfff") & "_" & name, bytes))
        End Function
    End Class
End Namespace

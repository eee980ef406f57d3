' Stand-in server: the api.php actions the main window (Index) posts: the platform message centre (messages), the
' text message inbox (txtMessages, txtMsgAttachments), the sold-out notices (soldOutNotices with the products and
' the listings of the sku), the order downloads (sysncEbay, syncAllStores, getIomuOrderBysn: the marketplace's
' orders are the eBay stand-in's ebayOrders table; a download adds the store's orders that are not in orders yet),
' the TikTok listing of an eBay item (tiktokProducts), the EXP labels (expLabels, shipments) and the connection test.

Namespace StandInServer
    Partial Public Class Api

        Private Shared Function IndexTime() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function IndexUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        ''' <summary>The first of the row's columns that holds a value ("" when none does).</summary>
        Private Shared Function IndexPick(row As JObject, ParamArray names As String()) As String
            For Each n In names
                Dim v = Store.Text(row(n))
                If v <> "" Then Return v
            Next
            Return ""
        End Function

        Private Shared Function IndexHas(text As String, part As String) As Boolean
            Return part = "" OrElse text.IndexOf(part, StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Private Shared Function IndexCsv(text As String) As List(Of String)
            Return text.Split(","c).Select(Function(v) v.Trim()).Where(Function(v) v <> "").ToList()
        End Function

        Private Shared Function IndexDate(text As String) As Date
            Dim d As Date
            Return If(Date.TryParse(text, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d), d, Date.MinValue)
        End Function

#Region "platform messages"

        ''' <summary>
        ''' A messages row as the message centre lists it. A row with isSent is one the shop sends (addMsgToQueue's
        ''' row: subject, body, recipientID, orderIds, itemID, createTime, operator): its sender is the store's seller
        ''' id and it counts as read and replied; any other row is a member's message in eBay's own names (MessageID,
        ''' SenderID, Subject, Body, CreationDate...). buyer is the member the message is with.
        ''' </summary>
        Private Shared Function IndexPlatformMessage(r As JObject) As JObject
            Dim queued = r.Property("isSent") IsNot Nothing
            Dim storeId = IndexPick(r, "storeId")
            Dim shop = If(storeId = "", Nothing, Store.Find("stores", "id", storeId))
            Dim seller = If(shop Is Nothing, "", Store.Text(shop("userId")))
            Dim itemId = IndexPick(r, "ItemID", "itemID")
            Dim item = If(itemId = "", Nothing, Store.Find("ebayItems", "ItemID", itemId))
            Dim sender = IndexPick(r, "SenderID")
            If sender = "" AndAlso queued Then sender = seller
            Dim buyer = If(queued, IndexPick(r, "recipientID", "RecipientUserID"), sender)
            Dim attachments = IndexPick(r, "attachmentQty")
            Dim attachmentQty = If(attachments <> "", CInt(Val(attachments)), IndexCsv(IndexPick(r, "attachments")).Count)
            Dim replied = CInt(Val(If(IndexPick(r, "replied") = "", If(queued, "1", "0"), IndexPick(r, "replied"))))
            Dim id = IndexPick(r, "id")
            Return New JObject From {
                {"id", CLng(Val(id))},
                {"MessageID", If(IndexPick(r, "MessageID", "messageId") = "", id, IndexPick(r, "MessageID", "messageId"))},
                {"SenderID", sender},
                {"buyer", buyer},
                {"Subject", IndexPick(r, "Subject", "subject")},
                {"Body", IndexPick(r, "Body", "body")},
                {"CreationDate", IndexPick(r, "CreationDate", "createTime")},
                {"Title", If(IndexPick(r, "Title") <> "", IndexPick(r, "Title"), If(item Is Nothing, "", Store.Text(item("Title"))))},
                {"ItemID", itemId},
                {"MessageStatus", If(replied = 1, "Answered", "Unanswered")},
                {"MessageType", IndexPick(r, "MessageType", "api")},
                {"Seller", seller},
                {"attachmentQty", attachmentQty},
                {"flag", CInt(Val(IndexPick(r, "flag")))},
                {"isRead", CInt(Val(If(IndexPick(r, "isRead") = "", If(queued, "1", "0"), IndexPick(r, "isRead"))))},
                {"replied", replied},
                {"storeId", storeId},
                {"platform", If(IndexPick(r, "platform") <> "", IndexPick(r, "platform"), If(shop Is Nothing, "", Store.Text(shop("channel"))))},
                {"relateOrder", IndexPick(r, "relateOrder", "orderIds")},
                {"inbound", If(IndexPick(r, "inbound") <> "", IndexPick(r, "inbound"), If(queued, "1", "0"))}}
        End Function

        Private Shared Function IndexNewestFirst(rows As IEnumerable(Of JObject)) As List(Of JObject)
            Return rows.OrderByDescending(Function(m) IndexDate(Store.Text(m("CreationDate")))).ThenByDescending(Function(m) CLng(m("id"))).ToList()
        End Function

        ''' <summary>
        ''' The message centre's search: the messages matching the filters sent (isRead/isReplied 0 for unread or
        ''' unreplied ones, the related order, the message id, the member, words of the body and of the item title or
        ''' subject, inbound and flag unless -1, the store), newest first, one page of pagesize of them. A page past
        ''' the last one is the last one.
        ''' </summary>
        <Action("getPlateFormMessage")>
        Public Shared Function GetPlateFormMessage(req As Incoming) As JObject
            Dim found = IndexNewestFirst(Store.Table("messages").OfType(Of JObject)().Select(AddressOf IndexPlatformMessage).Where(
                Function(m)
                    If req.Field("isRead") <> "" AndAlso Store.Text(m("isRead")) <> req.Field("isRead") Then Return False
                    If req.Field("isReplied") <> "" AndAlso Store.Text(m("replied")) <> req.Field("isReplied") Then Return False
                    If req.Field("oId").Trim() <> "" AndAlso Not IndexCsv(Store.Text(m("relateOrder"))).Contains(req.Field("oId").Trim()) Then Return False
                    Dim msgId = req.Field("msgId").Trim()
                    If msgId <> "" AndAlso Store.Text(m("id")) <> msgId AndAlso Store.Text(m("MessageID")) <> msgId Then Return False
                    Dim member = req.Field("buyerUserName").Trim()
                    If Not (IndexHas(Store.Text(m("buyer")), member) OrElse IndexHas(Store.Text(m("SenderID")), member)) Then Return False
                    If Not IndexHas(Store.Text(m("Body")), req.Field("body").Trim()) Then Return False
                    Dim title = req.Field("title").Trim()
                    If Not (IndexHas(Store.Text(m("Title")), title) OrElse IndexHas(Store.Text(m("Subject")), title)) Then Return False
                    Dim inbound = req.Field("inbound").Trim()
                    If inbound <> "" AndAlso inbound <> "-1" AndAlso Store.Text(m("inbound")) <> inbound Then Return False
                    Dim flag = req.Field("flag").Trim()
                    If flag <> "" AndAlso flag <> "-1" AndAlso Store.Text(m("flag")) <> flag Then Return False
                    If req.Field("storeId") <> "" AndAlso Store.Text(m("storeId")) <> req.Field("storeId") Then Return False
                    Return True
                End Function))
            Dim size = CInt(Val(req.Field("pagesize")))
            If size <= 0 Then size = 20
            Dim pageCount = Math.Max(1, CInt(Math.Ceiling(found.Count / size)))
            Dim page = CLng(Math.Max(1, Val(req.Field("page"))))
            If page > pageCount Then page = pageCount
            Dim rows = found.Skip(CInt((page - 1) * size)).Take(size)
            Return Ok(New JObject From {
                {"page", New JObject From {{"pagecount", pageCount}, {"page", page}, {"page_Size", size}, {"MsgCount", found.Count}}},
                {"data", New JArray(rows)}})
        End Function

        ''' <summary>The members' messages (all but the ones the shop sends), newest first.</summary>
        <Action("getMemberMessages")>
        Public Shared Function GetMemberMessages(req As Incoming) As JObject
            Dim rows = Store.Table("messages").OfType(Of JObject)().Where(Function(r) r.Property("isSent") Is Nothing).Select(AddressOf IndexPlatformMessage)
            Dim list = IndexNewestFirst(rows)
            Return Ok(New JArray(list), list.Count & " messages")
        End Function

        ''' <summary>Flags the message msgId (the row's id), or takes its flag off when it has one.</summary>
        <Action("flagMsg")>
        Public Shared Function FlagMsg(req As Incoming) As JObject
            Dim row = Store.Find("messages", "id", req.Field("msgId"))
            If req.Field("msgId") = "" OrElse row Is Nothing Then Return Fail("message not found!", "notFound")
            Dim flagged = Store.Text(row("flag")) = "1"
            row("flag") = If(flagged, 0, 1)
            Store.Save("messages")
            Return Ok(row("flag"), If(flagged, "Flag removed!", "Message flagged!"))
        End Function

#End Region

#Region "text messages"

        Private Shared Function IndexDigits(text As String) As String
            Return New String(text.Where(Function(c) Char.IsDigit(c)).ToArray())
        End Function

        ''' <summary>
        ''' The text messages by related order, message id, a word of the text and a phone number (the sender's or the
        ''' receiver's); type 1 the sent ones (OUTBOX), 2 the received ones (INBOX), anything else all. Newest first.
        ''' </summary>
        <Action("getTxtMessage")>
        Public Shared Function GetTxtMessage(req As Incoming) As JObject
            Dim phone = IndexDigits(req.Field("phoneNumber"))
            Dim type = req.Field("type").Trim()
            Dim found = Store.Table("txtMessages").OfType(Of JObject)().Where(
                Function(r)
                    If req.Field("oId").Trim() <> "" AndAlso Store.Text(r("relatedOID")) <> req.Field("oId").Trim() Then Return False
                    If req.Field("msgId") <> "" AndAlso Store.Text(r("id")) <> req.Field("msgId") Then Return False
                    If Not IndexHas(Store.Text(r("content")), req.Field("keyWord")) Then Return False
                    If phone <> "" AndAlso Not (IndexDigits(Store.Text(r("fromPhoneNum"))).Contains(phone) OrElse IndexDigits(Store.Text(r("toPhoneNum"))).Contains(phone)) Then Return False
                    If (type = "1" OrElse type = "2") AndAlso Store.Text(r("type")) <> type Then Return False
                    Return True
                End Function).
                OrderByDescending(Function(r) IndexDate(IndexPick(r, "creationTime", "time"))).ThenByDescending(Function(r) Val(Store.Text(r("id"))))
            Dim rows As New JArray
            For Each r In found
                rows.Add(New JObject From {
                    {"id", CLng(Val(Store.Text(r("id"))))},
                    {"fromPhoneNum", Store.Text(r("fromPhoneNum"))},
                    {"toPhoneNum", Store.Text(r("toPhoneNum"))},
                    {"content", Store.Text(r("content"))},
                    {"relatedOID", Store.Text(r("relatedOID"))},
                    {"time", IndexPick(r, "creationTime", "time")},
                    {"attachmentCount", CInt(Val(Store.Text(r("attachmentCount"))))},
                    {"type", Store.Text(r("type"))},
                    {"storeId", Store.Text(r("storeId"))}})
            Next
            Return Ok(rows, rows.Count & " messages")
        End Function

        ''' <summary>The attachments (txtMsgAttachments: msgId, url, type) of the messages msgId (a comma list), of the type sent.</summary>
        <Action("getTxtMsgAttachments")>
        Public Shared Function GetTxtMsgAttachments(req As Incoming) As JObject
            If IndexCsv(req.Field("msgId")).Count = 0 Then Return Fail("message id is required!", "msgId")
            Dim type = req.Field("type").Trim()
            Dim rows = Store.Rows("txtMsgAttachments", "msgId", req.Field("msgId")).
                Where(Function(a) type = "" OrElse String.Equals(Store.Text(a("type")), type, StringComparison.OrdinalIgnoreCase)).
                Select(Function(a) New JObject From {{"msgId", Store.Text(a("msgId"))}, {"url", Store.Text(a("url"))}, {"type", Store.Text(a("type"))}})
            Return Ok(New JArray(rows))
        End Function

#End Region

#Region "sold-out notices and listings"

        ''' <summary>The listings of a sku: its eBay items (ebayItems) and its TikTok products (tiktokProducts).</summary>
        Private Shared Function IndexListings(sku As String) As List(Of JObject)
            Dim links As New List(Of JObject)
            For Each item In Store.Rows("ebayItems", "SKU", sku)
                links.Add(New JObject From {
                    {"platform", "ebay"}, {"seller", Store.Text(item.SelectToken("Seller.UserID"))}, {"itemId", Store.Text(item("ItemID"))},
                    {"title", Store.Text(item("Title"))}, {"quantity", Store.Text(item("QuantityAvailable"))},
                    {"url", Store.Text(item.SelectToken("ListingDetails.ViewItemURL"))}})
            Next
            For Each p In Store.Table("tiktokProducts").OfType(Of JObject)()
                If Not If(TryCast(p("skus"), JArray), New JArray).Any(Function(s) String.Equals(Store.Text(s("sku")), sku, StringComparison.OrdinalIgnoreCase)) Then Continue For
                links.Add(New JObject From {
                    {"platform", "tiktok"}, {"seller", ""}, {"itemId", Store.Text(p("id"))}, {"title", Store.Text(p("title"))},
                    {"quantity", ""}, {"url", ""}})
            Next
            Return links
        End Function

        ''' <summary>
        ''' The sold-out notices (soldOutNotices: sku, actionTime, operator, note, isRemoveListingInventory 1 awaiting
        ''' the listings' removal, 2 removed) with their sku's product (products) and stock, by sku, by an item id
        ''' among the sku's listings and by a word of the product's name or its listings' titles. Newest first.
        ''' </summary>
        <Action("getSoldOutList")>
        Public Shared Function GetSoldOutList(req As Incoming) As JObject
            Dim removed = req.Field("isRemoveListingInventory").Trim()
            Dim itemId = req.Field("itemId").Trim()
            Dim title = req.Field("title").Trim()
            Dim rows As New List(Of JObject)
            For Each n In Store.Table("soldOutNotices").OfType(Of JObject)()
                Dim sku = Store.Text(n("sku"))
                If Not IndexHas(sku, req.Field("sku").Trim()) Then Continue For
                If removed <> "" AndAlso Store.Text(n("isRemoveListingInventory")) <> removed Then Continue For
                Dim product = If(Store.Find("products", "sku", sku), New JObject)
                Dim links = IndexListings(sku)
                If itemId <> "" AndAlso Not links.Any(Function(l) Store.Text(l("itemId")) = itemId) Then Continue For
                Dim name = IndexPick(product, "enName", "ProductEnName")
                If title <> "" AndAlso Not (IndexHas(name, title) OrElse links.Any(Function(l) IndexHas(Store.Text(l("title")), title))) Then Continue For
                rows.Add(New JObject From {
                    {"id", Store.Text(n("id"))}, {"sku", sku}, {"actionTime", Store.Text(n("actionTime"))}, {"enName", name},
                    {"colorEN", IndexPick(product, "colorEN", "colorEn", "ColorEnName")}, {"size", IndexPick(product, "size")},
                    {"model", IndexPick(product, "model")}, {"operator", Store.Text(n("operator"))},
                    {"imgPath", If(IndexPick(n, "imgPath") <> "", IndexPick(n, "imgPath"), IndexPick(product, "imgPath", "image"))},
                    {"inventoryQty", IndexPick(product, "inventoryQty", "quantity")}, {"occupied", IndexPick(product, "occupied")},
                    {"note", Store.Text(n("note"))}, {"isRemoveListingInventory", Store.Text(n("isRemoveListingInventory"))}})
            Next
            Return Ok(New JArray(rows.OrderByDescending(Function(r) IndexDate(Store.Text(r("actionTime"))))))
        End Function

        ''' <summary>Where the sku is listed: platform, seller, item id, title, quantity and the listing's link.</summary>
        <Action("findPlatFormLink")>
        Public Shared Function FindPlatFormLink(req As Incoming) As JObject
            Dim sku = req.Field("sku").Trim()
            If sku = "" Then Return Fail("sku is required!", "sku")
            Return Ok(New JArray(IndexListings(sku)))
        End Function

        ''' <summary>
        ''' Lists the eBay item ebayItemId on TikTok: a tiktokProducts row with the item's title, price, pictures and
        ''' its sku. Answers the product's id and how many skus it has.
        ''' </summary>
        <Action("listTiktokProduct")>
        Public Shared Function ListTiktokProduct(req As Incoming) As JObject
            Dim itemId = req.Field("ebayItemId").Trim()
            If itemId = "" Then Return Fail("eBay item id is required!", "ebayItemId")
            Dim item = Store.Find("ebayItems", "ItemID", itemId)
            If item Is Nothing Then Return Fail("eBay item " & itemId & " not found!", "notFound")
            Dim listed = Store.Find("tiktokProducts", "ebayItemId", itemId)
            If listed IsNot Nothing Then Return Fail("eBay item " & itemId & " is listed already: product id " & Store.Text(listed("id")), "exists")
            Dim sku = Store.Text(item("SKU")).Trim()
            If sku = "" Then Return Fail("eBay item " & itemId & " has no sku!", "sku")
            Dim price = IndexPick(item, "StartPrice")
            If item.SelectToken("StartPrice.Value") IsNot Nothing Then price = Store.Text(item.SelectToken("StartPrice.Value"))
            Dim skus As New JArray(New JObject From {{"sku", sku}, {"price", price}, {"quantity", Store.Text(item("QuantityAvailable"))}})
            Dim pictures = If(TryCast(item.SelectToken("PictureDetails.PictureURL"), JArray), New JArray)
            Dim id = Store.Add("tiktokProducts", New JObject From {
                {"ebayItemId", itemId}, {"title", Store.Text(item("Title"))}, {"price", price}, {"images", pictures.DeepClone()},
                {"skus", skus}, {"status", "listed"}, {"operator", IndexUser(req)}, {"createTime", IndexTime()}})
            Return Ok(New JObject From {{"productId", id}, {"skuCt", skus.Count}}, "product listed!")
        End Function

#End Region

#Region "order downloads"

        ''' <summary>A store whose orders are downloaded: an eBay store (channel ebay) with its seller id (userId).</summary>
        Private Shared Function IndexMarketStore(storeId As String, ByRef err As JObject) As JObject
            Dim shop = If(storeId.Trim() = "", Nothing, Store.Find("stores", "id", storeId.Trim()))
            If shop Is Nothing Then err = Fail("store " & storeId & " not found!", "storeId") : Return Nothing
            If Not String.Equals(Store.Text(shop("channel")), "ebay", StringComparison.OrdinalIgnoreCase) OrElse Store.Text(shop("userId")) = "" Then
                err = Fail("store " & Store.Text(shop("storeName")) & " has no eBay seller account!", "storeId") : Return Nothing
            End If
            Return shop
        End Function

        ''' <summary>The marketplace's orders of the store's seller (ebayOrders).</summary>
        Private Shared Function IndexMarketOrders(shop As JObject) As List(Of JObject)
            Dim seller = Store.Text(shop("userId"))
            Return Store.Table("ebayOrders").OfType(Of JObject)().
                Where(Function(o) String.Equals(Store.Text(o("SellerUserID")), seller, StringComparison.OrdinalIgnoreCase)).ToList()
        End Function

        Private Shared Function IndexDownloaded(shop As JObject, orderSn As String) As JObject
            Return Store.Rows("orders", "orderSn", orderSn).FirstOrDefault(Function(o) Store.Text(o("soldStoreId")) = Store.Text(shop("id")))
        End Function

        Private Shared Function IndexLocalTime(value As JToken) As String
            If value Is Nothing OrElse value.Type = JTokenType.Null OrElse Store.Text(value) = "" Then Return ""
            Dim t As Date
            If value.Type = JTokenType.Date Then
                t = value.ToObject(Of Date)()
            ElseIf Not Date.TryParse(Store.Text(value), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AdjustToUniversal Or Globalization.DateTimeStyles.AssumeUniversal, t) Then
                Return Store.Text(value)
            End If
            If t.Year <= 1 Then Return ""
            Return t.ToLocalTime().ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        ''' <summary>Adds the marketplace order to orders as an order of the shop, in the order's own shape; answers its id.</summary>
        Private Shared Function IndexAddOrder(shop As JObject, mo As JObject, req As Incoming) As Long
            Dim addr = If(TryCast(mo("ShippingAddress"), JObject), New JObject)
            Dim lines = If(TryCast(mo("TransactionArray"), JArray), New JArray).OfType(Of JObject)().ToList()
            Dim email = lines.Select(Function(t) Store.Text(t.SelectToken("Buyer.Email"))).FirstOrDefault(Function(e) e <> "")
            Dim goods As New JArray
            Dim total As Double = 0
            For Each t In lines
                Dim itemId = Store.Text(t.SelectToken("Item.ItemID"))
                Dim listing = If(itemId = "", Nothing, Store.Find("ebayItems", "ItemID", itemId))
                Dim sku = Store.Text(t.SelectToken("Item.SKU"))
                If sku = "" AndAlso listing IsNot Nothing Then sku = Store.Text(listing("SKU"))
                Dim qty = Math.Max(1, CInt(Val(Store.Text(t("QuantityPurchased")))))
                Dim price As Double = 0
                If listing IsNot Nothing Then price = Val(Store.Text(listing.SelectToken("SellingStatus.CurrentPrice.Value")))
                If price = 0 AndAlso listing IsNot Nothing Then price = Val(Store.Text(listing.SelectToken("StartPrice.Value")))
                total += price * qty
                Dim pictures = If(listing Is Nothing, Nothing, TryCast(listing.SelectToken("PictureDetails.PictureURL"), JArray))
                goods.Add(New JObject From {
                    {"sku", sku}, {"cleanSku", sku}, {"legacyItemId", itemId},
                    {"title", If(Store.Text(t.SelectToken("Item.Title")) <> "", Store.Text(t.SelectToken("Item.Title")), If(listing Is Nothing, "", Store.Text(listing("Title"))))},
                    {"orderQuantity", qty}, {"price", price}, {"total", Math.Round(price * qty, 2)}, {"transactionId", Store.Text(t("TransactionID"))},
                    {"lineItemId", If(Store.Text(t("TransactionID")) <> "", Store.Text(t("TransactionID")), Store.Text(mo("OrderID")) & "-" & (goods.Count + 1))},
                    {"imageUrl", If(pictures IsNot Nothing AndAlso pictures.Count > 0, Store.Text(pictures(0)), "")},
                    {"itemWebUrl", If(listing Is Nothing, "", Store.Text(listing.SelectToken("ListingDetails.ViewItemURL")))}})
            Next
            Dim shipped = IndexLocalTime(mo("ShippedTime")) <> ""
            Dim paid = IndexLocalTime(mo("PaidTime")) <> ""
            Dim statusId = If(shipped, "2", If(paid, "1", "4"))
            Dim statusName = If(shipped, "Shipped", If(paid, "Pending & Awaiting shipment", "Awaiting payment"))
            Dim orderSn = Store.Text(mo("OrderID"))
            Dim row As New JObject From {
                {"orderSn", orderSn}, {"orderSnString", orderSn}, {"platform", Store.Text(shop("channel"))},
                {"soldStoreId", Store.Text(shop("id"))}, {"storeName", Store.Text(shop("storeName"))},
                {"userName", Store.Text(mo("BuyerUserID"))},
                {"buyerAddress", New JObject From {
                    {"fullName", Store.Text(addr("Name"))}, {"addressLine1", IndexPick(addr, "Street1", "Street")}, {"addressLine2", Store.Text(addr("Street2"))},
                    {"city", Store.Text(addr("CityName"))}, {"stateOrProvince", Store.Text(addr("StateOrProvince"))}, {"postalCode", Store.Text(addr("PostalCode"))},
                    {"countryCode", Store.Text(addr("Country"))}, {"phoneNumber", Store.Text(addr("Phone"))}, {"email", If(email, "")}, {"addressType", "1"}}},
                {"orderGoods", goods},
                {"orderStatusId", statusId}, {"orderStatusName", statusName},
                {"creationDate", IndexLocalTime(mo("CreatedTime"))}, {"paymentDate", IndexLocalTime(mo("PaidTime"))},
                {"salesRecordReference", Store.Text(mo.SelectToken("ShippingDetails.SellingManagerSalesRecordNumber"))},
                {"shippingServiceCode", ""}, {"deliveryCost", "0"}, {"totalAmount", Math.Round(total, 2).ToString(Globalization.CultureInfo.InvariantCulture)}, {"tax", "0"},
                {"expedite", "0"}, {"onHold", "0"}, {"cashConfirmed", "0"},
                {"downloadTime", IndexTime()}, {"downloadBy", IndexUser(req)}}
            Dim id = Store.Add("orders", row)
            row("mainOrderId") = id.ToString()
            row("orderString") = id.ToString()
            Store.Save("orders")
            Return id
        End Function

        ''' <summary>
        ''' Downloads the store's marketplace orders that are not in orders yet: filterType orderSn the ones whose
        ''' order id is in orderSns, orderfulfillmentstatus the ones not shipped yet, otherwise (creationdate) all.
        ''' Answers {storeId, added: [order ids], existing: [order sns], notFound: [order sns]}.
        ''' </summary>
        Private Shared Function IndexDownload(shop As JObject, filterType As String, orderSns As List(Of String), req As Incoming) As JObject
            Dim market = IndexMarketOrders(shop)
            Dim wanted As IEnumerable(Of JObject)
            Dim notFound As New JArray
            If String.Equals(filterType, "orderSn", StringComparison.OrdinalIgnoreCase) Then
                Dim picked As New List(Of JObject)
                For Each sn In orderSns.Distinct()
                    Dim mo = market.FirstOrDefault(Function(o) String.Equals(Store.Text(o("OrderID")), sn, StringComparison.OrdinalIgnoreCase) OrElse
                                                               String.Equals(Store.Text(o("ExtendedOrderID")), sn, StringComparison.OrdinalIgnoreCase))
                    If mo Is Nothing Then notFound.Add(sn) Else picked.Add(mo)
                Next
                wanted = picked
            ElseIf String.Equals(filterType, "orderfulfillmentstatus", StringComparison.OrdinalIgnoreCase) Then
                wanted = market.Where(Function(o) IndexLocalTime(o("ShippedTime")) = "")
            Else
                wanted = market
            End If
            Dim added As New JArray, existing As New JArray
            For Each mo In wanted.OrderBy(Function(o) IndexLocalTime(o("CreatedTime")))
                If IndexDownloaded(shop, Store.Text(mo("OrderID"))) IsNot Nothing Then
                    existing.Add(Store.Text(mo("OrderID")))
                Else
                    added.Add(IndexAddOrder(shop, mo, req))
                End If
            Next
            Return New JObject From {{"storeId", Store.Text(shop("id"))}, {"storeName", Store.Text(shop("storeName"))}, {"added", added}, {"existing", existing}, {"notFound", notFound}}
        End Function

        Private Shared Function IndexDownloadMsg(result As JObject) As String
            Dim msg = Store.Text(result("storeName")) & ": " & CType(result("added"), JArray).Count & " new order(s)"
            If CType(result("existing"), JArray).Count > 0 Then msg &= ", " & CType(result("existing"), JArray).Count & " downloaded before"
            If CType(result("notFound"), JArray).Count > 0 Then msg &= ", not found: " & String.Join(",", CType(result("notFound"), JArray).Select(Function(s) s.ToString()))
            Return msg
        End Function

        ''' <summary>
        ''' Downloads the orders of the eBay store ebayStoreId: by creation date (all of its orders not downloaded yet),
        ''' by fulfilment status (the unshipped ones), or the orders maketOrderId (a comma list) with filterType orderSn.
        ''' </summary>
        <Action("sysncEbay")>
        Public Shared Function SysncEbay(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim shop = IndexMarketStore(req.Field("ebayStoreId"), err)
            If shop Is Nothing Then Return err
            Dim sns = IndexCsv(req.Field("maketOrderId"))
            If String.Equals(req.Field("filterType"), "orderSn", StringComparison.OrdinalIgnoreCase) AndAlso sns.Count = 0 Then Return Fail("MarketOrderId can not be empty!", "maketOrderId")
            Dim result = IndexDownload(shop, req.Field("filterType"), sns, req)
            If sns.Count > 0 AndAlso CType(result("notFound"), JArray).Count = sns.Distinct().Count() Then Return Fail(IndexDownloadMsg(result), "notFound")
            Return Ok(result, IndexDownloadMsg(result))
        End Function

        ''' <summary>Downloads the orders of every eBay store as sysncEbay does one store's.</summary>
        <Action("syncAllStores")>
        Public Shared Function SyncAllStores(req As Incoming) As JObject
            Dim results As New JArray
            For Each shop In Store.Table("stores").OfType(Of JObject)().ToList()
                Dim err As JObject = Nothing
                If IndexMarketStore(Store.Text(shop("id")), err) Is Nothing Then Continue For
                results.Add(IndexDownload(shop, req.Field("filterType"), New List(Of String), req))
            Next
            If results.Count = 0 Then Return Fail("There is no eBay store to sync!", "stores")
            Return Ok(results, String.Join("; ", results.Select(Function(r) IndexDownloadMsg(CType(r, JObject)))))
        End Function

        ''' <summary>Downloads one order of the store by its order sn.</summary>
        <Action("getIomuOrderBysn")>
        Public Shared Function GetIomuOrderBysn(req As Incoming) As JObject
            Dim sn = req.Field("orderSn").Trim()
            If sn = "" Then Return Fail("order sn is required!", "orderSn")
            Dim err As JObject = Nothing
            Dim shop = IndexMarketStore(req.Field("storeId"), err)
            If shop Is Nothing Then Return err
            Dim before = IndexDownloaded(shop, sn)
            If before IsNot Nothing Then Return Fail("order sn " & sn & " is downloaded already: order id " & Store.Text(before("id")), "exists")
            Dim result = IndexDownload(shop, "orderSn", New List(Of String) From {sn}, req)
            If CType(result("added"), JArray).Count = 0 Then Return Fail("order sn " & sn & " not found in store " & Store.Text(shop("storeName")) & "!", "notFound")
            Return Ok(result, IndexDownloadMsg(result))
        End Function

#End Region

#Region "EXP labels and the connection test"

        ''' <summary>Sends the orders awaiting shipment (orderStatusId 1) that EXP does not have yet to EXP (expLabels).</summary>
        <Action("uploadExpLabel")>
        Public Shared Function UploadExpLabel(req As Incoming) As JObject
            Dim sent As New JArray
            For Each o In Store.Rows("orders", "orderStatusId", "1")
                Dim id = Store.Text(o("id"))
                If Store.Find("expLabels", "orderId", id) IsNot Nothing Then Continue For
                Store.Add("expLabels", New JObject From {{"orderId", id}, {"uploadTime", IndexTime()}, {"uploadBy", IndexUser(req)}, {"trackingNumber", ""}})
                sent.Add(id)
            Next
            If sent.Count = 0 Then Return Fail("No order to upload!", "empty")
            Return Ok(sent, sent.Count & " order(s) uploaded to EXP")
        End Function

        ''' <summary>
        ''' Gets EXP's tracking number for each order sent to EXP that has none yet, and keeps it as the order's
        ''' shipping label (shipments, carrier EXP, provider explabel).
        ''' </summary>
        <Action("getExpLabel")>
        Public Shared Function GetExpLabel(req As Incoming) As JObject
            Dim waiting = Store.Rows("expLabels", "trackingNumber", "")
            If waiting.Count = 0 Then Return Fail("No EXP order is waiting for a tracking number!", "empty")
            Dim got As New JArray
            For Each w In waiting
                Dim orderId = Store.Text(w("orderId"))
                Dim tracking = "EXP" & DateTime.Now.ToString("yyMMdd") & orderId.PadLeft(8, "0"c)
                w("trackingNumber") = tracking
                w("labelTime") = IndexTime()
                Store.Add("shipments", New JObject From {
                    {"orderId", orderId}, {"shipmentTrackingNumber", tracking}, {"carrierName", "EXP"}, {"provider", "explabel"},
                    {"void", "0"}, {"isReturnLabel", "0"}, {"createTime", IndexTime()}, {"operator", IndexUser(req)}})
                got.Add(New JObject From {{"orderId", orderId}, {"trackingNumber", tracking}})
            Next
            Store.Save("expLabels")
            Return Ok(got, got.Count & " EXP tracking number(s) received")
        End Function

        ''' <summary>The connection test: answers who is signed in and the server's time.</summary>
        <Action("test")>
        Public Shared Function TestConnection(req As Incoming) As JObject
            Dim user = CurrentUser(req)
            If user Is Nothing Then Return Fail("Not signed in!", "token")
            Return Ok(New JObject From {{"userName", user("uId")}, {"serverTime", IndexTime()}}, "Connected as " & Store.Text(user("uId")) & " at " & IndexTime())
        End Function

#End Region

    End Class
End Namespace

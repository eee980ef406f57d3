' Stand-in server: the api.php actions of the order screen (order.vb and its partials): the order list (getOrders),
' one order as the screens read it (orderDetail), and the changes the screen makes to an order.
' Store "orders": one row an order, in the shape orderDetail answers it: id, orderSn, salesRecordReference,
' soldStoreId, mainOrderId (the order it is combined into; its own id when alone), userName, buyerAddress{},
' orderStatusId, creationDate, paymentDate, orderGoods[{id, lineItemId, legacyItemId, sku, title, orderQuantity,
' lineItemCost, total, ...}], extraCusInfo[], shipping{}, verification{} and the flags (expedite, onHold, ...).
' The seller notes (orderNotes{sellerNotes[]}) and the log (orderLogs[]) are kept in the order row, as scanPrint's
' actions keep them (its addOrderNote and reverifyGoods serve this screen too). Beside it: shipments, feedbacks, platformMessages, customProductStyles, skuMatchFactors,
' blockedBuyers. Fields an order row lacks are answered with their empty value.
Imports System.Globalization

Namespace StandInServer
    Partial Public Class Api

        Private Shared ReadOnly orderStatusNames As New Dictionary(Of String, String) From {
            {"1", "Awaiting Shipment"}, {"2", "Paid & Shipped"}, {"3", "Cancelled"}, {"4", "Awaiting Payment"},
            {"6", "Pending"}, {"7", "Exception"}, {"8", "Picked Up(confirmed)"}}

        Private Shared Function OrderNow() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function OrderUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        Private Shared Function OrderById(id As String) As JObject
            If id.Trim() = "" Then Return Nothing
            Return Store.Find("orders", "id", id.Trim())
        End Function

        Private Shared Function OrderMain(o As JObject) As String
            Dim m = Store.Text(o("mainOrderId"))
            Return If(m = "", Store.Text(o("id")), m)
        End Function

        ''' <summary>The orders combined under one main order (the main one first).</summary>
        Private Shared Function OrderGroup(mainId As String) As List(Of JObject)
            Return Store.Table("orders").OfType(Of JObject)().
                Where(Function(o) OrderMain(o) = mainId OrElse Store.Text(o("id")) = mainId).
                OrderBy(Function(o) If(Store.Text(o("id")) = mainId, 0, 1)).ThenBy(Function(o) Val(Store.Text(o("id")))).ToList()
        End Function

        Private Shared Function Obj(o As JObject, name As String) As JObject
            Dim v = TryCast(o(name), JObject)
            If v Is Nothing Then
                v = New JObject
                o(name) = v
            End If
            Return v
        End Function

        Private Shared Function Arr(o As JObject, name As String) As JArray
            Dim v = TryCast(o(name), JArray)
            If v Is Nothing Then
                v = New JArray
                o(name) = v
            End If
            Return v
        End Function

        ''' <summary>A line of the order's log (its orderLogs), as scanPrint's actions write it.</summary>
        Private Shared Sub OrderLog(order As JObject, action As String, note As String, req As Incoming)
            Arr(order, "orderLogs").Add(New JObject From {{"orderId", order("id")}, {"creationTime", OrderNow()}, {"action", action},
                                                          {"note", note}, {"operator", OrderUser(req)}})
            Store.Save("orders")
        End Sub

        Private Shared Function Product(sku As String) As JObject
            If sku.Trim() = "" Then Return Nothing
            Return Store.Find("products", "sku", sku.Trim())
        End Function

        Private Shared Function StatusName(id As String) As String
            Dim n As String = Nothing
            Return If(orderStatusNames.TryGetValue(id, n), n, "")
        End Function

        ''' <summary>The package of an order: its saved shipping, else the weight of its goods (ounces) and the largest product size.</summary>
        Private Shared Function OrderPackage(o As JObject, goods As List(Of JObject)) As JObject
            Dim s = CType(If(TryCast(o("shipping"), JObject), New JObject).DeepClone(), JObject)
            If Val(Store.Text(s("weight"))) <= 0 Then
                Dim oz As Double = 0, l As Double = 0, w As Double = 0, h As Double = 0
                For Each g In goods
                    Dim p = Product(Store.Text(g("sku")))
                    If p Is Nothing Then Continue For
                    oz += Val(Store.Text(p("weight"))) * Math.Max(1, Val(Store.Text(g("orderQuantity"))))
                    l = Math.Max(l, Val(Store.Text(p("length")))) : w = Math.Max(w, Val(Store.Text(p("width")))) : h = Math.Max(h, Val(Store.Text(p("height"))))
                Next
                If oz > 0 Then s("weight") = oz : s("length") = l : s("width") = w : s("height") = h
            End If
            For Each f In {"weight", "length", "width", "height"}
                If Store.Text(s(f)) = "" Then s(f) = 0
            Next
            If s("quoteStatus") Is Nothing Then s("quoteStatus") = 0
            If s("quoteMsg") Is Nothing Then s("quoteMsg") = ""
            Return s
        End Function

        ''' <summary>Each carrier's rate for the package, as getShippingQuote reckons it (first pound base rate, each further pound perLbRate).</summary>
        Private Shared Function OrderRates(pkg As JObject) As JArray
            Dim oz = Val(Store.Text(pkg("weight")))
            Dim dimLb = Val(Store.Text(pkg("length"))) * Val(Store.Text(pkg("width"))) * Val(Store.Text(pkg("height"))) / 139
            Dim billable = Math.Max(1, Math.Ceiling(Math.Max(oz / 16, dimLb)))
            Dim rates As New JArray
            For Each c In Store.Table("carriers").OfType(Of JObject)()
                If Store.Text(c("baseRate")) = "" Then Continue For
                rates.Add(New JObject From {{"carrierId", c("id")}, {"ParcelTypeName", c("parcelTypeName")}, {"provider", c("provider")},
                                            {"detail", Store.Text(c("carrierName")) & " " & Store.Text(c("serviceCode")) & ", " & billable & " lb billable"},
                                            {"ourRate", Math.Round(Val(Store.Text(c("baseRate"))) + Val(Store.Text(c("perLbRate"))) * (billable - 1), 2)}})
            Next
            Return rates
        End Function

        Private Shared Function TrackLink(carrierName As String) As String
            Select Case carrierName.ToUpperInvariant()
                Case "USPS" : Return "https://tools.usps.com/go/TrackConfirmAction?tLabels="
                Case "UPS" : Return "https://www.ups.com/track?tracknum="
                Case "FEDEX" : Return "https://www.fedex.com/fedextrack/?trknbr="
                Case "DHL" : Return "https://www.dhl.com/us-en/home/tracking.html?tracking-id="
                Case Else : Return ""
            End Select
        End Function

        Private Shared ReadOnly cusInfoFields As String() = {"orderItemId", "type", "id", "isHeader", "folderPath", "designFileName", "designFinished",
            "imageName", "inputValue", "tag", "optionValue", "buyerPlacementPositionX", "buyerPlacementPositionY", "designPositionX", "designPositionY",
            "angleOfRotation", "originalImgWidth", "originalImgHeight", "scaleX", "scaleY", "designWidth", "designHeight", "combinedTxt"}
        Private Shared ReadOnly styleFields As String() = {"maxWidth", "maxHeight", "xGap", "yGap", "singleWidth", "singleHeight", "isMinXgap", "isMinYgap"}

        ''' <summary>The goods lines of the orders, each with the product's facts (name, color, stock...) and where it comes from.</summary>
        Private Shared Function OrderGoods(group As List(Of JObject)) As JArray
            Dim goods As New JArray
            For Each o In group
                Dim customIds = Arr(o, "extraCusInfo").OfType(Of JObject)().Select(Function(c) Store.Text(c("orderItemId"))).ToList()
                For Each line In Arr(o, "orderGoods").OfType(Of JObject)()
                    Dim g = CType(line.DeepClone(), JObject)
                    Dim sku = Store.Text(g("sku"))
                    Dim p = Product(sku)
                    Dim qty = Math.Max(1, Val(Store.Text(g("orderQuantity"))))
                    Dim pack = Math.Max(1, Val(Store.Text(g("pack"))))
                    If Store.Text(g("id")) = "" Then g("id") = g("lineItemId")
                    g("fromOrderId") = o("id")
                    g("cleanSku") = If(p Is Nothing, sku, Store.Text(p("sku")))
                    g("indata") = p IsNot Nothing
                    g("enName") = If(p Is Nothing, Store.Text(g("title")), Store.Text(p("ProductEnName")))
                    g("colorEN") = If(p Is Nothing, "", Store.Text(If(p("ColorEnName"), p("colorEn"))))
                    For Each f In {"size", "model", "weight", "imgPath", "skuNote", "upc", "locationId"}
                        g(f) = If(p Is Nothing, "", Store.Text(p(f)))
                    Next
                    Dim stock = If(p Is Nothing, 0, Val(Store.Text(If(p("inventory"), p("quantity")))))
                    g("inventory") = stock
                    g("availableQty") = stock
                    g("isCustom") = If(customIds.Contains(Store.Text(g("lineItemId"))), 1, 0)
                    g("ispack") = If(pack > 1, 1, 0)
                    If g("shipQuantity") Is Nothing Then g("shipQuantity") = qty * pack
                    If g("sentQuantity") Is Nothing Then g("sentQuantity") = 0
                    For Each f In {"legacyItemId", "legacyVariationId", "imageUrl", "itemWebUrl", "attrName", "title", "lineItemCost", "lineDiscount", "tax", "total", "note", "personalization"}
                        If g(f) Is Nothing Then g(f) = ""
                    Next
                    If g("pack") Is Nothing Then g("pack") = 1
                    goods.Add(g)
                Next
            Next
            Return goods
        End Function

        ''' <summary>
        ''' orderDetail: the order of orderIds (the first id) with the orders combined with it, as the order screens read
        ''' it; the goods, notes, shipments and logs are those of all the combined orders.
        ''' </summary>
        <Action("orderDetail")>
        Public Shared Function OrderDetail(req As Incoming) As JObject
            Dim first = OrderById(req.Field("orderIds").Split(","c)(0))
            If first Is Nothing Then Return Fail("order " & req.Field("orderIds") & " not found!", "notFound")
            Dim mainId = OrderMain(first)
            Dim group = OrderGroup(mainId)
            Dim main = If(group.FirstOrDefault(Function(o) Store.Text(o("id")) = mainId), first)
            Dim ids = group.Select(Function(o) Store.Text(o("id"))).ToList()
            Dim d = CType(main.DeepClone(), JObject)

            d("mainOrderId") = mainId
            d("orderString") = String.Join(",", ids)
            d("orderIdArray") = New JArray(ids)
            d("orderSnString") = String.Join(",", group.Select(Function(o) Store.Text(o("orderSn"))).Where(Function(s) s <> ""))
            Dim statusId = If(Store.Text(d("orderStatusId")) = "", "1", Store.Text(d("orderStatusId")))
            d("orderStatusId") = statusId
            If Store.Text(d("orderStatusName")) = "" Then d("orderStatusName") = StatusName(statusId)
            Dim shop = Store.Find("stores", "id", Store.Text(d("soldStoreId")))
            d("storeName") = If(shop Is Nothing, "", Store.Text(shop("storeName")))
            d("platform") = If(shop Is Nothing, "", Store.Text(shop("channel")))
            d("sellerAddress") = New JObject From {{"userId", If(shop Is Nothing, "", Store.Text(shop("userId")))}}
            Dim addr = Obj(d, "buyerAddress")
            For Each f In {"addressType", "countryCode", "addressLine1", "addressLine2", "city", "stateOrProvince", "postalCode", "fullName", "phoneNumber", "email"}
                If addr(f) Is Nothing Then addr(f) = If(f = "addressType", "1", "")
            Next
            d("addressType") = addr("addressType") : d("countryCode") = addr("countryCode")
            For Each f In {"salesRecordReference", "orderSn", "userName", "creationDate", "paymentDate", "shippingServiceCode", "holdReason", "holdNote", "holdBy", "holdTime", "holdReasonId"}
                If d(f) Is Nothing Then d(f) = ""
            Next
            For Each f In {"deliveryCost", "tax", "cashConfirmed", "expedite", "onHold", "verifiedPackage", "missedInfo"}
                If Store.Text(d(f)) = "" Then d(f) = 0
            Next

            Dim goods = OrderGoods(group)
            d("orderGoods") = goods
            If Store.Text(d("totalAmount")) = "" Then d("totalAmount") = Math.Round(goods.Sum(Function(g) Val(Store.Text(g("total")))), 2)

            ' The customizations, each with the print style kept for its item's sku.
            Dim cus As New JArray
            For Each o In group
                For Each c In Arr(o, "extraCusInfo").OfType(Of JObject)()
                    Dim row As New JObject
                    For Each f In cusInfoFields
                        row(f) = If(c(f), If(f = "isHeader" OrElse f = "designFinished", CType(0, JToken), CType("", JToken)))
                    Next
                    Dim line = goods.OfType(Of JObject)().FirstOrDefault(Function(g) Store.Text(g("lineItemId")) = Store.Text(c("orderItemId")))
                    Dim style = If(line Is Nothing, Nothing, Store.Find("customProductStyles", "sku", Store.Text(line("cleanSku"))))
                    For Each f In styleFields
                        row(f) = If(style Is Nothing, "", Store.Text(style(f)))
                    Next
                    cus.Add(row)
                Next
            Next
            d("extraCusInfo") = cus

            Dim pkg = OrderPackage(main, goods.OfType(Of JObject)().ToList())
            Dim rates = OrderRates(pkg)
            d("rates") = rates
            If Store.Text(pkg("priorityChanel")) = "" AndAlso rates.Count > 0 Then
                Dim best = rates.OrderBy(Function(r) CDbl(r("ourRate"))).First()
                pkg("priorityChanel") = best("carrierId")
                pkg("cost") = best("ourRate")
            End If
            If pkg("cost") Is Nothing Then pkg("cost") = 0
            If pkg("priorityChanel") Is Nothing Then pkg("priorityChanel") = ""
            d("shipping") = pkg

            Dim v = Obj(d, "verification")
            If v("addressChanged") Is Nothing Then v("addressChanged") = False
            For Each f In {"oldAddress", "addressReason", "gvReason", "ivReason", "svResaon", "note"}
                If v(f) Is Nothing Then v(f) = ""
            Next
            If v("addressStatus") Is Nothing Then v("addressStatus") = If(Store.Text(addr("addressLine1")) = "" OrElse Store.Text(addr("postalCode")) = "", 1, 0)
            If v("goodsStatus") Is Nothing Then v("goodsStatus") = If(goods.Any(Function(g) Not CBool(g("indata"))), 1, 0)
            Dim shortGoods = goods.OfType(Of JObject)().Where(Function(g) CBool(g("indata")) AndAlso Val(Store.Text(g("availableQty"))) < Val(Store.Text(g("shipQuantity")))).ToList()
            If v("inventoryStatus") Is Nothing Then
                v("inventoryStatus") = If(shortGoods.Count > 0, 1, 0)
                If shortGoods.Count > 0 Then v("ivReason") = "Out of stock: " & String.Join(",", shortGoods.Select(Function(g) Store.Text(g("cleanSku"))))
            End If
            If v("shippingStatus") Is Nothing Then v("shippingStatus") = If(Val(Store.Text(pkg("weight"))) > 0, 0, 1)
            If Store.Text(v("svResaon")) = "" AndAlso Store.Text(v("shippingStatus")) <> "0" Then v("svResaon") = "Package weight unknown"

            Dim notes = group.SelectMany(Function(o) Arr(Obj(o, "orderNotes"), "sellerNotes").OfType(Of JObject)()).ToList()
            d("orderNotes") = New JObject From {{"sellerNoteCount", notes.Count}, {"sellerNotes", New JArray(notes)},
                                                {"sellerLastNote", If(notes.Count = 0, "", Store.Text(notes.Last()("note")))},
                                                {"buyerNote", If(Store.Text(main("buyerNote")) <> "", Store.Text(main("buyerNote")), Store.Text(Obj(main, "orderNotes")("buyerNote")))}}
            Dim ships = Store.Table("shipments").OfType(Of JObject)().Where(Function(s) ids.Contains(Store.Text(s("orderId")))).Select(
                Function(s)
                    Dim r = CType(s.DeepClone(), JObject)
                    For Each f In {"void", "isReturnLabel"}
                        If Store.Text(r(f)) = "" Then r(f) = 0
                    Next
                    If Store.Text(r("trackLink")) = "" Then r("trackLink") = TrackLink(Store.Text(r("carrierName")))
                    Return r
                End Function).ToList()
            d("shipments") = New JArray(ships)
            d("orderLogs") = New JArray(group.SelectMany(Function(o) Arr(o, "orderLogs").OfType(Of JObject)()).OrderBy(Function(l) Store.Text(l("creationTime"))))
            d("orderFiles") = FilesOfOrder(mainId)
            d("relationOrderInfo") = New JArray(Store.Table("orders").OfType(Of JObject)().
                Where(Function(o) Not ids.Contains(Store.Text(o("id"))) AndAlso Store.Text(o("userName")) <> "" AndAlso Store.Text(o("userName")) = Store.Text(main("userName"))).
                Select(Function(o) New JObject From {{"orderId", o("id")}, {"orderStatusName", StatusName(Store.Text(o("orderStatusId")))}, {"creationDate", Store.Text(o("creationDate"))}}))
            d("buyerOrders") = New JArray(d("relationOrderInfo").Select(Function(r) New JObject From {{"orderId", r("orderId")}}))
            Dim fbs = Store.Table("feedbacks").OfType(Of JObject)().Where(Function(f) ids.Contains(Store.Text(f("orderId")))).ToList()
            d("feedbacks") = New JArray(fbs)
            d("FeedbackCount") = fbs.Count
            d("negativeFeedback") = fbs.Where(Function(f) Store.Text(f("commentType")).Equals("Negative", StringComparison.OrdinalIgnoreCase)).Count()
            Dim msgs = Store.Table("platformMessages").OfType(Of JObject)().Where(Function(m) ids.Contains(Store.Text(m("relateOrder")))).ToList()
            Dim pm As New JObject From {{"msgCount", msgs.Count}, {"lastMsg", New JObject From {{"msgId", ""}, {"body", ""}, {"msgDate", ""}, {"timeDiff", ""}}}}
            If msgs.Count > 0 Then
                Dim last = msgs.Last()
                Dim at As DateTime
                Dim diff = If(DateTime.TryParse(Store.Text(last("msgDate")), CultureInfo.InvariantCulture, DateTimeStyles.None, at),
                              CInt((DateTime.Now - at).TotalHours) & " hours ago", "")
                pm("lastMsg") = New JObject From {{"msgId", If(last("MessageID"), last("id"))}, {"body", Store.Text(last("body"))}, {"msgDate", Store.Text(last("msgDate"))}, {"timeDiff", diff}}
            End If
            If pm("lastMsg") Is Nothing Then pm("lastMsg") = New JObject From {{"msgId", ""}, {"body", ""}, {"msgDate", ""}, {"timeDiff", ""}}
            d("platformMsg") = pm
            Return Ok(d)
        End Function

        ''' <summary>One row of the order list: the order's facts flattened, as the list's columns name them.</summary>
        Private Shared Function OrderListRow(o As JObject) As JObject
            Dim addr = If(TryCast(o("buyerAddress"), JObject), New JObject)
            Dim lines = Arr(o, "orderGoods").OfType(Of JObject)().ToList()
            Dim shop = Store.Find("stores", "id", Store.Text(o("soldStoreId")))
            Dim v = If(TryCast(o("verification"), JObject), New JObject)
            Dim live = Store.Table("shipments").OfType(Of JObject)().FirstOrDefault(
                Function(s) Store.Text(s("orderId")) = Store.Text(o("id")) AndAlso Store.Text(s("void")) <> "1" AndAlso Store.Text(s("isReturnLabel")) <> "1")
            Dim images = Arr(o, "extraCusInfo").OfType(Of JObject)().Where(Function(c) Store.Text(c("type")) = "ImageCustomization").ToList()
            Dim design = If(images.Count = 0, "0", If(images.All(Function(c) Store.Text(c("designFinished")) = "1"), "1", If(images.Any(Function(c) Store.Text(c("designFinished")) = "1"), "-1", "0")))
            Dim statusId = If(Store.Text(o("orderStatusId")) = "", "1", Store.Text(o("orderStatusId")))
            Return New JObject From {
                {"id", o("id")}, {"orderId", o("id")}, {"salesRecordReference", Store.Text(o("salesRecordReference"))}, {"orderSn", Store.Text(o("orderSn"))},
                {"creationDate", Store.Text(o("creationDate"))}, {"paymentDate", Store.Text(o("paymentDate"))}, {"userName", Store.Text(o("userName"))},
                {"fullName", Store.Text(addr("fullName"))}, {"sku", String.Join(",", lines.Select(Function(l) Store.Text(l("sku"))))},
                {"title", If(lines.Count = 0, "", Store.Text(lines(0)("title")))}, {"quantity", lines.Sum(Function(l) Val(Store.Text(l("orderQuantity"))))},
                {"isMutliItems", If(lines.Count > 1, 1, 0)}, {"total", If(Store.Text(o("totalAmount")) <> "", Store.Text(o("totalAmount")), CStr(Math.Round(lines.Sum(Function(l) Val(Store.Text(l("total")))), 2)))},
                {"buyerNote", Store.Text(o("buyerNote"))}, {"shippingServiceCode", Store.Text(o("shippingServiceCode"))},
                {"city", Store.Text(addr("city"))}, {"stateOrProvince", Store.Text(addr("stateOrProvince"))}, {"countryCode", Store.Text(addr("countryCode"))},
                {"phoneNumber", Store.Text(addr("phoneNumber"))}, {"email", Store.Text(addr("email"))}, {"addressLine1", Store.Text(addr("addressLine1"))},
                {"sellerId", If(shop Is Nothing, "", Store.Text(shop("userId")))}, {"channel", If(shop Is Nothing, "", Store.Text(shop("channel")))},
                {"storeName", If(shop Is Nothing, "", Store.Text(shop("storeName")))},
                {"genericStatusId", statusId}, {"genericStatusName", If(Store.Text(o("orderStatusName")) <> "", Store.Text(o("orderStatusName")), StatusName(statusId))},
                {"trackingNumber", If(live Is Nothing, "", Store.Text(live("shipmentTrackingNumber")))},
                {"shippingVerification", If(Store.Text(v("shippingStatus")) = "", "0", Store.Text(v("shippingStatus")))},
                {"addressVerification", If(Store.Text(v("addressStatus")) = "", "0", Store.Text(v("addressStatus")))},
                {"goodsVerification", If(Store.Text(v("goodsStatus")) = "", "0", Store.Text(v("goodsStatus")))},
                {"missedInfo", If(Store.Text(o("missedInfo")) = "", "0", Store.Text(o("missedInfo")))},
                {"expedite", If(Store.Text(o("expedite")) = "", "0", Store.Text(o("expedite")))},
                {"onHold", If(Store.Text(o("onHold")) = "", "0", Store.Text(o("onHold")))},
                {"designConfirmed", design}, {"hide", 0}}
        End Function

        Private Shared Function Has(value As String, part As String) As Boolean
            Return part = "" OrElse value.IndexOf(part, StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        ''' <summary>
        ''' getOrders: the order list. Each sent field narrows it (text fields by containing, orderStatusId and storeId
        ''' exactly; onHold/expedite/verifyFailed/international 1 for the flagged ones); sortBy 0-4 = creation date,
        ''' payment date, order id, sku, buyer (asc 1 for ascending); page and page_size. Answers {orders, total, page, pageCount}.
        ''' </summary>
        <Action("getOrders")>
        Public Shared Function GetOrders(req As Incoming) As JObject
            Dim f = Function(n As String) req.Field(n).Trim()
            Dim rows As New List(Of JObject)
            For Each o In Store.Table("orders").OfType(Of JObject)()
                Dim r = OrderListRow(o)
                Dim t = Function(n As String) Store.Text(r(n))
                If Not (Has(t("id"), f("orderId")) AndAlso Has(t("salesRecordReference"), f("salesRecordReference")) AndAlso Has(t("orderSn"), f("orderSn")) AndAlso
                        Has(t("userName"), f("userName")) AndAlso Has(t("fullName"), f("fullName")) AndAlso Has(t("phoneNumber"), f("phoneNumber")) AndAlso
                        Has(t("email"), f("email")) AndAlso Has(t("sku"), f("sku")) AndAlso Has(t("addressLine1"), f("addressLine1")) AndAlso
                        Has(t("stateOrProvince"), f("stateOrProvince")) AndAlso Has(t("countryCode"), f("countryCode"))) Then Continue For
                If f("title") <> "" AndAlso Not Arr(o, "orderGoods").Any(Function(l) Has(Store.Text(l("title")), f("title"))) Then Continue For
                If f("trackingNumber") <> "" AndAlso Not Store.Table("shipments").OfType(Of JObject)().Any(
                    Function(s) Store.Text(s("orderId")) = t("id") AndAlso Has(Store.Text(s("shipmentTrackingNumber")), f("trackingNumber"))) Then Continue For
                If f("info") <> "" AndAlso Not Arr(o, "extraCusInfo").Any(Function(c) Has(Store.Text(c("inputValue")), f("info"))) AndAlso
                   Not Arr(o, "orderGoods").Any(Function(l) Has(Store.Text(l("personalization")), f("info"))) Then Continue For
                If f("orderStatusId") <> "" AndAlso t("genericStatusId") <> f("orderStatusId") Then Continue For
                If f("storeId") <> "" AndAlso Store.Text(o("soldStoreId")) <> f("storeId") Then Continue For
                If f("onHold") = "1" AndAlso t("onHold") <> "1" Then Continue For
                If f("expedite") = "1" AndAlso t("expedite") <> "1" Then Continue For
                If f("international") = "1" AndAlso (t("countryCode") = "" OrElse t("countryCode").Equals("US", StringComparison.OrdinalIgnoreCase)) Then Continue For
                If f("verifyFailed") = "1" AndAlso t("shippingVerification") = "0" AndAlso t("addressVerification") = "0" AndAlso t("goodsVerification") = "0" Then Continue For
                rows.Add(r)
            Next
            Dim key As Func(Of JObject, Object)
            Select Case f("sortBy")
                Case "1" : key = Function(r) Store.Text(r("paymentDate"))
                Case "2" : key = Function(r) Val(Store.Text(r("id")))
                Case "3" : key = Function(r) Store.Text(r("sku"))
                Case "4" : key = Function(r) Store.Text(r("userName"))
                Case Else : key = Function(r) Store.Text(r("creationDate"))
            End Select
            rows = If(f("asc") = "1", rows.OrderBy(key).ToList(), rows.OrderByDescending(key).ToList())
            Dim size = CInt(Math.Max(1, Val(f("page_size"))))
            If f("page_size") = "" Then size = 50
            Dim pageCount = CInt(Math.Max(1, Math.Ceiling(rows.Count / size)))
            Dim page = CInt(Math.Min(pageCount, Math.Max(1, Val(f("page")))))
            Return Ok(New JObject From {{"orders", New JArray(rows.Skip((page - 1) * size).Take(size))}, {"total", rows.Count},
                                        {"page", page}, {"pageCount", pageCount}, {"pageSize", size}})
        End Function

        ''' <summary>Applies a change to each order of a comma list; answers the ids changed, or fails on the first unknown one.</summary>
        Private Shared Function ChangeOrders(ids As String, change As Action(Of JObject), Optional doneMsg As String = "success!") As JObject
            Dim list = ids.Split(","c).Select(Function(i) i.Trim()).Where(Function(i) i <> "").ToList()
            If list.Count = 0 Then Return Fail("order Id is required!", "orderId")
            Dim orders As New List(Of JObject)
            For Each id In list
                Dim o = OrderById(id)
                If o Is Nothing Then Return Fail("order " & id & " not found!", "notFound")
                orders.Add(o)
            Next
            For Each o In orders
                change(o)
            Next
            Store.Save("orders")
            Return Ok(New JArray(list), doneMsg)
        End Function

        ''' <summary>syncOrder: no selling platform can be reached here; the order is kept as it is and the sync is logged.</summary>
        <Action("syncOrder")>
        Public Shared Function SyncOrder(req As Incoming) As JObject
            Return ChangeOrders(req.Field("orderId"), Sub(o)
                                                          o("lastSyncTime") = OrderNow()
                                                          OrderLog(o, "sync", "order synchronized", req)
                                                      End Sub, "order synchronized!")
        End Function

        ''' <summary>syncOrderStatus: as syncOrder, for the status of the orders of orderIds.</summary>
        <Action("syncOrderStatus")>
        Public Shared Function SyncOrderStatus(req As Incoming) As JObject
            Return ChangeOrders(req.Field("orderIds"), Sub(o)
                                                           o("lastSyncTime") = OrderNow()
                                                           OrderLog(o, "sync", "status synchronized: " & StatusName(Store.Text(o("orderStatusId"))), req)
                                                       End Sub, "status synchronized!")
        End Function

        ''' <summary>setOrderExpedite: turns the expedite flag of the orders on, or off when it is on.</summary>
        <Action("setOrderExpedite")>
        Public Shared Function SetOrderExpedite(req As Incoming) As JObject
            Dim state = ""
            Dim r = ChangeOrders(req.Field("orderIds"), Sub(o)
                                                            o("expedite") = If(Store.Text(o("expedite")) = "1", "0", "1")
                                                            state = If(Store.Text(o("expedite")) = "1", "expedited", "no longer expedited")
                                                            OrderLog(o, "expedite", state, req)
                                                        End Sub)
            If CBool(r("status")) Then r("msg") = "Order " & state & "!"
            Return r
        End Function

        ''' <summary>manualVerificaction: marks the goods of the order verified by hand (key goodsVerification).</summary>
        <Action("manualVerificaction")>
        Public Shared Function ManualVerification(req As Incoming) As JObject
            If req.Field("key") <> "goodsVerification" Then Return Fail("unknown verification " & req.Field("key"), "key")
            Return ChangeOrders(req.Field("orderId"), Sub(o)
                                                          Dim v = Obj(o, "verification")
                                                          v("goodsStatus") = 0
                                                          v("gvReason") = "Verified manually by " & OrderUser(req)
                                                          OrderLog(o, "verify", "goods verified manually", req)
                                                      End Sub)
        End Function

        ''' <summary>voidShippingLabel: voids a shipment; an order left without a live label awaits shipment again.</summary>
        <Action("voidShippingLabel")>
        Public Shared Function VoidShippingLabel(req As Incoming) As JObject
            Dim s = Store.Find("shipments", "id", req.Field("id"))
            If s Is Nothing Then Return Fail("shipment not found!", "notFound")
            If Store.Text(s("void")) = "1" Then Return Fail("This label is already void!", "void")
            s("void") = 1
            s("voidTime") = OrderNow()
            Store.Save("shipments")
            Dim o = OrderById(Store.Text(s("orderId")))
            If o IsNot Nothing AndAlso Not Store.Table("shipments").OfType(Of JObject)().Any(
                Function(x) Store.Text(x("orderId")) = Store.Text(o("id")) AndAlso Store.Text(x("void")) <> "1" AndAlso Store.Text(x("isReturnLabel")) <> "1") Then
                o("orderStatusId") = "1"
                o("orderStatusName") = StatusName("1")
                Store.Save("orders")
            End If
            If o IsNot Nothing Then OrderLog(o, "label", "label " & Store.Text(s("shipmentTrackingNumber")) & " voided", req) : Store.Save("orders")
            Return Ok(req.Field("id"), "Label " & Store.Text(s("shipmentTrackingNumber")) & " voided!")
        End Function

        ''' <summary>The order holding the goods line of this id, and the line.</summary>
        Private Shared Function FindLine(id As String, ByRef line As JObject) As JObject
            For Each o In Store.Table("orders").OfType(Of JObject)()
                line = Arr(o, "orderGoods").OfType(Of JObject)().FirstOrDefault(Function(l) Store.Text(If(l("id"), l("lineItemId"))) = id)
                If line IsNot Nothing Then Return o
            Next
            Return Nothing
        End Function

        ''' <summary>deleteOrderSku: removes the goods line productId from its order.</summary>
        <Action("deleteOrderSku")>
        Public Shared Function DeleteOrderSku(req As Incoming) As JObject
            Dim line As JObject = Nothing
            Dim o = FindLine(req.Field("productId"), line)
            If o Is Nothing Then Return Fail("order item not found!", "notFound")
            line.Remove()
            Store.Save("orders")
            OrderLog(o, "item", "item " & Store.Text(line("sku")) & " deleted", req)
            Return Ok(req.Field("productId"), "item deleted!")
        End Function

        ''' <summary>addOrderSku: a new goods line of a known sku on the order.</summary>
        <Action("addOrderSku")>
        Public Shared Function AddOrderSku(req As Incoming) As JObject
            Dim o = OrderById(req.Field("orderId"))
            If o Is Nothing Then Return Fail("order not found!", "notFound")
            Dim p = Product(req.Field("sku"))
            If p Is Nothing Then Return Fail("sku " & req.Field("sku") & " not found!", "sku")
            Dim qty = Val(req.Field("quantity"))
            If qty <= 0 Then Return Fail("quantity is required!", "quantity")
            Dim lines = Arr(o, "orderGoods")
            Dim id = Store.Text(o("id")) & "-" & (lines.Count + 1)
            lines.Add(New JObject From {{"id", id}, {"lineItemId", id}, {"sku", Store.Text(p("sku"))}, {"title", Store.Text(p("ProductEnName"))},
                                        {"orderQuantity", qty}, {"lineItemCost", 0}, {"total", 0}})
            Store.Save("orders")
            OrderLog(o, "item", "item " & Store.Text(p("sku")) & " x" & qty & " added", req)
            Return Ok(id, "item added!")
        End Function

        ''' <summary>reviseOrderSku: the goods line productId gets another sku (a known one) and quantity.</summary>
        <Action("reviseOrderSku")>
        Public Shared Function ReviseOrderSku(req As Incoming) As JObject
            Dim line As JObject = Nothing
            Dim o = FindLine(req.Field("productId"), line)
            If o Is Nothing Then Return Fail("order item not found!", "notFound")
            Dim p = Product(req.Field("sku"))
            If p Is Nothing Then Return Fail("sku " & req.Field("sku") & " not found!", "sku")
            Dim old = Store.Text(line("sku"))
            line("sku") = Store.Text(p("sku"))
            If Val(req.Field("quantity")) > 0 Then line("orderQuantity") = Val(req.Field("quantity"))
            Store.Save("orders")
            OrderLog(o, "item", "item " & old & " revised to " & Store.Text(p("sku")), req)
            Return Ok(req.Field("productId"), "item revised!")
        End Function

        ''' <summary>reviseOrderAddress: the buyer's address of the orders; the old one is kept to show beside it.</summary>
        <Action("reviseOrderAddress")>
        Public Shared Function ReviseOrderAddress(req As Incoming) As JObject
            If req.Field("addressLine1").Trim() = "" Then Return Fail("address is required!", "addressLine1")
            Return ChangeOrders(req.Field("orderIds"), Sub(o)
                                                           Dim a = Obj(o, "buyerAddress")
                                                           Dim v = Obj(o, "verification")
                                                           v("oldAddress") = String.Join(", ", {"fullName", "addressLine1", "addressLine2", "city", "stateOrProvince", "postalCode", "countryCode"}.
                                                                                          Select(Function(n) Store.Text(a(n))).Where(Function(x) x <> ""))
                                                           v("addressChanged") = True
                                                           For Each n In {"fullName", "addressLine1", "addressLine2", "city", "stateOrProvince", "postalCode", "countryCode", "phoneNumber"}
                                                               a(n) = req.Field(n).Trim()
                                                           Next
                                                           v("addressStatus") = 0
                                                           v("addressReason") = "Revised by " & OrderUser(req)
                                                           OrderLog(o, "address", "address revised", req)
                                                       End Sub, "address revised!")
        End Function

        ''' <summary>confirmAddress: the address of the order is taken as right.</summary>
        <Action("confirmAddress")>
        Public Shared Function ConfirmAddress(req As Incoming) As JObject
            Return ChangeOrders(req.Field("orderId"), Sub(o)
                                                          Dim v = Obj(o, "verification")
                                                          v("addressStatus") = 0
                                                          v("addressReason") = "Confirmed by " & OrderUser(req)
                                                      End Sub, "address confirmed!")
        End Function

        ''' <summary>reviseOrderPhone: the buyer's phone number of the order.</summary>
        <Action("reviseOrderPhone")>
        Public Shared Function ReviseOrderPhone(req As Incoming) As JObject
            Return ChangeOrders(req.Field("orderId"), Sub(o) Obj(o, "buyerAddress")("phoneNumber") = req.Field("phoneNumber").Trim(), "phone number saved!")
        End Function

        ''' <summary>confirmCashReceived: the cash of a cash order is received (cashConfirmed 1).</summary>
        <Action("confirmCashReceived")>
        Public Shared Function ConfirmCashReceived(req As Incoming) As JObject
            Dim o = OrderById(req.Field("orderId"))
            If o Is Nothing Then Return Fail("order not found!", "notFound")
            If Store.Text(o("cashConfirmed")) <> "2" Then Return Fail("This order is not waiting for cash!", "cash")
            Return ChangeOrders(req.Field("orderId"), Sub(x)
                                                          x("cashConfirmed") = 1
                                                          OrderLog(x, "payment", "cash received", req)
                                                      End Sub, "cash received!")
        End Function

        ''' <summary>getPaymentLink: the order's payment page (shop/pay.php with a token of its own), a path under the server's address.</summary>
        <Action("getPaymentLink")>
        Public Shared Function GetPaymentLink(req As Incoming) As JObject
            Dim o = OrderById(req.Field("orderId"))
            If o Is Nothing Then Return Fail("order not found!", "notFound")
            If Store.Text(o("paymentToken")) = "" Then
                o("paymentToken") = Guid.NewGuid().ToString("N")
                Store.Save("orders")
            End If
            Return Ok("shop/pay.php?orderId=" & Store.Text(o("id")) & "&token=" & Store.Text(o("paymentToken")))
        End Function

        ''' <summary>A label made elsewhere, kept with the order as a shipment.</summary>
        Private Shared Function ManualShipment(req As Incoming, ByRef err As JObject) As JObject
            Dim o = OrderById(req.Field("orderId"))
            If o Is Nothing Then err = Fail("order not found!", "notFound") : Return Nothing
            Dim c = Store.Find("carriers", "id", req.Field("carrierId"))
            If c Is Nothing Then err = Fail("carrier not found!", "carrierId") : Return Nothing
            If req.Field("trackingNumber").Trim() = "" Then err = Fail("tracking number is required!", "trackingNumber") : Return Nothing
            Dim s As New JObject From {{"orderId", Store.Text(o("id"))}, {"carrierId", c("id")}, {"carrierName", Store.Text(c("carrierName"))},
                                       {"parcelTypeName", Store.Text(c("parcelTypeName"))}, {"shipmentTrackingNumber", req.Field("trackingNumber").Trim()},
                                       {"provider", "manual"}, {"void", 0}, {"isReturnLabel", 0}, {"printDateTime", OrderNow()}, {"cost", 0}, {"note", "manual"}}
            Store.Add("shipments", s)
            Return o
        End Function

        ''' <summary>uploadTrackingNumber: a tracking number of a label made elsewhere, kept with the order (uploaded 1).</summary>
        <Action("uploadTrackingNumber")>
        Public Shared Function UploadTrackingNumber(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim o = ManualShipment(req, err)
            If o Is Nothing Then Return err
            o("trackingUploaded") = 1
            Store.Save("orders")
            OrderLog(o, "label", "tracking number " & req.Field("trackingNumber") & " uploaded", req)
            Return Ok(req.Field("trackingNumber"), "tracking number uploaded!")
        End Function

        ''' <summary>setOrderShipped: as uploadTrackingNumber, and the order is shipped.</summary>
        <Action("setOrderShipped")>
        Public Shared Function SetOrderShipped(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim o = ManualShipment(req, err)
            If o Is Nothing Then Return err
            o("orderStatusId") = "2"
            o("orderStatusName") = StatusName("2")
            Store.Save("orders")
            OrderLog(o, "status", "set as shipped with " & req.Field("trackingNumber"), req)
            Return Ok(req.Field("orderId"), "order set as shipped!")
        End Function

        ''' <summary>removeScanRecord: forgets the out scan of a shipment, so its package can be scanned out again.</summary>
        <Action("removeScanRecord")>
        Public Shared Function RemoveScanRecord(req As Incoming) As JObject
            Dim s = Store.Find("shipments", "id", req.Field("id"))
            If s Is Nothing Then Return Fail("shipment not found!", "notFound")
            If Store.Text(s("outScanTime")) = "" Then Return Fail("This package has no scan record!", "scan")
            s("outScanTime") = ""
            s("outScanWeight") = ""
            Store.Save("shipments")
            Store.Delete("outScans", "trackingNumber", Store.Text(s("shipmentTrackingNumber")))
            Return Ok(req.Field("id"), "scan record removed!")
        End Function

        ''' <summary>blockBuyer: puts the order's buyer on its store's blocked buyers.</summary>
        <Action("blockBuyer")>
        Public Shared Function BlockBuyer(req As Incoming) As JObject
            Dim o = OrderById(req.Field("orderId"))
            If o Is Nothing Then Return Fail("order not found!", "notFound")
            Dim user = Store.Text(o("userName"))
            If user = "" Then Return Fail("This order has no buyer id!", "userName")
            Dim storeId = Store.Text(o("soldStoreId"))
            If Store.Table("blockedBuyers").OfType(Of JObject)().Any(Function(b) Store.Text(b("userName")) = user AndAlso Store.Text(b("storeId")) = storeId) Then
                Return Fail("Buyer " & user & " is already blocked!", "exists")
            End If
            Store.Add("blockedBuyers", New JObject From {{"storeId", storeId}, {"userName", user}, {"orderId", o("id")}, {"operator", OrderUser(req)}, {"blockTime", OrderNow()}})
            Return Ok(user, "Buyer " & user & " blocked!")
        End Function

        ''' <summary>getSkuMatchFactors: the names of the variation attributes of the line (attrName "Color:Red;Size:M"), comma-separated.</summary>
        <Action("getSkuMatchFactors")>
        Public Shared Function GetSkuMatchFactors(req As Incoming) As JObject
            Dim line = Store.Table("orders").OfType(Of JObject)().SelectMany(Function(o) Arr(o, "orderGoods").OfType(Of JObject)()).
                FirstOrDefault(Function(l) Store.Text(l("lineItemId")) = req.Field("lineItemId"))
            If line Is Nothing Then Return Fail("order item not found!", "notFound")
            Dim names = Store.Text(line("attrName")).Split(";"c, ","c).Select(Function(a) a.Split(":"c)(0).Trim()).Where(Function(a) a <> "").Distinct().ToList()
            If names.Count = 0 Then Return Fail("This item has no variation attributes!", "attrName")
            Return Ok(String.Join(",", names))
        End Function

        ''' <summary>NewSkuMatchFactor: the attribute that tells the skus of the line's listing apart.</summary>
        <Action("NewSkuMatchFactor")>
        Public Shared Function NewSkuMatchFactor(req As Incoming) As JObject
            Dim line = Store.Table("orders").OfType(Of JObject)().SelectMany(Function(o) Arr(o, "orderGoods").OfType(Of JObject)()).
                FirstOrDefault(Function(l) Store.Text(l("lineItemId")) = req.Field("lineItemId"))
            If line Is Nothing Then Return Fail("order item not found!", "notFound")
            If req.Field("factorName").Trim() = "" Then Return Fail("factor name is required!", "factorName")
            Dim itemId = Store.Text(line("legacyItemId"))
            If Store.Table("skuMatchFactors").OfType(Of JObject)().Any(Function(f) Store.Text(f("legacyItemId")) = itemId AndAlso Store.Text(f("factorName")) = req.Field("factorName")) Then
                Return Fail("This factor exists!", "exists")
            End If
            Store.Add("skuMatchFactors", New JObject From {{"legacyItemId", itemId}, {"factorName", req.Field("factorName")}, {"operator", OrderUser(req)}, {"creationDate", OrderNow()}})
            Return Ok(itemId, "factor " & req.Field("factorName") & " added!")
        End Function

        ''' <summary>customProductPrintStyle: the print style (sizes and gaps, inches) of a custom product's sku.</summary>
        <Action("customProductPrintStyle")>
        Public Shared Function CustomProductPrintStyle(req As Incoming) As JObject
            Dim sku = req.Field("sku").Trim()
            If sku = "" Then Return Fail("sku is required!", "sku")
            Dim row As New JObject From {{"sku", sku}, {"type", req.Field("type")}}
            For Each f In styleFields
                row(f) = req.Field(f)
            Next
            If Store.Find("customProductStyles", "sku", sku) Is Nothing Then
                Store.Add("customProductStyles", row)
                Return Ok(sku, "Style of " & sku & " added!")
            End If
            Store.Update("customProductStyles", "sku", sku, row)
            Return Ok(sku, "Style of " & sku & " revised!")
        End Function

        ''' <summary>The order and the customization row of this id.</summary>
        Private Shared Function FindCustom(id As String, ByRef row As JObject) As JObject
            For Each o In Store.Table("orders").OfType(Of JObject)()
                row = Arr(o, "extraCusInfo").OfType(Of JObject)().FirstOrDefault(Function(c) Store.Text(c("id")) = id)
                If row IsNot Nothing Then Return o
            Next
            Return Nothing
        End Function

        Private Shared Sub DesignState(o As JObject)
            Dim images = Arr(o, "extraCusInfo").OfType(Of JObject)().Where(Function(c) Store.Text(c("type")) = "ImageCustomization").ToList()
            o("designConfirmed") = If(images.All(Function(c) Store.Text(c("designFinished")) = "1"), 1, If(images.Any(Function(c) Store.Text(c("designFinished")) = "1"), -1, 0))
        End Sub

        ''' <summary>markDesignFinished: the design of a customization is done; answers the file name it is saved under.</summary>
        <Action("markDesignFinished")>
        Public Shared Function MarkDesignFinished(req As Incoming) As JObject
            Dim c As JObject = Nothing
            Dim o = FindCustom(req.Field("id"), c)
            If o Is Nothing Then Return Fail("customization not found!", "notFound")
            If Store.Text(c("designFinished")) = "1" AndAlso req.Field("force") <> "1" Then Return Fail("This design is finished already! Check Force to save it again.", "finished")
            Dim fileName = OrderMain(o) & "_" & Store.Text(c("id")) & ".tif"
            c("designFinished") = 1
            c("folderPath") = req.Field("folderPath")
            c("designFileName") = fileName
            c("designTime") = OrderNow()
            c("designer") = OrderUser(req)
            Dim pre = req.Field("prePrint") = "1"
            If pre Then c("prePrint") = 1
            DesignState(o)
            Store.Save("orders")
            OrderLog(o, "design", "design " & fileName & " finished", req)
            Return Ok(New JObject From {{"fileName", fileName}, {"prePrintStatus", pre}, {"prePrintReason", If(pre, "", "no pre-print asked")}})
        End Function

        ''' <summary>markDesignUndo: the design of a customization is to be done again; answers its old file name.</summary>
        <Action("markDesignUndo")>
        Public Shared Function MarkDesignUndo(req As Incoming) As JObject
            Dim c As JObject = Nothing
            Dim o = FindCustom(req.Field("id"), c)
            If o Is Nothing Then Return Fail("customization not found!", "notFound")
            Dim fileName = Store.Text(c("designFileName"))
            Dim prePrinted = Store.Text(c("prePrint")) = "1"
            c("designFinished") = 0
            c("designFileName") = ""
            c("prePrint") = 0
            DesignState(o)
            Store.Save("orders")
            OrderLog(o, "design", "design " & fileName & " undone", req)
            Return Ok(New JObject From {{"fileName", fileName}, {"prePrintCancelRequest", prePrinted}, {"prePrintCancellation", prePrinted},
                                        {"msg", If(prePrinted, "The pre-print of this design is cancelled.", "")}})
        End Function

        ''' <summary>reComputeTheSaveFolderPath: the design folder of a customization again: the day it was paid and its sku.</summary>
        <Action("reComputeTheSaveFolderPath")>
        Public Shared Function ReComputeTheSaveFolderPath(req As Incoming) As JObject
            Dim c As JObject = Nothing
            Dim o = FindCustom(req.Field("id"), c)
            If o Is Nothing Then Return Fail("customization not found!", "notFound")
            Dim line = Arr(o, "orderGoods").OfType(Of JObject)().FirstOrDefault(Function(l) Store.Text(l("lineItemId")) = Store.Text(c("orderItemId")))
            Dim paid As DateTime
            Dim day = If(DateTime.TryParse(Store.Text(o("paymentDate")), CultureInfo.InvariantCulture, DateTimeStyles.None, paid), paid, DateTime.Now)
            c("folderPath") = day.ToString("yyyyMMdd") & "/" & If(line Is Nothing, "", Store.Text(line("sku")) & "/")
            Store.Save("orders")
            Return Ok(c("folderPath"), "folder recomputed!")
        End Function
    End Class
End Namespace

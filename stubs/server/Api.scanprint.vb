' Stand-in server: the api.php actions of the scan-and-print screen (scanPrint) and of its label job (labelJob):
' finding orders by a scanned code, bulk order info, creating shipping labels (a shipment row and a 4 x 6 inch label
' picture the server keeps in its files and serves by URL), the preferred and the smart-picked shipping service,
' carrier rules for a set of goods, re-verifying an order's goods, seller notes, and marking a shipped order pre-printed.
' Orders are the "orders" rows, kept in the shape of the orderDetail reply (mainOrderId, orderStatusId,
' buyerAddress{...}, shipping{...}, orderGoods[...], orderNotes{...}, orderLogs[...]) and read as orderDetail answers
' them (the goods with their products' facts, the package, the notes...); labels are "shipments" rows.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace StandInServer

    Partial Public Class Api

        Private Shared Function ScanNow() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function ScanUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        Private Shared Function ScanObj(row As JObject, name As String) As JObject
            Return If(TryCast(row(name), JObject), New JObject())
        End Function

        Private Shared Function ScanArr(row As JObject, name As String) As JArray
            Return If(TryCast(row(name), JArray), New JArray())
        End Function

        ''' <summary>The order's main order id: its own id unless it is combined into another order.</summary>
        Private Shared Function ScanMainId(order As JObject) As String
            Dim main = Store.Text(order("mainOrderId"))
            Return If(main = "", Store.Text(order("id")), main)
        End Function

        ''' <summary>The orders shipped together with the main order id (the main order and those combined into it).</summary>
        Private Shared Function ScanGroup(mainId As String) As List(Of JObject)
            Return Store.Table("orders").OfType(Of JObject)().Where(Function(o) ScanMainId(o) = mainId).ToList()
        End Function

        ''' <summary>The order with this id and the group it ships in; Nothing when there is no such order.</summary>
        Private Shared Function ScanFindGroup(orderId As String) As List(Of JObject)
            Dim order = Store.Find("orders", "id", orderId.Trim())
            If order Is Nothing Then Return Nothing
            Return ScanGroup(ScanMainId(order))
        End Function

        ''' <summary>Units a goods line ships: its shipQuantity, else its quantity times its pack (as orderDetail reckons it).</summary>
        Private Shared Function ScanShipQty(g As JObject) As Integer
            If Store.Text(g("shipQuantity")) <> "" Then Return CInt(Val(Store.Text(g("shipQuantity"))))
            Return CInt(Math.Max(1, Val(Store.Text(g("orderQuantity")))) * Math.Max(1, Val(Store.Text(g("pack")))))
        End Function

        ''' <summary>Units of a goods line still to ship.</summary>
        Private Shared Function ScanExpect(g As JObject) As Integer
            Return CInt(Math.Max(0, ScanShipQty(g) - Val(Store.Text(g("sentQuantity")))))
        End Function

        ''' <summary>The goods lines of an order as orderDetail answers them.</summary>
        Private Shared Function ScanGoods(detail As JObject) As List(Of JObject)
            Return ScanArr(detail, "orderGoods").OfType(Of JObject)().ToList()
        End Function

        Private Shared Function ScanSku(g As JObject) As String
            Dim sku = Store.Text(g("cleanSku"))
            Return If(sku = "", Store.Text(g("sku")), sku)
        End Function

        ''' <summary>A carrier's rate for a package of so many ounces and inches (as getShippingQuote works it out).</summary>
        Private Shared Function ScanRate(carrier As JObject, oz As Double, l As Double, w As Double, h As Double) As Double
            Dim billable = Math.Max(1, Math.Ceiling(Math.Max(oz / 16, l * w * h / 139)))
            Return Math.Round(Val(Store.Text(carrier("baseRate"))) + Val(Store.Text(carrier("perLbRate"))) * (billable - 1), 2)
        End Function

        Private Shared Function ScanMoney(v As Double) As String
            Return v.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The key of a set of goods: its skus with their quantities, in sku order ("A*2+B*1"; the store reads commas as lists).</summary>
        Private Shared Function ScanGoodsKey(goods As IEnumerable(Of KeyValuePair(Of String, Integer))) As String
            Return String.Join("+", goods.GroupBy(Function(g) g.Key.ToUpperInvariant()).OrderBy(Function(g) g.Key).
                               Select(Function(g) g.Key & "*" & g.Sum(Function(x) x.Value)))
        End Function

        Private Shared Function ScanGroupGoodsKey(detail As JObject) As String
            Return ScanGoodsKey(ScanGoods(detail).Where(Function(g) ScanExpect(g) > 0).
                                Select(Function(g) New KeyValuePair(Of String, Integer)(ScanSku(g), ScanExpect(g))))
        End Function

        Private Shared Sub ScanLog(order As JObject, action As String, note As String, req As Incoming)
            Dim logs = TryCast(order("orderLogs"), JArray)
            If logs Is Nothing Then
                logs = New JArray()
                order("orderLogs") = logs
            End If
            logs.Add(New JObject From {{"orderId", order("id")}, {"creationTime", ScanNow()}, {"action", action}, {"note", note}, {"operator", ScanUser(req)}})
        End Sub

        ''' <summary>The orderDetail reply of an order (the order row itself where no orderDetail action is there).</summary>
        Private Shared Function ScanOrderDetail(orderId As String, req As Incoming) As JObject
            Dim m As Reflection.MethodInfo = Nothing
            If handlers.TryGetValue("orderDetail", m) Then
                Dim inner As New Incoming With {.Path = req.Path, .BaseUrl = req.BaseUrl}
                inner.Fields("action") = "orderDetail"
                inner.Fields("token") = req.Field("token")
                inner.Fields("orderIds") = orderId
                Return CType(m.Invoke(Nothing, {inner}), JObject)
            End If
            Dim order = Store.Find("orders", "id", orderId)
            If order Is Nothing Then Return Fail("order not found!", "notFound")
            Return Ok(order.DeepClone())
        End Function

        ''' <summary>The orderDetail data of an order; Nothing, with the failed reply in err, when there is none.</summary>
        Private Shared Function ScanDetail(orderId As String, req As Incoming, ByRef err As JObject) As JObject
            Dim r = ScanOrderDetail(orderId, req)
            If Not CBool(r("status")) Then
                err = r
                Return Nothing
            End If
            Return CType(r("data"), JObject)
        End Function

        ''' <summary>The upc of a goods line: its own, else its product's.</summary>
        Private Shared Function ScanUpc(g As JObject) As String
            If Store.Text(g("upc")) <> "" Then Return Store.Text(g("upc"))
            Dim p = Store.Find("products", "sku", ScanSku(g))
            Return If(p Is Nothing, "", Store.Text(p("upc")))
        End Function

        ''' <summary>The package of an order's detail: weight (ounces), length, width, height.</summary>
        Private Shared Function ScanPackage(detail As JObject) As Double()
            Dim ship = ScanObj(detail, "shipping")
            Return {Val(Store.Text(ship("weight"))), Val(Store.Text(ship("length"))), Val(Store.Text(ship("width"))), Val(Store.Text(ship("height")))}
        End Function

        ''' <summary>
        ''' scanPrint: the orders (by main order) holding the scanned code - a sku, a upc or an order id - in the order
        ''' status asked for, one page of them, with the first one's orderDetail, the labels printed today and the count.
        ''' </summary>
        <Action("findOrderByKeyword")>
        Public Shared Function FindOrderByKeyword(req As Incoming) As JObject
            Dim keyword = req.Field("keyword").Trim()
            Dim codeType = req.Field("codeType")
            If keyword = "" Then Return Fail("SKU / UPC Can not be empty!", "keyword")
            Dim status = req.Field("orderStatusId")
            Dim storeId = req.Field("storeId")
            Dim details As New Dictionary(Of String, JObject)
            Dim found As New List(Of JObject)
            For Each mainId In Store.Table("orders").OfType(Of JObject)().Select(Function(o) ScanMainId(o)).Distinct().ToList()
                Dim err As JObject = Nothing
                Dim d = ScanDetail(mainId, req, err)
                If d Is Nothing Then Continue For
                If status <> "" AndAlso Store.Text(d("orderStatusId")) <> status Then Continue For
                If storeId <> "" AndAlso Store.Text(d("soldStoreId")) <> storeId Then Continue For
                Dim goods = ScanGoods(d).Where(Function(g) ScanExpect(g) > 0).ToList()
                Dim hit As List(Of JObject)
                Select Case codeType
                    Case "orderId"
                        Dim ids = Store.Text(d("orderString")).Split(","c).Select(Function(x) x.Trim()).ToList()
                        If Not ids.Contains(keyword) AndAlso mainId <> keyword Then Continue For
                        hit = goods
                    Case "upc"
                        hit = goods.Where(Function(g) String.Equals(ScanUpc(g), keyword, StringComparison.OrdinalIgnoreCase)).ToList()
                    Case Else
                        hit = goods.Where(Function(g) String.Equals(ScanSku(g), keyword, StringComparison.OrdinalIgnoreCase) OrElse
                                                      String.Equals(Store.Text(g("sku")), keyword, StringComparison.OrdinalIgnoreCase)).ToList()
                End Select
                If hit.Count = 0 Then Continue For
                details(mainId) = d
                Dim shop = Store.Find("stores", "id", Store.Text(d("soldStoreId")))
                found.Add(New JObject From {
                    {"orderId", mainId},
                    {"time", Store.Text(d("creationDate"))},
                    {"shipQuantity", hit.Sum(Function(g) ScanExpect(g))},
                    {"itemQty", goods.Sum(Function(g) ScanExpect(g))},
                    {"skuQty", goods.Select(Function(g) ScanSku(g).ToUpperInvariant()).Distinct().Count()},
                    {"sellerId", If(shop Is Nothing, Store.Text(d("storeName")), Store.Text(shop("userId")))},
                    {"shipCost", Store.Text(ScanObj(d, "shipping")("cost"))},
                    {"expedite", If(Store.Text(d("expedite")) = "", "0", Store.Text(d("expedite")))},
                    {"countryCode", Store.Text(ScanObj(d, "buyerAddress")("countryCode"))}})
            Next

            Dim totalQty = req.Field("totalOrderQty").Replace(" ", "")
            If totalQty.Length > 1 Then
                Dim n = CInt(Val(totalQty.Substring(1)))
                found = found.Where(Function(r) If(totalQty(0) = ">"c, CInt(r("itemQty")) > n, CInt(r("itemQty")) = n)).ToList()
            End If
            If found.Count = 0 Then Return Fail("No order to ship for " & keyword & "! 找不到订单", "notFound")
            If req.Field("sortType") = "date" Then
                found = found.OrderBy(Function(r) Store.Text(r("time"))).ThenBy(Function(r) Val(Store.Text(r("orderId")))).ToList()
            Else
                ' The best way first: expedited orders, then those with the fewest items, then the oldest.
                found = found.OrderByDescending(Function(r) Store.Text(r("expedite")) = "1").ThenBy(Function(r) CInt(r("itemQty"))).
                              ThenBy(Function(r) Store.Text(r("time"))).ThenBy(Function(r) Val(Store.Text(r("orderId")))).ToList()
            End If

            Dim size = CInt(Math.Max(1, Val(req.Field("page_size"))))
            Dim pageCount = CInt(Math.Ceiling(found.Count / size))
            Dim page = CInt(Math.Min(pageCount, Math.Max(1, Val(req.Field("page")))))
            Dim rows = found.Skip((page - 1) * size).Take(size).ToList()
            Dim today = DateTime.Now.ToString("yyyy-MM-dd")
            Dim printedToday = Store.Table("shipments").OfType(Of JObject)().Count(
                Function(s) Store.Text(s("printDateTime")).StartsWith(today) AndAlso Store.Text(s("isReturnLabel")) <> "1" AndAlso Store.Text(s("void")) <> "1")
            Return Ok(New JObject From {
                {"orderList", New JArray(rows)},
                {"firstOrderInfo", details(Store.Text(rows(0)("orderId")))},
                {"today", printedToday},
                {"total", found.Count},
                {"page", New JObject From {{"page", page}, {"pageCount", pageCount}, {"pageSize", size}}}})
        End Function

        ''' <summary>
        ''' scanPrint's bulk print: each order's package, status, notes and chosen service, and (beside data) the
        ''' rates of every carrier for each order's package.
        ''' </summary>
        <Action("getBuckOrdersInfo")>
        Public Shared Function GetBuckOrdersInfo(req As Incoming) As JObject
            Dim ids = req.Field("orderIds").Split(","c).Select(Function(i) i.Trim()).Where(Function(i) i <> "").Distinct().ToList()
            If ids.Count = 0 Then Return Fail("Please select the orders!", "orderIds")
            Dim rows As New JArray, rates As New JArray
            For Each id In ids
                Dim err As JObject = Nothing
                Dim order = ScanDetail(id, req, err)
                If order Is Nothing Then Return err
                Dim ship = ScanObj(order, "shipping"), addr = ScanObj(order, "buyerAddress"), notes = ScanObj(order, "orderNotes")
                Dim lastMsg = ScanObj(ScanObj(order, "platformMsg"), "lastMsg")
                Dim sellerNotes = ScanArr(notes, "sellerNotes")
                Dim pkg = ScanPackage(order)
                rows.Add(New JObject From {
                    {"orderId", id}, {"chanelId", Store.Text(ship("priorityChanel"))}, {"weight", Store.Text(ship("weight"))},
                    {"width", Store.Text(ship("width"))}, {"height", Store.Text(ship("height"))}, {"length", Store.Text(ship("length"))},
                    {"orderStatusName", Store.Text(order("orderStatusName"))}, {"orderStatusId", Store.Text(order("orderStatusId"))},
                    {"deliveryCost", Store.Text(order("deliveryCost"))},
                    {"cityStateCountry", String.Join(",", {Store.Text(addr("city")), Store.Text(addr("stateOrProvince")), Store.Text(addr("countryCode"))})},
                    {"verifiedPackage", Store.Text(order("verifiedPackage"))},
                    {"orderIdString", Store.Text(order("orderString"))},
                    {"buyerNote", Store.Text(notes("buyerNote"))},
                    {"buyerLastMsg", Store.Text(lastMsg("body"))}, {"buyerLastMsgDate", Store.Text(lastMsg("msgDate"))},
                    {"sellerLastNote", If(sellerNotes.Count = 0, "", Store.Text(sellerNotes.Last()("note")))},
                    {"shippingService", Store.Text(order("shippingServiceCode"))}})
                For Each c In Store.Table("carriers").OfType(Of JObject)()
                    If Store.Text(c("baseRate")) = "" Then Continue For
                    rates.Add(New JObject From {{"carrierId", Store.Text(c("id"))}, {"oId", id}, {"carrierName", c("carrierName")},
                                                {"parcelTypeName", c("parcelTypeName")}, {"ourRate", ScanMoney(ScanRate(c, pkg(0), pkg(1), pkg(2), pkg(3)))}})
                Next
            Next
            Dim reply = Ok(rows)
            reply("rates") = rates
            Return reply
        End Function

        ''' <summary>The rule (carrier) kept for a set of goods, or Nothing.</summary>
        Private Shared Function ScanRuleOf(goodsKey As String) As JObject
            Return Store.Find("carrierRules", "goodsKey", goodsKey)
        End Function

        ''' <summary>Keeps carrierId as the rule for the goods set (replacing the set's rule); answers the rule.</summary>
        Private Shared Function ScanAddRule(goodsKey As String, goods As JArray, carrier As JObject, req As Incoming) As JObject
            Store.Delete("carrierRules", "goodsKey", goodsKey)
            Dim rule As New JObject From {{"goodsKey", goodsKey}, {"goods", goods}, {"carrierId", Store.Text(carrier("id"))},
                                          {"parcelTypeName", Store.Text(carrier("parcelTypeName"))}, {"operator", ScanUser(req)}, {"creationDate", ScanNow()}}
            Store.Add("carrierRules", rule)
            Return rule
        End Function

        Private Shared Function ScanPoGoods(req As Incoming, ByRef goods As JArray) As String
            Try
                goods = JArray.Parse(req.Field("poGoods"))
            Catch ex As Exception
                Return ""
            End Try
            Return ScanGoodsKey(goods.OfType(Of JObject)().Where(Function(g) Store.Text(g("sku")).Trim() <> "").
                                Select(Function(g) New KeyValuePair(Of String, Integer)(Store.Text(g("sku")).Trim(), CInt(Val(Store.Text(g("quantity")))))))
        End Function

        ''' <summary>scanPrint and shippingCarrierRule: the carrier (carrierId) to ship this set of goods (poGoods: [{sku, quantity}]) with.</summary>
        <Action("addCarrierRule")>
        Public Shared Function AddCarrierRule(req As Incoming) As JObject
            Dim goods As JArray = Nothing
            Dim key = ScanPoGoods(req, goods)
            If key = "" Then Return Fail("goods information is required!", "poGoods")
            Dim carrier = Store.Find("carriers", "id", req.Field("carrierId"))
            If carrier Is Nothing Then Return Fail("Please select a shipping service!", "carrierId")
            Dim rule = ScanAddRule(key, goods, carrier, req)
            Return Ok(rule("id"), "carrier rule saved: " & key & " ship by " & Store.Text(carrier("parcelTypeName")))
        End Function

        ''' <summary>scanPrint: drops the carrier rule of this set of goods (poGoods: [{sku, quantity}]).</summary>
        <Action("removeCarrierRule")>
        Public Shared Function RemoveCarrierRule(req As Incoming) As JObject
            Dim goods As JArray = Nothing
            Dim key = ScanPoGoods(req, goods)
            If key = "" Then Return Fail("goods information is required!", "poGoods")
            If Store.Delete("carrierRules", "goodsKey", key) = 0 Then Return Fail("There is no carrier rule for " & key & "!", "notFound")
            Return Ok(key, "carrier rule removed: " & key)
        End Function

        ''' <summary>labelJob: the service (carrier id) the order is to ship with.</summary>
        <Action("setPriorityShippingCode")>
        Public Shared Function SetPriorityShippingCode(req As Incoming) As JObject
            Dim group = ScanFindGroup(req.Field("orderId"))
            If group Is Nothing Then Return Fail("order not found!", "notFound")
            Dim carrier = Store.Find("carriers", "id", req.Field("serviceCode"))
            If carrier Is Nothing Then Return Fail("shipping service " & req.Field("serviceCode") & " not found!", "serviceCode")
            For Each o In group
                Dim ship = ScanObj(o, "shipping")
                ship("priorityChanel") = Store.Text(carrier("id"))
                o("shipping") = ship
                ScanLog(o, "setPriorityShippingCode", "ship by " & Store.Text(carrier("parcelTypeName")), req)
            Next
            Store.Save("orders")
            Return Ok(Store.Text(carrier("id")), "success")
        End Function

        ''' <summary>
        ''' labelJob: picks the order's service for the package: the carrier rule of its goods, else the cheapest
        ''' carrier; keeps the package and the choice with the order.
        ''' </summary>
        <Action("smartShipServiceSelection")>
        Public Shared Function SmartShipServiceSelection(req As Incoming) As JObject
            Dim group = ScanFindGroup(req.Field("orderId"))
            If group Is Nothing Then Return Fail("order not found!", "notFound")
            Dim oz = Val(req.Field("weight")), l = Val(req.Field("length")), w = Val(req.Field("width")), h = Val(req.Field("height"))
            If oz <= 0 Then Return Fail("Please type in weight!", "weight")
            Dim carriers = Store.Table("carriers").OfType(Of JObject)().Where(Function(c) Store.Text(c("baseRate")) <> "").ToList()
            Dim err As JObject = Nothing
            Dim detail = ScanDetail(req.Field("orderId"), req, err)
            If detail Is Nothing Then Return err
            Dim rule = ScanRuleOf(ScanGroupGoodsKey(detail))
            Dim pick = If(rule Is Nothing, Nothing, carriers.FirstOrDefault(Function(c) Store.Text(c("id")) = Store.Text(rule("carrierId"))))
            Dim how = "carrier rule"
            If pick Is Nothing Then
                pick = carriers.OrderBy(Function(c) ScanRate(c, oz, l, w, h)).FirstOrDefault()
                how = "lowest rate"
            End If
            If pick Is Nothing Then Return Fail("no carrier has a rate!", "rates")
            Dim rate = ScanRate(pick, oz, l, w, h)
            For Each o In group
                Dim ship = ScanObj(o, "shipping")
                ship("weight") = req.Field("weight") : ship("length") = req.Field("length") : ship("width") = req.Field("width") : ship("height") = req.Field("height")
                ship("priorityChanel") = Store.Text(pick("id"))
                ship("cost") = ScanMoney(rate)
                ship("quoteStatus") = 1
                ship("quoteMsg") = Store.Text(pick("parcelTypeName")) & " $" & ScanMoney(rate) & " (" & how & ")"
                o("shipping") = ship
                ScanLog(o, "smartShipServiceSelection", Store.Text(ship("quoteMsg")), req)
            Next
            Store.Save("orders")
            Return Ok(New JObject From {{"carrierId", Store.Text(pick("id"))}, {"rate", ScanMoney(rate)}}, Store.Text(pick("parcelTypeName")) & " selected (" & how & ")")
        End Function

        ''' <summary>
        ''' scanPrint: checks the order's goods again against the products: the goods verification passes (0) when every
        ''' sku of the order is a product, else it fails (1) naming the unknown skus.
        ''' </summary>
        <Action("reverifyGoods")>
        Public Shared Function ReverifyGoods(req As Incoming) As JObject
            Dim group = ScanFindGroup(req.Field("orderId"))
            If group Is Nothing Then Return Fail("order not found!", "notFound")
            Dim unknown = group.SelectMany(Function(o) ScanArr(o, "orderGoods").OfType(Of JObject)()).Select(Function(g) ScanSku(g)).
                Where(Function(sku) Store.Find("products", "sku", sku) Is Nothing).Distinct().ToList()
            For Each o In group
                Dim v = ScanObj(o, "verification")
                v("goodsStatus") = If(unknown.Count = 0, 0, 1)
                v("gvReason") = If(unknown.Count = 0, "", "unknown sku: " & String.Join(",", unknown))
                o("verification") = v
                ScanLog(o, "reverifyGoods", If(unknown.Count = 0, "goods verified", Store.Text(v("gvReason"))), req)
            Next
            Store.Save("orders")
            If unknown.Count > 0 Then Return Fail("Unknown sku: " & String.Join(",", unknown) & "!", "goods")
            Return Ok(req.Field("orderId"), "goods verified!")
        End Function

        ''' <summary>scanPrint, order and orderViewer: a seller note on each of the orders (orderIds, comma-separated).</summary>
        <Action("addOrderNote")>
        Public Shared Function AddOrderNote(req As Incoming) As JObject
            Dim note = req.Field("note").Trim()
            If note = "" Then Return Fail("Please type in order note", "note")
            Dim ids = req.Field("orderIds").Split(","c).Select(Function(i) i.Trim()).Where(Function(i) i <> "").ToList()
            If ids.Count = 0 Then Return Fail("Please select order id!", "orderIds")
            Dim orders = Store.Rows("orders", "id", String.Join(",", ids))
            If orders.Count <> ids.Distinct().Count Then Return Fail("order not found!", "notFound")
            For Each o In orders
                Dim notes = ScanObj(o, "orderNotes")
                Dim list = ScanArr(notes, "sellerNotes")
                list.Add(New JObject From {{"orderId", o("id")}, {"note", note}, {"operator", ScanUser(req)}, {"creationDate", ScanNow()}})
                notes("sellerNotes") = list
                notes("sellerNoteCount") = list.Count
                notes("sellerLastNote") = note
                o("orderNotes") = notes
                ScanLog(o, "addOrderNote", note, req)
            Next
            Store.Save("orders")
            Return Ok(String.Join(",", ids), "success")
        End Function

        ''' <summary>One line of an address object: the fields' values that are there, joined.</summary>
        Private Shared Function ScanLine(a As JObject, ParamArray fields As String()) As String
            Return String.Join(" ", fields.Select(Function(f) Store.Text(a(f)).Trim()).Where(Function(v) v <> ""))
        End Function

        ''' <summary>
        ''' labelJob (createLabel) and scanPrint's bulk print: a shipping label for the order (and the orders combined
        ''' with it) with the carrier, for the package sent (or, in a bulk print, the order's own): a shipment row with
        ''' a new tracking number (carrier 41 takes the scanned one) and a 4 x 6 inch label picture served by URL; the
        ''' orders are shipped (or pre-printed, prePrintType 5/6/7); newShippingRule 1 keeps the carrier as the rule of
        ''' the goods. Answers the label as the label job prints it.
        ''' </summary>
        <Action("printLabel")>
        Public Shared Function PrintLabel(req As Incoming) As JObject
            Dim group = ScanFindGroup(req.Field("orderId"))
            If group Is Nothing Then Return Fail("order not found! 找不到订单", "notFound")
            Dim mainId = ScanMainId(group(0))
            Dim err As JObject = Nothing
            Dim main = ScanDetail(mainId, req, err)
            If main Is Nothing Then Return err
            Dim notShippable = group.FirstOrDefault(Function(o) Store.Text(o("orderStatusId")) <> "" AndAlso Store.Text(o("orderStatusId")) <> "1")
            If notShippable IsNot Nothing Then Return Fail("order " & Store.Text(notShippable("id")) & " status is " & Store.Text(notShippable("orderStatusName")) & ", can not print label!", "status")
            Dim held = group.FirstOrDefault(Function(o) Store.Text(o("onHold")) = "1")
            If held IsNot Nothing Then Return Fail("order " & Store.Text(held("id")) & " is on hold: " & Store.Text(held("holdReason")), "hold")
            Dim carrier = Store.Find("carriers", "id", req.Field("carrierId"))
            If carrier Is Nothing Then Return Fail("Please select a carrier!", "carrierId")

            Dim ship = ScanObj(main, "shipping")
            Dim bulk = req.Field("bulkPrint") = "1"
            Dim pick = Function(f As String) If(bulk OrElse req.Field(f) = "", Store.Text(ship(f)), req.Field(f))
            Dim weight = pick("weight"), length = pick("length"), width = pick("width"), height = pick("height")
            If Val(weight) <= 0 Then Return Fail("Please type in weight!", "weight")
            Dim tracking As String
            If Store.Text(carrier("id")) = "41" Then
                tracking = req.Field("trackingNumber").Trim()
                If tracking.Length <> 22 OrElse Not tracking.All(AddressOf Char.IsDigit) Then Return Fail("Wrong Tracking Number! 错误的跟踪号码！", "trackingNumber")
                If Store.Find("shipments", "shipmentTrackingNumber", tracking) IsNot Nothing Then Return Fail("Tracking number " & tracking & " is used!", "trackingNumber")
            Else
                Do
                    tracking = "94" & CInt(Val(Store.Text(carrier("id")))).ToString("00") & (DateTime.UtcNow.Ticks Mod 1000000000000000000L).ToString("000000000000000000")
                Loop While Store.Find("shipments", "shipmentTrackingNumber", tracking) IsNot Nothing
            End If
            Dim prePrint = req.Field("prePrintType")
            If prePrint = "" Then prePrint = "0"
            If prePrint = "6" AndAlso req.Field("prePrintGoods").Trim() = "" Then Return Fail("missing out of stock goods inforamtion", "prePrintGoods")
            Dim rate = ScanRate(carrier, Val(weight), Val(length), Val(width), Val(height))

            Dim addr = ScanObj(main, "buyerAddress")
            Dim toLines = {ScanLine(addr, "fullName"), ScanLine(addr, "addressLine1"), ScanLine(addr, "addressLine2"),
                           ScanLine(addr, "city", "stateOrProvince", "postalCode"), ScanLine(addr, "countryCode")}.Where(Function(s) s <> "").ToList()
            Dim shop = Store.Find("stores", "id", Store.Text(main("soldStoreId")))
            If shop Is Nothing Then shop = Store.Table("stores").OfType(Of JObject)().FirstOrDefault()
            Dim fromLines = If(shop Is Nothing, New List(Of String),
                               {ScanLine(shop, "company"), ScanLine(shop, "addressLines1"), ScanLine(shop, "addressLines2"),
                                ScanLine(shop, "cityTown", "stateProvince", "postalCode"), ScanLine(shop, "countryCode")}.Where(Function(s) s <> "").ToList())
            Dim international = If(Store.Text(addr("countryCode")) = "" OrElse String.Equals(Store.Text(addr("countryCode")), "US", StringComparison.OrdinalIgnoreCase), "0", "1")
            Dim row As New JObject From {
                {"orderId", mainId}, {"isReturnLabel", "0"}, {"void", "0"},
                {"carrierId", Store.Text(carrier("id"))}, {"carrierName", Store.Text(carrier("carrierName"))},
                {"parcelTypeName", Store.Text(carrier("parcelTypeName"))}, {"serviceName", Store.Text(carrier("serviceCode"))},
                {"provider", Store.Text(carrier("provider"))}, {"shipmentTrackingNumber", tracking},
                {"weight", weight}, {"length", length}, {"width", width}, {"height", height},
                {"signatureRequired", If(req.Field("signatureRequired") = "1", "1", "0")},
                {"note", req.Field("printNote")}, {"reference", mainId}, {"cost", ScanMoney(rate)},
                {"labelType", "image"}, {"labelUrl", ""}, {"printDateTime", ScanNow()}, {"creationDate", ScanNow()}, {"prePrintType", prePrint}, {"prePrintGoods", req.Field("prePrintGoods")},
                {"fromAddress", String.Join(", ", fromLines)}, {"toAddress", String.Join(", ", toLines)}}
            Dim id = Store.Add("shipments", row)
            row("labelUrl") = Store.SaveFile("CallaLia/image/labels", "label_" & id & ".png", DrawShippingLabel(row, fromLines, toLines))
            Store.Save("shipments")

            ' The goods of the label, as the label job and the bulk summary read them.
            Dim goods As New JArray
            For Each g In ScanGoods(main).Where(Function(x) ScanExpect(x) > 0)
                goods.Add(New JObject From {{"sku", ScanSku(g)}, {"enName", Store.Text(g("enName"))}, {"colorEN", Store.Text(g("colorEN"))},
                                            {"imgPath", Store.Text(g("imgPath"))}, {"expectQty", ScanExpect(g)}})
            Next
            Dim newRule = 0, newRuleMsg = ""
            If req.Field("newShippingRule") = "1" Then
                Dim key = ScanGroupGoodsKey(main)
                ScanAddRule(key, New JArray(goods.Select(Function(g) New JObject From {{"sku", g("sku")}, {"quantity", g("expectQty")}})), carrier, req)
                newRule = 1
                newRuleMsg = "New carrier rule: " & key & " ship by " & Store.Text(carrier("parcelTypeName"))
            End If

            Dim statusId = If(prePrint = "0", "2", prePrint)
            Dim statusName = ScanPrePrintName(prePrint)
            For Each o In group
                o("orderStatusId") = statusId
                o("orderStatusName") = statusName
                If prePrint = "0" Then
                    For Each g As JObject In ScanArr(o, "orderGoods").OfType(Of JObject)()
                        g("sentQuantity") = ScanShipQty(g)
                    Next
                End If
                Dim s = ScanObj(o, "shipping")
                s("weight") = weight : s("length") = length : s("width") = width : s("height") = height
                s("cost") = ScanMoney(rate)
                o("shipping") = s
                ScanLog(o, "printLabel", Store.Text(carrier("parcelTypeName")) & " " & tracking & " $" & ScanMoney(rate) & If(prePrint = "0", "", " (" & statusName & ")"), req)
            Next
            Store.Save("orders")

            Return Ok(New JObject From {
                {"orderId", mainId}, {"labelNote", req.Field("printNote")},
                {"carrier", New JObject From {{"id", Store.Text(carrier("id"))}, {"provider", Store.Text(carrier("provider"))}}},
                {"label", New JObject From {
                    {"trackingNumber", New JArray(tracking)}, {"labelUrl", req.BaseUrl & Store.Text(row("labelUrl"))}, {"rate", ScanMoney(rate)},
                    {"invoiceUrl", ""}, {"package", New JArray(New JObject From {{"weight", weight}})}, {"labelType", "image"},
                    {"international", international}, {"labelNote", req.Field("printNote")}}},
                {"address", New JObject From {{"carrierRoute", ""}, {"fromAddress", row("fromAddress")}, {"toAddress", row("toAddress")}}},
                {"goods", goods}, {"newCarrierRule", newRule}, {"newCarrierRuleMsg", newRuleMsg}}, "label printed! tracking number " & tracking)
        End Function

        Private Shared Function ScanPrePrintName(prePrint As String) As String
            Return If(prePrint = "5", "PrePrint-Normal", If(prePrint = "6", "PrePrint-outOfStock", If(prePrint = "7", "PrePrint-missingInfo", "Paid & Shipped")))
        End Function

        ''' <summary>
        ''' prePrintLabel (in scanPrint's pre-print panel): an order shipped with a label becomes pre-printed instead
        ''' (prePrintType 5 normal, 6 out of stock with prePrintGoods [{id, availableQty, note}], 7 missing
        ''' information): its goods are not sent yet and its label is kept for when they are.
        ''' </summary>
        <Action("changeToElectricLabel")>
        Public Shared Function ChangeToElectricLabel(req As Incoming) As JObject
            Dim group = ScanFindGroup(req.Field("orderId"))
            If group Is Nothing Then Return Fail("order not found!", "notFound")
            Dim prePrint = req.Field("prePrintType")
            If prePrint <> "5" AndAlso prePrint <> "6" AndAlso prePrint <> "7" Then Return Fail("Please select the reason of preprint!", "prePrintType")
            If prePrint = "6" AndAlso req.Field("prePrintGoods").Trim() = "" Then Return Fail("missing out of stock goods inforamtion", "prePrintGoods")
            Dim mainId = ScanMainId(group(0))
            Dim label = Store.Rows("shipments", "orderId", mainId).LastOrDefault(Function(s) Store.Text(s("void")) <> "1" AndAlso Store.Text(s("isReturnLabel")) <> "1")
            If label Is Nothing Then Return Fail("order " & mainId & " has no shipping label!", "label")
            label("prePrintType") = prePrint
            If prePrint = "6" Then label("prePrintGoods") = req.Field("prePrintGoods")
            Store.Save("shipments")
            For Each o In group
                o("orderStatusId") = prePrint
                o("orderStatusName") = ScanPrePrintName(prePrint)
                For Each g As JObject In ScanArr(o, "orderGoods").OfType(Of JObject)()
                    g("sentQuantity") = "0"
                Next
                ScanLog(o, "changeToElectricLabel", ScanPrePrintName(prePrint) & " " & Store.Text(label("shipmentTrackingNumber")), req)
            Next
            Store.Save("orders")
            Return Ok(mainId, "order " & mainId & " is " & ScanPrePrintName(prePrint))
        End Function

        ''' <summary>Interleaved 2 of 5 bars (narrow 0, wide 1) of the digits 0-9.</summary>
        Private Shared ReadOnly scanItf As String() = {"00110", "10001", "01001", "11000", "00101", "10100", "01100", "00011", "10010", "01010"}

        ''' <summary>Draws an Interleaved 2 of 5 barcode of an even count of digits into the box.</summary>
        Private Shared Sub DrawItf(g As Graphics, digits As String, box As Rectangle)
            Dim widths As New List(Of Integer) From {1, 1, 1, 1}
            For i = 0 To digits.Length - 2 Step 2
                Dim bars = scanItf(AscW(digits(i)) - 48), spaces = scanItf(AscW(digits(i + 1)) - 48)
                For k = 0 To 4
                    widths.Add(If(bars(k) = "1"c, 3, 1))
                    widths.Add(If(spaces(k) = "1"c, 3, 1))
                Next
            Next
            widths.AddRange({3, 1, 1})
            Dim unit = Math.Max(1, box.Width \ widths.Sum())
            Dim x = box.X + (box.Width - unit * widths.Sum()) \ 2
            For i = 0 To widths.Count - 1
                If i Mod 2 = 0 Then g.FillRectangle(Brushes.Black, x, box.Y, widths(i) * unit, box.Height)
                x += widths(i) * unit
            Next
        End Sub

        ''' <summary>A 4 x 6 inch shipping label at 150 dpi (PNG): carrier and service, the two addresses, the package, the tracking number and its barcode.</summary>
        Private Shared Function DrawShippingLabel(row As JObject, fromLines As List(Of String), toLines As List(Of String)) As Byte()
            Using bmp As New Bitmap(600, 900)
                bmp.SetResolution(150, 150)
                Using g = Graphics.FromImage(bmp), big As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Pixel),
                      huge As New Font("Arial", 34, FontStyle.Bold, GraphicsUnit.Pixel), normal As New Font("Arial", 15, GraphicsUnit.Pixel)
                    g.Clear(Color.White)
                    g.DrawRectangle(Pens.Black, 5, 5, 589, 889)
                    g.DrawString(Store.Text(row("carrierName")), huge, Brushes.Black, 20, 18)
                    g.DrawString(Store.Text(row("parcelTypeName")), big, Brushes.Black, 20, 62)
                    g.DrawLine(Pens.Black, 5, 95, 594, 95)
                    Dim y = 105
                    g.DrawString("FROM:", normal, Brushes.Black, 20, y) : y += 20
                    For Each l In fromLines
                        g.DrawString(l, normal, Brushes.Black, 40, y) : y += 19
                    Next
                    y += 18
                    g.DrawString("SHIP TO:", big, Brushes.Black, 20, y) : y += 28
                    For Each l In toLines
                        g.DrawString(l, big, Brushes.Black, 40, y) : y += 25
                    Next
                    g.DrawLine(Pens.Black, 5, 520, 594, 520)
                    g.DrawString("Weight: " & Store.Text(row("weight")) & " oz   Size: " & Store.Text(row("length")) & " x " & Store.Text(row("width")) & " x " &
                                 Store.Text(row("height")) & " in", normal, Brushes.Black, 20, 532)
                    If Store.Text(row("signatureRequired")) = "1" Then g.DrawString("SIGNATURE REQUIRED", big, Brushes.Black, 20, 556)
                    g.DrawString("Order " & Store.Text(row("orderId")) & "   " & Store.Text(row("note")), normal, Brushes.Black, 20, 584)
                    g.DrawLine(Pens.Black, 5, 612, 594, 612)
                    g.DrawString("TRACKING #", big, Brushes.Black, 20, 622)
                    Dim tracking = Store.Text(row("shipmentTrackingNumber"))
                    If tracking.Length Mod 2 = 0 AndAlso tracking.All(AddressOf Char.IsDigit) Then DrawItf(g, tracking, New Rectangle(30, 655, 540, 150))
                    g.DrawString(tracking, huge, Brushes.Black, New RectangleF(20, 815, 560, 70), New StringFormat With {.Alignment = StringAlignment.Center})
                End Using
                Using ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End Using
        End Function
    End Class
End Namespace

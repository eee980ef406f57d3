' Stand-in server: the api.php actions of the export-order screens newOrders and exportOrderList (TelneLia parcels
' to China: batches, orders, customs declarations) and of the picking list (pickup).
' Tables: exportBatches {batchId (the batch's code), shippingChanel (1 CC, 2 BC), type (CC|BC), maxName (how many
' packages one receiver name may have in the batch), isClosed, creationTime}; exportOrders (a main order: userId,
' nickName, name, phone, areaCode, province, city, address, orderNote, platformName, orderSn, warehouseId, batchId,
' chanel, weight, orderStatus, isReport, idCardid, operator, creationTime); exportSubOrders (its packages: orderId,
' trackNum, userId, nickName, name, phone, areaCode, address, platformName, orderSn, orderNote); exportOrderGoods
' (orderId, subOrderId, sku, upc, name, color, model, size, qty, imgPath, weight); exportAddresses (userId's last
' receiver; "self" is the warehouse's own); idCards {name, idNumber, expirationDate, front, back}; customRecords
' (customs records: itemName, itemSku, bcPrice, ccPrice, ccTaxRate, sizeModel, enBrand, shortName, category,
' saleprice, link) and customRelations {customRecordId, sku}; customReports {orderId, idCardId, goods}. Areas are
' the rows of cities {id (the area code), province, city}; products and orders are the shared tables.

Namespace StandInServer
    Partial Public Class Api

        ''' <summary>The CC tax rate (行邮税) of a customs record that names none.</summary>
        Private Const ExportCcTaxRate As Double = 0.13
        ''' <summary>How many packages one receiver name may have in a new batch.</summary>
        Private Const ExportMaxName As Integer = 2

        Private Shared Function ExportTime() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function ExportUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        ''' <summary>A failure whose data is an empty list (callers count the rows of a failed lookup).</summary>
        Private Shared Function ExportNone(msg As String) As JObject
            Return New JObject From {{"status", False}, {"msg", msg}, {"data", New JArray()}, {"errorCode", "notFound"}, {"errMsg", msg}}
        End Function

        ''' <summary>The first of the row's columns that has a value, or "".</summary>
        Private Shared Function FirstText(row As JObject, ParamArray names As String()) As String
            If row Is Nothing Then Return ""
            For Each n In names
                Dim v = Store.Text(row(n)).Trim()
                If v <> "" Then Return v
            Next
            Return ""
        End Function

        ''' <summary>The products row of a sku, else of a upc.</summary>
        Private Shared Function ExportProduct(code As String) As JObject
            code = code.Trim()
            If code = "" Then Return Nothing
            Return If(Store.Find("products", "sku", code), Store.Find("products", "upc", code))
        End Function

        ''' <summary>A product as the program's product lookups read it: its row, with every name they use filled.</summary>
        Private Shared Function ProductInfo(p As JObject) As JObject
            Dim info = CType(p.DeepClone(), JObject)
            info("cnName") = FirstText(p, "cnName", "ProductCnName", "enName", "ProductEnName", "title")
            info("enName") = FirstText(p, "enName", "ProductEnName", "title", "cnName", "ProductCnName")
            info("colorCn") = FirstText(p, "colorCn", "colorCN", "ColorCnName", "colorEn", "ColorEnName")
            info("colorEn") = FirstText(p, "colorEn", "colorEN", "ColorEnName", "colorCn", "ColorCnName")
            info("upc") = FirstText(p, "upc")
            info("size") = FirstText(p, "size")
            info("model") = FirstText(p, "model")
            info("weight") = FirstText(p, "weight")
            info("imgPath") = FirstText(p, "imgPath")
            info("location") = FirstText(p, "location")
            info("quantity") = FirstText(p, "quantity", "inventory")
            If Store.Text(info("quantity")) = "" Then info("quantity") = "0"
            info("retail_price") = Val(FirstText(p, "retail_price")).ToString("0.00")
            info("onsale_price") = Val(FirstText(p, "onsale_price")).ToString("0.00")
            Return info
        End Function

        ''' <summary>newOrders, createOrder: the product of a sku or upc (field val, sku or upc).</summary>
        <Action("getProductBySkuOrUpc")>
        Public Shared Function GetProductBySkuOrUpc(req As Incoming) As JObject
            Dim code = FirstText(JObject.FromObject(req.Fields), "val", "sku", "upc")
            If code = "" Then Return Fail("Please type in a sku or upc! 请输入sku或upc！", "val")
            Dim p = ExportProduct(code)
            If p Is Nothing Then Return Fail("sku/upc " & code & " not found! 商品不存在！", "notFound")
            Return Ok(ProductInfo(p))
        End Function

        ''' <summary>The provinces of the areas (cities), each once.</summary>
        <Action("getProvinceList")>
        Public Shared Function GetProvinceList(req As Incoming) As JObject
            Dim names = Store.Table("cities").OfType(Of JObject)().Select(Function(c) Store.Text(c("province"))).Where(Function(n) n <> "").Distinct().ToList()
            Return Ok(New JArray(names.Select(Function(n) New JObject From {{"province", n}})))
        End Function

        Private Shared Function ExportBatchType(channel As String) As String
            Return If(channel = "2", "BC", "CC")
        End Function

        ''' <summary>
        ''' The batches of a channel (shippingChanel; 0 or none: every channel), or the one of batchId (its row id or its
        ''' code), open ones (isClosed 0, the default) or closed ones (1), newest first, at most limit.
        ''' </summary>
        <Action("getExportBatchId")>
        Public Shared Function GetExportBatchId(req As Incoming) As JObject
            Dim channel = req.Field("shippingChanel").Trim()
            Dim batchId = req.Field("batchId").Trim()
            Dim closed = If(req.Field("isClosed").Trim() = "", "0", req.Field("isClosed").Trim())
            Dim found = Store.Table("exportBatches").OfType(Of JObject)().Where(
                Function(b) (channel = "" OrElse channel = "0" OrElse Store.Text(b("shippingChanel")) = channel) AndAlso
                            (batchId = "" OrElse batchId = "0" OrElse Store.Text(b("id")) = batchId OrElse Store.Text(b("batchId")) = batchId) AndAlso
                            Store.Text(b("isClosed")) = closed).
                OrderByDescending(Function(b) CLng(Val(Store.Text(b("id"))))).ToList()
            Dim limit As Integer
            If Integer.TryParse(req.Field("limit"), limit) AndAlso limit > 0 Then found = found.Take(limit).ToList()
            If found.Count = 0 Then Return ExportNone(If(closed = "0", "该渠道没有开放的批次！", "没有找到批次！"))
            Return Ok(New JArray(found))
        End Function

        ''' <summary>newOrders: opens a new batch of the channel (1 CC, 2 BC); its code is the type, the date and a count.</summary>
        <Action("insertExportBatch")>
        Public Shared Function InsertExportBatch(req As Incoming) As JObject
            Dim channel = req.Field("shippingChanel").Trim()
            If channel <> "1" AndAlso channel <> "2" Then Return Fail("请选择渠道！", "shippingChanel")
            Dim open = Store.Where("exportBatches", New Dictionary(Of String, String) From {{"shippingChanel", channel}, {"isClosed", "0"}}, Nothing)
            If open.Count > 0 Then Return Fail("该渠道已有开放的批次：" & Store.Text(open(0)("batchId")), "exists")
            Dim type = ExportBatchType(channel)
            Dim prefix = type & DateTime.Now.ToString("yyyyMMdd") & "-"
            Dim n = Store.Table("exportBatches").OfType(Of JObject)().Count(Function(b) Store.Text(b("batchId")).StartsWith(prefix)) + 1
            Dim row As New JObject From {{"batchId", prefix & n}, {"shippingChanel", channel}, {"type", type}, {"maxName", ExportMaxName},
                                         {"isClosed", "0"}, {"creationTime", ExportTime()}, {"operator", ExportUser(req)}}
            Store.Add("exportBatches", row)
            Return Ok(row, "批次" & Store.Text(row("batchId")) & "已创建！")
        End Function

        ''' <summary>newOrders (user id field, warehouse button): the receiver kept for a user id.</summary>
        <Action("getExportAddress")>
        Public Shared Function GetExportAddress(req As Incoming) As JObject
            Dim userId = req.Field("userId").Trim()
            If userId = "" Then Return Fail("请输入用户id！", "userId")
            Dim addr = Store.Rows("exportAddresses", "userId", userId).LastOrDefault()
            If addr Is Nothing Then Return Fail("用户" & userId & "没有地址记录！", "notFound")
            Return Ok(addr)
        End Function

        Private Shared Function ExportArrayField(req As Incoming, name As String, ByRef err As JObject) As JArray
            Try
                Dim a = JArray.Parse(req.Field(name))
                Return a
            Catch ex As Exception
                err = Fail(name & " 数据格式错误！", name)
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' newOrders: a main order with its packages (orders: each with its local id, receiver and address) and their
        ''' goods (goods: parentId, sku, qty) in an open batch. A receiver name may have at most the batch's maxName
        ''' packages in it. Each package gets a tracking number; answers {orderId, subOrder[{parentId, trackingNumber}]}.
        ''' The receiver is kept as the user id's address.
        ''' </summary>
        <Action("addExportOrder")>
        Public Shared Function AddExportOrder(req As Incoming) As JObject
            If req.Field("name").Trim() = "" Then Return Fail("收件人姓名不可为空！", "name")
            If req.Field("phone").Trim() = "" Then Return Fail("收件人电话不可为空！", "phone")
            If req.Field("address").Trim() = "" Then Return Fail("收件人地址不可为空！", "address")
            Dim batch = Store.Find("exportBatches", "batchId", req.Field("batchId").Trim())
            If batch Is Nothing Then Return Fail("批次" & req.Field("batchId") & "不存在！", "batchId")
            If Store.Text(batch("isClosed")) <> "0" Then Return Fail("批次" & req.Field("batchId") & "已关闭！", "batchId")
            Dim err As JObject = Nothing
            Dim packages = ExportArrayField(req, "orders", err)
            If packages Is Nothing Then Return err
            Dim goods = ExportArrayField(req, "goods", err)
            If goods Is Nothing Then Return err
            If packages.Count = 0 Then Return Fail("无子订单信息！", "orders")
            For Each p As JObject In packages
                Dim pid = Store.Text(p("id"))
                If Not goods.Any(Function(g) Store.Text(g("parentId")) = pid) Then Return Fail("包裹" & pid & "没有商品！", "goods")
                If Store.Text(p("name")).Trim() = "" Then Return Fail("包裹" & pid & "收件人姓名不可为空！", "orders")
            Next
            For Each g As JObject In goods
                If ExportProduct(Store.Text(g("sku"))) Is Nothing Then Return Fail("sku " & Store.Text(g("sku")) & "不存在！", "goods")
                If Val(Store.Text(g("qty"))) <= 0 Then Return Fail("sku " & Store.Text(g("sku")) & "数量错误！", "goods")
            Next
            Dim maxName = CInt(Val(Store.Text(batch("maxName"))))
            If maxName > 0 Then
                Dim batchOrders = Store.Rows("exportOrders", "batchId", Store.Text(batch("batchId"))).Select(Function(o) Store.Text(o("id"))).ToList()
                For Each nameGroup In packages.GroupBy(Function(p) Store.Text(p("name")).Trim())
                    Dim inBatch = Store.Table("exportSubOrders").OfType(Of JObject)().Count(
                        Function(s) batchOrders.Contains(Store.Text(s("orderId"))) AndAlso Store.Text(s("name")).Trim() = nameGroup.Key)
                    If inBatch + nameGroup.Count() > maxName Then
                        Return Fail("批次" & Store.Text(batch("batchId")) & "中" & nameGroup.Key & "已有" & inBatch & "个包裹，同名最多允许" & maxName & "个！", "maxName")
                    End If
                Next
            End If

            Dim area = Store.Find("cities", "id", req.Field("areaCode"))
            Dim main As New JObject From {
                {"userId", req.Field("userId")}, {"nickName", req.Field("nickName")}, {"name", req.Field("name")}, {"phone", req.Field("phone")},
                {"areaCode", req.Field("areaCode")}, {"province", If(area Is Nothing, "", Store.Text(area("province")))},
                {"city", If(area Is Nothing, "", Store.Text(area("city")))}, {"address", req.Field("address")},
                {"orderNote", req.Field("orderNote")}, {"platformName", req.Field("platformName")}, {"orderSn", req.Field("orderSn")},
                {"warehouseId", req.Field("warehouseId")}, {"batchId", Store.Text(batch("batchId"))}, {"chanel", Store.Text(batch("type"))},
                {"weight", ""}, {"orderStatus", "1"}, {"isReport", "0"}, {"idCardid", ""},
                {"operator", ExportUser(req)}, {"creationTime", ExportTime()}}
            Dim orderId = Store.Add("exportOrders", main)
            Dim answer As New JArray
            For Each p As JObject In packages
                Dim sub1 As New JObject From {
                    {"orderId", orderId}, {"trackNum", ""}, {"userId", Store.Text(p("userName"))}, {"nickName", Store.Text(p("nickName"))},
                    {"name", Store.Text(p("name"))}, {"phone", Store.Text(p("phone"))}, {"areaCode", Store.Text(p("areaCode"))},
                    {"address", Store.Text(p("address"))}, {"platformName", Store.Text(p("platformName"))}, {"orderSn", Store.Text(p("orderSn"))},
                    {"orderNote", Store.Text(p("note"))}}
                Dim subId = Store.Add("exportSubOrders", sub1)
                sub1("trackNum") = "TL" & DateTime.Now.ToString("yyMMdd") & subId.ToString("D6") & "CN"
                Dim pid = Store.Text(p("id"))
                For Each g As JObject In goods.Where(Function(x) Store.Text(x("parentId")) = pid)
                    Dim pr = ProductInfo(ExportProduct(Store.Text(g("sku"))))
                    Store.Add("exportOrderGoods", New JObject From {
                        {"orderId", orderId}, {"subOrderId", subId}, {"sku", pr("sku")}, {"upc", pr("upc")}, {"name", pr("cnName")},
                        {"color", pr("colorCn")}, {"model", pr("model")}, {"size", pr("size")}, {"qty", CInt(Val(Store.Text(g("qty"))))},
                        {"imgPath", pr("imgPath")}, {"weight", pr("weight")}})
                Next
                answer.Add(New JObject From {{"parentId", p("id")}, {"trackingNumber", sub1("trackNum")}})
            Next
            Store.Save("exportSubOrders")

            Dim userId = req.Field("userId").Trim()
            If userId <> "" Then
                Dim addr As New JObject From {{"userId", userId}, {"nickName", req.Field("nickName")}, {"name", req.Field("name")}, {"phone", req.Field("phone")},
                                              {"province", main("province")}, {"areaCode", req.Field("areaCode")}, {"address", req.Field("address")}}
                If Store.Update("exportAddresses", "userId", userId, addr) = 0 Then Store.Add("exportAddresses", addr)
            End If
            Return Ok(New JObject From {{"orderId", orderId}, {"subOrder", answer}}, "订单" & orderId & "已创建！")
        End Function

        ''' <summary>A main order as a row of the order list.</summary>
        Private Shared Function ExportListRow(o As JObject) As JObject
            Dim id = Store.Text(o("id"))
            Dim subs = Store.Rows("exportSubOrders", "orderId", id)
            Dim row = CType(o.DeepClone(), JObject)
            row("subOrderQty") = subs.Count
            row("provinceCity") = Store.Text(o("province")) & Store.Text(o("city"))
            row("trackingNumber") = String.Join(",", subs.Select(Function(s) Store.Text(s("trackNum"))))
            Return row
        End Function

        ''' <summary>
        ''' exportOrderList: the main orders matching the fields sent (orderId, username, name, phone, batchId; sku, upc or
        ''' itemTile among their goods; trackNumber among their packages; weightStatus 1: not weighed yet; isReport 0/1:
        ''' not declared / declared, other values any), newest first, by page.
        ''' </summary>
        <Action("getExportOrderList")>
        Public Shared Function GetExportOrderList(req As Incoming) As JObject
            Dim has = Function(v As JToken, text As String) Store.Text(v).IndexOf(text.Trim(), StringComparison.OrdinalIgnoreCase) >= 0
            Dim found = Store.Table("exportOrders").OfType(Of JObject)().ToList()
            Dim f = Function(name As String) req.Field(name).Trim()
            If f("orderId") <> "" Then found = found.Where(Function(o) Store.Text(o("id")) = f("orderId")).ToList()
            If f("orderStatus") <> "" Then found = found.Where(Function(o) Store.Text(o("orderStatus")) = f("orderStatus")).ToList()
            If f("username") <> "" Then found = found.Where(Function(o) has(o("userId"), f("username"))).ToList()
            If f("name") <> "" Then found = found.Where(Function(o) has(o("name"), f("name"))).ToList()
            If f("phone") <> "" Then found = found.Where(Function(o) has(o("phone"), f("phone"))).ToList()
            If f("batchId") <> "" Then found = found.Where(Function(o) Store.Text(o("batchId")) = f("batchId")).ToList()
            If f("weightStatus") = "1" Then found = found.Where(Function(o) Val(Store.Text(o("weight"))) <= 0).ToList()
            If f("isReport") = "0" OrElse f("isReport") = "1" Then found = found.Where(Function(o) If(Store.Text(o("isReport")) = "1", "1", "0") = f("isReport")).ToList()
            If f("sku") <> "" OrElse f("upc") <> "" OrElse f("itemTile") <> "" Then
                Dim ids = Store.Table("exportOrderGoods").OfType(Of JObject)().Where(
                    Function(g) (f("sku") = "" OrElse String.Equals(Store.Text(g("sku")), f("sku"), StringComparison.OrdinalIgnoreCase)) AndAlso
                                (f("upc") = "" OrElse Store.Text(g("upc")) = f("upc")) AndAlso
                                (f("itemTile") = "" OrElse has(g("name"), f("itemTile")))).Select(Function(g) Store.Text(g("orderId"))).ToList()
                found = found.Where(Function(o) ids.Contains(Store.Text(o("id")))).ToList()
            End If
            If f("trackNumber") <> "" Then
                Dim ids = Store.Table("exportSubOrders").OfType(Of JObject)().Where(Function(s) has(s("trackNum"), f("trackNumber"))).Select(Function(s) Store.Text(s("orderId"))).ToList()
                found = found.Where(Function(o) ids.Contains(Store.Text(o("id")))).ToList()
            End If
            found = found.OrderByDescending(Function(o) CLng(Val(Store.Text(o("id"))))).ToList()
            Dim size As Integer
            If Integer.TryParse(f("page_size"), size) AndAlso size > 0 Then
                Dim page = Math.Max(1, CInt(Val(f("page"))))
                found = found.Skip((page - 1) * size).Take(size).ToList()
            End If
            Return Ok(New JArray(found.Select(Function(o) ExportListRow(o))), found.Count & " order(s)")
        End Function

        ''' <summary>exportOrderList: a main order, its packages and their goods.</summary>
        <Action("getExportOrderInfo")>
        Public Shared Function GetExportOrderInfo(req As Incoming) As JObject
            Dim o = Store.Find("exportOrders", "id", req.Field("orderId").Trim())
            If o Is Nothing Then Return Fail("订单" & req.Field("orderId") & "不存在！", "notFound")
            Dim id = Store.Text(o("id"))
            Dim main As New JObject
            For Each n In {"userId", "name", "nickName", "phone", "province", "city", "address", "orderNote", "platformName", "orderSn", "creationTime", "operator"}
                main(n) = Store.Text(o(n))
            Next
            Dim subs As New JArray
            For Each s In Store.Rows("exportSubOrders", "orderId", id)
                Dim r As New JObject From {{"id", s("id")}}
                For Each n In {"trackNum", "userId", "name", "phone", "areaCode", "address", "platformName", "orderSn", "nickName", "orderNote"}
                    r(n) = Store.Text(s(n))
                Next
                subs.Add(r)
            Next
            Dim goods As New JArray
            For Each g In Store.Rows("exportOrderGoods", "orderId", id)
                Dim r As New JObject From {{"subOrderId", g("subOrderId")}, {"qty", g("qty")}}
                For Each n In {"sku", "upc", "name", "color", "model", "size", "imgPath"}
                    r(n) = Store.Text(g(n))
                Next
                goods.Add(r)
            Next
            Return Ok(New JObject From {{"mainOrderInfo", main}, {"subOrderInfo", subs}, {"orderGoods", goods}})
        End Function

        ''' <summary>The customs record a sku is related to, or Nothing.</summary>
        Private Shared Function ExportRecordOf(sku As String) As JObject
            Dim rel = Store.Find("customRelations", "sku", sku)
            If rel Is Nothing Then Return Nothing
            Return Store.Find("customRecords", "id", Store.Text(rel("customRecordId")))
        End Function

        Private Shared Function ExportCcTax(record As JObject) As Double
            Dim rate = If(Store.Text(record("ccTaxRate")) = "", ExportCcTaxRate, Val(Store.Text(record("ccTaxRate"))))
            Return Math.Round(Val(Store.Text(record("ccPrice"))) * rate, 2)
        End Function

        Private Shared Function ExportIdCard(card As JObject) As JObject
            Return New JObject From {{"id", card("id")}, {"name", Store.Text(card("name"))}, {"idNumber", Store.Text(card("idNumber"))},
                                     {"expirationDate", Store.Text(card("expirationDate"))}, {"front", Store.Text(card("front"))}, {"back", Store.Text(card("back"))}}
        End Function

        ''' <summary>
        ''' exportOrderList (customs declaration): the order's receiver and batch, its ID card (the one it was declared
        ''' with, else the first kept under the receiver's name, else False) and its goods by sku with their customs
        ''' record (itemName, itemSku, bcPrice, ccPrice, ccTax per piece; empty when the sku has none).
        ''' </summary>
        <Action("getOrderCustomData")>
        Public Shared Function GetOrderCustomData(req As Incoming) As JObject
            Dim o = Store.Find("exportOrders", "id", req.Field("orderId").Trim())
            If o Is Nothing Then Return Fail("订单" & req.Field("orderId") & "不存在！", "notFound")
            Dim id = Store.Text(o("id"))
            Dim basic As New JObject From {
                {"isReport", If(Store.Text(o("isReport")) = "1", "1", "0")}, {"orderId", id}, {"batchId", Store.Text(o("batchId"))},
                {"name", Store.Text(o("name"))}, {"phone", Store.Text(o("phone"))}, {"province", Store.Text(o("province"))},
                {"city", Store.Text(o("city"))}, {"address", Store.Text(o("address"))}, {"weight", Store.Text(o("weight"))},
                {"shippingChanel", Store.Text(o("chanel"))}}
            Dim card As JObject = Nothing
            If Store.Text(o("idCardid")) <> "" Then card = Store.Find("idCards", "id", Store.Text(o("idCardid")))
            If card Is Nothing Then card = Store.Find("idCards", "name", Store.Text(o("name")).Trim())
            Dim items As New JArray
            For Each g In Store.Rows("exportOrderGoods", "orderId", id).GroupBy(Function(x) Store.Text(x("sku")), StringComparer.OrdinalIgnoreCase)
                Dim first = g.First()
                Dim item As New JObject From {
                    {"sku", Store.Text(first("sku"))}, {"upc", Store.Text(first("upc"))}, {"name", Store.Text(first("name"))},
                    {"color", Store.Text(first("color"))}, {"size", Store.Text(first("size"))}, {"imgPath", Store.Text(first("imgPath"))},
                    {"qty", g.Sum(Function(x) CInt(Val(Store.Text(x("qty")))))}, {"weight", Store.Text(first("weight"))}}
                Dim record = ExportRecordOf(g.Key)
                If record Is Nothing Then
                    item("itemName") = "" : item("itemSku") = ""
                    item("bcPrice") = JValue.CreateNull() : item("ccPrice") = JValue.CreateNull() : item("ccTax") = JValue.CreateNull()
                Else
                    item("itemName") = Store.Text(record("itemName")) : item("itemSku") = Store.Text(record("itemSku"))
                    item("bcPrice") = Val(Store.Text(record("bcPrice"))) : item("ccPrice") = Val(Store.Text(record("ccPrice")))
                    item("ccTax") = ExportCcTax(record)
                End If
                items.Add(item)
            Next
            Return Ok(New JObject From {{"basicInfo", basic}, {"idInfo", If(card Is Nothing, New JValue(False), ExportIdCard(card))}, {"itemsInfo", items}})
        End Function

        ''' <summary>
        ''' exportOrderList: declares the order to customs with an ID card and its goods (goods: sku, reportQty,
        ''' customRecordName, customRecordSku); each declared sku needs its customs record.
        ''' </summary>
        <Action("addCustomReport")>
        Public Shared Function AddCustomReport(req As Incoming) As JObject
            Dim o = Store.Find("exportOrders", "id", req.Field("orderId").Trim())
            If o Is Nothing Then Return Fail("订单" & req.Field("orderId") & "不存在！", "notFound")
            If Store.Text(o("isReport")) = "1" Then Return Fail("订单" & Store.Text(o("id")) & "已申报！", "isReport")
            Dim card = Store.Find("idCards", "id", req.Field("idCardId").Trim())
            If card Is Nothing Then Return Fail("身份证" & req.Field("idCardId") & "不存在！", "idCardId")
            Dim err As JObject = Nothing
            Dim goods = ExportArrayField(req, "goods", err)
            If goods Is Nothing Then Return err
            Dim declared = goods.OfType(Of JObject)().Where(Function(g) Val(Store.Text(g("reportQty"))) > 0).ToList()
            If declared.Count = 0 Then Return Fail("申报商品不可为空！", "goods")
            For Each g In declared
                If Store.Text(g("customRecordSku")).Trim() = "" Then Return Fail("sku " & Store.Text(g("sku")) & " 没有海关备案信息，不能申报！", "goods")
            Next
            Store.Add("customReports", New JObject From {{"orderId", Store.Text(o("id"))}, {"idCardId", Store.Text(card("id"))}, {"goods", New JArray(declared)},
                                                         {"operator", ExportUser(req)}, {"creationTime", ExportTime()}})
            o("isReport") = "1"
            o("idCardid") = Store.Text(card("id"))
            Store.Save("exportOrders")
            Return Ok(Store.Text(o("id")), "订单" & Store.Text(o("id")) & "申报成功！")
        End Function

        ''' <summary>exportOrderList: takes back the order's customs declaration.</summary>
        <Action("deleteCustomReport")>
        Public Shared Function DeleteCustomReport(req As Incoming) As JObject
            Dim o = Store.Find("exportOrders", "id", req.Field("orderId").Trim())
            If o Is Nothing Then Return Fail("订单" & req.Field("orderId") & "不存在！", "notFound")
            If Store.Text(o("isReport")) <> "1" Then Return Fail("订单" & Store.Text(o("id")) & "未申报！", "isReport")
            Store.Delete("customReports", "orderId", Store.Text(o("id")))
            o("isReport") = "0"
            o("idCardid") = ""
            Store.Save("exportOrders")
            Return Ok(Store.Text(o("id")), "订单" & Store.Text(o("id")) & "的申报信息已删除！")
        End Function

        ''' <summary>exportOrderList: the ID cards whose name contains the name sent.</summary>
        <Action("searchIdCard")>
        Public Shared Function SearchIdCard(req As Incoming) As JObject
            Dim name = req.Field("name").Trim()
            If name = "" Then Return Fail("请输入身份证姓名！", "name")
            Dim found = Store.Table("idCards").OfType(Of JObject)().Where(Function(c) Store.Text(c("name")).Contains(name)).ToList()
            If found.Count = 0 Then Return ExportNone("没有找到" & name & "的身份证信息！")
            Return Ok(New JArray(found.Select(Function(c) ExportIdCard(c))))
        End Function

        ''' <summary>
        ''' customRecordProducts, exportOrderList: customs records with the skus related to them, a row a record and
        ''' sku (interSku, interUpc, cnName, colorCN, size, imgPath, weight of the product; ccTax per piece). Filters:
        ''' recordId, recordName (in itemName), sku, upc, itemTitle (in the product name); isBind 1: records without a sku.
        ''' </summary>
        <Action("getCustomRecordProducts")>
        Public Shared Function GetCustomRecordProducts(req As Incoming) As JObject
            Dim f = Function(name As String) req.Field(name).Trim()
            Dim has = Function(v As String, text As String) v.IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0
            Dim rows As New JArray
            For Each record In Store.Table("customRecords").OfType(Of JObject)()
                If f("recordId") <> "" AndAlso Store.Text(record("id")) <> f("recordId") Then Continue For
                If f("recordName") <> "" AndAlso Not has(Store.Text(record("itemName")), f("recordName")) Then Continue For
                Dim skus = Store.Rows("customRelations", "customRecordId", Store.Text(record("id"))).Select(Function(r) Store.Text(r("sku"))).ToList()
                If f("isBind") = "1" Then
                    If skus.Count > 0 Then Continue For
                    skus = New List(Of String) From {""}
                ElseIf skus.Count = 0 Then
                    skus.Add("")
                End If
                For Each sku In skus
                    Dim p = If(sku = "", Nothing, ExportProduct(sku))
                    Dim info = If(p Is Nothing, Nothing, ProductInfo(p))
                    Dim row = CType(record.DeepClone(), JObject)
                    row("interSku") = sku
                    row("interUpc") = If(info Is Nothing, "", Store.Text(info("upc")))
                    row("cnName") = If(info Is Nothing, "", Store.Text(info("cnName")))
                    row("colorCN") = If(info Is Nothing, "", Store.Text(info("colorCn")))
                    row("size") = If(info Is Nothing, "", Store.Text(info("size")))
                    row("imgPath") = If(info Is Nothing, "", Store.Text(info("imgPath")))
                    row("weight") = If(info Is Nothing, "", Store.Text(info("weight")))
                    row("ccTax") = ExportCcTax(record)
                    If f("sku") <> "" AndAlso Not has(sku, f("sku")) Then Continue For
                    If f("upc") <> "" AndAlso Not has(Store.Text(row("interUpc")), f("upc")) Then Continue For
                    If f("itemTitle") <> "" AndAlso Not has(Store.Text(row("cnName")), f("itemTitle")) Then Continue For
                    rows.Add(row)
                Next
            Next
            If rows.Count = 0 Then Return ExportNone("没有找到海关备案信息！")
            Return Ok(rows)
        End Function

        ''' <summary>An order's ship-by day: its shipByDate, else the day after it was paid (or made).</summary>
        Private Shared Function PickDueDate(o As JObject) As Date
            Dim d As Date
            If Date.TryParse(Store.Text(o("shipByDate")), d) Then Return d.Date
            If Date.TryParse(FirstText(o, "paymentDate", "creationDate"), d) Then Return d.Date.AddDays(1)
            Return Date.MaxValue
        End Function

        ''' <summary>The carrier an order ships with: its carrierName, else the carrier of its shippingServiceCode.</summary>
        Private Shared Function PickCarrier(o As JObject) As String
            Dim name = FirstText(o, "carrierName")
            If name <> "" Then Return name
            Dim c = Store.Find("carriers", "serviceCode", Store.Text(o("shippingServiceCode")))
            Return If(c Is Nothing, "", Store.Text(c("carrierName")))
        End Function

        ''' <summary>
        ''' pickup: the picking list, a row a sku, of the orders of a status (orderStatusId: 0 or none = awaiting shipment,
        ''' status 1; 5 pre-printed; 6 pre-printed out of stock) that are not on hold: the quantity still to ship (qty and
        ''' quantity), how many orders want it, its stock (inventory) and location, the notes of its lines (messages,
        ''' isNotice 1), the earliest order date, and the next purchase order bringing it. dueToday 1: only orders due to
        ''' ship by today; personalized 1: only orders with a personalized item; carrierName (All: any): only orders of that carrier;
        ''' sortByLocation 1: by location, else by sku. msg is how many of the orders are on hold.
        ''' </summary>
        <Action("createPickupOrder")>
        Public Shared Function CreatePickupOrder(req As Incoming) As JObject
            Dim status = req.Field("orderStatusId").Trim()
            If status = "" OrElse status = "0" Then status = "1"
            Dim orders = Store.Table("orders").OfType(Of JObject)().Where(Function(o) Store.Text(o("orderStatusId")) = status).ToList()
            If req.Field("dueToday") = "1" Then orders = orders.Where(Function(o) PickDueDate(o) <= Date.Today).ToList()
            If req.Field("personalized") = "1" Then
                orders = orders.Where(Function(o) If(o("orderGoods"), New JArray()).OfType(Of JObject)().Any(
                    Function(g) Store.Text(g("isCustom")) = "1" OrElse Store.Text(g("personalization")) <> "")).ToList()
            End If
            Dim carrier = req.Field("carrierName").Trim()
            If carrier <> "" AndAlso Not carrier.Equals("All", StringComparison.OrdinalIgnoreCase) Then orders = orders.Where(Function(o) PickCarrier(o).IndexOf(carrier, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
            Dim onHold = orders.Where(Function(o) Store.Text(o("onHold")) = "1").ToList()
            orders = orders.Where(Function(o) Store.Text(o("onHold")) <> "1").ToList()

            Dim lines = orders.SelectMany(Function(o) If(o("orderGoods"), New JArray()).OfType(Of JObject)().Select(Function(g) New With {.order = o, .line = g})).
                Where(Function(x) Store.Text(x.line("sku")) <> "" AndAlso Val(Store.Text(x.line("orderQuantity"))) - Val(Store.Text(x.line("sentQuantity"))) > 0).ToList()
            Dim rows As New List(Of JObject)
            For Each g In lines.GroupBy(Function(x) Store.Text(x.line("sku")), StringComparer.OrdinalIgnoreCase)
                Dim p = Store.Find("products", "sku", g.Key)
                Dim info = If(p Is Nothing, Nothing, ProductInfo(p))
                Dim line0 = g.First().line
                Dim qty = g.Sum(Function(x) CInt(Val(Store.Text(x.line("orderQuantity"))) - Val(Store.Text(x.line("sentQuantity")))))
                Dim notes = g.Select(Function(x) FirstText(x.line, "note", "skuNote")).Where(Function(n) n <> "").Distinct().ToList()
                If info IsNot Nothing AndAlso Store.Text(info("skuNote")) <> "" Then notes.Insert(0, Store.Text(info("skuNote")))
                Dim dates = g.Select(Function(x) FirstText(x.order, "paymentDate", "creationDate")).Where(Function(d) d <> "").OrderBy(Function(d) d).ToList()
                Dim row As New JObject From {
                    {"sku", If(info Is Nothing, Store.Text(line0("sku")), Store.Text(info("sku")))},
                    {"upc", If(info Is Nothing, "", Store.Text(info("upc")))},
                    {"enName", If(info Is Nothing, FirstText(line0, "enName", "title"), Store.Text(info("enName")))},
                    {"colorEn", If(info Is Nothing, FirstText(line0, "colorEN", "colorEn"), Store.Text(info("colorEn")))},
                    {"size", If(info Is Nothing, FirstText(line0, "size"), Store.Text(info("size")))},
                    {"imgPath", If(info Is Nothing, FirstText(line0, "imgPath"), Store.Text(info("imgPath")))},
                    {"qty", qty}, {"quantity", qty}, {"orderQty", g.Select(Function(x) x.order).Distinct().Count()},
                    {"inventory", If(info Is Nothing, 0, CInt(Val(Store.Text(info("quantity")))))},
                    {"location", If(info Is Nothing, "", Store.Text(info("location")))},
                    {"minDate", If(dates.Count = 0, "", dates(0))},
                    {"isNotice", If(notes.Count > 0, "1", "0")}, {"messages", String.Join(vbCrLf, notes)},
                    {"eta", ""}, {"batch", ""}}
                Dim open = Store.Rows("poItems", "sku", g.Key).Select(Function(i) Store.Find("purchaseOrders", "poId", Store.Text(i("poId")))).
                    Where(Function(po) po IsNot Nothing AndAlso Store.Text(po("isReceived")) <> "1").OrderBy(Function(po) Store.Text(po("eta"))).FirstOrDefault()
                If open IsNot Nothing Then
                    row("eta") = Store.Text(open("eta"))
                    row("batch") = Store.Text(open("poId"))
                End If
                rows.Add(row)
            Next
            If req.Field("sortByLocation") = "1" Then
                rows = rows.OrderBy(Function(r) If(Store.Text(r("location")) = "", 1, 0)).ThenBy(Function(r) Store.Text(r("location"))).ThenBy(Function(r) Store.Text(r("sku"))).ToList()
            Else
                rows = rows.OrderBy(Function(r) Store.Text(r("sku"))).ToList()
            End If
            Return Ok(New JArray(rows), onHold.Count.ToString())
        End Function

        ''' <summary>pickup: the labels of the pre-printed orders (status 5) to keep on this computer, as full URLs.</summary>
        <Action("downloadPrepaidShippingLabels")>
        Public Shared Function DownloadPrepaidShippingLabels(req As Incoming) As JObject
            Dim prePrinted = Store.Table("orders").OfType(Of JObject)().Where(Function(o) Store.Text(o("orderStatusId")) = "5").
                Select(Function(o) Store.Text(If(o("orderId"), o("id")))).ToList()
            Dim labels As New JArray
            For Each s In Store.Table("shipments").OfType(Of JObject)()
                If Store.Text(s("void")) = "1" OrElse Store.Text(s("isReturnLabel")) = "1" Then Continue For
                If Not prePrinted.Contains(Store.Text(s("orderId"))) Then Continue For
                For Each url In Store.Text(s("labelUrl")).Split(","c).Select(Function(u) u.Trim()).Where(Function(u) u <> "")
                    labels.Add(New JObject From {{"labelurl", If(url.StartsWith("http", StringComparison.OrdinalIgnoreCase), url, req.BaseUrl & url.TrimStart("/"c))}})
                Next
            Next
            Return Ok(labels, labels.Count & " label(s)")
        End Function
    End Class
End Namespace

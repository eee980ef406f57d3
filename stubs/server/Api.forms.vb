' Stand-in server: the actions posted by the program's own controls and forms that were missing from src/
' (holdOrder, cases, orderFile, textmessage, amazonPnl, outScan, labelVerify, poList, quote, createBundle,
' ProductInfomation). Each works on the store as the callers expect; see each action's summary.

Namespace StandInServer
    Partial Public Class Api

        Private Shared Function FormsTime() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function FormsUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        ''' <summary>holdOrder: puts the order(s) on hold with a reason and a note; answers the hold as the order shows it.</summary>
        <Action("holdOrder")>
        Public Shared Function HoldOrder(req As Incoming) As JObject
            Dim reason = Store.Find("holdReasons", "id", req.Field("holdReasonId"))
            If reason Is Nothing Then Return Fail("Please choose a hold reason!", "holdReasonId")
            Dim hold As New JObject From {{"onHold", "1"}, {"holdReasonId", Store.Text(reason("id"))}, {"holdReason", Store.Text(reason("reason"))},
                                          {"holdNote", req.Field("note")}, {"holdBy", FormsUser(req)}, {"holdTime", FormsTime()}}
            If req.Field("orderId") = "" OrElse Store.Update("orders", "id", req.Field("orderId"), hold) = 0 Then Return Fail("order not found!", "notFound")
            hold("orderId") = req.Field("orderId")
            Return Ok(hold, "order is on hold!")
        End Function

        ''' <summary>holdOrder: takes the order(s) off hold.</summary>
        <Action("releaseHoldOrder")>
        Public Shared Function ReleaseHoldOrder(req As Incoming) As JObject
            Dim clear As New JObject From {{"onHold", "0"}, {"holdReasonId", ""}, {"holdReason", ""}, {"holdNote", ""}, {"holdBy", ""}, {"holdTime", ""}}
            If req.Field("orderId") = "" OrElse Store.Update("orders", "id", req.Field("orderId"), clear) = 0 Then Return Fail("order not found!", "notFound")
            Return Ok(req.Field("orderId"), "hold removed!")
        End Function

        ''' <summary>cases: the order's returns, eBay cases (inquiries) and payment disputes, each as {id, sn, status, creationDate}.</summary>
        <Action("getOrderCases")>
        Public Shared Function GetOrderCases(req As Incoming) As JObject
            Dim ids = req.Field("orderId")
            If ids = "" Then Return Fail("order Id is missing!", "orderId")
            Dim pick = Function(table As String, sn As String, time As String) As JArray
                           Return New JArray(Store.Rows(table, "orderId", ids).Select(
                               Function(r) New JObject From {{"id", r("id")}, {"sn", Store.Text(r(sn))}, {"status", Store.Text(r("status"))}, {"creationDate", Store.Text(r(time))}}))
                       End Function
            Return Ok(New JObject From {{"returns", pick("returns", "returnSn", "createTime")},
                                        {"cases", pick("inquiries", "inquirySn", "creationDate")},
                                        {"disputes", pick("paymentDisputes", "disputeSn", "openDate")}})
        End Function

        ''' <summary>The files kept with an order, as orderDetail's "orderFiles" lists them.</summary>
        Public Shared Function FilesOfOrder(orderId As String) As JArray
            Return New JArray(Store.Rows("orderFiles", "orderId", orderId))
        End Function

        ''' <summary>orderFile: keeps an uploaded file (multipart field "file") with the order; answers the order's files.</summary>
        <Action("uploadOrderFile")>
        Public Shared Function UploadOrderFile(req As Incoming) As JObject
            Dim orderId = req.Field("orderId")
            If orderId = "" Then Return Fail("order Id is missing!", "orderId")
            If Not req.Files.ContainsKey("file") Then Return Fail("no file uploaded!", "file")
            Dim name = Path.GetFileName(req.FileNames("file").Replace("\"c, "/"c))
            Dim rel = Store.SaveFile("CallaLia/orderFiles/" & orderId, name, req.Files("file"))
            Store.Add("orderFiles", New JObject From {{"orderId", orderId}, {"fileName", name}, {"path", rel}, {"uploadBy", FormsUser(req)}, {"uploadTime", FormsTime()}})
            Return Ok(FilesOfOrder(orderId), "file uploaded!")
        End Function

        ''' <summary>
        ''' order and textmessage: sends a text message. It is kept with the messages (txtMessages) as an outbound one,
        ''' from fromPhoneNumber or else from the store's phone.
        ''' </summary>
        <Action("sendSMS")>
        Public Shared Function SendSMS(req As Incoming) As JObject
            Dim toNumber = req.Field("phoneNumber")
            If toNumber = "" Then Return Fail("phone number is required!", "phoneNumber")
            If req.Field("content").Trim() = "" Then Return Fail("message is required!", "content")
            Dim fromNumber = req.Field("fromPhoneNumber")
            If fromNumber = "" Then
                Dim shop = Store.Find("stores", "id", req.Field("storeId"))
                If shop Is Nothing Then Return Fail("store not found!", "storeId")
                fromNumber = Store.Text(shop("phone"))
            End If
            Dim id = Store.Add("txtMessages", New JObject From {{"fromPhoneNum", fromNumber}, {"toPhoneNum", toNumber}, {"content", req.Field("content")},
                                                                 {"relatedOID", req.Field("relatedOrderId")}, {"type", "1"}, {"storeId", req.Field("storeId")},
                                                                 {"creationTime", FormsTime()}, {"operator", FormsUser(req)}, {"attachmentCount", 0}})
            Return Ok(id, "message sent!")
        End Function

        ''' <summary>amazonPnl: the Amazon store's name and its orders.</summary>
        <Action("getAmazonPanelData")>
        Public Shared Function GetAmazonPanelData(req As Incoming) As JObject
            Dim shop = Store.Find("stores", "id", req.Field("storeId"))
            If shop Is Nothing Then Return Fail("store not found!", "storeId")
            Dim orders = Store.Rows("amazonOrders", "storeId", req.Field("storeId")).Select(
                Function(r) New JObject From {{"orderId", r("orderId")}, {"receiverName", r("receiverName")}, {"purchaseDate", r("purchaseDate")},
                                              {"status", r("status")}, {"total", r("total")}})
            Return Ok(New JObject From {{"storeName", shop("storeName")}, {"orders", New JArray(orders)}})
        End Function

        Private Shared Function FormsLabelByTracking(trackingNumber As String, ByRef err As JObject) As JObject
            If trackingNumber.Trim() = "" Then err = Fail("tracking number is required!", "trackingNumber") : Return Nothing
            Dim label = Store.Find("shipments", "shipmentTrackingNumber", trackingNumber.Trim())
            If label Is Nothing Then err = Fail("label not found!", "notFound") : Return Nothing
            If Store.Text(label("void")) = "1" Then err = Fail("label is voided!", "void") : Return Nothing
            Return label
        End Function

        ''' <summary>outScan: records a package leaving with its weight; a voided, unknown or already scanned label is refused.</summary>
        <Action("outScan")>
        Public Shared Function OutScan(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim label = FormsLabelByTracking(req.Field("trackingNumber"), err)
            If label Is Nothing Then Return err
            If Store.Text(label("outScanTime")) <> "" Then Return Fail("already scanned out at " & Store.Text(label("outScanTime")), "scanned")
            Dim time = FormsTime()
            label("outScanTime") = time
            label("outScanWeight") = req.Field("weight")
            Store.Save("shipments")
            Dim scan As New JObject From {{"trackingNumber", label("shipmentTrackingNumber")}, {"weight", req.Field("weight")}, {"orderId", label("orderId")},
                                          {"carrierName", label("carrierName")}, {"scanTime", time}, {"operator", FormsUser(req)}}
            Store.Add("outScans", CType(scan.DeepClone(), JObject))
            Return Ok(scan, "scanned out!")
        End Function

        ''' <summary>labelVerify: confirms that a printed label belongs to a live shipping label and marks it verified.</summary>
        <Action("verifyLabel")>
        Public Shared Function VerifyLabel(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim label = FormsLabelByTracking(req.Field("trackingNumber"), err)
            If label Is Nothing Then Return err
            If Store.Text(label("isReturnLabel")) = "1" Then Return Fail("this is a return label!", "returnLabel")
            Dim time = FormsTime()
            label("verified") = "1"
            label("verifyTime") = time
            label("verifiedBy") = FormsUser(req)
            Store.Save("shipments")
            Return Ok(New JObject From {{"orderId", label("orderId")}, {"carrierName", label("carrierName")}, {"verifyTime", time}}, "label verified!")
        End Function

        ''' <summary>poList: purchase orders by po id, by received state, and by a sku among their items (poItems).</summary>
        <Action("getPoList")>
        Public Shared Function GetPoList(req As Incoming) As JObject
            Dim filters As New Dictionary(Of String, String)
            If req.Field("poId") <> "" Then filters("poId") = req.Field("poId")
            If req.Field("isReceived") <> "" Then filters("isReceived") = req.Field("isReceived")
            Dim found = Store.Where("purchaseOrders", filters, Nothing)
            Dim sku = req.Field("sku").Trim()
            If sku <> "" Then
                Dim withSku = Store.Table("poItems").OfType(Of JObject)().
                    Where(Function(i) Store.Text(i("sku")).IndexOf(sku, StringComparison.OrdinalIgnoreCase) >= 0).
                    Select(Function(i) Store.Text(i("poId"))).ToList()
                found = found.Where(Function(p) withSku.Contains(Store.Text(p("poId")))).ToList()
            End If
            Return Ok(New JArray(found.OrderByDescending(Function(p) Val(Store.Text(p("poId"))))))
        End Function

        ''' <summary>
        ''' quote: each carrier's rate for the package: its baseRate for the first pound and perLbRate for each further
        ''' billable pound (the greater of the weight and the size's dimensional weight, L*W*H/139, rounded up).
        ''' </summary>
        <Action("getShippingQuote")>
        Public Shared Function GetShippingQuote(req As Incoming) As JObject
            If Store.Find("orders", "id", req.Field("orderId")) Is Nothing Then Return Fail("order not found!", "notFound")
            Dim oz = Val(req.Field("weight"))
            If oz <= 0 Then Return Fail("weight is required!", "weight")
            Dim dimLb = Val(req.Field("length")) * Val(req.Field("width")) * Val(req.Field("height")) / 139
            Dim billable = Math.Max(1, Math.Ceiling(Math.Max(oz / 16, dimLb)))
            Dim rates As New JArray
            For Each c In Store.Table("carriers").OfType(Of JObject)()
                If Store.Text(c("baseRate")) = "" Then Continue For
                Dim rate = Val(Store.Text(c("baseRate"))) + Val(Store.Text(c("perLbRate"))) * (billable - 1)
                rates.Add(New JObject From {{"carrierId", c("id")}, {"carrierName", c("carrierName")}, {"parcelTypeName", c("parcelTypeName")},
                                            {"billableWeight", billable}, {"rate", Math.Round(rate, 2)}})
            Next
            If rates.Count = 0 Then Return Fail("no carrier has a rate!", "rates")
            Return Ok(New JArray(rates.OrderBy(Function(r) CDbl(r("rate")))))
        End Function

        ''' <summary>createBundle: a new bundle sku standing for skus and quantities (kept with the short keys s and q).</summary>
        <Action("addBundle")>
        Public Shared Function AddBundle(req As Incoming) As JObject
            Dim bundleSku = req.Field("bundleSku").Trim()
            If bundleSku = "" Then Return Fail("bundle sku is required!", "bundleSku")
            If Store.Find("bundles", "bundleSku", bundleSku) IsNot Nothing Then Return Fail("bundle " & bundleSku & " exists!", "exists")
            Dim goods As JArray
            Try
                goods = JArray.Parse(req.Field("bundleGoods"))
            Catch ex As Exception
                Return Fail("bundle goods are not valid!", "bundleGoods")
            End Try
            If goods.Count = 0 Then Return Fail("sku infomation is required!", "bundleGoods")
            Dim items As New JArray(goods.Select(Function(g) New JObject From {{"s", g("sku")}, {"q", CInt(Val(Store.Text(g("quantity"))))}}))
            Dim row As New JObject From {{"bundleSku", bundleSku}, {"bundleGoods", items}, {"operator", FormsUser(req)}, {"dateTime", FormsTime()}}
            Dim id = Store.Add("bundles", row)
            Return Ok(New JObject From {{"id", id}, {"operator", row("operator")}, {"dateTime", row("dateTime")}}, "bundle created!")
        End Function

        Private Shared ReadOnly formsProductSkuFields As String() = {"sku", "upc", "ColorEnName", "ColorCnName", "size", "model", "weight", "length", "width", "height", "ws_price", "onsale_price", "retail_price"}

        Private Shared Function FormsProductSkus(req As Incoming, ByRef err As JObject) As JArray
            Dim skus As JArray
            Try
                skus = JArray.Parse(req.Field("skus"))
            Catch ex As Exception
                err = Fail("skus are not valid!", "skus") : Return Nothing
            End Try
            If req.Field("ProductEnName").Trim() = "" Then err = Fail("product name is required!", "ProductEnName") : Return Nothing
            If skus.Count = 0 Then err = Fail("at least one sku is required!", "skus") : Return Nothing
            Dim names = skus.Select(Function(s) Store.Text(s("sku")).Trim()).ToList()
            If names.Any(Function(n) n = "") Then err = Fail("sku is required!", "skus") : Return Nothing
            If names.Distinct(StringComparer.OrdinalIgnoreCase).Count() <> names.Count Then err = Fail("a sku is listed twice!", "skus") : Return Nothing
            Return skus
        End Function

        Private Shared Sub FormsAddProductRows(req As Incoming, productId As Long, skus As JArray, created As String, createdBy As String)
            For Each s As JObject In skus
                Dim row As New JObject From {{"ProductId", productId}, {"ProductEnName", req.Field("ProductEnName")}, {"ProductCnName", req.Field("ProductCnName")},
                                             {"categoryId", req.Field("categoryId")}, {"brandId", req.Field("brandId")}, {"supplierId", req.Field("supplierId")},
                                             {"createdtime", created}, {"createdby", createdBy}}
                For Each f In formsProductSkuFields
                    row(f) = Store.Text(s(f)).Trim()
                Next
                Store.Add("products", row)
            Next
        End Sub

        ''' <summary>ProductInfomation: a new product with its skus, kept as one products row per sku under a new ProductId.</summary>
        <Action("addProduct")>
        Public Shared Function AddProduct(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim skus = FormsProductSkus(req, err)
            If skus Is Nothing Then Return err
            For Each s In skus
                If Store.Find("products", "sku", Store.Text(s("sku")).Trim()) IsNot Nothing Then Return Fail("sku " & Store.Text(s("sku")) & " exists!", "exists")
            Next
            Dim productId As Long = 1
            For Each r In Store.Table("products").OfType(Of JObject)()
                productId = Math.Max(productId, CLng(Val(Store.Text(r("ProductId")))) + 1)
            Next
            FormsAddProductRows(req, productId, skus, FormsTime(), FormsUser(req))
            Return Ok(New JObject From {{"productId", productId}}, "product added!")
        End Function

        ''' <summary>ProductInfomation: revises a product; its skus become the ones sent (rows of skus no longer sent are dropped).</summary>
        <Action("updateProduct")>
        Public Shared Function UpdateProduct(req As Incoming) As JObject
            Dim err As JObject = Nothing
            Dim skus = FormsProductSkus(req, err)
            If skus Is Nothing Then Return err
            Dim productId = req.Field("productId")
            Dim old = Store.Rows("products", "ProductId", productId)
            If old.Count = 0 Then Return Fail("product not found!", "notFound")
            For Each s In skus
                Dim other = Store.Find("products", "sku", Store.Text(s("sku")).Trim())
                If other IsNot Nothing AndAlso Store.Text(other("ProductId")) <> productId Then Return Fail("sku " & Store.Text(s("sku")) & " belongs to another product!", "exists")
            Next
            Dim created = Store.Text(old(0)("createdtime")), createdBy = Store.Text(old(0)("createdby"))
            Store.Delete("products", "ProductId", productId)
            FormsAddProductRows(req, CLng(productId), skus, created, createdBy)
            Return Ok(New JObject From {{"productId", productId}}, "product updated!")
        End Function
    End Class
End Namespace

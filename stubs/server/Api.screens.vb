' Stand-in server: the api.php actions of three screens of the ribbon.
' scanForm: USPS SCAN forms and DHL manifests over the labels ("shipments" rows); a form or manifest is a
'   "scanForms" row {id, carrier (the label provider, or DHL), submissionDate, manifestId, manifestTrackingNumber,
'   quantity, pdfPath (its PDF, kept in the data folder's files and served by URL), trackingNumbers}, and each of its
'   shipments gets scanFormId.
' BatchItemsEntry (and FbaLabel, productMove, purchaseOrder): inbound inventory batches. "inventoryBatches" rows
'   {id, batchLocation (a "warehouses" id), batchType (an "entryTypes" id), batchNote, poId, batchCreationDateTime,
'   batchCreationBy, isOpen}; each scanned entry is an "inventoryLogs" row {id (logId), batchId, sku, upc, quantity,
'   datetime, username} and adds its quantity to the product's "inventory".
' FbaLabel: the Amazon listings of a store's SKUs, "amazonListings" rows {storeId, sku, amazonSku (the FNSKU), amazonName}.
Imports System.Text

Namespace StandInServer

    Partial Public Class Api

        Private Shared Function ScreensNow() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        Private Shared Function ScreensUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        ''' <summary>The first non-empty of the row's columns.</summary>
        Private Shared Function ScreensPick(row As JObject, ParamArray names As String()) As String
            If row Is Nothing Then Return ""
            For Each n In names
                Dim v = Store.Text(row(n)).Trim()
                If v <> "" Then Return v
            Next
            Return ""
        End Function

        ''' <summary>A number where the text is one (so that it matches the lookups' numeric ids), else the text.</summary>
        Private Shared Function ScreensValue(text As String) As JToken
            Dim n As Long
            Return If(Long.TryParse(text, n), New JValue(n), New JValue(text))
        End Function

#Region "scanForm"

        ''' <summary>The labels of a provider that can go on a SCAN form: neither void nor return labels.</summary>
        Private Shared Function ScanFormShipments(provider As String) As IEnumerable(Of JObject)
            Return Store.Table("shipments").OfType(Of JObject)().Where(
                Function(s) String.Equals(Store.Text(s("provider")), provider, StringComparison.OrdinalIgnoreCase) AndAlso
                            Store.Text(s("void")) <> "1" AndAlso Store.Text(s("isReturnLabel")) <> "1")
        End Function

        Private Shared Function ScanFormRow(s As JObject) As JObject
            Return New JObject From {
                {"carrierName", Store.Text(s("carrierName"))}, {"serviceName", Store.Text(s("serviceName"))},
                {"parcelTypeName", Store.Text(s("parcelTypeName"))}, {"shipmentTrackingNumber", Store.Text(s("shipmentTrackingNumber"))},
                {"shippedDate", ScreensPick(s, "shippedDate", "printDateTime")}, {"weight", Store.Text(s("weight"))},
                {"cost", Store.Text(s("cost"))}, {"printDateTime", Store.Text(s("printDateTime"))},
                {"destinationZone", ScreensPick(s, "destinationZone", "zone")}, {"orderId", Store.Text(s("orderId"))}}
        End Function

        ''' <summary>scanForm: the labels of a provider (carrierName) printed between startTime and endTime (Unix seconds).</summary>
        <Action("getSpecificShipmentList")>
        Public Shared Function GetSpecificShipmentList(req As Incoming) As JObject
            Dim startTime, endTime As Long
            If Not Long.TryParse(req.Field("startTime"), startTime) OrElse Not Long.TryParse(req.Field("endTime"), endTime) Then Return Fail("Wrong start or end time!", "time")
            Dim fromDate = DateTimeOffset.FromUnixTimeSeconds(startTime).LocalDateTime
            Dim toDate = DateTimeOffset.FromUnixTimeSeconds(endTime).LocalDateTime
            Dim found As New JArray
            For Each s In ScanFormShipments(req.Field("carrierName"))
                Dim printed As DateTime
                If DateTime.TryParse(Store.Text(s("printDateTime")), printed) AndAlso printed >= fromDate AndAlso printed <= toDate Then found.Add(ScanFormRow(s))
            Next
            Return Ok(found)
        End Function

        ''' <summary>scanForm: the SCAN forms and manifests, newest first, of one carrier (carrierName) or of all; paged.</summary>
        <Action("getScanFormList")>
        Public Shared Function GetScanFormList(req As Incoming) As JObject
            Dim forms = Store.Table("scanForms").OfType(Of JObject)().Where(
                Function(f) req.Field("carrierName") = "" OrElse String.Equals(Store.Text(f("carrier")), req.Field("carrierName"), StringComparison.OrdinalIgnoreCase)).
                OrderByDescending(Function(f) Val(Store.Text(f("id")))).ToList()
            Dim size = CInt(Val(req.Field("page_size"))), page = Math.Max(1, CInt(Val(req.Field("page"))))
            Dim shown = If(size > 0, forms.Skip((page - 1) * size).Take(size), forms)
            Return Ok(New JObject From {
                {"pageInfo", New JObject From {{"orderCount", forms.Count}, {"page", page}, {"page_size", size}}},
                {"list", New JArray(shown.Select(Function(f) New JObject From {
                    {"id", f("id")}, {"carrier", Store.Text(f("carrier"))}, {"submissionDate", Store.Text(f("submissionDate"))},
                    {"manifestId", Store.Text(f("manifestId"))}, {"manifestTrackingNumber", Store.Text(f("manifestTrackingNumber"))},
                    {"quantity", f("quantity")}, {"pdfPath", Store.Text(f("pdfPath"))}}))}})
        End Function

        ''' <summary>
        ''' Keeps a SCAN form (or DHL manifest) of the shipments, with its PDF: the form's number, its carrier, the date
        ''' and a line per parcel. The shipments get the form's id.
        ''' </summary>
        Private Shared Function NewScanForm(req As Incoming, carrier As String, title As String, shipments As List(Of JObject)) As JObject
            Dim row As New JObject From {{"carrier", carrier}, {"submissionDate", ScreensNow()}, {"quantity", shipments.Count},
                                         {"trackingNumbers", String.Join(",", shipments.Select(Function(s) Store.Text(s("shipmentTrackingNumber"))))}}
            Dim id = Store.Add("scanForms", row)
            row("manifestId") = If(carrier = "DHL", "DHLM", "SF") & DateTime.Now.ToString("yyyyMMdd") & id.ToString("00000")
            row("manifestTrackingNumber") = "9275" & (DateTime.UtcNow.Ticks Mod 1000000000000000000L).ToString("000000000000000000")
            Dim lines = shipments.Select(Function(s) String.Format("{0,-26} {1,-10} {2,-22} {3,6}", Store.Text(s("shipmentTrackingNumber")), Store.Text(s("orderId")),
                                                                   Left(Store.Text(s("parcelTypeName")), 22), Store.Text(s("weight")))).ToList()
            Dim head = {title, "Carrier: " & carrier & "    Date: " & Store.Text(row("submissionDate")),
                        "Form: " & Store.Text(row("manifestId")) & "    Number: " & Store.Text(row("manifestTrackingNumber")),
                        "Parcels: " & shipments.Count, "", String.Format("{0,-26} {1,-10} {2,-22} {3,6}", "Tracking number", "Order", "Service", "Weight")}
            row("pdfPath") = req.BaseUrl & Store.SaveFile("CallaLia/scanform", "scanform_" & id & ".pdf", TextPdf(head, lines))
            Store.Save("scanForms")
            For Each s In shipments
                s("scanFormId") = id
            Next
            Store.Save("shipments")
            Return row
        End Function

        ''' <summary>scanForm: a USPS SCAN form of the labels whose tracking numbers are sent (parcelTrackingNumbers, comma-separated).</summary>
        <Action("requestScanForm")>
        Public Shared Function RequestScanForm(req As Incoming) As JObject
            If req.Field("parcelTrackingNumbers").Trim() = "" Then Return Fail("Please choose the shipments of the SCAN form!", "parcelTrackingNumbers")
            Dim shipments = Store.Rows("shipments", "shipmentTrackingNumber", req.Field("parcelTrackingNumbers")).Where(Function(s) Store.Text(s("void")) <> "1").ToList()
            If shipments.Count = 0 Then Return Fail("No shipment found for these tracking numbers!", "notFound")
            Dim done = shipments.FirstOrDefault(Function(s) Store.Text(s("scanFormId")) <> "")
            If done IsNot Nothing Then Return Fail(Store.Text(done("shipmentTrackingNumber")) & " is on SCAN form " & Store.Text(done("scanFormId")) & " already!", "scanForm")
            Dim form = NewScanForm(req, Store.Text(shipments(0)("provider")), "USPS SCAN FORM (PS Form 5630)", shipments)
            Return Ok(New JObject From {{"id", form("id")}, {"manifestId", form("manifestId")}, {"pdfPath", form("pdfPath")}}, "SCAN form created!")
        End Function

        ''' <summary>scanForm: a DHL manifest of the DHL labels that are on no manifest yet.</summary>
        <Action("newDhlManifest")>
        Public Shared Function NewDhlManifest(req As Incoming) As JObject
            Dim shipments = Store.Table("shipments").OfType(Of JObject)().Where(
                Function(s) (String.Equals(Store.Text(s("provider")), "dhl", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(Store.Text(s("carrierName")), "DHL", StringComparison.OrdinalIgnoreCase)) AndAlso
                            Store.Text(s("void")) <> "1" AndAlso Store.Text(s("isReturnLabel")) <> "1" AndAlso Store.Text(s("scanFormId")) = "").ToList()
            If shipments.Count = 0 Then Return Fail("No DHL shipment is waiting for a manifest!", "empty")
            Dim form = NewScanForm(req, "DHL", "DHL eCommerce PICK UP MANIFEST", shipments)
            Return Ok(New JObject From {{"id", form("id")}, {"manifestId", form("manifestId")}, {"pdfPath", form("pdfPath")}}, "DHL manifest created!")
        End Function

        ''' <summary>scanForm: the PDF link of a DHL manifest (mId).</summary>
        <Action("downloadDhlManifest")>
        Public Shared Function DownloadDhlManifest(req As Incoming) As JObject
            Dim form = Store.Find("scanForms", "id", req.Field("mId"))
            If form Is Nothing OrElse Store.Text(form("carrier")) <> "DHL" Then Return Fail("DHL manifest not found!", "notFound")
            Return Ok(Store.Text(form("pdfPath")))
        End Function

        ''' <summary>A letter-size PDF in Courier: the head lines in bold, then the lines, 50 a page.</summary>
        Private Shared Function TextPdf(head As IList(Of String), lines As IList(Of String)) As Byte()
            Dim esc = Function(s As String) New String(s.Select(Function(c) If(AscW(c) > 126 OrElse AscW(c) < 32, "?"c, c)).ToArray()).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
            Dim pages As New List(Of String)
            Dim i = 0
            Do
                Dim sb As New StringBuilder("BT" & vbLf)
                Dim y = 750
                For Each h In head
                    sb.Append("/F2 11 Tf 1 0 0 1 40 " & y & " Tm (" & esc(h) & ") Tj" & vbLf) : y -= 16
                Next
                sb.Append("/F1 10 Tf" & vbLf)
                For n = 1 To 50
                    If i >= lines.Count Then Exit For
                    sb.Append("1 0 0 1 40 " & y & " Tm (" & esc(lines(i)) & ") Tj" & vbLf) : y -= 12 : i += 1
                Next
                sb.Append("/F1 8 Tf 1 0 0 1 40 30 Tm (Page " & (pages.Count + 1) & ") Tj" & vbLf & "ET")
                pages.Add(sb.ToString())
            Loop While i < lines.Count
            Dim objs As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & String.Join(" ", pages.Select(Function(p, k) (5 + 2 * k) & " 0 R")) & "] /Count " & pages.Count & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Courier-Bold >>"}
            For k = 0 To pages.Count - 1
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents " & (6 + 2 * k) & " 0 R >>")
                objs.Add("<< /Length " & pages(k).Length & " >>" & vbLf & "stream" & vbLf & pages(k) & vbLf & "endstream")
            Next
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For k = 0 To objs.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((k + 1) & " 0 obj" & vbLf & objs(k) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                pdf.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Encoding.ASCII.GetBytes(pdf.ToString())
        End Function

#End Region

#Region "inventory batches"

        Private Shared Function BatchProductQty(batchId As String) As Long
            Return Store.Rows("inventoryLogs", "batchId", batchId).Sum(Function(l) CLng(Val(Store.Text(l("quantity")))))
        End Function

        ''' <summary>A batch as getbatchlist lists it.</summary>
        Private Shared Function BatchRow(b As JObject) As JObject
            Dim id = Store.Text(b("id"))
            Dim open = If(Store.Text(b("isOpen")) = "1", 1, 0)
            Return New JObject From {
                {"id", b("id")}, {"batchLocation", b("batchLocation")}, {"warehouseName", Store.Text(Store.Find("warehouses", "id", Store.Text(b("batchLocation")))?("name"))},
                {"batchType", b("batchType")}, {"typeEn", Store.Text(Store.Find("entryTypes", "id", Store.Text(b("batchType")))?("typeEn"))},
                {"productQty", BatchProductQty(id)}, {"batchCreationDateTime", Store.Text(b("batchCreationDateTime"))},
                {"batchCreationBy", Store.Text(b("batchCreationBy"))}, {"poId", Store.Text(b("poId"))}, {"batchNote", Store.Text(b("batchNote"))},
                {"isOpen", open}, {"editable", open}}
        End Function

        ''' <summary>BatchItemsEntry: a new open batch in a warehouse (batchLocation) of an entry type (batchType), with a note.</summary>
        <Action("insert_batch")>
        Public Shared Function InsertBatch(req As Incoming) As JObject
            If Store.Find("warehouses", "id", req.Field("batchLocation")) Is Nothing Then Return Fail("Warehouse not found!", "batchLocation")
            If Store.Find("entryTypes", "id", req.Field("batchType")) Is Nothing Then Return Fail("Entry type not found!", "batchType")
            Dim row As New JObject From {
                {"batchLocation", ScreensValue(req.Field("batchLocation"))}, {"batchType", ScreensValue(req.Field("batchType"))},
                {"batchNote", req.Field("batchNote")}, {"poId", req.Field("poId")}, {"batchCreationDateTime", ScreensNow()},
                {"batchCreationBy", ScreensUser(req)}, {"isOpen", 1}}
            Dim id = Store.Add("inventoryBatches", row)
            Return Ok(New JObject From {{"batchId", id}, {"batchCreationDateTime", row("batchCreationDateTime")}, {"batchCreationBy", row("batchCreationBy")}}, "batch created!")
        End Function

        ''' <summary>
        ''' BatchItemsEntry, FbaLabel: the batches matching the fields sent (id, batchLocation, batchType, poId exactly;
        ''' batchNote, batchCreationBy containing; isOpen 1: the open ones only), newest first, paged. The answer nests
        ''' its own {status, msg, maxPage, data}.
        ''' </summary>
        <Action("getbatchlist")>
        Public Shared Function GetBatchList(req As Incoming) As JObject
            Dim exact = {"id", "batchLocation", "batchType", "poId"}.Where(Function(f) req.Field(f).Trim() <> "").ToList()
            Dim found = Store.Table("inventoryBatches").OfType(Of JObject)().Where(
                Function(b) exact.All(Function(f) String.Equals(Store.Text(b(f)), req.Field(f).Trim(), StringComparison.OrdinalIgnoreCase)) AndAlso
                            {"batchNote", "batchCreationBy"}.All(Function(f) Store.Text(b(f)).IndexOf(req.Field(f).Trim(), StringComparison.OrdinalIgnoreCase) >= 0) AndAlso
                            (req.Field("isOpen") <> "1" OrElse Store.Text(b("isOpen")) = "1")).
                OrderByDescending(Function(b) Val(Store.Text(b("id")))).ToList()
            Dim size = CInt(Val(req.Field("page_size"))), page = Math.Max(1, CInt(Val(req.Field("page"))))
            Dim maxPage = If(size > 0, Math.Max(1, CInt(Math.Ceiling(found.Count / size))), 1)
            Dim shown = If(size > 0, found.Skip((page - 1) * size).Take(size), found)
            Return Ok(New JObject From {{"status", True}, {"msg", found.Count & " batches"}, {"maxPage", maxPage},
                                        {"data", New JArray(shown.Select(AddressOf BatchRow))}})
        End Function

        ''' <summary>A product by its sku or upc.</summary>
        Private Shared Function BatchProduct(req As Incoming) As JObject
            If req.Field("sku").Trim() <> "" Then Return Store.Find("products", "sku", req.Field("sku").Trim())
            If req.Field("upc").Trim() <> "" Then Return Store.Find("products", "upc", req.Field("upc").Trim())
            Return Nothing
        End Function

        ''' <summary>An entry of a batch with its product's facts, as getbatchdetail and addToInventory answer it.</summary>
        Private Shared Function BatchEntry(log As JObject, p As JObject) As JObject
            Return New JObject From {
                {"logId", log("id")}, {"batchId", log("batchId")}, {"sku", Store.Text(log("sku"))}, {"upc", Store.Text(log("upc"))},
                {"quantity", CLng(Val(Store.Text(log("quantity"))))}, {"ProductEnName", ScreensPick(p, "ProductEnName", "enName")},
                {"size", ScreensPick(p, "size")}, {"colorEN", ScreensPick(p, "colorEN", "ColorEnName", "colorEn")}, {"model", ScreensPick(p, "model")},
                {"weight", ScreensPick(p, "weight")}, {"inventoryQuantity", CLng(Val(ScreensPick(p, "inventory", "quantity")))},
                {"itemId", ScreensPick(p, "itemId", "ProductId", "goods_id")}, {"imgPath", ScreensPick(p, "imgPath")},
                {"case_barcode", ScreensPick(p, "case_barcode")}, {"datetime", Store.Text(log("datetime"))}, {"username", Store.Text(log("username"))}}
        End Function

        ''' <summary>
        ''' BatchItemsEntry, productMove: quantity (negative: taken out) of a product (sku or upc) enters an open batch;
        ''' the product's inventory changes by it. Answers the entry with the batch's and the product's facts.
        ''' </summary>
        <Action("addToInventory")>
        Public Shared Function AddToInventory(req As Incoming) As JObject
            Dim batch = Store.Find("inventoryBatches", "id", req.Field("batchId"))
            If batch Is Nothing Then Return Fail("Batch " & req.Field("batchId") & " not found!", "batchId")
            If Store.Text(batch("isOpen")) <> "1" Then Return Fail("Batch " & req.Field("batchId") & " is closed!", "batchId")
            Dim qty As Long
            If Not Long.TryParse(req.Field("quantity"), qty) OrElse qty = 0 Then Return Fail("Wrong quantity!", "quantity")
            Dim p = BatchProduct(req)
            If p Is Nothing Then Return Fail("Product " & req.Field("sku") & req.Field("upc") & " not found!", "notFound")
            p("inventory") = (CLng(Val(ScreensPick(p, "inventory", "quantity"))) + qty).ToString()
            Store.Save("products")
            Dim log As New JObject From {{"batchId", batch("id")}, {"sku", Store.Text(p("sku"))}, {"upc", Store.Text(p("upc"))}, {"quantity", qty},
                                         {"datetime", ScreensNow()}, {"username", ScreensUser(req)}}
            Store.Add("inventoryLogs", log)
            Dim entry = BatchEntry(log, p)
            entry("batchLocation") = Store.Text(batch("batchLocation"))
            entry("batchCreationDateTime") = Store.Text(batch("batchCreationDateTime"))
            entry("ProductCnName") = ScreensPick(p, "ProductCnName", "cnName")
            entry("colorCN") = ScreensPick(p, "colorCN", "ColorCnName")
            Return Ok(entry, "added!")
        End Function

        ''' <summary>
        ''' BatchItemsEntry, purchaseOrder: the entries of a batch (batchid) with their products' facts. A batch with no
        ''' entry yet answers a failure (its callers read the rows' columns).
        ''' </summary>
        <Action("getbatchdetail")>
        Public Shared Function GetBatchDetail(req As Incoming) As JObject
            Dim batch = Store.Find("inventoryBatches", "id", req.Field("batchid"))
            If batch Is Nothing Then Return Fail("Batch " & req.Field("batchid") & " not found!", "notFound")
            Dim logs = Store.Rows("inventoryLogs", "batchId", Store.Text(batch("id")))
            If logs.Count = 0 Then Return Fail("No item has entered batch " & Store.Text(batch("id")) & " yet.", "empty")
            Return Ok(New JArray(logs.Select(
                Function(l) BatchEntry(l, Store.Find("products", "sku", Store.Text(l("sku")))))))
        End Function

        ''' <summary>FbaLabel: the Amazon listing (FNSKU) of a sku in a store, with the product's facts, for an open batch.</summary>
        <Action("getFbaSku")>
        Public Shared Function GetFbaSku(req As Incoming) As JObject
            Dim batch = Store.Find("inventoryBatches", "id", req.Field("batchId"))
            If batch Is Nothing OrElse Store.Text(batch("isOpen")) <> "1" Then Return Fail("Please select an open batch!", "batchId")
            Dim listings = Store.Where("amazonListings", New Dictionary(Of String, String) From {{"storeId", req.Field("storeId")}, {"sku", req.Field("sku").Trim()}}, Nothing)
            If listings.Count = 0 Then Return Fail(req.Field("sku") & " is not listed in Amazon store " & req.Field("storeId") & "!", "notFound")
            Dim p = Store.Find("products", "sku", req.Field("sku").Trim())
            Return Ok(New JArray(listings.Select(Function(l) New JObject From {
                {"sku", Store.Text(l("sku"))}, {"amazonSku", Store.Text(l("amazonSku"))}, {"amazonName", Store.Text(l("amazonName"))},
                {"productName", ScreensPick(p, "ProductEnName", "enName")}, {"colorEN", ScreensPick(p, "colorEN", "ColorEnName", "colorEn")},
                {"model", ScreensPick(p, "model")}, {"size", ScreensPick(p, "size")}, {"imgPath", ScreensPick(p, "imgPath")}})))
        End Function

#End Region

    End Class
End Namespace

' Stand-in server: the api.php actions posted by the program's shared module ConstStr (message templates, user
' names, uploads, order split, card payment retry, return labels and label reprints).
' "translate" is a plain stand-in: no translation service can be reached from here, so it answers the text unchanged.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace StandInServer

    Partial Public Class Api

        ''' <summary>The quick-reply templates, each with the name of its category.</summary>
        <Action("getMsgTemplate")>
        Public Shared Function GetMsgTemplate(req As Incoming) As JObject
            Dim rows As New JArray
            For Each t In Store.Table("msgTemplates").OfType(Of JObject)()
                Dim row = CType(t.DeepClone(), JObject)
                Dim cat = Store.Find("msgTemplateCategories", "id", Store.Text(t("categoryId")))
                row("category") = If(cat IsNot Nothing, Store.Text(cat("name")), "")
                rows.Add(row)
            Next
            Return Ok(rows)
        End Function

        ''' <summary>The users matching the fields sent (e.g. userType), as id, uId and caption (their name).</summary>
        <Action("getUserNames")>
        Public Shared Function GetUserNames(req As Incoming) As JObject
            Dim filters = Columns(req).Where(Function(c) c.Value <> "" AndAlso Store.HasColumn("users", c.Key)).ToDictionary(Function(c) c.Key, Function(c) c.Value)
            Dim users As New JArray
            For Each u In Store.Where("users", filters, Nothing)
                users.Add(New JObject From {{"id", u("id")}, {"uId", u("uId")}, {"caption", u("name")}})
            Next
            Return Ok(users)
        End Function

        ''' <summary>Stand-in: no translation service can be reached, so the text comes back unchanged.</summary>
        <Action("translate")>
        Public Shared Function Translate(req As Incoming) As JObject
            Return Ok(req.Field("text"))
        End Function

        ''' <summary>Keeps the uploaded file under CallaLia/image/&lt;folder&gt;/ and answers its path from the root.</summary>
        <Action("uploadImage")>
        Public Shared Function UploadImage(req As Incoming) As JObject
            Dim bytes As Byte() = Nothing
            If Not req.Files.TryGetValue("file", bytes) OrElse bytes.Length = 0 Then Return Fail("No file uploaded!", "file")
            Dim folder = req.Field("folder").Replace("\", "/").Trim("/"c)
            If folder = "" OrElse folder.Contains("..") Then Return Fail("imagePath is Required!", "folder")
            Dim name = req.Field("fileName")
            If name = "" AndAlso req.FileNames.ContainsKey("file") Then name = req.FileNames("file")
            name = name.Replace("\", "/").Split("/"c).Last()
            If name = "" Then Return Fail("file name is required!", "fileName")
            Return Ok(Store.SaveFile("CallaLia/image/" & folder, name, bytes), "uploaded")
        End Function

        ''' <summary>The order rows of the comma-separated order ids (by orderId, else by id).</summary>
        Private Shared Function OrderRows(ids As String) As List(Of JObject)
            Dim found = Store.Rows("orders", "orderId", ids)
            If found.Count = 0 Then found = Store.Rows("orders", "id", ids)
            Return found
        End Function

        Private Shared Function OrderKey(order As JObject) As String
            Return Store.Text(If(order("orderId"), order("id")))
        End Function

        ''' <summary>Splits the orders in splitOrderIds off the combined order orderId: each becomes its own main order.</summary>
        <Action("splitOrder")>
        Public Shared Function SplitOrder(req As Incoming) As JObject
            Dim mainId = req.Field("orderId")
            Dim ids = req.Field("splitOrderIds").Split(","c).Select(Function(i) i.Trim()).Where(Function(i) i <> "").ToList()
            If mainId = "" Then Return Fail("order Id is required!", "orderId")
            If ids.Count = 0 Then Return Fail("Please select the orders to split off!", "splitOrderIds")
            If ids.Contains(mainId) Then Return Fail("The main order can not be split off!", "splitOrderIds")
            Dim parts = OrderRows(String.Join(",", ids))
            For Each id In ids
                Dim part = parts.FirstOrDefault(Function(o) OrderKey(o) = id)
                If part Is Nothing OrElse Store.Text(part("mainOrderId")) <> mainId Then Return Fail("Order " & id & " is not combined with order " & mainId & "!", "splitOrderIds")
            Next
            For Each part In parts
                part("mainOrderId") = OrderKey(part)
            Next
            Dim main = OrderRows(mainId).FirstOrDefault()
            If main IsNot Nothing AndAlso main.Property("orderString") IsNot Nothing Then
                main("orderString") = String.Join(",", Store.Table("orders").OfType(Of JObject)().Where(Function(o) Store.Text(o("mainOrderId")) = mainId).Select(Function(o) OrderKey(o)))
            End If
            Store.Save("orders")
            Return Ok(New JArray(ids), "Order(s) " & String.Join(",", ids) & " split off from order " & mainId)
        End Function

        ''' <summary>Sends the order's card payment to the card reader again: a new payment request, the order waiting for it.</summary>
        <Action("retryOrderPayment")>
        Public Shared Function RetryOrderPayment(req As Incoming) As JObject
            Dim orderId = req.Field("orderId")
            If orderId = "" Then Return Fail("order Id is required!", "orderId")
            If req.Field("readerId") = "" Then Return Fail("POS Reader Id is required for CARD payment. Please add a card reader", "readerId")
            Dim id = Store.Add("cardPayments", New JObject From {{"orderId", orderId}, {"readerId", req.Field("readerId")}, {"status", "requested"},
                                                                 {"requestTime", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}})
            Dim order = OrderRows(orderId).FirstOrDefault()
            If order IsNot Nothing Then
                order("paymentStatus") = "pending"
                Store.Save("orders")
            End If
            Return Ok(New JObject From {{"paymentId", id}}, "Payment request for order " & orderId & " sent to the card reader.")
        End Function

        ''' <summary>The label of a shipment as the label printing reads it.</summary>
        <Action("rePrintLabel")>
        Public Shared Function RePrintLabel(req As Incoming) As JObject
            Dim shipment = Store.Find("shipments", "id", req.Field("shipmentId"))
            If shipment Is Nothing Then Return Fail("shipment not found!", "shipmentId")
            If Store.Text(shipment("labelUrl")) = "" Then Return Fail("This shipment has no label!", "label")
            Return Ok(LabelInfo(shipment, req.Field("isPdf") = "1"))
        End Function

        ''' <summary>{orderId, labelNote, carrier{id, provider}, label{...}, address{...}, goods} of a shipment row.</summary>
        Private Shared Function LabelInfo(shipment As JObject, pdf As Boolean) As JObject
            Dim pdfUrl = Store.Text(shipment("pdfUrl"))
            Dim usePdf = pdf AndAlso pdfUrl <> ""
            Return New JObject From {
                {"orderId", Store.Text(shipment("orderId"))},
                {"labelNote", Store.Text(shipment("note"))},
                {"carrier", New JObject From {{"id", Store.Text(shipment("carrierId"))}, {"provider", Store.Text(shipment("provider"))}}},
                {"label", New JObject From {
                    {"labelUrl", If(usePdf, pdfUrl, Store.Text(shipment("labelUrl")))},
                    {"trackingNumber", New JArray(Store.Text(shipment("shipmentTrackingNumber")))},
                    {"rate", Store.Text(shipment("cost"))},
                    {"package", New JArray(New JObject From {{"weight", Store.Text(shipment("weight"))}})},
                    {"labelType", If(usePdf, "pdf", Store.Text(shipment("labelType")))},
                    {"international", "0"},
                    {"invoiceUrl", ""}}},
                {"address", New JObject From {{"carrierRoute", ""}, {"fromAddress", Store.Text(shipment("fromAddress"))}, {"toAddress", Store.Text(shipment("toAddress"))}}},
                {"goods", New JArray()}}
        End Function

        ''' <summary>
        ''' The lines of an address kept as an object or as plain columns of a row: a line joins its "+" parts, and a
        ''' part is the first of its "|" columns that has a value.
        ''' </summary>
        Private Shared Function AddressLines(a As JToken, ParamArray fields As String()) As List(Of String)
            Dim lines As New List(Of String)
            If a Is Nothing OrElse a.Type <> JTokenType.Object Then Return lines
            For Each group In fields
                Dim line = String.Join(" ", group.Split("+"c).Select(Function(part) part.Split("|"c).Select(Function(f) Store.Text(a(f)).Trim()).FirstOrDefault(Function(v) v <> "")).Where(Function(v) v IsNot Nothing))
                If line <> "" Then lines.Add(line)
            Next
            Return lines
        End Function

        ''' <summary>
        ''' A return label for an order: the buyer sends the package (carrierId, inches, ounces) back to the store.
        ''' Keeps a shipment (isReturnLabel 1) with a 4 x 6 inch label picture and answers the label as rePrintLabel does.
        ''' </summary>
        <Action("newReturnLabel")>
        Public Shared Function NewReturnLabel(req As Incoming) As JObject
            Dim orderId = req.Field("orderId")
            If orderId = "" Then Return Fail("order Id is required!", "orderId")
            Dim carrier = Store.Find("carriers", "id", req.Field("carrierId"))
            If carrier Is Nothing Then carrier = Store.Table("carriers").OfType(Of JObject)().FirstOrDefault(
                Function(c) String.Equals(Store.Text(c("carrierName")), req.Field("carrierId"), StringComparison.OrdinalIgnoreCase) OrElse
                            String.Equals(Store.Text(c("parcelTypeName")), req.Field("carrierId"), StringComparison.OrdinalIgnoreCase))
            If carrier Is Nothing Then Return Fail("Must select a shipping service!", "carrierId")
            If Val(req.Field("weight")) <= 0 Then Return Fail("Please type in weight", "weight")

            Dim order = OrderRows(orderId).FirstOrDefault()
            Dim buyer As JToken = Nothing
            If order IsNot Nothing Then buyer = If(order("buyerAddress"), order)
            Dim fromLines = AddressLines(buyer, "fullName|receiverName|name", "addressLine1|address", "addressLine2", "city+stateOrProvince|state+postalCode|zipCode", "countryCode|country")
            Dim shop As JObject = Nothing
            If order IsNot Nothing Then shop = Store.Find("stores", "id", Store.Text(order("storeId")))
            If shop Is Nothing Then shop = Store.Table("stores").OfType(Of JObject)().FirstOrDefault()
            Dim toLines = AddressLines(shop, "company|storeName", "addressLines1", "addressLines2", "cityTown+stateProvince+postalCode", "countryCode")

            Dim tracking = "9202" & (DateTime.UtcNow.Ticks Mod 1000000000000000000L).ToString("000000000000000000")
            Dim row As New JObject From {
                {"orderId", orderId}, {"isReturnLabel", "1"}, {"void", "0"},
                {"carrierId", Store.Text(carrier("id"))}, {"carrierName", Store.Text(carrier("carrierName"))},
                {"parcelTypeName", Store.Text(carrier("parcelTypeName"))}, {"serviceName", Store.Text(carrier("serviceCode"))},
                {"provider", "callaLia"}, {"shipmentTrackingNumber", tracking},
                {"weight", req.Field("weight")}, {"length", req.Field("length")}, {"width", req.Field("width")}, {"height", req.Field("height")},
                {"signatureRequired", If(req.Field("signatureRequired") = "1", "1", "0")},
                {"note", req.Field("note")}, {"reference", req.Field("reference")}, {"cost", "0.00"},
                {"labelType", "image"}, {"labelUrl", ""}, {"printDateTime", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")},
                {"fromAddress", String.Join(", ", fromLines)}, {"toAddress", String.Join(", ", toLines)}}
            Dim id = Store.Add("shipments", row)
            row("labelUrl") = Store.SaveFile("CallaLia/image/labels", "return_" & id & ".png", DrawReturnLabel(row, carrier, fromLines, toLines))
            Store.Save("shipments")
            Return Ok(LabelInfo(row, False), "Return label created, tracking number " & tracking)
        End Function

        ''' <summary>A 4 x 6 inch return label at 150 dpi (PNG): carrier, the two addresses, package and tracking number.</summary>
        Private Shared Function DrawReturnLabel(row As JObject, carrier As JObject, fromLines As List(Of String), toLines As List(Of String)) As Byte()
            Using bmp As New Bitmap(600, 900)
                bmp.SetResolution(150, 150)
                Using g = Graphics.FromImage(bmp), big As New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Pixel),
                      huge As New Font("Arial", 40, FontStyle.Bold, GraphicsUnit.Pixel), normal As New Font("Arial", 16, GraphicsUnit.Pixel)
                    g.Clear(Color.White)
                    g.DrawRectangle(Pens.Black, 5, 5, 589, 889)
                    g.DrawString("RETURN", huge, Brushes.Black, 20, 20)
                    g.DrawString(Store.Text(carrier("carrierName")) & "  " & Store.Text(carrier("parcelTypeName")), big, Brushes.Black, 20, 80)
                    g.DrawLine(Pens.Black, 5, 115, 594, 115)
                    Dim y = 130
                    g.DrawString("FROM:", big, Brushes.Black, 20, y) : y += 28
                    For Each l In fromLines
                        g.DrawString(l, normal, Brushes.Black, 40, y) : y += 22
                    Next
                    y += 20
                    g.DrawString("SHIP TO:", big, Brushes.Black, 20, y) : y += 28
                    For Each l In toLines
                        g.DrawString(l, big, Brushes.Black, 40, y) : y += 26
                    Next
                    g.DrawLine(Pens.Black, 5, 560, 594, 560)
                    g.DrawString("Weight: " & row("weight").ToString() & " oz   Size: " & row("length").ToString() & " x " & row("width").ToString() & " x " & row("height").ToString() & " in",
                                 normal, Brushes.Black, 20, 575)
                    If row("signatureRequired").ToString() = "1" Then g.DrawString("SIGNATURE REQUIRED", big, Brushes.Black, 20, 600)
                    g.DrawString("Ref: " & row("reference").ToString() & "   " & row("note").ToString(), normal, Brushes.Black, 20, 630)
                    g.DrawLine(Pens.Black, 5, 670, 594, 670)
                    g.DrawString("TRACKING #", big, Brushes.Black, 20, 690)
                    g.DrawString(row("shipmentTrackingNumber").ToString(), huge, Brushes.Black, New RectangleF(20, 720, 560, 120))
                End Using
                Using ms As New MemoryStream()
                    bmp.Save(ms, ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End Using
        End Function
    End Class
End Namespace

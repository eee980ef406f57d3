' Stand-in server: the actions posted by the DTF design editor (DtfImageEditor) and the Walmart listing form (feed):
' DTF customers, UPCs and variant groups for Walmart, the listings kept until they are published in a feed, and the
' feed log (walmartFeeds / walmartFeedItems, which itemLog and itemsList read). Each works on the store as the
' callers expect; see each action's summary.

Namespace StandInServer
    Partial Public Class Api

        ''' <summary>
        ''' DtfImageEditor: the customers that the keyword names, as rows {id, name, yspace, ...}: the customer of that id or
        ''' phone number, else those whose name or email holds the keyword.
        ''' </summary>
        <Action("getCustomerInfo")>
        Public Shared Function GetCustomerInfo(req As Incoming) As JObject
            Dim keyword = req.Field("keyword").Trim()
            If keyword = "" Then Return Fail("Please type in key word!", "keyword")
            Dim digits = New String(keyword.Where(Function(c) Char.IsDigit(c)).ToArray())
            Dim all = Store.Table("customers").OfType(Of JObject)().ToList()
            Dim found = all.Where(Function(r) Store.Text(r("id")) = keyword OrElse
                                      (digits.Length >= 7 AndAlso New String(Store.Text(r("phone")).Where(Function(c) Char.IsDigit(c)).ToArray()).EndsWith(digits))).ToList()
            If found.Count = 0 Then
                found = all.Where(Function(r) Store.Text(r("name")).IndexOf(keyword, StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                                      Store.Text(r("email")).IndexOf(keyword, StringComparison.OrdinalIgnoreCase) >= 0).ToList()
            End If
            If found.Count = 0 Then Return Fail("Can not find any customer with " & keyword, "notFound")
            Return Ok(New JArray(found))
        End Function

        ''' <summary>The Walmart store's row (storeId), or Nothing.</summary>
        Private Shared Function WalmartStore(req As Incoming) As JObject
            Return Store.Find("stores", "id", req.Field("storeId"))
        End Function

        ''' <summary>
        ''' feed: the sku's UPC. A product that has none is given the next UPC of the shop's range (11 digits and the
        ''' check digit), kept on the product: data {type: "new" | "exist", date, upc}.
        ''' </summary>
        <Action("getUpc")>
        Public Shared Function GetUpc(req As Incoming) As JObject
            Dim sku = req.Field("sku").Trim()
            If sku = "" Then Return Fail("sku is required!", "sku")
            Dim product = Store.Find("products", "sku", sku)
            If product Is Nothing Then Return Fail(" can not find the sku " & sku, "notFound")
            If Store.Text(product("upc")) <> "" Then
                Return Ok(New JObject From {{"type", "exist"}, {"date", Store.Text(product("upcDate"))}, {"upc", Store.Text(product("upc"))}})
            End If
            Dim last As Long = 84000000000
            For Each p As JObject In Store.Table("products").OfType(Of JObject)()
                Dim upc = Store.Text(p("upc")), n As Long
                If upc.Length = 12 AndAlso upc.StartsWith("84") AndAlso Long.TryParse(upc.Substring(0, 11), n) AndAlso n > last Then last = n
            Next
            Dim body = (last + 1).ToString("00000000000")
            Dim sum = 0
            For i = 0 To 10
                sum += CInt(body(i).ToString()) * If(i Mod 2 = 0, 3, 1)
            Next
            Dim newUpc = body & ((10 - sum Mod 10) Mod 10).ToString()
            Dim now = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            Store.Update("products", "sku", sku, New JObject From {{"upc", newUpc}, {"upcDate", now}})
            Return Ok(New JObject From {{"type", "new"}, {"date", now}, {"upc", newUpc}})
        End Function

        ''' <summary>
        ''' feed: the Walmart variant group of the skus (comma-separated) in the store: the group that holds any of them
        ''' already, which then holds them all, or else a new group. data is the group id.
        ''' </summary>
        <Action("getVariantGroupId")>
        Public Shared Function GetVariantGroupId(req As Incoming) As JObject
            Dim skus = req.Field("skus").Split(","c).Select(Function(s) s.Trim()).Where(Function(s) s <> "").Distinct(StringComparer.OrdinalIgnoreCase).ToList()
            If skus.Count = 0 Then Return Fail("Missing Variant Sku!", "skus")
            Dim storeId = req.Field("storeId")
            Dim group = Store.Rows("walmartVariantGroups", "storeId", storeId).FirstOrDefault(
                Function(g) Store.Text(g("skus")).Split(","c).Intersect(skus, StringComparer.OrdinalIgnoreCase).Any())
            If group Is Nothing Then
                Dim id = Store.Add("walmartVariantGroups", New JObject From {{"storeId", storeId}, {"skus", String.Join(",", skus)}})
                Store.Update("walmartVariantGroups", "id", id.ToString(), New JObject From {{"groupId", "VG" & id.ToString("000000")}})
                Return Ok("VG" & id.ToString("000000"))
            End If
            Dim union = Store.Text(group("skus")).Split(","c).Concat(skus).Distinct(StringComparer.OrdinalIgnoreCase)
            Store.Update("walmartVariantGroups", "id", Store.Text(group("id")), New JObject From {{"skus", String.Join(",", union)}})
            Return Ok(Store.Text(group("groupId")))
        End Function

        ''' <summary>
        ''' feed: keeps a listing. basicInfo, variations and specifics are JSON texts. Each variation (one for a single
        ''' item) is one row of walmartListings, with the basic information and the specifics; "Add" makes new rows
        ''' (a sku listed already is refused), "Revise" changes the rows of the listing ids sent (listingid for a single
        ''' item, each variation's listingId) and adds the variations that have none. A kept row waits to be published.
        ''' </summary>
        <Action("walmartListing")>
        Public Shared Function WalmartListing(req As Incoming) As JObject
            Dim basic As JObject, variations As JArray, specifics As JArray
            Try
                basic = JObject.Parse(req.Field("basicInfo"))
                variations = JArray.Parse(req.Field("variations"))
                specifics = If(req.Field("specifics").Trim() = "", New JArray(), JArray.Parse(req.Field("specifics")))
            Catch ex As Exception
                Return Fail("invalid listing data: " & ex.Message, "data")
            End Try
            Dim type = Store.Text(basic("type"))
            If type <> "Add" AndAlso type <> "Revise" Then Return Fail("Only Add or Revise is allowed!", "type")
            If Store.Text(basic("productName")) = "" Then Return Fail("Product name is required!", "productName")
            If Store.Text(basic("categoryId")) = "" OrElse Store.Find("walmartCategories", "id", Store.Text(basic("categoryId"))) Is Nothing Then Return Fail("Please select a category!", "categoryId")
            If variations.Count = 0 Then Return Fail("No variation to list!", "variations")
            Dim isVariant = String.Equals(Store.Text(basic("isVariantProduct")), "True", StringComparison.OrdinalIgnoreCase)
            Dim attributes As New JObject
            For Each s As JObject In specifics
                If Store.Text(s("name")) <> "" Then attributes(Store.Text(s("name"))) = Store.Text(s("value"))
            Next
            Dim listings = Store.Table("walmartListings").OfType(Of JObject)().ToList()
            Dim rows As New List(Of KeyValuePair(Of String, JObject))
            For Each v As JObject In variations
                Dim sku = Store.Text(v("sku"))
                If sku = "" Then Return Fail("Variant Sku is  required!", "sku")
                Dim listingId = If(type = "Revise", If(isVariant, Store.Text(v("listingId")), Store.Text(basic("listingid"))), "")
                If type = "Revise" AndAlso listingId <> "" AndAlso Store.Find("walmartListings", "id", listingId) Is Nothing Then Return Fail("Listing " & listingId & " does not exist!", "listingId")
                Dim other = listings.FirstOrDefault(Function(l) String.Equals(Store.Text(l("sku")), sku, StringComparison.OrdinalIgnoreCase) AndAlso Store.Text(l("id")) <> listingId)
                If other IsNot Nothing Then Return Fail(sku & " is listed already, listing id " & Store.Text(other("id")) & "!", "sku")
                Dim row As New JObject
                For Each key In {"productName", "brand", "electronicsIndicator", "batteryTechnologyType", "chemicalAerosolPesticide", "shipsInOriginalPackaging",
                                 "MustShipAlone", "categoryId", "fulfillmentLagTime", "shortDescription", "features", "msrp"}
                    row(key) = Store.Text(basic(key))
                Next
                For Each p As JProperty In v.Properties()
                    If p.Name <> "listingId" Then row(p.Name) = Store.Text(p.Value)
                Next
                row("isVariant") = If(isVariant, "1", "0")
                row("attributes") = attributes.DeepClone()
                row("storeId") = "10"
                row("feedId") = ""
                row("updateTime") = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
                rows.Add(New KeyValuePair(Of String, JObject)(listingId, row))
            Next
            Dim added As New List(Of String), revised As New List(Of String)
            For Each r In rows
                If r.Key = "" Then
                    added.Add(Store.Add("walmartListings", r.Value).ToString())
                Else
                    Store.Update("walmartListings", "id", r.Key, r.Value)
                    revised.Add(r.Key)
                End If
            Next
            Dim msg = ""
            If added.Count > 0 Then msg = added.Count & " listing(s) added, listing id: " & String.Join(",", added) & ". "
            If revised.Count > 0 Then msg &= revised.Count & " listing(s) revised, listing id: " & String.Join(",", revised) & ". "
            Return Ok(msg & "Publish to send them to Walmart.", "success")
        End Function

        ''' <summary>
        ''' feed: one listing as the form loads it: the basic information, isVariant, groupId and variantAttributeNames
        ''' (a JSON list), and data with the variation's fields, its secondary pictures (a JSON list), swatchImages, and
        ''' attributes (a JSON object of the specifics under their titles).
        ''' </summary>
        <Action("getListingById")>
        Public Shared Function GetListingById(req As Incoming) As JObject
            Dim l = Store.Find("walmartListings", "id", req.Field("listingId"))
            If l Is Nothing Then Return Fail("Listing " & req.Field("listingId") & " does not exist!", "notFound")
            Dim item As New JObject
            For Each key In {"productName", "brand", "electronicsIndicator", "batteryTechnologyType", "chemicalAerosolPesticide", "shipsInOriginalPackaging",
                             "MustShipAlone", "categoryId", "shortDescription", "msrp"}
                item(key) = Store.Text(l(key))
            Next
            item("keyFeatures") = Store.Text(l("features")).Replace(vbCrLf, "").Replace(vbLf, "")
            item("isVariant") = Store.Text(l("isVariant"))
            item("groupId") = Store.Text(l("variantGroupId"))
            Dim attrNames = Store.Text(l("variantAttributeNames")).Split(","c).Where(Function(s) s <> "").ToList()
            item("variantAttributeNames") = New JArray(attrNames).ToString(Newtonsoft.Json.Formatting.None)
            Dim data As New JObject From {{"listingId", Store.Text(l("id"))}}
            For Each key In {"productIdType", "productId", "mainImageUrl", "sku", "price", "ShippingWeight"}
                data(key) = Store.Text(l(key))
            Next
            data("productSecondaryImageURL") = New JArray(Store.Text(l("productSecondaryImageURL")).Split(","c).Where(Function(s) s <> "")).ToString(Newtonsoft.Json.Formatting.None)
            data("swatchImages") = New JArray(New JObject From {{"swatchImageUrl", Store.Text(l("swatchImageUrl"))}, {"swatchVariantAttribute", Store.Text(l("swatchVariantAttribute"))}})
            data("isPrimaryVariant") = If(Store.Text(l("isPrimaryVariant")) = "1", "Yes", "No")
            For Each n In attrNames
                data(n) = Store.Text(l(n))
            Next
            Dim titled As New JObject
            Dim attrs = TryCast(l("attributes"), JObject)
            If attrs IsNot Nothing Then
                For Each p As JProperty In attrs.Properties()
                    Dim prop = Store.Where("walmartCategoryProperties", New Dictionary(Of String, String) From {{"categoryId", Store.Text(l("categoryId"))}, {"name", p.Name}}, Nothing).FirstOrDefault()
                    titled(If(prop Is Nothing, p.Name, Store.Text(prop("title")))) = Store.Text(p.Value)
                Next
            End If
            data("attributes") = titled.ToString(Newtonsoft.Json.Formatting.None)
            item("data") = data
            Return Ok(item)
        End Function

        ''' <summary>feed: how many of the store's listings wait to be published.</summary>
        <Action("getWalmartListingCount")>
        Public Shared Function GetWalmartListingCount(req As Incoming) As JObject
            Return Ok(Store.Rows("walmartListings", "feedId", "").Where(Function(l) Store.Text(l("storeId")) = req.Field("storeId")).Count())
        End Function

        ''' <summary>
        ''' feed: publishes the store's waiting listings in one item feed: a walmartFeeds row (the log itemLog lists) and
        ''' one walmartFeedItems row a listing; data {count, feedId}.
        ''' </summary>
        <Action("publishWalmartListing")>
        Public Shared Function PublishWalmartListing(req As Incoming) As JObject
            Dim waiting = Store.Rows("walmartListings", "feedId", "").Where(Function(l) Store.Text(l("storeId")) = req.Field("storeId")).ToList()
            If waiting.Count = 0 Then Return Fail("No listing waits to be published!", "empty")
            Dim shop = WalmartStore(req)
            Dim feed = Guid.NewGuid().ToString("N").ToUpperInvariant()
            Dim feedRowId = Store.Add("walmartFeeds", New JObject From {
                {"type", "item"}, {"time", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}, {"operator", FormsUser(req)},
                {"storeId", req.Field("storeId")}, {"storeName", If(shop Is Nothing, "", Store.Text(shop("storeName")))}, {"feed", feed},
                {"feedStatus", "RECEIVED"}, {"itemsReceived", waiting.Count}, {"itemsSucceeded", 0}, {"itemsFailed", 0}})
            For Each l In waiting
                Store.Add("walmartFeedItems", New JObject From {{"feedId", feedRowId.ToString()}, {"listingId", Store.Text(l("id"))}, {"sku", Store.Text(l("sku"))},
                                                                 {"itemId", ""}, {"productName", Store.Text(l("productName"))}, {"status", "RECEIVED"}, {"msg", ""}})
            Next
            Store.Update("walmartListings", "id", String.Join(",", waiting.Select(Function(l) Store.Text(l("id")))), New JObject From {{"feedId", feed}})
            Return Ok(New JObject From {{"count", waiting.Count}, {"feedId", feed}}, "published")
        End Function
    End Class
End Namespace

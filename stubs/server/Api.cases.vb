' Stand-in server: the api.php actions of the customer-service screens ebayCase (eBay inquiries and cases, table
' "inquiries") and returnManage (eBay returns, table "returns"). Both tables keep the shape getOrderCases reads
' (orderId, status, inquirySn/creationDate, returnSn/createTime) and the fields the screens show.
' inquiries: typeIndex 1 INR inquiry (statusId 1/3 awaiting the seller, 2 waiting for the buyer, 4 closed, 5 closed
' with escalation), 2 return case and 3 INR case (statusId 2 on hold, 1/3 closed, 4 waiting delivery); disputStatus
' 1 none, 2 waiting for the seller's appeal, 3 appealed, 4 appeal waived; history[], shipments[] (tracking the seller
' gave). returns: statusId 1 awaiting the seller, 6 ready for shipping, 10 shipped, 12 delivered, 16 closed, 17
' escalated; attachments[{url}], activities[], shipments[] (the return label), refundDetail[].
' refreshInquiry/refreshReturn ("sync") and newInquiry/newReturn ("download") are plain stand-ins: eBay's Post-Order
' API can't be reached from here, so a sync only stamps the record and a download finds only a record already kept.

Namespace StandInServer
    Partial Public Class Api

        ''' <summary>
        ''' Every stamp in this file (flag time, history and activity dates, sync time) comes from
        ''' here: local time as "yyyy-MM-dd HH:mm:ss" text, which sorts in time order as plain text.
        ''' </summary>
        Private Shared Function CasesNow() As String
            Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        End Function

        ''' <summary>
        ''' Gives the signed-in user's name for the actor fields; with no current user it gives "",
        ''' so a history actor then reads just "SELLER ".
        ''' </summary>
        Private Shared Function CasesUser(req As Incoming) As String
            Dim u = CurrentUser(req)
            Return If(u Is Nothing, "", Store.Text(u("name")))
        End Function

        ''' <summary>The row's plain values (not its lists) as text, as the shop's database gives them, with the keys the screen reads defaulted.</summary>
        Private Shared Function CasesFlat(row As JObject, defaults As String()) As JObject
            Dim flat As New JObject
            ' Lists and nested objects (history, shipments, attachments and so on) are skipped, so
            ' a flattened row holds only scalar values, each turned to text.
            For Each p In row.Properties()
                If p.Value.Type <> JTokenType.Array AndAlso p.Value.Type <> JTokenType.Object Then flat(p.Name) = Store.Text(p.Value)
            Next
            ' Each default is "key=value" or a bare "key"; a key that is missing or empty takes
            ' the part after "=" or "". For example "typeIndex=1" gives "1" to a row without
            ' typeIndex, "storeName" gives "", and a stored "0" is kept because it is not empty.
            For Each d In defaults
                Dim kv = d.Split("="c)
                If Store.Text(flat(kv(0))) = "" Then flat(kv(0)) = If(kv.Length > 1, kv(1), "")
            Next
            Return flat
        End Function

        ''' <summary>
        ''' Returns the row's own list under that name, creating an empty JArray and putting it into
        ''' the row when there is none, so items that callers Add land in the stored row and are
        ''' written by the next Store.Save.
        ''' </summary>
        Private Shared Function CasesList(row As JObject, name As String) As JArray
            Dim list = TryCast(row(name), JArray)
            If list Is Nothing Then
                list = New JArray
                row(name) = list
            End If
            Return list
        End Function

        ''' <summary>True when the value is one of the comma-separated ones (an empty filter takes all).</summary>
        Private Shared Function CasesIn(value As JToken, wanted As String) As Boolean
            ' Each wanted item is trimmed and compared without case to the value's text; the value
            ' itself is not trimmed. For example value "4" with wanted "4, 5" is True.
            If wanted = "" Then Return True
            Return wanted.Split(","c).Any(Function(w) String.Equals(w.Trim(), Store.Text(value), StringComparison.OrdinalIgnoreCase))
        End Function

        Private Shared Function CasesFlag(req As Incoming, table As String) As JObject
            ' Shared by addInquiryFlag and addReturnFlag. Val gives 0 for blank or non-numeric
            ' text, so the flag colour is checked first; only then is the id looked up, and an
            ' update that changes no row reports notFound.
            If Val(req.Field("flagIndex")) <= 0 Then Return Fail("Please choose a flag color!", "flagIndex")
            Dim changes As New JObject From {{"flagIndex", req.Field("flagIndex")}, {"flagNote", req.Field("note")}, {"flagBy", CasesUser(req)}, {"flagTime", CasesNow()}}
            If req.Field("id") = "" OrElse Store.Update(table, "id", req.Field("id"), changes) = 0 Then Return Fail("record not found!", "notFound")
            Return Ok(req.Field("id"), "flag saved!")
        End Function

        ' ---------------------------------------------------------------- inquiries and cases (ebayCase)

        Private Shared ReadOnly inquiryFields As String() = {"storeName", "typeIndex=1", "type", "winner", "disputStatus=1", "disputeStatus", "appealApproved=0",
            "appealRefundAmount", "currency=USD", "disputeTime", "closeDisputeBy", "disputeNote", "inquirySn", "orderSn", "creationDate", "claimAmount",
            "shippingCost", "status", "statusId", "state", "SellerDueTime", "buyerUserName", "itemTitle", "itemPrice", "inquiryQuantity", "escalateReason",
            "orderId", "initiator", "expectResolution", "finalResolution", "flagIndex=0", "flagNote", "flagBy", "flagTime"}

        Private Shared Function InquiryClosed(row As JObject) As Boolean
            ' Inquiries (typeIndex 1 or blank) are closed at statusId 4 or 5; every other
            ' typeIndex follows the case rule, where statusId 1 or 3 is closed. So statusId 3
            ' means open for an inquiry but closed for a case.
            If Store.Text(row("typeIndex")) = "1" OrElse Store.Text(row("typeIndex")) = "" Then Return CasesIn(row("statusId"), "4,5")
            Return CasesIn(row("statusId"), "1,3")
        End Function

        ''' <summary>The actions the seller has on the inquiry or case now: id (the eBay action) and actionName.</summary>
        Private Shared Function InquiryActions(row As JObject) As JArray
            Dim ids As New List(Of String)
            Dim type = Store.Text(row("typeIndex"))
            ' Closed records offer only the appeal pair, and only for a non-inquiry whose
            ' disputStatus is 2; a closed inquiry offers nothing. An open inquiry at statusId 2
            ' (waiting for the buyer, set once tracking is given) loses PROVIDE_SHIPMENT_INFO.
            If InquiryClosed(row) Then
                If type <> "1" AndAlso Store.Text(row("disputStatus")) = "2" Then ids.AddRange({"APPEAL", "WAIVE_APPEAL"})
            ElseIf type = "1" OrElse type = "" Then
                ids.AddRange(If(Store.Text(row("statusId")) = "2", {"ISSUE_REFUND", "SEND_MESSAGE"}, {"PROVIDE_SHIPMENT_INFO", "ISSUE_REFUND", "SEND_MESSAGE"}))
            Else
                ' Only INR cases (typeIndex 3) take tracking. For example typeIndex 3 at statusId
                ' 2 gives PROVIDE_SHIPMENT_INFO, ISSUE_REFUND, SEND_MESSAGE; typeIndex 2 gives the
                ' last two.
                If type = "3" Then ids.Add("PROVIDE_SHIPMENT_INFO")
                ids.AddRange({"ISSUE_REFUND", "SEND_MESSAGE"})
            End If
            ' Every id added above needs an entry here, because names(i) throws
            ' KeyNotFoundException for a missing key; the ids keep the order in which they were
            ' added.
            Dim names As New Dictionary(Of String, String) From {
                {"PROVIDE_SHIPMENT_INFO", "Provide shipment tracking"}, {"ISSUE_REFUND", "Issue a full refund"}, {"SEND_MESSAGE", "Send a message to the buyer"},
                {"APPEAL", "Appeal eBay's decision"}, {"WAIVE_APPEAL", "Accept eBay's decision (no appeal)"}}
            Return New JArray(ids.Select(Function(i) New JObject From {{"id", i}, {"actionName", names(i)}}))
        End Function

        ''' <summary>The tracking the seller gave on the case, then the order's own shipments (not return labels, not voided).</summary>
        Private Shared Function InquiryShipments(row As JObject) As JArray
            ' The seller's tracking entries are deep-cloned, so changing the returned array leaves
            ' the row untouched; CasesList still puts an empty shipments list into a row that has
            ' none.
            Dim list As New JArray(CasesList(row, "shipments").Select(Function(s) s.DeepClone()))
            For Each s In Store.Rows("shipments", "orderId", Store.Text(row("orderId")))
                ' Return labels and voided shipments of the order are left out, and the rest are
                ' mapped into the same shape as the seller's own entries, with blank estimate
                ' dates.
                If Store.Text(s("isReturnLabel")) = "1" OrElse Store.Text(s("void")) = "1" Then Continue For
                list.Add(New JObject From {{"shipmentId", s("id")}, {"trackingNumber", Store.Text(s("shipmentTrackingNumber"))}, {"currentStatus", Store.Text(s("deliveryStatus"))},
                                           {"estimateFromDate", ""}, {"carrier", Store.Text(s("carrierName"))}, {"estimateToDate", ""}})
            Next
            Return list
        End Function

        ''' <summary>
        ''' ebayCase: inquiries and cases by id, order id/Sn, case Sn (sn), buyer (userName), store, tracking number, statusId
        ''' (comma-separated), caseType (1 inquiries, 2 cases), appealStatus (2 approved, 1 not), winner (1 seller, 2 buyer,
        ''' 3 both) and disputStatus; newest first.
        ''' </summary>
        <Action("getInquiryList")>
        Public Shared Function GetInquiryList(req As Incoming) As JObject
            ' A blank request field matches every row; otherwise the trimmed request value must
            ' equal the stored text, ignoring case.
            Dim eq = Function(value As JToken, field As String) req.Field(field) = "" OrElse String.Equals(Store.Text(value), req.Field(field).Trim(), StringComparison.OrdinalIgnoreCase)
            ' Index 0 is a placeholder, so the numeric winner filter indexes the names directly:
            ' winner=2 selects "BUYER".
            Dim winners = {"", "SELLER", "BUYER", "BOTH"}
            Dim found = Store.Table("inquiries").OfType(Of JObject)().Where(
                Function(r) eq(r("id"), "id") AndAlso eq(r("orderId"), "orderId") AndAlso eq(r("orderSn"), "orderSn") AndAlso eq(r("inquirySn"), "sn") AndAlso
                            eq(r("buyerUserName"), "userName") AndAlso eq(r("storeName"), "storeName") AndAlso eq(r("disputStatus"), "disputStatus") AndAlso
                            CasesIn(r("statusId"), req.Field("statusId"))).ToList()
            ' caseType 1 keeps typeIndex 1 only, and 2 keeps typeIndex 2 or 3; any other value
            ' leaves the list unfiltered.
            Select Case req.Field("caseType")
                Case "1" : found = found.Where(Function(r) CasesIn(r("typeIndex"), "1")).ToList()
                Case "2" : found = found.Where(Function(r) CasesIn(r("typeIndex"), "2,3")).ToList()
            End Select
            Select Case req.Field("appealStatus")
                ' appealStatus 1 keeps every row whose appealApproved is not "2", blank ones
                ' included.
                Case "2" : found = found.Where(Function(r) Store.Text(r("appealApproved")) = "2").ToList()
                Case "1" : found = found.Where(Function(r) Store.Text(r("appealApproved")) <> "2").ToList()
            End Select
            ' Val gives 0 for a blank or non-numeric value, and the range test then skips the
            ' filter, as it does for 4 or more.
            Dim w = CInt(Val(req.Field("winner")))
            If w > 0 AndAlso w < winners.Length Then found = found.Where(Function(r) String.Equals(Store.Text(r("winner")), winners(w), StringComparison.OrdinalIgnoreCase)).ToList()
            Dim tracking = req.Field("trackingNumber").Trim()
            ' The tracking number is looked for in both the seller-given tracking and the order's
            ' shipments, which means one shipments query for each remaining row.
            If tracking <> "" Then found = found.Where(Function(r) InquiryShipments(r).Any(Function(s) String.Equals(Store.Text(s("trackingNumber")), tracking, StringComparison.OrdinalIgnoreCase))).ToList()
            ' Rows are sorted by the numeric value of the id, so "10" comes before "9"; an id that
            ' does not parse counts as 0 and goes last.
            Return Ok(New JArray(found.OrderByDescending(Function(r) Val(Store.Text(r("id")))).Select(Function(r) CasesFlat(r, inquiryFields))))
        End Function

        ''' <summary>ebayCase: one inquiry or case (inquiryId) with its history, shipments and the actions open to the seller.</summary>
        <Action("getInquiryInfo")>
        Public Shared Function GetInquiryInfo(req As Incoming) As JObject
            Dim row = Store.Find("inquiries", "id", req.Field("inquiryId"))
            ' A blank inquiryId is refused even when Find returns a row.
            If row Is Nothing OrElse req.Field("inquiryId") = "" Then Return Fail("case not found!", "notFound")
            ' The history list goes out under the key "hisotory", so any reader of this answer
            ' must use that spelling; all lists are copies.
            Return Ok(New JObject From {{"detail", CasesFlat(row, inquiryFields)}, {"hisotory", New JArray(CasesList(row, "history").Select(Function(h) h.DeepClone()))},
                                        {"shipments", InquiryShipments(row)}, {"actions", InquiryActions(row)}})
        End Function

        ''' <summary>
        ''' ebayCase: the seller acts on the inquiry or case (inquiryId) with one of its open actions (actionId), the comment,
        ''' and the carrier and tracking number when giving shipment tracking. Kept in the history.
        ''' </summary>
        <Action("processInquiry")>
        Public Shared Function ProcessInquiry(req As Incoming) As JObject
            Dim row = Store.Find("inquiries", "id", req.Field("inquiryId"))
            If row Is Nothing OrElse req.Field("inquiryId") = "" Then Return Fail("case not found!", "notFound")
            ' Only an action that InquiryActions offers in the current state is accepted, compared
            ' with case, so for example APPEAL on an open case is refused. Each Fail below comes
            ' before any change to the row, so a refused request leaves it as it was.
            Dim action = InquiryActions(row).FirstOrDefault(Function(a) Store.Text(a("id")) = req.Field("actionId"))
            If action Is Nothing Then Return Fail("This action is not open for the case now!", "actionId")
            Dim comment = req.Field("comment").Trim()
            ' Uses the same inquiry test as InquiryClosed (typeIndex 1 or blank).
            Dim isInquiry = Store.Text(row("typeIndex")) = "1" OrElse Store.Text(row("typeIndex")) = ""
            Dim description = comment
            Select Case req.Field("actionId")
                Case "PROVIDE_SHIPMENT_INFO"
                    Dim carrier = req.Field("carrierName").Trim(), tracking = req.Field("trackingNumber").Trim()
                    If carrier = "" OrElse tracking = "" Then Return Fail("carrier and tracking number are required!", "trackingNumber")
                    ' The tracking is kept on the record itself with status "PROVIDED BY SELLER";
                    ' InquiryShipments later lists it ahead of the order's shipments.
                    CasesList(row, "shipments").Add(New JObject From {{"shipmentId", ""}, {"trackingNumber", tracking}, {"currentStatus", "PROVIDED BY SELLER"},
                                                                      {"estimateFromDate", ""}, {"carrier", carrier}, {"estimateToDate", ""}})
                    description = (carrier & " " & tracking & " " & comment).Trim()
                    ' Only inquiries move to statusId 2, which takes PROVIDE_SHIPMENT_INFO out of
                    ' their actions; a case keeps its status and can take more tracking.
                    If isInquiry Then
                        row("statusId") = "2" : row("status") = "WAITING_BUYER_RESPONSE"
                    End If
                Case "ISSUE_REFUND"
                    row("finalResolution") = "Seller refunded the buyer"
                    ' A refund closes an inquiry at statusId 4; a case closes at statusId 1 with
                    ' the buyer as winner, which is what the winner filter of getInquiryList
                    ' reads.
                    If isInquiry Then
                        row("statusId") = "4" : row("status") = "CLOSED"
                    Else
                        row("statusId") = "1" : row("status") = "CLOSED" : row("winner") = "BUYER"
                    End If
                Case "SEND_MESSAGE"
                    ' A message changes no status; its text is kept only as the description of the
                    ' history entry added below.
                    If comment = "" Then Return Fail("Please write the message!", "comment")
                Case "APPEAL"
                    If comment = "" Then Return Fail("Please write why you appeal!", "comment")
                    ' disputStatus moves from 2 to 3 (or to 4 when waived), which takes both
                    ' appeal actions out of InquiryActions, so each can be used once. The numeric
                    ' code and its text are kept side by side.
                    row("disputStatus") = "3" : row("disputeStatus") = "APPEALED"
                    row("disputeNote") = comment : row("disputeTime") = CasesNow() : row("closeDisputeBy") = CasesUser(req)
                Case "WAIVE_APPEAL"
                    row("disputStatus") = "4" : row("disputeStatus") = "APPEAL WAIVED"
                    row("disputeTime") = CasesNow() : row("closeDisputeBy") = CasesUser(req)
            End Select
            ' The history entry records the action's display name, the seller and the description;
            ' it is added before the save, so it is written together with the status change.
            CasesList(row, "history").Add(New JObject From {{"date", CasesNow()}, {"actor", "SELLER " & CasesUser(req)}, {"action", action("actionName")}, {"description", description}})
            Store.Save("inquiries")
            Return Ok(row("id"), action("actionName").ToString() & ": done!")
        End Function

        <Action("addInquiryFlag")>
        Public Shared Function AddInquiryFlag(req As Incoming) As JObject
            Return CasesFlag(req, "inquiries")
        End Function

        ''' <summary>ebayCase "sync" (stand-in: eBay is not reached): stamps the case as synced.</summary>
        <Action("refreshInquiry")>
        Public Shared Function RefreshInquiry(req As Incoming) As JObject
            ' Only lastSyncTime is stamped; an update that changes no row counts as not found.
            If req.Field("inquiryId") = "" OrElse Store.Update("inquiries", "id", req.Field("inquiryId"), New JObject From {{"lastSyncTime", CasesNow()}}) = 0 Then Return Fail("case not found!", "notFound")
            Return Ok(req.Field("inquiryId"), "synced (stand-in: eBay's Post-Order API is not reached)")
        End Function

        ''' <summary>ebayCase "download" (stand-in: eBay is not reached): the case of that Sn (and store) already kept.</summary>
        <Action("newInquiry")>
        Public Shared Function NewInquiry(req As Incoming) As JObject
            Dim sn = req.Field("inquirySn").Trim()
            If sn = "" Then Return Fail("case Sn is required!", "inquirySn")
            ' The match is by Sn; the store name narrows it only when given, ignoring case, and
            ' the first match wins.
            Dim row = Store.Rows("inquiries", "inquirySn", sn).FirstOrDefault(Function(r) req.Field("storeName") = "" OrElse String.Equals(Store.Text(r("storeName")), req.Field("storeName"), StringComparison.OrdinalIgnoreCase))
            If row Is Nothing Then Return Fail("case " & sn & " not found (the stand-in server can't reach eBay to download it)", "notFound")
            ' The answer carries the kept record's id under inquiryId.
            Return Ok(New JObject From {{"inquiryId", row("id")}}, "case " & sn & " is downloaded")
        End Function

        ' ---------------------------------------------------------------- returns (returnManage)

        Private Shared ReadOnly returnFields As String() = {"orderId", "sellerName", "returnSn", "orderSn", "createTime", "estBuyerReceive", "estSellerPay", "payee",
            "type", "ebayLabelPrice=0", "content", "rType", "reason", "status", "statusId=-1", "buyerId", "itemTitle", "sku", "returnQuantity=1", "sellerDueTime",
            "flagIndex=0", "flagNote", "flagBy", "flagTime", "refundStatus=0", "refundIssuedDate", "refundTotalAmount"}

        ''' <summary>How many returns of the buyer wait for the seller or for the buyer to send them (one label may do for all).</summary>
        Private Shared Function ReturnCount(row As JObject) As Integer
            ' Counts the buyer's returns at statusId 1, 4, 5 or 6, the row itself included when it
            ' is in one of those states. For example a buyer with returns at 1, 6 and 16 counts 2.
            Return Store.Rows("returns", "buyerId", Store.Text(row("buyerId"))).Where(Function(r) CasesIn(r("statusId"), "1,4,5,6")).Count()
        End Function

        Private Shared Function ReturnFlat(row As JObject) As JObject
            Dim flat = CasesFlat(row, returnFields)
            ' A row in another state (for example closed at 16) does not count itself, so the
            ' count is raised to at least 1.
            flat("returnCount") = Math.Max(ReturnCount(row), 1).ToString()
            ' imgPath is not among the defaults; when the row has none it comes from the products
            ' row of the same sku, or "" when no product matches.
            If Store.Text(flat("imgPath")) = "" Then
                Dim product = Store.Find("products", "sku", Store.Text(row("sku")))
                flat("imgPath") = If(product Is Nothing, "", Store.Text(product("imgPath")))
            End If
            ' caseId is set only when a return is escalated, so the key is dropped when blank and
            ' appears only on escalated returns.
            If Store.Text(row("caseId")) = "" Then flat.Remove("caseId")
            Return flat
        End Function

        Private Shared Function ReturnOptions(row As JObject) As JArray
            Dim ids As String()
            ' Returns waiting for the seller (1, 4, 5) offer all five actions; those with a label
            ' or in transit (6, 10, 12) lose APPROVE and DECLINE; closed (16), escalated (17) and
            ' unknown states offer none, so processReturn refuses everything on them.
            Select Case Store.Text(row("statusId"))
                Case "1", "4", "5" : ids = {"APPROVE", "ISSUE_REFUND", "DECLINE", "ESCALATE", "SEND_MESSAGE"}
                Case "6", "10", "12" : ids = {"ISSUE_REFUND", "ESCALATE", "SEND_MESSAGE"}
                Case Else : ids = {}
            End Select
            Dim names As New Dictionary(Of String, String) From {
                {"APPROVE", "Approve the return, with a return label"}, {"ISSUE_REFUND", "Refund the buyer"}, {"DECLINE", "Decline the return"},
                {"ESCALATE", "Ask eBay to step in"}, {"SEND_MESSAGE", "Send a message to the buyer"}}
            Return New JArray(ids.Select(Function(i) New JObject From {{"id", i}, {"actionName", names(i)}}))
        End Function

        ''' <summary>What the buyer paid that a refund gives back: the item price (of the quantity returned) and the shipping.</summary>
        Private Shared Function ReturnRefundDetail(row As JObject) As JArray
            Dim kept = TryCast(row("refundDetail"), JArray)
            ' A stored refund detail is given back without its refundAmount.
            If kept IsNot Nothing AndAlso kept.Count > 0 Then
                ' The screen adds the refundAmount column itself, for the amounts to type in.
                Return New JArray(kept.Select(Function(k) New JObject From {{"refundFeeType", k("refundFeeType")}, {"amount", k("amount")}, {"currency", k("currency")}}))
            End If
            Dim currency = If(Store.Text(row("currency")) = "", "USD", Store.Text(row("currency")))
            ' Without itemPrice the purchase row is estBuyerReceive as it stands; with it,
            ' itemPrice times returnQuantity (at least 1). For example itemPrice 12.5, quantity 2
            ' and shippingCost 4 give PURCHASE_PRICE 25 and ORIGINAL_SHIPPING 4, in USD when the
            ' row has no currency.
            Dim price = If(Store.Text(row("itemPrice")) = "", Val(Store.Text(row("estBuyerReceive"))), Val(Store.Text(row("itemPrice"))) * Math.Max(Val(Store.Text(row("returnQuantity"))), 1))
            Dim detail As New JArray(New JObject From {{"refundFeeType", "PURCHASE_PRICE"}, {"amount", Math.Round(price, 2)}, {"currency", currency}})
            ' The shipping row is added only when shippingCost is above 0.
            If Val(Store.Text(row("shippingCost"))) > 0 Then detail.Add(New JObject From {{"refundFeeType", "ORIGINAL_SHIPPING"}, {"amount", Math.Round(Val(Store.Text(row("shippingCost"))), 2)}, {"currency", currency}})
            Return detail
        End Function

        ''' <summary>
        ''' returnManage: returns by rId, order id/Sn, return Sn, buyer (userName), store (sellerName), tracking number of the
        ''' return label, item title (containing) and statusId (comma-separated); newest first, with the product picture.
        ''' </summary>
        <Action("getReturnList")>
        Public Shared Function GetReturnList(req As Incoming) As JObject
            ' The same blank-matches-all test as in getInquiryList; here userName matches buyerId
            ' and storeName matches sellerName.
            Dim eq = Function(value As JToken, field As String) req.Field(field) = "" OrElse String.Equals(Store.Text(value), req.Field(field).Trim(), StringComparison.OrdinalIgnoreCase)
            ' The title matches any part of itemTitle, ignoring case; the tracking number is
            ' looked for only in the return's own shipments, which hold the labels added by
            ' APPROVE, not the order's shipments.
            Dim title = req.Field("itemTitle").Trim(), tracking = req.Field("trackingNumber").Trim()
            Dim found = Store.Table("returns").OfType(Of JObject)().Where(
                Function(r) eq(r("id"), "rId") AndAlso eq(r("orderId"), "orderId") AndAlso eq(r("orderSn"), "orderSn") AndAlso eq(r("returnSn"), "returnSn") AndAlso
                            eq(r("buyerId"), "userName") AndAlso eq(r("sellerName"), "storeName") AndAlso CasesIn(r("statusId"), req.Field("statusId")) AndAlso
                            (title = "" OrElse Store.Text(r("itemTitle")).IndexOf(title, StringComparison.OrdinalIgnoreCase) >= 0) AndAlso
                            (tracking = "" OrElse CasesList(r, "shipments").Any(Function(s) String.Equals(Store.Text(s("trackingNumber")), tracking, StringComparison.OrdinalIgnoreCase))))
            Return Ok(New JArray(found.OrderByDescending(Function(r) Val(Store.Text(r("id")))).Select(Function(r) ReturnFlat(r))))
        End Function

        ''' <summary>returnManage: one return (rId) with its pictures, the actions open to the seller, refund detail, log and label.</summary>
        <Action("getReturnDetail")>
        Public Shared Function GetReturnDetail(req As Incoming) As JObject
            Dim row = Store.Find("returns", "id", req.Field("rId"))
            If row Is Nothing OrElse req.Field("rId") = "" Then Return Fail("return not found!", "notFound")
            ' Every list is deep-cloned, so the answer can be changed without touching the kept
            ' row.
            Return Ok(New JObject From {{"detail", ReturnFlat(row)}, {"attachments", New JArray(CasesList(row, "attachments").Select(Function(a) a.DeepClone()))},
                                        {"options", ReturnOptions(row)}, {"refundDetail", ReturnRefundDetail(row)},
                                        {"activities", New JArray(CasesList(row, "activities").Select(Function(a) a.DeepClone()))},
                                        {"shipments", New JArray(CasesList(row, "shipments").Select(Function(s) s.DeepClone()))}})
        End Function

        ''' <summary>
        ''' returnManage: the seller acts on the return (rId) with one of its open actions (actionId) and the comment (content):
        ''' APPROVE with the return label chosen (fufillmentId, a shipment), ISSUE_REFUND with the refundAmount of each row of
        ''' refundDetail, DECLINE, ESCALATE with the reason (esclateReason 1-4; opens a return case), SEND_MESSAGE. Pictures
        ''' (imageUrls) join the attachments. Kept in the activities.
        ''' </summary>
        <Action("processReturn")>
        Public Shared Function ProcessReturn(req As Incoming) As JObject
            Dim row = Store.Find("returns", "id", req.Field("rId"))
            If row Is Nothing OrElse req.Field("rId") = "" Then Return Fail("return not found!", "notFound")
            ' Only an action that ReturnOptions offers in the current state is accepted; each Fail
            ' below comes before any change to the row.
            Dim action = ReturnOptions(row).FirstOrDefault(Function(a) Store.Text(a("id")) = req.Field("actionId"))
            If action Is Nothing Then Return Fail("This action is not open for the return now!", "actionId")
            Dim content = req.Field("content").Trim()
            Dim note = content
            Select Case req.Field("actionId")
                Case "APPROVE"
                    Dim label = Store.Find("shipments", "id", req.Field("fufillmentId"))
                    ' The label must be a shipments row marked as a return label and not voided,
                    ' the same test that getReturnLabels applies.
                    If label Is Nothing OrElse req.Field("fufillmentId") = "" OrElse Store.Text(label("isReturnLabel")) <> "1" OrElse Store.Text(label("void")) = "1" Then
                        Return Fail("Please select a return label!", "fufillmentId")
                    End If
                    CasesList(row, "shipments").Add(New JObject From {
                        {"shipmentId", label("id")}, {"carrierName", Store.Text(label("carrierName"))}, {"trackingNumber", Store.Text(label("shipmentTrackingNumber"))},
                        {"deliveryStatus", "LABEL CREATED"}, {"labelCost", Store.Text(label("cost"))}, {"payee", "SELLER"}, {"labelDate", Store.Text(label("printDateTime"))},
                        {"shipDate", ""}, {"deliveryDate", ""}, {"path", Store.Text(label("labelUrl"))}})
                    ' statusId 6 takes APPROVE and DECLINE out of the options and makes the return
                    ' count in ReturnCount.
                    row("payee") = "SELLER" : row("statusId") = "6" : row("status") = "READY_FOR_SHIPPING"
                    note = ("label " & Store.Text(label("shipmentTrackingNumber")) & " " & content).Trim()
                Case "ISSUE_REFUND"
                    Dim detail As JArray
                    ' refundDetail is posted as JSON text; anything that does not parse as an
                    ' array, an object included, is refused.
                    Try
                        detail = JArray.Parse(req.Field("refundDetail"))
                    Catch ex As Exception
                        Return Fail("refund detail is not valid!", "refundDetail")
                    End Try
                    Dim total As Double = 0
                    For Each d In detail
                        Dim amount = Val(Store.Text(d("refundAmount")))
                        ' Each refund must lie between 0 and the row's amount plus 0.005, which
                        ' allows for rounding: with amount 25, 25.004 passes and 25.01 is refused.
                        If amount < 0 OrElse amount > Val(Store.Text(d("amount"))) + 0.005 Then Return Fail(Store.Text(d("refundFeeType")) & ": refund must be between 0 and " & Store.Text(d("amount")), "refundDetail")
                        total += amount
                    Next
                    ' At least one row must refund something, so an all-zero detail is refused.
                    If total <= 0 Then Return Fail("Please type in the refund amount!", "refundDetail")
                    ' The stored rows keep each refundAmount rounded to 2 places; statusId 16 then
                    ' leaves the return with no options.
                    row("refundDetail") = New JArray(detail.Select(Function(d) New JObject From {{"refundFeeType", d("refundFeeType")}, {"amount", d("amount")}, {"currency", d("currency")}, {"refundAmount", Math.Round(Val(Store.Text(d("refundAmount"))), 2)}}))
                    row("refundStatus") = "1" : row("refundIssuedDate") = CasesNow() : row("refundTotalAmount") = Math.Round(total, 2)
                    row("statusId") = "16" : row("status") = "CLOSED"
                    note = ("refunded " & Math.Round(total, 2).ToString() & " " & content).Trim()
                Case "DECLINE"
                    If content = "" Then Return Fail("Please write why the return is declined!", "content")
                    ' Declining needs a reason in content and closes the return like a refund
                    ' does, without any refund fields.
                    row("statusId") = "16" : row("status") = "CLOSED"
                Case "ESCALATE"
                    ' Reasons 1 to 4 map to eBay's reason names; index 0 is a placeholder so that
                    ' r indexes the list directly.
                    Dim reasons = {"", "BUYER_RETURNED_WRONG_ITEM", "DISAGREE_WITH_RETURN_REASON", "ITEM_NOT_RECEIVED", "ITEM_RECEIVED_IN_DIFFERENT_CONDITION"}
                    Dim r = CInt(Val(req.Field("esclateReason")))
                    If r < 1 OrElse r > 4 Then Return Fail("Please select the escalate reason!", "esclateReason")
                    ' The case Sn is "5" followed by the local time to the second.
                    Dim sn = "5" & DateTime.Now.ToString("yyMMddHHmmss")
                    ' The return becomes a return case (typeIndex 2, statusId 2 on hold) in the
                    ' inquiries table, so getInquiryList lists it under caseType 2 and it offers
                    ' the case actions; its first history entry names the return's Sn.
                    Store.Add("inquiries", New JObject From {
                        {"orderId", row("orderId")}, {"orderSn", row("orderSn")}, {"storeName", row("sellerName")}, {"typeIndex", "2"}, {"type", "Return Case"},
                        {"inquirySn", sn}, {"creationDate", CasesNow()}, {"statusId", "2"}, {"status", "ON_HOLD"}, {"state", "OPEN"}, {"escalateReason", reasons(r)},
                        {"buyerUserName", row("buyerId")}, {"itemTitle", row("itemTitle")}, {"itemPrice", row("itemPrice")}, {"inquiryQuantity", row("returnQuantity")},
                        {"claimAmount", Val(Store.Text(row("estBuyerReceive")))}, {"initiator", "SELLER"}, {"disputStatus", "1"}, {"appealApproved", "0"}, {"flagIndex", "0"},
                        {"history", New JArray(New JObject From {{"date", CasesNow()}, {"actor", "SELLER " & CasesUser(req)}, {"action", "Escalated return " & Store.Text(row("returnSn"))}, {"description", content}})}})
                    ' caseId links the return to the new case, and statusId 17 leaves the return
                    ' with no options.
                    row("caseId") = sn : row("statusId") = "17" : row("status") = "ESCALATED"
                    note = (reasons(r) & " " & content).Trim()
                Case "SEND_MESSAGE"
                    If content = "" Then Return Fail("Please write the message!", "content")
            End Select
            ' imageUrls is a comma-separated list, with blanks skipped; only the part after
            ' "CallaLia/" is kept (the match ignores case), so "x/CallaLia/up/a.jpg" is stored as
            ' "up/a.jpg", and a URL without it is kept whole.
            For Each url In req.Field("imageUrls").Split(","c).Select(Function(u) u.Trim()).Where(Function(u) u <> "")
                Dim at = url.IndexOf("CallaLia/", StringComparison.OrdinalIgnoreCase)
                CasesList(row, "attachments").Add(New JObject From {{"url", If(at >= 0, url.Substring(at + "CallaLia/".Length), url)}})
            Next
            ' The activity records the status after the change, so a refund logs CLOSED.
            CasesList(row, "activities").Add(New JObject From {{"creationDate", CasesNow()}, {"activity", action("actionName")}, {"status", row("status")}, {"author", "SELLER " & CasesUser(req)}, {"note", note}})
            Store.Save("returns")
            Return Ok(row("id"), action("actionName").ToString() & ": done!")
        End Function

        <Action("addReturnFlag")>
        Public Shared Function AddReturnFlag(req As Incoming) As JObject
            Return CasesFlag(req, "returns")
        End Function

        ''' <summary>returnManage "sync" (stand-in: eBay is not reached): stamps the return as synced.</summary>
        <Action("refreshReturn")>
        Public Shared Function RefreshReturn(req As Incoming) As JObject
            If req.Field("rId") = "" OrElse Store.Update("returns", "id", req.Field("rId"), New JObject From {{"lastSyncTime", CasesNow()}}) = 0 Then Return Fail("return not found!", "notFound")
            Return Ok(req.Field("rId"), "synced (stand-in: eBay's Post-Order API is not reached)")
        End Function

        ''' <summary>returnManage "download" (stand-in: eBay is not reached): the return of that Sn (and store) already kept.</summary>
        <Action("newReturn")>
        Public Shared Function NewReturn(req As Incoming) As JObject
            Dim sn = req.Field("returnSn").Trim()
            If sn = "" Then Return Fail("return Sn is required!", "returnSn")
            Dim row = Store.Rows("returns", "returnSn", sn).FirstOrDefault(Function(r) req.Field("storeName") = "" OrElse String.Equals(Store.Text(r("sellerName")), req.Field("storeName"), StringComparison.OrdinalIgnoreCase))
            If row Is Nothing Then Return Fail("return " & sn & " not found (the stand-in server can't reach eBay to download it)", "notFound")
            Return Ok(New JObject From {{"rId", row("id")}}, "return " & sn & " is downloaded")
        End Function

        ''' <summary>returnManage: the order's return labels that are not voided (id, carrier, tracking number, cost, date).</summary>
        <Action("getReturnLabels")>
        Public Shared Function GetReturnLabels(req As Incoming) As JObject
            If req.Field("orderId").Trim() = "" Then Return Fail("order Id is required!", "orderId")
            ' Only the order's return labels that are not voided are listed, so any id from this
            ' list passes the label test of APPROVE.
            Dim labels = Store.Rows("shipments", "orderId", req.Field("orderId").Trim()).Where(Function(s) Store.Text(s("isReturnLabel")) = "1" AndAlso Store.Text(s("void")) <> "1")
            Return Ok(New JArray(labels.Select(Function(s) New JObject From {{"id", s("id")}, {"carrierName", Store.Text(s("carrierName"))},
                                                                             {"shipmentTrackingNumber", Store.Text(s("shipmentTrackingNumber"))}, {"cost", Store.Text(s("cost"))},
                                                                             {"creationDate", Store.Text(s("printDateTime"))}})))
        End Function
    End Class
End Namespace

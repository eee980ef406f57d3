' Stand-in server: eBay's Trading API (the URL My.Settings.SoapApiServerUrl names), as the eBay SDK stand-in
' (stubs/eBay.Service) posts it: a JSON body {CallName, RequesterCredentials.eBayAuthToken, DetailLevel, <arguments>}.
' The answer is {Ack: Success|Failure, Errors: [{ErrorCode, ShortMessage, LongMessage, SeverityCode}], <result>}.
' Tables: ebayTokens {token, UserID} (whose token is it), ebayItems (ItemType rows: ItemID, Title, SKU, StartPrice,
' PictureDetails, SellingStatus, ListingDetails{StartTime, EndTime, ViewItemURL}, Seller{UserID, ...}, ...),
' ebayOrders (OrderType rows: OrderID, OrderStatus, SellerUserID, BuyerUserID, CreatedTime, ShippingAddress,
' TransactionArray[...], ...). Times are ISO 8601 in UTC.
Imports System.Globalization
Imports System.Text

Namespace StandInServer

    Public Class Ebay

        <Route("/ws/api.dll")>
        Public Shared Function TradingApi(req As Incoming) As Object
            Dim body As JObject
            Try
                body = JObject.Parse(Encoding.UTF8.GetString(req.Body))
            Catch ex As Exception
                Return Failure("5", "XML Parse error.", "The request could not be read: " & ex.Message)
            End Try
            Dim callName = Store.Text(body("CallName"))
            If callName = "" Then callName = req.Field("callname")
            SyncLock Store.Lock
                Dim token = Store.Text(body.SelectToken("RequesterCredentials.eBayAuthToken"))
                Dim owner = If(token = "", Nothing, Store.Find("ebayTokens", "token", token))
                If owner Is Nothing Then
                    Return Failure("931", "Auth token is invalid.", "Validation of the authentication token in API request failed.")
                End If
                Dim user = Store.Text(owner("UserID"))
                Select Case callName
                    Case "GetItem" : Return GetItem(body)
                    Case "GetSellerList" : Return GetSellerList(body, user)
                    Case "GetOrders" : Return GetOrders(body, user)
                    Case Else
                        Return Failure("2", "Unsupported API call.", "The API call """ & callName & """ is invalid or not supported in this release.")
                End Select
            End SyncLock
        End Function

        Private Shared Function GetItem(body As JObject) As JObject
            Dim itemId = Store.Text(body("ItemID")).Trim()
            Dim item = If(itemId = "", Nothing, Store.Find("ebayItems", "ItemID", itemId))
            If item Is Nothing Then
                Return Failure("17", "This item cannot be accessed because the listing has been deleted or is not in our database.",
                               "Item """ & itemId & """ is invalid, not activated, or no longer in our database.")
            End If
            Return Success("Item", Clean(item, body))
        End Function

        Private Shared Function GetSellerList(body As JObject, tokenUser As String) As JObject
            Dim seller = Store.Text(body("UserID"))
            If seller = "" Then seller = tokenUser
            Dim startRange = Range(body, "StartTime")
            Dim endRange = Range(body, "EndTime")
            If startRange Is Nothing AndAlso endRange Is Nothing Then
                Return Failure("21916884", "Missing time range.", "A StartTime or EndTime range (From and To) is required.")
            End If
            Dim perPage = IntOf(body.SelectToken("Pagination.EntriesPerPage"))
            Dim page = IntOf(body.SelectToken("Pagination.PageNumber"))
            If perPage <= 0 Then perPage = 25
            If perPage > 200 Then
                Return Failure("340", "Pagination.EntriesPerPage is out of range.", "EntriesPerPage must be between 1 and 200.")
            End If
            If page <= 0 Then page = 1
            Dim found = Store.Table("ebayItems").OfType(Of JObject)().
                Where(Function(r) String.Equals(Store.Text(r.SelectToken("Seller.UserID")), seller, StringComparison.OrdinalIgnoreCase)).
                Where(Function(r) InRange(r.SelectToken("ListingDetails.StartTime"), startRange) AndAlso InRange(r.SelectToken("ListingDetails.EndTime"), endRange)).
                OrderBy(Function(r) TimeOf(r.SelectToken("ListingDetails.StartTime"))).ToList()
            Dim pageRows = found.Skip((page - 1) * perPage).Take(perPage).Select(Function(r) Clean(r, body))
            Dim answer = Success("ItemArray", New JArray(pageRows))
            answer("HasMoreItems") = found.Count > page * perPage
            answer("PaginationResult") = New JObject From {{"TotalNumberOfEntries", found.Count}, {"TotalNumberOfPages", CInt(Math.Ceiling(found.Count / perPage))}}
            Return answer
        End Function

        Private Shared Function GetOrders(body As JObject, tokenUser As String) As JObject
            ' Orders are chosen only by a CreateTimeFrom/CreateTimeTo range. The real GetOrders
            ' also accepts OrderIDArray, NumberOfDays or ModTimeFrom/ModTimeTo, and this stub
            ' ignores those, so a request built on them gets error 20822 here.
            Dim created = Range(body, "CreateTime")
            If created Is Nothing Then
                Return Failure("20822", "Invalid or missing time range.", "CreateTimeFrom and CreateTimeTo are required.")
            End If
            Dim role = Store.Text(body("OrderRole"))
            Dim roleColumn = If(String.Equals(role, "Buyer", StringComparison.OrdinalIgnoreCase), "BuyerUserID", "SellerUserID")
            Dim status = Store.Text(body("OrderStatus"))
            Dim found = Store.Table("ebayOrders").OfType(Of JObject)().
                Where(Function(r) String.Equals(Store.Text(r(roleColumn)), tokenUser, StringComparison.OrdinalIgnoreCase)).
                Where(Function(r) status = "" OrElse status = "All" OrElse String.Equals(Store.Text(r("OrderStatus")), status, StringComparison.OrdinalIgnoreCase)).
                Where(Function(r) InRange(r("CreatedTime"), created)).
                OrderBy(Function(r) TimeOf(r("CreatedTime"))).Select(Function(r) Clean(r, body))
            ' Every matching order comes back in one answer, and the body's Pagination is ignored.
            ' There is no HasMoreOrders or PaginationResult, unlike the real GetOrders, which
            ' pages its results.
            Return Success("OrderArray", New JArray(found))
        End Function

        ''' <summary>The row as the call returns it: without the store's own id, and without the description unless ReturnAll was asked.</summary>
        Private Shared Function Clean(row As JObject, body As JObject) As JObject
            Dim copy = CType(row.DeepClone(), JObject)
            copy.Remove("id")
            Dim levels = If(TryCast(body("DetailLevel"), JArray), New JArray)
            If Not levels.Any(Function(l) Store.Text(l) = "ReturnAll" OrElse Store.Text(l) = "ItemReturnDescription") Then copy.Remove("Description")
            Return copy
        End Function

        ''' <summary>The range {name}From..{name}To of the body, or Nothing when either end is missing.</summary>
        Private Shared Function Range(body As JObject, name As String) As Date()
            Dim timeFrom = TimeOf(body(name & "From"))
            Dim timeTo = TimeOf(body(name & "To"))
            If Not timeFrom.HasValue OrElse Not timeTo.HasValue Then Return Nothing
            Return {timeFrom.Value, timeTo.Value}
        End Function

        Private Shared Function IntOf(value As JToken) As Integer
            Dim n As Integer
            Return If(Integer.TryParse(Store.Text(value), n), n, 0)
        End Function

        Private Shared Function InRange(value As JToken, range As Date()) As Boolean
            If range Is Nothing Then Return True
            Dim t = TimeOf(value)
            Return t.HasValue AndAlso t.Value >= range(0) AndAlso t.Value <= range(1)
        End Function

        Private Shared Function TimeOf(value As JToken) As Date?
            If value Is Nothing OrElse value.Type = JTokenType.Null Then Return Nothing
            If value.Type = JTokenType.Date Then Return value.ToObject(Of Date)().ToUniversalTime()
            Dim text = Store.Text(value)
            If text = "" Then Return Nothing
            Return ParseTime(text)
        End Function

        Private Shared Function ParseTime(text As String) As Date
            Return Date.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal Or DateTimeStyles.AssumeUniversal)
        End Function

        Private Shared Function Success(name As String, value As JToken) As JObject
            Return New JObject From {{"Ack", "Success"}, {"Timestamp", Date.UtcNow.ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'", CultureInfo.InvariantCulture)}, {name, value}}
        End Function

        Private Shared Function Failure(code As String, shortMessage As String, longMessage As String) As JObject
            Return New JObject From {
                {"Ack", "Failure"},
                {"Errors", New JArray(New JObject From {{"ErrorCode", code}, {"ShortMessage", shortMessage}, {"LongMessage", longMessage}, {"SeverityCode", "Error"}})}
            }
        End Function
    End Class
End Namespace

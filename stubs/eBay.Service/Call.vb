' Stand-in for eBay.Service.Call (eBay .NET SDK): the Trading API calls CallaLia makes. Each one posts its arguments
' to ApiContext.SoapApiServerUrl (see ApiCall.Execute) and reads the server's answer into the SDK's types.
Imports eBay.Service.Core.Sdk
Imports eBay.Service.Core.Soap
Imports Newtonsoft.Json.Linq

Namespace eBay.Service.Call

    ''' <summary>GetItem: one listing by its item id.</summary>
    Public Class GetItemCall
        Inherits ApiCall

        Public Property ItemID As String
        Public Property Item As ItemType

        Public Sub New(context As ApiContext)
            MyBase.New(context)
        End Sub

        Public Function GetItem(itemID As String) As ItemType
            Me.ItemID = itemID
            Dim answer = Execute("GetItem", New JObject From {{"ItemID", If(itemID, "")}})
            Item = Read(Of ItemType)(answer("Item"))
            Return Item
        End Function
    End Class

    ''' <summary>GetSellerList: a seller's listings started or ended in a time range, one page at a time.</summary>
    Public Class GetSellerListCall
        Inherits ApiCall

        Public Property UserID As String
        Public Property StartTimeFilter As TimeFilter
        Public Property EndTimeFilter As TimeFilter
        Public Property Pagination As PaginationType
        Public Property ItemList As ItemTypeCollection
        Public Property HasMoreItems As Boolean

        Public Sub New(context As ApiContext)
            MyBase.New(context)
        End Sub

        Public Function GetSellerList() As ItemTypeCollection
            Dim args As New JObject
            If Not String.IsNullOrEmpty(UserID) Then args("UserID") = UserID
            If StartTimeFilter IsNot Nothing Then
                args("StartTimeFrom") = WireTime(StartTimeFilter.TimeFrom)
                args("StartTimeTo") = WireTime(StartTimeFilter.TimeTo)
            End If
            If EndTimeFilter IsNot Nothing Then
                args("EndTimeFrom") = WireTime(EndTimeFilter.TimeFrom)
                args("EndTimeTo") = WireTime(EndTimeFilter.TimeTo)
            End If
            If Pagination IsNot Nothing Then
                args("Pagination") = New JObject From {{"EntriesPerPage", Pagination.EntriesPerPage}, {"PageNumber", Pagination.PageNumber}}
            End If
            Dim answer = Execute("GetSellerList", args)
            ItemList = If(Read(Of ItemTypeCollection)(answer("ItemArray")), New ItemTypeCollection)
            HasMoreItems = answer.Value(Of Boolean?)("HasMoreItems").GetValueOrDefault()
            Return ItemList
        End Function
    End Class

    ''' <summary>GetOrders: the orders created in a time range in which the token's user has the given role, in one state or All.</summary>
    Public Class GetOrdersCall
        Inherits ApiCall

        Public Property OrderRole As TradingRoleCodeType = TradingRoleCodeType.Seller
        Public Property OrderStatus As OrderStatusCodeType = OrderStatusCodeType.All
        Public Property CreateTimeFilter As TimeFilter
        Public Property OrderList As OrderTypeCollection

        Public Sub New(context As ApiContext)
            MyBase.New(context)
        End Sub

        Public Function GetOrders(createTimeFilter As TimeFilter, orderRole As TradingRoleCodeType, orderStatus As OrderStatusCodeType) As OrderTypeCollection
            Me.CreateTimeFilter = createTimeFilter
            Me.OrderRole = orderRole
            Me.OrderStatus = orderStatus
            Dim args As New JObject From {{"OrderRole", orderRole.ToString()}, {"OrderStatus", orderStatus.ToString()}}
            If createTimeFilter IsNot Nothing Then
                args("CreateTimeFrom") = WireTime(createTimeFilter.TimeFrom)
                args("CreateTimeTo") = WireTime(createTimeFilter.TimeTo)
            End If
            Dim answer = Execute("GetOrders", args)
            OrderList = If(Read(Of OrderTypeCollection)(answer("OrderArray")), New OrderTypeCollection)
            Return OrderList
        End Function
    End Class
End Namespace

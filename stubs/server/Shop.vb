' Stand-in server: the shop site's own api (the telnelia mall, My.Settings.ShopServerUrl), as Get_OrderInfo_fromIXREZO
' posts it: ixrezo_api.php (key; m=get_order_sn with sn: a mall order, m=get_good_info with oid: a goods by upc or
' goods sn) answers the record's JSON, or "false" when there is none; api/goods.php (verify, auth, action, upc) answers
' {status, msg, data} with the goods of the upc.
' Tables: shopOrders {order_sn, order_status (0 and 3 unpaid, 2 cancelled, 5 all shipped), buyer, consignee, mobile,
' province_name, city_name, district_name, address, goods_list [{goods_sn, goods_name, goods_attr, goods_number,
' send_number, goods_thumb}]} and shopGoods {goods_id, goods_sn, upc, goods_name, goods_attr, goods_thumb, shop_price}.
' goods_thumb is a picture's path under the server's root, kept in the data folder's files/.
Imports System.Text.RegularExpressions

Namespace StandInServer

    Public Class Shop

        ''' <summary>The goods of a upc, else of a goods sn or goods id.</summary>
        Private Shared Function GoodsOf(code As String) As JObject
            code = code.Trim()
            If code = "" Then Return Nothing
            Return If(Store.Find("shopGoods", "upc", code), If(Store.Find("shopGoods", "goods_sn", code), Store.Find("shopGoods", "goods_id", code)))
        End Function

        <Route("/ixrezo_api.php")>
        Public Shared Function IxrezoApi(req As Incoming) As Object
            If req.Field("key").Trim() = "" Then Return "false"
            SyncLock Store.Lock
                Select Case req.Field("m").Trim()
                    Case "get_order_sn"
                        Dim sn = req.Field("sn").Trim()
                        If sn = "" Then Return "false"
                        Dim order = Store.Find("shopOrders", "order_sn", sn)
                        If order Is Nothing Then Return "false"
                        Return order.DeepClone()
                    Case "get_good_info"
                        Dim goods = GoodsOf(req.Field("oid"))
                        If goods Is Nothing Then Return "false"
                        Return goods.DeepClone()
                End Select
            End SyncLock
            Return "false"
        End Function

        <Route("/api/goods.php")>
        Public Shared Function GoodsApi(req As Incoming) As Object
            If Not Regex.IsMatch(req.Field("verify"), "^[0-9a-fA-F]{32}$") OrElse req.Field("action").Trim() = "" Then
                Return New JObject From {{"status", False}, {"msg", "verify failed"}, {"data", ""}}
            End If
            If req.Field("upc").Trim() = "" Then Return New JObject From {{"status", False}, {"msg", "upc is required"}, {"data", ""}}
            SyncLock Store.Lock
                Dim goods = GoodsOf(req.Field("upc"))
                If goods Is Nothing Then Return New JObject From {{"status", False}, {"msg", "goods not found"}, {"data", ""}}
                Return New JObject From {{"status", True}, {"msg", "success"}, {"data", goods.DeepClone()}}
            End SyncLock
        End Function
    End Class
End Namespace

' A form that lists this seller's eBay orders. Load sets a default date range and a status list,
' and it builds the columns of the shared DtOrderList table. Search sends a GetOrders request
' through the ApiContext from ebaysdk. It turns each returned order into one table row, then binds
' the table to GridOrderList. Load must run before search, because search writes into columns that
' only Load creates.
Option Compare Text
Imports eBay.Service.Call
Imports eBay.Service.Core.Soap
Public Class EbayOrders
    Dim DtOrderList As New DataTable
    Private Sub EbayOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim nowt As DateTime = DateTime.Now
        Me.DatePickStartTo.Value = nowt
        ' The default window covers the last five days up to the moment the form loads.
        Me.DatePickStartFrom.Value = nowt.AddDays(-5.0)

        Dim statarry As String() = [Enum].GetNames(GetType(OrderStatusCodeType))
        For Each s In statarry
            ' Option Compare Text makes this comparison case-insensitive. Every other status name
            ' becomes a choice.
            If Not s = "CustomCode" Then
                Me.CobOrderStatus.Properties.Items.Add(s)
            End If
        Next

        Me.CobOrderStatus.SelectedIndex = 0
        '建表
        DtOrderList.Columns.Add("CreatedTime")
        DtOrderList.Columns.Add("OrderId")
        DtOrderList.Columns.Add("RecordNumber")
        DtOrderList.Columns.Add("ExtendedOrderID")
        DtOrderList.Columns.Add("ItemID")
        DtOrderList.Columns.Add("Title")
        DtOrderList.Columns.Add("Quantity")
        DtOrderList.Columns.Add("TransactionID")
        DtOrderList.Columns.Add("FinalValueFee")
        DtOrderList.Columns.Add("BuyerUserID")
        DtOrderList.Columns.Add("OrderStatus")
        DtOrderList.Columns.Add("PaidTime")
        DtOrderList.Columns.Add("ShippedTime")
        DtOrderList.Columns.Add("FirstName")
        DtOrderList.Columns.Add("LastName")
        DtOrderList.Columns.Add("Phone")
        DtOrderList.Columns.Add("Address")
        DtOrderList.Columns.Add("Email")
        DtOrderList.Columns.Add("RegistrationDate")
        DtOrderList.Columns.Add("FeedbackScore")
        DtOrderList.Columns.Add("PositiveFeedbackPercent")

    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Dim ordid As String = Me.TxtOrderId.Text.Trim
        Dim ebay As New ebaysdk         '实例化sdk
        Dim apicontext As eBay.Service.Core.Sdk.ApiContext = ebay.GetContext     '获取context
        Dim Call_GetOrders As GetOrdersCall = New GetOrdersCall(apicontext)         '实例化接口
        Call_GetOrders.OrderRole = TradingRoleCodeType.Seller                       '设置订单角色
        Dim TimeFilter As New TimeFilter            '设置时间筛选器
        TimeFilter.TimeFrom = Me.DatePickStartFrom.Value        '开始时间
        TimeFilter.TimeTo = Me.DatePickStartTo.Value            '结束时间
        ' SelectedIndex is passed as the status value, so a choice only maps to the right status
        ' while the list positions line up with the enum's numeric values.
        Dim orders As OrderTypeCollection = Call_GetOrders.GetOrders(TimeFilter, TradingRoleCodeType.Seller, Me.CobOrderStatus.SelectedIndex)       '发送请求,返回多个或单个订单
        For Each order As OrderType In orders
            Dim datrow As DataRow = DtOrderList.NewRow    '新建行
            Dim trans As TransactionType
            ' The same row is reused for every transaction in an order, so item fields keep the
            ' last transaction's values. Example: an order with two transactions is added once on
            ' the first pass, then its ItemID and Title are overwritten by the second.
            For Each trans In order.TransactionArray    '遍历订单中的事务,由于事务会重复,需覆盖赋值
                datrow("CreatedTime") = order.CreatedTime
                datrow("OrderID") = order.OrderID                           '买家订单号
                datrow("RecordNumber") = order.ShippingDetails.SellingManagerSalesRecordNumber  '销售记录编号
                ' This replaces the value set a few lines above with the same time as text.
                datrow("CreatedTime") = order.CreatedTime.ToString          '日期
                datrow("ExtendedOrderID") = order.ExtendedOrderID           '卖家订单号
                datrow("ItemID") = trans.Item.ItemID                        '商品id
                datrow("Title") = trans.Item.Title                          '商品名称
                datrow("Quantity") = trans.QuantityPurchased                '数量
                datrow("TransactionID") = trans.TransactionID               '事务号
                datrow("FinalValueFee") = trans.FinalValueFee               '费用
                datrow("BuyerUserID") = order.BuyerUserID                   '买家号
                datrow("OrderStatus") = order.OrderStatus                   '状态
                datrow("PaidTime") = order.PaidTime                         '付款时间
                datrow("ShippedTime") = order.ShippedTime                   '发货时间
                datrow("FirstName") = order.ShippingAddress.FirstName       '买家名
                datrow("LastName") = order.ShippingAddress.LastName         '买家姓
                datrow("Phone") = order.ShippingAddress.Phone               '电话
                ' The street parts are joined with no separator between them. Commas only separate
                ' street, city, state and postal code.
                datrow("Address") = order.ShippingAddress.Street + order.ShippingAddress.Street1 + order.ShippingAddress.Street2 + "," + order.ShippingAddress.CityName + "," + order.ShippingAddress.StateOrProvince + "," + order.ShippingAddress.PostalCode     '邮寄地址
                datrow("Email") = trans.Buyer.Email                         '邮箱
                datrow("RegistrationDate") = trans.Buyer.RegistrationDate   '注册时间
                datrow("PositiveFeedbackPercent") = trans.Buyer.PositiveFeedbackPercent '好评率
                datrow("FeedbackScore") = trans.Buyer.FeedbackScore         '信用值
                ' A new row stays Detached until it is added, so this check adds each order's row
                ' only on its first transaction.
                If datrow.RowState = DataRowState.Detached Then
                    DtOrderList.Rows.Add(datrow)    '添加行
                End If
            Next
        Next
        GridOrderList.DataSource = DtOrderList  '添加到表格中
    End Sub
End Class

' Builds an order from the form's fields, submits it to the shop API, and sets up the form's
' inputs when the order type changes. submitOrder checks the fields for the chosen order type,
' which is the index of orderTypeCb from 0 to 4. It then packs the receiver details and product
' rows into JSON strings and posts them. On success it either opens the new order's detail form
' or, for retail orders, prints a receipt. For retail CARD payments, printing waits on
' awaitingPrintReceipt, which polls the API on a background thread until the charge is reported.
' orderTypeCb_SelectedIndexChanged overwrites receiver fields for some types, so the type should
' be picked before those fields are filled; Option Compare Text makes every = string comparison
' here case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports PoyntPOSBridge
Imports System.Management
Imports System.Drawing.Imaging
Imports System.Threading
Imports System.Threading.Thread
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' type is the action name sent to the API and also the key under which the reply is nested
    ''' (data.&lt;type&gt;). False comes only from the local checks before the request; once any
    ''' reply arrives the function returns True, even when the server reports a failure, which is
    ''' shown in a message box instead.
    ''' </summary>
    Public Function submitOrder(ByVal type As String) As Boolean
        Dim objStore As New JObject()
        Dim strValue As String = StoresLookUp.EditValue.ToString
        If strValue = "" Then
            MsgBox("Store Id can not be empty!", vbCritical)
            Return False
        End If

        '获取订单类型
        Dim orderType As Integer
        ' Order type index: 0 normal, 1 return, 2 after-sales, 3 retail, 4 online mail order,
        ' matching the cases below and in orderTypeCb_SelectedIndexChanged.
        Dim selectedIndex As Integer = orderTypeCb.SelectedIndex
        Dim deliveryCost = shippingFeeTxt.Text.Trim
        If selectedIndex < 0 Then
            MsgBox("order Type can not be empty 订单类型不可为空!", vbCritical)
            Return False
        End If
        Dim taxF As Double
        ' Implicit conversion from text, so a non-numeric sales tax entry throws here rather than
        ' showing a message.
        taxF = salesTaxTxt.Text
        Dim relatedReason As String

        '获取ordeID
        Dim orderID As String
        Dim referenceId As String

        Dim marketOrderNumber As String = maketOrderNumTxt.Text.Trim
        ' StripeDisplay requests are only made for retail orders (index 3); for any other type the
        ' function returns False before anything is sent.
        If type = "StripeDisplay" And selectedIndex <> 3 Then
            Return False
        End If

        Select Case selectedIndex
            Case 0
                '普通订单
                orderID = 0
                referenceId = relatedOrderIdTxt.Text

                relatedReason = ""
            Case 1
                '退货订单
                orderID = relatedOrderIdTxt.Text
                relatedReason = ReasonTxt.Text.Trim
                ' A return must name an existing order, so the id must be non-empty and numeric,
                ' e.g. "1052" passes but "A1052" is rejected.
                If orderID = "" Then
                    MsgBox("order Id only can be empty! 订单id不可为空！")
                    Return False
                End If
                If IsNumeric(orderID) = False Then
                    MsgBox("order Id only can be number! 订单id必须为数字！")
                    Return False
                End If
                referenceId = 0
            Case 2
                '销售退货订单
                orderID = 0
                referenceId = relatedOrderIdTxt.Text

                relatedReason = ""
            Case 3
                '售后零售单
                orderID = 0
                referenceId = ""
                relatedReason = ""
                '售后零售单
                If paymentMethodCb.Text = "CARD" Then
                    If My.Settings.posReaderId = "" Then
                        MsgBox("POS Reader Id is required for CARD payment. Please add a card reader", vbCritical)
                        Return False
                    End If
                End If
            Case 4
                '线上订单
                If RphoneNumberTxt.Text = "" Then
                    MsgBox("Phone number is required!电话号码必填")
                    RphoneNumberTxt.Focus()
                    Return False
                End If
                ' The user confirms the fee text exactly as typed, e.g. "3.99" is shown as 3.99$;
                ' answering No returns focus to the fee box without submitting.
                If MsgBox("Please confirm the shipping charge for this order is " & deliveryCost & "$, Click YES continue, Click No to revise the shipping cost", vbYesNo) = vbNo Then
                    shippingFeeTxt.Focus()
                    Return False
                End If
                orderID = 0
                referenceId = ""
                relatedReason = ""
                ' The shippable key is present in the receiver JSON only when local pickup is
                ' checked.
                If localPickCheck.Checked Then
                    objStore("shippable") = 1
                End If

            Case Else
                Return False
        End Select

        '获取产品列表
        If Me.ProductList.Rows.Count = 0 Then
            MsgBox("No any products added to this order! 没有任何产品", vbCritical)
            Return False
        End If

        Dim carrierId As Integer
        ' A carrier that is unselected or non-numeric is sent as 0.
        If IsNumeric(CarrierListLookUp.EditValue) = False Then
            carrierId = 0
        Else
            carrierId = CInt(CarrierListLookUp.EditValue)
        End If

        Dim totalWeight As String = ozTxt.Text
        ' Cleared first so that a second submit from the same form does not resend the rows of the
        ' first attempt.
        goodsItem.Rows.Clear()
        objStore("username") = RuserNameTxt.Text.Trim
        objStore("name") = RnameTxt.Text.Trim
        objStore("company") = RcompanyTxt.Text.Trim
        objStore("addressLine1") = RaddressLine1.Text.Trim
        objStore("addressLine2") = RaddressLine2.Text.Trim
        objStore("cityTown") = RcityTxt.Text.Trim
        objStore("stateProvince") = RstateTxt.Text.Trim
        objStore("countryCode") = RCountryCode.Text.Trim
        objStore("postalCode") = RzipcodeTxt.Text.Trim
        objStore("phoneNumber") = RphoneNumberTxt.Text.Trim
        objStore("shippingfee") = shippingFeeTxt.Text.Trim
        ' The taxed key is present only when taxFreeCb is checked; the retail receipt below uses
        ' the opposite flag, taxableT.
        If taxFreeCb.Checked Then
            objStore("taxed") = 1
        End If

        Dim sendReceiverInfo As String
        ' Receiver details and products travel as indented JSON strings inside the posted fields,
        ' not as nested objects.
        sendReceiverInfo = JsonConvert.SerializeObject(objStore, Formatting.Indented)
        Dim dt As DataRow
        ' Copies each grid row into goodsItem, renaming name to title; each listed column must
        ' exist in ProductList or the DataRow indexer throws.
        For Each dr As DataRow In Me.ProductList.Rows()
            dt = goodsItem.NewRow()
            dt("sku") = dr.Item("sku")
            dt("title") = dr.Item("name")
            dt("color") = dr.Item("color")
            dt("size") = dr.Item("size")
            dt("model") = dr.Item("model")
            dt("qty") = dr.Item("qty")
            dt("price") = dr.Item("price")
            dt("discount") = dr.Item("discount")
            dt("lineItemId") = dr.Item("lineItemId")
            goodsItem.Rows.Add(dt)
        Next
        Dim sendProductList As String
        sendProductList = JsonConvert.SerializeObject(goodsItem, Formatting.Indented)
        ' orderType is sent as the raw combo index, so the API depends on the same 0 to 4
        ' ordering.
        orderType = selectedIndex
        '提交至云，并返回结果
        Dim dic As New Dictionary(Of String, String)
        dic.Add("action", type)
        dic.Add("storeId", strValue)
        dic.Add("receiverInfo", sendReceiverInfo)
        dic.Add("orderType", orderType.ToString())
        dic.Add("paymentMethod", paymentMethodCb.Text.ToString())
        dic.Add("readerId", My.Settings.posReaderId)
        dic.Add("relatedOrderId", relatedOrderId)
        dic.Add("marketOrderNumber", marketOrderNumber)
        dic.Add("relatedReason", relatedReason)
        dic.Add("carrierId", CStr(carrierId))
        dic.Add("totalWeight", totalWeight)
        dic.Add("referenceId", referenceId)
        dic.Add("products", sendProductList)
        dic.Add("deliveryCost", deliveryCost)
        dic.Add("salesTax", CStr(taxF))
        Dim aa As New Request()
        ' The parameters pass through Request.RequestData, and its result, not dic, is what gets
        ' posted.
        Dim myDicData As Dictionary(Of String, String) = aa.RequestData(dic)
        Dim urlPost = My.Settings.ServerUrl & "shop/api.php"
        Dim client As New Web
        Dim content = client.sendPost(urlPost, myDicData)
        Dim res = New Object()
        ' The reply is read as {status, msg, data:{<type>:{status, msg, data}}}; a reply that is
        ' not a JSON object fails this cast.
        res = CType(JsonConvert.DeserializeObject(content), JObject)
        If res.Item("status") = True Then
            If res.Item("data").item(type).Item("status") = False Then
                MsgBox(res.Item("data").item(type).Item("msg").ToString, vbCritical)
            Else
                ' For StripeDisplay no order form is opened and nothing is printed; only success
                ' is reported to the caller.
                If type = "StripeDisplay" Then
                    Return True
                End If
                orderIdNew = res.Item("data").item(type).Item("data").item("orderId").ToString()
                newOrderIdTxt.Text = orderIdNew
                ' Non-retail orders hand over to an order detail form and close this one; oId must
                ' be set before loadOrder is called. Retail orders keep this form open.
                If selectedIndex <> 3 Then
                    MsgBox(res.Item("data").item(type).Item("msg").ToString)
                    Dim creOrder As New order()
                    creOrder.Owner = Me
                    creOrder.MdiParent = Me.MdiParent
                    creOrder.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    creOrder.Show()
                    creOrder.Text = "Order ID:" & orderIdNew & " Detail"
                    creOrder.oId = orderIdNew
                    creOrder.loadOrder()
                    Me.Close()
                Else
                    Dim creationTimeT As String = res.Item("data").item(type).Item("data").item("createTime").ToString

                    Dim taxableT As Boolean
                    If taxFreeCb.Checked Then
                        taxableT = False
                    Else
                        taxableT = True
                    End If
                    ' CARD payments print only after the charge is confirmed, so the wait runs on
                    ' its own thread to keep the form responsive; other payments print at once if
                    ' the box is checked.
                    If paymentMethodCb.Text = "CARD" Then
                        Dim tt As New System.Threading.Thread(Sub() Me.awaitingPrintReceipt(orderIdNew, creationTimeT, taxableT, ProductList, User_Name, totalPriceTxt.Text))
                        tt.Start()
                    Else
                        If printReceiptCb.Checked Then
                            Dim infoo As New cardPaymentInfo
                            PrintReceipt(orderIdNew, ProductList, creationTimeT, taxableT, infoo)
                        End If
                        ' printRecord runs for every non-card retail order, whether or not a
                        ' receipt was printed.
                        printRecord(orderIdNew, creationTimeT, ConstStr.User_Name, totalPriceTxt.Text)
                    End If


                    MsgBox(res.Item("data").item(type).Item("msg").ToString)
                End If
            End If
        Else
            MsgBox(res.Item("msg").ToString, vbCritical)
        End If

        Return True
    End Function
    '在线订单不打印，等待支付完毕才打印
    Private Sub awaitingPrintReceipt(ByVal orderId As String, ByVal creationTimeT As String, ByVal taxableT As Boolean, ByVal ProductListT As DataTable, ByVal User_NameT As String, ByVal totalPriceTxtT As String)
        ' Polls getStripeCardStatus once a second. tryTimes rises by 2 on each pass and the loop
        ' ends once it exceeds 300, giving at most 151 polls, about two and a half minutes. If no
        ' confirmed status arrives in that time, nothing is printed.
        Dim tryTimes As Integer = 0
        Do

            Dim dic As New Dictionary(Of String, String)
            dic.Add("action", "getStripeCardStatus")
            dic.Add("orderId", orderId)
            Dim aa As New Request()
            Dim myDicData As Dictionary(Of String, String) = aa.RequestData(dic)
            Dim urlPost = My.Settings.ServerUrl & "shop/api.php"
            Dim client As New Web
            Dim content = client.sendPost(urlPost, myDicData)
            Dim res = New Object()
            res = CType(JsonConvert.DeserializeObject(content), JObject)
            If res.Item("status") = True Then
                ' On a confirmed charge the card details go onto the receipt, which is printed
                ' twice before the loop exits; an unconfirmed or failed reply just waits and tries
                ' again.
                If res.Item("data").item("getStripeCardStatus").Item("status") = True Then
                    Dim stripeInfo = New Object()
                    stripeInfo = res.Item("data").item("getStripeCardStatus").item("data")
                    Dim infoT As New cardPaymentInfo
                    infoT.orderId = stripeInfo("orderId").ToString
                    infoT.paymentRef = stripeInfo("paymentRef").ToString
                    infoT.chargeId = stripeInfo("chargeId").ToString
                    infoT.brand = stripeInfo("brand").ToString
                    infoT.last4 = stripeInfo("last4").ToString
                    infoT.paidAmount = stripeInfo("paidAmount").ToString
                    PrintReceipt(orderId, ProductListT, creationTimeT, taxableT, infoT)
                    PrintReceipt(orderId, ProductListT, creationTimeT, taxableT, infoT)
                    Exit Do
                End If
            End If
            tryTimes = tryTimes + 1
            System.Threading.Thread.Sleep(1000)
            tryTimes = tryTimes + 1
        Loop Until tryTimes > 300
    End Sub
    ''' <summary>
    ''' Each of these two methods only sets a field on the form; the effect depends on where
    ''' retaiOrder and invoiceB are read.
    ''' </summary>
    Public Sub retailOrder()
        retaiOrder = True
    End Sub
    Public Sub invoiceOrder()
        invoiceB = True
    End Sub

    ''' <summary>
    ''' Hides the print option and shows the shipping and company controls first, so every case
    ''' starts from the same base; Case Else leaves after this base without resetting the reason
    ''' box.
    ''' </summary>
    Private Sub orderTypeCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles orderTypeCb.SelectedIndexChanged
        printReceiptCb.Checked = False
        printReceiptCb.Visible = False
        shippingFeeTxt.Visible = True
        Label21.Visible = True
        ScompanyTxt.Visible = True
        Label10.Visible = True
        Select Case orderTypeCb.SelectedIndex
            Case 1
                '退货订单
                LabelControl23.ForeColor = Color.Black
                LabelControl8.ForeColor = Color.Black

                shippingFeeTxt.Enabled = True
                ' Submit stays disabled for types 0 to 2; only the retail and online cases enable
                ' it here.
                submitBtn.Enabled = False
                getOrderInfoBtn.Visible = True

                verifyOrderSnBtn.Visible = False
                maketOrderNumTxt.Text = ""
                addALLProductsBtn.Visible = True
                ' For returns, this box holds the related order id that submitOrder requires to be
                ' numeric.
                LabelControl18.Text = "Related oId:"
                relatedOrderIdTxt.Visible = True
                relatedOrderIdTxt.Focus()
                maketOrderNumTxt.Visible = False
            Case 0
                '普通订单
                LabelControl23.ForeColor = Color.Black
                LabelControl8.ForeColor = Color.Black

                shippingFeeTxt.Enabled = True
                submitBtn.Enabled = False

                addALLProductsBtn.Visible = False
                getOrderInfoBtn.Visible = False
                maketOrderNumTxt.Visible = True
                LabelControl18.Text = "Order Reference:"
                relatedOrderIdTxt.Visible = False
                verifyOrderSnBtn.Visible = True
            Case 2
                '售后订单
                LabelControl23.ForeColor = Color.Black
                LabelControl8.ForeColor = Color.Black

                submitBtn.Enabled = False
                shippingFeeTxt.Enabled = True
                maketOrderNumTxt.Visible = True
                addALLProductsBtn.Visible = False
                getOrderInfoBtn.Visible = False
                LabelControl18.Text = "Order Reference:"
                relatedOrderIdTxt.Visible = False
                verifyOrderSnBtn.Visible = True
            Case 3
                '零售售后订单
                addALLProductsBtn.Visible = False
                shippingFeeTxt.Visible = False
                Label21.Visible = False
                shippingFeeTxt.Text = "0.00"
                LabelControl23.ForeColor = Color.Black
                LabelControl8.ForeColor = Color.Black

                taxFreeCb.Checked = False
                submitBtn.Enabled = True
                relatedOrderIdTxt.Visible = False
                getOrderInfoBtn.Visible = False
                maketOrderNumTxt.Visible = False
                LabelControl18.Text = ""
                ScompanyTxt.Visible = False
                LabelControl10.Visible = False
                ' Retail and online orders force the store to 1 and fill in placeholder receiver
                ' values, overwriting anything entered before the switch.
                StoresLookUp.EditValue = 1
                verifyOrderSnBtn.Visible = False
                RuserNameTxt.Text = "unKown"
                RnameTxt.Text = "unKown"
                RcompanyTxt.Text = ""
                RaddressLine1.Text = "unKown"
                RaddressLine2.Text = ""
                RcityTxt.Text = "NA"
                RstateTxt.Text = "NA"
                RzipcodeTxt.Text = "000000"
                RphoneNumberTxt.Text = ""
                skuTxt.Focus()
                shippingFeeTxt.Text = "0.00"
                shippingFeeTxt.Enabled = False
                ' Receipt printing is turned on only for retail, the one type whose submit path
                ' prints.
                printReceiptCb.Checked = True
                printReceiptCb.Visible = True

            Case 4
                '线上邮寄订单
                LabelControl23.ForeColor = Color.Red
                addALLProductsBtn.Visible = False
                LabelControl8.ForeColor = Color.Red
                taxFreeCb.Checked = False
                submitBtn.Enabled = True
                shippingFeeTxt.Enabled = True
                ' Online orders start with a 3.99 fee, which submitOrder asks the user to confirm.
                shippingFeeTxt.Text = "3.99"
                GroupControl2.Visible = True
                relatedOrderIdTxt.Visible = False
                getOrderInfoBtn.Visible = False
                maketOrderNumTxt.Visible = False
                LabelControl18.Text = ""
                StoresLookUp.EditValue = 1
                verifyOrderSnBtn.Visible = False
                RuserNameTxt.Text = ""
                RnameTxt.Text = "unKown"
                RcompanyTxt.Text = ""
                RaddressLine1.Text = "unKown"
                RaddressLine2.Text = ""
                RcityTxt.Text = "NA"
                RstateTxt.Text = "NA"
                RzipcodeTxt.Text = "000000"
                RphoneNumberTxt.Text = ""
                skuTxt.Focus()
            Case Else
                Exit Sub
        End Select
        ' Reached by cases 0 to 4; the reason box is left empty and visible, and for returns its
        ' trimmed text is sent as relatedReason.
        ReasonTxt.Text = ""
        ReasonTxt.Visible = True
    End Sub

    ''' <summary>
    ''' Blanks only the receiver fields, leaving the store, order type, shipping fee and products
    ''' untouched.
    ''' </summary>
    Private Sub resetCustomerINfo()
        RuserNameTxt.Text = ""
        RnameTxt.Text = ""
        RcompanyTxt.Text = ""
        RaddressLine1.Text = ""
        RaddressLine2.Text = ""
        RcityTxt.Text = ""
        RstateTxt.Text = ""
        RzipcodeTxt.Text = ""
        RphoneNumberTxt.Text = ""
    End Sub

    Private Sub getOrderInfoBtn_Click(sender As Object, e As EventArgs) Handles getOrderInfoBtn.Click
        ' The button is shown only for the return type, where loading the related order fills the
        ' form.
        Call loadOrder()
    End Sub
End Class

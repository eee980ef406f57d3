' Fetches an Amazon order by its number, shows the buyer, the address and the item rows, and
' passes them on to a new createOrder screen. LoadAmazonOrderInfoBySn fills orderInfo and the
' fields, and it enables createOrderBtn only when the server reports success. The button then
' builds its order from the text boxes, so edits made after the load are carried over.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Loads an Amazon order by its order number (buyer, ship-to address and items) and makes a new order of
''' it in createOrder.
''' </summary>
Public Class amazonOrderDownload
    ''' <summary>
    ''' Nothing until a load succeeds; createOrderBtn_Click uses it only as the sign that one did.
    ''' </summary>
    Private orderInfo As JObject
    Private itemsDt As DataTable

    Public Function LoadAmazonOrderInfoBySn(ByVal sn As String) As Boolean
        orderSnTxt.Text = sn.Trim()
        Me.Text = "Amazon Order " & orderSnTxt.Text
        ' Cleared up front so a failed lookup leaves no way to create an order from the previous
        ' one.
        orderInfo = Nothing
        createOrderBtn.Enabled = False
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        ' The trimmed number is sent, e.g. " 123-45 " posts orderSn=123-45.
        res = req.sendRequest(New Dictionary(Of String, String) From {{"action", "getAmazonOrderBySn"}, {"orderSn", orderSnTxt.Text}}, "getAmazonOrderBySn")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return False
        End If
        ' res.status covers the post itself; the reply's own status decides whether the order was
        ' found.
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return False
        End If
        orderInfo = CType(jo("data"), JObject)
        sellerIdTxt.Text = orderInfo("sellerId").ToString
        userNameTxt.Text = orderInfo("userName").ToString
        receiverNameTxt.Text = orderInfo("receiverName").ToString
        companyTxt.Text = orderInfo("company").ToString
        address1Txt.Text = orderInfo("addressLine1").ToString
        address2Txt.Text = orderInfo("addressLine2").ToString
        cityTxt.Text = orderInfo("city").ToString
        stateTxt.Text = orderInfo("state").ToString
        countryTxt.Text = orderInfo("country").ToString
        zipCodeTxt.Text = orderInfo("zipCode").ToString
        phoneTxt.Text = orderInfo("phone").ToString
        ' The items become a DataTable whose columns follow the JSON keys; this same table is
        ' handed to createOrder.
        itemsDt = JsonConvert.DeserializeObject(Of DataTable)(orderInfo("items").ToString)
        itemsGc.DataSource = itemsDt
        createOrderBtn.Enabled = True
        Return True
    End Function

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        LoadAmazonOrderInfoBySn(orderSnTxt.Text)
    End Sub

    Private Sub orderSnTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles orderSnTxt.KeyDown
        If e.KeyCode = Keys.Enter Then LoadAmazonOrderInfoBySn(orderSnTxt.Text)
    End Sub

    Private Sub createOrderBtn_Click(sender As Object, e As EventArgs) Handles createOrderBtn.Click
        If orderInfo Is Nothing Then Return
        Dim info As New ConstStr.amazonOrderInfo
        info.sellerId = sellerIdTxt.Text
        info.orderId = orderSnTxt.Text
        info.userName = userNameTxt.Text
        info.receiverName = receiverNameTxt.Text
        info.company = companyTxt.Text
        info.addressLine1 = address1Txt.Text
        info.addressLine2 = address2Txt.Text
        info.city = cityTxt.Text
        info.state = stateTxt.Text
        info.country = countryTxt.Text
        info.zipCode = zipCodeTxt.Text
        info.phone = phoneTxt.Text
        info.itemList = itemsDt
        ' newamzOrder fills the new screen before it is shown beside this one, under the same
        ' owner and MDI parent.
        Dim f As New createOrder
        f.newamzOrder(info)
        f.Owner = Me.Owner
        f.MdiParent = Me.MdiParent
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub
End Class

' Part of the order-entry form: it looks up a product by SKU or UPC on the server, merges it into
' the ProductList table, and keeps the weight and money totals in step. addProduct either adds qty
' to a matching unsaved row or appends a new row. It then writes the total weight to ozTxt and
' calls reCaculatePrice. reCaculatePrice does nothing until the Shown handler sets isShown, so
' totals are only computed once the form is on screen. splitDiscount spreads a larger,
' user-entered discount across the rows. Option Compare Text makes the string comparisons below
' case-insensitive.
Option Compare Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraSpreadsheet.Commands
Imports Microsoft.Web.WebView2.WinForms
Imports Newtonsoft.Json.Linq
Imports PoyntPOSBridge

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when the product was found and put in the list. It returns False when the
    ''' server reports a lookup failure, when the outer status is false, or when a retail order is
    ''' blocked for a missing price.
    ''' </summary>
    Private Function addProduct(ByVal keyValue As String, ByVal qty As Integer, ByVal lineItemId As String) As Boolean
        Dim result As Boolean
        Dim ds As New DataTable
        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", "getProductBySkuOrUpc")
        dict.Add("val", keyValue)
        Dim request As New Request
        Dim dict2 As Dictionary(Of String, String) = request.RequestData(dict)
        Dim web As New Web
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", dict2)
        Dim obj As New Object
        obj = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(response), JObject)
        ' obj is declared As Object, so the Item calls and the comparisons with True are resolved
        ' at run time.
        If obj.Item("status") = True Then
            If obj.Item("data").item("getProductBySkuOrUpc").Item("status") = True Then
                Dim ProductId As New Object
                ProductId = DirectCast(Newtonsoft.Json.JsonConvert.DeserializeObject(obj.Item("data").item("getProductBySkuOrUpc").Item("data").ToString()), JObject)
                Dim sku As String = ProductId.item("sku").ToString()
                ' Index 3 of orderTypeCb is the one the Shown handler selects for retail orders.
                ' The check is an exact text match on "0.00", so a zero price the server formats
                ' differently is not caught here.
                If ProductId.item("retail_price").ToString() = "0.00" And orderTypeCb.SelectedIndex = 3 Then
                    MsgBox("sku:" & sku & vbCr & "Name:" & ProductId.item("enName").ToString() & vbCr & "This retail Price is missing ,can not add to retail order!", MsgBoxStyle.Information)
                    SkuInfo1.skuTxt.Text = keyValue
                    SkuInfo1.getSkuInfo(keyValue)
                    skuPnl.Show()
                    SkuInfo1.retailPriceTxt.Focus()

                Else
                    Dim row() As DataRow
                    ' Single quotes are doubled to fit DataTable.Select filter syntax, so sku O'B
                    ' is searched as sku='O''B'.
                    row = Me.ProductList.Select("sku='" + sku.Replace("'", "''") + "'")
                    If row.Count > 0 Then
                        ' Only a row with an empty lineItemId has qty added to it. A matching row
                        ' that already has a lineItemId is left alone, and the new quantity goes
                        ' on a separate row.
                        If row(0)("lineItemId").ToString = "" Then ' a new order item
                            row(0)("qty") = CInt(row(0)("qty").ToString) + qty
                        Else
                            ' Jumps into the Else branch to reuse the new-row code below.
                            GoTo AddNewProduct
                        End If
                    Else
AddNewProduct:
                        Dim dr As DataRow = Me.ProductList.NewRow()
                        dr("sku") = sku
                        dr("upc") = ProductId.item("upc").ToString()
                        dr("sku") = ProductId.item("sku").ToString()
                        dr("inventory") = ProductId.item("quantity").ToString()
                        Dim price As String = ProductId.item("retail_price").ToString()
                        dr("price") = price
                        Dim onsale_price As String = ProductId.item("onsale_price")
                        dr("onsale_price") = onsale_price
                        ' A zero on-sale price is replaced by the list price, so such a product
                        ' ends up with no discount.
                        If dr("onsale_price") = 0 Then dr("onsale_price") = dr("price").ToString()
                        Dim dbPrice As Double = price
                        Dim dbOnsale As Double = onsale_price
                        ' dbOnsale still holds the server value, so a zero on-sale price takes
                        ' this branch. The discount is still 0 because dr("onsale_price") now
                        ' equals the price. Example: price 20.00 and onsale 15.50 give a discount
                        ' of 4.50.
                        If dbOnsale < dbPrice Then
                            Dim discount As String = (dr("price") - dr("onsale_price")).ToString
                            dr("discount") = Convert.ToDecimal(discount).ToString("F2")
                        Else
                            dr("discount") = "0.00"
                        End If

                        dr("qty") = qty
                        dr("name") = ProductId.item("enName").ToString()
                        dr("color") = ProductId.item("colorEn").ToString()
                        dr("size") = ProductId.item("size").ToString()
                        dr("weight") = ProductId.item("weight").ToString()
                        dr("location") = ProductId.item("location").ToString()
                        dr("picture") = ConstStr.GetImgFromFileName(ProductId.item("imgPath").ToString())
                        dr("lineItemId") = lineItemId
                        Me.ProductList.Rows.Add(dr)
                    End If

                    ' Weight is summed over every row as qty times weight, not only the row just
                    ' added.
                    Dim totalWeight As Double
                    For Each r In Me.ProductList.Rows
                        Dim w As Double = r("qty") * r("weight")
                        totalWeight = totalWeight + w
                    Next
                    ozTxt.Text = totalWeight
                    reCaculatePrice()
                    result = True
                End If
            Else
                MsgBox(obj.Item("data").item("getProductBySkuOrUpc").Item("msg"), MsgBoxStyle.Critical)
                result = False

            End If
        Else

        End If
        Return result
    End Function
    ''' <summary>
    ''' Sets up lookups and the order type, then enables recalculation. If both retaiOrder and
    ''' invoiceB are set, index 4 wins because it is applied last.
    ''' </summary>
    Private Sub createOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim mr As New callaliaRequest
        storeList = mr.getStoreList(StoresLookUp)
        forceOpenCarrierList = True
        StoresLookUp.ShowPopup()
        GetCarrierList(CarrierListLookUp)
        If retaiOrder Then
            orderTypeCb.SelectedIndex = 3
            skuTxt.Focus()
        End If
        If invoiceB Then
            orderTypeCb.SelectedIndex = 4
            skuTxt.Focus()
        End If
        ' From here on, reCaculatePrice does real work, including for rows added by
        ' addAmazonOrder.
        isShown = True
        If newAmazonOrder = True Then
            addAmazonOrder(aInfos)
        End If

        ' Without a configured POS reader id, the second payment method entry is removed.
        If My.Settings.posReaderId = "" Then paymentMethodCb.Items.Remove(paymentMethodCb.Items(1))

    End Sub
    ''' <summary>
    ''' Each row gets subPrice = qty * (price - discount). Tax is 7.75% of the summed subPrices
    ''' unless taxFreeCb is checked, and shipping is added on top. Example: qty 2, price 10,
    ''' discount 1.50 gives 17.00; tax 1.3175 shows as 1.32; with shipping 5 the total is 23.32.
    ''' </summary>
    Private Sub reCaculatePrice()
        If isShown = False Then Exit Sub
        Dim totalPrice As Double = 0.0
        Dim subTotal As Double = 0.0
        ' An empty list also resets paidTxt, so an amount already entered is cleared.
        If Me.ProductList.Rows.Count = 0 Then
            totalPrice = 0
            paidTxt.Text = "0.00"
            discountTxt.Text = "0.00"
            balanceTxt.Text = "0.00"
            totalPriceTxt.Text = "0.00"
            subTotalTxt.Text = "0.00"
            salesTaxTxt.Text = "0.00"
        Else
            Dim discounTotal As Double = 0
            For Each row In Me.ProductList.Rows
                subTotal = subTotal + row("qty") * row("price")
                Dim rowTotal As Double = row("qty") * (row("price") - row("discount"))
                row("subPrice") = rowTotal.ToString("f2")
                totalPrice = totalPrice + row("subPrice")
                discounTotal = discounTotal + (row("qty") * row("discount"))
            Next
            discountTxt.Text = discounTotal.ToString("f2")
            Dim salesTax As Double
            If taxFreeCb.Checked Then
                salesTax = 0.0
            Else
                salesTax = totalPrice * 7.75 / 100
            End If

            Dim shippingFee As Double = shippingFeeTxt.Text
            salesTaxTxt.Text = salesTax.ToString("f2")
            TotalOrderPrice = totalPrice + salesTax + shippingFee
            totalPriceTxt.Text = TotalOrderPrice.ToString("f2")
            ' Balance is paid minus total, so a negative value is still owed.
            balanceTxt.Text = (CDbl(paidTxt.Text) - CDbl(totalPriceTxt.Text)).ToString("f2")
            subTotalTxt.Text = subTotal.ToString("f2")
            productListDgv.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' discountTxt holds the total discount the user wants. The built-in discount, (price -
    ''' onsale_price) * qty, is kept, and the extra amount dc is shared by each row's share of list
    ''' value, per unit. Example: A is price 10, qty 2, no sale; B is price 30, qty 1, onsale 25;
    ''' the user enters 15. Then dc = 10, A gets 2.00 per unit and B gets 5 + 6 = 11.00.
    ''' </summary>
    Private Sub splitDiscount()

        Dim orignalDiscount As Double = discountTxt.Text
        Dim totalDiscount As Double
        Dim totalSubtotal As Double
        For Each row In Me.ProductList.Rows
            totalDiscount = totalDiscount + ((row("price") - row("onsale_price")) * row("qty"))
            totalSubtotal = totalSubtotal + (row("price") * row("qty"))
        Next
        Dim iDiscount As Double
        Dim oneUnitDiscount As Double = 0.0
        Dim dc As Double = orignalDiscount - totalDiscount
        ' A total below the built-in discount is rejected, and the discount is reset.
        If dc < 0 Then
            MsgBox("The New discount must equal or greater than orignal discount!" + vbCr + "新折扣金额必须大于或者等于原始折扣金额!", MsgBoxStyle.Critical)
            resetDiscount()
            Exit Sub
        Else
            For Each row In Me.ProductList.Rows
                iDiscount = ((row("price") * row("qty")) / totalSubtotal) * dc / row("qty")
                row("discount") = Math.Round(row("price") - row("onsale_price") + iDiscount, 2)
                ' Only the rows are updated here; the totals are not recomputed by this method.
                row("subPrice") = (row("price") - row("discount")) * row("qty")
            Next
        End If

    End Sub
    ''' <summary>
    ''' Enter in the quantity box sends focus back to the SKU box for the next scan.
    ''' </summary>
    Private Sub qtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles qtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then skuTxt.Focus()
    End Sub
    Private Sub ItemdeleteBtn_Click(sender As Object, e As EventArgs) Handles ItemdeleteBtn.Click
        If itemListGv.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' Only the focused row is deleted, even when several rows are selected.
            itemListGv.DeleteRow(itemListGv.FocusedRowHandle)
            reCaculatePrice()
        End If
    End Sub
    ''' <summary>
    ''' Shows the SKU detail panel for the focused row.
    ''' </summary>
    Private Sub skuInfoBtnClick(sender As Object, e As EventArgs) Handles skuInfoBtn.Click
        If itemListGv.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim currentSku As String = itemListGv.GetRowCellValue(itemListGv.FocusedRowHandle, "sku")
        SkuInfo1.skuTxt.Text = currentSku
        SkuInfo1.getSkuInfo(currentSku)

        skuPnl.Show()

    End Sub
    ''' <summary>
    ''' The button stays disabled until submitOrder returns, so the order cannot be submitted twice
    ''' while it runs.
    ''' </summary>
    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        submitBtn.Enabled = False
        submitOrder("addNewShippingOrder")
        submitBtn.Enabled = True
    End Sub

End Class

' Builds and edits a point-of-sale order on this form: it pulls a related order's buyer address
' from the remote service, fills city and state from zip codes, recalculates totals whenever
' quantities, discounts, paid amount, shipping or tax status change, checks that a marketplace
' order number is not already recorded, and prints receipts and sales slips through XtraReports.
' Several handlers share the submit button's enabled state, so the last of loadOrder,
' verifyOrderSn or the clear button to run decides whether the order can be submitted.
' getOrderBySn leaves its reason in errmsg for verifyOrderSn to show. Option Compare Text makes
' every string comparison here case-insensitive, so a payment method typed as "card" matches
' "CARD".
Option Compare Text

Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the recipient fields from the order typed in relatedOrderIdTxt. There are two status
    ''' checks: the transport status of the reply, which disables submit when false, and the
    ''' "status" inside the returned JSON, which only shows the message when false and leaves the
    ''' submit button as it was.
    ''' </summary>
    Sub loadOrder()
        relatedOrderId = relatedOrderIdTxt.Text.Trim

        '获取订单详情
        Dim minisreq = New callaliaRequest
        Dim orderInfoRes = New callaliaRequest.Getresponse
        orderInfoRes = minisreq.orderProcess(relatedOrderId)
        If orderInfoRes.status Then

            Dim orderInfoObj As New Object
            ' The result is held in Object variables, so every Item call below is late-bound
            ' against the JObject.
            orderInfoObj = CType(JsonConvert.DeserializeObject(orderInfoRes.data), JObject)
            Dim orderData As New Object        '订单数据集

            orderData = orderInfoObj.Item("data")
            If orderInfoObj.Item("status") = False Then
                MsgBox(orderInfoObj.Item("msg").ToString, MsgBoxStyle.Critical)
            Else
                ' The reason field becomes editable only after a related order has loaded
                ' successfully.
                ReasonTxt.Properties.ReadOnly = False

                RuserNameTxt.Text = orderData.Item("userName").ToString
                '绑定地址数据
                RaddressLine1.Text = orderData.Item("buyerAddress").item("addressLine1").ToString
                RaddressLine2.Text = orderData.Item("buyerAddress").item("addressLine2").ToString()
                RcityTxt.Text = orderData.Item("buyerAddress").Item("city").ToString
                RstateTxt.Text = orderData.Item("buyerAddress").Item("stateOrProvince").ToString()
                RCountryCode.Text = orderData.Item("buyerAddress").Item("countryCode").ToString()
                RzipcodeTxt.Text = orderData.Item("buyerAddress").Item("postalCode").ToString()
                RnameTxt.Text = orderData.Item("buyerAddress").Item("fullName").ToString()
                RphoneNumberTxt.Text = orderData.Item("buyerAddress").Item("phoneNumber").ToString()

                ' Selects the store lookup by the soldStoreId string of the loaded order.
                Dim orderSotreId As String = orderData.Item("soldStoreId").ToString
                StoresLookUp.EditValue = orderSotreId

                submitBtn.Enabled = True

            End If
        Else
            submitBtn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Looks up the sender's city and state on Enter. The length is tested before trimming, so
    ''' "9170" (4 chars) exits while "91701" goes on to zipToCity, which writes into ScityTxt and
    ''' SstateTxt.
    ''' </summary>
    Private Sub SzipcodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles SzipcodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If SzipcodeTxt.Text.Length < 5 Then
                Exit Sub
            End If
            ConstStr.zipToCity(SzipcodeTxt.Text.Trim, ScityTxt, SstateTxt)

        End If
    End Sub

    ''' <summary>
    ''' Same lookup for the recipient address, writing into RcityTxt and RstateTxt.
    ''' </summary>
    Private Sub RzipcodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles RzipcodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            If RzipcodeTxt.Text.Length < 5 Then
                Exit Sub
            End If
            ConstStr.zipToCity(RzipcodeTxt.Text.Trim, RcityTxt, RstateTxt)
        End If
    End Sub

    ''' <summary>
    ''' Empties the item list and recalculates with no rows, re-enables submit and sets the store
    ''' back to 1.
    ''' </summary>
    Private Sub clearBTN_Click(sender As Object, e As EventArgs) Handles clearBTN.Click
        ProductList.Rows.Clear()
        submitBtn.Enabled = True
        reCaculatePrice()
        StoresLookUp.EditValue = 1
        ' When order type index 3 is selected, the marketplace number, recipient address, reason
        ' and related order id are kept; any other type clears them.
        If orderTypeCb.SelectedIndex <> 3 Then

            maketOrderNumTxt.Text = ""
            RuserNameTxt.Text = ""
            RnameTxt.Text = ""
            RcompanyTxt.Text = ""
            RaddressLine1.Text = ""
            RaddressLine2.Text = ""
            RcityTxt.Text = ""
            RstateTxt.Text = ""
            RzipcodeTxt.Text = ""
            RphoneNumberTxt.Text = ""
            ReasonTxt.Text = ""
            relatedOrderIdTxt.Text = ""
        End If
        newOrderIdTxt.Text = ""
        salesTaxTxt.Text = "0.00"

        ' Returns focus to SKU entry so the next item can be scanned right away.
        skuTxt.Focus()
    End Sub

    Private Sub skuTxt_EditValueChanged(sender As Object, e As EventArgs) Handles skuTxt.EditValueChanged

    End Sub

    ''' <summary>
    ''' Only quantity and discount edits change the totals, so edits to other columns skip the
    ''' recalculation.
    ''' </summary>
    Private Sub itemListGv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles itemListGv.CellValueChanged
        If e.Column.FieldName = "qty" Then

            reCaculatePrice()
        ElseIf e.Column.FieldName = "discount" Then
            reCaculatePrice()
        End If

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles paidTxt.EditValueChanged
        reCaculatePrice()
    End Sub

    Private Sub discountTxt_EditValueChanged(sender As Object, e As EventArgs) Handles discountTxt.EditValueChanged


    End Sub

    ''' <summary>
    ''' splitDiscount must run first so that reCaculatePrice sees the per-item discounts it
    ''' produces.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        splitDiscount()
        reCaculatePrice()
    End Sub


    ''' <summary>
    ''' Rejects a discount equal to or above the focused row's price, e.g. price 20 refuses 20 and
    ''' accepts 19.99; the error text ends with the price.
    ''' </summary>
    Private Sub itemListGv_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles itemListGv.ValidatingEditor

        If itemListGv.FocusedColumn.FieldName = "discount" Then
            Dim price As Double = itemListGv.GetRowCellValue(itemListGv.FocusedRowHandle, "price")
            Dim discount As Double = e.Value
            If discount >= price Then
                e.Valid = False
                e.ErrorText = "Discount must be less than orignal price!" & price
            End If
        End If
    End Sub

    ''' <summary>
    ''' The notice appears only when tax-free is switched on, but totals are recalculated both ways.
    ''' </summary>
    Private Sub taxFreeCb_CheckedChanged(sender As Object, e As EventArgs) Handles taxFreeCb.CheckedChanged
        If taxFreeCb.Checked = True Then
            MsgBox("Buyer have to provide a copy of Seller's Permit and Signed Resale Certificate", MsgBoxStyle.Information)
        End If
        reCaculatePrice()
    End Sub

    ''' <summary>
    ''' Sets each row's per-unit discount from its sale price, never below zero: price 25 with
    ''' onsale 19.5 gives "5.50", onsale at or above price gives "0.00". subPrice is not touched
    ''' here, unlike resetDiscount.
    ''' </summary>
    Private Sub resetDiscountBtn_Click(sender As Object, e As EventArgs) Handles resetDiscountBtn.Click
        'reset all items's Prices
        For Each items In ProductList.Rows

            Dim onsale As Double = items("onsale_price")
            Dim currentPrice As Double = items("price")
            If onsale < currentPrice Then
                Dim dis As String = (items("price") - items("onsale_price")).ToString
                items("discount") = Convert.ToDecimal(dis).ToString("F2")
            Else
                items("discount") = "0.00"

            End If

        Next
        reCaculatePrice()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' getOrderBySn returns True when the number is not yet used; the button icon and the submit
    ''' button follow that result, and on failure the errmsg it set is shown.
    ''' </summary>
    Sub verifyOrderSn(orderSn As String)
        If getOrderBySn(orderSn) = True Then
            verifyOrderSnBtn.Image = My.Resources.apply_16x16
            submitBtn.Enabled = True
        Else
            submitBtn.Enabled = False
            verifyOrderSnBtn.Image = My.Resources.cancel_16x16
            MsgBox(errmsg, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the service answers and its JSON status is false, meaning no order
    ''' has that number. An empty number or a failed request returns False.
    ''' </summary>
    Private Function getOrderBySn(orderSn As String) As Boolean
        If orderSn = "" Then
            errmsg = "Missing order Sn!"
            Return False
        End If
        Dim requestData As New Dictionary(Of String, String)
        requestData.Add("action", "getOrderByOrderSn")
        requestData.Add("orderSn", orderSn)

        Dim verifyRecordRes As New callaliaRequest.Getresponse
        Dim callalia As New callaliaRequest
        verifyRecordRes = callalia.sendRequest(requestData, "getOrderByOrderSn")
        If verifyRecordRes.status = True Then
            Dim orderObj As Object
            orderObj = New Object
            orderObj = CType(JsonConvert.DeserializeObject(verifyRecordRes.data), JObject)
            ' A true status means an order already carries this number; its id from "data" goes
            ' into the message.
            If orderObj.item("status") = True Then
                errmsg = "order exist!Order Id" & orderObj.item("data").ToString
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If
    End Function
    Private Sub verifyOrderSnBtn_Click_1(sender As Object, e As EventArgs) Handles verifyOrderSnBtn.Click
        Dim ordersn As String = maketOrderNumTxt.Text.Trim
        verifyOrderSn(ordersn)

    End Sub


    Private Sub shippingFeeTxt_EditValueChanged(sender As Object, e As EventArgs) Handles shippingFeeTxt.EditValueChanged
        reCaculatePrice()
    End Sub

    ''' <summary>
    ''' Writing "0.00" into the fee also fires its EditValueChanged, so totals refresh. Unchecking
    ''' keeps the zero fee but lets it be edited again.
    ''' </summary>
    Private Sub localPickCheck_CheckedChanged(sender As Object, e As EventArgs) Handles localPickCheck.CheckedChanged
        If localPickCheck.Checked = True Then
            shippingFeeTxt.Text = "0.00"
            shippingFeeTxt.ReadOnly = True
        Else

            shippingFeeTxt.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Copies each item into a four-column string table while summing the subtotal, the savings and
    ''' the unit count, then builds one XRTableRow per item. The cell widths 85, 300, 55 and 100 add
    ''' up to 540 inside the 550-wide table. Example: qty 2, price 25, discount 5 gives subtotal 50,
    ''' savings 10, tax 40 × 7.75% = 3.10 and total 43.10.
    ''' </summary>
    Public Sub PrintReceipt(orderId As String, productListDt As DataTable, createTime As String, taxable As Boolean, p As cardPaymentInfo)
        Dim item2print As New DataTable
        item2print.Columns.Add("name")
        item2print.Columns.Add("sku")
        item2print.Columns.Add("qty")
        item2print.Columns.Add("price")
        Dim totalSaving As Double
        Dim itemSalesPrice As Double
        Dim orderAmount As Double
        Dim counter As Integer

        For Each i As DataRow In productListDt.Rows
            Dim itemRow As DataRow
            itemRow = item2print.NewRow
            itemRow.Item("sku") = i("sku")
            Dim itemName As String

            itemName = i("name").ToString
            ' Color and size are added in brackets when present, e.g. "Shirt[Red][L]".
            If i("color").ToString.Trim <> "" Then

                itemName = itemName & "[" & i("color").ToString & "]"
            End If
            If i("size").ToString.Trim <> "" Then

                itemName = itemName & "[" & i("size").ToString & "]"
            End If

            itemRow.Item("name") = itemName
            itemRow.Item("qty") = i("qty")
            ' The discount is formatted to two decimals and turned back into a Double, so the "-$"
            ' line prints it without forced decimals: 5 prints as "-$5".
            Dim savedPrice As Double = CDbl(i("discount")).ToString("f2")
            If savedPrice > 0 Then
                itemRow.Item("price") = "$" & CDbl(i("price")).ToString("f2") & vbNewLine & "-$" & savedPrice
            Else
                itemRow.Item("price") = "$" & CDbl(i("price")).ToString("f2")
            End If

            item2print.Rows.Add(itemRow)
            ' Discount is per unit, so savings are multiplied by quantity; counter likewise sums
            ' quantities, not rows.
            totalSaving += CDbl(i("discount")) * Val(i("qty"))
            itemSalesPrice += (Val(i("qty")) * CDbl(i("price")))
            counter += Convert.ToInt32(i("qty"))
        Next

        Dim print As New receipt
        print.XrTable1.Width = 550
        For Each dr As DataRow In item2print.Rows
            Dim tableRow As New DevExpress.XtraReports.UI.XRTableRow
            Dim cell1 As New DevExpress.XtraReports.UI.XRTableCell
            cell1.CanGrow = False
            cell1.CanShrink = True
            cell1.Width = 85
            cell1.Font = New Font("Times New Roman", 8)

            cell1.Text = dr.Item("sku").ToString

            tableRow.Cells.Add(cell1)

            Dim cell2 As New DevExpress.XtraReports.UI.XRTableCell
            cell2.CanGrow = False
            cell2.CanShrink = True
            cell2.Width = 300
            cell2.Font = New Font("Times New Roman", 8)
            cell2.Text = dr.Item("name").ToString

            tableRow.Cells.Add(cell2)
            Dim cell3 As New DevExpress.XtraReports.UI.XRTableCell
            cell3.CanGrow = True
            cell3.CanShrink = True
            cell3.Width = 55
            cell3.Font = New Font("Times New Roman", 8.5, FontStyle.Bold)
            cell3.Text = dr.Item("qty").ToString
            tableRow.Cells.Add(cell3)
            Dim cell4 As New DevExpress.XtraReports.UI.XRTableCell
            cell4.CanGrow = True
            cell4.CanShrink = True
            cell4.Multiline = True
            cell4.Width = 100
            cell4.Font = New Font("Times New Roman", 8.5)
            cell4.Text = dr.Item("price").ToString
            tableRow.Cells.Add(cell4)

            print.XrTable1.Rows.Add(tableRow)
        Next

        print.subPriceTxt.Text = "$ " & itemSalesPrice.ToString("f2")

        ' The savings label and value appear only when something was saved.
        If totalSaving > 0 Then
            print.XrLabel6.Visible = True
            print.savePriceTxt.Visible = True
            print.savePriceTxt.Text = "$ " & totalSaving.ToString("f2")

        Else
            print.XrLabel6.Visible = False
            print.savePriceTxt.Visible = False
        End If

        Dim taxrate As Double

        If taxable = True Then
            ' Holds the tax amount, 7.75% of the subtotal after savings, rather than a rate; it is
            ' zero for non-taxable orders.
            taxrate = ((itemSalesPrice - totalSaving) * 7.75) / 100
        Else
            taxrate = 0
        End If


        ' A payment with no orderId prints a customer copy without the card section (Detail2);
        ' otherwise it prints a merchant copy showing the card brand, last four digits, references
        ' and charged amount.
        If p.orderId = "" Then
            print.receiptKeeperTxt.Text = "***   CUSTOMER COPY   ***"
            print.Detail2.Visible = False
        Else
            print.receiptKeeperTxt.Text = "***   MERCHANT Copy   ***"
            print.Detail2.Visible = True
            print.cardInfoTxt.Text = "CARD:" & p.brand & " **** **** **** " & p.last4
            print.cardRefNum.Text = p.paymentRef
            print.chargeIdTxt.Text = p.chargeId
            print.CardChargeAmt.Text = "$" & Val(p.paidAmount).ToString("f2")
        End If


        print.saleTaxTxt.Text = "$ " & taxrate.ToString("f2")
        print.TotalPriceTxt.Text = "$ " & (itemSalesPrice - totalSaving + taxrate).ToString("f2")
        print.itemCountTxt.Text = "# ITEMS SOLD " & counter
        print.dateTimeTxt.Text = createTime
        print.XrBarCode1.Text = orderId
        print.ShowPrintMarginsWarning = True
        print.ShowPrintStatusDialog = True
        ' The left margin is shifted by the receiptAdjust setting, and the printer comes from
        ' settings.
        print.Margins.Left = print.Margins.Left + (My.Settings.receiptAdjust)
        print.PrinterName = My.Settings.receiptPrinter

        Dim print_tool As New ReportPrintTool(print)
        ' Any exception from printing is caught and ignored, so the method returns normally
        ' whether or not the receipt printed.
        Try

            print_tool.Print()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Prints a short sales slip with the order number, time, operator and amount, using the same
    ''' margin and printer settings as the receipt.
    ''' </summary>
    Private Sub printRecord(orderNumer As String, time As String, operatorName As String, amount As String)


        Dim record As New salesRecord
        record.orderNumTxt.Text = orderNumer
        record.timeTxt.Text = time
        record.NameTxt.Text = operatorName
        record.amountTxt.Text = "$ " & amount

        record.ShowPrintMarginsWarning = True
        record.ShowPrintStatusDialog = True
        record.Margins.Left = record.Margins.Left + (My.Settings.receiptAdjust)
        record.PrinterName = My.Settings.receiptPrinter
        Dim print_tool As New ReportPrintTool(record)
        Try

            print_tool.Print()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Unlike the button handler above, this sets every row's discount to price minus onsale_price
    ''' rounded to cents with no lower bound, and rebuilds subPrice: price 25, onsale 19.5, qty 2
    ''' gives discount 5.5 and subPrice 39.
    ''' </summary>
    Private Sub resetDiscount()
        'reset all items's Prices
        For Each items In ProductList.Rows

            items("discount") = Math.Round(items("price") - items("onsale_price"), 2)
            items("subPrice") = (items("price") - items("discount")) * items("qty")

        Next
        reCaculatePrice()
    End Sub

    Private Sub resetDisBtn_Click(sender As Object, e As EventArgs) Handles resetDisBtn.Click
        resetDiscount()
    End Sub

    ''' <summary>
    ''' Takes the cents part of the total, divides it by 1.0775 to remove the 7.75% tax, and adds
    ''' that to the order discount. Example: total 43.10 gives 0.10 / 1.0775 ≈ 0.0928, rounded to
    ''' 0.09. The discount is then split over the items and totals are recalculated.
    ''' </summary>
    Private Sub RoundSaleBtn_Click(sender As Object, e As EventArgs) Handles RoundSaleBtn.Click
        Dim sh As Double = TotalOrderPrice - Math.Floor(TotalOrderPrice)
        Dim rsh As Double = Math.Round((sh / 1.0775), 2)
        ' discountTxt must already hold a number for CDbl to succeed.
        discountTxt.Text = (CDbl(discountTxt.Text) + rsh).ToString

        splitDiscount()
        reCaculatePrice()
    End Sub

    ''' <summary>
    ''' Opens the detail form as an MDI child only for a non-empty numeric id. The form is shown
    ''' before oId is set and loadOrder is called.
    ''' </summary>
    Private Sub newOrderIdTxt_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles newOrderIdTxt.LinkClicked
        Dim newOrderId As String = newOrderIdTxt.Text.Trim
        If newOrderId <> "" Then
            If IsNumeric(newOrderId) Then

                Dim oldOrderForm As New order
                oldOrderForm.Owner = Me
                oldOrderForm.MdiParent = MdiParent
                oldOrderForm.FormBorderStyle = FormBorderStyle.None
                oldOrderForm.Show()
                oldOrderForm.Text = "Order ID:" & newOrderId & " Detail"
                oldOrderForm.oId = newOrderId
                oldOrderForm.loadOrder()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports the item grid as raw data to report.xlsx in the working directory and opens it with
    ''' the default program; any error is shown in a message box.
    ''' </summary>
    Private Sub OutputExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputExcelToolStripMenuItem.Click

        Dim xlsxOptions As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
        xlsxOptions.RawDataMode = True
        xlsxOptions.SheetName = "0rder Detail "
        xlsxOptions.AllowFixedColumnHeaderPanel = DevExpress.Utils.DefaultBoolean.False
        xlsxOptions.AllowLookupValues = DevExpress.Utils.DefaultBoolean.False
        xlsxOptions.AllowSortingAndFiltering = DevExpress.Utils.DefaultBoolean.False

        Try
            productListDgv.ExportToXlsx("report.xlsx", xlsxOptions)
            Process.Start("report.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Retries payment for the order stored in orderIdNew.
    ''' </summary>
    Private Sub paymentTryAgainBtn_Click(sender As Object, e As EventArgs) Handles paymentTryAgainBtn.Click
        ConstStr.retryOrderPayment(orderIdNew)


    End Sub

    ''' <summary>
    ''' Card mode swaps submit for the terminal buttons only when a reader id is configured; without
    ''' one it exits and leaves the buttons as they were.
    ''' </summary>
    Private Sub paymentMethodCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles paymentMethodCb.SelectedIndexChanged
        If paymentMethodCb.Text = "CARD" Then
            If My.Settings.posReaderId = "" Then
                Exit Sub
            End If
            stripConfirmBtn.Visible = True
            paymentTryAgainBtn.Visible = True
            submitBtn.Visible = False
            testTerminalBtn.Visible = True
        Else
            stripConfirmBtn.Visible = False
            paymentTryAgainBtn.Visible = False
            submitBtn.Visible = True
            testTerminalBtn.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The confirm button is disabled while submitOrder runs so it cannot be clicked twice; the
    ''' submit button is shown only when the submission succeeds.
    ''' </summary>
    Private Sub stripConfirmBtn_Click(sender As Object, e As EventArgs) Handles stripConfirmBtn.Click

        stripConfirmBtn.Enabled = False
        If submitOrder("StripeDisplay") Then
            submitBtn.Visible = True
        Else
            submitBtn.Visible = False
        End If

        stripConfirmBtn.Enabled = True
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click

    End Sub

    ''' <summary>
    ''' Tests the connection to the card reader named in settings.
    ''' </summary>
    Private Sub testTerminalBtn_Click(sender As Object, e As EventArgs) Handles testTerminalBtn.Click
        stripe.testStripeConnection(My.Settings.posReaderId)
    End Sub
End Class

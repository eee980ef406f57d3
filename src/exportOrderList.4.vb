' Runs a form for export orders and their customs declarations, working through one JSON server
' API. Each action puts its operation name under the "action" key of a dictionary, passes that
' dictionary through Request.RequestData and posts it with Web.sendPost. It then reads the reply
' under data.<action> as status, msg and data. The 申报数据 menu item loads an order's declaration
' into customReportPanel and fills the customGoods table. countTax, the grid handlers, the
' delete-row action and the add-item action all edit that table in place, and customReportBtn
' finally serializes it. Option Compare Text makes the = string comparisons in this file ignore
' case, so a channel typed "bc" counts as BC.
Option Compare Text

Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraEditors.PopupControl
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet.Import.Xls
Imports Lanhu.Core.Barcode
Imports Lanhu.Core.Globalization
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors

Partial Public Class exportOrderList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears the header first, then fills it from mainOrderInfo and rebuilds subOrderInfoDt and
    ''' OrderGoodsDt from subOrderInfo and orderGoods. If the status is false, only the server's msg
    ''' is shown, and the header stays cleared.
    ''' </summary>
    Private Sub loadOrder(orderId As String)
        clearBasicOrderInfo()
        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", "getExportOrderInfo")
        dict.Add("orderId", orderId)

        Dim objRequest As New Request
        Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)

        Dim objWeb As New Web
        Dim rtdata As String
        rtdata = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

        Dim responseJson As New Object
        responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)

        ' The reply envelope is data.getExportOrderInfo with status, msg and data. Every other
        ' action in this file uses the same envelope, keyed by its own action name.
        If responseJson.Item("data").item("getExportOrderInfo").item("status") = True Then
            '获取订单基本信息
            Dim basicOrderInfo As New Object
            ' mainOrderInfo is parsed again from its text into a JObject. Each field is read with
            ' ToString, so a JSON null shows as an empty box.
            basicOrderInfo = CType(JsonConvert.DeserializeObject(responseJson.Item("data").item("getExportOrderInfo").item("data").item("mainOrderInfo").ToString), JObject)
            userIdTxt.Text = basicOrderInfo.item("userId").ToString
            rNameTxt.Text = basicOrderInfo.item("name").ToString
            NickNameTxt.Text = basicOrderInfo.item("nickName").ToString
            rTelTxt.Text = basicOrderInfo.item("phone").ToString
            provinceTxt.Text = basicOrderInfo.item("province").ToString
            cityTxt.Text = basicOrderInfo.item("city").ToString
            rAddrTxt.Text = basicOrderInfo.item("address").ToString
            rNoteTxt.Text = basicOrderInfo.item("orderNote").ToString
            platformNameTxt.Text = basicOrderInfo.item("platformName").ToString
            orderSnTxt.Text = basicOrderInfo.item("orderSn").ToString
            creationTimeTxt.Text = basicOrderInfo.item("creationTime").ToString
            operatorTxt.Text = basicOrderInfo.item("operator").ToString


            '加载订单详情
            OrderGoodsDt.Rows.Clear()
            subOrderInfoDt.Rows.Clear()
            Dim subOrderDt As New DataTable
            Dim goodsDt As New DataTable
            ' Json.NET turns each JSON array into a DataTable whose columns follow the JSON keys.
            ' The rows are then copied field by field because the server's keys differ from the
            ' form's columns, for example trackNum goes to trackingNumber, userId to userName and
            ' orderNote to note.
            subOrderDt = JsonConvert.DeserializeObject(Of DataTable)(responseJson.Item("data").item("getExportOrderInfo").item("data").item("subOrderInfo").ToString)
            Dim goodsStr As String = responseJson.Item("data").item("getExportOrderInfo").item("data").item("orderGoods").ToString
            goodsDt = JsonConvert.DeserializeObject(Of DataTable)(goodsStr)

            For Each subDr As DataRow In subOrderDt.Rows
                Dim newRow As DataRow = subOrderInfoDt.NewRow
                newRow("id") = subDr("id")
                newRow("trackingNumber") = subDr("trackNum")
                newRow("userName") = subDr("userId")
                newRow("name") = subDr("name")
                newRow("phone") = subDr("phone")
                newRow("areaCode") = subDr("areaCode")
                newRow("address") = subDr("address")
                newRow("platformName") = subDr("platformName")
                newRow("orderSn") = subDr("orderSn")
                newRow("nickName") = subDr("nickName")
                newRow("note") = subDr("orderNote")
                subOrderInfoDt.Rows.Add(newRow)
            Next
            For Each dr As DataRow In goodsDt.Rows
                Dim newRow As DataRow = OrderGoodsDt.NewRow
                ' parentId keeps the sub-order id that the goods row belongs to, the same value
                ' that sits in the id column of subOrderInfoDt.
                newRow("parentId") = dr("subOrderId").ToString
                newRow("sku") = dr("sku").ToString
                newRow("upc") = dr("upc").ToString
                newRow("itemName") = dr("name").ToString
                newRow("color") = dr("color").ToString
                newRow("model") = dr("model").ToString
                newRow("size") = dr("size").ToString
                newRow("qty") = dr("qty").ToString
                ' The picture column gets whatever ConstStr.GetImgFromFileName returns for the
                ' row's imgPath.
                newRow("picture") = ConstStr.GetImgFromFileName(dr("imgPath").ToString)
                OrderGoodsDt.Rows.Add(newRow)
            Next
            ' Handles 0, 1, 2 and so on are expanded in turn until IsValidRowHandle fails past the
            ' last row, so each master row of GridView2 opens its detail.
            Dim i As Integer = 0
            While GridView2.IsValidRowHandle(i)
                GridView2.ExpandMasterRow(i)
                i += 1
            End While

        Else
            MsgBox(responseJson.Item("data").item("getExportOrderInfo").item("msg").ToString, vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' Empties the ID-card boxes and both pictures. This keeps an order that has no idInfo from
    ''' showing the card left over from the previous order.
    ''' </summary>
    Private Sub clearInfo()
        CustomIdCardNameTxt.Text = ""
        CustomIdCardNumTxt.Text = ""
        CustomIdExpTxt.Text = ""
        idFrontPb.Image = Nothing
        idBackPb.Image = Nothing
        customIdCardId.Text = ""
        CustomIdCardNameTxt.Text = ""
        CustomIdCardNumTxt.Text = ""
        CustomIdExpTxt.Text = ""
    End Sub

    ''' <summary>
    ''' Loads the focused order's declaration data into customReportPanel: buttons by declared
    ''' state, buyer and channel fields, ID card, and the customGoods table with its tax columns.
    ''' Nothing is shown if the order id is empty or the server's status is false.
    ''' </summary>
    Private Sub 申报数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 申报数据ToolStripMenuItem.Click
        clearInfo()
        ' The handle comes from whichever view of orderListGc has focus. A handle of -1 stops with
        ' the error box.
        Dim currenIndex As Integer = CType(Me.orderListGc.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView).FocusedRowHandle
        If currenIndex = -1 Then
            ' 未选择行
            XtraMessageBox.Show(Me, "Please select a row 请选择要删除的行", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim orderId As String
            orderId = CType(Me.orderListGc.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView).GetRowCellValue(currenIndex, "id")
            If orderId = "" Then
                MsgBox("订单id不可为空！", vbCritical)
                Return
            End If
            Dim dict As New Dictionary(Of String, String)
            dict.Add("action", "getOrderCustomData")
            dict.Add("orderId", orderId)

            Dim objRequest As New Request
            Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)

            Dim objWeb As New Web
            Dim rtdata As String
            rtdata = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

            Dim responseJson As New Object
            responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)

            If responseJson.Item("data").item("getOrderCustomData").item("status") = True Then
                Dim basicJson As New Object
                basicJson = responseJson.Item("data").item("getOrderCustomData").item("data").item("basicInfo")
                ' The trimmed text is compared with the number 1, so "1" or " 1" counts as
                ' declared. In that case only deleteReportBtn is enabled; otherwise only
                ' customReportBtn is.
                If basicJson.item("isReport").ToString.Trim = 1 Then
                    '已上传
                    customReportBtn.Enabled = False
                    deleteReportBtn.Enabled = True
                    customReportBtn.Text = "已申报"
                Else
                    '未上传
                    customReportBtn.Enabled = True
                    deleteReportBtn.Enabled = False
                    customReportBtn.Text = "申报"
                End If
                CustomOrderIdTxt.Text = basicJson.item("orderId").ToString.Trim
                CustomBatchIdTxt.Text = basicJson.item("batchId").ToString.Trim
                CustomBuyerNameTxt.Text = basicJson.item("name").ToString.Trim
                CustomPhoneTxt.Text = basicJson.item("phone").ToString.Trim
                CustomProvinceCityTxt.Text = basicJson.item("province") & basicJson.item("city").ToString.Trim
                CustomAddressTxt.Text = basicJson.item("address").ToString.Trim
                customWeightTxt.Text = basicJson.item("weight").ToString.Trim
                ' The channel is put in CustomChanelTxt before countTax runs further down, because
                ' countTax picks the BC or CC total from this box.
                Dim channel As String = basicJson.item("shippingChanel").ToString.Trim
                CustomChanelTxt.Text = channel
                '获取身份证信息
                If responseJson.Item("data").item("getOrderCustomData").item("data").item("idInfo").ToString = "False" Then
                    '无身份证信息
                Else
                    Dim idCard As New Object
                    idCard = responseJson.Item("data").item("getOrderCustomData").item("data").item("idInfo")
                    CustomIdCardNameTxt.Text = idCard("name").ToString.Trim
                    CustomIdCardNumTxt.Text = idCard("idNumber").ToString.Trim
                    CustomIdExpTxt.Text = idCard("expirationDate").ToString.Trim
                    customIdCardId.Text = idCard("id").ToString.Trim
                    Dim IdFrontUrl As String = idCard("front").ToString.Trim
                    Dim IdBackUrl As String = idCard("back").ToString.Trim

                    '加载身份证图片
                    ConstStr.getIdCardImg(idFrontPb, IdFrontUrl, idBackPb, IdBackUrl)
                End If
                '获取申报信息
                customGoods = JsonConvert.DeserializeObject(Of DataTable)(responseJson.Item("data").item("getOrderCustomData").item("data").item("itemsInfo").ToString)
                ' Four columns are added after deserializing. picture holds image bytes for the
                ' grid, reportQty starts equal to the shipped qty, and subCC and subBC are Double
                ' columns that countTax fills.
                customGoods.Columns.Add("picture", Type.GetType("System.Byte[]"))
                customGoods.Columns.Add("reportQty")
                customGoods.Columns.Add("bcTax")
                customGoods.Columns.Add("subCC", Type.GetType("System.Double"))
                customGoods.Columns.Add("subBC", Type.GetType("System.Double"))
                For Each dr As DataRow In customGoods.Rows
                    dr("picture") = ConstStr.GetImgFromFileName(dr("imgPath").ToString.Trim)
                    dr("reportQty") = dr("qty")
                    '计算bc 关税
                    If Not IsDBNull(dr("bcPrice")) Then
                        ' "bctax" finds the bcTax column because DataTable column lookup falls
                        ' back to ignoring case. For example, a bcPrice of 100 gives 100 × 0.091 =
                        ' 9.10. A null bcPrice leaves bcTax as DBNull, which countTax then skips.
                        dr("bctax") = Math.Round(dr("bcPrice") * 0.091, 2)
                    End If
                Next
                ' countTax runs only after the channel text and the new columns exist.
                countTax()

                CustomGoodsGc.DataSource = Me.customGoods
                customReportPanel.Show()
                customReportPanel.BringToFront()
            Else
                MsgBox(responseJson.Item("data").item("getOrderCustomData").item("msg").ToString, vbCritical)
            End If
        End If
    End Sub

    Private Sub exportOrderList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


    ''' <summary>
    ''' Sends the declaration after checking three things in order: an order id, a chosen ID card
    ''' and at least one row in customGoods. The server's msg is shown either way.
    ''' </summary>
    Private Sub customReportBtn_Click(sender As Object, e As EventArgs) Handles customReportBtn.Click
        '获取geelyIdCardId
        Dim orderId As String = CustomOrderIdTxt.Text.Trim
        ' customIdCardId comes either from the declaration data or from a pick in the ID search
        ' panel.
        Dim dravatroIdCardId As String = customIdCardId.Text.Trim
        If orderId = "" Then
            MsgBox("订单Id 不可为空！", vbCritical)
            Return
        End If
        If dravatroIdCardId = "" Then
            MsgBox("申报身份证号码不可为空！", vbCritical)
            Return
        End If
        If customGoods.Rows.Count = 0 Then
            MsgBox("申报商品不可为空！", vbCritical)
            Return
        End If


        Dim newData As New DataTable
        newData.Columns.Add("sku")
        newData.Columns.Add("upc")
        newData.Columns.Add("namecolor")
        newData.Columns.Add("reportQty")
        newData.Columns.Add("customRecordName")
        newData.Columns.Add("customRecordSku")

        ' Each goods row becomes one row of newData. namecolor joins name and color with no
        ' separator, so "Shirt" and "Red" become "ShirtRed". The record name and sku come from
        ' itemName and itemSku.
        For Each dr In customGoods.Rows
            Dim newDr As DataRow = newData.NewRow
            newDr("sku") = dr("sku")
            newDr("namecolor") = dr("name") & dr("color")
            newDr("reportQty") = dr("reportQty")
            newDr("customRecordName") = dr("itemName")
            newDr("customRecordSku") = dr("itemSku")
            newData.Rows.Add(newDr)
        Next
        ' Json.NET writes the table as a JSON array with one object per row, which is sent as the
        ' goods field.
        Dim jsonData As String = JsonConvert.SerializeObject(newData, Formatting.Indented)


        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", "addCustomReport")
        dict.Add("orderId", orderId)
        dict.Add("idCardId", dravatroIdCardId)
        dict.Add("goods", jsonData)

        Dim objRequest As New Request
        Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)

        Dim objWeb As New Web
        Dim rtdata As String
        rtdata = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

        Dim responseJson As New Object
        responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)

        If responseJson.Item("data").item("addCustomReport").item("status") = True Then
            MsgBox(responseJson.Item("data").item("addCustomReport").item("msg").ToString, vbInformation)
        Else
            MsgBox(responseJson.Item("data").item("addCustomReport").item("msg").ToString, vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' Works out each declared item's tax subtotals for its declared quantity: subBC from its BC tax (bcTax) and
    ''' subCC from its CC tax (ccTax) per piece. TaxAmount shows the total of the order's channel (CustomChanelTxt:
    ''' BC, else CC).
    ''' </summary>
    Private Sub countTax()
        ' Both totals are built in one pass. For example, reportQty "3" with bcTax 9.1 gives subBC
        ' 27.30, and that amount is added to bcTotal.
        Dim bcTotal As Double = 0
        Dim ccTotal As Double = 0
        For Each dr As DataRow In customGoods.Rows
            ' Reading a field of a Deleted row throws, and rows removed through 删除改行 can be left
            ' in that state, so they are passed over.
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Val turns an empty or non-numeric quantity into 0, which makes that row's subtotals
            ' 0.
            Dim qty As Double = Val(dr("reportQty").ToString)
            ' The Contains checks matter because the table's columns follow whatever keys
            ' itemsInfo carried. ccTax, for example, is only certain to exist once addCustomItem
            ' has added it.
            If customGoods.Columns.Contains("bcTax") AndAlso Not IsDBNull(dr("bcTax")) Then
                dr("subBC") = Math.Round(Val(dr("bcTax").ToString) * qty, 2)
                bcTotal += dr("subBC")
            End If
            If customGoods.Columns.Contains("ccTax") AndAlso Not IsDBNull(dr("ccTax")) Then
                dr("subCC") = Math.Round(Val(dr("ccTax").ToString) * qty, 2)
                ccTotal += dr("subCC")
            End If
        Next
        ' Under Option Compare Text, "BC" or "bc" shows the BC total. Any other text, including an
        ' empty box, shows the CC total.
        If CustomChanelTxt.Text.Trim = "BC" Then
            TaxAmount.Text = "税金合计：" & bcTotal.ToString("0.00")
        Else
            TaxAmount.Text = "税金合计：" & ccTotal.ToString("0.00")
        End If
    End Sub

    ''' <summary>
    ''' A changed declared quantity changes the item's tax subtotals and the total.
    ''' </summary>
    Private Sub GridView3_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView3.CellValueChanged
        ' Edits to other columns leave the subtotals as they are.
        If e.Column.FieldName = "reportQty" Then
            countTax()
        End If
    End Sub

    ''' <summary>
    ''' Declared goods without a customs record (备案) show their record cells in pink; a declared quantity other
    ''' than the shipped one shows in orange.
    ''' </summary>
    Private Sub GridView3_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView3.CustomDrawCell
        Select Case e.Column.FieldName
            Case "itemName", "itemSku"
                ' Convert.ToString turns DBNull or Nothing into an empty string, so a missing
                ' itemSku also turns the cells pink.
                If Convert.ToString(GridView3.GetRowCellValue(e.RowHandle, "itemSku")).Trim = "" Then
                    e.Appearance.BackColor = Color.LightPink
                End If
            Case "reportQty"
                ' Both sides go through Val, so "2" and "2.0" count as equal and an empty cell
                ' counts as 0.
                If Val(Convert.ToString(GridView3.GetRowCellValue(e.RowHandle, "reportQty"))) <> Val(Convert.ToString(GridView3.GetRowCellValue(e.RowHandle, "qty"))) Then
                    e.Appearance.BackColor = Color.Orange
                End If
        End Select
    End Sub

    ''' <summary>
    ''' In the order list the order number shows green once the order is declared to customs (isReport 1), and
    ''' pink while no ID card is tied to it (idCardid).
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "id" Then
            ' The declared check comes first, so a declared order shows green even when it has no
            ' ID card.
            If Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "isReport")).Trim = "1" Then
                e.Appearance.BackColor = Color.LightGreen
            ElseIf Convert.ToString(GridView1.GetRowCellValue(e.RowHandle, "idCardid")).Trim = "" Then
                e.Appearance.BackColor = Color.LightPink
            End If
        End If
    End Sub

    Private Sub 查看订单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查看订单ToolStripMenuItem.Click
        ' Checks only that a valid row is focused, then hands the work to the order list's
        ' double-click handler.
        If Not GridView1.IsValidRowHandle(GridView1.FocusedRowHandle) Then
            XtraMessageBox.Show(Me, "Please select a row 请选择一行", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        orderListGc_DoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' Looks up the ID cards kept under the name in CustomIdCardNameTxt and lists them in the search panel, where
    ''' a double-click picks one for the declaration.
    ''' </summary>
    Private Sub idSearchBtn_Click(sender As Object, e As EventArgs) Handles idSearchBtn.Click
        ' The name box already holds the name of the card loaded with the order, so a search
        ' defaults to that name.
        Dim idName As String = CustomIdCardNameTxt.Text.Trim
        If idName = "" Then
            MsgBox("请输入身份证姓名！", vbCritical)
            Return
        End If
        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", "searchIdCard")
        dict.Add("name", idName)

        Dim objRequest As New Request
        Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)
        Dim objWeb As New Web
        Dim rtdata As String = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

        Dim responseJson As New Object
        responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)
        If responseJson.Item("data").item("searchIdCard").item("status") = True Then
            ' The search result array is bound to idCardGc as it comes, through a DataTable built
            ' by Json.NET.
            idCardGc.DataSource = JsonConvert.DeserializeObject(Of DataTable)(responseJson.Item("data").item("searchIdCard").item("data").ToString)
            IdCardSearch.Show()
            IdCardSearch.BringToFront()
        Else
            MsgBox(responseJson.Item("data").item("searchIdCard").item("msg").ToString, vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' The ID card double-clicked among the search results becomes the one the declaration is sent with.
    ''' </summary>
    Private Sub GridView4_DoubleClick(sender As Object, e As EventArgs) Handles GridView4.DoubleClick
        Dim row As Integer = GridView4.FocusedRowHandle
        ' A double-click that leaves no valid focused row, such as one on a header, does nothing.
        If Not GridView4.IsValidRowHandle(row) Then Return
        customIdCardId.Text = GridView4.GetRowCellValue(row, "id").ToString.Trim
        CustomIdCardNameTxt.Text = GridView4.GetRowCellValue(row, "name").ToString.Trim
        CustomIdCardNumTxt.Text = GridView4.GetRowCellValue(row, "idNumber").ToString.Trim
        CustomIdExpTxt.Text = GridView4.GetRowCellValue(row, "expirationDate").ToString.Trim
        ' Loads the card's front and back pictures in the same way the declaration load does.
        ConstStr.getIdCardImg(idFrontPb, GridView4.GetRowCellValue(row, "front").ToString.Trim, idBackPb, GridView4.GetRowCellValue(row, "back").ToString.Trim)
        IdCardSearch.Hide()
    End Sub

    ''' <summary>
    ''' Takes back the order's customs declaration, so that it can be declared again.
    ''' </summary>
    Private Sub deleteReportBtn_Click(sender As Object, e As EventArgs) Handles deleteReportBtn.Click
        Dim orderId As String = CustomOrderIdTxt.Text.Trim
        If orderId = "" Then
            MsgBox("订单Id 不可为空！", vbCritical)
            Return
        End If
        ' Any answer other than Yes leaves the declaration in place.
        If MsgBox("确定删除订单" & orderId & "的申报信息？", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
            Return
        End If
        Dim dict As New Dictionary(Of String, String)
        dict.Add("action", "deleteCustomReport")
        dict.Add("orderId", orderId)

        Dim objRequest As New Request
        Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)
        Dim objWeb As New Web
        Dim rtdata As String = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

        Dim responseJson As New Object
        responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)
        If responseJson.Item("data").item("deleteCustomReport").item("status") = True Then
            ' Returns the buttons to the undeclared state, matching the isReport branch in the
            ' declaration load.
            customReportBtn.Enabled = True
            deleteReportBtn.Enabled = False
            customReportBtn.Text = "申报"
            MsgBox(responseJson.Item("data").item("deleteCustomReport").item("msg").ToString, vbInformation)
        Else
            MsgBox(responseJson.Item("data").item("deleteCustomReport").item("msg").ToString, vbCritical)
        End If
    End Sub

    Private Sub 删除改行ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 删除改行ToolStripMenuItem.Click
        If Not GridView3.IsValidRowHandle(GridView3.FocusedRowHandle) Then
            XtraMessageBox.Show(Me, "Please select a row 请选择要删除的行", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' On a bound DataTable, deleting a loaded row marks it Deleted and a row added in this
        ' session is removed. countTax skips Deleted rows, so the total drops by that row's
        ' subtotal.
        GridView3.DeleteRow(GridView3.FocusedRowHandle)
        countTax()
    End Sub

    Private Sub 增加商品ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 增加商品ToolStripMenuItem.Click
        addItemSkuTxt.Text = ""
        ' The add-item panel opens with an empty sku and a quantity of 1, ready for the next
        ' entry.
        addItemQty.Text = "1"
        addItem.Show()
        addItem.BringToFront()
        addItemSkuTxt.Focus()
    End Sub

    Private Sub addItemBtn_Click(sender As Object, e As EventArgs) Handles addItemBtn.Click
        addCustomItem()
    End Sub

    Private Sub addItemSkuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles addItemSkuTxt.KeyDown
        ' Enter in the sku box adds the item just as the button does.
        If e.KeyCode = Keys.Enter Then
            addCustomItem()
        End If
    End Sub

    ''' <summary>
    ''' Adds the product of the sku in addItemSkuTxt to the declared goods with the quantity in addItemQty (a
    ''' sku declared already gets the quantity added), as its customs record (备案) declares it. The item is not
    ''' among the goods shipped, so its shipped quantity is 0.
    ''' </summary>
    Private Sub addCustomItem()
        ' formatSku is handed the textbox itself, and its result is the sku used for lookup and
        ' storage.
        Dim sku As String = ConstStr.formatSku(addItemSkuTxt)
        Dim qty As String = addItemQty.Text.Trim
        If sku = "" Then
            MsgBox("请输入sku！", vbCritical)
            Return
        End If
        ' Both checks are needed: "abc" fails IsNumeric, and "0" or "-1" fail the
        ' greater-than-zero test.
        If Not IsNumeric(qty) OrElse Val(qty) <= 0 Then
            MsgBox("请输入正确的数量！", vbCritical)
            addItemQty.SelectAll()
            Return
        End If
        ' Doubling single quotes keeps a sku containing ' inside the Select filter string. If
        ' customGoods has no sku column, an empty array is used so the server lookup follows.
        Dim existing() As DataRow = If(customGoods.Columns.Contains("sku"), customGoods.Select("sku='" & sku.Replace("'", "''") & "'"), New DataRow() {})
        If existing.Count > 0 Then
            ' A sku already in the table only gets the quantity added, with no server call. For
            ' example, reportQty 2 plus 3 becomes 5.
            existing(0)("reportQty") = Val(existing(0)("reportQty").ToString) + Val(qty)
        Else
            Dim dict As New Dictionary(Of String, String)
            dict.Add("action", "getCustomRecordProducts")
            dict.Add("sku", sku)

            Dim objRequest As New Request
            Dim requestData As Dictionary(Of String, String) = objRequest.RequestData(dict)
            Dim objWeb As New Web
            Dim rtdata As String = objWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestData)

            Dim responseJson As New Object
            responseJson = CType(JsonConvert.DeserializeObject(rtdata), JObject)
            If responseJson.Item("data").item("getCustomRecordProducts").item("status") = False Then
                MsgBox(responseJson.Item("data").item("getCustomRecordProducts").item("msg").ToString, vbCritical)
                Return
            End If
            Dim record As JObject = Nothing
            ' The first returned record whose interSku equals the sku is used. The comparison
            ' ignores case under Option Compare Text.
            For Each r As JObject In responseJson.Item("data").item("getCustomRecordProducts").item("data")
                If r("interSku").ToString = sku Then
                    record = r
                    Exit For
                End If
            Next
            If record Is Nothing Then
                MsgBox("sku:" & sku & " 没有海关备案信息！", vbCritical)
                addItemSkuTxt.SelectAll()
                Return
            End If
            ' Any missing columns are added as string columns, so the new row can be filled
            ' whatever keys itemsInfo carried.
            For Each col As String In {"sku", "upc", "name", "color", "size", "qty", "itemName", "itemSku", "reportQty", "bcPrice", "bcTax", "subBC", "ccPrice", "ccTax", "subCC", "weight", "imgPath"}
                If Not customGoods.Columns.Contains(col) Then customGoods.Columns.Add(col)
            Next
            If Not customGoods.Columns.Contains("picture") Then customGoods.Columns.Add("picture", Type.GetType("System.Byte[]"))
            Dim dr As DataRow = customGoods.NewRow
            dr("sku") = sku
            dr("upc") = record("interUpc").ToString
            dr("name") = record("cnName").ToString
            dr("color") = record("colorCN").ToString
            dr("size") = record("size").ToString
            ' The shipped qty of 0 differs from reportQty, so the new row's quantity cell is drawn
            ' orange.
            dr("qty") = 0
            dr("itemName") = record("itemName").ToString
            dr("itemSku") = record("itemSku").ToString
            dr("reportQty") = Val(qty)
            dr("bcPrice") = Val(record("bcPrice").ToString)
            ' bcTax uses the same rule as the declaration load, so a bcPrice of 50 gives 4.55.
            ' ccTax, by contrast, is taken straight from the record.
            dr("bcTax") = Math.Round(Val(record("bcPrice").ToString) * 0.091, 2)
            dr("ccPrice") = Val(record("ccPrice").ToString)
            dr("ccTax") = Val(record("ccTax").ToString)
            dr("weight") = record("weight").ToString
            dr("imgPath") = record("imgPath").ToString
            dr("picture") = ConstStr.GetImgFromFileName(record("imgPath").ToString)
            customGoods.Rows.Add(dr)
        End If
        ' Recomputes the totals, binds the table to the grid again and resets the inputs so the
        ' next sku can be entered at once.
        countTax()
        CustomGoodsGc.DataSource = customGoods
        addItemSkuTxt.Text = ""
        addItemQty.Text = "1"
        addItemSkuTxt.Focus()
    End Sub
End Class

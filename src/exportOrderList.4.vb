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

        If responseJson.Item("data").item("getExportOrderInfo").item("status") = True Then
            '获取订单基本信息
            Dim basicOrderInfo As New Object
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
                newRow("parentId") = dr("subOrderId").ToString
                newRow("sku") = dr("sku").ToString
                newRow("upc") = dr("upc").ToString
                newRow("itemName") = dr("name").ToString
                newRow("color") = dr("color").ToString
                newRow("model") = dr("model").ToString
                newRow("size") = dr("size").ToString
                newRow("qty") = dr("qty").ToString
                newRow("picture") = ConstStr.GetImgFromFileName(dr("imgPath").ToString)
                OrderGoodsDt.Rows.Add(newRow)
            Next
            Dim i As Integer = 0
            While GridView2.IsValidRowHandle(i)
                GridView2.ExpandMasterRow(i)
                i += 1
            End While

        Else
            MsgBox(responseJson.Item("data").item("getExportOrderInfo").item("msg").ToString, vbCritical)
        End If
    End Sub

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

    Private Sub 申报数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 申报数据ToolStripMenuItem.Click
        clearInfo()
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
                        dr("bctax") = Math.Round(dr("bcPrice") * 0.091, 2)
                    End If
                Next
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


    Private Sub customReportBtn_Click(sender As Object, e As EventArgs) Handles customReportBtn.Click
        '获取geelyIdCardId
        Dim orderId As String = CustomOrderIdTxt.Text.Trim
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

        For Each dr In customGoods.Rows
            Dim newDr As DataRow = newData.NewRow
            newDr("sku") = dr("sku")
            newDr("namecolor") = dr("name") & dr("color")
            newDr("reportQty") = dr("reportQty")
            newDr("customRecordName") = dr("itemName")
            newDr("customRecordSku") = dr("itemSku")
            newData.Rows.Add(newDr)
        Next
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
End Class

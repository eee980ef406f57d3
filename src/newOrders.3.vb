' Runs the export-order entry form. Picking a shipping channel looks up or creates an open export
' batch on the server, and the batch id decides whether the recipient address group is enabled.
' Parcels are built locally as rows in orderInfo, and their goods are rows in orderGoods, linked
' to a parcel through parentId = parcel id. Submitting serialises both tables with the recipient
' fields, posts them, writes the returned tracking numbers back onto the parcels and prints a
' barcode label for the new order id. Option Compare Text makes the string comparisons in this
' file case-insensitive.
Option Compare Text
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Converters

Partial Public Class newOrders
    Inherits XtraForm

    Private Sub shippingChanel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles shippingChanel.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is chosen, so this guard keeps a channel id of 0 from
        ' being sent.
        If shippingChanel.SelectedIndex < 0 Then Exit Sub
        productList.Rows.Clear()
        ' The channel id is the list position plus one, so index 2 sends channel 3; the list order
        ' must match the server's channel ids.
        Dim shippingChanelId = shippingChanel.SelectedIndex + 1
        'check if having opened batch
        Dim reqDic As New Dictionary(Of String, String)
        ' Asks for at most one open batch (limit 1) for the chosen channel; the numbers are stored
        ' as strings in the dictionary.
        reqDic.Add("action", "getExportBatchId")
        reqDic.Add("shippingChanel", shippingChanelId)
        reqDic.Add("limit", 1)
        Dim req As New Request
        Dim reqData As Dictionary(Of String, String) = req.RequestData(reqDic)


        Dim newW As New Web
        Dim result As String = newW.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", reqData)
        Dim deseri As New Object
        deseri = CType(JsonConvert.DeserializeObject(result), JObject)
        ' When the top-level status is false, nothing happens and no message is shown.
        If deseri.Item("status") = True Then
            '判断是否有返回结果
            If deseri.Item("data").item("getExportBatchId").item("status") = True Then
                '直接显示当前批次
                batchIdTxt.Text = deseri.Item("data").item("getExportBatchId").item("data").item(0).item("batchId").ToString
                maxNameTxt.Text = deseri.Item("data").item("getExportBatchId").item("data").item(0).item("maxName").ToString
            ElseIf deseri.Item("data").item("getExportBatchId").item("data").count = 0 Then
                If MsgBox(deseri.Item("data").item("getExportBatchId").item("msg") & " 是否创建一个批次？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    'create batch
                    Dim reqDic1 As New Dictionary(Of String, String)
                    reqDic1.Add("action", "insertExportBatch")
                    reqDic1.Add("shippingChanel", shippingChanelId)
                    Dim req1 As New Request
                    Dim reqData1 As Dictionary(Of String, String) = req.RequestData(reqDic1)

                    Dim newW1 As New Web
                    Dim result1 As String = newW1.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", reqData1)
                    Dim deseri1 As New Object
                    deseri1 = CType(JsonConvert.DeserializeObject(result1), JObject)
                    ' insertExportBatch returns data as a single object rather than an array, so
                    ' no item(0) is used here.
                    If deseri1.Item("data").item("insertExportBatch").item("status") = True Then
                        '直接显示当前批次
                        batchIdTxt.Text = deseri1.Item("data").item("insertExportBatch").item("data").item("batchId").ToString
                        maxNameTxt.Text = deseri1.Item("data").item("insertExportBatch").item("data").item("maxName").ToString
                    Else
                        MsgBox(deseri1.Item("data").item("insertExportBatch").item("msg"), vbCritical)
                    End If
                Else
                    ' Declining leaves the form without a batch, and the address group stays
                    ' disabled until a batch id appears.
                    mainAddressGroup.Enabled = False
                    batchIdTxt.Text = ""
                End If
            End If
        End If
    End Sub

    Private Sub batchIdTxt_EditValueChanged(sender As Object, e As EventArgs) Handles batchIdTxt.EditValueChanged
        ' The address group is enabled exactly when the batch id text is non-empty.
        If batchIdTxt.Text = "" Then
            mainAddressGroup.Enabled = False
        Else
            mainAddressGroup.Enabled = True
        End If

    End Sub

    Private Sub wareHouse_Click(sender As Object, e As EventArgs) Handles wareHouse.Click
        userIdTxt.Text = "self"
        getAddr()
    End Sub

    Private Sub ItemdeleteBtn_Click(sender As Object, e As EventArgs) Handles ItemdeleteBtn.Click
        If itemListGv.GetSelectedRows.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Only the focused row is deleted, even when several rows are selected.
        itemListGv.DeleteRow(itemListGv.FocusedRowHandle)
    End Sub

    ''' <summary>
    ''' save item to separate order 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub saveItemBtn_Click(sender As Object, e As EventArgs) Handles saveItemBtn.Click
        If productList.Rows.Count = 0 Then
            MsgBox("请添加商品！", MsgBoxStyle.Critical)
            upcCodeTxt.Focus()
        Else

            ' A new parcel's id is the current row count, so with parcels 0, 1 and 2 present the
            ' next parcel gets id 3.
            Dim tempId As Integer = orderInfo.Rows.Count
            Dim userName As String = userNameTxt.Text.Trim
            Dim nickname As String = sNickNameTxt.Text
            Dim name As String = sNameTxt.Text.Trim
            Dim platform As String = platFormList.Text.Trim
            Dim orderSn As String = orderSnTxt.Text.Trim

            Dim note As String = (sOrderNoteTxt).Text.Trim
            Dim addr As String = (sAddrTxt).Text.Trim
            Dim city As String = sCityLookup.EditValue.ToString

            ' A parcel is identified by user name, order number and name together; single quotes
            ' are doubled so they stay literal inside the Select filter. A single match reuses
            ' that parcel's id, so the goods merge into it.
            Dim idexist() As DataRow = orderInfo.Select("userName='" & userName.Replace("'", "''") & "' and orderSn='" & orderSn.Replace("'", "''") & "' and name='" & name.Replace("'", "''") & "'")
            If idexist.Count = 1 Then
                tempId = CInt(idexist(0)("id"))
            Else
                Dim drP As DataRow
                drP = orderInfo.NewRow()
                drP("id") = tempId
                drP("userName") = userName
                drP("nickName") = nickname
                drP("name") = name
                drP("phone") = sTelTxt.Text.Trim
                drP("areaCode") = city
                drP("address") = addr
                drP("note") = note
                drP("platformName") = platform
                drP("orderSn") = orderSn
                orderInfo.Rows.Add(drP)
            End If

            For Each mdr As DataRow In productList.Rows

                Dim upc As String = mdr("upc")
                Dim sku As String = mdr("sku")
                ' Goods are keyed by parcel id plus sku, so scanning the same sku again adds to
                ' the quantity: an existing 2 plus a new 3 gives 5.
                Dim existDetail() As DataRow = orderGoods.Select("parentId=" & tempId & " and sku='" & sku.Replace("'", "''") & "'")
                If existDetail.Count = 1 Then
                    existDetail(0)("qty") += Val(mdr("qty"))
                Else
                    Dim drc As DataRow
                    drc = orderGoods.NewRow()
                    drc("parentId") = tempId
                    drc("picture") = mdr("picture")
                    drc("upc") = upc
                    drc("sku") = sku
                    drc("itemName") = mdr("cnName")
                    drc("color") = mdr("colorCn")
                    drc("size") = mdr("size")
                    drc("model") = mdr("model")
                    drc("qty") = mdr("qty")
                    orderGoods.Rows.Add(drc)
                End If
            Next
            ' After the panel hides, every master row is expanded in turn until the first invalid
            ' handle, so each parcel's goods show beneath it.
            addProdcutPanel.Hide()

            Dim i As Integer = 0
            While masterGv.IsValidRowHandle(i)
                masterGv.ExpandMasterRow(i)
                i += 1
            End While

        End If
    End Sub


    Private Sub qtyTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles qtyTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            upcCodeTxt.Focus()
        End If
    End Sub

    'create order item
    Private Sub submitOrderBtn_Click(sender As Object, e As EventArgs) Handles submitOrderBtn.Click
        ' A label printer is required because a successful submit prints a label; without one, the
        ' settings form opens as an MDI child and submission stops.
        If My.Settings.LabelPrinterName = "" Then
            MsgBox("请设置条码打印机！", MsgBoxStyle.Critical)
            Dim setForm As Form = New AccessPermission
            setForm.Text = "setting"
            setForm.MdiParent = Me.MdiParent
            setForm.Text = ""
            setForm.Show()
            Exit Sub
        End If
        Dim orderId = mainOrderIdTxt.Text
        ' A non-empty order id means this order was already submitted, which blocks a second
        ' submission.
        If orderId <> "" Then
            MsgBox("该订单已创建，如需创建新订单请点击新建按钮！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        For Each dr As DataRow In orderInfo.Rows
            ' The DBNull test comes first, so only real values are compared with an empty string;
            ' any parcel that already has a tracking number blocks submission.
            If IsDBNull(dr("trackingNumber")) = False Then
                If dr("trackingNumber") <> "" Then
                    MsgBox("该订单已有跟踪号码，如需创建新订单请点击新建按钮！", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
        Next

        If orderInfo.Rows.Count = 0 Then
            MsgBox("无子订单信息！请添加包裹！", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If orderGoods.Rows.Count = 0 Then
            MsgBox("自包裹无商品信息！请添加商品信息！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim userId = userIdTxt.Text.Trim
        Dim nickName = NickNameTxt.Text.Trim
        Dim rName = rNameTxt.Text.Trim
        Dim rPhone = rTelTxt.Text.Trim
        Dim rArea As String = cityLookUp.EditValue
        Dim rAddress = rAddrTxt.Text.Trim
        Dim rNote = rNoteTxt.Text.Trim
        Dim platformName = platformCombox.Text.Trim
        Dim orderSn = mainOrderSnTxt.Text.Trim
        Dim batchId = batchIdTxt.Text.Trim
        ' The warehouse id is fixed at 1000 and sent as the string "1000".
        Dim warehouseId As String = 1000
        ' The whole parcel table is serialised, including id, which the server's subOrder rows
        ' return as parentId.
        Dim orders As String = JsonConvert.SerializeObject(orderInfo)
        If batchId = "" Then
            MsgBox("请选择批次信息！", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Only parentId, sku and qty are sent for goods; picture, names, colour, size and model
        ' stay on the form.
        Dim data As New DataTable
        data.Columns.Add("parentId")
        data.Columns.Add("sku")
        data.Columns.Add("qty")

        For Each item In orderGoods.Rows

            Dim dt1 As DataRow = data.NewRow()
            dt1("parentId") = item("parentId")
            dt1("sku") = item("sku")
            dt1("qty") = item("qty")
            data.Rows.Add(dt1)

        Next

        Dim order_goods As String = JsonConvert.SerializeObject(data)

        Dim reqDic As New Dictionary(Of String, String)
        reqDic.Add("action", "addExportOrder")
        reqDic.Add("userId", userId)
        reqDic.Add("nickName", nickName)
        reqDic.Add("name", rName)
        reqDic.Add("phone", rPhone)
        reqDic.Add("areaCode", rArea)
        reqDic.Add("address", rAddress)
        reqDic.Add("orderNote", rNote)
        reqDic.Add("platformName", platformName)
        reqDic.Add("orderSn", orderSn)
        reqDic.Add("warehouseId", warehouseId)
        reqDic.Add("batchId", batchId)
        reqDic.Add("orders", orders)
        reqDic.Add("goods", order_goods)

        Dim req As New Request
        Dim reqData As Dictionary(Of String, String) = req.RequestData(reqDic)

        Dim newW As New Web
        Dim result As String = newW.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", reqData)

        Dim deseri As New Object
        deseri = CType(JsonConvert.DeserializeObject(result), JObject)

        If deseri.Item("status") = True Then

            Dim deseriOrder As New Object
            ' The addExportOrder node is turned back into text and parsed again as its own JObject
            ' before its status is read.
            deseriOrder = CType(JsonConvert.DeserializeObject(deseri.item("data").item("addExportOrder").ToString), JObject)

            If deseriOrder.item("status") = True Then
                Dim pOrderId = deseriOrder.item("data").item("orderId").ToString
                mainOrderIdTxt.Text = pOrderId
                Dim returnedJT As New DataTable
                ' Each returned subOrder row is matched by parentId to a local parcel id, and its
                ' tracking number is stored there; those numbers then block resubmission through
                ' the check above.
                returnedJT = JsonConvert.DeserializeObject(Of DataTable)(deseriOrder.item("data").item("subOrder").ToString)
                For Each item In returnedJT.Rows
                    Dim matchedRow() As DataRow = orderInfo.Select("id=" & item("parentId").ToString)
                    If matchedRow.Count > 0 Then
                        matchedRow(0)("trackingNumber") = item("trackingNumber")
                    End If
                Next
                successLabel.Text = "增加包裹成功！"
                ' Adding products stays disabled until the create button resets the form.
                addProductBtn.Enabled = False

                '打印条码
                print_label(pOrderId, rName)

            Else
                ' When the top-level status is false, no message is shown; only an addExportOrder
                ' failure reaches this message box.
                MsgBox(deseriOrder.item("msg").ToString, MsgBoxStyle.Critical)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Prints a small label whose barcode is the given value (the new order id) and whose name
    ''' field is the recipient, straight to the configured printer with no margin warning or status
    ''' dialog.
    ''' </summary>
    Private Function print_label(barCode As String, name As String)
        Dim report As New exportTinyLabel()
        report.barCode.Value = barCode
        report.name.Value = name
        report.ShowPrintMarginsWarning = False
        report.ShowPrintStatusDialog = False
        ' Specify a printer-name.
        report.PrinterName = My.Settings.LabelPrinterName
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
        printTool.Print()
    End Function

    Private Sub createBtn_Click(sender As Object, e As EventArgs) Handles createBtn.Click
        addProductBtn.Enabled = True
        successLabel.Text = ""
        ' The address group is re-enabled when either an order id or a batch id is present,
        ' checked before the order id is cleared below.
        If mainOrderIdTxt.Text <> "" Then
            mainAddressGroup.Enabled = True
        End If
        If batchIdTxt.Text <> "" Then
            mainAddressGroup.Enabled = True
        End If
        ' Clearing both orderInfo and orderGoods restarts parcel ids at 0 for the next order.
        productList.Rows.Clear()
        mainOrderIdTxt.Text = ""
        clearMainAddressGroup()
        clearPlatGroup()
        orderGoods.Rows.Clear()
        orderInfo.Rows.Clear()
    End Sub


    Private Sub clearMainAddressGroup()

        ' Resets only the recipient fields that submitOrderBtn_Click reads.
        userIdTxt.Text = ""
        rNameTxt.Text = ""
        provinceLookUp.EditValue = ""
        cityLookUp.EditValue = ""
        NickNameTxt.Text = ""
        rTelTxt.Text = ""
        rAddrTxt.Text = ""
        rNoteTxt.Text = ""

    End Sub
    Private Sub clearSubOrderAddress()

        ' Resets the parcel-level fields that saveItemBtn_Click reads when it builds an orderInfo
        ' row.
        platFormList.Text = ""
        orderSnTxt.Text = ""
        userNameTxt.Text = ""
        sNickNameTxt.Text = ""
        sNameTxt.Text = ""
        sTelTxt.Text = ""
        sProvinceLookup.Text = ""
        sCityLookup.Text = ""
        sAddrTxt.EditValue = ""
        sOrderNoteTxt.EditValue = ""
    End Sub

    Private Sub clearPlatGroup()
        platformCombox.Text = ""
        mainOrderSnTxt.Text = ""
    End Sub

    Private Sub skuTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles skuTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            'check all data prepard
            Dim sku = ConstStr.formatSku(skuTxt)
            Dim qty = qtyTxt.Text.Trim
            If Not IsNumeric(qty) Then
                MsgBox("请输入正确的数量！", MsgBoxStyle.Critical)
                qtyTxt.SelectAll()
                Exit Sub
            End If
            If sku = "" Then
                MsgBox("请输入sku！", MsgBoxStyle.Critical)
            End If
            ' CInt rounds halves to even, so "2.5" becomes 2 and "3.5" becomes 4.
            Dim quality As Integer = CInt(qty)
            ' When addProduct fails, the UPC text is selected for rescanning; when it succeeds,
            ' the quantity resets to 1 and the UPC box is cleared.
            If addProduct(sku, quality) = False Then
                upcCodeTxt.SelectAll()
                Exit Sub
            Else
                qtyTxt.Text = 1
                upcCodeTxt.Clear()
            End If
        End If
    End Sub

    Private Sub mallOrderSnTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles mallOrderSnTxt.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' A mall order number must be longer than five characters and numeric, so "123456"
            ' passes and "12345" fails; the search button applies the same rule.
            If mallOrderSnTxt.Text.Length > 5 And IsNumeric(mallOrderSnTxt.Text) Then
                searchMallOrder()
            Else
                MsgBox("请输入正确的商城订单号", MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    Private Sub mallOrderSearchBtn_Click(sender As Object, e As EventArgs) Handles mallOrderSearchBtn.Click
        If mallOrderSnTxt.Text.Length > 5 And IsNumeric(mallOrderSnTxt.Text) Then
            searchMallOrder()
        Else
            MsgBox("请输入正确的商城订单号", MsgBoxStyle.Critical)
        End If
    End Sub

End Class

' Fills a package-building form from one of three sources: a mall order number, an old tracking
' code looked up in the shipping database, or a user id's saved address. Each source writes the
' main receiver fields. Product lookups all post the getProductBySkuOrUpc action to the server's
' api.php, through Request.RequestData and Web.sendPost, then read the JSON reply as top-level
' status, then data.getProductBySkuOrUpc status, data and msg. newOrders_Shown must run before any
' handler adds rows, because it creates the columns of orderInfo, orderGoods and productList and
' relates the first two for GridControl1. Text compare mode makes string = and <> tests in this
' file ignore case.
Option Compare Text

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class newOrders
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub searchMallOrder()
        ' Only enableBtn_Click in this file sets the group back to enabled.
        If Not mainAddressGroup.Enabled Then
            MsgBox("订单地址栏不可用", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim sell_sn = mallOrderSnTxt.Text.Trim
        ' Cleared before the lookup, so a failed lookup leaves no address from an earlier order in
        ' this box.
        mallAddressTxt.Text = ""

        Dim callaLiaSolog = New Get_OrderInfo_fromIXREZO

        ' A False result stops before any other field changes, so the rest of the form keeps the
        ' previous order's data.
        If callaLiaSolog.get_info_by_Sn("get_order_sn", sell_sn) = False Then
            MsgBox("订单号不存在！", MsgBoxStyle.Critical)
            Exit Sub

        Else


        End If


        Dim myDt = New DataTable
        ' The picture bytes are left Nothing when each row is added and are filled in a second
        ' pass once the address fields are set.
        myDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        myDt.Columns.Add("code")
        myDt.Columns.Add("name")
        myDt.Columns.Add("value")
        myDt.Columns.Add("qty")
        myDt.Columns.Add("sent")
        myDt.Columns.Add("imageUrl")

        ' This local JArray shadows the form's orderGoods DataTable within this method, so
        ' orderGoods here means the order's goods lines.
        Dim orderGoods As JArray = callaLiaSolog.order_goods_detail
        For i = 0 To callaLiaSolog.order_goods_detail.Count - 1
            Dim goodsCode As String = orderGoods(i)!goods_sn
            Dim goodsName As String = orderGoods(i)!goods_name
            Dim goodsService As String = orderGoods(i)!goods_attr
            Dim goodsNumber As String = orderGoods(i)!goods_number
            Dim sendNumber As String = orderGoods(i)!send_number
            Dim imageUrl As String = orderGoods(i)!goods_thumb

            ' The "value" column receives goods_attr.
            myDt.Rows.Add(Nothing, goodsCode, goodsName, goodsService, goodsNumber, sendNumber, imageUrl)

        Next

        platformCombox.Text = "TELNELIA"
        mainOrderSnTxt.Text = sell_sn
        userIdTxt.Text = callaLiaSolog.customer_id
        rNameTxt.Text = callaLiaSolog.customer_consignee
        NickNameTxt.Text = ""
        rTelTxt.Text = callaLiaSolog.customer_phone
        ' The city follows the province with no space, and spaces precede area and street;
        ' province A, city B, area C, street D gives "AB C D", while myAddress below gives "ABCD".
        rAddrTxt.Text = callaLiaSolog.customer_Province & callaLiaSolog.customer_City & " " & callaLiaSolog.customer_Area & " " & callaLiaSolog.customer_address
        rNoteTxt.Text = ""

        ' The province is set first because its EditValueChanged handler reloads cityLookUp's
        ' list, and the area code can then match an entry in it.
        provinceLookUp.EditValue = callaLiaSolog.customer_Province
        Dim areaCode As String = ConstStr.getAreaCode(callaLiaSolog.customer_Province, callaLiaSolog.customer_City)
        cityLookUp.EditValue = areaCode.Trim
        Dim myAddress As String = callaLiaSolog.customer_Province & callaLiaSolog.customer_City & callaLiaSolog.customer_Area & callaLiaSolog.customer_address
        mallAddressTxt.Text = "用户名:" & callaLiaSolog.customer_id & "姓名:" & callaLiaSolog.customer_consignee & ",手机" & callaLiaSolog.customer_phone & ",地址:" & myAddress

        For Each dr As DataRow In myDt.Rows
            ' Each image URL is the ShopServerUrl setting followed by the row's goods_thumb path.
            ' Images are fetched one row after another before the grid is bound.
            Dim imgAddress As String = My.Settings.ShopServerUrl & dr("imageUrl")
            dr("picture") = ConstStr.ImageToByte(ConstStr.GetImgFromUrl(imgAddress))
        Next

        ' The grid is bound only after every picture has been filled.
        mallOrderInfoGc.DataSource = myDt

        ' Warnings appear only after the grid is shown. Statuses 0 and 3 give the same message,
        ' and any status other than 0, 2, 3 or 5 gives none.
        Select Case callaLiaSolog.order_status

            Case 0
                MsgBox("该订单未付款，请注意！", MsgBoxStyle.Critical)
            Case 2
                MsgBox("该订单已取消，请注意！", MsgBoxStyle.Critical)
            Case 3
                MsgBox("该订单未付款，请注意！", MsgBoxStyle.Critical)
            Case 5
                MsgBox("该订单已全部发货，请注意 ", MsgBoxStyle.Critical)

        End Select

    End Sub

    Private Sub enableBtn_Click(sender As Object, e As EventArgs) Handles enableBtn.Click
        mainAddressGroup.Enabled = True

    End Sub

    Private Sub 删除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 删除ToolStripMenuItem.Click
        ' The context menu is enabled only when opened over slaveGv, so the focused view is
        ' normally a package's goods view.
        Dim focusedRowHandle As Integer = DirectCast(GridControl1.FocusedView, ColumnView).FocusedRowHandle
        If (focusedRowHandle = -1) Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row 请选择要删除的行", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim parentId As String = DirectCast(GridControl1.FocusedView, ColumnView).GetRowCellValue(focusedRowHandle, "parentId")

            ' An empty parentId deletes nothing.
            If (parentId <> "") Then

                DirectCast(GridControl1.FocusedView, ColumnView).DeleteRow(focusedRowHandle)

                ' RowCount counts the goods of this package's detail view. Removing its last goods
                ' row also removes the package row from orderInfo.
                If DirectCast(GridControl1.FocusedView, ColumnView).RowCount = 0 Then

                    ' The id column is an Integer, so the value goes into the filter unquoted, as
                    ' in "id=0".
                    Dim drdirection() As DataRow = orderInfo.Select("id=" & parentId)
                    For Each dr As DataRow In drdirection
                        orderInfo.Rows.Remove(dr)
                    Next
                End If
            End If

        End If


    End Sub
    Private Sub newOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub slaveGv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles slaveGv.CellValueChanged
        ' Only edits to the column captioned sku trigger a server lookup.
        If e.Column.Caption <> "sku" Then
            Return
        End If

        Dim grid As ColumnView = DirectCast(GridControl1.FocusedView, ColumnView)

        ' oldValue is kept at class level so a failed lookup can put the previous sku back.
        oldValue = grid.ActiveEditor.OldEditValue

        Dim myValue As String = e.Value.ToString()
        ' An empty entry shows a message but leaves the emptied cell as it is.
        If myValue = "" Then
            MsgBox("请输入正确的sku！")
            Return
        End If
        ' An unchanged sku skips the server call.
        If myValue = oldValue Then
            Return
        End If


        Dim str_data As New Dictionary(Of String, String)
        str_data.Add("action", "getProductBySkuOrUpc")
        str_data.Add("warehouseId", "1000")
        ' This lookup sends the code under "sku"; addProduct sends "val" and oldTrack_KeyDown
        ' sends "upc".
        str_data.Add("sku", myValue)

        ' 生成request对象
        Dim req = New Request()
        Dim data As Dictionary(Of String, String) = req.RequestData(str_data)

        ' 生成web对象
        Dim web = New Web()
        Dim result As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)

        Dim uc = New Object()
        uc = CType(JsonConvert.DeserializeObject(result), JObject)
        ' uc is an Object, so these Item calls are late-bound. When the top-level status is false,
        ' nothing is shown and the new sku stays in the cell.
        If uc.Item("status") = True Then
            If uc.Item("data").item("getProductBySkuOrUpc").Item("status") = True Then

                Dim uv = New Object()
                ' The inner data token is turned back into text and parsed again into its own
                ' JObject.
                uv = CType(JsonConvert.DeserializeObject(uc.Item("data").item("getProductBySkuOrUpc").Item("data").ToString), JObject)

                Dim newSku As String = uv.item("sku").ToString
                Dim newUpc As String = uv.item("upc").ToString
                Dim newCnName As String = uv.item("cnName").ToString
                Dim newColor As String = uv.item("colorCn").ToString
                Dim newModel As String = uv.item("size").ToString
                Dim newWeight As String = uv.item("weight").ToString
                Dim newBytes() As Byte = ConstStr.GetImgFromFileName(uv.item("imgPath").ToString)
                ' These writes go to the focused row of the view where the sku was edited.
                grid.SetFocusedRowCellValue("upc", newUpc)
                grid.SetFocusedRowCellValue("itemName", newCnName)
                grid.SetFocusedRowCellValue("color", newColor)
                grid.SetFocusedRowCellValue("model", newModel)
                grid.SetFocusedRowCellValue("picture", newBytes)

            Else
                ' An unknown sku puts the previous value back before the server's message is
                ' shown.
                grid.SetFocusedRowCellValue("sku", oldValue)

                MsgBox(uc.Item("data").item("getProductBySkuOrUpc").Item("msg"), MsgBoxStyle.Critical)
            End If

        End If
    End Sub


    Private Sub slaveGv_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles slaveGv.PopupMenuShowing
        ' Opening the menu over the goods level enables the delete item, and the handler below
        ' disables it over the package level. Delete therefore reaches only goods rows through the
        ' menu.
        orderGoodsCms.Enabled = True
    End Sub

    Private Sub masterGv_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles masterGv.PopupMenuShowing
        orderGoodsCms.Enabled = False
    End Sub

    Private Sub oldTrack_KeyDown(sender As Object, e As KeyEventArgs) Handles oldTrack.KeyDown
        If Not e.KeyCode = Keys.Enter Then
            Return
        Else

            ' Both tables are emptied before the query, so even a failed lookup clears the package
            ' grid.
            orderGoods.Rows.Clear()
            orderInfo.Rows.Clear()

            Dim trackingCode = oldTrack.Text.Trim
            ' Apostrophes are doubled so the tracking code stays inside one SQL string literal.
            ' The query fetches the rows flagged 主记录=1.
            Dim sqlStr = "select *  from 发货信息 left join 地址日志   on 地址日志.AT单号=发货信息.单号 where 仓号='1061' and 主记录=1 and 转单号='" & trackingCode.Replace("'", "''") & "'"
            Dim masterOrderDt = sqlServer.ixrezo_select(sqlStr)

            ' Exactly one master row is required. Zero or several show the count and stop, leaving
            ' both tables empty.
            If masterOrderDt.Rows.Count <> 1 Then
                MsgBox("找到" & masterOrderDt.Rows.Count & "记录！")
                Exit Sub
            End If

            rNameTxt.Text = masterOrderDt.Rows(0)("姓名")
            userIdTxt.Text = masterOrderDt.Rows(0)("淘宝id")
            Dim province As String = masterOrderDt.Rows(0)("省份")

            ' As in searchMallOrder, the province is set before the area code so the city list is
            ' already reloaded.
            provinceLookUp.EditValue = province
            Dim city As String = masterOrderDt.Rows(0)("城市")
            Dim areaCode As String = ConstStr.getAreaCode(province, city)
            cityLookUp.EditValue = areaCode
            NickNameTxt.Text = ""


            rTelTxt.Text = masterOrderDt.Rows(0)("电话")
            rAddrTxt.Text = masterOrderDt.Rows(0)("地址")
            rNoteTxt.Text = masterOrderDt.Rows(0)("备注")
            Dim platForm = masterOrderDt.Rows(0)("来源")

            ' The source 商城 maps to TELNELIA and 淘宝 maps to 淘宝. Any other source leaves the
            ' platform blank.
            If platForm = "商城" Then
                platformCombox.Text = "TELNELIA"
            ElseIf platForm = "淘宝" Then
                platformCombox.Text = "淘宝"
            Else
                platformCombox.Text = ""
            End If
            mainOrderSnTxt.Text = masterOrderDt.Rows(0)("订单编号")


            ' Only 直邮 packages are rebuilt. Any other value shows a warning after the address
            ' fields are filled, with both tables still empty.
            If masterOrderDt.Rows(0)("目标") = "直邮" Then
                ' The same join with 主记录=0 returns the goods lines of the package.
                Dim sqlStr_sub = "select *  from 发货信息 left join 地址日志   on 地址日志.AT单号=发货信息.单号 where 仓号='1061' and 主记录=0 and 转单号='" & trackingCode.Replace("'", "''") & "'"
                Dim subOrderDt = sqlServer.ixrezo_select(sqlStr_sub)

                ' A single package row with id 0 is built, and every goods row below gets parentId
                ' 0 so the relation ties them to it.
                Dim myDR = orderInfo.NewRow()
                myDR("id") = 0
                myDR("trackingNumber") = ""
                myDR("userName") = masterOrderDt.Rows(0)("淘宝id")
                myDR("name") = masterOrderDt.Rows(0)("姓名")
                myDR("phone") = masterOrderDt.Rows(0)("电话")
                myDR("areaCode") = areaCode
                myDR("address") = masterOrderDt.Rows(0)("地址")
                ' platformName takes the combo text set just above.
                myDR("platformName") = platformCombox.Text
                myDR("orderSn") = masterOrderDt.Rows(0)("订单编号")
                myDR("nickName") = ""
                myDR("note") = masterOrderDt.Rows(0)("备注")

                orderInfo.Rows.Add(myDR)

                For Each dr As DataRow In subOrderDt.Rows
                    Dim newDr = orderGoods.NewRow
                    newDr("upc") = dr("条码")
                    newDr("qty") = dr("数量")
                    'After this step need to change the sku, name, model
                    newDr("parentId") = 0
                    Dim str_data As New Dictionary(Of String, String)
                    str_data.Add("action", "getProductBySkuOrUpc")
                    str_data.Add("warehouseId", "1000")
                    ' Here the barcode is sent under "upc".
                    str_data.Add("upc", dr("条码"))

                    ' 生成request对象
                    Dim req = New Request()
                    Dim data As Dictionary(Of String, String) = req.RequestData(str_data)

                    ' 生成web对象
                    Dim web = New Web()
                    Dim result As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)

                    Dim uc = New Object()
                    uc = CType(JsonConvert.DeserializeObject(result), JObject)
                    ' When either status is false, the goods row is still added, holding only upc,
                    ' qty and parentId.
                    If uc.Item("status") = True Then
                        If uc.Item("data").item("getProductBySkuOrUpc").Item("status") = True Then

                            Dim uv = New Object()
                            uv = CType(JsonConvert.DeserializeObject(uc.Item("data").item("getProductBySkuOrUpc").Item("data").ToString), JObject)

                            Dim newSku As String = uv.item("sku").ToString
                            Dim newCnName As String = uv.item("cnName").ToString
                            Dim newColor As String = uv.item("colorCn").ToString
                            Dim newModel As String = uv.item("size").ToString
                            Dim newStyle As String = uv.item("model").ToString
                            Dim newWeight As String = uv.item("weight").ToString

                            newDr("sku") = newSku
                            newDr("itemName") = newCnName
                            newDr("color") = newColor
                            newDr("size") = newModel
                            newDr("model") = newStyle
                            newDr("picture") = ConstStr.GetImgFromFileName(uv.item("imgPath").ToString)

                        End If

                    End If
                    ' Each goods line costs one server call before it is added.
                    orderGoods.Rows.Add(newDr)
                Next

                ' Expands master rows from handle 0 up to the first handle that is not valid; with
                ' the single package built above, only row 0 opens.
                Dim i As Integer = 0
                While masterGv.IsValidRowHandle(i)
                    masterGv.ExpandMasterRow(i)
                    i += 1
                End While
            Else
                MsgBox("这是一个非直邮包裹，请特殊处理！ ", MsgBoxStyle.Critical)
            End If
        End If


    End Sub

    Private Sub subOrderReset_Click(sender As Object, e As EventArgs) Handles subOrderReset.Click
        ' Clears the package panel's address fields, which addProductBtn_Click copied from the
        ' order.
        clearSubOrderAddress()
    End Sub

    Private Sub upcCodeTxt_TextChanged(sender As Object, e As EventArgs) Handles upcCodeTxt.TextChanged

    End Sub

    Private Sub skuTxt_EditValueChanged(sender As Object, e As EventArgs) Handles skuTxt.EditValueChanged

    End Sub

    Private Sub qtyTxt_EditValueChanged(sender As Object, e As EventArgs) Handles qtyTxt.EditValueChanged

    End Sub

    ''' <summary>
    ''' The three tables get the columns the grids show and the handlers write: productList holds the products
    ''' scanned for the package being put together, orderInfo the packages (sub-orders) and orderGoods their goods,
    ''' tied to a package's id by parentId through the relation the goods level of GridControl1 names. Both
    ''' province lookups get the province list.
    ''' </summary>
    Private Sub newOrders_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' qty is an Integer column so addProduct can add to it numerically; picture holds image
        ' bytes.
        productList.Columns.Add("picture", Type.GetType("System.Byte[]"))
        productList.Columns.Add("sku")
        productList.Columns.Add("upc")
        productList.Columns.Add("qty", GetType(Integer))
        productList.Columns.Add("cnName")
        productList.Columns.Add("colorCn")
        productList.Columns.Add("size")
        productList.Columns.Add("model")
        productList.Columns.Add("weight")
        productList.Columns.Add("inventory")
        productListDgv.DataSource = productList

        ' id and parentId are both Integer, because a DataRelation needs parent and child columns
        ' of the same type.
        orderInfo.Columns.Add("id", GetType(Integer))
        orderInfo.Columns.Add("trackingNumber")
        orderInfo.Columns.Add("userName")
        orderInfo.Columns.Add("nickName")
        orderInfo.Columns.Add("name")
        orderInfo.Columns.Add("phone")
        orderInfo.Columns.Add("areaCode")
        orderInfo.Columns.Add("address")
        orderInfo.Columns.Add("note")
        orderInfo.Columns.Add("platformName")
        orderInfo.Columns.Add("orderSn")

        orderGoods.Columns.Add("parentId", GetType(Integer))
        orderGoods.Columns.Add("picture", Type.GetType("System.Byte[]"))
        orderGoods.Columns.Add("upc")
        orderGoods.Columns.Add("sku")
        orderGoods.Columns.Add("itemName")
        orderGoods.Columns.Add("color")
        orderGoods.Columns.Add("size")
        orderGoods.Columns.Add("model")
        orderGoods.Columns.Add("qty", GetType(Integer))

        ' Both tables are placed in one DataSet only so the relation can be created. Shown fires
        ' once per form, so the columns are added once.
        Dim packages As New DataSet()
        packages.Tables.Add(orderInfo)
        packages.Tables.Add(orderGoods)
        packages.Relations.Add("包裹内商品", orderInfo.Columns("id"), orderGoods.Columns("parentId"))
        ' Only orderInfo is bound; the goods level comes from the relation.
        GridControl1.DataSource = orderInfo

        Dim req As New callaliaRequest()
        req.GetProvinceList(provinceLookUp)
        req.GetProvinceList(sProvinceLookup)
    End Sub

    ''' <summary>
    ''' Opens the add-package panel for a new package: no products scanned yet, and the package addressed as the
    ''' order is until the fields are changed (subOrderReset clears them).
    ''' </summary>
    Private Sub addProductBtn_Click(sender As Object, e As EventArgs) Handles addProductBtn.Click
        ' Clears the previous package's scans and TextBox1, which addProduct sets to the last
        ' product's name.
        productList.Rows.Clear()
        TextBox1.Text = ""
        platFormList.Text = platformCombox.Text
        orderSnTxt.Text = mainOrderSnTxt.Text
        userNameTxt.Text = userIdTxt.Text
        sNickNameTxt.Text = NickNameTxt.Text
        sNameTxt.Text = rNameTxt.Text
        sTelTxt.Text = rTelTxt.Text
        sProvinceLookup.EditValue = provinceLookUp.EditValue
        sCityLookup.EditValue = cityLookUp.EditValue
        sAddrTxt.EditValue = rAddrTxt.Text
        sOrderNoteTxt.EditValue = rNoteTxt.Text
        ' The quantity starts at 1 for each new package, and focus goes to the upc box so scanned
        ' input lands there.
        qtyTxt.Text = 1
        addProdcutPanel.Show()
        upcCodeTxt.Focus()
    End Sub

    ''' <summary>
    ''' The city lookup lists the cities of the chosen province; the city's id is the area code the order sends.
    ''' </summary>
    Private Sub provinceLookUp_EditValueChanged(sender As Object, e As EventArgs) Handles provinceLookUp.EditValueChanged
        Dim province As String = Convert.ToString(provinceLookUp.EditValue)
        ' An empty province skips the reload, so the city list keeps its earlier entries.
        If province = "" Then Return
        Dim req As New callaliaRequest()
        req.GetCityList(cityLookUp, province)
    End Sub

    Private Sub sProvinceLookup_EditValueChanged(sender As Object, e As EventArgs) Handles sProvinceLookup.EditValueChanged
        Dim province As String = Convert.ToString(sProvinceLookup.EditValue)
        ' Same as provinceLookUp, but for the package panel's city lookup.
        If province = "" Then Return
        Dim req As New callaliaRequest()
        req.GetCityList(sCityLookup, province)
    End Sub

    ''' <summary>
    ''' A scanned upc adds its product to the package with the quantity in qtyTxt, as skuTxt does for a sku.
    ''' </summary>
    Private Sub upcCodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles upcCodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim upc = upcCodeTxt.Text.Trim
            Dim qty = qtyTxt.Text.Trim
            ' IsNumeric accepts decimals, and CInt rounds them to even, so "2.5" adds 2 and "3.5"
            ' adds 4.
            If Not IsNumeric(qty) Then
                MsgBox("请输入正确的数量！", MsgBoxStyle.Critical)
                qtyTxt.SelectAll()
                Exit Sub
            End If
            If upc = "" Then
                MsgBox("请输入UPC！", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' On failure the code is selected so the next scan replaces it. On success the
            ' quantity returns to 1 and the box is cleared.
            If addProduct(upc, CInt(qty)) = False Then
                upcCodeTxt.SelectAll()
            Else
                qtyTxt.Text = 1
                upcCodeTxt.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the product whose sku or upc is keyValue to the package being put together (productList), or raises
    ''' its quantity when it is listed already. False, after showing why, when no product has that code.
    ''' </summary>
    Private Function addProduct(ByVal keyValue As String, ByVal qty As Integer) As Boolean
        Dim str_data As New Dictionary(Of String, String)
        str_data.Add("action", "getProductBySkuOrUpc")
        str_data.Add("warehouseId", "1000")
        ' The code goes under "val", so the same call serves both the sku box and the upc box.
        str_data.Add("val", keyValue)

        Dim req = New Request()
        Dim data As Dictionary(Of String, String) = req.RequestData(str_data)
        Dim web = New Web()
        Dim result As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)

        Dim uc = New Object()
        uc = CType(JsonConvert.DeserializeObject(result), JObject)
        If uc.Item("status") = True Then
            If uc.Item("data").item("getProductBySkuOrUpc").Item("status") = True Then
                Dim uv = New Object()
                uv = CType(JsonConvert.DeserializeObject(uc.Item("data").item("getProductBySkuOrUpc").Item("data").ToString), JObject)
                Dim sku As String = uv.item("sku").ToString
                ' Rows are matched by the sku the server returns, not the code typed. Scanning a
                ' product's upc with quantity 2 and then entering its sku with 3 leaves one row
                ' with qty 5.
                Dim existing() As DataRow = productList.Select("sku='" & sku.Replace("'", "''") & "'")
                If existing.Count > 0 Then
                    existing(0)("qty") += qty
                Else
                    Dim dr As DataRow = productList.NewRow()
                    dr("picture") = ConstStr.GetImgFromFileName(uv.item("imgPath").ToString)
                    dr("sku") = sku
                    dr("upc") = uv.item("upc").ToString
                    dr("qty") = qty
                    dr("cnName") = uv.item("cnName").ToString
                    dr("colorCn") = uv.item("colorCn").ToString
                    dr("size") = uv.item("size").ToString
                    dr("model") = uv.item("model").ToString
                    dr("weight") = uv.item("weight").ToString
                    ' The inventory column takes the server's quantity field.
                    dr("inventory") = uv.item("quantity").ToString
                    productList.Rows.Add(dr)
                End If
                ' TextBox1 shows the name of the product just added or increased.
                TextBox1.Text = uv.item("cnName").ToString
                Return True
            Else
                MsgBox(uc.Item("data").item("getProductBySkuOrUpc").Item("msg"), MsgBoxStyle.Critical)
                Return False
            End If
        Else
            ' Unlike the grid's sku handler, a top-level failure here shows the server's message.
            MsgBox(uc.Item("msg"), MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    Private Sub userIdTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles userIdTxt.KeyDown
        ' Enter in the user id box loads that user's saved address.
        If e.KeyCode = Keys.Enter Then
            getAddr()
        End If
    End Sub

    ''' <summary>
    ''' Fills the receiver with the address kept for the user id in userIdTxt (the one of that user's last
    ''' export order; "self" is the warehouse's own).
    ''' </summary>
    Private Sub getAddr()
        Dim userId = userIdTxt.Text.Trim
        If userId = "" Then
            MsgBox("请输入用户id！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim str_data As New Dictionary(Of String, String)
        str_data.Add("action", "getExportAddress")
        str_data.Add("userId", userId)

        Dim req = New Request()
        Dim data As Dictionary(Of String, String) = req.RequestData(str_data)
        Dim web = New Web()
        Dim result As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", data)

        Dim uc = New Object()
        uc = CType(JsonConvert.DeserializeObject(result), JObject)
        ' On either failure the message is shown and the receiver fields keep their values.
        If uc.Item("status") = True Then
            If uc.Item("data").item("getExportAddress").Item("status") = True Then
                Dim addr = New Object()
                addr = CType(JsonConvert.DeserializeObject(uc.Item("data").item("getExportAddress").Item("data").ToString), JObject)
                rNameTxt.Text = addr.item("name").ToString
                NickNameTxt.Text = addr.item("nickName").ToString
                rTelTxt.Text = addr.item("phone").ToString
                ' The province is set before the area code so its handler has reloaded the city
                ' list first.
                provinceLookUp.EditValue = addr.item("province").ToString
                cityLookUp.EditValue = addr.item("areaCode").ToString
                rAddrTxt.Text = addr.item("address").ToString
            Else
                MsgBox(uc.Item("data").item("getExportAddress").Item("msg"), MsgBoxStyle.Critical)
            End If
        Else
            MsgBox(uc.Item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub
End Class

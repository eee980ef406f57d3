' Queries the server for export orders matching the search fields and binds the returned table to
' the order grid. A single match opens the detail panel straight away, and double-clicking a grid
' row does the same for that row. Both paths call loadOrder with the row's "id". The Shown handler
' must run before any search, because it builds the two related tables behind the master-detail
' package grid and fills the batch lookup. The orderListDt field carries the last result between
' searches.
Option Compare Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class exportOrderList
    Inherits DevExpress.XtraEditors.XtraForm

#Region "单据查询"

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        searchOrder()

    End Sub

    Public Sub searchOrder()
        Dim orderId As String = orderIdTxt.Text.Trim()
        Dim user As String = usernameTxt.Text
        Dim sku As String = ConstStr.formatSku(skuTxt)
        Dim upc As String = upcTxt.Text.Trim()
        Dim trackNumber As String = trackNumTxt.Text.Trim()
        Dim phone As String = phoneTxt.Text.Trim
        Dim name As String = nameTxt.Text.Trim()
        Dim page As String = PageId.ToString()
        Dim itemTile As String = itemTitleTxt.Text.Trim()
        Dim batchId As String = batchIdLookUp.Text
        ' Shifts the combo index down by one, so item 0 sends -1, item 1 sends 0 and item 2 sends
        ' 1; with nothing selected it sends -2.
        Dim isReport As Integer = isReporctCb.SelectedIndex - 1
        Dim weighStatus As Integer
        If weightCheckBox.Checked Then
            weighStatus = 1
        Else
            weighStatus = 0
        End If
        ' CInt throws if the page-size box is empty or not numeric, and this happens before any
        ' request is made.
        pagesize = CInt(TxtPageSize.Text.Trim())
        Dim dicParameters As New Dictionary(Of String, String)()
        dicParameters.Add("action", "getExportOrderList")
        dicParameters.Add("orderId", orderId)
        dicParameters.Add("username", user)
        dicParameters.Add("name", name)
        dicParameters.Add("phone", phone)
        dicParameters.Add("orderStatus", CStr(1))
        dicParameters.Add("sku", sku)
        dicParameters.Add("upc", upc)
        dicParameters.Add("itemTile", itemTile)
        dicParameters.Add("trackNumber", trackNumber)
        dicParameters.Add("batchId", batchId)
        dicParameters.Add("weightStatus", CStr(weighStatus))
        dicParameters.Add("page", page)
        dicParameters.Add("isReport", CStr(isReport))
        dicParameters.Add("page_size", CStr(pagesize))
        Dim santas As New Request()
        Dim req As Dictionary(Of String, String) = santas.RequestData(dicParameters)

        Dim santasWeb As New Web()
        ' The parameters first pass through Request.RequestData, and its output is what gets
        ' posted to api.php.
        Dim responseStr As String = santasWeb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", req)

        Dim responseSanta = New Object
        responseSanta = CType(JsonConvert.DeserializeObject(responseStr), JObject)
        If responseSanta.Item("status") = True Then
            Dim responseSantaItem As New Object
            ' The payload under data.getExportOrderList has its own status flag, so it is parsed
            ' again as a separate JObject.
            responseSantaItem = CType(JsonConvert.DeserializeObject(responseSanta.item("data").item("getExportOrderList").ToString()), JObject)

            If responseSantaItem.item("status") = True Then
                orderListDt = JsonConvert.DeserializeObject(Of DataTable)(responseSantaItem.item("data").ToString())
            End If
        End If
        ' If either status check fails, orderListDt keeps its previous contents, and that older
        ' table is what gets counted and rebound.
        If orderListDt.Rows.Count = 1 Then
            orderDeatailPanel.Show()
            orderDeatailPanel.BringToFront()
            orderLoading.Show()
            loadOrder(orderListDt.Rows(0)("id").ToString())
            orderLoading.Hide()
        End If
        orderListGc.DataSource = orderListDt
    End Sub

    Private Sub exportOrderList_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        subOrderInfoDt.Columns.Add("id")
        subOrderInfoDt.Columns.Add("trackingNumber")
        subOrderInfoDt.Columns.Add("userName")
        subOrderInfoDt.Columns.Add("name")
        subOrderInfoDt.Columns.Add("phone")
        subOrderInfoDt.Columns.Add("areaCode")
        subOrderInfoDt.Columns.Add("address")
        subOrderInfoDt.Columns.Add("platformName")
        subOrderInfoDt.Columns.Add("orderSn")
        subOrderInfoDt.Columns.Add("nickName")
        subOrderInfoDt.Columns.Add("note")

        ' Only the picture column is typed, as Byte[]; the other columns default to String,
        ' including qty.
        OrderGoodsDt.Columns.Add("picture", System.Type.GetType("System.Byte[]"))
        OrderGoodsDt.Columns.Add("sku")
        OrderGoodsDt.Columns.Add("upc")
        OrderGoodsDt.Columns.Add("itemName")
        OrderGoodsDt.Columns.Add("color")
        OrderGoodsDt.Columns.Add("size")
        OrderGoodsDt.Columns.Add("model")
        OrderGoodsDt.Columns.Add("qty")
        OrderGoodsDt.Columns.Add("parentId")

        orderListGc.DataSource = orderListDt

        Dim orderInfoSet As New DataSet()
        orderInfoSet.Tables.Add(subOrderInfoDt)
        orderInfoSet.Tables.Add(OrderGoodsDt)

        ' With the default overload, this relation adds a foreign-key constraint, so every goods
        ' row's parentId must match an existing package id. It also makes the package grid show
        ' each package's goods as detail rows.
        orderInfoSet.Relations.Add("包裹内商品", orderInfoSet.Tables(0).Columns("id"), orderInfoSet.Tables(1).Columns("parentId"))
        subOrderGc.DataSource = orderInfoSet.Tables(0)

        ' The width is fixed once, at show time, to 70% of the form width, so a 1000-pixel form
        ' gives a 700-pixel panel.
        orderDeatailPanel.Width = CInt(Width * 0.7)
        orderDeatailPanel.Hide()
        Dim req As New callaliaRequest()
        req.getExportBatchInfo(batchIdLookUp, 0, 0, 0, 50)

    End Sub

    Private Sub orderListGc_DoubleClick(sender As Object, e As EventArgs) Handles orderListGc.DoubleClick
        Dim orderId As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "id").ToString()
        orderDeatailPanel.Show()
        orderDeatailPanel.BringToFront()
        orderLoading.Show()
        ' Pumps pending messages so the loading indicator can paint before loadOrder blocks the UI
        ' thread.
        Application.DoEvents()
        loadOrder(orderId)
        orderLoading.Hide()
    End Sub

    ''' <summary>
    ''' Blanks the receiver, platform and operator fields in the detail panel.
    ''' </summary>
    Private Sub clearBasicOrderInfo()
        userIdTxt.Text = ""
        rNameTxt.Text = ""
        NickNameTxt.Text = ""
        rTelTxt.Text = ""
        provinceTxt.Text = ""
        cityTxt.Text = ""
        rAddrTxt.Text = ""
        rNoteTxt.Text = ""
        platformNameTxt.Text = ""
        orderSnTxt.Text = ""
        creationTimeTxt.Text = ""
        operatorTxt.Text = ""
    End Sub


#End Region
End Class

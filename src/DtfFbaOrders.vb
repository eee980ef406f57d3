' A Windows form that searches, adds, blocks downloads for and deletes order records by posting
' named actions to one server endpoint. Each handler fills a string dictionary with an "action"
' entry and its fields. It passes the dictionary through Request.RequestData, sends the result
' with Web.sendPost to ServerUrl plus "CallaLia/api.php", and parses the reply as a JObject. A
' reply is checked twice: first the top-level "status", then data.<action>.status, whose "msg"
' goes into a message box. Search results go into itemDt, the grid's data source, and the
' context-menu actions read orderSn from that grid's selection.
Option Compare Text
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class dtfFbaOrders
    ''' <summary>
    ''' Holds the rows from the last search. A successful search replaces it with a new table, and a
    ''' failed one empties it.
    ''' </summary>
    Dim itemDt As New DataTable
    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        Dim orderSn As String = orderSnTxt.Text.Trim
        Dim sku As String = skuTxt.Text.Trim
        ' Index 0 of the store list means no store filter, so storeId is sent only for index 1 or
        ' higher. Index 2, for example, is sent as "2".
        Dim storeId As Integer = storeCb.SelectedIndex
        Dim para As New Dictionary(Of String, String)
        para.Add("action", "loadDtfAmzOrderList")
        para.Add("orderSn", orderSn)
        para.Add("sku", sku)
        If (storeId > 0) Then
            para.Add("storeId", storeId)
        End If
        Dim request As New Request
        Dim paraStr As Dictionary(Of String, String) = request.RequestData(para)
        Dim web As New Web
        Dim api As String = My.Settings.ServerUrl & "CallaLia/api.php"
        Dim result As String = web.sendPost(api, paraStr)
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(result), JObject)
        ' If the top-level status is not True, nothing is shown and the grid keeps its earlier
        ' rows. The other handlers behave the same way.
        If json.Item("status") = True Then
            If json.Item("data").item("loadDtfAmzOrderList").Item("status") = True Then
                ' The inner data array is written back to text and converted into a new DataTable.
                ' The grid is then rebound to that new table instead of refilling the old one.
                itemDt = JsonConvert.DeserializeObject(Of DataTable)(json.Item("data").item("loadDtfAmzOrderList").Item("data").ToString)
                GridControl1.DataSource = itemDt
            Else
                ' Emptying the bound table clears the grid, so stale results are not left showing
                ' beside the error message.
                itemDt.Rows.Clear()
                MsgBox(json.Item("data").item("loadDtfAmzOrderList").Item("msg").ToString, vbCritical)
            End If
        End If
    End Sub
    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        Dim storeId As String
        ' Unlike the search list, this index is shifted up by one, so the first entry is sent as
        ' "1". With nothing selected, SelectedIndex is -1, which gives 0 and is rejected below.
        Dim storeIdNum As Integer = nStoreIdCb.SelectedIndex + 1
        storeId = storeIdNum.ToString
        If storeIdNum = 0 Then
            MsgBox("请选择销售的店铺！", vbCritical)
            Exit Sub
        End If

        Dim orderSn As String = nOrderSnTxt.Text.Trim
        Dim sku As String = nSkuTxt.Text.Trim
        Dim para As New Dictionary(Of String, String)
        para.Add("action", "addDtfAmzOrder")
        para.Add("storeId", storeId)
        para.Add("orderSn", orderSn)
        para.Add("sku", sku)
        Dim request As New Request
        Dim paraStr As Dictionary(Of String, String) = request.RequestData(para)
        Dim web As New Web
        Dim api As String = My.Settings.ServerUrl & "CallaLia/api.php"
        Dim result As String = web.sendPost(api, paraStr)
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(result), JObject)
        ' The grid is not reloaded after an add, so a new order appears only after the next
        ' search.
        If json.Item("status") = True Then
            If (json.Item("data").item("addDtfAmzOrder").Item("status") = True) Then
                MsgBox(json.Item("data").item("addDtfAmzOrder").Item("msg").ToString, vbInformation)
            Else
                MsgBox(json.Item("data").item("addDtfAmzOrder").Item("msg").ToString, vbCritical)
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Shows the panel whose inputs (store, order number and SKU) are read by saveBtn_Click.
        newFbaOrderPnl.Show()
    End Sub

    Private Sub ProhibitDownloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProhibitDownloadToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count > 0 Then
            ' Only the first selected row is used, even when several rows are selected. Its
            ' orderSn is the only field sent with the action.
            Dim orderSn As String = GridView1.GetRowCellValue(GridView1.GetSelectedRows(0), "orderSn").ToString
            Dim sku As String = nSkuTxt.Text.Trim
            Dim para As New Dictionary(Of String, String)
            para.Add("action", "DtfFbaProhibitDownload")
            para.Add("orderSn", orderSn)
            Dim request As New Request
            Dim paraStr As Dictionary(Of String, String) = request.RequestData(para)
            Dim web As New Web
            Dim api As String = My.Settings.ServerUrl & "CallaLia/api.php"
            Dim result As String = web.sendPost(api, paraStr)
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(result), JObject)
            If json.Item("status") = True Then
                If (json.Item("data").item("DtfFbaProhibitDownload").Item("status") = True) Then
                    MsgBox(json.Item("data").item("DtfFbaProhibitDownload").Item("msg").ToString, vbInformation)
                Else
                    MsgBox(json.Item("data").item("DtfFbaProhibitDownload").Item("msg").ToString, vbCritical)
                End If
            End If
        Else
            MsgBox("Please select a row 请选择一行！", vbCritical)
        End If
    End Sub

    Private Sub DeleteOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteOrderToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count > 0 Then
            ' As with blocking downloads, only orderSn of the first selected row is sent. The grid
            ' is not refreshed, so the deleted row stays visible until the next search.
            Dim orderSn As String = GridView1.GetRowCellValue(GridView1.GetSelectedRows(0), "orderSn").ToString
            Dim sku As String = nSkuTxt.Text.Trim
            Dim para As New Dictionary(Of String, String)
            para.Add("action", "DtfFbaDeleteOrder")
            para.Add("orderSn", orderSn)
            Dim request As New Request
            Dim paraStr As Dictionary(Of String, String) = request.RequestData(para)
            Dim web As New Web
            Dim api As String = My.Settings.ServerUrl & "CallaLia/api.php"
            Dim result As String = web.sendPost(api, paraStr)
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(result), JObject)
            If json.Item("status") = True Then
                If (json.Item("data").item("DtfFbaDeleteOrder").Item("status") = True) Then
                    MsgBox(json.Item("data").item("DtfFbaDeleteOrder").Item("msg").ToString, vbInformation)
                Else
                    MsgBox(json.Item("data").item("DtfFbaDeleteOrder").Item("msg").ToString, vbCritical)
                End If
            End If
        Else
            MsgBox("Please select a row 请选择一行！", vbCritical)
        End If
    End Sub
End Class

' Fetches the order list of a given store and shows it in a grid, titled with the store's name and
' id. A double-click opens the focused row's orderId in a new amazonOrderDownload screen, a
' borderless child of ConstStr.parentMdi.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The orders of one Amazon store (store 11 or 12), shown in the order screen's Amazon dock panel. A
''' double-click opens the Amazon order in amazonOrderDownload.
''' </summary>
Public Class amazonPnl
    Private amazonOrdersDt As DataTable

    Public Sub loadAmazonPaenlData(ByVal storeId As String)
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(New Dictionary(Of String, String) From {{"action", "getAmazonPanelData"}, {"storeId", storeId}}, "getAmazonPanelData")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        ' E.g. storeName "Shop" with store id 11 shows "Shop (11)".
        storeLb.Text = jo("data")("storeName").ToString & " (" & storeId & ")"
        amazonOrdersDt = JsonConvert.DeserializeObject(Of DataTable)(jo("data")("orders").ToString)
        amazonOrderGc.DataSource = amazonOrdersDt
    End Sub

    Private Sub amazonOrderGv_DoubleClick(sender As Object, e As EventArgs) Handles amazonOrderGv.DoubleClick
        If amazonOrderGv.FocusedRowHandle < 0 Then Return
        ' Reached only for a data row, because the check above returns on a negative handle.
        Dim sn As String = amazonOrderGv.GetRowCellValue(amazonOrderGv.FocusedRowHandle, "orderId").ToString
        Dim amazonOrder = New amazonOrderDownload()
        amazonOrder.Owner = ConstStr.parentMdi
        amazonOrder.MdiParent = ConstStr.parentMdi
        amazonOrder.FormBorderStyle = FormBorderStyle.None
        ' The screen is shown before the load, so it stays open, empty, when the lookup fails.
        amazonOrder.Show()
        amazonOrder.LoadAmazonOrderInfoBySn(sn)
    End Sub
End Class

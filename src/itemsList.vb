' Fetches the items of the feed whose id is typed in feedIdTxt and binds them to itemsGc; the
' search button and Enter in the id box both run search. A transport failure or a false server
' status is shown in a message and leaves the previous list on screen. On success the window title
' shows the feed id and how many items came back.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The items of one Walmart feed (feedIdTxt): each item's sku, Walmart item id, status and message.
''' </summary>
Public Class itemsList
    Private itemsDt As DataTable

    Public Sub search()
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(New Dictionary(Of String, String) From {{"action", "getWalmartFeedItems"}, {"feedId", feedIdTxt.Text.Trim}}, "getWalmartFeedItems")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        ' The grid's columns come from the JSON rows, so it shows whatever fields the server
        ' returns for each item.
        itemsDt = JsonConvert.DeserializeObject(Of DataTable)(jo("data").ToString)
        itemsGc.DataSource = itemsDt
        Me.Text = "feed " & feedIdTxt.Text.Trim & ": " & itemsDt.Rows.Count & " items"
    End Sub

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        search()
    End Sub

    Private Sub feedIdTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles feedIdTxt.KeyDown
        If e.KeyCode = Keys.Enter Then search()
    End Sub
End Class

' A form that lists feed log rows fetched from a server and acts on the selected row. Each server
' call puts an "action" key and its arguments in a dictionary, passes it through
' Request.RequestData and posts it to api.php. The reply is read at the top-level "status" and
' then at data.<action>.status. The search handler fills the shared logDt table, and the update
' and download handlers call it again to refresh the grid. Text comparison mode makes the
' "itemsFailed" field-name check below case-insensitive.
Option Compare Text

Imports Newtonsoft.Json

Public Class itemLog
    ''' <summary>
    ''' Bound to logGc only after a successful search, and replaced by a new table each time.
    ''' </summary>
    Dim logDt As New DataTable
    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        ' Clears the currently bound table first, so the grid shows nothing if the request or
        ' either status check fails.
        logDt.Rows.Clear()
        Dim feed As String = feedTxt.Text.Trim
        Dim post As New Dictionary(Of String, String)
        post.Add("action", "getWalmartFeedLogs")
        post.Add("feed", feed)
        Dim request As New Request
        Dim xpost As Dictionary(Of String, String) = request.RequestData(post)
        Dim web As New Web
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", xpost)
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(response), Newtonsoft.Json.Linq.JObject)
        If json("status") = True Then
            ' The outer status covers the whole call, and this inner one covers the named action
            ' alone.
            If json("data").item("getWalmartFeedLogs")("status") = True Then
                logDt = JsonConvert.DeserializeObject(Of DataTable)(json("data").item("getWalmartFeedLogs")("data").ToString)
                logGc.DataSource = logDt
            End If
        End If
    End Sub

    Private Sub AddInventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddInventoryToolStripMenuItem.Click
        ' Only the first selected row is used, even when several are selected.
        If GridView1.GetSelectedRows.Count > 0 Then
            Dim itemid As String = GridView1.GetRowCellValue(GridView1.GetSelectedRows()(0), "id").ToString
            Dim itemDetail As New itemsList
            itemDetail.Owner = Me.Owner
            itemDetail.MdiParent = Me.MdiParent
            itemDetail.FormBorderStyle = FormBorderStyle.None '去掉标题栏
            itemDetail.Show()
            ' The log row's id becomes the feed filter of the items form before its search runs.
            itemDetail.feedIdTxt.Text = itemid
            itemDetail.search()
        End If
    End Sub

    Private Sub UpdateFeedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateFeedToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count > 0 Then
            Dim feedID As String = GridView1.GetRowCellValue(GridView1.GetSelectedRows()(0), "id").ToString
            Dim post As New Dictionary(Of String, String)
            post.Add("action", "updateWalmartFeed")
            post.Add("feedId", feedID)
            Dim request As New Request
            Dim xpost As Dictionary(Of String, String) = request.RequestData(post)
            Dim web As New Web
            Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", xpost)
            Dim json As New Object
            json = CType(JsonConvert.DeserializeObject(response), Newtonsoft.Json.Linq.JObject)
            If json("status") = True Then
                If json("data").item("updateWalmartFeed")("status") = True Then
                    ' Reuses the search handler, so the refresh applies whatever is in the feed
                    ' text box at that moment.
                    searchBtn_Click(Nothing, Nothing)
                Else
                    MsgBox(json("data").item("updateWalmartFeed")("msg").ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                End If
            End If
        End If
    End Sub


    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "itemsFailed" Then
            ' AndAlso skips the comparison for non-numeric or empty cells. For example, a value of
            ' 3 turns the cell dark red, and 0 leaves it unchanged.
            If IsNumeric(e.CellValue) AndAlso e.CellValue > 0 Then
                e.Appearance.BackColor = Color.DarkRed
            End If
        End If
    End Sub

    Private Sub DownloadErrorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadErrorsToolStripMenuItem.Click
        ' Reads the first selected row, as the other menu handlers do.
        Dim feedID As String = GridView1.GetRowCellValue(GridView1.GetSelectedRows()(0), "id").ToString
        Dim post As New Dictionary(Of String, String)
        post.Add("action", "downloadWalmartFeedErrors")
        post.Add("feedId", feedID)
        Dim request As New Request
        Dim xpost As Dictionary(Of String, String) = request.RequestData(post)
        Dim web As New Web
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", xpost)
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(response), Newtonsoft.Json.Linq.JObject)
        If json("status") = True Then
            If json("data").item("downloadWalmartFeedErrors")("status") = True Then
                ' On success only the log list is reloaded, and the reply's data is not otherwise
                ' used.
                searchBtn_Click(Nothing, Nothing)
            Else
                MsgBox(json("data").item("downloadWalmartFeedErrors")("msg").ToString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            End If
        End If
    End Sub
End Class

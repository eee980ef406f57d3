' Runs a form for searching customs-record products and linking internal SKUs to a selected
' record. Search and relate each post an action name plus form fields to the server's api.php and
' read a reply whose outer status wraps a per-action block keyed by that action name. Search
' results replace the shared itemRecords table, which feeds GridControl1 and is also read by a
' background thread that fills each row's picture. A grid context-menu item copies the selected
' record into the relation panel, whose relate button posts the SKUs and can re-run the search. A
' separate product lookup fills GridControl2 from its own local table.
Option Compare Text

Imports Newtonsoft.Json

Public Class customRecordProducts
    ''' <summary>
    ''' Shared between search, the image-loading thread and the grid; each successful search swaps
    ''' in a new table.
    ''' </summary>
    Dim itemRecords As New DataTable
    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        Call search()
    End Sub

    Private Sub search()
        ' Empties the table currently bound to the grid, so a failed request leaves an empty grid
        ' rather than stale rows.
        itemRecords.Rows.Clear()

        Dim recordId = Me.recordIdTxt.Text.Trim
        Dim recordName = Me.recordItemNameTxt.Text.Trim
        Dim recordSku = Me.skuTxt.Text.Trim
        Dim recordUpc = Me.upcTxt.Text.Trim
        Dim isBind As String = ""
        Dim itemTitle = Me.itemTitleTxt.Text.Trim
        ' Option Compare Text makes this match "No" in any case; isBind is "1" only then, and
        ' otherwise an empty string is sent.
        If (Me.relationStatusCb.Text = "No") Then
            isBind = "1"
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getCustomRecordProducts")
        data.Add("recordName", recordName)
        data.Add("sku", recordSku)
        data.Add("upc", recordUpc)
        data.Add("itemTitle", itemTitle)
        data.Add("recordId", recordId)
        data.Add("isBind", isBind)

        Dim request As New Request
        Dim re As Dictionary(Of String, String) = request.RequestData(data)
        Dim web As New Web
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", re)

        Dim res As New Object
        res = CType(JsonConvert.DeserializeObject(response), Newtonsoft.Json.Linq.JObject)
        ' An outer status that is not true makes search do nothing, with no message shown.
        If res.Item("status") = True Then
            If res.Item("data").item("getCustomRecordProducts").item("status") = True Then
                itemRecords = JsonConvert.DeserializeObject(Of DataTable)(res.Item("data").item("getCustomRecordProducts").item("data").ToString())
                ' Byte-array column that loadlocalimg fills from each row's imgPath value after
                ' the grid is already bound.
                itemRecords.Columns.Add("picture", Type.GetType("System.Byte[]"))
                ' The thread reads the itemRecords field when it runs, not a copy taken here.
                Dim loadims As New Threading.ThreadStart(AddressOf loadlocalimg)
                Dim xyT As New Threading.Thread(loadims)
                xyT.Start()
                GridControl1.DataSource = itemRecords
            Else
                MsgBox(res.Item("data").item("getCustomRecordProducts").item("msg").ToString(), vbCritical)
            End If
        End If
    End Sub

    Private Sub loadlocalimg()
        ConstStr.loadImgToDataTable(itemRecords, "imgPath", "picture", Me)

    End Sub

    Private Sub relateBtn_Click(sender As Object, e As EventArgs) Handles relateBtn.Click
        ' Turns one-SKU-per-line input into a comma list, e.g. "A1" CRLF "B2" becomes "A1,B2";
        ' lines are not trimmed.
        Dim innerSkus As String = Me.innerSkuTxt.Text.Replace(vbCrLf, ",")

        Dim claVariableCustomRecordId As String = Me.customRecordIdTxt.Text.Trim

        ' Only fully empty input is rejected; a lone line break becomes "," and passes.
        If (innerSkus = "") Then
            MsgBox("请输入正确的sku！", vbCritical)
            Return
        End If

        If (claVariableCustomRecordId = "") Then
            MsgBox("请输入正确的海关备案id！", vbCritical)
            Return
        End If


        Dim action As String = "addCustomRelation"

        Dim data As New Dictionary(Of String, String)
        data.Add("action", action)
        data.Add("innerSku", innerSkus)
        data.Add("customRecordId", claVariableCustomRecordId)

        Dim request As New Request
        Dim re As Dictionary(Of String, String) = request.RequestData(data)
        Dim web As New Web
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", re)

        Dim res As New Object
        res = CType(JsonConvert.DeserializeObject(response), Newtonsoft.Json.Linq.JObject)
        ' On success the panel closes and, if autoFresh is ticked, search runs again so newly
        ' bound records show.
        If res.Item("status") = True Then
            If res.Item("data").item(action).item("status") = True Then
                MsgBox(res.Item("data").item(action).item("msg").ToString(), vbInformation)
                Me.relationPanel.Hide()
                If autoFresh.Checked Then
                    search()
                End If

            Else
                MsgBox(res.Item("data").item(action).item("msg").ToString(), vbCritical)
            End If
        Else
            MsgBox("系统错误", vbCritical)
        End If

    End Sub


    Private Sub 关联skuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 关联skuToolStripMenuItem.Click
        ' Only the first selected row is used even when several are selected.
        If Me.GridView1.GetSelectedRows.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row 请选择一行", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim index As Integer = Me.GridView1.GetSelectedRows()(0)

        ' Fills the read-only record details that relateBtn_Click later sends as customRecordId.
        Dim intro = Me.GridView1.GetRowCellValue(index, "id").ToString()
        customRecordIdTxt.Text = intro
        customRecordName.Text = Me.GridView1.GetRowCellValue(index, "itemName").ToString()
        customRecordSku.Text = Me.GridView1.GetRowCellValue(index, "itemSku").ToString()
        customRecordBcPrice.Text = Me.GridView1.GetRowCellValue(index, "bcPrice").ToString()
        customRecordCCprice.Text = Me.GridView1.GetRowCellValue(index, "ccPrice").ToString()
        customRecordModel.Text = Me.GridView1.GetRowCellValue(index, "sizeModel").ToString()
        customRecordShortName.Text = Me.GridView1.GetRowCellValue(index, "shortName").ToString()
        ' Clears the SKU inputs so a previous record's entries are not linked to this one.
        clearRalationPanel()
        relationPanel.Show()

    End Sub


    Private Sub clearRalationPanel()
        innerSkuTxt.Text = ""
        skuItemTitleTxt.Text = ""
        skuSizeTxt.Text = ""
        skuColorTxt.Text = ""
        skuModelTxt.Text = ""
    End Sub

    Private Sub seachSkuBtn_Click(sender As Object, e As EventArgs) Handles seachSkuBtn.Click
        Dim upc As String = itemUpcTxt.Text
        Dim sku As String = itemSkuTxt.Text
        Dim title As String = itemTitleTxtt.Text
        Dim product_Id As String = itemProductId.Text

        Dim data As New Dictionary(Of String, String)
        data.Add("action", "GetProductInfo")
        ' Sends the form's own Name along with the lookup filters.
        data.Add("name", MyBase.Name)
        data.Add("product_Id", product_Id)
        data.Add("sku", sku)
        data.Add("upc", upc)

        Dim callaliaRequest As New callaliaRequest
        Dim res As Object = callaliaRequest.GetProductInfo(data)
        ' Local table shadowing the itemRecords field, so this lookup never disturbs the search
        ' grid or the image thread.
        Dim itemRecords As New DataTable

        itemRecords = JsonConvert.DeserializeObject(Of DataTable)(res.Item("data").ToString())

        GridControl2.DataSource = itemRecords
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub customRecordProducts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

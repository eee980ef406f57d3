' Event handlers for a purchase-order form: receiving stock against a PO, PO notes, creating and
' refreshing POs, vendor rating, label printing and deletion. Each server call follows one
' pattern: fill a Dictionary with an "action" key and its parameters, send it through
' callaliaRequest.sendRequest, parse response.data as a JObject, then branch on its "status" and
' show its "msg". Rows are hidden by setting their "vsb" column to 1, and the CustomRowFilter
' handlers read that column to drop those rows from the grid. Option Compare Text makes string
' comparisons here case-insensitive, including the button-caption checks in HideFinishedBtn_Click.
Option Compare Text
Imports myDll
Imports Newtonsoft.Json.Linq
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Reflection

Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends this arrival for the PO in entryPoIdTxt under the batch in InventoryBatchIdTxt. It
    ''' builds an id/receivedQty table from entryDt. On success it can print labels and writes the
    ''' server's per-row results back into entryDt.
    ''' </summary>
    Private Sub importBtn_Click(sender As Object, e As EventArgs) Handles importBtn.Click
        Dim poId As String = entryPoIdTxt.Text.Trim()
        Dim inventoryBatchId As String = InventoryBatchIdTxt.Text.Trim
        ' The checks run in order: batch id, then label printer (only when printing is on), then
        ' PO id. The first one that fails returns before any row is read or any request is sent.
        If inventoryBatchId = "" Then
            MsgBox("Inventory Entry Batch Id is required!",MsgBoxStyle.Critical)
            Return
        End If
        If PrintLabelSwith.IsOn Then
            If My.Settings.LabelPrinterName = "" Then
                MsgBox("Please set label printer first", MsgBoxStyle.Critical)
                Return
            End If
        End If
        If poId = "" Then
            MsgBox("missing po ID", MsgBoxStyle.Critical)
            Return
        End If
        Dim requestDt = New DataTable
        requestDt.Columns.Add("id")
        requestDt.Columns.Add("receivedQty")

        ' A row is uploaded only when entryQty and id are not null, quantity is not an empty
        ' string, and both quantity and entryQty are nonzero. The column values are compared with
        ' late binding.
        For Each row As DataRow In entryDt.Rows
            If Not IsDBNull(row("entryQty")) And Not IsDBNull(row("id")) Then
                If row("quantity") <> "" Then
                    If row("quantity") <> 0 And row("entryQty") <> 0 Then
                        If Not IsDBNull(row("quantity")) Then
                            ' Example: quantity 10, receivedQty 4, entryQty 8 gives 8 > 6, so the
                            ' user is asked to confirm. Answering No ends the whole import, and
                            ' nothing is sent, not even the rows already collected.
                            If row("entryQty") > row("quantity") - row("receivedQty") Then
                                If (MsgBox("SKU:" & row("relatedSku") & " arrival quantity (" & row("entryQty") & ")is greater than order quantity minus arrival quantity (" & row("quantity") - row("receivedQty") & "), Please confirm you still want to process!", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                                    Return
                                End If
                            End If
                        End If
                        ' Each request row carries the row id and only this arrival's entryQty,
                        ' under the name receivedQty. It does not carry a running total.
                        Dim r As DataRow = requestDt.NewRow
                        r("id") = row("id")
                        r("receivedQty") = row("entryqty")
                        requestDt.Rows.Add(r)
                    End If
                End If
            End If
        Next
        ' When every row was filtered out, no request is made.
        If requestDt.Rows.Count = 0 Then
            MsgBox("No data need to upload", MsgBoxStyle.Critical)
            Return
        End If


        ' Json.NET writes the DataTable as an array of row objects, for example
        ' [{"id":"5","receivedQty":"3"}].
        Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(requestDt, Newtonsoft.Json.Formatting.Indented)

        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "poArrivalProcess")
        paraDt.Add("poId", poId)
        paraDt.Add("batchId", inventoryBatchId)
        paraDt.Add("requetJson", json)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "poArrivalProcess")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        ' The status token is compared with True through late binding. Any other result shows the
        ' server's msg.
        If rsObj.item("status") = True Then
            Dim resultDt = New DataTable

            resultDt = JsonConvert.DeserializeObject(Of DataTable)(rsObj.Item("data").ToString)
            ' Labels are printed for every row in entryDt, not only the uploaded ones. The copy
            ' count comes from Val(labelQty), which gives 0 for non-numeric text. This runs before
            ' labelQty is reset below, so the entered counts are still in place.
            If PrintLabelSwith.IsOn Then
                For Each row As DataRow In entryDt.Rows
                    ConstStr.print_product_label("", row.Item("sku"), row.Item("size"), row.Item("title"), row.Item("id"), row.Item("color"), inventoryBatchId & "-" & poId, Val(row("labelQty")))
                Next
            End If
            ''let's update Datatable to reflect the change:
            For Each rows As DataRow In resultDt.Rows
                Dim id As String = rows("id")
                ' The filter expression joins the id with no quotes, so it only works for ids that
                ' form a valid expression, such as numbers. Only the first match is updated.
                Dim matches() As DataRow = entryDt.Select("id =" & id)
                If matches.Count > 0 Then
                    matches(0)("status") = rows("msg")
                    matches(0)("isFinish") = rows("isFinish")
                    matches(0)("receivedQty") = rows("receivedQty")
                    ' Setting entryQty to 0 means the filter above skips this row if the button is
                    ' clicked again. Because of this, the same arrival is not sent twice.
                    matches(0)("entryQty") = 0
                    matches(0)("labelQty") = 0

                End If
            Next
            ' Reloads the inventory with the batch text as typed, without the trim used for
            ' validation.
            loadInventory(InventoryBatchIdTxt.Text)
        Else
            MsgBox(rsObj.item("msg").ToString, MsgBoxStyle.Critical)

        End If

    End Sub

    ''' <summary>
    ''' Saves a note against the PO id that addOrderNoteBtn copied into PoIdNoteTxt. The panel is
    ''' hidden only when the server reports success.
    ''' </summary>
    Private Sub smtNote_Click(sender As Object, e As EventArgs) Handles smtNote.Click
        Dim poid As String = PoIdNoteTxt.Text.Trim
        Dim note As String = orderNoteTxt.Text.Trim

        If poid = "" Then
            MsgBox("Can not find poid" & vbCr & "找不到采购订单编号", MsgBoxStyle.Critical)
            Return
        End If
        If note = "" Then
            MsgBox("Please type in order note" & vbCr & "请输入备注内容", MsgBoxStyle.Critical)
            orderNoteTxt.Focus()
            Return
        End If
        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "addPoOrderNote")
        paraDt.Add("poId", poid)
        paraDt.Add("note", note)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "addPoOrderNote")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rsObj.item("status") = True Then
            MsgBox("success!", MsgBoxStyle.Information)
            orderNotePanel.Hide()
            Return
        Else
            MsgBox(rsObj.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Fills the note panel with the PO currently shown, so smtNote_Click posts the note to that
    ''' PO.
    ''' </summary>
    Private Sub addOrderNoteBtn_Click(sender As Object, e As EventArgs) Handles addOrderNoteBtn.Click
        PoIdNoteTxt.Text = poIdText.Text
        orderNotePanel.Show()
    End Sub

    ''' <summary>
    ''' Hides rows whose vsb value is 1. Setting e.Handled makes the grid use e.Visible as the row's
    ''' visibility.
    ''' </summary>
    Private Sub GridView2_CustomRowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs)
        Dim view As New DevExpress.XtraGrid.Views.Grid.GridView()

        view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The cell text is converted to Integer implicitly.
        Dim vsb As Integer = view.GetListSourceRowCellValue(e.ListSourceRow, "vsb").ToString()
        If (vsb = 1) Then
            e.Visible = False
        Else
            e.Visible = True
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Marks rows of orderGoodsDt whose ordered and received quantities are equal, so only
    ''' unmatched rows stay visible. This handler never clears the mark.
    ''' </summary>
    Private Sub ShowUnmatch显示不匹配项ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowUnmatch显示不匹配项ToolStripMenuItem.Click
        For Each row As Object In orderGoodsDt.Rows
            Dim orderQty As Integer = row("quantity")
            Dim availableQty As Integer = row("receivedQty")
            If orderQty = availableQty Then
                row("vsb") = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Passes GridView2 and its "picture" column to the shared picture viewer.
    ''' </summary>
    Private Sub RepositoryItemPictureEdit1_Click(sender As Object, e As EventArgs)
        Call ConstStr.clickShowPicture(GridView2, "picture")
    End Sub

    ''' <summary>
    ''' Sends key presses to the shared cell-copy helper.
    ''' </summary>
    Private Sub GridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call ConstStr.copyCell(sender, e)
    End Sub

    ''' <summary>
    ''' Creates a PO from the order number in poNumberTxt. On success it loads the new PO through
    ''' getPo using the returned poId.
    ''' </summary>
    Private Sub addAliPoBtn_Click(sender As Object, e As EventArgs) Handles addAliPoBtn.Click
        Dim aliPoId As String = poNumberTxt.Text.Trim()
        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "createPoByAli")
        paraDt.Add("aliOrderId", aliPoId)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "createPoByAli")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        ' When deserialization yields Nothing, the raw response text is shown as the error.
        If rsObj Is Nothing Then
            MsgBox(response.data, MsgBoxStyle.Critical)
        Else
            If rsObj.item("status") = True Then
                Dim poId As String = rsObj.item("poId").ToString
                getPo("getPoDetailByPoId", "poId", poId)
                MsgBox(rsObj.item("msg"), MsgBoxStyle.Information)
                orderNotePanel.Hide()
            Else : MsgBox(rsObj.item("msg"), MsgBoxStyle.Critical)
            End If
            Return
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to rebuild the PO's relations, then reloads the PO so the grid shows the
    ''' result.
    ''' </summary>
    Private Sub RefrshRelation刷新对应关系ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefrshRelation刷新对应关系ToolStripMenuItem.Click
        Dim poId As String = poIdText.Text.Trim()
        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "refreshPoRelation")
        paraDt.Add("poId", poId)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "refreshPoRelation")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rsObj.item("status") = True Then
            getPo("getPoDetailByPoId", "poId", poId)
        Else
            MsgBox(rsObj.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Prints one label per checked row of invDt. The copy count is Val(quantity), and the batch
    ''' text is "batchId-logId".
    ''' </summary>
    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        For Each row As DataRow In invDt.Rows
            If row("idchecked") = True Then
                ' The printer check runs inside the loop. With no printer set, the message appears
                ' once for each checked row, and nothing prints.
                If My.Settings.LabelPrinterName = "" Then
                    MsgBox("Please set up label printer first", MsgBoxStyle.Critical)
                Else
                    ConstStr.print_product_label(row("upc"), row("sku"), row("size"), row("ProductEnName"), row("itemId"), row("colorEN"), row("batchId") & "-" & row("logId"), Val(row("quantity")))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the inventory grid for the current batch without sending anything.
    ''' </summary>
    Private Sub refreshInvBtn_Click(sender As Object, e As EventArgs) Handles refreshInvBtn.Click
        loadInventory(InventoryBatchIdTxt.Text)
    End Sub

    Private Sub inventoryEntryGc_TextChanged(sender As Object, e As EventArgs) Handles inventoryEntryGc.TextChanged


    End Sub

    ''' <summary>
    ''' Applies the checkbox state to every row's idchecked flag, which PrintBtn_Click reads.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            For Each row As DataRow In invDt.Rows
                row("idchecked") = True
            Next

        Else
            For Each row As DataRow In invDt.Rows
                row("idchecked") = False
            Next

        End If
    End Sub

    ''' <summary>
    ''' Acts on the first selected row of GridView2, using its id as the split item id.
    ''' </summary>
    Private Sub DeleteItem删除产品ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteItem删除产品ToolStripMenuItem.Click
        Dim splitItemId As String = (GridView2.GetRowCellValue(GridView2.GetSelectedRows()(0), "id")).ToString
        If splitItemId = "" Then
            MsgBox("Split itemId can not be empty!", MsgBoxStyle.Critical)

            Return
        End If
        If MsgBox("Please confirm you want to delete Item :" & (GridView2.GetRowCellValue(GridView2.GetSelectedRows()(0), "itemName")).ToString, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return

        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "deletePoItem")
        paraDt.Add("splitItemId", splitItemId)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "deletePoItem")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        ' The server's msg is shown whatever the status. The grid is not reloaded here.
        MsgBox(rsObj.item("msg").ToString, MsgBoxStyle.OkOnly)

    End Sub

    ''' <summary>
    ''' Builds a box sticker from the focused GridView5 row, adds the typed note and copy count, and
    ''' prints it.
    ''' </summary>
    Private Sub boxLabelPrtBtn_Click(sender As Object, e As EventArgs) Handles boxLabelPrtBtn.Click
        Dim boxNote As String = extraNoteTxt.Text.Trim()
        ' The copy text is converted to Integer implicitly.
        Dim printCopies As Integer = boxLabelQtyTxt.Text.Trim
        Dim boxLbl As New sticker
        ''we need to get below data and new an sticker class once user click label generate button
        boxLbl.setBoxItemName(GridView5.GetFocusedRowCellValue("ProductEnName").ToString)
        boxLbl.setBoxColor(GridView5.GetFocusedRowCellValue("colorEN").ToString)
        boxLbl.setBoxSize(GridView5.GetFocusedRowCellValue("size").ToString)
        boxLbl.setLocation(GridView5.GetFocusedRowCellValue("locationId").ToString)
        boxLbl.setBoxNote(boxNote)
        boxLbl.setItemPic(ConstStr.ByteToImage(GridView5.GetFocusedRowCellValue("img")))
        boxLbl.setBoxSku(GridView5.GetFocusedRowCellValue("sku").ToString)
        boxLbl.setPrintCopies(printCopies)

        ' On success the note is cleared and the copy count is reset to 1, ready for the next box.
        If boxLbl.printBoxSticker() = True Then
            extraNoteTxt.Text = ""
            boxLabelQtyTxt.Text = "1"

        Else
            MsgBox(boxLbl.getErrMsg, MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Colours a row pink when receivedQty reaches orderQty and green otherwise. For example, 5
    ''' received of 5 ordered is pink, and 3 of 5 is green.
    ''' </summary>
    Private Sub inventoryEntryGv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles inventoryEntryGv.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If View.GetRowCellValue(e.RowHandle, "receivedQty") >= View.GetRowCellValue(e.RowHandle, "orderQty") Then
            e.Appearance.BackColor = Color.LightPink
        Else
            e.Appearance.BackColor = Color.LightGreen
        End If
    End Sub

    ''' <summary>
    ''' Sends the new star rating for the current vendor. The loading flag stops this from firing
    ''' while the form sets the control itself.
    ''' </summary>
    Private Sub RatingControl1_EditValueChanged(sender As Object, e As EventArgs) Handles RatingControl1.EditValueChanged
        If loading = True Then Exit Sub
        Dim rate As Integer = RatingControl1.EditValue
        ' A vendorId of zero or less means no vendor is selected, so nothing is sent.
        If vendorId <= 0 Then
            MsgBox("Please select a vendor!", MsgBoxStyle.Critical)
            Return
        End If
        Dim poId As String = poIdText.Text.Trim()
        Dim paraDt As New Dictionary(Of String, String)
        paraDt.Add("action", "rateVendor")
        paraDt.Add("vId", vendorId)
        paraDt.Add("rate", rate)
        Dim response As callaliaRequest.Getresponse = Nothing
        Dim request As New callaliaRequest
        response = request.sendRequest(paraDt, "rateVendor")
        Dim rsObj = New Object
        rsObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If rsObj.item("status") = True Then
            Return
        Else
            MsgBox(rsObj.item("msg"), MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub purchaseOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Reloads the entry table by calling refreshEntryDt.
    ''' </summary>
    Private Sub refreshEntryDtBtn_Click(sender As Object, e As EventArgs) Handles refreshEntryDtBtn.Click
        refreshEntryDt()
    End Sub

    ''' <summary>
    ''' The button caption holds the toggle state. Hiding marks rows whose quantity equals
    ''' receivedQty. The caption changes to "Show All" only if at least one row was marked, so if
    ''' nothing is finished it stays "Hide Finished".
    ''' </summary>
    Private Sub HideFinishedBtn_Click(sender As Object, e As EventArgs) Handles HideFinishedBtn.Click
        If HideFinishedBtn.Text = "Hide Finished" Then
            For Each row In entryDt.Rows
                Dim orderQty As Integer = row("quantity")
                Dim FinishQty As Integer = row("receivedQty")
                If orderQty = FinishQty Then
                    row("vsb") = 1
                    HideFinishedBtn.Text = "Show All"
                End If
            Next
        ElseIf HideFinishedBtn.Text = "Show All" Then
            ' Showing all clears every mark, including marks this handler did not set.
            For Each row In entryDt.Rows
                row("vsb") = 0
            Next
            HideFinishedBtn.Text = "Hide Finished"
        End If

    End Sub

    ''' <summary>
    ''' Same vsb rule as the GridView2 filter. This is the filter that puts HideFinishedBtn's marks
    ''' into effect on the entry grid.
    ''' </summary>
    Private Sub inventoryEntryGv_CustomRowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs) Handles inventoryEntryGv.CustomRowFilter
        Dim view As New DevExpress.XtraGrid.Views.Grid.GridView()

        view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim vsb As Integer = view.GetListSourceRowCellValue(e.ListSourceRow, "vsb").ToString()
        If (vsb = 1) Then
            e.Visible = False
        Else
            e.Visible = True
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Fills the note from the focused row's quantity. For example, 24 gives "24PCS In Box".
    ''' </summary>
    Private Sub QuickNoteBtn_Click(sender As Object, e As EventArgs) Handles QuickNoteBtn.Click
        Dim quickNote As String = GridView5.GetFocusedRowCellValue("quantity").ToString()
        extraNoteTxt.Text = quickNote & "PCS In Box"
    End Sub

    ''' <summary>
    ''' Prints the focused entry row's location on the configured label printer. It skips the margin
    ''' warning and the status dialog.
    ''' </summary>
    Private Sub PrtLocationBtn_Click(sender As Object, e As EventArgs) Handles PrtLocationBtn.Click
        Dim boxNote As String = extraNoteTxt.Text.Trim()
        Dim printCopies As Integer = boxLabelQtyTxt.Text.Trim
        Dim xtraReport As New locationLabel
        xtraReport.XrLabel1.Text = (inventoryEntryGv.GetFocusedRowCellValue("location")).ToString()
        xtraReport.ShowPrintMarginsWarning = False
        xtraReport.ShowPrintStatusDialog = False
        xtraReport.PrinterName = My.Settings.LabelPrinterName
        Dim rptTool = New DevExpress.XtraReports.UI.ReportPrintTool(xtraReport)
        rptTool.Print()

    End Sub

    ''' <summary>
    ''' Checks the form's poid field and asks for confirmation before calling removePo with an empty
    ''' string.
    ''' </summary>
    Private Sub DeleteThisPoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteThisPoToolStripMenuItem.Click
        If poid = "" Then
            MsgBox("poid is required!", MsgBoxStyle.Critical)
            Return
        End If
        If MsgBox("Please confirm you need to delete PoId :" & poid, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        removePo("")

    End Sub
End Class

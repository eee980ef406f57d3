' Handles the purchase-order form's actions for splitting a PO line, receiving goods against a PO,
' and recording carrier shipments. Each action reads values from the form's controls and checks
' them locally. It then posts a dictionary with an "action" key through
' callaliaRequest.sendRequest and reads the reply as a JObject, whose "status" and "msg" fields
' decide what is shown next. Receiving runs in two steps: refreshEntryDt loads the PO goods into
' entryDt, then looks up the inventory batch, whose rows loadInventory puts into invDt; background
' threads fill both tables' images after they are bound. Option Compare Text makes every string
' comparison here, such as the empty-string checks, ignore case.
Option Compare Text

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Threading

Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Sets the Visible flag on a fixed set of batch-related columns of the given view, so callers
    ''' can show or hide them all at once by passing True or False.
    ''' </summary>
    Private Function visCol(mv As GridView, vis As Boolean)
        mv.Columns("select").Visible = vis
        mv.Columns("batchId").Visible = vis
        mv.Columns("transportation").Visible = vis
        mv.Columns("batchStatusName").Visible = vis
        mv.Columns("skuID").Visible = vis
        mv.Columns("productCargoNumber").Visible = vis
        mv.Columns("itemAmount").Visible = vis
        mv.Columns("bindTime").Visible = vis
        mv.Columns("price").Visible = vis
        mv.Columns("itemName").Visible = vis
        mv.Columns("banlenceBtn").Visible = vis

    End Function

    Private Sub splitIemBtn_Click(sender As Object, e As EventArgs) Handles splitIemBtn.Click
        ' Steps the focus down one row and back up before the selection is read.
        GridView2.MoveNext()
        GridView2.MovePrev()
        ' Cleared first so that SplitBtn_Click refuses to split if this run ends without a row
        ' being chosen.
        splitItemId = ""
        If GridView2.GetSelectedRows.Count = 0 Then

            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            ' Only the first selected row is used, even when several are selected.
            Dim selectedRowHandle As Integer = GridView2.GetSelectedRows()(0)
            splitItemId = GridView2.GetRowCellValue(selectedRowHandle, "id").ToString
            ' The stored image bytes are turned into an Image for the split panel's picture box.
            splitPic.Image = ByteToImage(GridView2.GetRowCellValue(selectedRowHandle, "image"))

            splitTitle.Text = GridView2.GetRowCellValue(selectedRowHandle, "itemName").ToString
            splitColor.Text = GridView2.GetRowCellValue(selectedRowHandle, "colorEn").ToString
            ' The total quantity is copied as text; SplitBtn_Click later checks it is numeric and
            ' compares the split amount against it.
            splitTotalQtyTxt.Text = GridView2.GetRowCellValue(selectedRowHandle, "quantity").ToString

            itemSplit.Show()
        End If

    End Sub

    Private Sub SplitBtn_Click(sender As Object, e As EventArgs) Handles SplitBtn.Click
        Dim totalqty As String = splitTotalQtyTxt.Text
        Dim splitqty As String = splitQtyTxt.Text
        If Not IsNumeric(splitqty) Then
            MsgBox("split quantity  must be a number!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Not IsNumeric(totalqty) Then
            MsgBox("total quantity must be a number !", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The split must leave something on the original line: with a total of 10, a split of 10
        ' or 12 is rejected, while 4 is accepted and sent.
        If CDbl(splitqty) >= CDbl(totalqty) Then
            MsgBox("Split Quantity can not be greater or equal than Total Quantity！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' splitItemId is only filled by splitIemBtn_Click, so this blocks a split when no row was
        ' chosen there.
        If splitItemId = "" Then
            MsgBox("Split itemId can not be empty!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim data = New Dictionary(Of String, String) From {
                    {"action", "splitPoItem"},
                    {"splitItemId", splitItemId},
                    {"splitQty", splitqty}
                }

        Dim ab As New callaliaRequest.Getresponse
        Dim q As New callaliaRequest
        ab = q.sendRequest(data, "splitPoItem")
        Dim JO As New Object
        JO = CType(JsonConvert.DeserializeObject(ab.data), JObject)
        ' On success the bindbatchForm window is closed; the server's msg is shown in both the
        ' success and the failure case.
        If JO.item("status") = True Then

            bindbatchForm.Close()

        End If
        MsgBox(JO.item("msg").ToString)


    End Sub

    Private Sub PrintPOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPOToolStripMenuItem.Click
        exportToPrint()
    End Sub

    Private Sub MatchProductToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MatchProductToolStripMenuItem.Click
        matchProduct()
    End Sub

    ''' <summary>
    ''' Fills the carrier lookup once the form is first displayed, so the shipment panel has
    ''' carriers to choose from.
    ''' </summary>
    Private Sub purchaseOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim md As New callaliaRequest
        md.getChineseCarrierList(CarrierListLookUp)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        ' Shows the focused row's id and entryQty values together in one message box.
        MsgBox(GridView2.GetFocusedRowCellValue("id") & " qty   " & GridView2.GetFocusedRowCellValue("entryQty"))
    End Sub

    Private Sub saveAndEntryBtn_Click(sender As Object, e As EventArgs) Handles saveAndEntryBtn.Click
       refreshEntryDt()
    End Sub

    ''' <summary>
    ''' Loads the goods of the PO held in the poid field into entryDt, binds them to the inventory
    ''' entry grid, then loads the inventory batch linked to the same PO.
    ''' </summary>
    Private Sub refreshEntryDt()

        entryDt.Rows.Clear()
        ' The entry panel shows the PO id taken from the text box, but both server requests below
        ' send the poid field.
        entryPoIdTxt.Text = poIdText.Text.Trim
        Dim data = New Dictionary(Of String, String) From {
                        {"action", "getPoDetailByPoId"},
                        {"poId", poid}
}

        Dim ab As New callaliaRequest.Getresponse
        Dim q As New callaliaRequest

        ab = q.sendRequest(data, "getPoDetailByPoId")
        Dim JO As New Object
        JO = CType(JsonConvert.DeserializeObject(ab.data), JObject)

        If JO.item("status") = True Then

            ' The table is rebuilt from the reply's data.goods array, so its columns follow
            ' whatever fields the server returns.
            entryDt = New DataTable


            entryDt = JsonConvert.DeserializeObject(Of DataTable)(JO.Item("data").item("goods").ToString)

            ' Columns filled locally and not by the server: image holds picture bytes, labelQty
            ' and entryQty are edited by the user, and vsb defaults to "0" on every row.
            entryDt.Columns.Add("image", System.Type.GetType("System.Byte[]"))
            entryDt.Columns.Add("labelQty")
            entryDt.Columns.Add("status")
            entryDt.Columns.Add("entryQty")
            Dim vsbCol As DataColumn = New DataColumn
            With vsbCol
                .ColumnName = "vsb"
                .DataType = System.Type.GetType("System.String")
                .DefaultValue = "0"
            End With
            entryDt.Columns.Add(vsbCol)

            inventoryEntryGc.DataSource = entryDt

            ' Images are loaded on a separate thread after the grid is bound, so the grid appears
            ' before its pictures do.
            Dim inventoryEntryGcThread As New Thread(New ThreadStart(AddressOf loadInventoryEntryImg))
            inventoryEntryGcThread.Start()


        Else
            ' On failure the server message is shown and the method returns before the entry panel
            ' is shown or the batch is looked up.
            MsgBox(JO.item("msg"), MsgBoxStyle.Critical)
            Exit Sub
        End If
        entryInvPanel.Show()
        Dim data2 = New Dictionary(Of String, String) From {
                        {"action", "getInventoryBatchIdByPo"},
                        {"poId", poid}
}
        Dim ab2 As New callaliaRequest.Getresponse
        Dim q2 As New callaliaRequest
        Dim JO2 As New Object

        ' The batch lookup reuses the callaliaRequest instance from the first request.
        ab2 = q.sendRequest(data2, "getInventoryBatchIdByPo")


        JO2 = CType(JsonConvert.DeserializeObject(ab2.data), JObject)
        If JO2.item("status") = True Then
            ' The batch id from the reply is shown in the form and then used to load that batch's
            ' inventory rows.
            Dim batchId As String = JO2.item("data").item("batchId").ToString
            InventoryBatchIdTxt.Text = batchId
            loadInventory(batchId)

        End If
    End Sub

    ''' <summary>
    ''' Fetches batch details through Getbatchdetail, which needs three success levels to pass: the
    ''' request itself, the outer status and data.getbatchdetail.status. Only then is invDt rebuilt
    ''' and bound to GridControl2.
    ''' </summary>
    Private Function loadInventory(batchId As String)
        Dim q As New callaliaRequest
        Dim resp As JsonResponse = New JsonResponse

        resp = q.Getbatchdetail(batchId)
        If resp.sucess Then

            Dim JO As Object = New Object
            JO = CType(JsonConvert.DeserializeObject(resp.json), JObject)


            If JO.Item("status") = True Then

                If JO.Item("data")("getbatchdetail")("status") = True Then

                    invDt = JsonConvert.DeserializeObject(Of DataTable)(JO.Item("data")("getbatchdetail")("data").ToString)
                    ' Extra columns are added for local use; img receives picture bytes from the
                    ' background loader started below.
                    invDt.Columns.Add("idchecked", System.Type.GetType("System.Boolean"))
                    invDt.Columns.Add("batchLocation")
                    invDt.Columns.Add("batchCreationDateTime")
                    invDt.Columns.Add("ProductCnName")
                    invDt.Columns.Add("colorCN")
                    invDt.Columns.Add("img", System.Type.GetType("System.Byte[]"))
                    ' Every row's idchecked starts as False so the Boolean column holds no null
                    ' values when the grid shows it.
                    For Each r As Object In invDt.Rows
                        r("idchecked") = False
                    Next

                    GroupControl5.Text = "Inventory Batch:" & batchId
                    GridControl2.DataSource = invDt
                    Dim ThreadA As New ThreadStart(AddressOf loadlocalInvimg)
                    Dim ThreadB As New Thread(ThreadA)
                    ThreadB.Start()

                End If

            End If
        Else
            ' Shown when the request itself does not succeed.
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Got more than one record in the datatable!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If


    End Function

    ''' <summary>
    ''' Fills invDt's img column from the paths in its imgPath column, passing this form along to
    ''' loadImgToDataTable.
    ''' </summary>
    Private Sub loadlocalimg()
        loadImgToDataTable(invDt, "imgPath", "img", Me)
    End Sub

    Private Sub AllMatchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllMatchToolStripMenuItem.Click
        ' Only rows that already match an inner SKU get their arrival quantity set to the ordered
        ' quantity. Their labelQty follows the print-label switch: the full quantity when it is
        ' on, 0 when it is off.
        For Each r As DataRow In entryDt.Rows
            If r("relatedSku") <> "" Then
                r("entryqty") = r("quantity")
                If printLabelSwith.IsOn Then
                    r("labelQty") = r("quantity")
                Else
                    r("labelQty") = 0
                End If

            End If
        Next
    End Sub

    Private Sub RestEntryQty重置到货数量ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestEntryQty重置到货数量ToolStripMenuItem.Click
        ' Zeroes both the arrival and the label quantity on every row, matched or not.
        For Each r As DataRow In entryDt.Rows
            r("entryqty") = 0
            r("labelQty") = 0
        Next
    End Sub

    Private Sub inventoryEntryGv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles inventoryEntryGv.CellValueChanged
        ' Editing entryQty copies the new value into labelQty; editing labelQty leaves entryQty
        ' unchanged.
        If e.Column.FieldName = "entryQty" Then
            inventoryEntryGv.SetRowCellValue(e.RowHandle, "labelQty", inventoryEntryGv.GetRowCellValue(e.RowHandle, "entryQty"))
        End If
    End Sub

    Private Sub inventoryEntryGv_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles inventoryEntryGv.ValidateRow

        Dim view As GridView = TryCast(sender, GridView)
        ' The SKU is read from the view's focused row, not from the row handle carried by the
        ' event arguments.
        Dim skuid As String = inventoryEntryGv.GetRowCellValue(view.FocusedRowHandle, "relatedSku")
        ' A row with no matching inner SKU cannot be committed; the grid shows the bilingual error
        ' text until it is fixed or the edit is cancelled.
        If skuid = "" Then
            e.Valid = False
            e.ErrorText = "Can't find the related Inner Sku" + vbCr + "没有匹配的sku，无法打印"
        End If


    End Sub

    Private Sub refreshShippingBtn_Click(sender As Object, e As EventArgs) Handles refreshShippingBtn.Click
        Dim orderId As String = poNumberTxt.Text

        If orderId = "" Then
            MsgBox("Ali order id can not be empty", MsgBoxStyle.Critical)
            Exit Sub

        End If
        ' Only an order id of exactly 18 characters goes on: for example, 17 or 19 characters are
        ' rejected before any request is made.
        If Len(orderId) <> 18 Then
            MsgBox("Ali order id length must be 18!", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' Reloads the PO by querying with the action name, the key field name and the order id.
        getPo("getPoDetailByOrderId", "orderId", orderId)
    End Sub

    Private Sub addShipmentsBtn_Click(sender As Object, e As EventArgs) Handles addShipmentsBtn.Click
        Dim orderId As String = poNumberTxt.Text

        If orderId = "" Then
            MsgBox("Ali order id can not be empty 平台采购单号不可为空！", MsgBoxStyle.Critical)
            Exit Sub

        End If

        shipmentsPanel.Show()


    End Sub

    Private Sub svBtn_Click(sender As Object, e As EventArgs) Handles svBtn.Click
        ' The pieces text is converted to a number for this check, so 0 or a negative value stops
        ' the save and selects the field for correction.
        If poshimentPcs.Text <= 0 Then
            MsgBox("pcs can not be less than 1 !" + vbCr + "包裹数量不可小于1", MsgBoxStyle.Critical)
            poshimentPcs.SelectAll()
            Exit Sub
        End If
        If poTrackingNo.Text = "" Then
            MsgBox("shipping number can not be empty !" + vbCr + "跟踪号码不可为空", MsgBoxStyle.Critical)
            poTrackingNo.Focus()
            Exit Sub
        End If

        Dim poIdValue As String = poIdText.Text
        If poIdValue = "" Then
            MsgBox("po number can not be empty !" + vbCr + "PO号码不可为空", MsgBoxStyle.Critical)
            Exit Sub
        End If


        ' The carrier id and piece count are read as integers, then stored as strings in the
        ' request dictionary.
        Dim carrierId As Integer = CarrierListLookUp.EditValue
        Dim trackingNumber As String = poTrackingNo.Text.Trim
        Dim pieces As Integer = poshimentPcs.Text
        Dim note As String = shipmentNoteTxt.Text.Trim

        Dim data = New Dictionary(Of String, String) From {
       {"action", "poShipment"},
       {"poId", poIdValue},
        {"carrierId", carrierId},
               {"trackingNumber", trackingNumber},
        {"pieces", pieces},
        {"note", note}
    }

        Dim ab As New callaliaRequest.Getresponse
        Dim q As New callaliaRequest
        ab = q.sendRequest(data, "poShipment")
        Dim JO As New Object
        JO = CType(JsonConvert.DeserializeObject(ab.data), JObject)
        ' The server message is shown as information and the panel is hidden whatever the returned
        ' status is.
        MsgBox(JO.item("msg"), MsgBoxStyle.Information)
        shipmentsPanel.Hide()

    End Sub

    Private Sub Insert添加ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Insert添加ToolStripMenuItem.Click

        ' Resets the shared shipment panel to new-entry defaults: carrier 0, an empty tracking
        ' number, one piece and an empty note.
        CarrierListLookUp.EditValue = 0
        poTrackingNo.Text = ""
        poshimentPcs.Text = 1
        shipmentNoteTxt.Text = ""
        shipmentsPanel.Show()


    End Sub

    Private Sub Update更新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Update更新ToolStripMenuItem.Click
        If GridView3.GetSelectedRows.Count = 0 Then

            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            ' Copies the first selected shipment row into the same panel that Insert uses, so
            ' svBtn_Click sends the edited values.
            Dim selectedRowHandle As Integer = GridView3.GetSelectedRows()(0)
            CarrierListLookUp.EditValue = GridView3.GetRowCellValue(selectedRowHandle, "carrierId").ToString
            poTrackingNo.Text = GridView3.GetRowCellValue(selectedRowHandle, "trackingNumber").ToString
            poshimentPcs.Text = GridView3.GetRowCellValue(selectedRowHandle, "pieces").ToString
            shipmentNoteTxt.Text = GridView3.GetRowCellValue(selectedRowHandle, "note").ToString
            shipmentsPanel.Show()
        End If
    End Sub

    Private Sub Delete删除ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Delete删除ToolStripMenuItem.Click
        If GridView3.GetSelectedRows.Count = 0 Then

            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else

            Dim selectedRowHandle As Integer = GridView3.GetSelectedRows()(0)
            Dim id As String = GridView3.GetRowCellValue(selectedRowHandle, "id").ToString
            Dim carrierName As String = GridView3.GetRowCellValue(selectedRowHandle, "carrierName").ToString
            Dim trackingNumber As String = GridView3.GetRowCellValue(selectedRowHandle, "trackingNumber").ToString
            Dim result As DialogResult = XtraMessageBox.Show("Please confirm you want to delete information below" & vbCr & "请确认你希望删除以下信息!" & vbCr & "CarrierName快递名字:" & carrierName & "       Tracking number跟踪号码:" & trackingNumber, "Confirmation", MessageBoxButtons.YesNo)
            ' Choosing No on the confirmation stops here, before any request is built.
            If result = DialogResult.No Then
                Exit Sub
            End If
            Dim data = New Dictionary(Of String, String) From {
           {"action", "deletePoShipment"},
           {"id", id}
        }

            Dim ab As New callaliaRequest.Getresponse
            Dim q As New callaliaRequest
            ' The reply is parsed, but nothing from it is shown to the user.
            ab = q.sendRequest(data, "deletePoShipment")
            Dim JO As New Object
            JO = CType(JsonConvert.DeserializeObject(ab.data), JObject)


        End If
    End Sub

    Private Sub insertTimeToNoteBtn_Click(sender As Object, e As EventArgs) Handles insertTimeToNoteBtn.Click
        ' Appends two spaces and the current local date and time, formatted with the current
        ' culture, to whatever note text is already there.
        shipmentNoteTxt.Text = shipmentNoteTxt.Text & "  " & Now
    End Sub
End Class

' Creates an inventory entry batch, scans items into it, and pages through existing batches, with
' every server call going through callaliaRequest and answered as JSON. BatchApplyBtn_Click
' creates the batch, unlocks the scan controls and locks the batch header. AddtoEntryList then
' posts each scan, appends the returned row to EntryItemDt, can print a label, and updates the
' totals through summary. Entry_Shown has to run first, because it fills the lookups and builds
' the EntryItemDt columns that the other methods read and write by name. Option Compare Text makes
' string comparisons here, such as the empty checks, case-insensitive.
Option Compare Text

Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors

Partial Public Class BatchItemsEntry
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A new batch is requested only when BatchTxtEdit is empty, so a filled batch id means a batch
    ''' is already active. Both lookups need a value, because their EditValue is converted with
    ''' ToString before any check.
    ''' </summary>
    Private Sub BatchApplyBtn_Click(sender As Object, e As EventArgs) Handles BatchApplyBtn.Click
        Dim batchId As String = BatchTxtEdit.Text.Trim
        Dim warrhouse As String = WarehouseListLookUp.EditValue.ToString
        Dim type As String = EntryTypeLookUpEdit.EditValue.ToString
        Dim note As String = BatchNoteTxtEdit.Text.Trim
        If batchId.Trim = "" Then
            Dim callaliaRequest = New callaliaRequest
            Dim reponse As ConstStr.JsonResponse = New ConstStr.JsonResponse
            ' The JsonResponse separates the call outcome (sucess, msg) from the server body in
            ' json, which has its own status flag.
            reponse = callaliaRequest.InsertNewBatch(warrhouse, type, note)


            If reponse.sucess Then
                Dim jsondata As New Object
                ' DeserializeObject without a type returns a JSON object that is indexed
                ' late-bound by key below.
                jsondata = JsonConvert.DeserializeObject(reponse.json)
                If jsondata("status") = True Then
                    If jsondata("status") = True Then
                        ' The batch id, creation time and creator all come from the server reply,
                        ' not from local values.
                        BatchTxtEdit.Text = jsondata("data")("batchId")
                        CreationDateTime.Text = jsondata("data")("batchCreationDateTime")
                        Creationby.Text = jsondata("data")("batchCreationBy")
                        ' Inside this class Me.Refresh resolves to the private Refresh below, so
                        ' the batch list is queried again with the current search filters.
                        Me.Refresh()
                        ' Rows from any earlier batch are cleared so the new batch starts with an
                        ' empty entry list.
                        EntryItemDt.Rows.Clear()
                        ScanSkuTxtEdit.Enabled = True
                        EntryQtyTxtEdit.Enabled = True
                        addandprint.Enabled = True
                        BatchApplyBtn.Visible = False
                        ' The warehouse, type and note are locked after creation, so they stay
                        ' fixed for every item scanned into this batch.
                        WarehouseListLookUp.ReadOnly = True
                        EntryTypeLookUpEdit.ReadOnly = True
                        BatchNoteTxtEdit.ReadOnly = True
                        ScanSkuTxtEdit.Focus()
                        ScanSkuTxtEdit.Text = ""
                        BatchNoteTxtEdit.Text = ""
                    End If
                Else

                End If
            Else
                MsgBox(reponse.msg, MsgBoxStyle.Critical)
            End If
        Else
            XtraMessageBox.Show(Me, "You can't insert a new batch Number before reset.如果需要增加一个新的批次，请先重置表格清空批次号", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Reloads the batch list for the current page. Empty search lookups become "" so they add no
    ''' filter. The grid is rebound to a newly deserialized table.
    ''' </summary>
    Private Sub Refresh()
        ' CInt needs numeric text, for example "20" gives a page size of 20.
        Dim pagesize As Integer = CInt(TxtPageSize.Text)
        Me.BatchListDt.Rows.Clear()
        Dim batchid As String = Me.SearchBatchIdTxtEdit.Text.Trim
        Dim warehouse As String
        If Not IsNothing(Me.SearchWarehouseListLookUp.EditValue) Then
            warehouse = Me.SearchWarehouseListLookUp.EditValue.ToString

        Else
            warehouse = ""
        End If
        Dim type As String
        If Not IsNothing(Me.SearchEntryTypeLookUpEdit.EditValue) Then
            type = Me.SearchEntryTypeLookUpEdit.EditValue.ToString
        Else
            type = ""
        End If
        Dim SearchBatchNote As String = Me.SeachBatchNoteTxtEdit.Text.Trim
        Dim SearchCorL_Name As String = Me.SearchCreationby.Text.Trim
        Dim poId As String = Me.poIdTxt.Text.Trim
        Dim callaliaRequest = New callaliaRequest
        Dim reponse As ConstStr.JsonResponse = New ConstStr.JsonResponse
        reponse = callaliaRequest.GetBatchInfo(batchid, poId, warehouse, type, SearchBatchNote, SearchCorL_Name, Me.page, pagesize, 0)
        If reponse.sucess Then
            Dim jsondata As New Object
            jsondata = JsonConvert.DeserializeObject(reponse.json)
            If jsondata("status") = True Then
                ' The reply nests three status flags: outer, getbatchlist and its data. An error
                ' message is shown only when the innermost one is false.
                If jsondata("data")("getbatchlist")("status") = True Then
                    If jsondata("data")("getbatchlist")("data")("status") = True Then

                        Me.MaxPage = jsondata("data")("getbatchlist")("data")("maxPage")
                        ' For example, page 2 with a maxPage of 5 shows "2/5".
                        PageStr.Text = Me.page & "/" & MaxPage
                        ' BatchListDt is replaced by a new table here, so the grid must be
                        ' rebound. The Rows.Clear above only emptied the old table.
                        BatchListDt = JsonConvert.DeserializeObject(Of DataTable)(jsondata("data")("getbatchlist")("data")("data").ToString)
                        Me.BatchListGridControl.DataSource = Me.BatchListDt
                    Else
                        DevExpress.XtraEditors.XtraMessageBox.Show(Me, jsondata("data")("getbatchlist")("data")("msg").ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills both entry lookups through GetWarehouseList. The search lookups then share the same
    ''' data source and members, so filter values match entry values.
    ''' </summary>
    Private Sub Entry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim callaliaRequest = New callaliaRequest
        callaliaRequest.GetWarehouseList(Me.WarehouseListLookUp, Me.EntryTypeLookUpEdit)
        SearchWarehouseListLookUp.Properties.DataSource = WarehouseListLookUp.Properties.DataSource
        SearchWarehouseListLookUp.Properties.ValueMember = WarehouseListLookUp.Properties.ValueMember
        SearchWarehouseListLookUp.Properties.DisplayMember = WarehouseListLookUp.Properties.DisplayMember

        SearchEntryTypeLookUpEdit.Properties.DataSource = EntryTypeLookUpEdit.Properties.DataSource
        SearchEntryTypeLookUpEdit.Properties.ValueMember = EntryTypeLookUpEdit.Properties.ValueMember
        SearchEntryTypeLookUpEdit.Properties.DisplayMember = EntryTypeLookUpEdit.Properties.DisplayMember

        ' Builds the EntryItemDt schema once. AddtoEntryList, summary and statistics all address
        ' these column names.
        EntryItemDt.Columns.Add("idchecked")
        EntryItemDt.Columns.Add("batchId")
        EntryItemDt.Columns.Add("sku")
        EntryItemDt.Columns.Add("upc")
        ' quantity is typed Integer so that the Compute sum and the additions in statistics work
        ' on numbers, not text.
        EntryItemDt.Columns.Add("quantity", GetType(Integer))
        EntryItemDt.Columns.Add("inventoryQuantity")
        EntryItemDt.Columns.Add("batchLocation")
        EntryItemDt.Columns.Add("batchCreationDateTime")
        EntryItemDt.Columns.Add("itemId")
        EntryItemDt.Columns.Add("imgPath")
        EntryItemDt.Columns.Add("ProductEnName")
        EntryItemDt.Columns.Add("ProductCnName")
        EntryItemDt.Columns.Add("colorEN")
        EntryItemDt.Columns.Add("colorCN")
        EntryItemDt.Columns.Add("size")
        EntryItemDt.Columns.Add("weight")
        EntryItemDt.Columns.Add("status")
        EntryItemDt.Columns.Add("case_barcode")
        EntryItemDt.Columns.Add("logId")
        EntryItemDt.Columns.Add("datetime")
        EntryItemDt.Columns.Add("username")
        ' img holds raw image bytes for the picture column.
        EntryItemDt.Columns.Add("img", Type.GetType("System.Byte[]"))
        Me.GridControl2.DataBindings.Clear()
        Me.GridControl2.DataSource = EntryItemDt

        ' Alternating row colours use alpha 150, which makes them partly transparent.
        GridView4.Appearance.EvenRow.BackColor = Color.FromArgb(150, 237, 243, 254)
        GridView4.Appearance.OddRow.BackColor = Color.FromArgb(150, 199, 237, 204)
        GridView4.OptionsView.EnableAppearanceEvenRow = True
        GridView4.OptionsView.EnableAppearanceOddRow = True
        GridView3.Appearance.EvenRow.BackColor = Color.FromArgb(150, 237, 243, 254)
        GridView3.Appearance.OddRow.BackColor = Color.FromArgb(150, 199, 237, 204)
        GridView3.OptionsView.EnableAppearanceEvenRow = True
        GridView3.OptionsView.EnableAppearanceOddRow = True
    End Sub

    ''' <summary>
    ''' Posts one scan (type, value, batch id, quantity) to addToInventory. On success it copies the
    ''' returned item into a new EntryItemDt row, then optionally prints and refreshes the totals.
    ''' </summary>
    Private Function AddtoEntryList(type As String, value As String, batchId As String, qty As String)
        Dim callaliaRequest = New callaliaRequest
        Dim reponse As ConstStr.JsonResponse = New ConstStr.JsonResponse
        reponse = callaliaRequest.addToInventory(type, value, batchId, qty)
        If reponse.sucess Then
            Dim jsondata As New Object
            jsondata = JsonConvert.DeserializeObject(reponse.json)
            If jsondata("status") = True Then
                If jsondata("data")("addToInventory")("status") = True Then
                    Dim dt As New DataTable
                    ' The reply's data is a single object, so it is wrapped in brackets to
                    ' deserialize as a one-row table, for example {"sku":"A"} becomes
                    ' [{"sku":"A"}].
                    dt = JsonConvert.DeserializeObject(Of DataTable)("[" & jsondata("data")("addToInventory")("data").ToString & "]")
                    Dim entryDt As DataRow = EntryItemDt.NewRow
                    entryDt("idchecked") = False
                    entryDt("batchId") = dt.Rows(0)("batchId").ToString()
                    entryDt("sku") = dt.Rows(0)("sku").ToString()
                    entryDt("upc") = dt.Rows(0)("upc").ToString()
                    entryDt("quantity") = CInt(dt.Rows(0)("quantity").ToString())
                    entryDt("batchLocation") = dt.Rows(0)("batchLocation").ToString()
                    entryDt("batchCreationDateTime") = dt.Rows(0)("batchCreationDateTime").ToString()
                    entryDt("size") = dt.Rows(0)("size").ToString()
                    entryDt("itemId") = dt.Rows(0)("itemId").ToString()
                    entryDt("imgPath") = dt.Rows(0)("imgPath").ToString()
                    entryDt("ProductEnName") = dt.Rows(0)("ProductEnName").ToString()
                    entryDt("ProductCnName") = dt.Rows(0)("ProductCnName").ToString()
                    entryDt("colorEN") = dt.Rows(0)("colorEN").ToString()
                    entryDt("colorCN") = dt.Rows(0)("colorCN").ToString()
                    entryDt("weight") = dt.Rows(0)("weight").ToString()
                    entryDt("case_barcode") = dt.Rows(0)("case_barcode").ToString()
                    entryDt("logId") = dt.Rows(0)("logId").ToString()
                    ' The server field dateTime is stored in the local column datetime.
                    entryDt("datetime") = dt.Rows(0)("dateTime").ToString()
                    entryDt("inventoryQuantity") = dt.Rows(0)("inventoryQuantity").ToString()
                    entryDt("username") = dt.Rows(0)("username").ToString()
                    ' The image bytes are loaded from the path the server returned, through
                    ' ConstStr.GetImgFromFileName.
                    entryDt("img") = ConstStr.GetImgFromFileName(entryDt("imgPath").ToString)
                    EntryItemDt.Rows.Add(entryDt)
                    ' A label prints only when addandprint is checked and a label printer name is
                    ' set. Its batch text joins batchId and logId, for example "B12" and "345"
                    ' give "B12-345".
                    If addandprint.EditValue = True Then
                        '英文标签
                        If My.Settings.LabelPrinterName = "" Then
                            MsgBox("Please set label printer first", MsgBoxStyle.Critical)
                        Else
                            ConstStr.print_product_label(entryDt("upc"), entryDt("sku"), entryDt("size"), entryDt("ProductEnName"), entryDt("itemId"), entryDt("colorEN"), entryDt("batchId") & "-" & entryDt("logId"), Val(entryDt("quantity")))
                        End If
                    End If
                    Me.summary()
                    ' After each add the grid jumps to the new last row, so the latest scan stays
                    ' visible.
                    Me.GridView4.MoveLast()
                Else
                    DevExpress.XtraEditors.XtraMessageBox.Show(Me, jsondata("data")("addToInventory")("msg").ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, reponse.msg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Function
    ''' <summary>
    ''' Totals every row's quantity, since the filter "TRUE" matches all rows, and counts distinct
    ''' skus through ToTable(True, "sku"). For example, rows A 2, A 3 and B 1 give a total of 6 and
    ''' 2 kinds.
    ''' </summary>
    Private Sub summary()
        Dim SumQty As Integer = EntryItemDt.Compute("sum(quantity)", "TRUE").ToString
        Dim dv As New DataView(EntryItemDt)
        Dim dtn = dv.ToTable(True, "sku")
        Dim kinds As Integer = dtn.Rows.Count
        summaryTxt.Text = "Total QTY: " & SumQty & ",          " & kinds & " kinds of products."
    End Sub
    ''' <summary>
    ''' Merges EntryItemDt rows by sku into a cloned table and adds up their quantities. Each other
    ''' field keeps the first row seen for that sku, so A 2 then A 3 becomes one A row with 5.
    ''' </summary>
    Private Sub statistics()
        Dim StatiDt As New DataTable
        StatiDt = EntryItemDt.Clone
        For Each rosw As DataRow In EntryItemDt.Rows
            Dim sku As String = rosw("sku")
            ' Single quotes are doubled so a sku containing an apostrophe still forms a valid
            ' Select filter.
            Dim the_rows_view = StatiDt.Select("sku='" & sku.Replace("'", "''") & "'")
            If the_rows_view.Count = 1 Then
                the_rows_view(0)("quantity") += rosw("quantity")
            ElseIf the_rows_view.Count = 0 Then
                Dim dtr = StatiDt.NewRow
                dtr.ItemArray = rosw.ItemArray
                StatiDt.Rows.Add(dtr)
            End If
        Next
        ' These columns hold per-scan values that have no meaning once rows are merged by sku, so
        ' they are dropped before display.
        StatiDt.Columns.Remove("idchecked")
        StatiDt.Columns.Remove("datetime")
        StatiDt.Columns.Remove("inventoryQuantity")
        StatiDt.Columns.Remove("logId")
        StatiDt.DefaultView.Sort = "sku asc"
        staDgv.DataSource = StatiDt
        StaPanel.Show()
    End Sub
End Class

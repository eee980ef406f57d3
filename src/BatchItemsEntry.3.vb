' Drives the batch entry form. Clicking a batch in the list grid copies its header into the
' editors, fetches its detail rows through callaliaRequest, and puts them in EntryItemDt, which
' the item grid, label printing and select-all all share. Pressing Enter in the scan box sorts the
' code into sku or upc and passes it to AddtoEntryList. clearData empties EntryItemDt and unlocks
' the header, and it runs before a batch loads or a new batch starts. The paging buttons change
' the shared page counter and call Refresh. Option Compare Text makes string comparisons here,
' such as the empty-printer-name test, case-insensitive.
Option Compare Text

Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports DevExpress.Export
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports CallaLia.ConstStr
Imports CallaLia.newUserForm
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class BatchItemsEntry
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView3_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView3.RowClick
        ' Clearing first drops the previous batch's rows and re-enables every entry control, so
        ' the editable switch below starts from the unlocked state.
        clearData()

        Dim id = (TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")).ToString
        Dim selectedRows As DataRow() = BatchListDt.Select("id='" & id & "'")
        ' Exactly one matching row in BatchListDt is expected; zero or several matches only show
        ' the error box.
        If selectedRows.Count = 1 Then
            BatchTxtEdit.EditValue = selectedRows(0)("id")
            EntryTypeLookUpEdit.EditValue = selectedRows(0)("batchType")
            WarehouseListLookUp.EditValue = selectedRows(0)("batchLocation")
            BatchNoteTxtEdit.EditValue = selectedRows(0)("batchNote")
            CreationDateTime.EditValue = selectedRows(0)("batchCreationDateTime")
            Creationby.EditValue = selectedRows(0)("batchCreationBy")
            'get detail
            Dim req As New callaliaRequest
            Dim resp As New ConstStr.JsonResponse
            resp = req.Getbatchdetail(selectedRows(0)("id"))

            If resp.sucess Then
                Dim result As New Object
                result = CType(JsonConvert.DeserializeObject(resp.json), JObject)
                ' Rows load only when both the outer status and the getbatchdetail status are
                ' true; an unsuccessful response or a false outer status does nothing.
                If result("status") = True Then
                    If result("data")("getbatchdetail")("status") = True Then
                        Dim dt As New DataTable
                        dt = JsonConvert.DeserializeObject(Of DataTable)(result("data")("getbatchdetail")("data").ToString)
                        ' Adds the columns the web detail lacks: idchecked marks rows for PrintBtn
                        ' and select-all, and img is a byte array that loadlocalimg fills later.
                        dt.Columns.Add("idchecked", Type.GetType("System.Boolean"))
                        dt.Columns.Add("batchLocation")
                        dt.Columns.Add("batchCreationDateTime")
                        dt.Columns.Add("ProductCnName")
                        dt.Columns.Add("colorCN")
                        dt.Columns.Add("img", Type.GetType("System.Byte[]"))
                        For Each row In dt.Rows
                            row("idchecked") = False
                        Next
                        ''''''''end of get it from web
                        EntryItemDt = dt.Copy
                        GridControl2.DataSource = EntryItemDt
                        summary()
                        GridView4.MoveLast()
                        ' Images load on a separate thread that reads each row's imgPath and
                        ' writes its img column, so the form stays usable while files are read.
                        Dim T As New Threading.Thread(AddressOf loadlocalimg)
                        T.Start()
                    Else
                        XtraMessageBox.Show(Me, result("data")("getbatchdetail")("msg"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Else
            XtraMessageBox.Show(Me, "Got more than one record in the datatable!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' When editable is 0, scanning, quantity and addandprint are locked. When it is 1, they
        ' are unlocked, the quantity is reset to 1 and focus moves to the scan box. Any other
        ' value keeps the unlocked state that clearData set.
        Select Case selectedRows(0)("editable")
            Case 0
                ScanSkuTxtEdit.Enabled = False
                EntryQtyTxtEdit.Enabled = False
                addandprint.Enabled = False
            Case 1
                'allow edit
                EntryQtyTxtEdit.Text = 1
                ScanSkuTxtEdit.Enabled = True
                EntryQtyTxtEdit.Enabled = True
                addandprint.Enabled = True
                ScanSkuTxtEdit.Focus()

        End Select

        ' A loaded batch's header becomes read-only and the apply button is hidden; clearData
        ' reverses both.
        BatchApplyBtn.Visible = False
        WarehouseListLookUp.ReadOnly = True
        EntryTypeLookUpEdit.ReadOnly = True
        BatchNoteTxtEdit.ReadOnly = True
    End Sub
    Private Sub loadlocalimg()
        loadImgToDataTable(EntryItemDt, "imgPath", "img", Me)
    End Sub

    Private Sub EntryQtyTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles EntryQtyTxtEdit.KeyDown
        ' Enter in the quantity box returns focus to the scan box with its text selected, whether
        ' or not it is empty.
        If e.KeyCode = Keys.Enter Then

            If ScanSkuTxtEdit.Text <> "" Then
                ScanSkuTxtEdit.SelectAll()
                ScanSkuTxtEdit.Focus()

            Else
                ScanSkuTxtEdit.SelectAll()
                ScanSkuTxtEdit.Focus()

            End If


        End If
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
        For Each row As DataRow In EntryItemDt.Rows
            If row("idchecked") = True Then
                ' The printer check sits inside the loop, so the warning appears once for each
                ' checked row when no label printer is set.
                If My.Settings.LabelPrinterName = "" Then
                    MsgBox("Please set label printer first", MsgBoxStyle.Critical)
                Else
                    ' The copy count comes from Val then CInt, so a quantity of "3 pcs" prints 3
                    ' labels and non-numeric text prints 0. The batch reference joins batchId and
                    ' logId, so batch 12, log 7 gives "12-7".
                    ConstStr.print_product_label(row("upc"), row("sku"), row("size"), row("ProductEnName"), row("itemId"), row("colorEN"), row("batchId") & "-" & row("logId"), CInt(Val(row("quantity"))))
                End If

            End If
        Next
    End Sub

    Private Sub NewBatchBtn_Click(sender As Object, e As EventArgs) Handles NewBatchBtn.Click
        clearData()

    End Sub
    Private Sub clearData()
        ScanSkuTxtEdit.Enabled = True
        EntryQtyTxtEdit.Enabled = True
        addandprint.Enabled = True
        BatchApplyBtn.Visible = True
        WarehouseListLookUp.ReadOnly = False
        WarehouseListLookUp.EditValue = ""
        EntryTypeLookUpEdit.ReadOnly = False
        EntryTypeLookUpEdit.EditValue = ""
        BatchNoteTxtEdit.ReadOnly = False
        ScanSkuTxtEdit.Text = ""
        BatchNoteTxtEdit.Text = ""
        BatchTxtEdit.Text = ""
        CreationDateTime.Text = ""
        Creationby.Text = ""
        EntryItemDt.Rows.Clear()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Marks every loaded row as checked so PrintBtn prints labels for all of them.
        For Each row As DataRow In EntryItemDt.Rows
            row("idchecked") = True
        Next
    End Sub
    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        page += 1
        Refresh()
    End Sub

    Private Sub BtnPre_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        page -= 1
        ' Keeps page from going below 1, so pressing back on page 1 refreshes page 1 again.
        If page < 1 Then
            page = 1
        End If
        Refresh()
    End Sub

    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        page = 1
        Refresh()
    End Sub

    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        ' Jumps straight to MaxPage as the current page.
        page = MaxPage
        Refresh()
    End Sub

    Private Sub statisticsBtn_Click(sender As Object, e As EventArgs) Handles statisticsBtn.Click
        statistics()
    End Sub

    Private Sub ExportExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportExcelToolStripMenuItem.Click
        DevExpress.Export.ExportSettings.DefaultExportType = ExportType.WYSIWYG
        ' The export always writes to the same file under the img folder, replacing the previous
        ' export. If that file is open, the export throws and the message asks the user to close
        ' it.
        Dim printPath As String = Application.StartupPath() + "\img\1.xlsx"

        Try
            staDgv.ExportToXlsx(printPath)
            Process.Start(printPath) 'open it
        Catch ex As Exception
            MsgBox(ex.ToString & " The file is open, please close it before create new one!" & vbCr & "请关闭已打开的新生成excel文件！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn.Click
        ' A new search restarts paging from page 1.
        page = 1
        Refresh()
    End Sub

    Private Sub ScanSkuTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles ScanSkuTxtEdit.KeyDown

        If e.KeyCode = Keys.Enter Then
            'change symbol
            ScanSkuTxtEdit.Text = ScanSkuTxtEdit.Text.Replace(".", "_") 'replace . to _ in the ttext
            Dim UpcSkuVal As String = ScanSkuTxtEdit.Text.Trim()
            Dim qty As String = EntryQtyTxtEdit.Text.Trim
            ' Updates the shared BatchId field from the batch box before the entry is added.
            BatchId = BatchTxtEdit.Text.Trim
            Dim batchdetailType As String
            If InStr(UpcSkuVal, "_") > 0 Then
                batchdetailType = "sku"


            Else
                batchdetailType = "upc"


            End If
            AddtoEntryList(batchdetailType, UpcSkuVal, BatchId, qty) 'batchdetailType: upc or sku. id: the string send to db. qty: quantity
            ScanSkuTxtEdit.SelectAll()
            ' Quantity goes back to 1 after each scan, and the scan box stays selected for the
            ' next code.
            EntryQtyTxtEdit.Text = 1
            ScanSkuTxtEdit.Focus()

        End If

    End Sub

    Private Sub ScanSkuTxtEdit_EditValueChanged(sender As Object, e As EventArgs) Handles ScanSkuTxtEdit.EditValueChanged
    End Sub
End Class

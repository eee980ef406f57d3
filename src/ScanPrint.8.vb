' Handles a form's events for bulk-order scanning, label printing and per-order actions. Tracking
' numbers typed into MemoEdit1 are validated and written into bulkOrderDt rows with serviceId 41.
' GridView4 highlights and filters those rows, steered by the showErroRow flag. Order actions
' (note, reverify, smart shipping) send requests through callaliaRequest; after reverify or smart
' shipping succeeds, the order is fetched again with orderProcess and shown with clearData(True)
' and then loadOrderInfo. Option Compare Text makes string comparisons in this file
' case-insensitive, so a countryCode of "us" counts as "US".
Option Compare Text

Imports System.Drawing

Imports HtmlAgilityPack
Imports DataTable = System.Data.DataTable
Imports System.Data.OleDb
Imports System.Windows.Forms.LinkLabel
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Imports System.Media
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports System.Runtime.InteropServices
Imports Cognex.DataMan.SDK
Imports Cognex.DataMan.SDK.Discovery
Imports Cognex.DataMan.SDK.Utils
Imports Microsoft.Web.WebView2.Core

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView4_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView4.RowCellStyle
        If e.Column.FieldName = "trackingNumber" Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Only rows whose serviceId is 41 are checked; their tracking number must be exactly
            ' 22 characters. For example, a 20-character number turns the cell orange-red. Rows
            ' with another serviceId get no color set here and keep the view's default.
            If Not IsDBNull(view.GetRowCellValue(e.RowHandle, "serviceId")) Then
                If view.GetRowCellValue(e.RowHandle, "serviceId") = 41 Then
                    Dim tracknumber As String = view.GetRowCellValue(e.RowHandle, "trackingNumber").ToString()
                    If Len(tracknumber) <> 22 Then
                        e.Appearance.BackColor = Color.OrangeRed
                    Else
                        e.Appearance.BackColor = Color.Transparent
                    End If

                End If
            Else
                e.Appearance.BackColor = Color.Transparent
            End If
        End If
    End Sub

    Private Sub submitTracking_Click(sender As Object, e As EventArgs) Handles submitTracking.Click
        Dim trackingnumber As String() = MemoEdit1.Lines
        ' Duplicates are removed before blanks, so repeated blank lines collapse to one and are
        ' then dropped. The count compared with TrackingRequiredCt is therefore of unique,
        ' non-empty lines.
        trackingnumber = trackingnumber.Distinct().ToArray()
        trackingnumber = trackingnumber.Where(Function(s) Not String.IsNullOrWhiteSpace(s)).ToArray()
        For Each number As String In trackingnumber
            ' Each number must be exactly 22 characters and numeric. The first failing number
            ' aborts the whole submit before any row is changed, so no partial assignment happens.
            If (Len(number) <> 22) Or (Not IsNumeric(number)) Then
                MsgBox("Tracking number : [" & number & " ]is not valid!", vbOKOnly + vbCritical)
                Return
            End If

        Next
        If trackingnumber.Count() < TrackingRequiredCt Then
            MsgBox("Tracking Number Scanned is less than required! only " & trackingnumber.Count() & " Tracking Number is valid!", vbOKOnly + vbCritical)
            Return
        End If

        Dim n As Integer = 0
        ' Numbers are handed out in the order they were entered, to serviceId 41 rows in table
        ' order. For example, if rows 0 and 2 are service 41, row 0 gets the first number and row
        ' 2 the second. Numbers beyond the count of such rows are left unused.
        For i = 0 To bulkOrderDt.Rows.Count - 1
            If bulkOrderDt.Rows(i)("serviceId") = 41 Then
                bulkOrderDt.Rows(i)("trackingNumber") = trackingnumber(n)
                n += 1
            End If
        Next


        MemoEdit1.Text = ""
        uspsTrackingPanel.Hide()
    End Sub

    Private Sub MemoEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles MemoEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Counts the raw lines in the memo, including blank or repeated ones. It can therefore
            ' show more than submitTracking will accept.
            trackingNumNeededlabel.Text = MemoEdit1.Lines.Count() & "/" & TrackingRequiredCt & " trackingn numbers scanned！"

        End If
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteRowToolStripMenuItem.Click
        GridView4.DeleteRow(GridView4.FocusedRowHandle)
    End Sub
    Private Sub CopyToSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToSelectedToolStripMenuItem.Click
        copyToOrders(False)
    End Sub

    Private Sub CopyToAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToAllToolStripMenuItem.Click
        copyToOrders(True)
    End Sub

    ''' <summary>
    ''' Runs load_bulkOrderInfo on the worker's background thread, off the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs)

        load_bulkOrderInfo()
    End Sub

    Private Sub stopBtn_Click(sender As Object, e As EventArgs) Handles stopBtn.Click
        ' Only raises the stopActive flag. The click itself halts nothing, so the flag takes
        ' effect only where other code reads it.
        stopActive = True
    End Sub

    Private Sub showErrorBtn_Click(sender As Object, e As EventArgs) Handles showErrorBtn.Click
        ' The button text names the mode the next click will switch to. While errors only are
        ' shown, the text reads "Show All".
        If showErroRow = True Then
            showErrorBtn.Text = "Show All"
            showErroRow = False
        ElseIf showErroRow = False Then
            showErrorBtn.Text = "Show Error"
            showErroRow = True
        End If
    End Sub

    Private Sub GridView4_CustomRowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs) Handles GridView4.CustomRowFilter

        If showErroRow = True Then
            ' In error-only mode, rows whose printed value is 2 are hidden and every other row is
            ' shown. Setting Handled replaces the grid's own filter result. When showErroRow is
            ' False the grid filters as usual. A printed value that cannot convert to Double
            ' throws here.
            Dim prtState As Double = CType(GridView4.GetListSourceRowCellValue(e.ListSourceRow, "printed").ToString(), Double)
            If prtState = 2 Then
                e.Visible = False

            Else
                e.Visible = True
            End If
            e.Handled = True
        End If
    End Sub

    Private Sub StoresLookUp_QueryPopUp(sender As Object, e As ComponentModel.CancelEventArgs) Handles StoresLookUp.QueryPopUp
        ' The store list is loaded again every time the dropdown opens, so it reflects the latest
        ' data.
        Dim callaliaR As New callaliaRequest
        callaliaR.getStoreList(StoresLookUp)
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "orderId" Then
            Dim imgList As ImageList = New ImageList()
            ' Builds a fresh icon list per cell: a clock for expedite = 1 and a localization icon
            ' for any non-US country. For example, an expedited order to "CA" gets both icons,
            ' combined into one context image beside the order id.
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "expedite")) Then
                If GridView1.GetRowCellValue(e.RowHandle, "expedite") = 1 Then
                    imgList.Images.Add(My.Resources.time2_16x16)
                End If
            End If
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "countryCode")) Then
                If GridView1.GetRowCellValue(e.RowHandle, "countryCode") <> "US" Then
                    imgList.Images.Add(My.Resources.bolocalization_16x16)
                End If
            End If

            If imgList.Images.Count > 0 Then
                Dim cellInfo As GridCellInfo = TryCast(e.Cell, GridCellInfo)
                Dim textInfo As TextEditViewInfo = TryCast(cellInfo.ViewInfo, TextEditViewInfo)
                If textInfo IsNot Nothing Then
                    textInfo.ContextImage = ConstStr.CombineIcons(imgList, 15)
                    ' Recalculates the cell layout so the text makes room for the new image.
                    textInfo.CalcViewInfo()
                End If

            End If
        End If

    End Sub

    Private Sub sortByway_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sortByway.SelectedIndexChanged
        If sortByway.SelectedIndex > -1 Then
            ' Saves the chosen sort as a user setting. An index of -1, meaning nothing selected,
            ' is not saved.
            My.Settings.scanSortby = sortByway.SelectedIndex
        End If
    End Sub

    Private Sub BulkMessageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BulkMessageToolStripMenuItem.Click
        Dim bm As New bulkMsg
        ' The bulk message window opens before any rows are added. If no order is checked, the
        ' warning appears while that window stays open with an empty list.
        bm.Show()
        For Each row In orderIdListDt.Rows
            If row("checkbox") = True Then
                Dim nrow As DataRow = bm.orderListDt.NewRow()
                nrow("orderId") = row("orderId")
                nrow("creationTime") = ""
                nrow("totalQty") = row("itemQty")
                nrow("lastMsg") = ""
                nrow("status") = ""
                bm.orderListDt.Rows.Add(nrow)
            End If
        Next
        If bm.orderListDt.Rows.Count = 0 Then
            MsgBox("Please select the orders! ", vbOKOnly + vbCritical)
            Return
        Else

        End If
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Setting the value raises EditValueChanged, which updates the display through
        ' TypeDisplay.
        shipSeviceList.EditValue = 61
    End Sub

    Private Sub SeeDetailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeeDetailToolStripMenuItem.Click
        ' Opens the order detail as a borderless child of the same MDI parent. DoEvents lets the
        ' new form paint before the potentially slow loadOrder call runs.
        Dim o_Id As String = GridView4.GetFocusedRowCellValue("orderId").ToString()
        If o_Id <> "" Then
            Dim order As New order
            order.Owner = Me
            order.MdiParent = MdiParent
            order.FormBorderStyle = FormBorderStyle.None
            order.Show()
            order.Text = "Order ID:" & o_Id & " Detail"
            order.oId = o_Id
            Application.DoEvents()
            order.loadOrder()

        End If
    End Sub

    Private Sub printSumaryBtn_Click(sender As Object, e As EventArgs) Handles printSumaryBtn.Click
        printSumary(reportOidRange, printReport)
    End Sub
    Private Sub printSumary(orderIdRange As String, dt As DataTable)
        ' Checks the reportOidRange and printReport fields rather than the parameters, so the
        ' report prints only when those fields hold data.
        If reportOidRange = "" Or printReport.Rows.Count = 0 Then
            MsgBox("No summary report need to be printed 无报告可打印！", vbOKOnly + vbCritical)
            Return
        End If
        Dim lb As New labelReport()
        lb.oIdRange.Text = orderIdRange
        ' Column bindings are added only when there are rows; an empty table prints the header
        ' with the id range alone.
        If dt.Rows.Count > 0 Then
            lb.DataSource = dt
            lb.titleCol.DataBindings.Add("Text", dt, "title")
            lb.colorCol.DataBindings.Add("Text", dt, "color")
            lb.skuCol.DataBindings.Add("Text", dt, "sku")
            lb.qtyCol.DataBindings.Add("Text", dt, "qty")
        End If
        lb.ShowPrintMarginsWarning = False
        lb.ShowPrintStatusDialog = False
        ' Prints silently, with no margin warning or status dialog, to the shipping label printer
        ' from the settings.
        lb.PrinterName = My.Settings.shippingLablePrinter
        Dim rpt As New ReportPrintTool(lb)
        rpt.Print()

    End Sub

    Private Sub HoldOrderBtn_Click(sender As Object, e As EventArgs) Handles HoldOrderBtn.Click
        HoldOrder1.loadHoldOrderInfo(MainOrderId, False, -1, "", "", "")
        holdOrderPnl.Show()

    End Sub

    Private Sub skuTxt_EditValueChanged(sender As Object, e As EventArgs) Handles skuTxt.EditValueChanged

    End Sub

    Private Sub packListCheck_CheckedChanged(sender As Object, e As EventArgs) Handles packListCheck.CheckedChanged
        ' Note text for the pack list can be edited only while it is checked. Unchecking it also
        ' clears any typed note.
        If packListCheck.Checked = True Then
            printNoteTxt.Enabled = True
        Else
            printNoteTxt.Enabled = False
            printNoteTxt.Text = ""
        End If
    End Sub

    Private Sub NoteSubmitBtn_Click(sender As Object, e As EventArgs) Handles NoteSubmitBtn.Click
        Dim orderIds As String
        Dim note As String = sellerNoteTxt.Text.Trim()
        If note = "" Then
            MsgBox("Please type in order note 请输入订单备注", vbCritical)
            Return
        End If
        ' Joins the checked ids with a trailing comma, e.g. checked 101 and 102 give "101,102,".
        ' orderIds stays Nothing until an item is checked, which the next test uses to detect an
        ' empty selection.
        For i = 0 To noteOrderIdList.Items.Count - 1
            If noteOrderIdList.GetItemChecked(i) Then
                orderIds = orderIds & noteOrderIdList.Items(i).ToString() & ","
            End If
        Next

        If IsNothing(orderIds) Then
            MsgBox("Please select order id!请选择需要增加备注的订单号", vbOKOnly + vbInformation)
            Return
        End If
        ' Removes the trailing comma before the ids are sent to the server.
        orderIds = orderIds.Trim(",")

        Dim Params = New Dictionary(Of String, String)
        Params.Add("action", "addOrderNote")
        Params.Add("orderIds", orderIds)
        Params.Add("note", note)
        Dim resp As New callaliaRequest.Getresponse
        Dim mr As New callaliaRequest
        resp = mr.sendRequest(Params, "addOrderNote")
        Dim json2 As Object = New Object
        json2 = CType(JsonConvert.DeserializeObject(resp.data), JObject)
        ' On success the note is copied into the form's note box and the panel closes. Otherwise
        ' the server's message is shown and the panel stays open for another try.
        If json2.item("status") = True Then
            selllerNoteTxt.Text = note
            MsgBox("success!", vbOKOnly + vbInformation)
            sellerOrderNotePnl.Close()
        Else
            MsgBox(json2.item("msg"), vbCritical)
        End If


    End Sub

    Private Sub orderNoteAddBtn_Click(sender As Object, e As EventArgs) Handles orderNoteAddBtn.Click
        ' With no order ids the warning appears but the panel still opens. With exactly one id,
        ' that id is checked for the user.
        If noteOrderIdList.Items.Count = 0 Then
            MsgBox("Can not find order id" & vbCr & "找不到订单编号", vbCritical)
        End If
        If noteOrderIdList.Items.Count = 1 Then
            noteOrderIdList.SetItemChecked(0, True)
        End If
        sellerOrderNotePnl.Show()
    End Sub

    Private Sub rverifyBtn_Click(sender As Object, e As EventArgs) Handles rverifyBtn.Click
        Dim Params = New Dictionary(Of String, String)
        Params.Add("action", "reverifyGoods")
        Params.Add("orderId", MainOrderId)
        Dim resp As New callaliaRequest.Getresponse
        Dim mr As New callaliaRequest
        resp = mr.sendRequest(Params, "reverifyGoods")
        Dim json2 As Object = New Object
        json2 = CType(JsonConvert.DeserializeObject(resp.data), JObject)
        ' Only after the reverify request succeeds is the order fetched again. clearData(True)
        ' must run before loadOrderInfo so the reloaded order does not mix with the old one.
        If json2.item("status") = True Then
            Dim orderPro As New callaliaRequest.Getresponse
            orderPro = mr.orderProcess(MainOrderId)
            If orderPro.status = True Then
                Dim joorderInfo As Object = New Object
                joorderInfo = CType(JsonConvert.DeserializeObject(orderPro.data), JObject)
                clearData(True)
                loadOrderInfo(joorderInfo, True)

            End If


        Else
            MsgBox(json2.item("msg").ToString(), vbCritical)

        End If
    End Sub

    Private Sub PrintItemBtn_Click(sender As Object, e As EventArgs) Handles PrintItemBtn.Click
        Dim labelprinter As String = My.Settings.LabelPrinterName
        If labelprinter = "" Then
            MsgBox("printer name is required!", vbCritical)
            Return
        End If
        ' Prints one label copy per selected goods row. The variant text joins colour and size,
        ' e.g. "Red;XL". The image is converted from the row's stored bytes.
        For Each row In OrderGoodsDt.Rows
            If row("select") = True Then
                Dim stk As New sticker
                stk.setPrinter(labelprinter)
                Dim gList As String = row("colorEn").ToString() & ";" & row("size").ToString()
                stk.setPrintCopies(1)
                stk.printOrderProductLabel(row("fromOrderId").ToString(), ConstStr.ByteToImage(row("image")), row("enName").ToString(), gList, row("expectQty").ToString(), row("sku").ToString())

            End If
        Next
    End Sub

    Private Sub checkAllCb_CheckedChanged(sender As Object, e As EventArgs) Handles checkAllCb.CheckedChanged
        ' Works through the view's row handles, so the bound select column updates for each data
        ' row the grid lists.
        For index = 0 To GridView2.DataRowCount - 1
            If checkAllCb.Checked = True Then
                GridView2.SetRowCellValue(index, "select", True)
            Else

                GridView2.SetRowCellValue(index, "select", False)
            End If
        Next

    End Sub

    Private Sub odBtn_Click(sender As Object, e As EventArgs) Handles odBtn.Click
        ' The button stays disabled and the loading indicator visible until the order loads. Both
        ' are restored early when there is no current order id.
        odBtn.Enabled = False
        OrderLoading.Visible = True
        If MainOrderId = "" Then
            odBtn.Enabled = True
            OrderLoading.Visible = False
            Return

        End If
        Dim order As New order
        order.Owner = Me
        order.MdiParent = MdiParent
        order.FormBorderStyle = FormBorderStyle.None
        order.Show()
        order.Text = "Order ID:" & MainOrderId & " Detail"
        order.oId = MainOrderId
        Application.DoEvents()
        order.loadOrder()
        odBtn.Enabled = True
        OrderLoading.Visible = False
    End Sub

    Private Sub cdBtn_Click(sender As Object, e As EventArgs) Handles cdBtn.Click

        ' Stores weight as total ounces: 2 lb and 3 oz give 2*16+3 = 35. The text boxes are
        ' converted implicitly, so non-numeric input raises an exception here.
        Dim oz As Long = lbTxt.Text * 16 + ozTxt.Text
        ConstStr.pDimension.clearOldData()
        ConstStr.pDimension.setHeight(heightTxt.Text)
        ConstStr.pDimension.setWidth(widthTxt.Text)
        ConstStr.pDimension.setLength(LenthTxt.Text)
        ConstStr.pDimension.setWeight(oz)
        ' setDemension reports failure through getErrMsg, and that message is shown to the user.
        If ConstStr.pDimension.setDemension() = False Then
            MsgBox(ConstStr.pDimension.getErrMsg(), vbCritical)
        Else
            MsgBox("Dimension Copied!", vbInformation)
        End If
    End Sub

    Private Sub pdBtn_Click(sender As Object, e As EventArgs) Handles pdBtn.Click
        If ConstStr.pDimension.getDemension() = False Then
            MsgBox(ConstStr.pDimension.getErrMsg(), vbCritical)
            Return
        End If
        ' The stored weight is already in total ounces, so pounds are reset to 0 and the ounces
        ' box takes the whole value. For example, 35 pastes as 0 lb 35 oz.
        lbTxt.Text = 0
        ozTxt.Text = ConstStr.pDimension.getWeight()
        heightTxt.Text = ConstStr.pDimension.getHeight()
        widthTxt.Text = ConstStr.pDimension.getWidth()
        LenthTxt.Text = ConstStr.pDimension.getLength()

        MsgBox("success ", vbInformation)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim stickerPrinter As String = My.Settings.shippingLablePrinter
        If stickerPrinter = "" Then
            MsgBox("printer is required! Please set the label printer.", vbCritical)
            Return
        End If
        ' Prints a box sticker for each selected goods row, stamped with the current date and
        ' time. A failed sticker shows its error and the loop goes on to the next row.
        For Each row In OrderGoodsDt.Rows
            If row("select") = True Then
                Dim stk As New sticker
                stk.setBoxItemName(row("enName").ToString())
                stk.setBoxColor(row("colorEn").ToString())
                stk.setBoxSize(row("size").ToString())
                stk.setBoxNote(Now)
                stk.setItemPic(ConstStr.ByteToImage(row("image")))
                stk.setBoxSku(row("sku").ToString())
                stk.setLocation(row("locationId").ToString())
                If stk.printBoxSticker() = True Then
                Else
                    MsgBox(stk.getErrMsg(), vbCritical)
                End If

            End If
        Next

    End Sub

    Private Sub smartShippingBtn_Click(sender As Object, e As EventArgs) Handles smartShippingBtn.Click
        OrderLoading.Show()
        My.Application.DoEvents()
        Dim ctrl As New labelJob

        ' All values are Doubles, so the signature checkbox converts by VB rules: True becomes -1
        ' and False becomes 0.
        Dim params As New Dictionary(Of String, Double)
        params("length") = LenthTxt.Text
        params("height") = heightTxt.Text
        params("width") = widthTxt.Text
        params("weight") = convertToOz()
        params("signature") = signCe.Checked
        ' Package info, then order id, must both be accepted before smartShippingSelection runs.
        ' Each failure hides the loader and reports the labelJob error.
        If ctrl.setPackgeInfo(params) = False Then
            MsgBox(ctrl.getErrMsg(), vbCritical)
            OrderLoading.Hide()
            Return
        End If
        If ctrl.setOrderId(MainOrderId) = False Then
            MsgBox(ctrl.getErrMsg(), vbCritical)
            OrderLoading.Hide()
            Return
        End If

        Dim succ As Boolean
        succ = ctrl.smartShippingSelection()
        If succ = False Then
            OrderLoading.Hide()
            MsgBox(ctrl.getErrMsg(), vbCritical)
            Return
        Else
            OrderLoading.Hide()
            Dim callaliaR As New callaliaRequest
            Dim orderPro As New callaliaRequest.Getresponse
            ' After a successful selection the order is reloaded so the form shows the updated
            ' shipping data.
            orderPro = callaliaR.orderProcess(MainOrderId)
            If orderPro.status = True Then
                Dim joorderInfo As Object = New Object
                joorderInfo = CType(JsonConvert.DeserializeObject(orderPro.data), JObject)
                clearData(True)
                loadOrderInfo(joorderInfo, True)
            End If
        End If
    End Sub

    Private Sub scanPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The goods table's columns are created once here, when the form loads.
        goodsDt.Columns.Add("sku")
        goodsDt.Columns.Add("quantity")

        ' The scale weight label, unit, box and zero button are shown or hidden together, as the
        ' showScaleweight flag sets.
        If Not showScaleweight Then
            swlabel.Visible = False
            swlabelUnit.Visible = False
            scaleWeightTxt.Visible = False
            zeroBtn.Visible = False
        Else
            swlabel.Visible = True
            swlabelUnit.Visible = True
            scaleWeightTxt.Visible = True
            zeroBtn.Visible = True
        End If

    End Sub

    Private Sub shipSeviceList_EditValueChanged(sender As Object, e As EventArgs) Handles shipSeviceList.EditValueChanged
        ' Passes TypeDisplay the position of the selected service in the lookup's data, not the
        ' service key itself.
        TypeDisplay(shipSeviceList.Properties.GetIndexByKeyValue(shipSeviceList.EditValue))
    End Sub

End Class

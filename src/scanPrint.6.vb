' Option Compare Text makes every string comparison in this file ignore case, including the
' column-name checks and the statusId test. The form scans and prints shipping labels. An
' on-screen keypad or paste builds a SKU in skuTxt and calls getOrderInfo; a scanned tracking
' number is validated and passed on to printOrder. Grid double-clicks open order or SKU details,
' or reload one order from the server. Bulk printing runs as a sequence: bulkPrint copies the
' checked orderIdListDt rows into bulkOrderDt, load_bulkOrderInfo fills them from the server, and
' bulkPrintButton_Click validates them and starts PrintLabel on BulkPrintThread.
Option Compare Text
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Threading
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json.Linq
Imports PoyntPOSBridge
Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the expLabel header from param, where a missing key throws KeyNotFoundException. Item
    ''' lines are bound only when dt has rows, so an empty table prints a label with header fields
    ''' only. The function always returns Nothing.
    ''' </summary>
    Private Function printExpLabel(ByVal dt As DataTable, ByVal param As Dictionary(Of String, String))
        Dim report As New expLabel
        ' orderNote is appended straight after orderId with no separator. For example, orderId
        ' "123" and note "-B" give "Oid:123-B  Date：…".
        report.BottomTxt.Text = "Oid:" + param.Item("orderId") + param.Item("orderNote") + "  Date：" + param.Item("creationDate")
        report.senderAddrTxt.Text = param.Item("senderAddress")
        report.receiverAddrTxt.Text = param.Item("receiverAddress")
        report.receiverAreaTxt.Text = param.Item("receiverArea")
        report.trackNumTxt.Text = param.Item("shipmentTrackingNumber")
        report.XrBarCode1.Text = param.Item("labelBarCode")
        If dt.Rows.Count > 0 Then
            report.DataSource = dt
            report.printTitle.DataBindings.Add("Text", dt, "printTitle")
            report.printColors.DataBindings.Add("Text", dt, "printColors")
            report.printSku.DataBindings.Add("Text", dt, "printSku")
            report.printQty.DataBindings.Add("Text", dt, "printQty")
        End If
        ' Both dialogs are turned off so the label goes straight to the configured shipping
        ' printer without prompting.
        report.ShowPrintMarginsWarning = False
        report.ShowPrintStatusDialog = False
        report.PrinterName = My.Settings.shippingLablePrinter
        Dim tool As ReportPrintTool = New ReportPrintTool(report)
        report.Print()
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns pounds and ounces as total ounces. For example, lb "2" and oz "3.5" give 2*16+3.5 =
    ''' 35.5. An empty ounce box returns 0 before the pound box is read.
    ''' </summary>
    Private Function convertToOz() As Double
        Dim ozcount As Double
        Dim lb As Integer
        If ozTxt.Text = "" Then
            convertToOz = 0.0
            Exit Function
        Else
            ' The trimmed text is converted implicitly to Double, so non-numeric input throws an
            ' InvalidCastException.
            ozcount = ozTxt.Text.Trim()
        End If
        If lbTxt.Text = "" Then
            lb = 0
        Else
            ' lb is an Integer, so the text is converted to a whole number; fractional pounds do
            ' not survive.
            lb = lbTxt.Text
        End If
        Dim ozTotal = lb * 16 + ozcount
        Return ozTotal
    End Function
    Private Sub RepositoryItemPictureEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemPictureEdit1.Click
        ConstStr.clickShowPicture(GridView2, "image")
    End Sub
    ''' <summary>
    ''' Only expectQty cells are restyled. A row with a non-null personalization value gets red
    ''' text, and if isCustom is also 1 it gets an icon as well.
    ''' </summary>
    Private Sub GridView2_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell
        If e.Column.FieldName = "expectQty" Then
            If IsDBNull(GridView2.GetRowCellValue(e.RowHandle, "personalization")) = True Then
                Exit Sub
            Else
                e.Appearance.ForeColor = Color.Red
                If GridView2.GetRowCellValue(e.RowHandle, "isCustom") = 1 Then
                    ' The icon can only be set through the cell's text-editor view info.
                    ' CalcViewInfo recomputes the layout so the text makes room for the image.
                    Dim ci As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
                    Dim vi As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = TryCast(ci.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                    If vi IsNot Nothing Then
                        vi.ContextImage = My.Resources.borole_16x16
                        vi.CalcViewInfo()
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Each keypad key appends one character to skuTxt; nothing is looked up until Enter is
    ''' pressed.
    ''' </summary>
    Private Sub key1_Click(sender As Object, e As EventArgs) Handles key1.Click
        skuTxt.Text = skuTxt.Text + "1"
    End Sub

    Private Sub key2_Click(sender As Object, e As EventArgs) Handles key2.Click
        skuTxt.Text = skuTxt.Text + "2"
    End Sub

    Private Sub key3_Click(sender As Object, e As EventArgs) Handles key3.Click
        skuTxt.Text = skuTxt.Text + "3"
    End Sub

    Private Sub key4_Click(sender As Object, e As EventArgs) Handles key4.Click
        skuTxt.Text = skuTxt.Text + "4"
    End Sub

    Private Sub key5_Click(sender As Object, e As EventArgs) Handles key5.Click
        skuTxt.Text = skuTxt.Text + "5"
    End Sub

    Private Sub key6_Click(sender As Object, e As EventArgs) Handles key6.Click
        skuTxt.Text = skuTxt.Text + "6"
    End Sub

    Private Sub key7_Click(sender As Object, e As EventArgs) Handles key7.Click
        skuTxt.Text = skuTxt.Text + "7"
    End Sub

    Private Sub key8_Click(sender As Object, e As EventArgs) Handles key8.Click
        skuTxt.Text = skuTxt.Text + "8"
    End Sub

    Private Sub key9_Click(sender As Object, e As EventArgs) Handles key9.Click
        skuTxt.Text = skuTxt.Text + "9"
    End Sub

    Private Sub key__Click(sender As Object, e As EventArgs) Handles key_.Click
        skuTxt.Text = skuTxt.Text + "_"
    End Sub

    Private Sub key0_Click(sender As Object, e As EventArgs) Handles key0.Click
        skuTxt.Text = skuTxt.Text + "0"
    End Sub

    ''' <summary>
    ''' Does nothing on empty text. Otherwise it hides the keypad, looks up the SKU, then selects
    ''' all the text so the next scan replaces it.
    ''' </summary>
    Private Sub keyEnter_Click(sender As Object, e As EventArgs) Handles keyEnter.Click
        If skuTxt.Text <> "" Then
            keyPanel.Hide()
            getOrderInfo()
            skuTxt.Focus()
            skuTxt.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Replaces the whole box with the clipboard text and looks it up at once, with no empty check.
    ''' </summary>
    Private Sub keyPaste_Click(sender As Object, e As EventArgs) Handles keyPaste.Click
        skuTxt.Text = My.Computer.Clipboard.GetText()
        getOrderInfo()
        skuTxt.Focus()
    End Sub
    ''' <summary>
    ''' Clears the SKU and returns focus, the same as ClearBtn.
    ''' </summary>
    Private Sub resetbtn_Click(sender As Object, e As EventArgs) Handles resetbtn.Click
        skuTxt.Text = ""
        skuTxt.Focus()
    End Sub
    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        skuTxt.Text = ""
        skuTxt.Focus()
    End Sub
    ''' <summary>
    ''' Runs the lookup on the current text again without clearing it.
    ''' </summary>
    Private Sub NextBtn_Click(sender As Object, e As EventArgs) Handles NextBtn.Click
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub
    ''' <summary>
    ''' Acts only on Enter. A tracking number is accepted only for service ids 11 and 41; for any
    ''' other service the box and TrackNumber are cleared and the panel closes.
    ''' </summary>
    Private Sub TrackingNumTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles TrackingNumTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' EditValue is converted implicitly to Integer, so the service list must hold a
            ' numeric value.
            Dim shipService As Integer = shipSeviceList.EditValue
            If shipService <> 11 And shipService <> 41 Then
                TrackingNumTxt.Text = ""
                TrackNumber = ""
                MsgBox("This shipping service does not require scan Tracking information! 这个快递服务无需扫描跟踪条码！", MsgBoxStyle.Critical)
                TrackPanel.Hide()
                Exit Sub
            End If
            Dim trackingNum As String = TrackingNumTxt.Text.Trim()
            If trackingNum = "" Then
                MsgBox("Please scan the Tracking Number label(See left side picture)!请扫描跟踪号码标签！见左侧图片", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The number must be all digits and exactly 22 characters long. For example, a
            ' 21-digit scan or one containing letters is rejected and the panel stays open.
            If IsNumeric(trackingNum) = False Or trackingNum.Length <> 22 Then
                MsgBox("Wrong Tracking Number! 错误的跟踪号码！", MsgBoxStyle.Critical)
                Exit Sub

            End If
            ' TrackNumber is set before printOrder is called, and focus then goes back to the SKU
            ' box for the next item.
            TrackingNumTxt.Text = ""
            TrackNumber = trackingNum
            TrackPanel.Hide()
            printOrder()
            skuTxt.Focus()
            skuTxt.SelectAll()

        End If
    End Sub
    ''' <summary>
    ''' These buttons preset the shipping service by writing a fixed id into the service list.
    ''' </summary>
    Private Sub FpackageBtn_Click(sender As Object, e As EventArgs) Handles FpackageBtn.Click
        shipSeviceList.EditValue = 55
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        shipSeviceList.EditValue = 64
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        shipSeviceList.EditValue = 63
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)
        shipSeviceList.EditValue = 17
    End Sub
    ''' <summary>
    ''' Hit-tests the double-click. On fromOrderId it opens that order's detail form; on sku it
    ''' shows the SKU info panel.
    ''' </summary>
    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs) Handles GridView2.DoubleClick
        Dim arg As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(arg.Location)
        If info.InRow OrElse info.InRowCell Then
            ' Clicks that have no column, such as the row indicator, map to "N/A", so neither
            ' branch runs.
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.FieldName)
            If colCaption = "fromOrderId" Then
                Dim Oid As String = GridView2.GetRowCellValue(info.RowHandle, "fromOrderId").ToString()

                ' The order form becomes an MDI child of this form's parent. It is shown and
                ' repainted with DoEvents before loadOrder runs, so the window appears before the
                ' load finishes.
                Dim oform As New order
                oform.Owner = Me
                oform.MdiParent = Me.MdiParent
                oform.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                oform.Show()
                oform.Text = "Order ID:" + Oid + " Detail"
                oform.oId = Oid
                Application.DoEvents()
                oform.loadOrder()
            ElseIf colCaption = "sku" Then
                Dim skuV As String = View.GetRowCellValue(info.RowHandle, "sku").ToString()
                If skuV <> "" Then
                    'load data for sku info
                    skuInfoPanel.Show()
                    ' The SKU is copied into the embedded control's box before getSkuInfo is
                    ' called with the same value.
                    SkuInfo1.skuTxt.Text = skuV
                    SkuInfo1.getSkuInfo(skuV)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Focus returns to the SKU box whenever the form is activated, so scanner input lands there.
    ''' </summary>
    Private Sub scanPrint_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        skuTxt.Focus()

    End Sub
    ''' <summary>
    ''' Ignored while lockPrint is True. A double-click on orderId fetches that order with
    ''' orderProcess and reloads the form from it.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        If lockPrint = True Then
            Exit Sub
        End If
        Dim arg As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(arg.Location)
        If info.InRow OrElse info.InRowCell Then
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.FieldName)
            If colCaption = "orderId" Then
                Dim Oid As String = GridView1.GetRowCellValue(info.RowHandle, "orderId").ToString()

                ' The loading indicator is painted with DoEvents before the blocking server call.
                ' If status is False, nothing is cleared or loaded and the indicator is simply
                ' hidden.
                OrderLoading.Visible = True
                Application.DoEvents()
                Dim mr As callaliaRequest = New callaliaRequest()
                Dim orderRes As New callaliaRequest.Getresponse
                orderRes = mr.orderProcess(Oid)
                If orderRes.status = True Then
                    Dim getClipBoard As New Object
                    getClipBoard = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(orderRes.data), JObject)
                    'load the cell content to txtbox
                    clearData(True)
                    loadOrderInfo(getClipBoard, True)
                End If
                OrderLoading.Visible = False

            End If

        End If
    End Sub
    ''' <summary>
    ''' Both grids share the same cell-copy key handling.
    ''' </summary>
    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub
    Private Sub GridView2_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView2.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub
    ''' <summary>
    ''' Sets the checkbox of every data row, using 0 to DataRowCount-1 as row handles, to the state
    ''' of selectAllCb.
    ''' </summary>
    Public Sub selectAllOrders()
        For i = 0 To GridView1.DataRowCount - 1
            If selectAllCb.Checked = True Then
                GridView1.SetRowCellValue(i, "checkbox", True)
            Else
                GridView1.SetRowCellValue(i, "checkbox", False)
            End If
        Next
    End Sub
    Private Sub selectAllCb_CheckedChanged(sender As Object, e As EventArgs) Handles selectAllCb.CheckedChanged
        selectAllOrders()

    End Sub
    ''' <summary>
    ''' Totals itemQty and shipQuantity over the checked rows of orderIdListDt, skipping rows whose
    ''' checkbox is DBNull. For example, checked rows with itemQty 2 and 3 show 5.
    ''' </summary>
    Private Sub countSelectedQty()
        Dim Qty As Integer = 0
        Dim soldQty As Integer = 0
        For Each row As DataRow In orderIdListDt.Rows
            If IsDBNull(row("checkbox")) = False Then
                If row("checkbox") = True Then
                    Qty = Qty + row("itemQty")
                    soldQty = soldQty + row("shipQuantity")
                End If
            End If
        Next
        selectSummary.Text = "Selected orders Total Items Quantity:" + Qty.ToString + ",this sku sold quantity:" + soldQty.ToString

    End Sub
    ''' <summary>
    ''' Refuses to run while the bulk panel is open; bulkPanelIsShow is cleared only when that panel
    ''' closes. It rebuilds bulkOrderDt from the checked orders and loads their details.
    ''' </summary>
    Public Sub bulkPrint()
        If bulkPanelIsShow = True Then
            MsgBox("The panel status is opened!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Rows from any earlier batch are removed, so the batch holds only the current selection.
        bulkOrderDt.Rows.Clear()
        For Each row In orderIdListDt.Rows
            If row("checkbox") = True Then
                Dim BRow As DataRow = bulkOrderDt.NewRow()
                BRow("orderId") = row("orderId")
                BRow("totalQty") = row("itemQty")

                bulkOrderDt.Rows.Add(BRow)
            End If
        Next
        ' Stops when nothing is checked, which also guarantees load_bulkOrderInfo receives at
        ' least one order id.
        If bulkOrderDt.Rows.Count = 0 Then
            MsgBox("Please select the orders you want to process ! ", MsgBoxStyle.Critical)
            Exit Sub
        End If
        printerNameLabel.Text = "Printer:" + My.Settings.bulkLabelPrinterName
        orderPrintStatus.Position = 0
        load_bulkOrderInfo()
        bulkPanelIsShow = True
    End Sub
    ''' <summary>
    ''' Sends every batch order id to the server in one getBuckOrdersInfo request. It copies
    ''' service, weight, dimensions, status, notes and the cheapest-listed matching rate into the
    ''' matching bulkOrderDt rows.
    ''' </summary>
    Private Sub load_bulkOrderInfo()
        bulkPrintLoading.Visible = True
        ' Row deletion is disabled while the rows are being filled, so the table cannot shrink in
        ' the middle of the update.
        DeleteRowToolStripMenuItem.Enabled = False
        Application.DoEvents()
        Dim orderIdstr As String
        For Each row In bulkOrderDt.Rows
            orderIdstr = orderIdstr + (row("orderId") & ",")
        Next

        ' Each id was followed by a comma, so the trailing one is trimmed. For example, "101,102,"
        ' becomes "101,102".
        orderIdstr = orderIdstr.Trim(",")
        Dim result1 As New Dictionary(Of String, String)

        result1.Add("action", "getBuckOrdersInfo")
        result1.Add("orderIds", orderIdstr)
        Dim bulkorderRes As New callaliaRequest.Getresponse
        Dim bulkreq As callaliaRequest = New callaliaRequest()
        bulkorderRes = bulkreq.sendRequest(result1, "getBuckOrdersInfo")

        Dim YY As New Object
        YY = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(bulkorderRes.data), JObject)
        ' The response carries status, data and rates. The panel is shown only when status is
        ' true, but the progress text and the delete menu are reset either way.
        If YY.Item("status") = True Then
            Dim DJ As New DataTable

            Dim dataJson As String = YY.Item("data").ToString
            DJ = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(dataJson), DataTable)
            Dim rate As String = YY.Item("rates").ToString
            rateDt = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(rate), DataTable)
            For Each row In DJ.Rows

                ' A returned order updates the batch only when exactly one batch row has the same
                ' orderId; zero or duplicate matches are skipped.
                Dim rowArr() As DataRow = bulkOrderDt.Select("orderId='" & row("orderId") & "'")
                If rowArr.Count = 1 Then
                    rowArr(0)("serviceId") = row("chanelId").ToString
                    rowArr(0)("weight") = row("weight").ToString
                    ' The rate is matched on both carrier and order id. Only the first match is
                    ' used, giving for example "CarrierName-ParcelType" and "$7.50".
                    Dim rr() As DataRow = rateDt.Select("carrierId='" & rowArr(0)("serviceId") & "' and oId='" & row("orderId") & "'")
                    If rr.Count > 0 Then
                        rowArr(0)("serviceName") = rr(0)("carrierName") & "-" & rr(0)("parcelTypeName")
                        rowArr(0)("estRate") = "$" & rr(0)("ourRate")
                    End If
                    rowArr(0)("orderStatus") = row("orderStatusName").ToString
                    rowArr(0)("statusId") = row("orderStatusId").ToString
                    rowArr(0)("width") = row("width").ToString
                    rowArr(0)("height") = row("height").ToString
                    rowArr(0)("length") = row("length").ToString
                    rowArr(0)("deliveryCost") = row("deliveryCost").ToString
                    rowArr(0)("cityStateCountry") = row("cityStateCountry").ToString
                    rowArr(0)("verifiedPackage") = row("verifiedPackage").ToString
                    rowArr(0)("combindedOIds") = row("orderIdString").ToString
                    rowArr(0)("buyerNote") = row("buyerNote").ToString
                    ' The buyer's last message is stored with its date in brackets, or as an empty
                    ' string when there is no message.
                    If row("buyerLastMsg").ToString <> "" Then
                        rowArr(0)("lastMsg") = row("buyerLastMsg").ToString + "[" + (row("buyerLastMsgDate")).ToString + "]"
                    Else
                        rowArr(0)("lastMsg") = ""
                    End If
                    rowArr(0)("sellerNote") = row("sellerLastNote").ToString
                    ' trackingNumber is reset and printed set to 0, so any service 41 row will
                    ' need a scan before printing.
                    rowArr(0)("trackingNumber") = ""
                    rowArr(0)("shippingService") = row("shippingService").ToString
                    rowArr(0)("printed") = 0
                End If

            Next
            bulkPrintPanel.Show()
        End If
        Application.DoEvents()
        progressTxt.Text = "0 /" & bulkOrderDt.Rows.Count & " Orders printed! "
        bulkPrintLoading.Visible = False
        DeleteRowToolStripMenuItem.Enabled = True


    End Sub

    Private Sub bulkPrintPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles bulkPrintPanel.ClosingPanel
        ' Clears the flag that blocks bulkPrint from starting a new batch while the panel is open.
        bulkPanelIsShow = False
    End Sub

    ''' <summary>
    ''' Checks every batch row and stops the whole batch at the first bad row. It then either asks
    ''' for the missing tracking numbers or starts the background print.
    ''' </summary>
    Private Sub bulkPrintButton_Click(sender As Object, e As EventArgs) Handles bulkPrintButton.Click
        If My.Settings.bulkLabelPrinterName = "" Then
            MsgBox("Please set up a lable printer!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'check the bulk table for printing 
        For Each row In bulkOrderDt.Rows
            ' statusId was stored as text, so the test compares against the string "1".
            If row("statusId") <> "1" Then
                MsgBox(" status is " + row("orderStatus").ToString + "订单状态错误！", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If IsNumeric(row("weight")) = False Then
                MsgBox("orderId:" + row("orderId").ToString + " Weight is incorrect!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            If IsDBNull(row("serviceId")) Then
                MsgBox("orderId:" + row("orderId").ToString + "  CarrierId is incorrect!", MsgBoxStyle.Critical)
                Exit Sub
            ElseIf row("serviceId") = 41 Then
                'auto print usps lable 
                'usps's tracking number is 22 leng ,other is 34 leng .For Usps we scan the tracking number
                If (0 < Len(row("trackingNumber").ToString.Trim) And Len(row("trackingNumber").ToString.Trim) <> 22) Then
                    MsgBox("orderId:" + row("orderId").ToString + "  Tracking Number  is incorrect !", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If
        Next
        ' Counts rows with service 41 that still have no tracking number. For example, five rows
        ' of which two are unscanned give 2, open the scan panel showing "0/2…", and nothing is
        ' printed yet.
        TrackingRequiredCt = bulkOrderDt.Select("serviceId=41 and trackingNumber=''").Count
        If TrackingRequiredCt > 0 Then
            uspsTrackingPanel.Show()
            MemoEdit1.Text = ""
            MemoEdit1.Focus()
            trackingNumNeededlabel.Text = "0/" & TrackingRequiredCt & "trakcing numbers scanned!"
            Exit Sub
        Else
            progressTxt.Text = "0 /" & bulkOrderDt.Rows.Count & " Orders printed! "
        End If

        ' The progress bar runs from 0 to the row count in steps of one, with one step per order.
        orderPrintStatus.Properties.Step = 1
        orderPrintStatus.Properties.PercentView = True
        orderPrintStatus.Properties.Maximum = (bulkOrderDt.Rows.Count)
        orderPrintStatus.Properties.Minimum = 0
        ' PrintLabel runs on a separate thread so the form stays responsive while the labels
        ' print.
        BulkPrintThread = New Thread(AddressOf PrintLabel)
        BulkPrintThread.Start()

    End Sub


End Class

Option Compare Text
Imports CallaLia.callaliaRequest
Imports eBay.Service.Core.Soap
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.ViewInfo
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one cell of a grid row; PrintLabel queues it through BeginInvoke so row changes
    ''' happen on the form's thread.
    ''' </summary>
    Private Function updateDr(ByRef dr As DataRow, filed As String, str As String)
        dr(filed) = str
    End Function
    Private Sub setBtnEnable(ByVal bt As DevExpress.XtraEditors.SimpleButton, b As Boolean)
        bt.Enabled = b
    End Sub
    ''' <summary>
    ''' Shows the summary panel after a bulk run. errMsg carries the error count as text. The images
    ''' are loaded into printReport rather than dt, which is the same table when PrintLabel calls
    ''' this.
    ''' </summary>
    Private Function showSummary(ByVal dt As DataTable, ByVal errMsg As String)
        printSummaryPnl.Show()
        summaryDgv.DataSource = dt
        errorLabel.Text = errMsg
        ConstStr.loadImgToDataTable(printReport, "imgPath", "image", Me)
    End Function
    ''' <summary>
    ''' Empties the per-SKU totals and moves the grid focus to the first row, so each lineFinished
    ''' call can step the focus down one row per order.
    ''' </summary>
    Private Sub resetBulkPrint()
        printReport.Rows.Clear()
        GridView4.MoveFirst()

    End Sub
    ''' <summary>
    ''' Sends each row of bulkOrderDt to the printLabel request and prints the returned label. Rows
    ''' are marked printed "1" on success or "2" on failure. Goods from each successful order are
    ''' merged into printReport by SKU. UI changes are queued with BeginInvoke, and their order
    ''' matters: the reset is queued before any lineFinished, so focus starts at the first row.
    ''' </summary>
    Private Sub PrintLabel()
        Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), {bulkPrintButton, False})
        Me.BeginInvoke(New resetS(AddressOf resetBulkPrint))
        ' These are starting points for tracking the smallest and largest order ids that
        ' succeeded. If no order succeeds, the range in the report stays 9999999 to 0.
        Dim minValue As Integer = 9999999
        Dim maxValue As Integer = 0
        reportOidRange = ""
        Dim currentLength As Integer = 0
        Dim errorCount As Integer = 0
        Dim labelCount As Integer = 0
        For Each dr As Object In bulkOrderDt.Rows
            ' A stop request ends the run at the next row, before its request is sent. The flag is
            ' cleared so the next run starts fresh, and the summary and report at the end are
            ' skipped.
            If stopActive Then
                stopActive = False
                Return
            End If

            Dim weight As String = dr("weight").ToString
            Dim orderUid As String = dr("orderId").ToString
            Dim L As String = dr("length").ToString
            Dim W As String = dr("width").ToString
            Dim H As String = dr("height").ToString
            Dim carrierId As String = dr("serviceId").ToString
            Dim bTrackingNumber As String = dr("trackingNumber").ToString
            Dim printNote As String = dr("printNote").ToString
            Dim sPar As New Dictionary(Of String, String)
            ' The stored tracking number is sent as well, but only for service id 41.
            If carrierId = 41 Then
                sPar.Add("trackingNumber", bTrackingNumber)
            End If

            sPar.Add("action", "printLabel")
            sPar.Add("orderId", orderUid)
            sPar.Add("carrierId", carrierId)
            sPar.Add("bulkPrint", 1)
            sPar.Add("printNote", printNote)

            Dim respon As New callaliaRequest.Getresponse
            Dim sendReq As New callaliaRequest

            respon = sendReq.sendRequest(sPar, "printLabel")
            Dim printResult As Object
            printResult = New Object
            printResult = CType(JsonConvert.DeserializeObject(respon.data), JObject)
            ' A false status records the server's msg as the row's reason and counts the row as an
            ' error. No label or goods are processed for that row.
            If printResult.item("status") = False Then
                Me.BeginInvoke(New updateDataRow(AddressOf updateDr), dr, "printed", "2")
                Me.BeginInvoke(New updateDataRow(AddressOf updateDr), dr, "reason", printResult.item("msg").ToString)
                errorCount = errorCount + 1
            Else

                ' Val turns the order id into a number for the range, so for successful ids 105,
                ' 98 and 120 the report reads "Between :98 and 120".
                Dim oid As Integer = Val(dr("orderId").ToString)
                If oid < minValue Then minValue = oid
                If oid > maxValue Then maxValue = oid

                labelCount = labelCount + 1
                ' Only the first entry of the returned trackingNumber array is used.
                Dim bulk_TrackingNumber As String = printResult.item("data").item("label").item("trackingNumber")(0).ToString

                Dim bulk_labelUrl As String = printResult.item("data").item("label").item("labelUrl").ToString

                Dim seedLabel As New labelJob
                Dim poInfo As New labelJob.orderPrintInfo
                poInfo.carrierId = printResult.item("data").item("carrier").item("id").ToString
                poInfo.carrierProvider = printResult.item("data").item("carrier").item("provider").ToString
                poInfo.orderId = printResult.item("data").item("orderId").ToString
                poInfo.printNote = printResult.item("data").item("labelNote").ToString
                Dim printInfo As New labelJob.labelPrintInfo
                printInfo.labelUrl = printResult.item("data").item("label").item("labelUrl").ToString
                printInfo.rate = printResult.item("data").item("label").item("rate").ToString
                printInfo.carrierRoute = printResult.item("data").item("address").item("carrierRoute").ToString
                printInfo.senderAddress = printResult.item("data").item("address").item("fromAddress").ToString
                printInfo.receiverAddress = printResult.item("data").item("address").item("toAddress").ToString
                printInfo.trackingNumber = bulk_TrackingNumber

                ' The weight is taken from the first package only.
                printInfo.weight = printResult.item("data").item("label").item("package")(0).item("weight").ToString
                printInfo.labelType = printResult.item("data").item("label").item("labelType").ToString
                printInfo.international = Val(printResult.item("data").item("label").item("international").ToString)
                printInfo.note = printResult.item("data").item("label").item("labelNote").ToString

                Dim dt As New DataTable
                ' The goods list in the response is turned into a table with one row per SKU line
                ' of this order.
                dt = JsonConvert.DeserializeObject(Of DataTable)(printResult.item("data").item("goods").ToString)
                For Each dd As DataRow In dt.Rows
                    Dim sku As String = dd("sku")
                    Dim ename As String = dd("enName")
                    Dim color As String = dd("colorEN")
                    Dim imgPath As String = dd("imgPath")
                    Dim qty As Integer = Val(dd("expectQty"))
                    ' Quotes in the SKU are doubled so the Select filter stays valid: O'Neil
                    ' becomes 'O''Neil'.
                    Dim findExisted() As DataRow = printReport.Select("sku='" & sku.Replace("'", "''") & "'")
                    ' If the SKU already exists, its quantity is added to that row. For example,
                    ' qty 2 from one order and qty 3 from another give one row with qty 5.
                    If findExisted.Count > 0 Then
                        findExisted(0)("qty") = Val(findExisted(0)("qty")) + qty
                    Else
                        Dim dr_ As DataRow = printReport.NewRow
                        dr_("sku") = sku
                        dr_("title") = ename
                        dr_("color") = color
                        dr_("qty") = qty
                        dr_("imgPath") = imgPath
                        printReport.Rows.Add(dr_)
                    End If

                Next
                ' Goods are merged before printing. If this call returns false, the row keeps its
                ' earlier values and is not counted in errorCount, but its goods stay in
                ' printReport.
                Dim printSuccess As Boolean = seedLabel.newPrintShippingLabel(poInfo, printInfo)
                If printSuccess Then
                    Me.BeginInvoke(New updateDataRow(AddressOf updateDr), dr, "trackingNumber", bulk_TrackingNumber)
                    Me.BeginInvoke(New updateDataRow(AddressOf updateDr), dr, "reason", "success! $" & printResult.item("data").item("label").item("rate").ToString)
                    Me.BeginInvoke(New updateDataRow(AddressOf updateDr), dr, "printed", "1")
                End If

            End If
            ' Progress counts every processed row, whether or not it succeeded, so the progress
            ' text reaches the total row count.
            currentLength = currentLength + 1
            Me.BeginInvoke(New lineFinishedDelegate(AddressOf lineFinished), currentLength)
        Next
        ' The range and label count cover successful orders only. For example, 3 labels give
        ' "label Qty:3".
        reportOidRange = "oId Between :" & minValue & " and " & maxValue & " label Qty:" & labelCount & " Complete Time:" & Now
        Dim sum As String

        ' check if print summary
        sum = "Sku Qty:" & printReport.Rows.Count & ". Item Total Quantity: " & (printReport.Compute("sum(qty)", ""))
        ' The printed summary is sent from this loop, not through BeginInvoke.
        If printReportCheck.Checked Then
            printSumary(reportOidRange, printReport)
        End If
        Me.BeginInvoke(New setBtnEnableDelegate(AddressOf setBtnEnable), {bulkPrintButton, True})
        Me.BeginInvoke(New showSummaryDelegate(AddressOf showSummary), printReport, errorCount.ToString)
        BulkPrintThread.Abort()
    End Sub
    ''' <summary>
    ''' Returns true only when a bulk thread has been created and is still running.
    ''' </summary>
    Function getBulkThreadStatus()
        Return BulkPrintThread IsNot Nothing AndAlso BulkPrintThread.IsAlive
    End Function
    ''' <summary>
    ''' Runs once per processed row. It advances the grid focus and the progress bar, and shows text
    ''' such as "3 /10 Orders printed! ".
    ''' </summary>
    Private Function lineFinished(lineNum As Integer)
        GridView4.MoveNext()

        progressTxt.Text = lineNum & " /" & bulkOrderDt.Rows.Count & " Orders printed! "
        orderPrintStatus.PerformStep()
        orderPrintStatus.Update()
    End Function
    ''' <summary>
    ''' Opens the quote form as a borderless child of the same MDI parent. DoEvents lets it show
    ''' before the order is loaded into it. The package size and weight typed here are then copied
    ''' into its fields.
    ''' </summary>
    Private Sub scBtn_Click(sender As Object, e As EventArgs) Handles scBtn.Click
        If MainOrderId = "" Then
            MsgBox("order Id is required!", MsgBoxStyle.Critical)
            Return
        End If
        Dim qfm As New quote(Me)
        qfm.Owner = Me
        qfm.MdiParent = Me.MdiParent
        qfm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        qfm.Show()
        My.Application.DoEvents()
        qfm.loadOrder(MainOrderId)
        qfm.lenTxt.Text = LenthTxt.Text
        qfm.wTxt.Text = widthTxt.Text
        qfm.hTxt.Text = heightTxt.Text
        qfm.lbTxt.Text = lbTxt.Text
        qfm.ozTxt.Text = ozTxt.Text
    End Sub

    ''' <summary>
    ''' Every paging button sets PageId, reloads through getOrderInfo, then returns focus to the SKU
    ''' box with its text selected, ready for the next scan.
    ''' </summary>
    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        PageId = 1
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub BtnPre_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        ' PageId never drops below 1.
        PageId -= 1
        If PageId < 1 Then PageId = 1
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        PageId += 1
        ' PageId never goes past PageCount.
        If PageId > PageCount Then PageId = PageCount
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        PageId = PageCount
        getOrderInfo()
        skuTxt.Focus()
        skuTxt.SelectAll()
    End Sub

    ''' <summary>
    ''' Ticks the checkbox column on every highlighted row. Negative handles, which DevExpress uses
    ''' for group rows, are skipped.
    ''' </summary>
    Private Sub selectRowsBtn_Click(sender As Object, e As EventArgs) Handles selectRowsBtn.Click
        If GridView1.GetSelectedRows.Count > 0 Then
            Dim idx() As Integer
            idx = GridView1.GetSelectedRows
            For i As Integer = 0 To idx.Length - 1
                Dim p As Integer = idx(i)
                If p >= 0 Then
                    GridView1.SetRowCellValue(p, "checkbox", True)
                End If
            Next
        Else
            MsgBox("No rows selected!", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' The reverse of selectRowsBtn_Click: it clears the checkbox on highlighted data rows.
    ''' </summary>
    Private Sub UnSelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnSelectToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count > 0 Then
            Dim idx() As Integer
            idx = GridView1.GetSelectedRows
            For i As Integer = 0 To idx.Length - 1
                Dim p As Integer = idx(i)
                If p >= 0 Then
                    GridView1.SetRowCellValue(p, "checkbox", False)
                End If
            Next
        Else
            MsgBox("No rows selected!", MsgBoxStyle.Critical)
        End If
    End Sub


    ''' <summary>
    ''' Any cell edit, including checkbox ticks, triggers a recount of the selected quantity.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        countSelectedQty()
    End Sub

    Private Sub BulkPrintBtn_Click(sender As Object, e As EventArgs) Handles BulkPrintBtn.Click
        bulkPrint()
    End Sub

    ''' <summary>
    ''' Copies the focused cell's value to other orders. It acts only when the focused column is
    ''' serviceId, the value is numeric and the user confirms. For any other column nothing happens.
    ''' Focus is first moved off the grid so an open editor commits its value before FocusedValue is
    ''' read.
    ''' </summary>
    Function copyToOrders(copyToAll As Boolean)
        Dim loopCondition As String
        If copyToAll Then
            loopCondition = "all orders "
        Else
            loopCondition = "selected rows "
        End If
        GroupControl12.Focus()
        Dim value As String = GridView4.FocusedValue
        If GridView4.FocusedColumn.FieldName = "serviceId" Then
            Dim serviceName As String = GridView4.GetFocusedRowCellValue("serviceName").ToString
            If IsNumeric(value) Then
                If MsgBox("Please confirm: Copy the service:" & serviceName & "(Id:" & value & ") to " & loopCondition & "!", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    copyToColumn("serviceId", value, copyToAll)
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' With copyToAll, every DataRow in bulkOrderDt is written directly. Otherwise the value is
    ''' written through the view's row handles for highlighted rows only, so the handles follow the
    ''' grid's current sorting.
    ''' </summary>
    Private Function copyToColumn(columnName As String, value As String, copyToAll As Boolean)
        If copyToAll Then
            For Each dr In bulkOrderDt.Rows
                dr(columnName) = value
            Next
        Else
            If GridView4.GetSelectedRows.Count > 0 Then
                Dim idx() As Integer
                idx = GridView4.GetSelectedRows
                For i As Integer = 0 To idx.Length - 1
                    Dim p As Integer = idx(i)
                    If p >= 0 Then
                        GridView4.SetRowCellValue(p, columnName, value)

                    End If
                Next
            Else
                MsgBox("No rows selected!", MsgBoxStyle.Critical)
            End If
        End If

    End Function

    ''' <summary>
    ''' After a service change, the chosen carrier is looked up in the editor's own lookup data
    ''' source. The row's estimate becomes "$" plus ourRate, and its service name becomes
    ''' carrierName-parcelTypeName, for example "Carrier-Ground". If no match is found, both cells
    ''' keep their old values.
    ''' </summary>
    Private Sub GridView4_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView4.CellValueChanged
        If e.Column.FieldName = "serviceId" Then


            Dim edit As DevExpress.XtraEditors.SearchLookUpEdit = GridView4.ActiveEditor
            Dim carrierId As Integer = edit.EditValue
            Dim dt As DataTable = edit.Properties.DataSource
            Dim findRows() As DataRow = dt.Select("carrierId=" & carrierId)
            If findRows.Count > 0 Then
                Dim serviceName As String = findRows(0)("carrierName").ToString & "-" & findRows(0)("parcelTypeName").ToString

                GridView4.SetRowCellValue(e.RowHandle, "estRate", "$" & findRows(0)("ourRate").ToString)
                GridView4.SetRowCellValue(e.RowHandle, "serviceName", serviceName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds the icons for the status columns. There is a print icon for printed 1, an error icon
    ''' for printed 2, an apply icon for statusId 1 (checked only when printed is set) and a
    ''' verified icon for verifiedPackage 1.
    ''' </summary>
    Private Sub GridView4_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView4.CustomDrawCell
        If e.Column.FieldName = "printStatus" Or e.Column.FieldName = "verifiedPackage" Then
            Dim imList As New ImageList
            If Not IsDBNull(GridView4.GetRowCellValue(e.RowHandle, "printed")) Then
                If GridView4.GetRowCellValue(e.RowHandle, "printed") = 1 Then
                    imList.Images.Add(My.Resources.print_16x16)
                ElseIf GridView4.GetRowCellValue(e.RowHandle, "printed") = 2 Then
                    imList.Images.Add(My.Resources.error_16x16)
                End If
            End If

            If Not IsDBNull(GridView4.GetRowCellValue(e.RowHandle, "printed")) Then
                If GridView4.GetRowCellValue(e.RowHandle, "statusId") = 1 Then
                    imList.Images.Add(My.Resources.apply_16x16)
                End If
            End If
            If Not IsDBNull(GridView4.GetRowCellValue(e.RowHandle, "verifiedPackage")) Then
                If GridView4.GetRowCellValue(e.RowHandle, "verifiedPackage") = 1 Then
                    imList.Images.Add(My.Resources.verifiedIcon)
                End If
            End If
            ' The collected icons are combined into one context image. CalcViewInfo is then called
            ' so the cell layout accounts for the new image before drawing.
            If imList.Images.Count > 0 Then
                Dim cellInfo As GridCellInfo = TryCast(e.Cell, GridCellInfo)
                Dim textEditInfo As TextEditViewInfo = TryCast(cellInfo.ViewInfo, TextEditViewInfo)
                If (textEditInfo IsNot Nothing) Then
                    textEditInfo.ContextImage = ConstStr.CombineIcons(imList, 15)
                    textEditInfo.CalcViewInfo()
                End If
            End If


        End If
    End Sub
End Class

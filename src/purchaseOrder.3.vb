' Loads one purchase order from the server by PO id or by order id, and fills the header fields
' and the shipment, goods and notes grids. Product images then load on a background thread. Goods
' rows carry a "select" flag that the menu items set. The whole PO, or only the selected item ids,
' can then be bound to a batch through a shared dialog whose button text picks the API. The goods
' grid can also be previewed for printing through a hidden clone. Methods share orderGoodsDt,
' poid, itemSIdStr and the loading flag.
Option Compare Text
Imports System.Data.SqlClient
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraRichEdit
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports HtmlAgilityPack
Imports System.Threading
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends action=api together with the single key/value pair, then parses the reply as a JObject
    ''' and reads fields from data.basicInfo, data.shipmentInfo, data.goods and data.notes.
    ''' </summary>
    Public Function getPo(api As String, key As String, value As String)
        ProgressPanel1.Visible = True
        ' Lets the progress panel paint before the blocking request runs on the UI thread.
        Application.DoEvents()
        Dim result

        Dim dt As New DataTable
        Dim param As New Dictionary(Of String, String)

        param.Add("action", api)
        param.Add(key, value)
        Dim state As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        state = req.sendRequest(param, api)
        Dim jres As New Object
        jres = CType(JsonConvert.DeserializeObject(state.data), JObject)

        ' On a false status only the server's msg is shown, and the controls keep their previous
        ' values.
        If jres.item("status") = True Then
            ' loading stays True while controls and grids are being filled, and is cleared before
            ' the image thread starts.
            loading = True
            poIdText.Text = jres.item("data")("basicInfo")("poId").ToString()
            poNumberTxt.Text = jres.item("data")("basicInfo")("orderId").ToString()
            poDateDateEdit.Text = jres.item("data")("basicInfo")("orderCreationTime").ToString()
            creteTime.Text = jres.item("data")("basicInfo")("creationTime").ToString()
            operatorTxt.Text = jres.item("data")("basicInfo")("createdBy").ToString()
            vendorSearch.Text = jres.item("data")("basicInfo")("vCompany").ToString()
            vendorId = CInt(jres.item("data")("basicInfo")("vendorId").ToString())
            RatingControl1.EditValue = jres.item("data")("basicInfo")("rating").ToString()
            repNameTxt.Text = jres.item("data")("basicInfo")("vName").ToString()
            vcompanyTxt.Text = jres.item("data")("basicInfo")("vCompany").ToString()
            ' State, city and address are joined with no separator.
            venderAddrTxt.Text = jres.item("data")("basicInfo")("vState").ToString() + jres.item("data")("basicInfo")("vCity").ToString() + jres.item("data")("basicInfo")("vAddress").ToString()
            vPhoneTxt.Text = jres.item("data")("basicInfo")("vPhone").ToString()
            vNoteTxt.Text = jres.item("data")("basicInfo")("vNote").ToString()
            batchIdTxt.Text = jres.item("data")("basicInfo")("batchId").ToString()
            poid = jres.item("data")("basicInfo")("poId").ToString()
            ' Only the text "1" shows the received icon; any other value shows the delete icon.
            If jres.item("data")("basicInfo")("isReceived").ToString() = "1" Then
                arrivalStatusPe.Image = My.Resources.apply_16x16
            Else
                arrivalStatusPe.Image = My.Resources.delete_16x16
            End If

            Dim ali As String = jres.item("data")("basicInfo")("aliSellerId").ToString()

            ' The seller button is hidden when aliSellerId is empty, and otherwise shows that id
            ' as its text.
            If ali = "" Then
                wangwangBtn.Visible = False
            Else
                wangwangBtn.Visible = True
                wangwangBtn.Text = ali
            End If
            rNameTxt.Text = jres.item("data")("basicInfo")("fullName").ToString()
            rAddrTxt.Text = jres.item("data")("basicInfo")("address").ToString & jres.item("data")("basicInfo")("phone").ToString
            dt = JsonConvert.DeserializeObject(Of DataTable)(jres.Item("data").item("shipmentInfo").ToString)
            shipmentDgv.DataSource = dt
            orderGoodsDt = New DataTable
            orderGoodsDt = JsonConvert.DeserializeObject(Of DataTable)(jres.Item("data").item("goods").ToString)

            ' Columns the server does not send are added after deserialization: a Boolean select
            ' flag for row picking, two byte-array columns that receive URL and local images, and
            ' an untyped vsb column.
            orderGoodsDt.Columns.Add("select", Type.GetType("System.Boolean"))
            orderGoodsDt.Columns.Add("image", Type.GetType("System.Byte[]"))
            orderGoodsDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
            orderGoodsDt.Columns.Add("vsb")
            orderNoteDt = New DataTable
            orderNoteDt = JsonConvert.DeserializeObject(Of DataTable)(jres.Item("data").item("notes").ToString)

            ' New columns start as DBNull, so each row is set explicitly; the filter "select =
            ' True" in partialBindBtn_Click depends on select holding real Booleans.
            For Each drr As DataRow In orderGoodsDt.Rows
                drr("select") = False
                drr("vsb") = 0
            Next

            oGoodsDgv.DataSource = orderGoodsDt
            orderNoteGc.DataSource = orderNoteDt

            loading = False
            ' Started only after the goods table is bound, because loadImg reads orderGoodsDt.
            Dim loadTh As New Threading.Thread(AddressOf loadImg)
            loadTh.Start()

        Else
            MsgBox(jres.item("msg").ToString, MsgBoxStyle.Critical)
        End If
        ProgressPanel1.Visible = False
        Return result
    End Function
    ''' <summary>
    ''' Runs off the UI thread. It downloads URL images into a copy of the goods table, then uses
    ''' Invoke to swap that copy in on the UI thread. Local imgPath images are loaded afterwards
    ''' into the picture column of the newly bound table.
    ''' </summary>
    Private Sub loadImg()
        ogd = orderGoodsDt.Copy
        loadUrlImgToDt(ogd, "productImgUrl", "image")
        Invoke(New loadImgsub(AddressOf updataUI))
        loadImgToDataTable(orderGoodsDt, "imgPath", "picture", Me)
    End Sub
    Private Sub updataUI()

        ' The bound table is replaced by a copy of ogd, so select ticks made on the grid while the
        ' download ran take the values from ogd.
        orderGoodsDt = ogd.Copy
        oGoodsDgv.DataSource = orderGoodsDt
    End Sub
    Private Sub loadInventoryEntryImg()
        loadImgToDataTable(entryDt, "imgPath", "image", Me)
    End Sub



    ''' <summary>
    ''' Loads by the order number typed in poNumberTxt; unlike the PO-id button, it does not call
    ''' reset first.
    ''' </summary>
    Private Sub importFromAli_Click(sender As Object, e As EventArgs)
        Dim ali As String = poNumberTxt.Text
        If ali = "" Then
            MsgBox("Ali order id can not be empty", MsgBoxStyle.Critical)
        Else
            getPo("getPoDetailByOrderId", "orderId", ali)
        End If

    End Sub
    Private Sub loadlocalInvimg()
        ' BeginInvoke queues loadInvImg on the UI thread and returns without waiting.
        BeginInvoke(New loadImgsub(AddressOf loadInvImg))
    End Sub
    Private Sub loadInvImg()
        loadImgToDataTable(invDt, "imgPath", "img", Me)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        poid = poIdText.Text
        If poid = "" Then
            MsgBox("po id can not be empty!", MsgBoxStyle.Critical)
        Else
            ' CDbl raises an exception for non-numeric text, so only numeric ids reach this
            ' comparison.
            If CDbl(poid) <= 0 Then
                MsgBox("po id must gerater than 0", MsgBoxStyle.Critical)
            Else
                reset()
                getPo("getPoDetailByPoId", "poId", poid)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Empties the entry and inventory tables and hides their panel so rows from a previous PO are
    ''' not shown with the new one.
    ''' </summary>
    Private Sub reset()
        entryDt.Rows.Clear()
        invDt.Rows.Clear()
        HideFinishedBtn.Text = "Hide Finished"
        entryInvPanel.Hide()
    End Sub
    ''' <summary>
    ''' Builds a comma list of productID values; ids starts as Nothing, so productIDs 11 and 12 give
    ''' ",11,12", which the trim turns into "11,12".
    ''' </summary>
    Private Sub matchProduct()
        If orderGoodsDt.Rows.Count <> 0 Then
            Dim ids As String
            For Each drr As DataRow In orderGoodsDt.Rows
                ids = ids & "," & drr("productID")
            Next
            ids = ids.Trim(","c)
            Dim mForm As New skuRelation

            mForm.Owner = Owner
            mForm.MdiParent = MdiParent
            mForm.FormBorderStyle = FormBorderStyle.None
            mForm.productId = ids
            ' The form is shown and painted before loadAliProduct runs, so it is visible while the
            ' products load.
            mForm.Show()
            Application.DoEvents()
            mForm.loadAliProduct(ids)
        Else
            MsgBox("No product need to process!", MsgBoxStyle.Critical)
            Return
        End If
    End Sub

    Private Sub AddAllToBatchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAllToBatchToolStripMenuItem.Click
        ' Moving focus away and back posts any value still in an editor into the data table before
        ' it is read.
        GridView2.MoveNext()
        GridView2.MovePrev()
        If poid = "" Then
            MsgBox("purchase order Id can not be empty!")
            Return
        End If
        bindPoIdTxt.Text = poid
        Dim param As New Dictionary(Of String, String)
        param.Add("action", "getTransportationBatchInfo")
        param.Add("isOpen", "1")
        Dim req As New callaliaRequest
        ' Requests batches with isOpen=1 for the batchList editor used by the shared dialog.
        req.getTransportationBatchInfo(batchList, param)
        LabelControl6.Text = "PO id:"
        ' This text makes bindPoAlltoBatchBtn_Click take the whole-PO branch.
        bindPoAlltoBatchBtn.Text = "Bind PO"
        bindbatchForm.Show()
    End Sub

    Private Sub bindPoAlltoBatchBtn_Click(sender As Object, e As EventArgs) Handles bindPoAlltoBatchBtn.Click
        Dim batchId As String = Convert.ToString(batchList.EditValue)
        If batchId = "" Then
            MsgBox("Please select a batch Id", MsgBoxStyle.Critical)
            Return
        End If
        Dim api As String
        Dim key As String
        Dim vas As String
        ' The dialog's button text chooses the call: "Bind PO" sends poId from bindPoIdTxt, and
        ' "Partial Binding" sends itemsId from itemSIdStr. Both send the selected batchId.
        If bindPoAlltoBatchBtn.Text = "Bind PO" Then
            '  bindPoTobatch & poId & sellerid & batchId
            api = "bindPoTobatch"
            key = "poId"
            vas = bindPoIdTxt.Text.Trim
        ElseIf bindPoAlltoBatchBtn.Text = "Partial Binding" Then
            ' bindItemsTobatch & itemId & sellerid & batchId
            If itemSIdStr = "" Then
                MsgBox("Please select Items what are needed to bind to this batch", MsgBoxStyle.Critical)
                Return
            End If
            api = "bindItemsTobatch"
            key = "itemsId"
            vas = itemSIdStr
        End If
        Dim param As New Dictionary(Of String, String)
        param.Add("action", api)
        param.Add(key, vas)
        param.Add("batchId", batchId)
        Dim state As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        state = req.sendRequest(param, api)
        Dim jres As New Object
        jres = CType(JsonConvert.DeserializeObject(state.data), JObject)
        If jres.item("status") = True Then
            ' The dialog closes only on success, but the server message is shown in both cases.
            bindbatchForm.Close()
        End If
        MsgBox(jres.item("msg").ToString, MsgBoxStyle.OkOnly)
    End Sub

    Private Sub partialBindBtn_Click(sender As Object, e As EventArgs) Handles partialBindBtn.Click
        GridView2.MoveNext()
        GridView2.MovePrev()
        bindPoAlltoBatchBtn.Text = "Partial Binding"
        ' Relies on every row having a Boolean select value, set when getPo loaded the goods.
        Dim selectDrrs As DataRow() = orderGoodsDt.Select("select = True")
        If selectDrrs.Count = 0 Then
            MsgBox("At leash select a row! ", MsgBoxStyle.Critical)
            Return
        End If
        ' Rebuilt on every call; for ids 5 and 9 it becomes "5,9". The text box shows only the
        ' count, because the ids travel in itemSIdStr.
        itemSIdStr = ""
        For Each drr As DataRow In selectDrrs
            If itemSIdStr = "" Then
                itemSIdStr = drr("id")
            Else
                itemSIdStr = itemSIdStr & "," & drr("id")
            End If
        Next
        bindPoIdTxt.Text = "selected " & selectDrrs.Count & " Items"
        Dim param As New Dictionary(Of String, String)
        param.Add("action", "getTransportationBatchInfo")
        param.Add("isOpen", "1")
        Dim req As New callaliaRequest
        req.getTransportationBatchInfo(batchList, param)
        bindbatchForm.Show()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs)
        For Each drr As DataRow In orderGoodsDt.Rows
            drr("select") = True
        Next
        MsgBox(orderGoodsDt.Rows.Count & " Rows selected!", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Inverts each row's flag, so with 3 of 5 rows ticked the other 2 end up ticked.
    ''' </summary>
    Private Sub SelectOthersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectOthersToolStripMenuItem.Click
        For Each drr As DataRow In orderGoodsDt.Rows
            If drr("select") = True Then
                drr("select") = False
            Else
                drr("select") = True
            End If

        Next
        MsgBox("success", MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Works on a clone, so the visCol calls and printing settings change the clone's view and not
    ''' the visible grid. visCol is called with False before the preview and with True after it,
    ''' then the clone is disposed.
    ''' </summary>
    Private Sub exportToPrint()

        Dim printGrid As New GridControl
        printGrid = CloneGrid(oGoodsDgv)
        visCol(printGrid.MainView, False)

        Dim pSystem As New PrintingSystem()
        Dim link As New PrintableComponentLink()

        pSystem.Links.AddRange(New Object() {link})


        link.Component = printGrid
        link.PrintingSystem = pSystem
        link.PrintingSystemBase = pSystem


        link.PaperKind = System.Drawing.Printing.PaperKind.Letter
        link.PageHeaderFooter = False
        link.Margins.Top = 5
        link.Margins.Bottom = 5
        link.Margins.Left = 2
        link.Margins.Right = 2

        AddHandler link.CreateReportHeaderArea, AddressOf link_CreateReportHeaderArea
        ' Opens a preview of the clone with Letter paper, narrow margins and no page header or
        ' footer; the header comes from link_CreateReportHeaderArea.
        link.ShowPreview()
        visCol(printGrid.MainView, True)
        printGrid.Dispose()
    End Sub
    Private Function CloneGrid(ByVal sourceGrid As GridControl) As GridControl
        Dim newGrid As New GridControl()
        newGrid.MainView = New DevExpress.XtraGrid.Views.Grid.GridView(newGrid)
        newGrid.MainView.Assign(sourceGrid.MainView, False)

        ' The clone is added to the form invisibly and shares the source's data source, so it
        ' prints the same rows.
        Controls.Add(newGrid)
        newGrid.Visible = False
        newGrid.DataSource = sourceGrid.DataSource
        Return newGrid
    End Function

    Private Sub link_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        ' Combines the PO id, number and date with the current time and User_Name, drawn in bold
        ' on one 18-unit strip across the page width.
        Dim reportHeader As String = "PO id: " & poIdText.Text & "     PO #: " & poNumberTxt.Text & " PO date:" & poDateDateEdit.Text & "  Print:" & Now & " By:" & User_Name
        e.Graph.StringFormat = New BrickStringFormat(StringAlignment.Near)

        e.Graph.Font = New Font("Arial", 10, FontStyle.Bold)
        Dim r As New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 18)
        e.Graph.DrawString(reportHeader, Color.Black, r, DevExpress.XtraPrinting.BorderSide.None)
    End Sub

End Class

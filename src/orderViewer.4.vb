' Drives the order detail control's secondary actions: lazy loading of product pictures, notes,
' holds, refunds, splits, cancellation, deletion and opening related windows. Notes, receipt
' marking and deletion share one pattern: build an action dictionary, send it through
' callaliaRequest, parse the JSON body and branch on its "status" field. Split, hold, refund and
' cancel hand their work to embedded user controls or ConstStr and only show or hide panels here.
' Most actions read the shared mainOrderId, so the order must be loaded first. Text comparison
' mode makes every "=" string test below case-insensitive.
Option Compare Text

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class orderViewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub XtraTabControl3_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl3.SelectedPageChanged
        ' Pictures are fetched only when the second tab is opened. A row whose picture is not
        ' DBNull is skipped, so each image is downloaded at most once per load.
        If platformGoodsDt.Rows.Count = 0 Then Return
        If XtraTabControl3.SelectedTabPage.Name = "XtraTabPage2" Then
            For Each platformGoodsDr As DataRow In platformGoodsDt.Rows
                If IsDBNull(platformGoodsDr("picture")) Then
                    'it has url Load it
                    Dim itemurl As String = platformGoodsDr("imageUrl").ToString
                    ' An empty URL ends the whole handler, not just this row, so rows after it
                    ' keep DBNull pictures until the tab is selected again.
                    If itemurl = "" Then Exit Sub
                    Try
                        ' The image is downloaded and converted to bytes, then cached in the row's
                        ' "picture" column for the grid to display.
                        platformGoodsDr("picture") = ConstStr.ImageToByte(ConstStr.GetImageFromURL(itemurl))
                    Catch ex As Exception
                        ' A failed download stores Nothing rather than raising, so one bad URL
                        ' does not stop the remaining rows.
                        platformGoodsDr("picture") = Nothing
                    End Try

                End If

            Next
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        sellerNotePnl.BringToFront()
        sellerNotePnl.Show()
    End Sub

    Private Sub orderNoteSubmitBtn_Click(sender As Object, e As EventArgs) Handles orderNoteSubmitBtn.Click
        ' This stays Nothing until a checked item is appended, which is what the IsNothing test
        ' below relies on.
        Dim checkedOrderIds As String

        Dim newNote As String = sellerNoteTxt.Text.Trim
        If newNote = "" Then
            MsgBox("Please type in order note 请输入订单备注", MsgBoxStyle.Critical)
            Exit Sub
        End If
        'Loop through all the order id in the list to found out which one is checked
        For i = 0 To noteOrderList.Items.Count - 1
            If noteOrderList.GetItemChecked(i) Then
                ' Ids are joined with a trailing comma, e.g. items 101 and 102 give "101,102,".
                checkedOrderIds &= noteOrderList.Items(i).ToString & ","
            End If
        Next

        If IsNothing(checkedOrderIds) Then
            MsgBox("Please select order id!请选择需要增加备注的订单号", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Strips the outer commas, turning "101,102," into "101,102" for the server.
        checkedOrderIds = checkedOrderIds.Trim(",")

        Dim param As New Generic.Dictionary(Of String, String)
        param.Add("action", "addOrderNote")
        param.Add("orderIds", checkedOrderIds)
        param.Add("note", newNote)

        Dim returnobj As New callaliaRequest.Getresponse

        Dim requester As New callaliaRequest
        returnobj = requester.sendRequest(param, "addOrderNote")
        Dim j As Object = New Object
        ' The response body must be a JSON object. Its "status" decides success and "msg" carries
        ' the server's error text.
        j = CType(JsonConvert.DeserializeObject(returnobj.data), JObject)
        If j("status") = True Then
            ' On success the note is copied into serllerNoteTxt, a different control from the
            ' sellerNoteTxt it was typed into.
            serllerNoteTxt.Text = newNote
                MsgBox("success!", MsgBoxStyle.Information)
            sellerNotePnl.Hide()
        Else
            MsgBox(j("msg"), MsgBoxStyle.Critical)
        End If


    End Sub

    Private Sub lastMsgTransBtn_Click(sender As Object, e As EventArgs) Handles lastMsgTransBtn.Click
        Dim customerMsg As String = lastMsgTxt.Text.Trim
        ' translate reports success by its return value and leaves its output in the shared
        ' ConstStr.translatedTxt. That field must be read only after a True result.
        Dim result As Boolean = ConstStr.translate(customerMsg)
        If result = False Then
            Exit Sub
        End If
        lastMsgTxt.Text = ConstStr.translatedTxt
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim customerMsg As String = sellerNoteTxt.Text.Trim
        Dim result As Boolean = ConstStr.translate(customerMsg)
        If result = False Then
            Exit Sub
        End If
        ' The translation replaces the typed note in place, so the original text is lost.
        sellerNoteTxt.Text = ConstStr.translatedTxt
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim customerMsg As String = orderNoteTxt.Text.Trim
        Dim result As Boolean = ConstStr.translate(customerMsg)
        If result = False Then
            Exit Sub
        End If
        orderNoteTxt.Text = ConstStr.translatedTxt
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles sellerNoteListBtn.Click
        ' The list panel opens only when notes were loaded. With none, the click does nothing.
        If sellerNotesDt.Rows.Count > 0 Then
            msgDetailPnl.Show()
        End If

    End Sub

    Private Sub OpenLinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenLinkToolStripMenuItem.Click
        If GridView1.GetSelectedRows.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Only the first selected row is used when several are selected.
        Dim i As Integer = GridView1.GetSelectedRows(0)
        Dim itemUrl As String = GridView1.GetRowCellValue(i, "itemWebUrl").ToString
        ' Quotes in the URL become %22 so they cannot close the quoted argument. For example, a"b
        ' is passed as a%22b.
        Process.Start("chrome.exe", "--new-window """ & itemUrl.Replace("""", "%22") & """")


    End Sub





    Private Sub holdBtn_Click(sender As Object, e As EventArgs) Handles holdBtn.Click

        ' "1" marks a held order. Its stored reason, note, user and time are passed so the hold
        ' control shows the existing hold. holdReasonId must then be numeric text for CInt.
        If orderInfo("onHold").ToString = "1" Then

            HoldOrder1.loadHoldOrderInfo(mainOrderId, True, CInt(orderInfo("holdReasonId").ToString), orderInfo("holdNote").ToString, orderInfo("holdBy").ToString, orderInfo("holdTime").ToString)
        Else
            ' Not held: -1 and empty strings give the hold control a blank form.
            HoldOrder1.loadHoldOrderInfo(mainOrderId, False, -1, "", "", "")
        End If

        holdOrderPnl.Show()
    End Sub

    Private Sub RefundBtn_Click(sender As Object, e As EventArgs) Handles RefundBtn.Click
        ' setOrderId returning False keeps the refund panel hidden.
        Dim result As Boolean = IssueRefund1.setOrderId(currentOrderIds)

        If result = False Then
            Exit Sub
        End If
        sendRefundPnl.Show()
        sendRefundPnl.BringToFront()
    End Sub

    Private Sub orderViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets other threads update this control's UI without the cross-thread exception.
        CheckForIllegalCrossThreadCalls = False
        loadPnl.BringToFront()
    End Sub

    Private Sub splitBtn_Click(sender As Object, e As EventArgs) Handles splitBtn.Click
        splitOrderPnl.Show()
        splitOrderPnl.BringToFront()
    End Sub

    Private Sub splitSubmitBtn_Click(sender As Object, e As EventArgs) Handles splitSubmitBtn.Click
        Dim checkedOrderIds As String


        'Loop through all the order id in the list to found out which one is checked
        For i = 0 To demergeList.Items.Count - 1
            If demergeList.GetItemChecked(i) Then
                checkedOrderIds &= demergeList.Items(i).ToString & ","
            End If
        Next
        ' With nothing checked, the split is skipped and the order is not reloaded.
        If IsNothing(checkedOrderIds) Then Exit Sub
        checkedOrderIds = checkedOrderIds.Trim(",")

        If ConstStr.splitOrder(mainOrderId, checkedOrderIds) Then
            splitOrderPnl.Hide()
        End If


        ' The order is reloaded whether or not the split succeeded, so the screen reflects the
        ' server's current state.
        loadOrder(mainOrderId, parrentForm)
    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs)
        loadOrder(orderIdTxt.Text.Trim, parrentForm)
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles cancelBtn.Click
        Dim result As Boolean = OrderCancellationRequest1.setOrderId(mainOrderId)

        If result = False Then
            Exit Sub
        End If
        cancelPnl.Show()
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim order As New order

        order.Owner = parrentForm
        order.MdiParent = parrentForm.MdiParent
        order.FormBorderStyle = FormBorderStyle.None
        order.clearSearchField()
        ' The form is shown and given the order id before loadOrder runs. DoEvents lets it paint
        ' first.
        order.Show()
        order.Text = "Order ID:" & mainOrderId & " Detail"
        order.oId = mainOrderId
        Application.DoEvents()
        order.loadOrder()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        Dim search As New order

        search.Owner = parrentForm
        search.MdiParent = parrentForm.MdiParent
        search.FormBorderStyle = FormBorderStyle.None
        search.Show()
        search.clearSearchField()
        ' The new search form is pre-filled with this order's username, so the search lists that
        ' customer's orders.
        search.usernameTxtEdit.Text = userNameTxt.Text

        Application.DoEvents()

        search.search()
    End Sub

    Private Sub reviewBtn_Click(sender As Object, e As EventArgs) Handles reviewBtn.Click
        Dim viewfeedback As New feedbackviewer
        ' The feedback window binds directly to this control's feedbackDt and is shown modally.
        viewfeedback.feedbackDGV.DataSource = feedbackDt


        viewfeedback.ShowDialog()

    End Sub

    Private Sub SkuInfoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If GridView4.SelectedRowsCount = 0 Then
            MsgBox("Please select a item", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The focused row is read, not the first selected one, and an empty cleanSku aborts
        ' quietly.
        Dim sku As String = GridView4.GetFocusedRowCellValue("cleanSku").ToString
        If sku = "" Then Exit Sub
        SkuInfo1.skuTxt.Text = sku

        ' The panel opens only when the SKU lookup succeeds.
        If SkuInfo1.getSkuInfo(sku) = False Then
            Exit Sub
        End If
        'load  the user control to the panel

        SkuInfo1.Height = skuInfoPanel.Height
        skuInfoPanel.Show()


    End Sub

    Private Sub orderListTxt_DoubleClick(sender As Object, e As EventArgs)
        'Load order
        loadOrder(orderListTxt.Text.Trim, parrentForm)
    End Sub

    Private Sub newAfterSaleBtn_Click(sender As Object, e As EventArgs)

        Dim newCreateOrder As New createOrder
        newCreateOrder.Owner = CType(Parent, Form)
        newCreateOrder.MdiParent = ParentForm.MdiParent
        newCreateOrder.FormBorderStyle = FormBorderStyle.None
        ' The new order is linked to this one through relatedOrderIdTxt, and orderTypeCb is set to
        ' its second entry.
        newCreateOrder.relatedOrderIdTxt.Text = orderIdTxt.Text
        newCreateOrder.orderTypeCb.SelectedIndex = 1
        newCreateOrder.ReasonTxt.Focus()
        newCreateOrder.Show()
        My.Application.DoEvents()
        newCreateOrder.loadOrder()
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub


    Private Sub pReadyBtn_Click(sender As Object, e As EventArgs)
        Dim param As New Generic.Dictionary(Of String, String)
        param.Add("action", "markReceivedOrderInfo")
        param.Add("orderId", mainOrderId)
        Dim returnobj As New callaliaRequest.Getresponse
        Dim requester As New callaliaRequest

        returnobj = requester.sendRequest(param, "markReceivedOrderInfo")
        Dim j As Object = New Object
        j = CType(JsonConvert.DeserializeObject(returnobj.data), JObject)
        If j("status") = True Then
            ' On success the button hides so the same order cannot be marked twice from this view.
            pReadyBtn.Visible = False
            MsgBox("success!", MsgBoxStyle.Information)
            sellerNotePnl.Hide()
        Else

            MsgBox(j("msg"), MsgBoxStyle.Critical)

        End If
    End Sub

    Private Sub shipmentTc_Click(sender As Object, e As EventArgs) Handles shipmentTc.Click

    End Sub

    Private Sub deleteBtn_Click(sender As Object, e As EventArgs)
        ' Only an explicit No cancels. Yes goes ahead with the request.
        If MsgBox("Please confirm you want to permanently delete this orde!请确认你永久性的删除此订单！ ", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim param As New Generic.Dictionary(Of String, String)
        param.Add("action", "deleteOrder")
        param.Add("orderId", mainOrderId)
        Dim returnobj As New callaliaRequest.Getresponse
        Dim requester As New callaliaRequest

        returnobj = requester.sendRequest(param, "deleteOrder")
        Dim j As Object = New Object
        j = CType(JsonConvert.DeserializeObject(returnobj.data), JObject)
        If j("status") = True Then
            ' A successful delete only hides pReadyBtn. The rest of the view still shows the
            ' deleted order.
            pReadyBtn.Visible = False

            MsgBox("success!", MsgBoxStyle.Information)
        Else

            MsgBox(j("msg"), MsgBoxStyle.Critical)

        End If
    End Sub

    ''' <summary>The order's panels can be used only while a valid order is shown.</summary>
    Private Sub setPanelStatus(status As Boolean)
        ' Only direct children of GroupBox1 are toggled. Nested controls follow because WinForms
        ' disables the children of a disabled container.
        For Each c As Control In GroupBox1.Controls
            c.Enabled = status
        Next
    End Sub
End Class

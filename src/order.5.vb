' Event handlers for an order-management form. Actions such as manual verification, voiding a
' label, deleting a SKU and syncing an order all follow one path: build a parameter dictionary,
' send it through callaliaRequest, parse the reply as JSON with "status" and "msg", and on success
' call loadOrder to refresh the view. Other handlers validate edits in the goods grid, enable
' context-menu items from ActiveOrderStatus, copy fields to the clipboard, open links in Chrome,
' and custom-draw order-list cells. Shared state includes ActiveOrderId, ActiveOrderStatus, oId,
' fulfillListDt and mainOrderId. Option Compare Text makes every string "=" and "<>" below
' case-insensitive.
Option Compare Text

Imports DevExpress.Printing.Core
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports CallaLia.ConstStr
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Keeps an edited expectQty between 0 and what is still unshipped for that fulfillment line,
    ''' found in fulfillListDt by the row's id. If the lookup does not return exactly one row, the
    ''' edit is accepted unchecked.
    ''' </summary>
    Private Sub GridView4_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView4.ValidatingEditor
        Dim pView As GridView = TryCast(sender, GridView)
        If pView.FocusedColumn.FieldName = "expectQty" Then
            Dim id As String = GridView4.GetRowCellValue(pView.FocusedRowHandle, "id")
            ' The filter expression is built by appending the raw id value to "id=".
            Dim sArray() As DataRow = fulfillListDt.Select("id=" & id)
            If (sArray.Count = 1) Then
                Dim dr As DataRow = sArray(0)
                ' Val turns non-numeric or empty text into 0. For example, shipQuantity 5 and
                ' hasSent 2 give max 3, so 4 or -1 is rejected while 0 to 3 pass.
                Dim max As Integer = Val(dr.Item("shipQuantity")) - Val(dr.Item("hasSent"))
                If (e.Value > max Or e.Value < 0) Then
                    e.Valid = False
                    e.ErrorText = "can not greater than " & max
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to mark the active order's goods as verified by hand. The parameters are
    ''' built first, but nothing is sent until an order is selected and the user confirms.
    ''' </summary>
    Private Sub ManaulVerifedBtn_Click(sender As Object, e As EventArgs) Handles ManaulVerifedBtn.Click
        Dim paramList As New Dictionary(Of String, String)
        paramList.Add("action", "manualVerificaction")
        paramList.Add("orderId", ActiveOrderId)
        paramList.Add("key", "goodsVerification")
        If (ActiveOrderId <> "") Then
            If (MsgBox("Please confirm you wanto verify this order goods manually ~" & Chr(13) & "  order Id: " & ActiveOrderId, MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                Return
            End If
        Else
            MsgBox("Please select an order that you want to process!", MsgBoxStyle.Critical)
            Return
        End If
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(paramList, "manualVerificaction")
        Dim result As Object = New Object
        ' The reply body is parsed as a JSON object. Its "status" decides between reloading the
        ' order and showing the server's "msg".
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If (result.item("status") = True) Then
            loadOrder()
        Else
            MsgBox(result.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Reprints the label with False. The PDF menu item further down calls the same routine with
    ''' True.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles rePrintBtn.Click
        rePrintLabelFunction(False)
    End Sub

    Private Sub noteBtn_Click(sender As Object, e As EventArgs) Handles noteBtn.Click
        Notepanel.Hide()
    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        Notepanel.Show()
    End Sub

    ''' <summary>
    ''' Voids the shipping label of the first selected shipment row. After the user confirms, the id
    ''' is sent with action voidShippingLabel.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles voidLabelBtn.Click
        If (GridView6.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView6.GetSelectedRows()(0)
        Dim id As String = GridView6.GetRowCellValue(i, "id").ToString
        If (id = "") Then
            MsgBox("shipment Id can not be empty!", MsgBoxStyle.Critical)
            Return
        End If
        If (XtraMessageBox.Show("Please ensure you want to void this shippin lable: Tracking Number:" & Chr(13) & Chr(10) & GridView6.GetRowCellValue(i, "shipmentTrackingNumber").ToString & Chr(13) & Chr(10) & "With void this label,this order status will change to [Awating for shipment]. " & Chr(13) & Chr(10) & "If you want to cancel this order ,you just need refresh0 order. The order status is synchronized from Sell Platform!", "Confirmation", MessageBoxButtons.YesNo)) = DialogResult.No Then
            Return
        End If
        Dim paramList As New Dictionary(Of String, String)
        paramList.Add("action", "voidShippingLabel")
        paramList.Add("id", id)
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(paramList, "voidShippingLabel")

        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If (result.item("status") = True) Then
            ' The order is reloaded before the server message is shown, so the changed status is
            ' already visible behind the message box.
            loadOrder()
            MsgBox(result.item("msg").ToString, MsgBoxStyle.Information)
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub GridView6_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView6.CustomDrawCell
        ' All shipment-cell styling is delegated to ConstStr.shipmentStyle, which is given this
        ' view and its grid control.
        ConstStr.shipmentStyle(e, GridView6, fulfillmentLogGC)

    End Sub

    Private Sub addNewBtn_Click(sender As Object, e As EventArgs) Handles addNewBtn.Click
        ' Labels the shared action button "add New" before the SKU panel opens, so the panel is in
        ' add mode rather than revise mode.
        ActionBtn.Text = "add New"
        SkuPanel.Show()
    End Sub

    ''' <summary>
    ''' Deletes the first selected product row from the order on the server, after confirmation,
    ''' then reloads the order.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles deleteProductBtn.Click
        If (GridView3.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView3.GetSelectedRows()(0)
        Dim productId As String = GridView3.GetRowCellValue(i, "id").ToString
        If (XtraMessageBox.Show("Do you want to delete this product form this order?", "Confirmation", MessageBoxButtons.YesNo)) = DialogResult.No Then
            Return
        End If
        Dim paramList As New Dictionary(Of String, String)
        paramList.Add("action", "deleteOrderSku")
        paramList.Add("productId", productId)
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(paramList, "deleteOrderSku")

        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If (result.item("status") = True) Then
            loadOrder()
            MsgBox("success!")
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub orderListContext_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles orderListContext.Opening
        ' Revising or deleting items is offered only while ActiveOrderStatus is 1. Any other
        ' status disables both menu items each time the menu opens.
        If (ActiveOrderStatus <> 1) Then
            reviseItemBtn.Enabled = False
            deleteProductBtn.Enabled = False
        Else
            reviseItemBtn.Enabled = True
            deleteProductBtn.Enabled = True
        End If
    End Sub

    Private Sub GoodsContext_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GoodsContext.Opening
        ' With nothing selected the menu opens with its items left as they were last set.
        If (GridView4.SelectedRowsCount = 0) Then
            Return
        End If
        If (ActiveOrderStatus <> 1) Then
            reverifyBtn.Enabled = False
            ManaulVerifedBtn.Enabled = False
        Else
            reverifyBtn.Enabled = True
            ManaulVerifedBtn.Enabled = True
        End If
        If (GridView4.GetSelectedRows().Count = 0) Then
            CopyPersonalitionToolStripMenuItem.Enabled = False
        End If
        ' Only the first selected goods row decides whether "copy personalization" is enabled,
        ' based on whether its personalization text is empty.
        Dim i As Integer = GridView4.GetSelectedRows()(0)
        Dim row As String = GridView4.GetRowCellValue(i, "personalization").ToString
        If (row <> "") Then
            CopyPersonalitionToolStripMenuItem.Enabled = True
        Else
            CopyPersonalitionToolStripMenuItem.Enabled = False
        End If

    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles moCopyBtn.Click
        SimpleButton1.Enabled = False
        ' The guard skips empty text, which Clipboard.SetText rejects. The copied text is trimmed.
        If (rorderId.Text <> "") Then
            My.Computer.Clipboard.SetText(rorderId.Text.Trim)
        End If
        SimpleButton1.Enabled = True
    End Sub

    Private Sub biCopyBtn_Click(sender As Object, e As EventArgs) Handles biCopyBtn.Click
        If (Rusername.Text <> "") Then
            My.Computer.Clipboard.SetText(Rusername.Text.Trim)
        End If
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If (OrderNotME.Text <> "") Then
            My.Computer.Clipboard.SetText(OrderNotME.Text.Trim)
        End If
    End Sub

    Private Sub phoneCopyBtn_Click(sender As Object, e As EventArgs) Handles phoneCopyBtn.Click
        If (NewAddrMe.Text <> "") Then
            My.Computer.Clipboard.SetText(NewAddrMe.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Opens the selected product's itemWebUrl in a new Chrome window by launching chrome.exe
    ''' directly.
    ''' </summary>
    Private Sub OpenLinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenLinkToolStripMenuItem.Click
        If (GridView3.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView3.GetSelectedRows()(0)
        Dim invent As String = GridView3.GetRowCellValue(i, "itemWebUrl").ToString

        Process.Start("chrome.exe", "--new-window " & invent)
    End Sub

    Private Sub TrackPackageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrackPackageToolStripMenuItem.Click
        If (GridView6.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView6.GetSelectedRows()(0)
        Dim TrackingNumber As String = GridView6.GetRowCellValue(i, "shipmentTrackingNumber").ToString
        ' Each shipment row stores its own tracking URL prefix, and the tracking number is
        ' appended to it.
        Dim TrackLink As String = GridView6.GetRowCellValue(i, "trackLink").ToString & TrackingNumber
        Process.Start("chrome.exe", "--new-window " & TrackLink)
    End Sub

    ''' <summary>
    ''' Draws status icons into the orderId cell and highlights stale creation dates.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

        If (e.Column.FieldName = "orderId") Then
            ' Rows whose shippingVerification is DBNull get no icons at all. The same value is
            ' then compared with 0 below.
            If IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "shippingVerification")) Then
                Return
            End If
            ' Icons are added in a fixed order: unverified shipping, address error, missing or
            ' ready info, goods error, expedite, picked up, then design confirmed or partial. The
            ' combined strip follows that order.
            Dim ListOfIcons As New ImageList
            If (GridView1.GetRowCellValue(e.RowHandle, "shippingVerification") = 0) Then
                ListOfIcons.Images.Add(My.Resources.checkbox_16x16)
            End If
            If (GridView1.GetRowCellValue(e.RowHandle, "addressVerification") = 1) Then
                ListOfIcons.Images.Add(My.Resources.addressError16)
            End If
            If (GridView1.GetRowCellValue(e.RowHandle, "missedInfo").ToString = "1") Then
                ListOfIcons.Images.Add(My.Resources.infoMiss)
            ElseIf (GridView1.GetRowCellValue(e.RowHandle, "missedInfo").ToString = "2") Then
                ListOfIcons.Images.Add(My.Resources.infoReady)
            End If
            If (GridView1.GetRowCellValue(e.RowHandle, "goodsVerification") = 1) Then
                ListOfIcons.Images.Add(My.Resources.itemerror16)
            End If
            If (GridView1.GetRowCellValue(e.RowHandle, "expedite") = 1) Then
                ListOfIcons.Images.Add(My.Resources.expedite2020)
            End If
            ' Because of Option Compare Text, this status name matches regardless of letter case.
            If (GridView1.GetRowCellValue(e.RowHandle, "genericStatusName") = "Picked Up(confirmed)") Then
                ListOfIcons.Images.Add(My.Resources.apply_16x16)
            End If
            If (GridView1.GetRowCellValue(e.RowHandle, "designConfirmed") = 1) Then
                ListOfIcons.Images.Add(My.Resources.palette_16x16)
            ElseIf (GridView1.GetRowCellValue(e.RowHandle, "designConfirmed") = -1) Then
                ListOfIcons.Images.Add(My.Resources.partialFinish)
            End If
            If (ListOfIcons.Images.Count > 0) Then
                Dim ViewInfo As GridCellInfo = TryCast(e.Cell, GridCellInfo)
                Dim ecv As TextEditViewInfo = TryCast(ViewInfo.ViewInfo, TextEditViewInfo)
                If ecv IsNot Nothing Then
                    ' The collected icons are merged into one context image. CalcViewInfo then
                    ' recomputes the editor's layout so the text is placed next to the new image.
                    ecv.ContextImage = ConstStr.CombineIcons(ListOfIcons, 15)
                    ecv.CalcViewInfo()
                End If
            End If
        ElseIf (e.Column.FieldName = "creationDate") Then
            If IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "creationDate")) Then
                Return
            End If
            Dim dates As String = GridView1.GetRowCellValue(e.RowHandle, "creationDate").ToString
            ' Both dates are reduced to midnight, so only calendar days count. An order created
            ' yesterday at 23:59 and viewed today at 00:01 gives Days = 1 and is drawn red and
            ' bold; one created earlier today gives 0 and stays normal.
            Dim thattime As Date = Convert.ToDateTime(dates).Date
            Dim today As Date = Convert.ToDateTime(DateTime.Now.Date)
            Dim diff As TimeSpan = today - thattime
            If (diff.Days >= 1) Then
                e.Appearance.ForeColor = Color.Red
                e.Appearance.FontStyleDelta = FontStyle.Bold
            End If
        End If

    End Sub

    Private Sub sortBylist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sortBylist.SelectedIndexChanged
        ' The chosen sort column and direction are kept in My.Settings as the user changes them.
        My.Settings.orderSortIndex = sortBylist.SelectedIndex
    End Sub

    Private Sub atozCb_CheckedChanged(sender As Object, e As EventArgs) Handles atozCb.CheckedChanged
        My.Settings.orderAsc = atozCb.Checked
    End Sub


    Private Sub DockManager1_Docking(sender As Object, e As DockingEventArgs) Handles DockManager1.Docking

    End Sub

    ''' <summary>
    ''' Resizes the search box and order grid when DockPanel1 finishes docking. When floating they
    ''' take the full form width. When docked right they leave room for the detail panel plus 15
    ''' pixels; a 1200-wide form with a 400-wide panel gives 785. Other dock styles leave the widths
    ''' unchanged.
    ''' </summary>
    Private Sub DockManager1_EndDocking(sender As Object, e As EndDockingEventArgs) Handles DockManager1.EndDocking
        If (e.Panel.Name <> "DockPanel1") Then
            Return
        End If
        If (e.Panel.Dock = DockingStyle.Float) Then
            searchBox.Width = Me.Width
            orderPc.Width = Me.Width
        ElseIf (e.Panel.Dock = DockingStyle.Right) Then
            searchBox.Width = Me.Width - orderDetailPanel.Width - 15
            orderPc.Width = Me.Width - orderDetailPanel.Width - 15
        End If

    End Sub


    Private Sub NextOrderBtn_Click(sender As Object, e As EventArgs) Handles NextOrderBtn.Click
        ' The focused row of the order list becomes oId before loadOrder runs, the same order of
        ' steps used by the Enter key and refresh handlers.
        oId = GridView1.GetFocusedRowCellValue("id")
        loadOrder()
    End Sub

    ''' <summary>
    ''' Prefills the message panel with the buyer name shown on the form and the selected product's
    ''' SKU.
    ''' </summary>
    Private Sub SendMessageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendMessageToolStripMenuItem.Click
        If (GridView3.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView3.GetSelectedRows()(0)
        Dim sku As String = GridView3.GetRowCellValue(i, "sku").ToString

        msgPanel.Show()
        msgReceiver.Text = Rusername.Text
        msgSkuId.Text = sku

    End Sub

    Private Sub sendMsgBtn_Click(sender As Object, e As EventArgs) Handles sendMsgBtn.Click
        ' InStr is 1-based and returns 0 when the text is absent, so any "*****" placeholder still
        ' in the body blocks sending.
        Dim foundStarStr As Integer = InStr(msgBody.Text, "*****")
        If (foundStarStr > 0) Then
            MsgBox("***** must be replaced!", MsgBoxStyle.Critical)
            ' IndexOf is 0-based. The five placeholder characters are selected so the user can
            ' type over them.
            Dim i As Integer = msgBody.EditValue.IndexOf("*****")
            If (i > 0) Then
                msgBody.SelectionStart = i
                msgBody.SelectionLength = 5
                msgBody.Refresh()
            End If
            Return
        End If
        Dim model As New addMemberMessageAAQToPartner
        model.sku = msgSkuId.Text
        model.Subject = msgSubject.Text
        model.Body = msgBody.Text
        model.orderId = innerOidTxtEdit.Text
        ' sendMessageTobuyer returns an object with "status" and "msg". The panel closes only on
        ' success, so a failed message stays editable.
        Dim ss As Object = model.sendMessageTobuyer
        If (ss.item("status") = True) Then
            MsgBox("success!", MsgBoxStyle.Information)
            msgPanel.Hide()
            Return
        Else
            MsgBox(ss.item("msg"), MsgBoxStyle.Critical)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the order-id box loads that order. Empty text is ignored.
    ''' </summary>
    Private Sub innerOidTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles innerOidTxtEdit.KeyDown
        If (e.KeyCode = Keys.Return) Then
            If (innerOidTxtEdit.Text <> "") Then
                oId = innerOidTxtEdit.Text
                loadOrder()
            End If
        End If
    End Sub

    Private Sub OutPutPdf4X6ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OutPutPdf4X6ToolStripMenuItem1.Click
        ' Same reprint routine as the reprint menu item, but with True.
        rePrintLabelFunction(True)
    End Sub

    Private Sub resetBtn_Click(sender As Object, e As EventArgs) Handles resetBtn.Click
        clearSearchField()
    End Sub

    ''' <summary>
    ''' Resets the search area: the status combo goes to index 4 and the failed-verification check
    ''' box is cleared.
    ''' </summary>
    Sub clearSearchField()
        orderStatusCb.SelectedIndex = 4
        For Each ctrl As Control In searchBox.Controls
            ' Controls are matched by exact type name, so only direct children of searchBox that
            ' are exactly TextEdit or SearchLookUpEdit are cleared. Subclasses and controls inside
            ' nested containers keep their text.
            If ctrl.GetType.FullName = "DevExpress.XtraEditors.TextEdit" Then
                ctrl.Text = ""
            ElseIf (ctrl.GetType.FullName = "DevExpress.XtraEditors.SearchLookUpEdit") Then
                ctrl.Text = ""
            End If
        Next
        vFailedCk.Checked = False
    End Sub


    Private Sub CopyPersonalitionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyPersonalitionToolStripMenuItem.Click
        If (GridView4.GetSelectedRows().Count = 0) Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        Dim i As Integer = GridView4.GetSelectedRows()(0)
        Dim row As String = GridView4.GetRowCellValue(i, "personalization").ToString
        If (row <> "") Then
            ' Only non-empty personalization is copied, and the confirmation appears only when
            ' something was copied.
            My.Computer.Clipboard.SetText(row)
            MsgBox("copied!", MsgBoxStyle.Information)
        End If


    End Sub

    Private Sub SyncOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SyncOrderToolStripMenuItem.Click
        ' Syncs whatever order id is typed in the box, trimmed. It does not use ActiveOrderId.
        Dim OrderId As String = innerOidTxtEdit.Text.Trim
        Dim paramList As New Dictionary(Of String, String)
        paramList.Add("action", "syncOrder")
        paramList.Add("orderId", OrderId)

        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(paramList, "syncOrder")
        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If (result.item("status") = True) Then
            loadOrder()
            MsgBox("success!")
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub splitOrderBtn_Click(sender As Object, e As EventArgs) Handles splitOrderBtn.Click
        orderSplitPnl.Show()
    End Sub

    Private Sub splitSubmitBtn_Click(sender As Object, e As EventArgs) Handles splitSubmitBtn.Click
        Dim num As String = ""
        ' Joins the checked items into a comma list. Checking "A" and "C" builds "A,C,", and Trim
        ' removes the trailing comma to give "A,C". With nothing checked the list is an empty
        ' string.
        For i As Integer = 0 To demergeList.Items.Count - 1
            If demergeList.GetItemChecked(i) Then
                num = num + demergeList.Items(i).ToString & ","
            End If
        Next
        num = num.Trim(",")
        ' The split panel stays open unless ConstStr.splitOrder reports success, so the user can
        ' adjust the selection and resubmit.
        If (ConstStr.splitOrder(mainOrderId, num)) Then
            orderSplitPnl.Hide()
        End If
    End Sub

    Private Sub nameCopyBtn_Click(sender As Object, e As EventArgs) Handles nameCopyBtn.Click
        If (RnameTxt.Text <> "") Then
            My.Computer.Clipboard.SetText(RnameTxt.Text.Trim)
        End If
    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        If (innerOidTxtEdit.Text <> "") Then
            ' The box's text colour is reset to black before the typed order is reloaded.
            innerOidTxtEdit.ForeColor = Color.Black
            oId = innerOidTxtEdit.Text
            loadOrder()
        End If
    End Sub

End Class

' Drives the Index ribbon form: most buttons open a child MDI window, some start a store-order
' sync, and the rest run a message inbox grid and a task progress poller. Server calls go through
' callaliaRequest.sendRequest, which returns a Getresponse with status, msg and data; data is JSON
' parsed with Newtonsoft. Message search flows from search, which copies the filter controls into
' form-level fields, to searchAction, which turns those fields into a request and binds the
' returned rows to zalritorMsgGrid. pageId and searchPage keep the current page between calls.
' refresh polls a task and disposes taskTimer once the task ends or fails. Option Compare Text
' makes string comparisons in this file case-insensitive.
Option Compare Text

Imports System.Runtime.InteropServices.ComTypes
Imports DevExpress.Skins
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Microsoft.Web.WebView2.Core
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Uses EbayProductHtmlGenerator directly instead of creating a new instance, so repeated
    ''' clicks act on the same object rather than opening extra windows.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        EbayProductHtmlGenerator.Owner = Me
        ' Setting MdiParent places the window inside this form, and removing the border makes it
        ' fill in without its own title bar; the other window handlers repeat this pattern.
        EbayProductHtmlGenerator.MdiParent = Me
        EbayProductHtmlGenerator.FormBorderStyle = FormBorderStyle.None
        EbayProductHtmlGenerator.Show()
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        ' A new BatchItemsEntry is created on each click, so several copies can be open at once.
        Dim batchItemForm As New BatchItemsEntry()
        batchItemForm.Owner = Me
        batchItemForm.MdiParent = Me
        batchItemForm.FormBorderStyle = FormBorderStyle.None
        batchItemForm.Show()
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Dim orders As New order()
        orders.Owner = Me
        orders.MdiParent = Me
        orders.FormBorderStyle = FormBorderStyle.None
        orders.Show()
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        ' Buttons 12, 15 and 26 share syncStoreOrder and differ only by the code they pass: "1",
        ' "2" or "3".
        syncStoreOrder("1")
    End Sub
    ''' <summary>
    ''' Polls one task. ob(0) is the task id sent with getTaskStatus, and ob(1) is the Name of the
    ''' progress bar that shows that task's progress.
    ''' </summary>
    Private Function refresh(ByVal ob As String()) As Object
        Dim dic As Dictionary(Of String, String) = New Dictionary(Of String, String)
        dic.Add("action", "getTaskStatus")
        dic.Add("taskId", ob(0))
        Dim responseMsg As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        Dim request As callaliaRequest = New callaliaRequest()
        ' A false status here means the request itself failed; that case is handled in the outer
        ' Else, which also stops the timer.
        responseMsg = request.sendRequest(dic, "getTaskStatus")
        If responseMsg.status Then
            ' rObject is declared as Object, so the item lookups below are late-bound and each
            ' comparison converts the JSON token at run time.
            Dim rObject As Object = CType(JsonConvert.DeserializeObject(responseMsg.data), JObject)
            ' A false status in the server's JSON stops polling for good: the timer is disposed
            ' before the message box shows.
            If rObject.item("status") = False Then
                taskTimer.Dispose()
                MsgBox(rObject.item("msg"), MsgBoxStyle.Critical)
            ElseIf rObject.item("data").item("is_finished") = 1 Then
                taskTimer.Dispose()
                MsgBox(rObject.item("msg"), MsgBoxStyle.Information)
            Else
                ' The bar is only updated when both orderQuantity and pointer are present. And,
                ' unlike AndAlso, evaluates both checks.
                If Not IsDBNull(rObject.item("data").item("orderQuantity")) And Not IsDBNull(rObject.item("data").item("pointer")) Then
                    For Each c As Control In MsgManagement.ControlContainer.Controls
                        ' TypeName gives the class name without its namespace, and Option Compare
                        ' Text makes the match case-insensitive. Every matching control is cast to
                        ' ppp, so each one must be a DevExpress ProgressBarControl.
                        If TypeName(c) = "ProgressBarControl" Then
                            Dim ppp As DevExpress.XtraEditors.ProgressBarControl = New DevExpress.XtraEditors.ProgressBarControl()
                            ppp = c
                            ' Only the bar whose Name matches ob(1) is changed, so several tasks
                            ' can each drive their own bar in the same container.
                            If c.Name = ob(1) Then

                                ppp.Properties.Minimum = 0
                                ' Example: orderQuantity 200 and pointer 50 give a range of 0 to
                                ' 200 at position 50, which PercentView shows as 25%.
                                ppp.Properties.Maximum = rObject.item("data").item("orderQuantity")
                                ppp.Properties.PercentView = True
                                ppp.Position = rObject.item("data").item("pointer")


                            End If
                        End If
                    Next
                End If

            End If
        Else
            taskTimer.Dispose()
            MsgBox(responseMsg.msg, MsgBoxStyle.Critical)
        End If

    End Function

    Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        ' Buttons 13 and 14 both open a new scale window.
        Dim scale As New scale()
        scale.Owner = Me
        scale.MdiParent = Me
        scale.FormBorderStyle = FormBorderStyle.None
        scale.Show()
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Dim scale As New scale()
        scale.Owner = Me
        scale.MdiParent = Me
        scale.FormBorderStyle = FormBorderStyle.None
        scale.Show()
    End Sub

    ''' <summary>
    ''' One handler serves both BarButtonItem18 and BarButtonItem19.
    ''' </summary>
    Private Sub BarButtonItem19_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick, BarButtonItem18.ItemClick
        Dim ProductLogss As New productLogsvb()
        ProductLogss.Owner = Me
        ProductLogss.MdiParent = Me
        ProductLogss.FormBorderStyle = FormBorderStyle.None
        ProductLogss.Show()
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        Dim scanf As New scanForm()
        scanf.Owner = Me
        scanf.MdiParent = Me

        scanf.FormBorderStyle = FormBorderStyle.None
        scanf.Show()

    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        Dim scanf As New VoidLabelList()
        scanf.Owner = Me
        scanf.MdiParent = Me

        scanf.FormBorderStyle = FormBorderStyle.None
        scanf.Show()
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        Dim schdulePickUp As New schdulePickUp()
        schdulePickUp.Owner = Me
        schdulePickUp.MdiParent = Me
        ' The caption is set before Show so the window opens with it.
        schdulePickUp.Text = "schedule USPS pick up"
        schdulePickUp.FormBorderStyle = FormBorderStyle.None
        schdulePickUp.Show()
    End Sub

    Private Sub BarButtonItem25_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        Dim eBayStore As New eBayStoreManagement()
        eBayStore.Owner = Me
        eBayStore.MdiParent = Me
        eBayStore.FormBorderStyle = FormBorderStyle.None
        eBayStore.Show()
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        syncStoreOrder("2")
    End Sub

    Private Sub BarButtonItem26_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        syncStoreOrder("3")
    End Sub

    Private Sub SrcBtn_Click(sender As Object, e As EventArgs) Handles SrcBtn.Click
        ' IsNumeric rejects text such as "abc". Numeric text such as "0" still passes here and is
        ' then refused by loadMessages.
        If Not IsNumeric(MsgPageTxt.Text.Trim()) Then
            MsgBox("Page Id only can be number", MsgBoxStyle.Critical)
            Return
        End If
        pageId = MsgPageTxt.Text.Trim()
        loadMessages()
    End Sub
    ''' <summary>
    ''' Loads member messages into zalritorMsgGrid. A pageId of zero or less stops the load before
    ''' any request is sent. The request dictionary carries only the action name.
    ''' </summary>
    Private Function loadMessages()
        If pageId <= 0 Then
            MsgBox("page Id must greater than 0", MsgBoxStyle.Critical)
            Return Nothing
        End If
        Dim dic As Dictionary(Of String, String) = New Dictionary(Of String, String)
        dic.Add("action", "getMemberMessages")
        Dim getResponseMsg As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        Dim request As callaliaRequest = New callaliaRequest()
        getResponseMsg = request.sendRequest(dic, "getMemberMessages")
        Dim Json As Object = New Object
        Json = CType(JsonConvert.DeserializeObject(getResponseMsg.data), JObject)
        If Json.item("status") = True Then
            Dim dt As DataTable = New DataTable
            Dim bb As String = Json.Item("data").ToString
            ' Whatever array is in "data" becomes a DataTable whose columns are named after the
            ' JSON properties; the grid binds to it directly.
            dt = JsonConvert.DeserializeObject(Of DataTable)(bb)
            zalritorMsgGrid.DataSource = dt
        Else
            MsgBox(Json.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Function

    ''' <summary>
    ''' Draws status icons in the "sign" column. One 16x16 image is added for each condition met:
    ''' flag 1, isRead 1, replied 1, and an attachmentQty above 0. Example: a read message with 2
    ''' attachments gets the show and attach icons combined into one context image.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "sign" Then
            Dim icons As ImageList = New ImageList
            ' Only flag is checked for DBNull before it is compared; isRead, replied and
            ' attachmentQty are compared directly.
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "flag")) Then
                If GridView1.GetRowCellValue(e.RowHandle, "flag") = 1 Then
                    icons.Images.Add(My.Resources.status_16x16)
                End If
            End If
            If GridView1.GetRowCellValue(e.RowHandle, "isRead") = 1 Then
                icons.Images.Add(My.Resources.show_16x16)
            End If
            If GridView1.GetRowCellValue(e.RowHandle, "replied") = 1 Then
                icons.Images.Add(My.Resources.reset_16x16)
            End If
            If GridView1.GetRowCellValue(e.RowHandle, "attachmentQty") > 0 Then
                icons.Images.Add(My.Resources.attach_16x16)
            End If
            If (icons.Images.Count > 0) Then
                Dim gridcellinfo As GridCellInfo = TryCast(e.Cell, GridCellInfo)
                Dim editrect As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo =
            TryCast(gridcellinfo.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                If (Not editrect Is Nothing) Then
                    editrect.ContextImage = ConstStr.CombineIcons(icons, 15)
                    ' CalcViewInfo recomputes the cell layout so the new context image is placed
                    ' before the cell paints.
                    editrect.CalcViewInfo()
                End If
            End If
        End If
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        ' Moves pageId forward by one page, shows it in the page box, and reloads.
        pageId += 1
        MsgPageTxt.Text = pageId
        loadMessages()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        ' Stepping back from page 1 leaves pageId at 0; loadMessages then shows its error and the
        ' page box still reads 0.
        pageId -= 1
        MsgPageTxt.Text = pageId
        loadMessages()
    End Sub

    Private Sub ShowMessageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowMessageToolStripMenuItem.Click
        ' Only the first selected row is used, even when several rows are selected.
        If GridView1.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim selectRow As Integer = GridView1.GetSelectedRows()(0)
            Dim platform = GridView1.GetRowCellValue(selectRow, "platform").ToString()
            Dim messageId = GridView1.GetRowCellValue(selectRow, "MessageID").ToString()
            Dim buyerUserName = GridView1.GetRowCellValue(selectRow, "SenderID").ToString()
            Dim storeId = GridView1.GetRowCellValue(selectRow, "storeId").ToString()

            Dim detail = New messageDetail()
            detail.messageId = messageId

            detail.platform = platform
            detail.buyerUserName = buyerUserName
            detail.storeId = storeId
            ' Sets the form's Name, not its caption, to the sender's id.
            detail.Name = "Chat with " & GridView1.GetRowCellValue(selectRow, "SenderID").ToString()
            detail.Owner = Me
            detail.MdiParent = Me
            detail.FormBorderStyle = FormBorderStyle.None
            detail.Show()
        End If
    End Sub

    Private Sub BarButtonItem27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Dim respond As New uploadeBayTrackingNumber()
        respond.Owner = Me
        respond.MdiParent = Me
        respond.FormBorderStyle = FormBorderStyle.None
        respond.Show()
    End Sub

    Private Sub seachBtn_Click(sender As Object, e As EventArgs) Handles seachBtn.Click
        ' A new search always restarts at page 1; searchAction then replaces searchPage with the
        ' page the server reports.
        searchPage = 1
        search()
    End Sub
    Private Sub search()
        ' The page-size text is compared to 0 by numeric conversion. A positive value is saved to
        ' My.Settings.msgPage, so it persists between runs.
        If TxtPageSize.Text > 0 Then
            My.Settings.msgPage = CInt(TxtPageSize.Text)
        End If
        ' Old rows are cleared first so the grid never shows stale results while the request runs.
        msgDt.Rows.Clear()
        ' Combo indexes 0, 1 and 2 map to inbound values "-1", "0" and "1". The flag combo below
        ' maps the same indexes to -1, 0 and 1.
        Select Case ComboBoxEdit1.SelectedIndex
            Case = 0
                msgType = "-1"
            Case = 1
                msgType = "0"
            Case = 2
                msgType = "1"
        End Select
        Select Case flagCb.SelectedIndex
            Case = 0
                flag = -1
            Case = 1
                flag = 0
            Case = 2
                flag = 1
        End Select
        ' Status index 1 filters on isRead "0" and index 2 on isReplied "0". Any other index
        ' clears both, and searchAction then leaves them out of the request.
        Select Case msgStatus.SelectedIndex
            Case = 1
                isRead = "0"
                isReplied = ""
            Case = 2
                isReplied = "0"
                isRead = ""
            Case Else
                isRead = ""
                isReplied = ""
        End Select
        messgeId = msgIdTxt.Text.Trim
        oId = oIdTxt.Text
        buyerUserName = userNameTxt.Text
        body = bodytextTxt.Text.Trim
        title = titleTxtEdit.Text.Trim
        storeId = StoresLookUpEdit.EditValue
        pagesize = TxtPageSize.Text.Trim
        searchAction()
    End Sub
    ''' <summary>
    ''' Builds the getPlateFormMessage request from the fields set by search. isRead, isReplied and
    ''' storeId are only sent when not empty; every other filter is always sent, even when empty.
    ''' </summary>
    Private Function searchAction()
        Dim parameters As Dictionary(Of String, String) = New Dictionary(Of String, String)
        parameters.Add("action", "getPlateFormMessage")
        If isRead <> "" Then
            parameters.Add("isRead", isRead)
        End If
        If isReplied <> "" Then
            parameters.Add("isReplied", isReplied)
        End If
        parameters.Add("oId", oId)
        parameters.Add("msgId", messgeId)
        parameters.Add("buyerUserName", buyerUserName)
        parameters.Add("body", body)
        parameters.Add("title", title)
        ' searchPage and flag are converted to strings when added, because the dictionary holds
        ' only strings.
        parameters.Add("page", searchPage)
        parameters.Add("pagesize", pagesize)
        parameters.Add("inbound", msgType)
        parameters.Add("flag", flag)
        If storeId <> "" Then
            parameters.Add("storeId", storeId)
        End If
        Dim msg As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim request As callaliaRequest = New callaliaRequest()
        msg = request.sendRequest(parameters, "getPlateFormMessage")
        ' A transport failure stops here, so the grid keeps the rows cleared by search.
        If Not msg.status Then
            MsgBox(msg.msg, MsgBoxStyle.Critical)
            Exit Function
        End If
        Dim result As Object = New Object
        result = CType(JsonConvert.DeserializeObject(msg.data), JObject)
        If result.item("status") = False Then
            MsgBox(result.Item("msg").ToString(), MsgBoxStyle.Critical)
            Exit Function
        End If
        ' Paging comes from data.page. Example: pagecount 12, page 3 and MsgCount 230 show "/12",
        ' "3" and "230 messages".
        pageStrTxt.Text = "/" & result.item("data").item("page").item("pagecount").ToString()
        MsgPageTxt.Text = result.item("data").item("page").item("page").ToString
        TxtPageSize.Text = result.item("data").item("page").item("page_Size").ToString
        msgCount.Text = result.item("data").item("page").item("MsgCount").ToString & " messages"
        ' searchPage is taken from the server's reply, so later searches and paging continue from
        ' the page the server actually returned.
        searchPage = result.item("data").item("page").item("page").ToString
        If result.item("status") = True Then

            Dim bb As String = result.Item("data").item("data").ToString
            msgDt = JsonConvert.DeserializeObject(Of DataTable)(bb)
        Else
            MsgBox(result.Item("msg").ToString(), MsgBoxStyle.Critical)
        End If
        ' msgDt is rebound even when it only holds the rows cleared by search.
        zalritorMsgGrid.DataSource = msgDt

    End Function
    Private Sub ShowOrderDetailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowOrderDetailToolStripMenuItem.Click
        If GridView1.GetSelectedRows().Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim selectRow As Integer = GridView1.GetSelectedRows()(0)
            ' An empty relateOrder means the message has no linked order, so the user gets a
            ' bilingual error instead of an order window.
            Dim oId = GridView1.GetRowCellValue(selectRow, "relateOrder").ToString()
            If oId = "" Then
                MsgBox(" This message doesn't have a related order!  " & vbCr & "该信息没有关联的订单！", MsgBoxStyle.Critical)
            Else
                ' The message window is hidden, not closed, so it keeps its state behind the order
                ' window.
                MsgManagement.Hide()
                Dim orders As New order()
                orders.Owner = Me
                orders.MdiParent = Me
                orders.FormBorderStyle = FormBorderStyle.None
                orders.Show()
                orders.Text = "Order ID:" & oId & " Detail"
                ' oId is set before loadOrder is called, so the load uses this message's order.
                orders.oId = oId
                orders.loadOrder()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shared by a plain button and a ribbon item. It joins each line of orderlistTxt with commas
    ''' and asks the server to sync those orders from the chosen store.
    ''' </summary>
    Private Sub downordersBtn_Click(sender As Object, e As EventArgs) Handles downordersBtn.Click, downloadBymarketIdbtn.ItemClick
        Dim ordVal As String = ""
        Dim n As Integer = orderlistTxt.Lines.Count() - 1
        For i As Integer = 0 To n
            ' The comma is skipped only while ordVal is still empty. Example: lines "", "A1", "B2"
            ' give "A1,B2", while "A1", "", "B2" give "A1,,B2".
            If ordVal = "" Then
                ordVal = orderlistTxt.Lines(i)
            Else
                ordVal = ordVal & "," & orderlistTxt.Lines(i)
            End If
        Next
        ' An empty store picker (its EditValue starts as "") counts as 0 and is rejected below.
        Dim storeid As Integer = Val(storelistLu.EditValue)
        ' Both checks run before any request. An empty order list is reported first, then a
        ' missing store.
        If ordVal = "" Then
            MsgBox("MarketOrderId can not be empty!", MsgBoxStyle.OkOnly)
        ElseIf storeid = 0 Then
            MsgBox("Store can not be empty!", MsgBoxStyle.OkOnly)
        Else

            Dim dic As Dictionary(Of String, String) = New Dictionary(Of String, String)
            dic.Add("action", "sysncEbay")
            ' The integer store id is converted to a string when it is added.
            dic.Add("ebayStoreId", storeid)
            dic.Add("maketOrderId", ordVal)
            dic.Add("filterType", "orderSn")
            Dim responseMsg As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
            Dim request As callaliaRequest = New callaliaRequest()
            responseMsg = request.sendRequest(dic, "sysncEbay")
            ' A true status only confirms the task was created; this handler does not follow its
            ' progress.
            If responseMsg.status Then
                MsgBox("Task created!", MsgBoxStyle.Information)
            Else
                MsgBox(responseMsg.msg, MsgBoxStyle.Information)
            End If


        End If

    End Sub

End Class

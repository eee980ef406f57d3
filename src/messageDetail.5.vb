' Handles the reply and message actions of a message detail form: composing a reply, attaching
' pictures, marking messages as replied, adding order notes, paging the message list and drawing
' status icons in the chat grid. Each server action builds a Dictionary of string fields, passes
' it with an action name to callaliaRequest.sendRequest, and reads the JSON reply's "status" and
' "msg" keys. The local chatHistoryDt rows are changed only after the server reports success.
' Message templates are shared through ConstStr.MsgTemplates, which both the quick-reply lookup
' and the typed shortcut expansion read. Option Compare Text makes plain string comparisons in
' this file case-insensitive.
Option Compare Text
Imports HtmlAgilityPack
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Uploads any picture attachments, then queues the reply against the message in msgIdTxt, and
    ''' either closes the form or shows the server message depending on closetSwith.
    ''' </summary>
    Private Sub addToQueueBtn_Click(sender As Object, e As EventArgs) Handles addToQueueBtn.Click
        ' The button stays disabled while uploads and the request run, so a second click cannot
        ' queue the reply twice; both exit paths below turn it back on.
        addToQueueBtn.Enabled = False
        Dim orderIds As String = ""
        Dim msgId As String = msgIdTxt.Text.Trim
        Dim itemId As String = itemIdText.Text.Trim
        Dim clickedButton As String
        Dim body As String = sendTxt.Text.Trim
        Dim Attachements As String
        Dim submitData As New Dictionary(Of String, String)
        ' A reply still holding the "*****" template placeholder is refused, and the first
        ' placeholder is selected so the user can type over it; a placeholder at index 0 leaves
        ' the selection as it was.
        If InStr(body, "*****", CompareMethod.Text) > 0 Then
            MsgBox("***** must be replaced!", MsgBoxStyle.Critical)
            Dim position As Integer = sendTxt.EditValue.IndexOf("*****")
            If position > 0 Then
                sendTxt.SelectionStart = position
                sendTxt.SelectionLength = 5
                sendTxt.Refresh()
            End If

            addToQueueBtn.Enabled = True

            Exit Sub
        End If
        ' The timestamp and random number give this batch of uploads a shared file name prefix;
        ' with NowUnix 1000 and n 42, the first picture is "100042_0.jpg" and the second
        ' "100042_1.jpg".
        Dim NowUnix As Integer = ConstStr.DateTimeToUnix(Now)
        Dim rand As New Random()
        Dim n As Integer = rand.Next(0, 10000000)
        Dim attachmentIndex As Integer = 0
        ' Only controls whose name contains "picAttachement" and that hold an image are uploaded,
        ' and their returned URLs are joined with commas, e.g. "u1,u2".
        For Each Ctr As Control In replyBox.Controls
            If InStr(Ctr.Name, "picAttachement", CompareMethod.Text) > 0 Then
                Dim tempImg As DevExpress.XtraEditors.PictureEdit = Ctr
                If Not IsNothing(tempImg.EditValue) Then
                    Dim imageUrl As String = ConstStr.uploadImage(tempImg.Image, NowUnix & n & "_" & attachmentIndex & ".jpg", "attachments")
                    attachmentIndex += 1
                    ' Attachements starts unassigned, and the comparison with "" treats that as
                    ' empty, so the first URL is stored without a leading comma.
                    If Attachements <> "" Then
                        Attachements += "," & imageUrl
                    Else
                        Attachements = imageUrl
                    End If
                End If
            End If
        Next
        ' The request fields are filled only when a parent message id is present; "attachments" is
        ' added only when at least one picture was uploaded.
        If msgId <> "" Then
            clickedButton = "addMsgToQueue"
            submitData.Add("api", "AddMemberMessageRTQ")
            submitData.Add("action", clickedButton)
            submitData.Add("itemID", itemId)
            If orderIds <> "" Then
                submitData.Add("orderIds", orderIds)
            End If
            submitData.Add("body", body)
            submitData.Add("parentMessageID", msgId)
            submitData.Add("storeId", storeId)
            submitData.Add("recipientID", RecipientID)
            If Attachements <> "" Then
                submitData.Add("attachments", Attachements)
            End If
        End If

        If clickedButton = "" Then
            MsgBox("error -- action", MsgBoxStyle.Critical)
        End If
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest

        res = req.sendRequest(submitData, clickedButton)

        Dim jsonData As New Object
        ' The response body is expected to be a JSON object carrying a boolean "status" and a text
        ' "msg".
        jsonData = CType(JsonConvert.DeserializeObject(res.data), JObject)
        addToQueueBtn.Enabled = True
        If jsonData.item("status") = True Then
            If closetSwith.Checked Then
                Me.Close()
            Else
                MsgBox(jsonData.item("msg").ToString, MsgBoxStyle.Information)
            End If

        Else
            MsgBox(jsonData.item("msg"), MsgBoxStyle.Critical)
        End If

    End Sub

    ''' <summary>
    ''' Stores the close-after-send choice in the application settings, so addToQueueBtn_Click can
    ''' read it through closetSwith.
    ''' </summary>
    Private Sub closetSwith_CheckedChanged(sender As Object, e As EventArgs) Handles closetSwith.CheckedChanged
        My.Settings.closeAfterSentMsg = closetSwith.Checked
    End Sub

    Private Sub addOrderNoteBtn_Click(sender As Object, e As EventArgs)
        Dim mForm = New teamMsg
        Dim orderId As String
        mForm.orderIdTxt.Text = orderId
        mForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks the server to mark every message of messageId as replied; on success every local chat
    ''' row is flagged read and replied, so the grid icons update without reloading.
    ''' </summary>
    Private Sub AllRepliedBtn_Click(sender As Object, e As EventArgs) Handles AllRepliedBtn.Click
        Dim submitData As New Dictionary(Of String, String)
        submitData.Add("action", "markAllReplied")
        submitData.Add("messageId", messageId)
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest

        res = req.sendRequest(submitData, "markAllReplied")

        Dim jsonData As New Object
        jsonData = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If jsonData.item("status") = True Then
            For Each row As DataRow In chatHistoryDt.Rows
                row("isread") = 1
                row("replied") = 1
            Next
            MsgBox(jsonData.item("msg").ToString, MsgBoxStyle.Information)

        Else
            MsgBox(jsonData.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub showSellerNotesBtn_Click(sender As Object, e As EventArgs)
        orderNotesGc.DataSource = sellerNotes
        sellerNoteDetailPanel.Show()
    End Sub

    ''' <summary>
    ''' Adds one note to every checked order id in noteOrderIdList.
    ''' </summary>
    Private Sub noteSubmitBtn_Click(sender As Object, e As EventArgs) Handles noteSubmitBtn.Click
        Dim orderIds As String
        Dim note As String = addnoteTxt.Text.Trim
        If note = "" Then
            MsgBox("Please type in order note 请输入订单备注", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Checked ids are joined with a trailing comma, e.g. "A,B,", and the trim below turns this
        ' into "A,B".
        For i As Integer = 0 To noteOrderIdList.Items.Count - 1
            If noteOrderIdList.GetItemChecked(i) Then
                orderIds = orderIds & noteOrderIdList.Items.Item(i).ToString & ","
            End If
        Next
        ' orderIds is still Nothing only when no item was checked.
        If IsNothing(orderIds) Then
            MsgBox("Please select order id!请选择需要增加备注的订单号", MsgBoxStyle.Information)
            Exit Sub
        Else
            orderIds = orderIds.Trim(",")
        End If

        Dim submitData As New Dictionary(Of String, String)
        submitData.Add("action", "addOrderNote")
        submitData.Add("orderIds", orderIds)
        submitData.Add("note", note)
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest

        res = req.sendRequest(submitData, "addOrderNote")

        Dim jsonData As New Object
        jsonData = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If jsonData.item("status") = True Then
            MsgBox("success!", MsgBoxStyle.Information)
            sellerOrderNotePanel.Hide()
        Else
            MsgBox(jsonData.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        sellerOrderNotePanel.Show()
    End Sub

    ''' <summary>
    ''' Inserts the clicked template's content at the caret, then moves the caret to the end of the
    ''' text and scrolls it into view.
    ''' </summary>
    Private Sub SearchLookUpEdit1View_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles SearchLookUpEdit1View.RowClick
        Dim MTemplate As String = SearchLookUpEdit1View.GetRowCellValue(e.RowHandle, "content").ToString()
        sendTxt.Text = sendTxt.Text.Insert(sendTxt.SelectionStart, MTemplate)
        sendTxt.Focus()
        sendTxt.SelectionStart = sendTxt.Text.Length
        sendTxt.MaskBox.MaskBoxScrollToCaret()
    End Sub

    ''' <summary>
    ''' Expands typed shortcuts: the four characters just before the caret are looked up as a
    ''' template shortKey when they contain a "/".
    ''' </summary>
    Private Sub sendTxt_EditValueChanged(sender As Object, e As EventArgs) Handles sendTxt.EditValueChanged
        Dim editStr As String = sendTxt.Text
        If editStr.Length >= 4 And sendTxt.SelectionStart >= 4 Then

            ' With text "Hello /thx" and the caret at 10, the key is Substring(6, 4) = "/thx";
            ' shortcuts therefore only match if they are exactly four characters long.
            Dim ShrotCutKey As String = editStr.Substring(sendTxt.SelectionStart - 4, 4)
            If InStr(ShrotCutKey, "/", CompareMethod.Text) > 0 Then
                ' Single quotes are doubled so that the key stays one string literal inside the
                ' DataTable filter expression.
                Dim DRows As DataRow() = ConstStr.MsgTemplates.Select("shortKey='" & ShrotCutKey.Replace("'", "''") & "'")
                If DRows.Count > 0 Then
                    Dim MTemplate As String = DRows(0).Item("content").ToString()
                    ' Replace swaps every occurrence of the key in the text, not only the one
                    ' before the caret. Setting EditValue raises this handler again for the new
                    ' text.
                    sendTxt.EditValue = editStr.Replace(ShrotCutKey, MTemplate)
                    sendTxt.Focus()

                    ' After expansion, the first placeholder is selected for the user to fill in;
                    ' if there is none, the caret goes to the end.
                    Dim position As Integer = sendTxt.EditValue.IndexOf("*****")
                    If position > 0 Then
                        sendTxt.SelectionStart = position
                        sendTxt.SelectionLength = 5
                    Else
                        sendTxt.SelectionStart = sendTxt.Text.Length
                        sendTxt.MaskBox.MaskBoxScrollToCaret()
                    End If
                End If
            End If
        End If
        sendTxt.Refresh()
    End Sub

    Private Sub manageQrBtn_Click(sender As Object, e As EventArgs) Handles manageQrBtn.Click
        Dim tamplateForm = New msgTemplateManage
        tamplateForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads the templates into ConstStr.MsgTemplates and rebinds the quick-reply lookup, so
    ''' changes made in msgTemplateManage show up.
    ''' </summary>
    Private Sub templateRBtn_Click(sender As Object, e As EventArgs) Handles templateRBtn.Click
        ConstStr.getMsgTemplate()

        quickReplySl.Properties.DataSource = ConstStr.MsgTemplates
    End Sub

    ''' <summary>
    ''' Shows a row's pendingReason as a tooltip with an error icon when the mouse is over that
    ''' row's Lstatus cell in the chat grid.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        If Not e.SelectedControl Is ChathistoryDgv Then Return
        Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(ChathistoryDgv.GetViewAt(e.ControlMousePosition), DevExpress.XtraGrid.Views.Grid.GridView)
        If view Is Nothing Then Return
        Dim pt As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)

        If pt.Column Is Nothing Then
        Else
            If pt.Column.FieldName = "Lstatus" Then
                ' The tooltip id joins the hit-test name and row handle, e.g. "RowCell5", so each
                ' row's cell counts as a distinct tooltip object.
                Dim id As Object = pt.HitTest.ToString() & pt.RowHandle.ToString()
                If Not IsDBNull(view.GetRowCellValue(pt.RowHandle, "pendingReason")) Then
                    Dim pendingReason As String = view.GetRowCellValue(pt.RowHandle, "pendingReason")
                    If pendingReason <> "" Then
                        info = New DevExpress.Utils.ToolTipControlInfo(id, pendingReason)
                        info.ToolTipImage = My.Resources.error_32x32
                    End If
                End If
            End If
        End If

        If info IsNot Nothing Then e.Info = info
    End Sub

    ''' <summary>
    ''' Repaints the Lstatus cell under the mouse, which makes GridView1_CustomDrawCell run again
    ''' for that cell.
    ''' </summary>
    Private Sub GridView1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GridView1.MouseMove
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim pt As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e.Location)

        If pt.InRowCell Then
            If pt.Column.FieldName = "Lstatus" Then
                view.RefreshRowCell(pt.RowHandle, pt.Column)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the Lstatus cell's icon strip from the row data, in this order: flag equal to 1,
    ''' isRead, replied, then attachmentQty above zero.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "Lstatus" Then

            Dim riconsImg As New ImageList
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "flag")) Then
                If GridView1.GetRowCellValue(e.RowHandle, "flag") = 1 Then

                    riconsImg.Images.Add(My.Resources.status_16x16)

                End If
            End If

            ' Unlike flag, these three columns are compared without a DBNull check.
            If GridView1.GetRowCellValue(e.RowHandle, "isRead") = 1 Then
                riconsImg.Images.Add(My.Resources.show_16x16)
            End If

            If GridView1.GetRowCellValue(e.RowHandle, "replied") = 1 Then
                riconsImg.Images.Add(My.Resources.reset_16x16)
            End If

            If GridView1.GetRowCellValue(e.RowHandle, "attachmentQty") > 0 Then
                riconsImg.Images.Add(My.Resources.attach_16x16)
            End If

            ' The collected icons are merged into one image by ConstStr.CombineIcons and set as
            ' the editor's context image; CalcViewInfo recomputes the cell layout so the image is
            ' drawn.
            If riconsImg.Images.Count > 0 Then
                Dim ci As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
                Dim ti As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = TryCast(ci.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                If ti IsNot Nothing Then
                    ti.ContextImage = ConstStr.CombineIcons(riconsImg, 15)
                    ti.CalcViewInfo()
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Marks only the message in msgIdTxt as replied; on success the matching local rows are found
    ''' by MessageID and flagged read and replied.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles singleMarkBtn.Click

        Dim msgId As String = msgIdTxt.Text.Trim
        Dim submitData As New Dictionary(Of String, String)
        submitData.Add("action", "markSingleAsReplied")
        submitData.Add("messageId", msgId)
        Dim res As New callaliaRequest.Getresponse
        Dim req As New callaliaRequest

        res = req.sendRequest(submitData, "markSingleAsReplied")

        Dim jsonData As New Object
        jsonData = CType(JsonConvert.DeserializeObject(res.data), JObject)

        If jsonData.item("status") = True Then
            Dim dr As DataRow() = chatHistoryDt.Select("MessageID='" & msgId.Replace("'", "''") & "'")
            For Each row As DataRow In dr
                row("isread") = 1
                row("replied") = 1
            Next
            MsgBox(jsonData.item("msg").ToString, MsgBoxStyle.Information)

        Else
            MsgBox(jsonData.item("msg").ToString, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' The paging buttons keep PageId between 1 and PageCount and reload through getMsg; with
    ''' PageId 3 and PageCount 3, Next stays on page 3 and reloads it.
    ''' </summary>
    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        PageId = 1
        getMsg()
    End Sub

    Private Sub BtnPre_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        PageId -= 1
        If PageId < 1 Then
            PageId = 1
        End If
        getMsg()
    End Sub

    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        PageId += 1
        If PageId > PageCount Then
            PageId = PageCount
        End If
        getMsg()
    End Sub

    ''' <summary>
    ''' Last does nothing while PageCount is 0.
    ''' </summary>
    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        If PageCount > 0 Then
            PageId = PageCount
            getMsg()
        End If
    End Sub

    ''' <summary>
    ''' A double click on a row with a non-empty sku opens the sku panel, loads that sku's details
    ''' and matches the control's height to the panel.
    ''' </summary>
    Private Sub GridView4_DoubleClick(sender As Object, e As EventArgs)
        ' The event arguments are cast to DXMouseEventArgs to get the click position for the hit
        ' test.
        Dim d As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim pt As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(d.Location)

        If pt.InRow OrElse pt.InRowCell Then
            Dim sku As String = view.GetRowCellValue(pt.RowHandle, "sku").ToString()
            If sku <> "" Then
                skuInfoPanel.Show()
                SkuInfo1.skuTxt.Text = sku
                SkuInfo1.getSkuInfo(sku)
                SkuInfo1.Height = skuInfoPanel.Height
            End If
        End If
    End Sub

    ''' <summary>
    ''' ConstStr.translate reports success and leaves its result in ConstStr.translatedTxt, so that
    ''' field is read only after a successful call; on failure msgTxt is left unchanged.
    ''' </summary>
    Private Sub transBtn_Click(sender As Object, e As EventArgs) Handles transBtn.Click
        Dim txt As String = msgTxt.Text.Trim
        Dim transResult As Boolean = ConstStr.translate(txt)
        If transResult = False Then

            Return
        End If
        msgTxt.Text = ConstStr.translatedTxt
    End Sub

    ''' <summary>
    ''' Opens the feedback viewer as a modal dialog, bound to this form's feedbackDt.
    ''' </summary>
    Private Sub feedbackBtn_Click(sender As Object, e As EventArgs)
        Dim fbViewForm As New feedbackviewer
        fbViewForm.feedbackDGV.DataSource = feedbackDt
        fbViewForm.ShowDialog()
    End Sub
End Class

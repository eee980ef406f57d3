' Searches return requests with filters, shows one return's full details, and submits a chosen
' processing action for it. serachList sends the filter values as a "getReturnList" request, binds
' the resulting table to cListGc and loads row pictures on a worker thread. Double-clicking a row,
' a search with exactly one hit, and a successful submit each call getReturnDetail.
' getReturnDetail clears the detail tables, fills the detail fields and option list, and loads
' attachment images on another thread. submitBtn_Click sends only the values of option controls
' that are visible, posts "processReturn", then reloads the same return; Option Compare Text makes
' this file's string comparisons case-insensitive.
Option Compare Text

Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Threading

Partial Public Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub serachList() 'serch return list by filter
        ' The rows are cleared first, but clistDt is replaced by a new table once the search
        ' succeeds.
        clistDt.Rows.Clear()
        Dim orderId As String
        ' orderId is set only when the box holds a non-blank numeric value; for "12a" it stays
        ' Nothing in the request.
        If oIdTxt.Text.Trim <> "" Then
            If IsNumeric(oIdTxt.Text) Then
                orderId = oIdTxt.Text
            End If
        End If
        Dim rId = rIdTxt.Text.Trim
        Dim orderSn = oSnTxt.Text.Trim
        Dim cid = cIdTxt.Text.Trim
        Dim statusId As String
        Dim buyer = userNameTxt.Text.Trim
        Dim trackNum = trackNumTxt.Text.Trim
        Dim storeName = storeNameCb.Text.Trim
        Dim titleText = itemTitle.Text.Trim
        ' Each combo index maps to one or more comma-separated server status codes; index 0 sends
        ' "1,4,5" and index 4 sends "16,20". Any other index leaves statusId Nothing.
        Select Case statusCb.SelectedIndex
            Case 0 'init 1 wait seller action ,4 wait import label ,5 wait export label
                statusId = "1,4,5"
            Case 1 'wait buyer
                statusId = "6"
            Case 2 'pending
                statusId = "10"
            Case 3 'solved
                statusId = "12"
            Case 4 ' closed
                statusId = "16,20"
            Case 5 'esclate
                statusId = "17"
            Case 6 'submitted
                statusId = "-1"
        End Select
        Dim pars = New Dictionary(Of String, String) From {{"action", "getReturnList"}, {"orderId", orderId}, {"orderSn", orderSn}, {"statusId", statusId}, {"userName", buyer}, {"returnSn", cid}, {"storeName", storeName}, {"rId", rId}, {"trackingNumber", trackNum}, {"itemTitle", titleText}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "getReturnList")
        ' Failure is checked at two levels: res.status reports the transport, and the JSON payload
        ' carries its own "status" and "msg".
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        ' rp is declared as Object, so the item lookups below are late-bound calls on the JObject.
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        If rp.item("status") = True Then
            Dim datas = rp.Item("data").ToString
            ' The "data" array becomes a new DataTable that replaces the previous clistDt object.
            clistDt = JsonConvert.DeserializeObject(Of DataTable)((datas))
            ' A byte-array "picture" column is added for loadlocalimg to fill after the table is
            ' bound.
            clistDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
            ' A search with exactly one hit opens that return's details straight away.
            If clistDt.Rows.Count = 1 Then
                getReturnDetail(clistDt.Rows(0)("id"))
            End If
            Me.cListGc.DataSource = clistDt
        Else
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
        End If

        ' Pictures are loaded on a separate thread so the search returns without waiting for them.
        Dim newThread1 As New ThreadStart(AddressOf loadlocalimg)  '#Image loading
        Dim thread1 As New Thread(newThread1)
        thread1.Start()
    End Sub
    Private Sub loadlocalimg()
        ' Passes the current clistDt with the "imgPath" and "picture" column names and this form.
        ConstStr.loadImgToDataTable(clistDt, "imgPath", "picture", Me)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim myEventArgs As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Converts the mouse position into a grid hit. Only hits on a row or a row cell open
        ' details, so header or empty-area clicks are ignored.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(myEventArgs.Location)
        If info.InRow OrElse info.InRowCell Then
            Dim rId = GridView1.GetRowCellValue(info.RowHandle, "id").ToString
            getReturnDetail(rId)
        End If
    End Sub
    ''' <summary>
    ''' The function has no declared return type. It returns Nothing on both failure paths, and its
    ''' callers in this file ignore the result.
    ''' </summary>
    Public Function getReturnDetail(ByVal rId As String) 'get return detail info
        ' All detail tables, the flag note and the gallery are cleared before the request, so a
        ' failed load leaves no rows from the previously shown return.
        attachments.Rows.Clear()
        shipmentsDt.Rows.Clear()
        actionList.Rows.Clear()
        refundDetailDt.Rows.Clear()
        FlagNote1.reset()
        returnshipmentDt.Rows.Clear()
        activitiesDt.Rows.Clear()
        orderGoodsDt.Rows.Clear()
        GalleryControl1.Gallery.Groups.Clear()
        Dim pars = New Dictionary(Of String, String) From {{"action", "getReturnDetail"}, {"rId", rId}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "getReturnDetail")
        If res.status = False Then
            MsgBox(res.msg)
            Return Nothing
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return Nothing
        End If
        If rp.item("status") = True Then
            Dim tempobject = New System.Object
            ' Most of the header fields come from data.detail; attachments, options, refundDetail,
            ' activities and shipments are sibling keys under data.
            tempobject = rp.Item("data").item("detail")
            ' orderIdString and currentReturnId stay on the form; submitBtn_Click uses
            ' orderIdString in its multi-return message.
            orderIdString = tempobject.item("orderId").ToString
            currentReturnId = tempobject.item("id")
            OrderViewer1.loadOrder(orderIdString, Me)
            storeNameTxt.Text = tempobject.item("sellerName").ToString
            cIdTet.Text = tempobject.item("id").ToString
            cSnTxt.Text = tempobject.item("returnSn").ToString
            orderSnTxt.Text = tempobject.item("orderSn").ToString
            requestTimeTxt.Text = tempobject.item("createTime").ToString
            amtTxt.Text = tempobject.item("estBuyerReceive").ToString
            sellerPayAmtTxt.Text = tempobject.item("estSellerPay").ToString
            payeeTxt.Text = tempobject.item("payee").ToString
            typeTxt.Text = tempobject.item("type").ToString
            returnCostTxt.Text = tempobject.item("ebayLabelPrice").ToString + "$"
            ReturnReasonTxt.Text = tempobject.item("content").ToString
            returnTypeTxt.Text = tempobject.item("rType").ToString
            reasonTxt.Text = tempobject.item("reason").ToString
            statusTxt.Text = tempobject.item("status").ToString
            ' returnCount is stored from text and compared numerically: "3" shows "3 Return(s)
            ' Found!", while "1" hides the label.
            returnCount = tempobject.item("returnCount").ToString
            buyerUserIdTxt.Text = tempobject.item("buyerId").ToString
            If returnCount > 1 Then
                Me.returnCtTxt.Visible = True
                Me.returnCtTxt.Text = returnCount & " Return(s) Found!"
            Else
                Me.returnCtTxt.Visible = False
                Me.returnCtTxt.Text = ""
            End If
            ' A flagIndex of "0" means no flag, so the reset note stays. Any other value sets the
            ' colour, note and a "flagBy  Time:flagTime" line.
            If tempobject.item("flagIndex").ToString <> "0" Then
                Dim flag = tempobject.item("flagIndex").ToString
                FlagNote1.setFlagColor(flag)
                FlagNote1.setFlagNote(tempobject.item("flagNote").ToString)
                FlagNote1.setFlagOperator(tempobject.item("flagBy").ToString & "  Time:" & tempobject.item("flagTime").ToString)
            End If
            ' A JObject indexer returns Nothing for a missing key, so returns without a caseId
            ' hide both case controls.
            If tempobject.item("caseId") IsNot Nothing Then
                LabelControl38.Visible = True
                caseIdTxt.Visible = True
                caseIdTxt.Text = tempobject.item("caseId").ToString
            Else
                LabelControl38.Visible = False
                caseIdTxt.Visible = False
            End If
            ' Submit is enabled only when statusId is 1; for example, statusId "4" disables it.
            If tempobject.item("statusId").ToString = 1 Then
                submitBtn.Enabled = True
            Else
                submitBtn.Enabled = False
            End If
            ' A refundStatus of 1 shows the refund panel with the issue date and the total
            ' followed by "$".
            If tempobject.item("refundStatus").ToString = 1 Then
                refundPnl.Visible = True
                rDateTxt.Text = tempobject.item("refundIssuedDate").ToString
                rAmtTxt.Text = tempobject.item("refundTotalAmount").ToString & "$"
            Else
                refundPnl.Visible = False
            End If
            attachments = JsonConvert.DeserializeObject(Of DataTable)(rp.Item("data").item("attachments").ToString)
            actionList = JsonConvert.DeserializeObject(Of DataTable)(rp.Item("data").item("options").ToString)
            Dim rfDetailStr = rp.Item("data").item("refundDetail").ToString
            refundDetailDt = JsonConvert.DeserializeObject(Of DataTable)((rfDetailStr))
            ' An empty refundAmount column is added so each refund row can carry an amount.
            ' submitBtn_Click serializes that column with the table.
            refundDetailDt.Columns.Add("refundAmount")
            refundDetailGc.DataSource = refundDetailDt
            ' Options, selection and the option's controls are reset so submit refuses until an
            ' action of this return is chosen.
            optionList.Properties.Items.Clear()
            optionList.SelectedIndex = -1
            hideProcessOptions()
            ' Each radio item's value is the action id and its caption is actionName;
            ' submitBtn_Click sends the selected value as actionId.
            For Each dr As DataRow In actionList.Rows  ' load available action buttons
                optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(dr("id"), dr("actionName")))
            Next
            activitiesDt = JsonConvert.DeserializeObject(Of DataTable)(rp.Item("data").item("activities").ToString) 'load timeline info
            returnshipmentDt = JsonConvert.DeserializeObject(Of DataTable)(rp.Item("data").item("shipments").ToString) 'load shipment info
            returnShipmentGc.DataSource = returnshipmentDt
            actGc.DataSource = activitiesDt
            detainPnl.Show()
            detainPnl.BringToFront()
            ' Thread1 is a form field, so each detail load starts a new attachment thread and
            ' reassigns it.
            Thread1 = New Thread(AddressOf loadAttchementsImg)
            Thread1.Start()
        Else
            detainPnl.Hide()
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
        End If

    End Function
    ''' <summary>
    ''' Runs on the worker thread started by getReturnDetail. A "loading..." group is added first
    ''' and renamed to the image count after all downloads finish. Any exception stops the remaining
    ''' downloads without a message and leaves the caption unchanged.
    ''' </summary>
    Private Sub loadAttchementsImg()
        Try
            If attachments.Rows.Count > 0 Then
                Dim group1 As New DevExpress.XtraBars.Ribbon.GalleryItemGroup
                group1.Caption = "loading..."
                Try
                    GalleryControl1.Gallery.Groups.Add(group1)
                    GalleryControl1.Visible = True
                    GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
                    GalleryControl1.Gallery.ImageSize = New Size(85, 85)
                    For Each dr As DataRow In attachments.Rows
                        ' Each URL is built as ServerUrl & "CallaLia/" & the row's url; a url of
                        ' "a/b.jpg" becomes ServerUrl & "CallaLia/a/b.jpg".
                        Dim img As Image = ConstStr.GetImgFromUrl(My.Settings.ServerUrl & "CallaLia/" & dr("url"))
                        ' Each image is downloaded on the worker thread, and only the add to the
                        ' gallery group is marshalled to the UI thread through Invoke.
                        Me.Invoke(New loadImg(AddressOf loadImgUi), New Object() {group1, img})
                    Next
                    group1.Caption = attachments.Rows.Count & " image(s)"
                Catch ex As Exception

                End Try

            Else
                GalleryControl1.Visible = False
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadImgUi(ByVal group1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup, ByVal img As Image)
        ' Gallery items get the image only, with an empty caption and description.
        group1.Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(img, "", ""))
    End Sub
    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click 'submit the process option and finish the return
        ' The button is disabled first to block repeat clicks, and every early return below
        ' re-enables it.
        submitBtn.Enabled = False
        If optionList.SelectedIndex = -1 Then
            MsgBox("Please select a process option!", MsgBoxStyle.Critical)
            submitBtn.Enabled = True
            Return
        End If
        Dim rId = cIdTet.Text.Trim
        Dim aId As String = optionList.Properties.Items(optionList.SelectedIndex).Value
        Dim conet As String
        Dim fufillmentId As String = ""
        ' Only controls that are currently visible add their values to the request;
        ' hideProcessOptions hides all of them when a return loads.
        If commentTxt.Visible = True Then
            conet = commentTxt.Text.Trim
        Else
            conet = ""
        End If
        Dim pas = New Dictionary(Of String, String) From {{"action", "processReturn"}, {"rId", rId}, {"actionId", aId}}

        If Me.returnLabelList.Visible = True Then
            ' A visible label list must have a selection. The message differs depending on whether
            ' no labels exist or a label has simply not been chosen.
            If returnLabelList.SelectedIndex = -1 Then
                If returnLabelList.Properties.Items.Count = 0 Then
                    MsgBox("Please create a shipping label.", MsgBoxStyle.Critical)
                    Me.submitBtn.Enabled = True
                    Return
                Else
                    MsgBox("Please select a shipping label.", MsgBoxStyle.Critical)
                    Me.submitBtn.Enabled = True
                    Return
                End If

            End If
            fufillmentId = returnLabelList.Properties.Items(returnLabelList.SelectedIndex).Value
            pas.Add("fufillmentId", fufillmentId)
        End If

        pas.Add("content", conet)

        If Me.ImageUploader1.Visible = True Then
            ' Images must upload successfully before the request is sent; their URLs go as one
            ' "imageUrls" string.
            If ImageUploader1.uploadImages("return") = False Then 'if upload failed
                Me.submitBtn.Enabled = True
                Return
            End If
            Dim urls As String = ImageUploader1.getImageUrls
            pas.Add("imageUrls", urls)
        End If
        If Me.refundDetailGc.Visible = True Then
            ' The whole refund table, including the added refundAmount column, is sent as indented
            ' JSON.
            Dim jsonstr = JsonConvert.SerializeObject(refundDetailDt, Formatting.Indented)
            pas.Add("refundDetail", jsonstr)
        End If
        If esclateReturnReasonCb.Visible = True Then
            If esclateReturnReasonCb.SelectedIndex > -1 Then
                ' The escalation reason is sent as a 1-based position, so selecting the second
                ' entry (index 1) sends 2.
                pas.Add("esclateReason", esclateReturnReasonCb.SelectedIndex + 1)
            End If
        End If


        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pas, "processReturn")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            submitBtn.Enabled = True
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            submitBtn.Enabled = True
            Return
        Else
            ' After a successful submit that used a shipping label, a buyer with several returns
            ' triggers a reminder that names this order id.
            If returnLabelList.Visible = True Then
                If returnCount > 1 Then
                    MsgBox("This buyer has " & returnCount & "return requests ,ask buyer to send back items back with one shipping label" & "If lable provided by us and another return was" & _
                           " from different order ,you can  get return label by search this order Id:" & orderIdString, MsgBoxStyle.Information)
                End If
            End If
            ' The same return is reloaded so its status, options and attachments reflect the
            ' processed action.
            getReturnDetail(rId)
            submitBtn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Called by getReturnDetail before the new options are listed, so no option's controls remain
    ''' visible. It also clears the comment and description and resets the description colour to
    ''' white.
    ''' </summary>
    Private Sub hideProcessOptions() 'hide all process option components
        returnLabelTxt.Visible = False
        commentTxt.Text = ""
        commentTxt.Visible = False
        captionTxt.Visible = False
        labelPnl.Visible = False
        returnLabelList.Visible = False
        descriptionTxt.Text = ""
        esclateReturnReasonCb.Visible = False
        refundDetailGc.Visible = False
        descriptionTxt.ForeColor = Color.White
        ImageUploader1.Visible = False
    End Sub

End Class

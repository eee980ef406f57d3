' Loads one page of a conversation from the readMessage service into chatHistoryDt, shows the
' selected message's fields, attachments and related order, and posts replies through the same
' request class. getMsg fills the table and then calls showDetail for messageId. Row clicks in
' GridView1 call showDetail again, and refreshBtn reruns getMsg with the current page and page
' size. sendBtn_Click reads the storeId and RecipientID fields that showDetail last set, so a
' reply goes to whichever message was shown most recently. Option Compare Text makes string =
' comparisons and InStr calls here ignore case.
Option Compare Text

Imports DevExpress.XtraEditors

Imports Newtonsoft.Json

Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    '    Purpose: For showing the message detail
    'simple message list 
    'PurposeL show the message detail in messageBox



    Function getMsg()
        ' Clearing the table and item picture first means a rejected page size or a failed request
        ' leaves the form blank instead of showing the previous page.
        chatHistoryDt.Rows.Clear()
        itemPic.Image = Nothing
        Dim jobj As Object
        Dim pageSize = TxtPageSize.Text.Trim
        ' Empty or non-numeric text stops the load before any request is sent.
        If Not IsNumeric(pageSize) Then
            MsgBox("Page size is required!", MsgBoxStyle.Critical)
            TxtPageSize.Focus()
            Exit Function
        Else
            ' pageSize is still a string here; the comparison with 0 converts it to a number, so
            ' "0" or "-3" is rejected.
            If pageSize <= 0 Then
                MsgBox("page size can not smaller than 1 ", MsgBoxStyle.Critical)
                TxtPageSize.Focus()
                Exit Function
            End If
        End If
        Dim param As New Dictionary(Of String, String)
        param.Add("action", "readMessage")
        param.Add("platform", platform)
        param.Add("messageId", messageId)
        ' PageId is kept between loads and is replaced by the page number the server returns on
        ' success.
        param.Add("page", PageId)
        param.Add("page_size", pageSize)
        ' The readStatus key is present only when the unread filter is checked; otherwise the
        ' request carries no read filter at all.
        If unreadBtn.Checked Then
            param.Add("readStatus", "-1")

        End If
        Dim resp As New callaliaRequest.Getresponse
        Dim request As New callaliaRequest
        resp = request.sendRequest(param, "readMessage")
        ' The response object's own status is checked first; only when it is true is resp.data
        ' parsed, and that JSON carries a second status flag checked below.
        If resp.status = False Then
            MsgBox(resp.msg, MsgBoxStyle.Critical)
        Else
            jobj = New Object
            jobj = CType(JsonConvert.DeserializeObject(resp.data), Newtonsoft.Json.Linq.JObject)
            '     it has three part , data, Page, and Messages
            '    for Page likel e pageSize, pageCount 
            '   Messags part is same as before
            If jobj.item("status") = True Then
                ' Page, page count and page size come back from the server and replace the local
                ' values, so a server holding page 2 of 5 shows "2/5" and TxtPageSize shows the
                ' size actually used.
                PageId = jobj.item("data").item("page").item("page")



                PageCount = jobj.item("data").item("page").item("pageCount")
                GroupControl2.Text = "Found" & jobj.item("data").item("page").item("msgCount").ToString & " Messages!"
                PageStr.Text = PageId & "/" & PageCount
                TxtPageSize.Text = jobj.item("data").item("page").item("pageSize")
                Dim dtMsg = New DataTable

                Dim msgstr = jobj.item("data").item("messages").ToString

                ' Columns of dtMsg come from the JSON property names, so every column read in the
                ' loop must exist in the returned messages or the DataRow indexer throws.
                dtMsg = JsonConvert.DeserializeObject(Of DataTable)(msgstr)
                If dtMsg.Rows.Count > 0 Then
                    For Each dr As DataRow In dtMsg.Rows
                        Dim drr = chatHistoryDt.NewRow
                        drr("message") = dr("Body")
                        drr("MessageID") = dr("MessageID")
                        drr("ItemID") = dr("ItemID")
                        drr("Title") = dr("Title")
                        drr("SenderID") = dr("SenderID")
                        drr("Seller") = dr("Seller")
                        drr("CreationDate") = dr("CreationDate")
                        drr("Subject") = dr("Subject")
                        drr("storeId") = dr("storeId")
                        drr("attachment") = dr("attachment")
                        drr("inbound") = dr("inbound")
                        drr("isRead") = dr("isRead")
                        drr("replied") = dr("replied")
                        drr("flag") = dr("flag")
                        ' The loop overwrites itemPic for each row with a non-null imgUrl, so the
                        ' last such row's image is the one left shown.
                        If Not IsDBNull(dr("imgUrl")) Then
                            itemPic.Image = ConstStr.GetImgFromUrl(dr("imgUrl"))
                        End If
                        drr("attachmentQty") = dr("attachmentQty")

                        drr("attachment") = dr("attachment")
                        ' Inbound rows fill senderSellerDate and the others fill senderBuyerDate;
                        ' these two columns drive the row colours in GridView1_RowStyle and the
                        ' queue button in GridView1_RowClick.
                        If dr("inbound") = "1" Then
                            ' the senderID is the buyerid here ,
                            ' the header may need to change
                            drr("senderSellerDate") = dr("Seller") & vbCrLf & dr("CreationDate") & vbCrLf & "By:" & dr("operator")
                            ' An isSent of 0 marks the row pending with its reason and an Lstatus
                            ' of "Pending"; other inbound rows get isPending 0 and an empty
                            ' reason.
                            If dr("isSent") = 0 Then
                                drr("isPending") = 1
                                drr("pendingReason") = dr("pendingReason")
                                drr("Lstatus") = "Pending"

                            Else
                                drr("isPending") = 0
                                drr("pendingReason") = ""
                            End If

                        Else
                            'the seller will never send message via senderID like VIP...
                            'so here the senderId = recipientId
                            addToQueueBtn.Enabled = True
                            drr("senderBuyerDate") = dr("SenderID") & vbCrLf & dr("CreationDate")
                        End If

                        chatHistoryDt.Rows.Add(drr)
                    Next
                    ' senderId, the layout, the order and the detail pane are only updated when at
                    ' least one message came back.
                    senderId = jobj.Item("data").item("senderId").ToString
                    ' The match ignores case; for this sender the order viewer and reply box are
                    ' hidden, queueing is disabled and the chat group grows to 60% by 90% of the
                    ' form, e.g. 600 wide on a 1000-wide form.
                    If senderId = "eBay" Then
                        GroupControl1.Width = Me.Width * 0.6
                        GroupControl1.Height = Me.Height * 0.9
                        OrderViewer1.Visible = False
                        replyBox.Visible = False
                        addToQueueBtn.Enabled = False
                    Else


                    End If

                    ' relateOrderIds is a comma-separated list and only its last entry is loaded,
                    ' so "A,B,C" loads order "C"; an empty string splits into one empty entry.
                    Dim str As String = jobj.Item("data").item("relateOrderIds").ToString()
                    Dim ary() As String 'declares the array
                    ary = str.Split(",")
                    OrderViewer1.loadOrder(ary(ary.Count - 1), Me)
                    ' Detail opens on messageId, the message the form was opened for, not
                    ' necessarily the first row of the page.
                    showDetail(messageId)

                    Me.Text = "chat with " & senderId
                    ChathistoryDgv.DataSource = chatHistoryDt
                End If

            Else
                ' A false status inside the JSON shows the server's msg and leaves the cleared
                ' table empty.
                MsgBox(jobj.item("msg").ToString, MsgBoxStyle.Critical)
            End If

        End If


    End Function

    ''' <summary>
    ''' Copies the one chatHistoryDt row whose MessageID equals msgId into the detail controls and
    ''' sets storeId and RecipientID for replies; when the filter matches no row or several, only
    ''' the browser reset below happens.
    ''' </summary>
    Function showDetail(msgId As String)
        WebBrowser1.Navigate("about:blank")
        WebBrowser1.Visible = False
        Dim dr = chatHistoryDt.Select("MessageID='" & msgId & "'")
        If dr.Count = 1 Then

            storeId = dr(0)("storeId").ToString
            ' RecipientID is taken from the row's SenderID, so a reply is addressed to the sender
            ' of the message being shown.
            RecipientID = dr(0)("SenderID").ToString
            msgId = dr(0)("MessageID").ToString
            msgIdTxt.Text = msgId
            senderTxt.Text = RecipientID


            receiverId.Text = RecipientID
            receiverId.Properties.ReadOnly = True
            itemIdText.Text = dr(0)("ItemID").ToString

            reveiverTxt.Text = dr(0)("Seller").ToString


            ' The marker test ignores case under Option Compare Text; bodies containing it are
            ' rendered as HTML in WebBrowser1, anything else goes to msgTxt as plain text.
            If InStr(dr(0)("message").ToString, "DOCTYPE html") > 0 Then
                WebBrowser1.Navigate("about:blank")
                ' OpenNew replaces the blank document so Write puts only this message's HTML into
                ' it.
                WebBrowser1.Document.OpenNew(False)
                WebBrowser1.Document.Write(dr(0)("message").ToString)
                WebBrowser1.Refresh()
                WebBrowser1.Visible = True
            Else
                WebBrowser1.Visible = False
                msgTxt.Text = dr(0)("message").ToString

            End If

            subjectTxt.Text = dr(0)("Subject").ToString
            Dim status As String

            ' Only a replied value of "1" counts as replied; null or any other value shows
            ' "unreplied".
            If dr(0)("replied").ToString = "1" Then
                status = "replied"
            Else
                status = "unreplied"

            End If

            GalleryControl1.Gallery.Groups.Clear()
            ' The gallery is emptied before this test, so a message with no attachments shows no
            ' thumbnails; with attachments one group gets an item per comma-separated URL,
            ' captioned "image:1", "image:2" and so on.
            If dr(0)("attachmentQty") > 0 Then

                GalleryControl1.Visible = True
                GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
                GalleryControl1.Gallery.ImageSize = New System.Drawing.Size(130, 85)
                GalleryControl1.Gallery.ShowItemText = True

                Dim newAttachedImages As New DevExpress.XtraBars.Ribbon.GalleryItemGroup
                newAttachedImages.Caption = "Attachments"
                GalleryControl1.Gallery.Groups.Add(newAttachedImages)
                If Not IsDBNull(dr(0)("attachment")) Then
                    Dim aitems() As String = Split(dr(0)("attachment"), ",")
                    Dim index = 1
                    For Each aitem In aitems

                        Dim aimg As Image
                        aimg = ConstStr.GetImgFromUrl(aitem)
                        newAttachedImages.Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(aimg, "image:" & index, ""))
                        index += 1
                    Next

                Else
                    GalleryControl1.Visible = False
                End If

            End If
            StatusTxt.Text = status
            CreationDateTxt.Text = dr(0)("CreationDate").ToString
            titleTxt.Text = dr(0)("Title").ToString
        End If
    End Function
    ''' <summary>
    ''' Uploads each filled attachment box, joins the returned URLs into a comma-separated list and
    ''' posts it with the reply text as an addMemberMessageRTQ request answering the message in
    ''' msgIdTxt.
    ''' </summary>
    Private Sub sendBtn_Click(sender As Object, e As EventArgs) Handles sendBtn.Click

        Dim msgID = msgIdTxt.Text.Trim
        Dim itemId = itemIdText.Text.Trim
        Dim action As String
        Dim subject As String
        Dim msg As String = sendTxt.Text.Trim
        Dim attaches As String
        Dim param As New Dictionary(Of String, String)
        Dim iTimestamp As Integer = ConstStr.DateTimeToUnix(Now)
        Dim iRandomSeedNo As Integer
        Dim iRandNum As Integer
        Dim oRand As New Random()
        ' Upload names join the Unix time, a random number below 10,000,000 and a counter, so time
        ' 1000 with seed 42 gives "100042_0.jpg", then "100042_1.jpg".
        iRandomSeedNo = oRand.Next(0, 10000000)
        iRandNum = 0
        For Each item As Control In replyBox.Controls
            ' Matches the boxes added by addAttachements_Click; boxes with no image are skipped
            ' and do not advance the counter.
            If InStr(item.Name, "picAttachement") > 0 Then
                Dim tmpPicEdit = CType(item, PictureEdit)
                If Not IsNothing(tmpPicEdit.EditValue) Then
                    Dim tmpUrl As String = ConstStr.uploadImage(tmpPicEdit.Image, iTimestamp & iRandomSeedNo & "_" & iRandNum & ".jpg", "attachments")
                    iRandNum += 1

                    ' attaches starts as Nothing, which VB compares equal to "", so the first URL
                    ' takes the Else branch and later ones are appended after a comma.
                    If attaches <> "" Then
                        attaches = attaches & "," & tmpUrl


                    Else
                        attaches = tmpUrl

                    End If
                End If

            End If

        Next
        ' Only a non-empty message id produces an action; otherwise action stays unset and the
        ' check below stops the send.
        If msgID <> "" Then
            action = "addMemberMessageRTQ"
            param.Add("action", action)
            param.Add("itemID", itemId)
            param.Add("body", msg)
            param.Add("parentMessageID", msgID)
            param.Add("storeId", storeId)
            param.Add("recipientID", RecipientID)
            If attaches <> "" Then
                param.Add("attachments", attaches)
            End If
        ElseIf msgID = "" And subject <> "" Then

        End If

        If action = "" Then
            MsgBox("error -- action", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim resp As New callaliaRequest.Getresponse
        Dim request As New callaliaRequest
        resp = request.sendRequest(param, action)
        Dim jobj As Object
        jobj = New Object
        jobj = CType(JsonConvert.DeserializeObject(resp.data), Newtonsoft.Json.Linq.JObject)

        ' The JSON status decides between the success box and the server's msg.
        If jobj.item("status") = True Then

            MsgBox("success!", MsgBoxStyle.Information)

        Else
            MsgBox(jobj.item("msg"), MsgBoxStyle.Critical)

        End If


    End Sub

    ''' <summary>
    ''' The checks run in order and each later match overrides the colour, so a pending inbound row
    ''' ends up GreenYellow rather than pink; negative handles are not data rows and are skipped.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView1.RowStyle
        Dim View As GridView = sender
        If e.RowHandle < 0 Then Return
        Dim tx = View.GetRowCellDisplayText(e.RowHandle, View.Columns("senderSellerDate"))
        If tx = "" Then
        Else
            e.Appearance.BackColor = Color.LightPink
            e.HighPriority = True
        End If

        Dim tx2 = View.GetRowCellDisplayText(e.RowHandle, View.Columns("senderBuyerDate"))
        If tx2 = "" Then
        Else
            e.Appearance.BackColor = Color.LightBlue
            e.HighPriority = True
        End If
        Dim tx3 = View.GetRowCellDisplayText(e.RowHandle, View.Columns("isPending"))
        If tx3 = "1" Then
            e.Appearance.BackColor = Color.GreenYellow
            e.HighPriority = True

        End If


    End Sub

    ''' <summary>
    ''' Queueing is enabled only for rows without senderSellerDate, i.e. non-inbound rows, and only
    ''' when senderId is not "eBay"; the clicked message is then shown.
    ''' </summary>
    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        If GridView1.GetSelectedRows.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim rowHandle = GridView1.GetSelectedRows()(0)

        Dim sellerRes As String = GridView1.GetRowCellValue(rowHandle, "senderSellerDate").ToString.Trim
        If sellerRes = "" Then
            If senderId <> "eBay" Then
                addToQueueBtn.Enabled = True
            Else
                addToQueueBtn.Enabled = False
            End If
        Else
            addToQueueBtn.Enabled = False
        End If

        Dim msgId = GridView1.GetRowCellValue(rowHandle, "MessageID").ToString
        showDetail(msgId)


    End Sub

    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' Reloads with the current PageId and page size, so the user stays on the same page.
        getMsg()
    End Sub

    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles GalleryControl1.ItemClick
        ' Shows the clicked thumbnail's image at full size in imgEdit.
        imagePanel.Show()
        imgEdit.Image = e.Item.Image
    End Sub

    Private Sub addAttachements_Click(sender As Object, e As EventArgs) Handles addAttachements.Click


        ' Boxes are added while peIndex is at most 5, and each new box increments it; its name
        ' carries the index sendBtn_Click searches for.
        If peIndex > 5 Then
            MsgBox("only can add 5 attachements! 最多可增加5个附件", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim picAtt As New PictureEdit

        picAtt.Name = "picAttachement" & peIndex
        picAtt.Anchor = AnchorStyles.Bottom
        peIndex += 1

        picAtt.Width = 50
        picAtt.Height = 50
        picAtt.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        ' pe is the next box's x position, advanced by 60 for a 50-wide box plus a 10-pixel gap,
        ' and each box sits 25 pixels below the button.
        picAtt.Location = New Point(pe, addAttachements.Location.Y + 25)
        pe += 60
        replyBox.Controls.Add(picAtt)
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles cancelBtn.Click
        Me.Close()
    End Sub

    Private Sub Detail_Click(sender As Object, e As EventArgs) Handles Detail.Click


        ' With no item id nothing is opened; otherwise the item page for itemIdText opens in a new
        ' browser window.
        Dim itemNum = itemIdText.Text.Trim
        If itemNum = "" Then
            Exit Sub
        End If
        Dim url As String ' Declares variable.

        url = "www.ebay.com/itm/" & itemNum ' Assigns value.

        Call Process.Start("chrome.exe", "--new-window " & url)

    End Sub

End Class

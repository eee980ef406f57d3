Option Compare Text
Imports DevExpress.XtraBars.Ribbon
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub saveFlagBtn_Click(sender As Object, e As EventArgs) Handles saveFlagBtn.Click
        If FlagNote1.veryFlagInfo Then
            Dim flagIndex = FlagNote1.getFlagIndex
            Dim flagNote = FlagNote1.getFlagNote
            Dim post_data As New Dictionary(Of String, String)
            post_data.Add("action", "addReturnFlag")
            post_data.Add("id", currentReturnId)
            post_data.Add("flagIndex", flagIndex)
            post_data.Add("note", flagNote)
            Dim res As New callaliaRequest.Getresponse
            Dim request As New callaliaRequest
            res = request.sendRequest(post_data, "addReturnFlag")
            ' Two failure levels. res.status covers the request itself, and the JSON "status"
            ' covers the server's answer.
            If res.status = False Then
                MsgBox(res.msg, MsgBoxStyle.Critical)
                submitBtn.Enabled = True
                Return
            End If
            Dim json_obj = New Object()
            json_obj = CType(JsonConvert.DeserializeObject(res.data), JObject)
            If json_obj.item("status") = False Then
                MsgBox(json_obj.Item("msg").ToString(), MsgBoxStyle.Critical)
                Return
            End If
            MsgBox(json_obj.Item("msg").ToString(), MsgBoxStyle.Information)
            ' Reloads the detail so the saved flag and note show at once.
            getReturnDetail(currentReturnId)
        End If

    End Sub

    Private Sub getListBtn_Click(sender As Object, e As EventArgs) Handles getListBtn.Click
        Dim child = New returnManage
        ' The new form shares this form's owner and MDI parent, so it opens beside this one, not
        ' as its child.
        child.Owner = Me.Owner
        child.MdiParent = Me.MdiParent
        child.FormBorderStyle = FormBorderStyle.None
        ' Reset must come before setting the user name, because resetFilter clears userNameTxt and
        ' would wipe the buyer filter.
        child.resetFilter()
        child.userNameTxt.Text = buyerUserIdTxt.Text
        child.serachList()
        child.Show()
    End Sub

    Private Sub resetBtn_Click(sender As Object, e As EventArgs) Handles resetBtn.Click
        resetFilter()
    End Sub

    Public Sub resetFilter()
        rIdTxt.Text = ""
        cIdTxt.Text = ""
        oIdTxt.Text = ""
        oSnTxt.Text = ""
        userNameTxt.Text = ""
        ' statusCb must hold at least eight items, or setting this index throws.
        statusCb.SelectedIndex = 7
        storeNameCb.SelectedIndex = 0
        trackNumTxt.Text = ""
        itemTitle.Text = ""
    End Sub

    Private Sub viewCaseBtn_Click(sender As Object, e As EventArgs) Handles viewCaseBtn.Click

        Dim child As New ebayCase
        child.Owner = Me
        child.MdiParent = Me.MdiParent
        child.FormBorderStyle = FormBorderStyle.None

        child.Show()
        ' Lets pending window messages run so the shown child finishes loading before its filters
        ' are set and the search starts.
        Application.DoEvents()

        child.resetFilter()
        child.caseTypeCb.SelectedIndex = 2
        child.cIdTxt.Text = caseIdTxt.Text.Trim
        child.search()
    End Sub

    'Delegate this here so can be called from calling class
    Public Delegate Sub loadImg(group1 As GalleryItemGroup, img As Image)

    Private Sub esclateReturnReasonCb_VisibleChanged(sender As Object, e As EventArgs) Handles esclateReturnReasonCb.VisibleChanged
        ' Keeps the label's visibility tied to the combo box.
        LabelControl11.Visible = esclateReturnReasonCb.Visible
    End Sub

    Private Sub ViewPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewPDFToolStripMenuItem.Click
        If GridView3.GetSelectedRows.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' With several rows selected, only the first is used.
        Dim row = GridView3.GetSelectedRows(0)
        Dim path = GridView3.GetRowCellValue(row, "path").ToString()

        If path <> "" Then
            ' Embedded double quotes become %22 so they cannot close the quoted argument early.
            ' The quotes around the URL keep a path with spaces as one Chrome argument.
            Process.Start("chrome.exe", "--new-window """ & My.Settings.ServerUrl & path.Replace("""", "%22") & """")
        Else
            MsgBox("can not find the file,Please sync the return ", MsgBoxStyle.Critical)
        End If
    End Sub


    Private Sub returnManage_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The detail panel stays hidden until a return is opened; a search run before showing may
        ' have opened one already.
        If currentReturnId Is Nothing Then detainPnl.Hide()
    End Sub

    ''' <summary>
    ''' The store filter lists the shops after its blank first item (all stores).
    ''' </summary>
    Private Sub returnManage_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim pars = New Dictionary(Of String, String) From {{"action", "getStoreList"}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "getStoreList")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        For Each store As JToken In rp.Item("data")
            storeNameCb.Items.Add(store("storeName").ToString)
        Next
    End Sub

    ''' <summary>
    ''' A status picked by hand lists its returns at once.
    ''' </summary>
    Private Sub statusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles statusCb.SelectedIndexChanged
        If statusCb.Focused Then serachList()
    End Sub

    ''' <summary>
    ''' The flag note cell takes its flag's colour.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        If e.Column.FieldName = "flagNote" Then
            e.Appearance.BackColor = flagNote.flagColor(GridView1.GetRowCellValue(e.RowHandle, "flagIndex"))
        End If
    End Sub

    ''' <summary>
    ''' Shows what the chosen action needs, since submit sends what is shown: a comment for each; the
    ''' return label for an approval; the refund amounts for a refund; the reason and the pictures
    ''' that show it for an escalation.
    ''' </summary>
    Private Sub optionList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optionList.SelectedIndexChanged
        hideProcessOptions()
        If optionList.SelectedIndex = -1 Then Return
        descriptionTxt.Text = optionList.Properties.Items(optionList.SelectedIndex).Description
        descriptionTxt.Visible = True
        commentTxt.Visible = True
        Select Case optionList.Properties.Items(optionList.SelectedIndex).Value
            Case "APPROVE"
                returnLabelTxt.Visible = True
                returnLabelList.Visible = True
                labelPnl.Visible = True
                labelOrderIdTxt.Text = orderIdString
                loadReturnLabels()
            Case "ISSUE_REFUND"
                refundDetailGc.Visible = True
            Case "ESCALATE"
                esclateReturnReasonCb.Visible = True
                ImageUploader1.Visible = True
        End Select
    End Sub

    Private Sub commentTxt_VisibleChanged(sender As Object, e As EventArgs) Handles commentTxt.VisibleChanged
        captionTxt.Visible = commentTxt.Visible
        comentTranBtn.Visible = commentTxt.Visible
    End Sub

    ''' <summary>
    ''' The buyer reads English: while the comment still holds Chinese (from the translate button) its
    ''' caption is red.
    ''' </summary>
    Private Sub commentTxt_EditValueChanged(sender As Object, e As EventArgs) Handles commentTxt.EditValueChanged
        If System.Text.RegularExpressions.Regex.IsMatch(commentTxt.Text, "\p{IsCJKUnifiedIdeographs}") Then
            captionTxt.Appearance.ForeColor = Color.Red
        Else
            captionTxt.Appearance.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' A return label the seller pays for shows its payee in red.
    ''' </summary>
    Private Sub payeeTxt_EditValueChanged(sender As Object, e As EventArgs) Handles payeeTxt.EditValueChanged
        If payeeTxt.Text = "SELLER" Then
            payeeTxt.Properties.Appearance.ForeColor = Color.Red
        Else
            payeeTxt.Properties.Appearance.ForeColor = Color.Black
        End If
    End Sub

    Private Sub refundDetailGc_VisibleChanged(sender As Object, e As EventArgs) Handles refundDetailGc.VisibleChanged
        refundDetail.Visible = refundDetailGc.Visible
        fufllRefundBtn.Visible = refundDetailGc.Visible
        dcAmountBtn.Visible = refundDetailGc.Visible
        MaxBtn.Visible = refundDetailGc.Visible
    End Sub

    ''' <summary>
    ''' Only the refund amount is typed in, so a click on a row goes to its refund amount cell.
    ''' </summary>
    Private Sub refundDetailGc_Click(sender As Object, e As EventArgs) Handles refundDetailGc.Click
        GridView6.FocusedColumn = GridColumn43
    End Sub

    ' The refund amounts: everything the buyer paid; less the return label when the buyer pays the
    ' shipping cost (BPSC); or the most eBay lets a seller deduct, half the item price.
    Private Sub fufllRefundBtn_Click(sender As Object, e As EventArgs) Handles fufllRefundBtn.Click
        For Each row As DataRow In refundDetailDt.Rows
            row("refundAmount") = row("amount")
        Next
    End Sub

    Private Sub dcAmountBtn_Click(sender As Object, e As EventArgs) Handles dcAmountBtn.Click
        For Each row As DataRow In refundDetailDt.Rows
            If row("refundFeeType") = "PURCHASE_PRICE" Then
                row("refundAmount") = FormatNumber(Math.Max(row("amount") - Val(returnCostTxt.Text), 0), 2, TriState.True, TriState.False, TriState.False)
            Else
                row("refundAmount") = row("amount")
            End If
        Next
    End Sub

    Private Sub MaxBtn_Click(sender As Object, e As EventArgs) Handles MaxBtn.Click
        For Each row As DataRow In refundDetailDt.Rows
            If row("refundFeeType") = "PURCHASE_PRICE" Then
                row("refundAmount") = FormatNumber(row("amount") / 2, 2, TriState.True, TriState.False, TriState.False)
            Else
                row("refundAmount") = row("amount")
            End If
        Next
    End Sub

    ''' <summary>
    ''' The return labels of the order in labelOrderIdTxt, to choose the one the buyer sends it back with.
    ''' </summary>
    Private Sub loadReturnLabels()
        returnLabelList.Properties.Items.Clear()
        Dim pars = New Dictionary(Of String, String) From {{"action", "getReturnLabels"}, {"orderId", labelOrderIdTxt.Text.Trim}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "getReturnLabels")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        For Each label As JToken In rp.Item("data")
            returnLabelList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(label("id").ToString, label("carrierName").ToString & " " & label("shipmentTrackingNumber").ToString))
        Next
    End Sub

    Private Sub loadLabelBtn_Click(sender As Object, e As EventArgs) Handles loadLabelBtn.Click
        loadReturnLabels()
    End Sub

    ''' <summary>
    ''' Opens the return label panel for the order in labelOrderIdTxt.
    ''' </summary>
    Private Sub newLabelBtn_Click(sender As Object, e As EventArgs) Handles newLabelBtn.Click
        qOrderIdTxt.Text = labelOrderIdTxt.Text.Trim
        carrierIdTxt.Text = ""
        carrierNameTxt.Text = ""
        shippingPriceTxt.Text = ""
        returnLabelPnl.Show()
    End Sub

    ''' <summary>
    ''' Takes the cheapest carrier's rate for the package.
    ''' </summary>
    Private Sub quoteBtn_Click(sender As Object, e As EventArgs) Handles quoteBtn.Click
        Dim pars = New Dictionary(Of String, String) From {{"action", "getShippingQuote"}, {"orderId", qOrderIdTxt.Text.Trim}, {"weight", Val(ozTxt.Text)},
            {"length", Val(lenTxt.Text)}, {"width", Val(wTxt.Text)}, {"height", Val(hTxt.Text)}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "getShippingQuote")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        ' The rates come cheapest first.
        Dim rate = rp.Item("data")(0)
        carrierIdTxt.Text = rate("carrierId").ToString
        carrierNameTxt.Text = rate("carrierName").ToString
        shippingPriceTxt.Text = rate("rate").ToString
    End Sub

    ''' <summary>
    ''' Creates the return label and chooses it, the newest of the order's labels.
    ''' </summary>
    Private Sub createLabelBtn_Click(sender As Object, e As EventArgs) Handles createLabelBtn.Click
        createLabelBtn.Enabled = False
        If ConstStr.newReturnLabel(qOrderIdTxt.Text.Trim, carrierIdTxt.Text.Trim, lenTxt.Text.Trim, wTxt.Text.Trim, hTxt.Text.Trim, CInt(Val(ozTxt.Text)),
                                   "return " & cSnTxt.Text.Trim, qOrderIdTxt.Text.Trim, False, 0) Then
            returnLabelPnl.Hide()
            labelOrderIdTxt.Text = qOrderIdTxt.Text.Trim
            loadReturnLabels()
            returnLabelList.SelectedIndex = returnLabelList.Properties.Items.Count - 1
        End If
        createLabelBtn.Enabled = True
    End Sub

    Private Sub msgTransBtn_Click(sender As Object, e As EventArgs) Handles msgTransBtn.Click
        If ConstStr.translate(ReturnReasonTxt.Text.Trim) = False Then Return
        ReturnReasonTxt.Text = ConstStr.translatedTxt
    End Sub

    Private Sub comentTranBtn_Click(sender As Object, e As EventArgs) Handles comentTranBtn.Click
        If ConstStr.translate(commentTxt.Text.Trim) = False Then Return
        commentTxt.Text = ConstStr.translatedTxt
    End Sub

    ''' <summary>
    ''' Shows a clicked attachment large in the image panel.
    ''' </summary>
    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles GalleryControl1.Gallery.ItemClick
        imgEdit.Image = e.Item.Image
        imagePanel.Show()
    End Sub

    ''' <summary>
    ''' A click on the detail puts the image panel away.
    ''' </summary>
    Private Sub detainPnl_Click(sender As Object, e As EventArgs) Handles detainPnl.Click
        imagePanel.Hide()
    End Sub

    ''' <summary>
    ''' Reads the return again from the server's records.
    ''' </summary>
    Private Sub localRefreshBtn_Click(sender As Object, e As EventArgs) Handles localRefreshBtn.Click
        getReturnDetail(cIdTet.Text.Trim)
    End Sub

    ''' <summary>
    ''' Has the server sync the return from eBay, then reads it again.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        refreshBtn.Enabled = False
        Dim rId = cIdTet.Text.Trim
        Dim pars = New Dictionary(Of String, String) From {{"action", "refreshReturn"}, {"rId", rId}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "refreshReturn")
        refreshBtn.Enabled = True
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        getReturnDetail(rId)
    End Sub

    ''' <summary>
    ''' Downloads a return by the return Sn and store typed in the detail, then loads the return id
    ''' the server answers.
    ''' </summary>
    Private Sub addNewReturnBtn_Click(sender As Object, e As EventArgs) Handles addNewReturnBtn.Click
        addNewReturnBtn.Enabled = False
        Dim pars = New Dictionary(Of String, String) From {{"action", "newReturn"}, {"returnSn", cSnTxt.Text.Trim}, {"storeName", storeNameTxt.Text.Trim}}
        Dim res = New callaliaRequest.Getresponse()
        Dim reqt As New callaliaRequest()
        res = reqt.sendRequest(pars, "newReturn")
        addNewReturnBtn.Enabled = True
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim rp = New Object
        rp = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If rp.item("status") = False Then
            MsgBox(rp.Item("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        getReturnDetail(rp.Item("data").item("rId").ToString)
    End Sub

End Class

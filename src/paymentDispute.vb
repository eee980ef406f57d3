' Lets the user search payment disputes on a server, view one dispute with its evidence images and
' shipment details, and refresh, import or answer a dispute. Each server call builds a string
' dictionary with an "action" key, sends it through callaliaRequest.sendRequest, and parses the
' reply as a JObject whose "status" decides between showing "msg" and using "data".
' getDisputeDetail is the central reload path: searchList, the grid double-click, and every action
' call it after success. It also sets the dispute id, order id and evidence objects that
' loadEivendence and submitBtn_Click later read, so it must run before them. Option Compare Text
' makes the string comparisons and Select Case tests here case-insensitive.
Option Compare Text
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class paymentDispute
    ''' <summary>
    ''' Search results bound to disputeGc; each successful search replaces it with a freshly
    ''' deserialized table.
    ''' </summary>
    Dim clistDt As New DataTable
    Dim activityDt As New DataTable
    Dim evidencesDt As New DataTable
    Dim optionListDt As New DataTable
    ''' <summary>
    ''' Order id of the loaded dispute, set in getDisputeDetail and handed to OrderViewer1.
    ''' </summary>
    Dim currentOrderId As String
    ''' <summary>
    ''' Evidence files from the detail reply; each property name is an evidence id and its value is
    ''' an array of file objects.
    ''' </summary>
    Dim evidencefileOb As New JObject
    ''' <summary>
    ''' Shipment evidence from the detail reply, keyed by evidence id the same way as
    ''' evidencefileOb.
    ''' </summary>
    Dim evidenceShipmentOb As New JObject
    ''' <summary>
    ''' Dispute acted on by submitBtn_Click; it is set only from the server's detail reply, not from
    ''' the editable id box.
    ''' </summary>
    Dim currentDisputeId As String
    ''' <summary>
    ''' Gallery group created in paymentDispute_Load; getDisputeDetail and the evidence double-click
    ''' clear it before refilling.
    ''' </summary>
    Dim imageGroup As DevExpress.XtraBars.Ribbon.GalleryItemGroup

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        searchList()
    End Sub
    Sub resetFilter()
        ' Setting index 0 raises the SelectedIndexChanged handlers when the index changes, so the
        ' saved filter settings are also reset to 0.
        disputeStatusCb.SelectedIndex = 0
        decisionCb.SelectedIndex = 0
        disputeSnTxt.Text = ""
        disputeIdTxt.Text = ""
        oIdTxt.Text = ""
        oSnTxt.Text = ""
        userNameTxt.Text = ""
        trackNumTxt.Text = ""
    End Sub
    Sub searchList()
        clistDt.Rows.Clear()
        Dim orderId As String
        ' A non-numeric order id is ignored, and orderId is then sent as Nothing instead of the
        ' typed text.
        If oIdTxt.Text.Trim <> "" Then
            If IsNumeric(oIdTxt.Text) Then
                orderId = oIdTxt.Text
            End If
        End If
        Dim disputeId As String = disputeIdTxt.Text.Trim
        Dim orderSn As String = oSnTxt.Text.Trim
        Dim disputeSn As String = disputeSnTxt.Text.Trim
        Dim userName As String = userNameTxt.Text.Trim
        Dim trackNumber As String = trackNumTxt.Text.Trim
        Dim storeName As String = storeNameCb.Text.Trim

        Dim dic As New Dictionary(Of String, String)
        dic.Add("action", "getPaymentDisputeList")
        dic.Add("orderId", orderId)
        dic.Add("orderSn", orderSn)
        ' The combo indices are converted to strings for the dictionary, so index 2 is sent as
        ' "2".
        dic.Add("statusId", disputeStatusCb.SelectedIndex)
        dic.Add("sellerResponse", decisionCb.SelectedIndex)
        dic.Add("userName", userName)
        dic.Add("disputeSn", disputeSn)
        dic.Add("storeName", storeName)
        dic.Add("disputeId", disputeId)
        dic.Add("trackingNumber", trackNumber)


        Dim getResponse As New callaliaRequest.Getresponse
        getResponse = New callaliaRequest.Getresponse
        Dim dd As New callaliaRequest
        getResponse = dd.sendRequest(dic, "getPaymentDisputeList")
        If Not getResponse.status Then
            MsgBox(getResponse.msg, vbCritical)
            Exit Sub
        End If

        ' jsonOb is declared as Object, so the .item calls below are late bound.
        Dim jsonOb As New Object
        jsonOb = CType(JsonConvert.DeserializeObject(getResponse.data), JObject)
        ' If status is neither False nor True, the final Else shows msg.
        If jsonOb.item("status") = False Then
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)
        ElseIf jsonOb.item("status") = True Then
            Dim jsonString As String
            jsonString = jsonOb.Item("data").ToString
            ' DataTable deserialization infers the columns from the JSON rows.
            clistDt = JsonConvert.DeserializeObject(Of DataTable)(jsonString)
            ' When exactly one dispute matches, its details load at once without a double-click.
            If clistDt.Rows.Count = 1 Then
                getDisputeDetail(clistDt.Rows(0)("id"))
            End If
            disputeGc.DataSource = clistDt
        Else
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)

        End If

    End Sub
    ''' <summary>
    ''' The gallery, options and shipment boxes are cleared before the request, so on failure those
    ''' stay empty while the other detail fields keep the previous dispute's values.
    ''' </summary>
    Sub getDisputeDetail(disputeId As String)
        imageGroup.Items.Clear()
        optionListDt.Rows.Clear()
        optionList.Properties.Items.Clear()
        retShipmentInfo()
        Dim dic As New Dictionary(Of String, String)

        dic.Add("action", "getPaymentDispute")
        dic.Add("disputeId", disputeId)


        Dim getResponse As New callaliaRequest.Getresponse
        getResponse = New callaliaRequest.Getresponse
        Dim dd As New callaliaRequest
        getResponse = dd.sendRequest(dic, "getPaymentDispute")
        If Not getResponse.status Then
            MsgBox(getResponse.msg, vbCritical)
            Exit Sub
        End If

        Dim jsonOb As New Object
        jsonOb = CType(JsonConvert.DeserializeObject(getResponse.data), JObject)
        If jsonOb.item("status") = False Then
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)
        ElseIf jsonOb.item("status") = True Then
            Dim DiputeJ As New Object
            DiputeJ = jsonOb.item("data").item("info")
            evidencefileOb = jsonOb.item("data").item("evidencefiles")
            evidenceShipmentOb = jsonOb.item("data").item("evidenceShipments")

            noteTxt.Text = DiputeJ.item("sellerProcessNote").ToString
            ' A note that has an author is locked read-only, and the label shows who wrote it and
            ' when. With no author, the note stays editable and the label shows a private-note
            ' hint.
            If DiputeJ.item("sellerProcessNoteBy") <> "" Then
                LabelControl19.Text = DiputeJ.item("sellerProcessNoteBy") & " --- " & DiputeJ.item("sellerProcessNoteTime")
                noteTxt.ReadOnly = True
            Else
                noteTxt.ReadOnly = False
                LabelControl19.Text = "only we can see this note"
            End If


            currentDisputeId = DiputeJ.item("id").ToString
            dIdText.Text = currentDisputeId
            dSnTxt.Text = DiputeJ.item("disputeSn").ToString
            statusTxt.Text = DiputeJ.item("status").ToString
            sellerResponseTxt.Text = DiputeJ.item("sellerResponse").ToString

            orderSnTxt.Text = DiputeJ.item("orderSn").ToString
            currentOrderId = DiputeJ.item("orderId").ToString
            orderIdTxt.Text = currentOrderId
            buyerNoteTxt.Text = DiputeJ.item("buyerNote").ToString
            buyerUserIdTxt.Text = DiputeJ.item("buyerUsername").ToString
            storeNameTxt.Text = DiputeJ.item("storeName").ToString
            openDateTxt.Text = DiputeJ.item("openDate").ToString
            respondByDateTxt.Text = DiputeJ.item("respondByDate").ToString
            dAmountTxt.Text = DiputeJ.item("amount").ToString
            dCurrencyTxt.Text = DiputeJ.item("currency").ToString
            protectionStatusTxt.Text = DiputeJ.item("protectionStatus").ToString
            reasonTxt.Text = DiputeJ.item("reason").ToString
            ebayDecisionTxt.Text = DiputeJ.item("reasonForClosure").ToString

            ' The option rows become radio items with value id and caption name. submitBtn_Click
            ' later reads that id back.
            optionListDt = JsonConvert.DeserializeObject(Of DataTable)(DiputeJ.item("options").ToString)

            For Each odr As DataRow In optionListDt.Rows
                optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(odr("id"), odr("name")))

            Next
            ' The submit button is shown only when the server offers at least one option.
            If optionList.Properties.Items.Count > 0 Then
                submitBtn.Visible = True
            Else
                submitBtn.Visible = False
            End If

            activityDt = JsonConvert.DeserializeObject(Of DataTable)(jsonOb.Item("data").item("activities").ToString)
            activityGc.DataSource = activityDt

            evidencesDt = JsonConvert.DeserializeObject(Of DataTable)(jsonOb.Item("data").item("evidences").ToString)
            ' The first evidence row is loaded into the gallery and shipment boxes automatically.
            If evidencesDt.Rows.Count > 0 Then
                loadEivendence(evidencesDt.Rows(0).Item("id").ToString)
            End If
            evidenceGc.DataSource = evidencesDt
            OrderViewer1.loadOrder(currentOrderId, Me)
        Else
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)

        End If


    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' The hit test uses the mouse position from the DevExpress event args, so a double-click
        ' on headers or empty space loads nothing.
        Dim ee As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowhit As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

        rowhit = view.CalcHitInfo(ee.Location)
        If rowhit.InRow OrElse rowhit.InRowCell Then
            ' The "id" column is read through the row handle from the hit test, not the focused
            ' row.
            Dim didd As String = (GridView1.GetRowCellValue(rowhit.RowHandle, "id")).ToString
            getDisputeDetail(didd)
            detailPnl.Show()
            detailPnl.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' The saved combo indices are restored here. Assigning them fires the changed handlers, which
    ''' write the same values back.
    ''' </summary>
    Private Sub paymentDispute_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        detailPnl.Hide()
        disputeStatusCb.SelectedIndex = My.Settings.paymentDisputedisputeStatusIndex
        decisionCb.SelectedIndex = My.Settings.paymentDisputeDecisionIndex
        GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        ' Thumbnails are 125 by 125 and zoomed inside that box, keeping their aspect ratio.
        GalleryControl1.Gallery.ImageSize = New Size(125, 125)
        imageGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        GalleryControl1.Gallery.Groups.Add(imageGroup)
    End Sub

    ''' <summary>
    ''' Escape hides the detail panel. The function returns the default False for every key, so all
    ''' keys, Escape included, still go through normal processing.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then detailPnl.Hide()
    End Function

    ''' <summary>
    ''' Reloads whatever id is typed in dIdText using "getPaymentDispute", without asking the server
    ''' to refresh first.
    ''' </summary>
    Private Sub localRefreshBtn_Click(sender As Object, e As EventArgs) Handles localRefreshBtn.Click
        Dim did As String = dIdText.Text.Trim
        getDisputeDetail(did)
    End Sub

    ''' <summary>
    ''' The button is disabled while the request runs and re-enabled on every exit path, which
    ''' prevents overlapping refreshes.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        refreshBtn.Enabled = False
        Dim did As String = dIdText.Text.Trim
        Dim dic As New Dictionary(Of String, String)

        dic.Add("action", "refreshPaymentDispute")
        dic.Add("disputeId", did)

        Dim getResponse As New callaliaRequest.Getresponse
        getResponse = New callaliaRequest.Getresponse
        Dim dd As New callaliaRequest
        getResponse = dd.sendRequest(dic, "refreshPaymentDispute")
        If Not getResponse.status Then
            refreshBtn.Enabled = True
            MsgBox(getResponse.msg)
            Exit Sub
        End If

        Dim jsonOb As New Object
        jsonOb = CType(JsonConvert.DeserializeObject(getResponse.data), JObject)
        ' Any status other than False counts as success here, so the dispute is reloaded to show
        ' the refreshed data.
        If jsonOb.item("status") = False Then
            refreshBtn.Enabled = True
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)
        Else
            getDisputeDetail(did)
            refreshBtn.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Opens a second instance of this form, filtered only by the buyer's username, embedded in the
    ''' same MDI parent.
    ''' </summary>
    Private Sub getListBtn_Click(sender As Object, e As EventArgs) Handles getListBtn.Click
        Dim newinstance As New paymentDispute
        newinstance.Owner = Me.Owner
        newinstance.MdiParent = Me.MdiParent
        newinstance.FormBorderStyle = FormBorderStyle.None
        newinstance.resetFilter()
        newinstance.userNameTxt.Text = buyerUserIdTxt.Text
        ' The search runs before Show, so Load fires afterwards and then applies the saved combo
        ' indices and hides the detail panel.
        newinstance.searchList()
        newinstance.Show()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        resetFilter()
    End Sub

    Private Sub disputeStatusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles disputeStatusCb.SelectedIndexChanged
        My.Settings.paymentDisputedisputeStatusIndex = disputeStatusCb.SelectedIndex
    End Sub

    Private Sub decisionCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles decisionCb.SelectedIndexChanged
        My.Settings.paymentDisputeDecisionIndex = decisionCb.SelectedIndex
    End Sub

    Private Sub GridView3_DoubleClick(sender As Object, e As EventArgs) Handles GridView3.DoubleClick
        ' The gallery is cleared first so that only the chosen evidence's images show. The
        ' tracking boxes change only if that evidence has shipment entries.
        imageGroup.Items.Clear()
        Dim ee As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim rowhit As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        rowhit = view.CalcHitInfo(ee.Location)

        If rowhit.InRow OrElse rowhit.InRowCell Then
            Dim evdId As String = (GridView3.GetRowCellValue(rowhit.RowHandle, "id")).ToString
            loadEivendence(evdId)
        End If
    End Sub

    ''' <summary>
    ''' Scans the top-level properties of both evidence objects for one named like evidenceId. It
    ''' then loads that entry's images into the gallery and its tracking data into the text boxes.
    ''' </summary>
    Private Sub loadEivendence(evidenceId As String)
        If Not IsNothing(evidencefileOb) Then
            Dim files As List(Of JToken) = evidencefileOb.Children().ToList
            For Each item As JProperty In files
                item.CreateReader()
                ' Property names are compared as text, so evidence id "42" matches the property
                ' "42".
                Select Case item.Name
                    Case evidenceId
                        For Each jj As JObject In item.Values
                            Dim pptype As String = jj.Item("fileType").ToString
                            Select Case pptype
                                ' Only "image/png" files are fetched, by joining the server URL,
                                ' "CallaLia/" and the file path. Each file becomes a gallery item
                                ' with its name as caption and its upload date as description.
                                Case "image/png"
                                    Dim pimg As Image = ConstStr.GetImgFromUrl(My.Settings.ServerUrl & "CallaLia/" & jj.Item("path").ToString)
                                    imageGroup.Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(pimg, jj.Item("name").ToString, jj.Item("uploadedDate").ToString))
                                Case Else
                                    ' Each file of another type gets its own message box, and the
                                    ' loop continues with the next file.
                                    MsgBox("can not idenfy the file type " & pptype & "    Please contatct administrator to fix this issue", vbOKOnly)
                            End Select

                        Next
                End Select
            Next
        Else
            ' With no evidence object, the gallery is emptied.
            imageGroup.Items.Clear()
        End If
        If Not IsNothing(evidenceShipmentOb) Then
            Dim files As List(Of JToken) = evidenceShipmentOb.Children().ToList
            For Each item As JProperty In files
                item.CreateReader()
                Select Case item.Name
                    Case evidenceId
                        ' Each shipment entry overwrites the same two boxes, so with several
                        ' entries the last one is shown.
                        For Each jj As JObject In item.Values

                            trackNumberTxt.Text = jj.Item("shipmentTrackingNumber").ToString
                            carrierTxt.Text = jj.Item("shippingCarrierCode").ToString
                        Next
                End Select
            Next
        Else
            trackNumberTxt.Text = ""
            carrierTxt.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Clears the tracking number and carrier boxes before a new dispute loads.
    ''' </summary>
    Private Sub retShipmentInfo()
        trackNumberTxt.Text = ""
        carrierTxt.Text = ""
    End Sub

    ''' <summary>
    ''' One viewer window and picture box are kept for the form's lifetime and reused for every
    ''' gallery click.
    ''' </summary>
    Dim imgform As New Form
    Dim imgbox As New PictureEdit

    ''' <summary>
    ''' Only a left mouse button closes the viewer. Other buttons are ignored.
    ''' </summary>
    Private Sub imgbox_Click(sender As Object, e As DXMouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then imgform.Close()
    End Sub

    ''' <summary>
    ''' Shows the clicked thumbnail's image zoomed to fit in a modal 800 by 800 window centered on
    ''' screen. ShowDialog blocks until the viewer closes.
    ''' </summary>
    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles GalleryControl1.Gallery.ItemClick
        imgform.Size = New Size(800, 800)
        AddHandler imgbox.MouseDown, AddressOf imgbox_Click
        imgform.StartPosition = FormStartPosition.CenterScreen
        imgform.MaximizeBox = False
        imgform.MinimizeBox = False
        imgbox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        imgbox.Dock = DockStyle.Fill
        imgform.Controls.Add(imgbox)
        imgbox.Image = e.Item.Image
        imgform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks the server to import a dispute identified by the serial and store name in the detail
    ''' boxes. It then loads the dispute id the server returns.
    ''' </summary>
    Private Sub addNewDisputeBtn_Click(sender As Object, e As EventArgs) Handles addNewDisputeBtn.Click
        ' The button stays disabled until the request ends, whether it succeeds or fails, so the
        ' same dispute cannot be submitted twice at once.
        addNewDisputeBtn.Enabled = False
        Dim disputeSn As String = dSnTxt.Text.Trim
        Dim storeName As String = storeNameTxt.Text.Trim
        Dim dic As New Dictionary(Of String, String)

        dic.Add("action", "newPaymentDispute")
        dic.Add("disputeSn", disputeSn)
        dic.Add("storeName", storeName)


        Dim getResponse As New callaliaRequest.Getresponse
        getResponse = New callaliaRequest.Getresponse
        Dim dd As New callaliaRequest
        getResponse = dd.sendRequest(dic, "newPaymentDispute")
        If Not getResponse.status Then
            addNewDisputeBtn.Enabled = True
            MsgBox(getResponse.msg)
            Exit Sub
        End If

        Dim jsonOb As New Object
        jsonOb = CType(JsonConvert.DeserializeObject(getResponse.data), JObject)
        Dim jsonString As String
        If jsonOb.item("status") = False Then
            addNewDisputeBtn.Enabled = True
            MsgBox(jsonOb.Item("msg").ToString, vbCritical)
            Exit Sub
        End If
        ' On success the new id is read from data.disputeId and loaded through the normal detail
        ' path.
        jsonString = jsonOb.Item("data").item("disputeId").ToString
        getDisputeDetail(jsonString)
        addNewDisputeBtn.Enabled = True

    End Sub

    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        ' An option must be selected in the visible radio group. Otherwise nothing is sent and the
        ' user is asked to choose.
        If optionList.Visible AndAlso optionList.SelectedIndex >= 0 Then
            submitBtn.Enabled = False
            Dim sellerNote As String = noteTxt.Text.Trim
            ' The option id is the radio item value built from the options table in
            ' getDisputeDetail.
            Dim optionId As String = optionList.Properties.Items(optionList.SelectedIndex).Value

            Dim dic As New Dictionary(Of String, String)
            dic.Add("action", "processPaymentDispute")
            dic.Add("disputeId", currentDisputeId)
            dic.Add("sellerNote", sellerNote)

            ' Only options "1" and "3" are sent to the server. Option "1" needs a yes from the
            ' user because it gives the buyer a full refund. Any other id is rejected here.
            Select Case optionId
                Case "1"
                    dic.Add("optionId", optionId)
                    If MsgBox("Please confirm you want to approve the payment dispute. Buyer will receive full refund ", vbYesNo) <> vbYes Then
                        submitBtn.Enabled = True
                        Exit Sub
                    End If
                Case "3"
                    dic.Add("optionId", optionId)
                Case Else
                    MsgBox("incorrect option selected!", vbCritical)
                    submitBtn.Enabled = True
                    Exit Sub
            End Select
            Dim getResponse As New callaliaRequest.Getresponse
            getResponse = New callaliaRequest.Getresponse
            Dim dd As New callaliaRequest
            getResponse = dd.sendRequest(dic, "processPaymentDispute")
            If Not getResponse.status Then
                MsgBox(getResponse.msg, vbCritical)
                submitBtn.Enabled = True
                Exit Sub
            End If

            Dim jsonOb As New Object
            jsonOb = CType(JsonConvert.DeserializeObject(getResponse.data), JObject)
            If jsonOb.item("status") = False Then
                MsgBox(jsonOb.Item("msg").ToString, vbCritical)
                submitBtn.Enabled = True
            Else
                ' After a successful response, the dispute is reloaded so its status, note lock
                ' and remaining options reflect the server's result.
                getDisputeDetail(currentDisputeId)
                submitBtn.Enabled = True
            End If
        Else
            MsgBox("please select an action!", vbCritical)
        End If

    End Sub
End Class

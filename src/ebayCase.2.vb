' Searches eBay inquiries and cases kept by a backend server and opens one of them in a detail
' panel. The filter boxes become a getInquiryList request, and the answer fills the case grid.
' Picking a row, or a search with exactly one hit, loads that case through getCaseInfo into a
' panel brought to the front. Every server call builds a Dictionary with an "action" key and goes
' through callaliaRequest.sendRequest; most then check the transport status and the JSON "status",
' while the store list checks only that "status" is True. Actions on the open case (process, flag,
' refresh) end by calling getCaseInfo again, so the panel shows the server's new state. Option
' Compare Text makes every string "=" and "<>" in this file case-insensitive.
Option Compare Text
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Partial Public Class ebayCase
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        search()
    End Sub
    ''' <summary>
    ''' Builds the getInquiryList request from the filter boxes, replaces clistDt with the server's
    ''' rows and binds it to the case grid.
    ''' </summary>
    Sub search()
        ' Emptying the previous results first means the grid shows nothing if the request or the
        ' server fails below.
        clistDt.Rows.Clear()
        Dim oId As String
        ' The order id is kept only when it is numeric; otherwise oId stays Nothing, so "12a" adds
        ' orderId with no value.
        If oIdTxt.Text.Trim <> "" Then
            If IsNumeric(oIdTxt.Text) Then
                oId = oIdTxt.Text
            End If
        End If
        Dim inquiryId As String = rIdTxt.Text.Trim
        Dim oSn As String = oSnTxt.Text.Trim
        Dim sn As String = cIdTxt.Text.Trim
        Dim status As String
        Dim userName As String = userNameTxt.Text.Trim
        Dim trackingNumber As String = trackNumTxt.Text.Trim
        Dim storeName As String = storeNameCb.Text.Trim
        ' Only the visible status list is read, and its index maps to server status ids, several
        ' joined by commas: the first inquiry status sends "1,3". An index with no Case, such as 5
        ' after resetFilter, leaves status as Nothing, and so does having neither list visible.
        If inquiryStatusCb.Visible Then
            Select Case inquiryStatusCb.SelectedIndex
                Case 0
                    status = "1,3"
                Case 1
                    status = "2"
                Case 2
                    status = "4"
                Case 3
                    status = "5"
                Case 4
                    status = "-1"
            End Select
        ElseIf caseStatusCb.Visible Then
            ' The case list maps in its own order: index 0 sends "2" and index 1 sends "1,3".
            Select Case caseStatusCb.SelectedIndex
                Case 0
                    status = "2"
                Case 1
                    status = "1,3"
                Case 2
                    status = "4"
            End Select
        End If

        ' Every basic filter key is added even when blank or Nothing.
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getInquiryList")
        data.Add("orderId", oId)
        data.Add("orderSn", oSn)
        data.Add("statusId", status)
        data.Add("userName", userName)
        data.Add("sn", sn)
        data.Add("storeName", storeName)
        data.Add("id", inquiryId)
        data.Add("trackingNumber", trackingNumber)
        Select Case disputeStatusCb.SelectedIndex
            Case 0
                status = "2"
            Case 1
                status = "1,3"
            Case 2
                status = "4"
            Case 4
                status = "-1"
        End Select
        ' The type index is sent as it is: 0 for all, 1 for inquiries and 2 for cases, the same
        ' indices that pick the visible status list.
        data.Add("caseType", CaseTypecombo.SelectedIndex)
        ' Index 0 adds no appealStatus key; 1 sends "2" and 2 sends "1".
        If appealStatus.Visible Then
            Select Case appealStatus.SelectedIndex
                Case 1
                    data.Add("appealStatus", "2") 'yes
                Case 2
                    data.Add("appealStatus", "1") 'no
            End Select
        End If
        ' The winner index is sent as it is, including 0.
        If winnerCb.Visible Then
            data.Add("winner", winnerCb.SelectedIndex)
        End If


        ' Dispute index n sends n + 1 for 1 to 3, and index 0 adds nothing. The key is spelled
        ' disputStatus, the same field getCaseInfo reads.
        If disputeStatusCb.Visible Then
            Select Case disputeStatusCb.SelectedIndex
                Case 1
                    data.Add("disputStatus", 2)
                Case 2
                    data.Add("disputStatus", 3)
                Case 3
                    data.Add("disputStatus", 4)
            End Select
        End If
        Dim request As callaliaRequest.Getresponse
        request = New callaliaRequest.Getresponse
        Dim minisre As New callaliaRequest
        request = minisre.sendRequest(data, "getInquiryList")
        ' request.status covers only the call itself; the JSON body carries its own status and
        ' msg, which are checked next.
        If request.status Then
            Dim jsonOutput As New Object
            jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
            If jsonOutput("status") = False Then
                MsgBox(jsonOutput("msg").ToString, vbCritical)
            ElseIf jsonOutput("status") = True Then
                Dim listDt As String = jsonOutput("data").ToString
                ' The "data" array becomes a new DataTable whose columns take the JSON property
                ' names. The grid's "id", "flagNote" and "flagIndex" columns depend on those
                ' names.
                clistDt = JsonConvert.DeserializeObject(Of DataTable)(listDt)
                ' getCaseInfo runs before the new table is bound to the grid.
                If clistDt.Rows.Count = 1 Then 'only 1 record get the info
                    getCaseInfo(clistDt.Rows(0)("id"))
                End If
                cListGc.DataSource = clistDt
            Else
                MsgBox(jsonOutput("msg").ToString, vbCritical)
            End If
        Else
            MsgBox(request.msg, MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)

    End Sub
    ''' <summary>
    ''' The event args are cast to DXMouseEventArgs to find the row under the pointer. Double-clicks
    ''' on headers or empty space load nothing.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim Me1 As DXMouseEventArgs
        Me1 = TryCast(e, DXMouseEventArgs)

        Dim view1 As GridView
        view1 = TryCast(sender, GridView)
        Dim Chi1 As GridHitInfo
        Chi1 = view1.CalcHitInfo(Me1.Location)
        If Chi1.InRow OrElse Chi1.InRowCell Then
            ' The row handle from the hit info picks that row's id column.
            Dim id As String = GridView1.GetRowCellValue(Chi1.RowHandle, "id").ToString
            getCaseInfo(id)
        End If

    End Sub
    ''' <summary>
    ''' Clears everything from the previously opened case. The submit button and comment box stay
    ''' hidden until a case with disputStatus 2 or a chosen action shows them again; the tracking
    ''' boxes until giving tracking is chosen.
    ''' </summary>
    Private Function resetControl()
        caseWinnerTxt.Visible = False
        ' The action items and tables are emptied here because getCaseInfo only refills them after
        ' a successful answer.
        optionList.Properties.Items.Clear()
        actionList.Rows.Clear()
        historyDt.Rows.Clear()
        shipmentDt.Rows.Clear()
        ' Setting -1 raises optionList_SelectedIndexChanged when the index changes, which unchecks
        ' orignalTrackCheck and hides the tracking boxes.
        optionList.SelectedIndex = -1
        submitBtn.Visible = False
        commentTxt.Visible = False
        commentTxt.Text = ""
        orignalTrackCheck.Visible = False
        carrierTxt.Visible = False
        carrierTxt.Text = ""
        trackingNumberTxt.Visible = False
        trackingNumberTxt.Text = ""
    End Function
    ''' <summary>
    ''' Loads one case by id: fills the detail fields, history, shipments, action choices and flag,
    ''' then shows the detail panel. resetControl runs first, so a failed load leaves no part of the
    ''' previous case on screen.
    ''' </summary>
    Public Function getCaseInfo(ByVal id As String)
        resetControl()
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getInquiryInfo")
        data.Add("inquiryId", id)
        Dim request As callaliaRequest.Getresponse
        request = New callaliaRequest.Getresponse
        Dim minisre As New callaliaRequest
        request = minisre.sendRequest(data, "getInquiryInfo")
        If request.status = False Then
            MsgBox(request.msg)
        Else

            Dim jsonOutput As New Object
            jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
            If jsonOutput("status") = False Then
                MsgBox(jsonOutput("msg").ToString, vbCritical)
            ElseIf jsonOutput("status") = True Then
                Dim jItem As New Object
                jItem = jsonOutput("data")("detail")
                storeNameTxt.Text = jItem("storeName").ToString
                ' currentCaseId is the id that submit and flag saving send. The caseId box is what
                ' both refresh buttons read.
                currentCaseId = jItem("id").ToString
                caseId.Text = jItem("id").ToString
                Dim TypeIndex As String = jItem("typeIndex").ToString
                ' typeIndex 1 is an inquiry, with no winner or appeal. Types 2 and 3 are cases
                ' that show both, and caseTypeCb's index is typeIndex minus 1.
                If TypeIndex = "1" Then
                    caseTypeCb.SelectedIndex = 0
                    caseWinnerTxt.Visible = False
                    appealStatusTxt.Visible = False
                ElseIf TypeIndex = "2" Then
                    caseWinnerTxt.Visible = True
                    caseWinnerTxt.Text = jItem("winner").ToString
                    caseTypeCb.SelectedIndex = 1
                    appealStatusTxt.Visible = True
                ElseIf TypeIndex = "3" Then
                    caseWinnerTxt.Visible = True
                    caseWinnerTxt.Text = jItem("winner").ToString
                    caseTypeCb.SelectedIndex = 2
                    appealStatusTxt.Visible = True
                End If
                ' The appeal group is filled only for cases and hidden for inquiries.
                If jItem("typeIndex").ToString <> "1" Then
                    GroupBox5.Visible = True
                    ' A case with disputStatus 2 gets an editable comment and the submit button
                    ' even before an action is chosen.
                    If jItem("disputStatus").ToString = 2 Then
                        commentTxt.ReadOnly = False
                        commentTxt.Enabled = True
                        submitBtn.Visible = True
                    End If
                    caseStatusTxt.Text = jItem("disputeStatus").ToString
                    ' Only appealApproved "2" shows an amount. The amount and currency are joined
                    ' with no separator, so "12.5" and "USD" give "12.5USD".
                    If jItem("appealApproved").ToString = "2" Then
                        appealStatusTxt.Text = "Appeal Approved "
                        rAmountTxt.Text = jItem("appealRefundAmount").ToString + jItem("currency").ToString
                    Else
                        appealStatusTxt.Text = "unkown"
                        rAmountTxt.Text = ""
                    End If
                    appealTimeTxt.Text = jItem("disputeTime").ToString
                    actorTxt.Text = jItem("closeDisputeBy").ToString
                    appealCommentTxt.Text = jItem("disputeNote").ToString
                Else
                    GroupBox5.Visible = False
                End If
                caseSnTxt.Text = jItem("inquirySn").ToString
                orderSnTxt.Text = jItem("orderSn").ToString
                requestTimeTxt.Text = jItem("creationDate").ToString
                amtTxt.Text = jItem("claimAmount").ToString
                shippingCostTxt.Text = jItem("shippingCost").ToString
                statusTxt.Text = jItem("status").ToString
                stateTxt.Text = jItem("state").ToString
                duTimeTxt.Text = jItem("SellerDueTime").ToString

                itemTitleTxt.Text = jItem("itemTitle").ToString
                itemPriceTxt.Text = jItem("itemPrice").ToString
                reasonTxt.Text = jItem("escalateReason").ToString
                Dim orderId As String = jItem("orderId").ToString
                requestByTxt.Text = jItem("initiator").ToString
                ' The order viewer loads the case's order by its id and is handed this form.
                OrderViewer1.loadOrder(orderId, Me)
                expectResolutionTxt.Text = jItem("expectResolution").ToString
                finalResolutionTxt.Text = jItem("finalResolution").ToString
                ' The history list is read under the response key "hisotory" as spelled here.
                Dim listDt As String = jsonOutput("data")("hisotory").ToString
                historyDt = JsonConvert.DeserializeObject(Of DataTable)(listDt)
                historyGc.DataSource = historyDt
                Dim shipmentDate As String = jsonOutput("data")("shipments").ToString
                shipmentDt = JsonConvert.DeserializeObject(Of DataTable)(shipmentDate)
                shipmentGc.DataSource = shipmentDt
                Dim actionJson As String = jsonOutput("data")("actions").ToString
                actionList = JsonConvert.DeserializeObject(Of DataTable)(actionJson)
                ' Each action row becomes a radio item with the id as Value and actionName as
                ' text. Submit sends that Value as actionId, and the option handler compares it
                ' with "PROVIDE_SHIPMENT_INFO".
                For Each dr As DataRow In actionList.Rows
                    optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(dr("id"), dr("actionName")))
                Next
                '-------------------flag
                FlagNote1.reset()
                ' flagIndex "0" means no flag. The flag control was reset just before, so an
                ' unflagged case shows none.
                If jItem("flagIndex").ToString <> "0" Then
                    Dim flagDt As String = jItem("flagIndex").ToString
                    FlagNote1.setFlagColor(flagDt)
                    FlagNote1.setFlagNote(jItem("flagNote").ToString)
                    FlagNote1.setFlagOperator(jItem("flagBy").ToString + "  Time:" + jItem("flagTime").ToString)
                End If
                '-----------------------end flag

                detailPanel.Show()
                ' Bringing the panel to the front keeps it above the search grid.
                detailPanel.BringToFront()

            End If
        End If
    End Function

    ''' <summary>
    ''' Restores the last case type and inquiry status saved in My.Settings by their change
    ''' handlers. Setting CaseTypecombo here also runs its handler, which picks the visible status
    ''' list.
    ''' </summary>
    Private Sub ebayCase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        detailPanel.Hide()
        detailPanel.BringToFront()
        CaseTypecombo.SelectedIndex = My.Settings.caseTypeIndex
        inquiryStatusCb.SelectedIndex = My.Settings.caseStatusIndex
    End Sub

    ''' <summary>
    ''' Escape closes the detail panel.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Windows.Forms.Message, ByVal keyData As Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            detailPanel.Hide()
        End If
    End Function

    ''' <summary>
    ''' Clears every filter: all case types and statuses, all stores (the blank first store).
    ''' </summary>
    Public Sub resetFilter()
        ' Inquiry status 5 and case status 3 match no Case in search, so no status filter is sent.
        CaseTypecombo.SelectedIndex = 0
        inquiryStatusCb.SelectedIndex = 5
        caseStatusCb.SelectedIndex = 3
        appealStatus.SelectedIndex = 0
        winnerCb.SelectedIndex = 0
        disputeStatusCb.SelectedIndex = 0
        rIdTxt.Text = ""
        cIdTxt.Text = ""
        oIdTxt.Text = ""
        oSnTxt.Text = ""
        userNameTxt.Text = ""
        trackNumTxt.Text = ""
        storeNameCb.SelectedIndex = 0
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        resetFilter()
    End Sub

    ' The shortcut buttons set the filters of one work queue and search it.
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click 'Waiting For appeal Result
        ' resetFilter runs first so only this queue's filters remain. Type 2 with case status 3
        ' makes the dispute list visible, and its index 2 sends disputStatus 3.
        resetFilter()
        CaseTypecombo.SelectedIndex = 2
        disputeStatusCb.SelectedIndex = 2
        search()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click 'on Hold Case
        resetFilter()
        ' Case status 0 sends status "2" and hides the appeal, winner and dispute filters.
        CaseTypecombo.SelectedIndex = 2
        caseStatusCb.SelectedIndex = 0
        search()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click 'INR waiting for process
        resetFilter()
        ' Inquiry status 0 sends "1,3".
        CaseTypecombo.SelectedIndex = 1
        inquiryStatusCb.SelectedIndex = 0
        search()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click 'INR waiting buyer's response
        resetFilter()
        ' Inquiry status 1 sends "2".
        CaseTypecombo.SelectedIndex = 1
        inquiryStatusCb.SelectedIndex = 1
        search()
    End Sub

    Private Sub disputeShortCutBtn_Click(sender As Object, e As EventArgs) Handles disputeShortCutBtn.Click 'Waiting Dispute Cases
        resetFilter()
        ' Dispute index 1 sends disputStatus 2, which needs the dispute list visible, as it is
        ' after resetFilter.
        CaseTypecombo.SelectedIndex = 2
        disputeStatusCb.SelectedIndex = 1
        search()
    End Sub

    ''' <summary>
    ''' Inquiries have their own status list, cases theirs; search reads only the lists shown.
    ''' </summary>
    Private Sub CaseTypecombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CaseTypecombo.SelectedIndexChanged
        ' The type is saved so that the next Load restores it.
        My.Settings.caseTypeIndex = CaseTypecombo.SelectedIndex
        ' Index 0 (all types) shows neither status list, so search sends no status.
        inquiryStatusCb.Visible = CaseTypecombo.SelectedIndex = 1
        caseStatusCb.Visible = CaseTypecombo.SelectedIndex = 2
        showAppealFilters()
    End Sub

    Private Sub inquiryStatusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles inquiryStatusCb.SelectedIndexChanged
        My.Settings.caseStatusIndex = inquiryStatusCb.SelectedIndex
    End Sub

    Private Sub caseStatusCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles caseStatusCb.SelectedIndexChanged
        showAppealFilters()
    End Sub

    ''' <summary>
    ''' Winner and appeal exist once a case is closed: their filters show for closed cases or all
    ''' cases, not for those on hold or waiting delivery.
    ''' </summary>
    Private Sub showAppealFilters()
        ' Closed means the type is case and the status index is neither 0 nor 2. For example, 1 or
        ' 3 (the all choice after resetFilter) both count as closed.
        Dim closed As Boolean = CaseTypecombo.SelectedIndex = 2 AndAlso caseStatusCb.SelectedIndex <> 0 AndAlso caseStatusCb.SelectedIndex <> 2
        appealStatus.Visible = closed
        winnerCb.Visible = closed
        disputeStatusCb.Visible = closed
        ' Label11 follows the dispute list, which has no VisibleChanged handler of its own.
        Label11.Visible = closed
    End Sub

    ' Each label shows and hides with its box; the one status label serves both status lists.
    Private Sub inquiryStatusCb_VisibleChanged(sender As Object, e As EventArgs) Handles inquiryStatusCb.VisibleChanged, caseStatusCb.VisibleChanged
        ' A single handler serves both status combos.
        Label3.Visible = inquiryStatusCb.Visible OrElse caseStatusCb.Visible
    End Sub

    Private Sub appealStatus_VisibleChanged(sender As Object, e As EventArgs) Handles appealStatus.VisibleChanged
        Label12.Visible = appealStatus.Visible
    End Sub

    Private Sub winnerCb_VisibleChanged(sender As Object, e As EventArgs) Handles winnerCb.VisibleChanged
        Label10.Visible = winnerCb.Visible
    End Sub

    Private Sub caseWinnerTxt_VisibleChanged(sender As Object, e As EventArgs) Handles caseWinnerTxt.VisibleChanged
        LabelControl21.Visible = caseWinnerTxt.Visible
    End Sub

    Private Sub commentTxt_VisibleChanged(sender As Object, e As EventArgs) Handles commentTxt.VisibleChanged
        LabelControl14.Visible = commentTxt.Visible
    End Sub

    Private Sub carrierTxt_VisibleChanged(sender As Object, e As EventArgs) Handles carrierTxt.VisibleChanged
        LabelControl15.Visible = carrierTxt.Visible
    End Sub

    Private Sub trackingNumberTxt_VisibleChanged(sender As Object, e As EventArgs) Handles trackingNumberTxt.VisibleChanged
        LabelControl18.Visible = trackingNumberTxt.Visible
    End Sub

    ''' <summary>
    ''' Going back to the filters puts the case detail away, as Escape does.
    ''' </summary>
    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter
        detailPanel.Hide()
    End Sub

    ''' <summary>
    ''' The store filter lists the shops after its blank first item (all stores).
    ''' </summary>
    Private Sub ebayCase_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The store names are appended after the items already in the combo, once, when the form
        ' is first shown.
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getStoreList")
        Dim minisre As New callaliaRequest
        Dim request As callaliaRequest.Getresponse = minisre.sendRequest(data, "getStoreList")
        If request.status = False Then
            MsgBox(request.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jsonOutput As New Object
        jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
        If jsonOutput("status") = True Then
            ' Each element of the "data" array adds its storeName.
            For Each store As JToken In jsonOutput("data")
                storeNameCb.Items.Add(store("storeName").ToString)
            Next
        Else
            MsgBox(jsonOutput("msg").ToString, vbCritical)
        End If
    End Sub

    ''' <summary>
    ''' The flag note cell takes its flag's colour.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ' Only the flagNote column is recoloured, using flagNote.flagColor for the row's
        ' flagIndex.
        If e.Column.FieldName = "flagNote" Then
            e.Appearance.BackColor = flagNote.flagColor(GridView1.GetRowCellValue(e.RowHandle, "flagIndex"))
        End If
    End Sub

    ''' <summary>
    ''' A chosen action shows the comment and submit; giving the buyer a tracking number also needs
    ''' the carrier and the number, which may be those of the order's own shipment.
    ''' </summary>
    Private Sub optionList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optionList.SelectedIndexChanged
        ' tracking stays False when nothing is selected, so an index of -1 hides the tracking
        ' boxes.
        Dim tracking As Boolean = False
        If optionList.SelectedIndex > -1 Then
            ' Under Option Compare Text this match ignores case.
            tracking = optionList.Properties.Items(optionList.SelectedIndex).Value = "PROVIDE_SHIPMENT_INFO"
            commentTxt.ReadOnly = False
            commentTxt.Enabled = True
            commentTxt.Visible = True
            submitBtn.Visible = True
        End If
        ' Unchecking raises CheckedChanged when the box was checked, and that clears the carrier
        ' and number.
        orignalTrackCheck.Checked = False
        orignalTrackCheck.Visible = tracking
        carrierTxt.Visible = tracking
        trackingNumberTxt.Visible = tracking
    End Sub

    Private Sub orignalTrackCheck_CheckedChanged(sender As Object, e As EventArgs) Handles orignalTrackCheck.CheckedChanged
        ' Only the first shipment row is used. With no shipments both boxes are cleared even when
        ' checked.
        If orignalTrackCheck.Checked AndAlso shipmentDt.Rows.Count > 0 Then
            carrierTxt.Text = shipmentDt.Rows(0)("carrier").ToString
            trackingNumberTxt.Text = shipmentDt.Rows(0)("trackingNumber").ToString
        Else
            carrierTxt.Text = ""
            trackingNumberTxt.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Acts on the open case with the chosen action and the comment (and the tracking when shown),
    ''' then reloads it.
    ''' </summary>
    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        ' Nothing is sent until an action is chosen.
        If optionList.SelectedIndex = -1 Then
            MsgBox("Please select a process option!", MsgBoxStyle.Critical)
            Return
        End If
        ' The button is disabled during the call and enabled again before the result is checked,
        ' so it returns on failure too.
        submitBtn.Enabled = False
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "processInquiry")
        data.Add("inquiryId", currentCaseId)
        data.Add("actionId", optionList.Properties.Items(optionList.SelectedIndex).Value)
        data.Add("comment", commentTxt.Text.Trim)
        ' Carrier and tracking number are sent only while their boxes are visible, that is, when
        ' PROVIDE_SHIPMENT_INFO is chosen.
        If trackingNumberTxt.Visible Then
            data.Add("carrierName", carrierTxt.Text.Trim)
            data.Add("trackingNumber", trackingNumberTxt.Text.Trim)
        End If
        Dim minisre As New callaliaRequest
        Dim request As callaliaRequest.Getresponse = minisre.sendRequest(data, "processInquiry")
        submitBtn.Enabled = True
        If request.status = False Then
            MsgBox(request.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jsonOutput As New Object
        jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
        If jsonOutput("status") = False Then
            MsgBox(jsonOutput("msg").ToString, vbCritical)
        Else
            MsgBox(jsonOutput("msg").ToString, MsgBoxStyle.Information)
            ' Reloading shows the case's new state and, through resetControl, clears the chosen
            ' action and the comment.
            getCaseInfo(currentCaseId)
        End If
    End Sub

    Private Sub saveFlagBtn_Click(sender As Object, e As EventArgs) Handles saveFlagBtn.Click
        ' Nothing is sent unless the flag control's veryFlagInfo is true.
        If FlagNote1.veryFlagInfo Then
            Dim data As New Dictionary(Of String, String)
            data.Add("action", "addInquiryFlag")
            data.Add("id", currentCaseId)
            data.Add("flagIndex", FlagNote1.getFlagIndex)
            data.Add("note", FlagNote1.getFlagNote)
            Dim minisre As New callaliaRequest
            Dim request As callaliaRequest.Getresponse = minisre.sendRequest(data, "addInquiryFlag")
            If request.status = False Then
                MsgBox(request.msg, MsgBoxStyle.Critical)
                Return
            End If
            Dim jsonOutput As New Object
            jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
            If jsonOutput("status") = False Then
                MsgBox(jsonOutput("msg").ToString, vbCritical)
                Return
            End If
            MsgBox(jsonOutput("msg").ToString, MsgBoxStyle.Information)
            getCaseInfo(currentCaseId)
        End If
    End Sub

    ''' <summary>
    ''' Reads the case again from the server's records.
    ''' </summary>
    Private Sub localRefreshBtn_Click(sender As Object, e As EventArgs) Handles localRefreshBtn.Click
        ' Reads the caseId box, which getCaseInfo sets together with currentCaseId.
        getCaseInfo(caseId.Text.Trim)
    End Sub

    ''' <summary>
    ''' Has the server sync the case from eBay, then reads it again.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' The button is disabled during the call and enabled again before the result is checked.
        refreshBtn.Enabled = False
        Dim id As String = caseId.Text.Trim
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "refreshInquiry")
        data.Add("inquiryId", id)
        Dim minisre As New callaliaRequest
        Dim request As callaliaRequest.Getresponse = minisre.sendRequest(data, "refreshInquiry")
        refreshBtn.Enabled = True
        If request.status = False Then
            MsgBox(request.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jsonOutput As New Object
        jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
        If jsonOutput("status") = False Then
            MsgBox(jsonOutput("msg").ToString, vbCritical)
        Else
            ' The id read before the call is reloaded, even if the box changed meanwhile.
            getCaseInfo(id)
        End If
    End Sub

    ''' <summary>
    ''' Downloads a case by the case Sn and store typed in the detail, then loads the case id the
    ''' server answers.
    ''' </summary>
    Private Sub addNewCaseBtn_Click(sender As Object, e As EventArgs) Handles addNewCaseBtn.Click
        ' The button is disabled during the call and enabled again before the result is checked.
        addNewCaseBtn.Enabled = False
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "newInquiry")
        data.Add("inquirySn", caseSnTxt.Text.Trim)
        data.Add("storeName", storeNameTxt.Text.Trim)
        Dim minisre As New callaliaRequest
        Dim request As callaliaRequest.Getresponse = minisre.sendRequest(data, "newInquiry")
        addNewCaseBtn.Enabled = True
        If request.status = False Then
            MsgBox(request.msg, MsgBoxStyle.Critical)
            Return
        End If
        Dim jsonOutput As New Object
        jsonOutput = CType(JsonConvert.DeserializeObject(request.data), JObject)
        If jsonOutput("status") = False Then
            MsgBox(jsonOutput("msg").ToString, vbCritical)
        Else
            ' The case loaded is the one named by data.inquiryId in the answer, not the Sn that
            ' was typed.
            getCaseInfo(jsonOutput("data")("inquiryId").ToString)
        End If
    End Sub
End Class

' Handles clicks on the main ribbon window's buttons and a few of its controls. Most handlers open
' another form as a borderless MDI child of this window, and some pass a store sync code to
' syncStoreOrder. Others build an action dictionary, send it through callaliaRequest.sendRequest
' and show the server's status and msg in a message box. Message paging shares the searchPage
' field with search(): each pager button, or Enter in the page box, sets searchPage first and then
' calls search. Option Compare Text makes string comparisons with = and InStr in this file ignore
' letter case.
Option Compare Text
Imports System.Security.Cryptography
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports System.Web
Imports System.Text.RegularExpressions
Imports System.IO.Ports
Imports Aspose.Psd
Imports Cognex.DataMan.SDK
Imports Cognex.DataMan.SDK.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports Newtonsoft.Json
Imports zxing

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Adds the clipboard text to orderlistTxt as a new line, but only when the trimmed text is
    ''' exactly 14 characters long and contains a dash. For example, a 14-character value such as
    ''' "AAAAAA-BBBBBBB" is taken, while a 13-character value or one without a dash is silently
    ''' ignored.
    ''' </summary>
    Private Sub pasteBtn_Click(sender As Object, e As EventArgs) Handles pasteBtn.Click
        Dim ClipB As String = My.Computer.Clipboard.GetText.Trim
        If ClipB.Length = 14 And InStr(ClipB, "-") > 0 Then

            ' Stops if any existing line, once trimmed, equals the value. Because of Option
            ' Compare Text the match ignores case, so a value that differs only in letter case
            ' still counts as a duplicate and is not added.
            For i = 0 To orderlistTxt.Lines.Count - 1
                If orderlistTxt.Lines(i).Trim() = ClipB Then Exit Sub
            Next
            ' An empty box takes the value as it is. If the last line is empty because the text
            ' ends with a line break, the value fills that line directly. Otherwise a carriage
            ' return goes first, so the value starts its own line and the box keeps one value per
            ' line.
            If orderlistTxt.Lines.Count = 0 Then
                orderlistTxt.AppendText(ClipB)
            Else
                If orderlistTxt.Lines(orderlistTxt.Lines.Count - 1) = "" Then
                    orderlistTxt.AppendText(ClipB)
                Else
                    orderlistTxt.AppendText(vbCr + ClipB)
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Like most openers in this form, it creates a fresh instance on every click, so repeated
    ''' clicks open more copies. Each copy is parented to this MDI window and drawn without a
    ''' border.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        Dim f As New poList
        f.Text = "purchase order List"
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem29_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem29.ItemClick
        Dim f As New batchInfo
        f.Text = "batch information"
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem30_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem30.ItemClick
        ' Three ribbon buttons differ only in the code string they pass to syncStoreOrder: "4"
        ' here, and "5" and "6" in the handlers for BarButtonItem16 and BarButtonItem36.
        Me.syncStoreOrder("4")
    End Sub

    Private Sub BarButtonItem31_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem31.ItemClick
        Dim f As New FbaLabel
        f.Text = "FbaLabel"
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    ''' <summary>
    ''' Moves one page forward and reloads. No upper bound is applied here, so how a page past the
    ''' last is treated depends on search.
    ''' </summary>
    Private Sub BtnNext_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        searchPage += 1
        search()
    End Sub

    Private Sub BtnPre_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        ' Steps back one page but clamps at 1. On page 1 the value becomes 0, is reset to 1, and
        ' page 1 is loaded again.
        searchPage -= 1
        If searchPage <= 0 Then
            searchPage = 1
        End If

        search()
    End Sub

    Private Sub BarButtonItem32_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem32.ItemClick
        Dim f As New entryMatch
        f.Text = "entry match"
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem33_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem33.ItemClick
        Dim f As New etsyStore
        f.Text = "etsy store management"
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        syncStoreOrder("5")
    End Sub

    Private Sub BarButtonItem34_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem34.ItemClick
        ' From here on, the opened children also get Owner set to this form, in addition to
        ' MdiParent.
        Dim f As New pickup
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem35_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem35.ItemClick
        Dim f As New scanPrint
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem36.ItemClick
        Me.syncStoreOrder("6")
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem37.ItemClick
        ' Calling Invoke on the UI thread runs loadAllStores synchronously through the wtd
        ' delegate, with "creationdate" as filterType. The click handler returns only after the
        ' request and its message box have finished.
        Me.Invoke(New wtd(AddressOf loadAllStores), New Object() {"creationdate"})

    End Sub

    ''' <summary>
    ''' Asks the server to start a sync of all stores filtered by filterType. BarButtonItem37 is
    ''' disabled and shows a processing caption while sendRequest runs, and it is restored before
    ''' the outcome is shown, so it is usable again even after a failure. Success only reports that
    ''' a task was created. On failure, msg and errorCode are joined with no separator.
    ''' BarButtonItem37 is toggled whichever button made the call, including BarButtonItem49.
    ''' </summary>
    Private Sub loadAllStores(filterType As String)
        Me.BarButtonItem37.Enabled = False
        Me.BarButtonItem37.Caption = "Processing.."
        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "syncAllStores")
        myparams.Add("filterType", filterType)
        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "syncAllStores")
        Me.BarButtonItem37.Caption = "All Stores"
        Me.BarButtonItem37.Enabled = True
        If getR.status Then
            MsgBox("Task created!", MsgBoxStyle.Information)
        Else
            MsgBox(getR.msg & getR.errorCode, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Toggles the flag on the first selected message. The row's id is sent as msgId with the
    ''' flagMsg action. Only if the returned JSON has status true is the grid cell switched locally:
    ''' 0 becomes 1 and any other value becomes 0. The grid is not reloaded.
    ''' </summary>
    Private Sub FlagToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FlagToolStripMenuItem.Click
        ' With no row selected, it shows a bilingual error and stops before any request is sent.
        If GridView1.GetSelectedRows.Count = 0 Then XtraMessageBox.Show(Me, "Please select a row 请选择一行需要处理的数据", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        Dim getIndex As Integer = GridView1.GetSelectedRows(0)

        Dim oId As String = GridView1.GetRowCellValue(getIndex, "id").ToString
        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "flagMsg")
        myparams.Add("msgId", oId)
        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "flagMsg")
        Dim getV = New Object
        ' The reply body getR.data is parsed as a JSON object with status and msg. The msg is
        ' shown in both outcomes, and the icon tells success from failure.
        getV = DirectCast(JsonConvert.DeserializeObject(getR.data), JObject)
        If getV.item("status") = True Then
            ' The flag cell is read as text and converted implicitly to Integer, so an empty or
            ' non-numeric cell raises a conversion error.
            Dim flag As Integer = GridView1.GetRowCellValue(getIndex, "flag").ToString
            If flag = 0 Then
                GridView1.SetRowCellValue(getIndex, "flag", 1)
            Else
                GridView1.SetRowCellValue(getIndex, "flag", 0)
            End If
            MsgBox(getV.item("msg"), MsgBoxStyle.Information)
        Else
            MsgBox(getV.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Sets the context menu caption to Flag or unFlag from the selected row before the menu opens.
    ''' Values other than 0 or 1 leave the previous caption. With no row selected the error box
    ''' appears, but e.Cancel is not set, so the menu still opens.
    ''' </summary>
    Private Sub MessageDrop_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MessageDrop.Opening
        If GridView1.GetSelectedRows.Count = 0 Then XtraMessageBox.Show(Me, "Please select a row 请选择一行需要处理的数据", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        Dim getIndex As Integer = GridView1.GetSelectedRows(0)

        Dim flag As Integer = GridView1.GetRowCellValue(getIndex, "flag").ToString
        If flag = 0 Then
            FlagToolStripMenuItem.Text = "Flag"
        ElseIf flag = 1 Then
            FlagToolStripMenuItem.Text = "unFlag"
        End If
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        Dim f As New productMove
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to createNewOrder and opens newOrders.
    ''' BarButtonItem38 itself is handled by BarButtonItem38_ItemClick_1, which opens weightPackage.
    ''' </summary>
    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles createNewOrder.ItemClick
        Dim f As New newOrders
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick
        Dim f As New exportOrderList
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem38_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem38.ItemClick
        Dim f As New weightPackage
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick
        Dim f As New customRecordProducts
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
        Dim f As New waitForReport
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        Dim f As New waitForIdCard
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        Dim f As New idCardEdit
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        Dim f As New customReport
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick


        ' Sends a getExpLabel request with no other parameters and reports the server's msg: as
        ' information when status is true, and as an error otherwise.
        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "getExpLabel")

        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "getExpLabel")

        Dim getV = New Object
        getV = DirectCast(JsonConvert.DeserializeObject(getR.data), JObject)
        If getV.item("status") = True Then

            MsgBox(getV.item("msg").ToString, MsgBoxStyle.Information)

        Else

            MsgBox(getV.item("msg").ToString, MsgBoxStyle.Critical)

        End If


    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem46.ItemClick

    End Sub


    ''' <summary>
    ''' Follows the same request-and-report pattern as the getExpLabel handler, but uses the
    ''' uploadExpLabel action.
    ''' </summary>
    Private Sub uploadOrders()

        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "uploadExpLabel")

        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "uploadExpLabel")

        Dim getV = New Object
        getV = DirectCast(JsonConvert.DeserializeObject(getR.data), JObject)
        If getV.item("status") = True Then

            MsgBox(getV.item("msg").ToString, MsgBoxStyle.Information)

        Else

            MsgBox(getV.item("msg").ToString, MsgBoxStyle.Critical)

        End If

    End Sub

    Private Sub BarButtonItem47_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem47.ItemClick
        Dim f As New createOrder
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem48_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem48.ItemClick
        Dim f As New salesStatics
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        Dim f As New shipments
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub txtMsgSearchBtn_Click(sender As Object, e As EventArgs) Handles txtMsgSearchBtn.Click

        ' Searches text messages using the filters in the SMS panel. The message id, keyword and
        ' phone number are trimmed, while the order id is sent as typed.
        Dim msgId = smsMsgId.Text.Trim
        Dim oId As String = smsOrderIdTxt.Text
        Dim keyWord As String = smsKeyword.Text.Trim
        Dim phoneNumber As String = smsPhoneNumber.Text.Trim
        ' The type filter is the combo box's SelectedIndex, so it is sent as -1 when nothing is
        ' selected.
        Dim msgTpye As Integer = smsType.SelectedIndex
        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "getTxtMessage")
        myparams.Add("oId", oId)
        myparams.Add("msgId", msgId)
        myparams.Add("keyWord", keyWord)
        myparams.Add("phoneNumber", phoneNumber)
        myparams.Add("type", msgTpye)
        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "getTxtMessage")
        ' A failure reported on getR itself stops here and shows getR.msg. Only a reply that has
        ' arrived is parsed.
        If getR.status = False Then

            MsgBox(getR.msg)
            Exit Sub
        End If
        Dim getV = New Object
        getV = DirectCast(JsonConvert.DeserializeObject(getR.data), JObject)
        ' On success, the data array becomes a new DataTable in the shared smsDt field. After a
        ' status-false reply, smsDt keeps its previous contents, and the rebinding below shows
        ' them again.
        If getV.item("status") = True Then
            Dim callaliaBoxjson = getV.Item("data").ToString
            smsDt = JsonConvert.DeserializeObject(Of DataTable)(callaliaBoxjson)

        Else
            MsgBox(getV.Item("msg").ToString, MsgBoxStyle.Critical)

        End If
        smsGc.DataSource = smsDt


    End Sub

    Private Sub DockManager1_StartDocking(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles DockManager1.StartDocking
        ' Cancelling every StartDocking keeps the panels of DockManager1 from being dragged to a
        ' new dock position.
        e.Cancel = True
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        Dim f As New quote(Nothing)
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem49_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem49.ItemClick
        ' Shares loadAllStores with BarButtonItem37's handler and differs only in the filterType
        ' string, "orderfulfillmentstatus".
        Me.Invoke(New wtd(AddressOf loadAllStores), New Object() {"orderfulfillmentstatus"})
    End Sub

    Private Sub bulkMsgBtn_Click(sender As Object, e As EventArgs) Handles bulkMsgBtn.Click
        Dim f As New bulkMsg
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        ' Resets to the first page before searching.
        searchPage = 1
        search()
    End Sub

    Private Sub MsgPageTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles MsgPageTxt.KeyDown
        ' Only Enter triggers a search. The trimmed text is assigned to searchPage by implicit
        ' conversion with no clamp, unlike BtnPre. So 0 or a negative number reaches search
        ' unchanged, and non-numeric text raises a conversion error.
        If e.KeyCode = Keys.Enter Then
            searchPage = MsgPageTxt.Text.Trim
            search()


        End If
    End Sub

    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        ' Jumps to the end by setting a very large page number, 999999999, instead of a computed
        ' page count. What is shown depends on how search treats a page past the last.
        searchPage = 999999999
        search()
    End Sub

    Private Sub msgStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles msgStatus.SelectedIndexChanged
        ' Stores the chosen status index in the user setting msgStatus every time the selection
        ' changes.
        My.Settings.msgStatus = msgStatus.SelectedIndex
    End Sub

    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        Dim f As New check
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub poPlanBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles poPlanBtn.ItemClick
        Dim f As New poPlan
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    ''' <summary>
    ''' Five ribbon buttons share this handler, and each click opens a new newPo form.
    ''' </summary>
    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick, BarButtonItem5.ItemClick, BarButtonItem6.ItemClick, BarButtonItem7.ItemClick, BarButtonItem50.ItemClick
        Dim f As New newPo
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub shippingDimensionListBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles shippingDimensionListBtn.ItemClick
        Dim f As New packageDimension
        f.Owner = Me
        f.MdiParent = Me
        f.FormBorderStyle = FormBorderStyle.None
        f.Show()
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem54.ItemClick
        ' Sends the test action. Only a failure is reported, and a successful reply produces no
        ' message.
        Dim myparams As New Dictionary(Of String, String)
        myparams.Add("action", "test")

        Dim getR As callaliaRequest.Getresponse
        getR = New callaliaRequest.Getresponse
        Dim rqr As New callaliaRequest
        getR = rqr.sendRequest(myparams, "test")

        Dim getV = New Object
        getV = DirectCast(JsonConvert.DeserializeObject(getR.data), JObject)
        If getV.item("status") = False Then

            MsgBox(getV.item("msg").ToString, MsgBoxStyle.Critical)
            Exit Sub
        End If


    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        Dim form As Form = New userManage
        ' The caption is set and then replaced with an empty string, so the user management child
        ' opens untitled. Unlike the other openers, it sets neither Owner nor a borderless style.
        form.Text = "userMange用户管理"
        form.MdiParent = Me
        form.Text = ""
        form.Show()
    End Sub

    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick

        Dim form As New outBoundScan
        form.Owner = Me
        form.MdiParent = Me
        form.FormBorderStyle = FormBorderStyle.None
        form.Show()
    End Sub

    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick
        Dim form As New createBundle
        ' setAction is given "insert" before Show. The shippingCarrierRule form below is opened
        ' the same way.
        form.setAction("insert")
        form.Owner = Me
        form.MdiParent = Me
        form.FormBorderStyle = FormBorderStyle.None
        form.Show()

    End Sub

    Private Sub BarButtonItem58_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem58.ItemClick
        Dim form As New shippingCarrierRule
        form.setAction("insert")
        form.Owner = Me
        form.MdiParent = Me
        form.FormBorderStyle = FormBorderStyle.None
        form.Show()

    End Sub

    Private Sub BarButtonItem59_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem59.ItemClick
        Dim form As New shelves
        form.Owner = Me
        form.MdiParent = Me
        form.FormBorderStyle = FormBorderStyle.None
        form.Show()
    End Sub

    Private Sub BarButtonItem60_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick
        Dim form As New productLocation
        form.Owner = Me
        form.MdiParent = Me
        form.FormBorderStyle = FormBorderStyle.None
        form.Show()
    End Sub


End Class

' Index is the main ribbon form, and this part holds its button handlers, a scale-polling timer
' and a grid cell painter. Most ribbon buttons open a child form hosted inside Index. Server calls
' build a string dictionary whose "action" entry names the operation, send it through
' callaliaRequest.sendRequest and read the reply in two layers: first the transport result
' (status, msg, data), then the JSON inside data, whose own "status" and "msg" decide what the
' user sees. The sold-out query keeps its result in the shared soldOutListDt, which a background
' thread then fills with pictures. Because of Option Compare Text, string equality here ignores
' case, so checks such as the child-form name test in getCurrentWeight match without regard to
' letter case.
Option Compare Text

Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Threading

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Sends the "test" action and reports the server's JSON "msg", with an information icon when
    ''' "status" is true and a critical icon otherwise; unlike the other handlers it never checks
    ''' the transport-level response.status first.
    ''' </summary>
    Private Sub testBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles testBtn.ItemClick
        Dim dict As New Dictionary(Of String, String)()
        dict.Add("action", "test")
        Dim response As New callaliaRequest.Getresponse
        Dim u = New callaliaRequest
        response = u.sendRequest(dict, "test")
        Dim resobj As Object = New Object
        resobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If resobj.item("status") = True Then
            MsgBox(resobj.item("msg").ToString(), vbInformation)
        Else
            MsgBox(resobj.item("msg").ToString(), vbCritical)
        End If

    End Sub

    Private Sub invNoticeBtn_Click(sender As Object, e As EventArgs) Handles invNoticeBtn.Click
        ' Clears the previous result before querying, so a failed request leaves the grid's old
        ' table empty.
        soldOutListDt.Rows.Clear()
        ' formatSku runs before the text is read, so inSku gets whatever normalised form that call
        ' writes back into inSkuTxt.
        formatSku(inSkuTxt)
        Dim inSku As String = inSkuTxt.Text.Trim
        Dim inItemId As String = itemIdTxt.Text.Trim
        Dim inTitle As String = titleTxt.Text.Trim
        Dim dict As New Dictionary(Of String, String)()
        ' Index 0 (or none) sends no isRemoveListingInventory key at all, so the server gets no
        ' filter; 1 and 2 are sent as the strings "1" and "2" because the dictionary holds
        ' strings.
        Select Case removeStatusCb.SelectedIndex
            Case 1
                dict.Add("isRemoveListingInventory", 1)
            Case 2
                dict.Add("isRemoveListingInventory", 2)
        End Select
        dict.Add("action", "getSoldOutList")
        dict.Add("sku", inSku)
        dict.Add("itemId", inItemId)
        dict.Add("title", inTitle)
        Dim response As New callaliaRequest.Getresponse
        Dim u = New callaliaRequest
        response = u.sendRequest(dict, "getSoldOutList")
        ' A transport failure stops here with its message; only a delivered reply is parsed as
        ' JSON.
        If response.status = False Then
            MsgBox(response.msg)
            Exit Sub
        End If
        Dim resobj As Object = New Object
        resobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If resobj.item("status") = False Then
            MsgBox(resobj.Item("msg").ToString(), vbCritical)
            Exit Sub
        End If
        If resobj.item("status") = True Then
            Dim data As String = resobj.Item("data").ToString
            ' The "data" array becomes a new DataTable whose columns come from the JSON keys,
            ' replacing the cleared table rather than refilling it.
            soldOutListDt = JsonConvert.DeserializeObject(Of DataTable)(data)
            ' The byte-array "picture" column is added after deserialising because the JSON has no
            ' such field; loadImgToDataTable fills it from each row's "imgPath".
            soldOutListDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
            ' Images load on a background thread so the grid appears at once; the thread reads
            ' soldOutListDt, so the table must be assigned before the thread starts, as it is
            ' here.
            Dim newThread As New Thread(AddressOf loadlocalimg)
            newThread.IsBackground = True
            newThread.Start()
            ' The grid is bound to the same table the loader thread is filling, so pictures appear
            ' as that loader writes them.
            invNoticeDg.DataSource = soldOutListDt
        Else
            MsgBox(resobj.Item("msg").ToString(), vbCritical)
        End If

    End Sub

    ''' <summary>
    ''' Thread entry point: takes no arguments and reads the form field, passing Me so the loader
    ''' has the form to work with.
    ''' </summary>
    Private Sub loadlocalimg()
        loadImgToDataTable(soldOutListDt, "imgPath", "picture", Me)
    End Sub

    Private Sub GridView8_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView8.RowClick

        ' Row clicks can fire with no selection, so the lookup needs at least one selected row
        ' handle.
        If GridView8.GetSelectedRows.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim rowIndex() As Integer = GridView8.GetSelectedRows()
        ' Only the first selected row is used; its "sku" cell drives the link lookup.
        Dim Ischecked As Integer = rowIndex(0)
        Dim sku As String = GridView8.GetRowCellValue(Ischecked, "sku").ToString.Trim
        ' A blank sku sends no request and leaves linksGc showing its previous links.
        If sku = "" Then Exit Sub

        Dim dict As New Dictionary(Of String, String)()
        dict.Add("action", "findPlatFormLink")
        dict.Add("sku", sku)
        Dim response As New callaliaRequest.Getresponse
        Dim u = New callaliaRequest
        response = u.sendRequest(dict, "findPlatFormLink")
        If response.status = False Then
            MsgBox(response.msg)
            Exit Sub
        End If

        Dim resobj As Object = New Object
        resobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If resobj.item("status") = False Then
            MsgBox(resobj.Item("msg").ToString(), vbCritical)
            Exit Sub
        End If
        If resobj.item("status") = True Then

            Dim data As String = resobj.Item("data").ToString
            ' Each lookup replaces linksDt with a fresh table built from the reply, so links from
            ' the last row clicked are not kept.
            linksDt = JsonConvert.DeserializeObject(Of DataTable)(data)
            linksGc.DataSource = linksDt
        Else
            MsgBox(resobj.Item("msg").ToString(), vbCritical)
        End If

    End Sub

    ''' <summary>
    ''' Fills the user-name box with "eBay" and reruns the search handler with Nothing for both
    ''' arguments, so that handler must not depend on its sender or event args.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        userNameTxt.Text = "eBay"
        seachBtn_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Like the other open-form handlers below, this creates a new instance on every click, so
    ''' repeated clicks open extra copies; each is owned by Index, hosted as an MDI child and shown
    ''' without a border.
    ''' </summary>
    Private Sub BarButtonItem61_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick
        Dim labelVerify As New labelVerify()
        labelVerify.Owner = Me
        labelVerify.MdiParent = Me
        labelVerify.FormBorderStyle = FormBorderStyle.None
        labelVerify.Show()
    End Sub

    Private Sub BarButtonItem62_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem62.ItemClick
        Dim dispute As New dispute()
        dispute.Owner = Me
        dispute.MdiParent = Me
        dispute.FormBorderStyle = FormBorderStyle.None
        dispute.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles scaleTimer.Tick
        ' BeginInvoke queues getCurrentWeight on the form's UI thread, which it needs because it
        ' writes to child-form text boxes.
        Me.BeginInvoke(New getWeightDelegate(AddressOf getCurrentWeight))
    End Sub
    ''' <summary>
    ''' Reads the scale once per tick and pushes the value to every open child named "scanPrint";
    ''' other children are skipped.
    ''' </summary>
    Private Sub getCurrentWeight()
        Dim weight As Double = getScaleWeight()
        ' MdiChildren returns the children open at this moment, so a scanPrint form opened later
        ' is picked up on the next tick.
        Dim frmf = Me.MdiChildren
        For Each frm As Form In frmf
            If frm.Name = "scanPrint" Then
                Dim child As scanPrint = frm
                ' A weight of -1 is treated as no reading and clears the box; any other value is
                ' written as its text form, for example 1.25 becomes "1.25".
                If weight = -1 Then
                    child.scaleWeightTxt.Text = ""
                Else
                    child.scaleWeightTxt.Text = weight
                End If
            Else
                Continue For
            End If
        Next
    End Sub

    Private Sub BarButtonItem63_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem63.ItemClick
        syncStoreOrder("8")
    End Sub
    ''' <summary>
    ''' Declared as a Function with no return type or Return, so callers get Nothing; it is used
    ''' only for its side effect of asking the server to create a sync task for the given store id.
    ''' </summary>
    Private Function syncStoreOrder(storeId As String)
        Dim dict As New Dictionary(Of String, String)()
        dict.Add("action", "sysncEbay")
        dict.Add("ebayStoreId", storeId)
        ' "creationdate" is sent as the filterType for the sync; the button above passes store id
        ' "8".
        dict.Add("filterType", "creationdate")
        Dim response As New callaliaRequest.Getresponse
        Dim u = New callaliaRequest
        response = u.sendRequest(dict, "sysncEbay")
        If response.status = True Then
            Dim resobj As Object = New Object
            resobj = CType(JsonConvert.DeserializeObject(response.data), JObject)
            If resobj.item("status") = True Then
                ' Success means the server accepted the task, not that syncing finished, hence the
                ' "Task created!" wording.
                MsgBox("Task created!", vbInformation)
            Else
                MsgBox(resobj.item("msg").ToString(), vbCritical)
            End If
        Else
            ' Transport failures are shown with an information icon here, not the critical icon
            ' used for server-side errors.
            MsgBox(response.msg, vbInformation)
        End If



    End Function

    Private Sub BarButtonItem64_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem64.ItemClick
        Dim cancelllationList As New cancelllationList()
        cancelllationList.Owner = Me
        cancelllationList.MdiParent = Me
        cancelllationList.FormBorderStyle = FormBorderStyle.None
        cancelllationList.Show()
    End Sub

    Private Sub BarButtonItem65_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem65.ItemClick
        Dim returnManage As New returnManage()
        returnManage.Owner = Me
        returnManage.MdiParent = Me
        returnManage.FormBorderStyle = FormBorderStyle.None
        returnManage.Show()
    End Sub

    Private Sub BarButtonItem66_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem66.ItemClick
        Dim ebayCase As New ebayCase()
        ebayCase.Owner = Me
        ebayCase.MdiParent = Me
        ebayCase.FormBorderStyle = FormBorderStyle.None
        ebayCase.Show()
    End Sub

    Private Sub BarButtonItem67_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem67.ItemClick
        Dim paymentDispute As New paymentDispute()
        paymentDispute.Owner = Me
        paymentDispute.MdiParent = Me
        paymentDispute.FormBorderStyle = FormBorderStyle.None
        paymentDispute.Show()
    End Sub

    Private Sub BarButtonItem68_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem68.ItemClick
        Dim claimInsurance As New claimInsurance()
        claimInsurance.Owner = Me
        claimInsurance.MdiParent = Me
        claimInsurance.FormBorderStyle = FormBorderStyle.None
        claimInsurance.Show()
    End Sub

    Private Sub BarButtonItem69_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem69.ItemClick
        Dim scannerSetting As New scannerSetting()
        scannerSetting.Owner = Me
        scannerSetting.MdiParent = Me
        scannerSetting.FormBorderStyle = FormBorderStyle.None
        scannerSetting.Show()

    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub

    Private Sub BarButtonItem70_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem70.ItemClick
        Dim ebayItemId As New ebayItemId()
        ebayItemId.Owner = Me
        ebayItemId.MdiParent = Me
        ebayItemId.FormBorderStyle = FormBorderStyle.None
        ebayItemId.Show()
    End Sub

    Private Sub BarButtonItem71_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem71.ItemClick
        Dim design As New design()
        design.Owner = Me
        design.MdiParent = Me
        design.FormBorderStyle = FormBorderStyle.None
        design.Show()
    End Sub

    Private Sub BarButtonItem72_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem72.ItemClick
        Dim finance As New finance()
        finance.Owner = Me
        finance.MdiParent = Me
        finance.FormBorderStyle = FormBorderStyle.None
        finance.Show()
    End Sub

    Private Sub iomuDownloadBtn_Click(sender As Object, e As EventArgs) Handles zenbetecDownloadBtn.Click
        Dim orderSn As String = iOrderSnTxt.Text.Trim
        ' The store comes from the lookup's EditValue; only the order number is checked for blank
        ' before sending.
        Dim storeId As String = storelistLu.EditValue
        If orderSn = "" Then
            MsgBox("order sn is required!", vbCritical)
            iOrderSnTxt.Focus()
            Exit Sub
        End If
        Dim dict As New Dictionary(Of String, String)()
        dict.Add("action", "getIomuOrderBysn")
        dict.Add("orderSn", orderSn)
        dict.Add("storeId", storeId)

        Dim response As New callaliaRequest.Getresponse
        Dim u = New callaliaRequest
        response = u.sendRequest(dict, "getIomuOrderBysn")
        If response.status = True Then
            Dim resobj As JObject = JsonConvert.DeserializeObject(response.data)
            ' The JSON "status" is turned into text and then converted to Boolean, so "True" or
            ' "False" in any case work, and other text raises a conversion error.
            Dim stust As Boolean = resobj.Item("status").ToString
            If stust Then
                MsgBox("successed!", vbInformation)
                Exit Sub
            Else
                MsgBox(resobj.Item("msg").ToString, vbCritical)
                Exit Sub
            End If
        Else
            MsgBox(response.msg, vbInformation)
        End If
    End Sub

    Private Sub BarButtonItem74_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem74.ItemClick
        Dim feed As New feed()
        feed.Owner = Me
        feed.MdiParent = Me
        feed.FormBorderStyle = FormBorderStyle.None
        feed.Show()
    End Sub

    Private Sub BarButtonItem75_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem75.ItemClick
        Dim itemLog As New itemLog()
        itemLog.Owner = Me
        itemLog.MdiParent = Me
        itemLog.FormBorderStyle = FormBorderStyle.None
        itemLog.Show()
    End Sub

    Private Sub BarButtonItem76_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem76.ItemClick
        Dim d As New d
        d.Owner = Me
        d.MdiParent = Me
        d.FormBorderStyle = FormBorderStyle.None
        d.Show()
    End Sub

    Private Sub BarButtonItem77_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem77.ItemClick
        Dim dtfFbaOrders As New dtfFbaOrders()
        dtfFbaOrders.Owner = Me
        dtfFbaOrders.MdiParent = Me
        dtfFbaOrders.FormBorderStyle = FormBorderStyle.None
        dtfFbaOrders.Show()
    End Sub

    Private Sub BarButtonItem78_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem78.ItemClick
        Dim createOrder As New createOrder()
        createOrder.Owner = Me
        createOrder.MdiParent = Me
        createOrder.FormBorderStyle = FormBorderStyle.None
        createOrder.Show()
        ' The same createOrder form is opened by two buttons; calling retailOrder after Show sets
        ' it up for retail orders, while the handler below calls invoiceOrder instead.
        createOrder.retailOrder()
    End Sub

    Private Sub BarButtonItem79_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem79.ItemClick
        Dim amazonOrderDownload As New amazonOrderDownload()
        amazonOrderDownload.Owner = Me
        amazonOrderDownload.MdiParent = Me
        amazonOrderDownload.FormBorderStyle = FormBorderStyle.None
        amazonOrderDownload.Show()
    End Sub

    Private Sub BarButtonItem80_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem80.ItemClick
        Dim yepGift As New yepGift()
        yepGift.Owner = Me
        yepGift.MdiParent = Me
        yepGift.FormBorderStyle = FormBorderStyle.None
        yepGift.Show()
    End Sub

    Private Sub BarButtonItem81_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem81.ItemClick
        Dim createOrder As New createOrder()
        createOrder.Owner = Me
        createOrder.MdiParent = Me
        createOrder.FormBorderStyle = FormBorderStyle.None
        createOrder.Show()
        createOrder.invoiceOrder()
    End Sub
    Private Sub BarButtonItem82_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem82.ItemClick
        ' Times a single uploadDesign call and shows the elapsed time, then the string the upload
        ' returned.
        Dim myStopwatch As New Stopwatch()
        myStopwatch.Start()
        Dim rs As String = uploadDesign("D:/b.png", "design")
        myStopwatch.Stop()
        MsgBox(myStopwatch.Elapsed.ToString() & "显示秒：" & myStopwatch.ElapsedMilliseconds.ToString())
        MsgBox(rs)
    End Sub

    Private Sub BarButtonItem83_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem83.ItemClick
        Dim ImageCombiner As New ImageCombiner()
        ImageCombiner.Owner = Me
        ImageCombiner.MdiParent = Me
        ImageCombiner.FormBorderStyle = FormBorderStyle.None
        ImageCombiner.Show()
    End Sub

    Private Sub BarButtonItem84_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem84.ItemClick
        Dim dtf As New DtfImageEditor()
        dtf.Owner = Me
        dtf.MdiParent = Me
        dtf.FormBorderStyle = FormBorderStyle.None
        dtf.Show()
    End Sub

    Private Sub BarButtonItem85_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem85.ItemClick
        ' Opens the same ImageCombiner form as BarButtonItem83.
        Dim ImageCombiner As New ImageCombiner()
        ImageCombiner.Owner = Me
        ImageCombiner.MdiParent = Me
        ImageCombiner.FormBorderStyle = FormBorderStyle.None
        ImageCombiner.Show()
    End Sub

    ''' <summary>
    ''' Adds an attachment icon to the "id" cell of rows whose attachmentCount is above zero; rows
    ''' with no attachments are drawn unchanged.
    ''' </summary>
    Private Sub GridView5_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView5.CustomDrawCell

        If e.Column.FieldName = "id" Then
            Dim iconImgList As New ImageList() ' 图标图片列表
            ' Each slot is 46 by 16 pixels, wide enough for the 16-pixel icon plus its count
            ' label.
            iconImgList.ImageSize = New System.Drawing.Size(46, 16)
            ''获取单元值
            Dim attachmentCount As Integer = GridView5.GetRowCellValue(e.RowHandle, "attachmentCount")
            If attachmentCount > 0 Then
                Dim d As New drawImg()
                ' RedrawIcon draws the count beside the paper-clip icon, for example 3 becomes
                ' "(3)".
                Dim icon As System.Drawing.Image = d.RedrawIcon(My.Resources.attach_16x16, "(" & attachmentCount & ")")
                iconImgList.Images.Add(icon)
            Else
                Exit Sub
            End If
            ' Reached only after one icon was added, since the zero-count branch has already
            ' exited.
            If iconImgList.Images.Count > 0 Then
                Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
                Dim viewinfo As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = TryCast(info.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                If viewinfo IsNot Nothing Then
                    ' CombineIcons merges the list into one image that becomes the editor's
                    ' context image; CalcViewInfo recomputes the cell layout so the text makes
                    ' room for it during this paint.
                    Dim iconImp As System.Drawing.Image = CombineIcons(iconImgList, 16)
                    viewinfo.ContextImage = iconImp
                    viewinfo.CalcViewInfo()
                End If

            End If

        End If

    End Sub


End Class

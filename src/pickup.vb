' Shows orders awaiting pickup. It asks the server for a pickup-order table, filtered by the
' checkboxes, the carrier box and a status id, and binds it to a DevExpress grid through a
' RealTimeSource. An image column is filled on a separate thread. The timer refreshes through
' loadData, which merges fresh rows into the existing table by sku instead of replacing it, so
' loadpickupData must run first to create the table and set the filter flags. Grid events add
' stock and notice cues and open the scan and SKU detail views, and a button downloads prepaid
' labels into the PrePrintLabel folder that is created at load.
Option Compare Text

Imports DevExpress.Data
Imports Newtonsoft.Json

Public Class pickup
    ''' <summary>
    ''' Holds the current pickup list. loadpickupData replaces it with a new table on each
    ''' successful call, so getPickupOrderDt returns whichever table was loaded last.
    ''' </summary>
    Dim GoodsListDt As New Data.DataTable
    Public Delegate Sub refreshDt()
    Public Delegate Sub loadImgsub()
    ''' <summary>
    ''' These three flags hold 1 or 0 and are sent to the server as strings. loadData reuses the
    ''' values last set by loadpickupData instead of reading the checkboxes again.
    ''' </summary>
    Dim personalized As Integer
    Dim dueToday As Integer
    Dim sortBylocation As Integer
    Dim rts As New RealTimeSource With {.DataSource = GoodsListDt}
    ''' <summary>
    ''' Set only while loadData waits on the server, so timer ticks that arrive during a request are
    ''' skipped.
    ''' </summary>
    Dim loading As Boolean = False
    ''' <summary>
    ''' Passed to scanPrint as the order status type. It is set apart from the id sent to the
    ''' server: the awaiting list stores 1 but requests 0.
    ''' </summary>
    Public orderStatusId As Integer

    Public Function getPickupOrderDt() As Data.DataTable
        Return GoodsListDt
    End Function

    ''' <summary>
    ''' True while this list is the form the user works in: the active child of its MDI window (Index), or the
    ''' active form when it stands alone.
    ''' </summary>
    Private ReadOnly Property IsActive As Boolean
        Get
            If MdiParent IsNot Nothing Then Return MdiParent.ActiveMdiChild Is Me
            Return Form.ActiveForm Is Me
        End Get
    End Property
    ''' <summary>
    ''' Reads the checkboxes into the flag fields, posts them with the trimmed carrier and statusId,
    ''' and on success rebinds the grid to a new table. A failure in transport shows the response
    ''' message. A failure reported by the server clears the rows and shows its msg followed by its
    ''' errorCode.
    ''' </summary>
    Public Function loadpickupData(statusId As Integer)
        If (personalizedCheck.Checked = True) Then
            personalized = 1
        Else
            personalized = 0
        End If
        If (duoTodayCheck.Checked = True) Then
            dueToday = 1
        Else
            dueToday = 0
        End If
        If (sortBylocationCb.Checked = True) Then
            sortBylocation = 1
        Else
            sortBylocation = 0
        End If
        Dim carrier As String = carrierTxt.Text.Trim
        Dim parameters As New Dictionary(Of String, String)
        parameters.Add("action", "createPickupOrder")
        ' The integers become the strings "1" or "0" when they are added to the string dictionary.
        parameters.Add("dueToday", dueToday)
        parameters.Add("personalized", personalized)
        parameters.Add("sortByLocation", sortBylocation)
        parameters.Add("carrierName", carrier)
        parameters.Add("orderStatusId", statusId)
        Dim apiResponse As New callaliaRequest.Getresponse
        apiResponse = (New callaliaRequest).sendRequest(parameters, "createPickupOrder")
        If (apiResponse.status = True) Then
            Dim jobjectTP As Object = New Object
            jobjectTP = CType(JsonConvert.DeserializeObject(apiResponse.data), Newtonsoft.Json.Linq.JObject)
            If jobjectTP.item("status") = True Then
                GoodsListDt = JsonConvert.DeserializeObject(Of Data.DataTable)(jobjectTP.item("data").ToString)
                ' On success, msg carries the count of orders on hold. For example, "3" gives the
                ' button text "3 order(s) on hold!", and "0" hides the button.
                If jobjectTP.item("msg").ToString = "0" Then
                    showOnHoldorderBtn.Visible = False
                Else
                    showOnHoldorderBtn.Text = jobjectTP.item("msg").ToString + " order(s) on hold!"
                    showOnHoldorderBtn.Visible = True
                End If

                ' Empty byte-array column that loadImg fills from each row's imgPath. loadData
                ' adds the same column to its fresh table so the rows it copies line up.
                GoodsListDt.Columns.Add("image", System.Type.GetType("System.Byte[]"))

                ' The thread starts before the grid is bound. loadImg works on the GoodsListDt
                ' field as it stands when the thread runs.
                Dim t2 As New Threading.Thread(AddressOf loadImg)
                t2.Start()
                ' A new RealTimeSource is needed because GoodsListDt now refers to a new table.
                ' The field rts still wraps the table from before.
                Dim rts As New RealTimeSource With {.DataSource = GoodsListDt}
                goodsListDgv.DataSource = rts
                ' The messages column is shown only for status 6, the out-of-stock list.
                If (statusId = 6) Then
                    GridView1.Columns("messages").Visible = True
                Else
                    GridView1.Columns("messages").Visible = False
                End If
            Else

                GoodsListDt.Rows.Clear()
                MsgBox(jobjectTP.item("msg") & jobjectTP.item("errorCode"), MsgBoxStyle.Critical)
            End If
        Else
            MsgBox(apiResponse.msg, MsgBoxStyle.Information)
        End If
    End Function
    Private Sub loadImg()
        ConstStr.loadImgToDataTable(GoodsListDt, "imgPath", "image", Me)

    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ' Only the inventory cell is styled. It turns LightCyan when inventory does not exceed
        ' quantity: inventory 2 with quantity 2 is tinted, inventory 5 with quantity 2 is not. A
        ' DBNull inventory leaves before the bell check.
        If e.Column.FieldName = "inventory" Then
            Dim imageList As New ImageList
            If IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "inventory")) Then
                Exit Sub
            Else
                Dim inventory As Integer = CInt(GridView1.GetRowCellValue(e.RowHandle, "inventory"))
                Dim quantity As Integer = CInt(GridView1.GetRowCellValue(e.RowHandle, "quantity"))
                If inventory > quantity Then
                Else
                    e.Appearance.BackColor = Color.LightCyan
                End If

            End If
            If Not IsDBNull(GridView1.GetRowCellValue(e.RowHandle, "isNotice")) Then
                ' isNotice is compared with "1" under Option Compare Text, so a notice row gets
                ' the bell icon.
                If (GridView1.GetRowCellValue(e.RowHandle, "isNotice") = "1") Then

                    imageList.Images.Add(My.Resources.bell)
                End If

            End If

            ' The collected icons become the cell editor's context image, and CalcViewInfo
            ' recalculates the layout so the icon is drawn in this paint pass.
            If imageList.Images.Count > 0 Then
                Dim GridCellInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo = TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo)
                Dim editorViewInfo As DevExpress.XtraEditors.ViewInfo.TextEditViewInfo = TryCast(GridCellInfo.ViewInfo, DevExpress.XtraEditors.ViewInfo.TextEditViewInfo)
                If editorViewInfo IsNot Nothing Then
                    editorViewInfo.ContextImage = ConstStr.CombineIcons(imageList, 15)
                    editorViewInfo.CalcViewInfo()
                End If
            End If
        End If
    End Sub

    Private Sub pickup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
        If Not IO.Directory.Exists(Application.StartupPath & "\PrePrintLabel") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\PrePrintLabel")

        End If
    End Sub

    Private Sub RepositoryItemPictureEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemPictureEdit1.Click
        ConstStr.clickShowPicture(GridView1, "image")
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Dim sku As String = GridView1.GetFocusedRowCellValue("sku")
        ' Without a focused sku there is no order to look up, so no scan view opens.
        If sku = "" Then
            Exit Sub
        End If
        Dim scanPrint As New scanPrint
        scanPrint.setBeep(False)
        scanPrint.Owner = Me
        scanPrint.MdiParent = Me.MdiParent
        scanPrint.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        ' The view is shown and DoEvents lets it render before its status type and sku are set.
        ' The status must be set before getOrderInfo runs the lookup.
        scanPrint.Show()
        Application.DoEvents()
        scanPrint.setOrderStatusType(orderStatusId)
        scanPrint.skuTxt.Text = sku
        scanPrint.getOrderInfo()
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim e2 = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Hit-tests the mouse position. Only a double-click inside a row on the sku column opens
        ' the SKU info panel.
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(e2.Location)
        If info.InRow OrElse info.InRowCell Then
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.FieldName)
            If colCaption = "sku" Then
                Dim sku As String = view.GetRowCellValue(info.RowHandle, "sku").ToString
                If sku = "" Then
                    Exit Sub
                End If
                skuInfoPanel.Show()
                SkuInfo1.skuTxt.Text = sku
                SkuInfo1.getSkuInfo(sku)
            End If

        End If
    End Sub

    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        ConstStr.copyCell(sender, e)
    End Sub

    Private Sub pickup_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' The saved sort choice is restored before the first load so the initial request uses it.
        sortBylocationCb.Checked = My.Settings.pickUpsortBylocation
        ' The first load asks for status 0, the awaiting list that the title below names.
        loadpickupData(0)
        Me.Text = "Awating pick up list "

        ToggleSwitch1.IsOn = My.Settings.autofreshPickupList
        ' The timer starts enabled only if the user left auto-refresh on last time.
        If (My.Settings.autofreshPickupList = True) Then
            autoFreshTimer.Enabled = True
        Else
            autoFreshTimer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the checkbox in settings on every change. The current list uses it at the next
    ''' loadpickupData.
    ''' </summary>
    Private Sub sortBylocationCb_CheckedChanged(sender As Object, e As EventArgs) Handles sortBylocationCb.CheckedChanged
        If (sortBylocationCb.Checked = True) Then
            My.Settings.pickUpsortBylocation = True
        Else
            My.Settings.pickUpsortBylocation = False
        End If
    End Sub
    ''' <summary>
    ''' Refreshes quietly when this form is the one in use. It sends only the action and the flags
    ''' from the last loadpickupData, then reconciles GoodsListDt in place so the bound grid keeps
    ''' its rows.
    ''' </summary>
    Private Sub loadData()
        If (Not IsActive) Then
            Return
        End If
        loading = True
        Dim parameters As New Dictionary(Of String, String)
        parameters.Add("action", "createPickupOrder")
        parameters.Add("dueToday", dueToday)
        parameters.Add("personalized", personalized)
        parameters.Add("sortByLocation", sortBylocation)
        Dim apiResponse As New callaliaRequest.Getresponse
        apiResponse = (New callaliaRequest).sendRequest(parameters, "createPickupOrder")
        loading = False
        If (goodsListDgv.InvokeRequired) Then
        End If
        If (apiResponse.status = True) Then
            Dim jobjectTP As Object = New Object
            jobjectTP = CType(JsonConvert.DeserializeObject(apiResponse.data), Newtonsoft.Json.Linq.JObject)
            If jobjectTP.item("status") = True Then
                Dim newRow As Boolean = False
                Dim newData As New DataTable
                newData = JsonConvert.DeserializeObject(Of Data.DataTable)(jobjectTP.item("data").ToString)
                newData.Columns.Add("image", System.Type.GetType("System.Byte[]"))
                ' Walks from the last index so that, if Delete removes a row at once, the indexes
                ' still to visit keep pointing at unchecked rows. Skus missing from the fresh data
                ' are dropped.
                For i = GoodsListDt.Rows.Count - 1 To 0 Step -1
                    Dim dr As DataRow() = newData.Select("sku='" & GoodsListDt.Rows(i)("sku") & "'")


                    If dr.Count() = 0 Then
                        GoodsListDt.Rows(i).Delete()


                    End If
                Next
                ' A sku already listed gets only its qty refreshed. A new sku is copied column by
                ' column, which relies on newData having every column of GoodsListDt.
                For Each dr As DataRow In newData.Rows

                    Dim serial As String = dr("sku")
                    Dim existingRow As DataRow() = GoodsListDt.Select("sku='" & serial & "'")
                    If (existingRow.Count) > 0 Then
                        existingRow(0)("qty") = dr("qty")
                    Else
                        Dim ndr As DataRow = GoodsListDt.NewRow
                        For Each col As DataColumn In GoodsListDt.Columns
                            ndr(col.ColumnName) = dr(col.ColumnName)
                        Next
                        GoodsListDt.Rows.Add(ndr)
                        newRow = True
                    End If
                Next
                newData.Dispose()
                ' Images are loaded again only when rows were added. Invoke runs loadImg on the
                ' form's thread and waits for it to finish.
                If newRow Then

                    Me.Invoke(New loadImgsub(AddressOf loadImg))
                End If
            End If
        End If
    End Sub
    Public Delegate Sub AddRow(dr As DataRow)
    Private Sub autoFreshTimer_Tick(sender As Object, e As EventArgs) Handles autoFreshTimer.Tick
        If (loading) Then
            Exit Sub
        End If

        ' Invoke runs loadData on the form's thread and blocks until it finishes, so the merge
        ' never overlaps grid painting.
        Me.Invoke(New refreshDt(AddressOf loadData))
    End Sub
    Private Sub AddToDataTable(dr As DataRow)
        GoodsListDt.Rows.Add(dr)
    End Sub
    Public Delegate Sub deleteRow(i As Integer)
    Private Sub removeRow(i As Integer)
        GoodsListDt.Rows(i).Delete()

    End Sub

    Private Sub addNewBtn_Click(sender As Object, e As EventArgs)
        orderStatusId = 1
        loadpickupData(0)
    End Sub


    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        If ToggleSwitch1.IsOn Then

        Else

            ' Switching off both saves the preference and stops refreshing at once.
            My.Settings.autofreshPickupList = False
            autoFreshTimer.Enabled = False


        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub outStockBtn_Click(sender As Object, e As EventArgs) Handles outStockBtn.Click
        Me.Text = "prePrint-OutStock Order Picking List"
        ' The status id, the title and the request all use 6 here. The normal list below uses 5.
        orderStatusId = 6
        loadpickupData(6)
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Text = "prePrint-Normal Order Picking List"
        orderStatusId = 5
        loadpickupData(5)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Text = "Awating pick up list "
        orderStatusId = 1
        loadpickupData(0)
    End Sub

    Private Sub syncLabelBtn_Click(sender As Object, e As EventArgs) Handles syncLabelBtn.Click
        downloadPrepaidShippingLabels()
    End Sub
    ''' <summary>
    ''' Fetches the list of prepaid labels and starts a download for each one that is not stored
    ''' locally yet. Each file is named by its URL path with the slashes removed, so "/a/b.pdf"
    ''' becomes "ab.pdf".
    ''' </summary>
    Public Sub downloadPrepaidShippingLabels()
        Dim parameters As New Dictionary(Of String, String)
        parameters.Add("action", "downloadPrepaidShippingLabels")
        Dim apiResponse As New callaliaRequest.Getresponse
        apiResponse = (New callaliaRequest).sendRequest(parameters, "downloadPrepaidShippingLabels")
        If (apiResponse.status = True) Then
            Dim jobjectTP As Object = New Object
            jobjectTP = CType(JsonConvert.DeserializeObject(apiResponse.data), Newtonsoft.Json.Linq.JObject)
            If jobjectTP.item("status") = True Then
                Dim labels As List(Of labels) = JsonConvert.DeserializeObject(Of List(Of labels))(jobjectTP.item("data").ToString)
                For Each l As labels In labels
                    Dim labelurl As Uri = New Uri(l.labelurl)
                    Dim filename As String = labelurl.AbsolutePath.Replace("/", "")
                    Dim localFilename As String = Application.StartupPath & "\PrePrintLabel\" & filename
                    ' A file already present is never fetched again, so a label whose name is
                    ' unchanged keeps its first copy.
                    If Not IO.File.Exists(localFilename) Then
                        Using myWebClient As New System.Net.WebClient
                            myWebClient.DownloadFileAsync(labelurl, localFilename)
                        End Using
                    End If
                Next
                MsgBox("preprint labels downloaded!预打印快递单下载完毕！")
            End If
        End If


    End Sub
End Class

' Searches a server for product bound logs and shows them in grids. The search button builds a
' request dictionary from the filter fields and passes it through Request.RequestData. It then
' posts the result with Web.sendPost and parses the JSON reply. On a true status, the grid for the
' chosen bound type is filled and given a Picture column for images. The combo box and the
' navigation pane's page index mirror each other. Option Compare Text makes string comparisons
' here case-insensitive, including the orderId column check.
Option Compare Text

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class productLogsvb

    ''' <summary>
    ''' Matches the signature of loadImgIn and loadImgout so either can be handed to Invoke with a
    ''' DataTable argument.
    ''' </summary>
    Public Delegate Sub wt(ByVal dt As DataTable)

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click

        Dim sku As String = ConstStr.formatSku(skuTxt)
        Dim itemId As String = itemIdTxt.Text
        Dim upc As String = upcTxt.Text
        Dim productName As String = nameLikeTxt.Text
        ' The index becomes the branch key below: index 1 gives "1", and -1 (nothing selected)
        ' matches no case.
        Dim boundIndex As String = boundTypeCb.SelectedIndex.ToString
        Dim postalCodeIndex As String = boundTypeCb.SelectedIndex.ToString

        Dim dic As New Dictionary(Of String, String)
        dic.Add("action", "getBoundLogs")
        dic.Add("sku", sku)
        dic.Add("itemId", itemId)
        dic.Add("upc", upc)
        dic.Add("productName", productName)
        dic.Add("boundType", boundIndex)
        dic.Add("batch_id", "")
        dic.Add("orderId", "")
        dic.Add("postalCode", postalCodeIndex)
        Dim reqe As New Request
        Dim dic1 As Dictionary(Of String, String) = reqe.RequestData(dic)
        Dim web As New Web
        Dim resp As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", dic1)
        Dim jsonObj As New Object
        jsonObj = CType(JsonConvert.DeserializeObject(resp), JObject)
        ' Late-bound comparison on the reply's status token; any other status leaves both grids
        ' unchanged.
        If jsonObj.Item("status") = True Then

            ' Changing the page can raise Np_SelectedPageIndexChanged, which writes this same
            ' index back to the combo box.
            Np.SelectedPageIndex = boundTypeCb.SelectedIndex
            Select Case boundIndex
                Case "0"
                Case "1"
                    ' Rows sit under data.getBoundLogs.data; that JSON text is parsed again into a
                    ' DataTable whose columns follow the row fields.
                    Dim data As String = jsonObj.item("data").item("getBoundLogs").item("data").ToString
                    Dim inTable As New DataTable
                    inTable = JsonConvert.DeserializeObject(Of DataTable)(data)
                    inGc.DataSource = inTable
                    ' A byte-array column, added after binding, named alongside imgPath in the
                    ' call to loadImgToDataTable.
                    inTable.Columns.Add("Picture", Type.GetType("System.Byte[]"))
                    ' Called from the click handler, Invoke runs loadImgIn synchronously before
                    ' the handler returns.
                    Invoke(New wt(AddressOf loadImgIn), New Object() {inTable})

                Case "2"
                    Dim data As String = jsonObj.item("data").item("getBoundLogs").item("data").ToString
                    Dim outTable As New DataTable
                    outTable = JsonConvert.DeserializeObject(Of DataTable)(data)
                    outGc.DataSource = outTable
                    outTable.Columns.Add("Picture", Type.GetType("System.Byte[]"))
                    Invoke(New wt(AddressOf loadImgout), New Object() {outTable})

            End Select

        End If

    End Sub

    Private Sub loadImgIn(ByVal dt As DataTable)


        ConstStr.loadImgToDataTable(dt, "imgPath", "Picture", Me)

    End Sub

    Private Sub loadImgout(ByVal dt As DataTable)

        ConstStr.loadImgToDataTable(dt, "imgPath", "Picture", Me)

    End Sub


    Private Sub Np_SelectedPageIndexChanged(sender As Object, e As EventArgs) Handles Np.SelectedPageIndexChanged
        ' Keeps the bound type filter in step with whichever page the user opens.
        boundTypeCb.SelectedIndex = Np.SelectedPageIndex
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim mArg = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(mArg.Location)
        If info.InRow OrElse info.InRowCell Then
            ' A hit outside any column yields "N/A", so the orderId check below fails.
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.FieldName)
            If colCaption = "orderId" Then
                Dim orderId As String = view.GetRowCellValue(info.RowHandle, "orderId").ToString
                ' Rows with an empty orderId open nothing.
                If Not orderId = String.Empty Then
                    OrderViewer1.loadOrder(orderId, Me)
                    orderDetailPnl.Show()
                    orderDetailPnl.BringToFront()
                End If
            End If
        End If
    End Sub

    Private Sub productLogsvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

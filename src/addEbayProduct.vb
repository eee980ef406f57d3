' Looks up an eBay listing by item id, shows its title and start price, and lists its pictures in
' a grid. The picture table's columns are added once on form load, and pressing Enter in the id
' box fills it through LoadData. The button then turns the focused picture and the form's fields
' into a suggestion row appended to EbayProductHtmlGenerator's shared table. Option Compare Text
' makes the string comparisons here ignore case.
Option Compare Text

Public Class addEbayProduct
    Dim DtImglist As New DataTable
    Dim SelectedUrl As String
    Private Sub LoadData()
        ' Only rows are cleared, because the columns are added once in the Load handler; they must
        ' already exist before NewRow is called below.
        DtImglist.Rows.Clear()

        Dim ItemId As String = TxtProductId.Text.Trim
        If ItemId.Trim = "" Then
            MsgBox("Item Id can not be empty!", MsgBoxStyle.Critical)
            Return
        End If
        Dim CL As New ebaysdk
        Dim apiContext As eBay.Service.Core.Sdk.ApiContext = CL.GetContext()
        Dim apiCall As New eBay.Service.Call.GetItemCall(apiContext)
        apiCall.DetailLevelList.Add(eBay.Service.Core.Soap.DetailLevelCodeType.ReturnAll)
        Dim ebayitem As eBay.Service.Core.Soap.ItemType = apiCall.GetItem(ItemId)

        TxtTtitle.Text = ebayitem.Title
        ' Shows the value with a "USD " prefix, so a start price of 12.5 appears as "USD 12.5".
        TextPrice.Text = "USD " & ebayitem.StartPrice.Value

        Dim urllist As New List(Of String)

        For Each url As String In ebayitem.PictureDetails.PictureURL
            Dim m As Image = ConstStr.GetImgFromUrl(url)
            Dim rowm As DataRow = DtImglist.NewRow
            ' The picture is stored as bytes to match the Byte[] column added on load.
            rowm("image") = ConstStr.ImageToByte(m)
            rowm("Url") = url
            DtImglist.Rows.Add(rowm)
        Next

        GridControl1.DataSource = DtImglist
    End Sub

    Private Sub addEbayProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DtImglist.Columns.Add("id")
        DtImglist.Columns.Add("image", Type.GetType("System.Byte[]"))
        DtImglist.Columns.Add("Url")
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If GridView1.FocusedRowHandle < 0 Then
            MsgBox("Must chose a row!", MsgBoxStyle.Critical)
            Return
        End If
        SelectedUrl = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Url").ToString
        If SelectedUrl = "" Then
            MsgBox("Product Id can not be empty!", MsgBoxStyle.Critical)
            Return
        End If

        Dim rowm As DataRow = EbayProductHtmlGenerator.SugguestionDt.NewRow
        ' The shared counter is read and then bumped, so successive additions get consecutive sort
        ' values such as 3, then 4.
        rowm("sort") = EbayProductHtmlGenerator.sort
        EbayProductHtmlGenerator.sort += 1
        rowm("productId") = TxtProductId.Text.Trim
        rowm("title") = TxtTtitle.Text.Trim
        rowm("price") = TextPrice.Text.Trim
        rowm("imgeURL") = SelectedUrl
        ' The listing link is built by appending the product id to the item page path.
        rowm("link") = "https://www.ebay.com/itm/" & rowm("productId")
        rowm("describtion") = RtbDes.Text.Trim
        EbayProductHtmlGenerator.SugguestionDt.Rows.Add(rowm)
    End Sub

    Private Sub TxtProductId_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtProductId.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A blank box is ignored here, but whitespace-only text still reaches LoadData, whose
            ' trimmed check reports the error.
            If TxtProductId.Text = "" Then
                Return
            End If
            LoadData()
        End If
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class

' Shows one product and its skus in an editable grid and posts them to the server as a new or
' revised product. On Shown the three lookups are filled, an empty sku table is bound to the grid
' and, when a product id was given, that product's rows are fetched and copied into the form. The
' sku table skuDt is the one store the grid edits; its columns come from skuColumns and are read
' back by the same names on save. Saving checks the name and that at least one sku is filled, then
' chooses addProduct or updateProduct by whether a product id is held.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' One product and its skus. Opened empty to add a product ("New Product"), or with ProductInfo_ProductId
''' set to show a product (reset and save hidden) or to revise it (save relabelled "Update").
''' </summary>
Public Class ProductInfomation
    ''' <summary>The number that made this form's Name unique when it was opened.</summary>
    Public AddProductFormInt As Integer
    ''' <summary>
    ''' Empty means a new product; any other value is the id loaded on Shown and sent as productId,
    ''' which makes save use updateProduct.
    ''' </summary>
    Public ProductInfo_ProductId As String = ""

    ''' <summary>
    ''' Rebuilt by newSkuTable on load and on reset, so handlers read the field each time instead of
    ''' keeping a reference to an older table.
    ''' </summary>
    Private skuDt As DataTable
    ''' <summary>
    ''' Column names of skuDt, the keys read from the server's rows and the keys of each sku object
    ''' posted on save, so renaming one changes all three.
    ''' </summary>
    Private ReadOnly skuColumns As String() = {"sku", "upc", "ColorEnName", "ColorCnName", "size", "model", "weight", "length", "width", "height", "ws_price", "onsale_price", "retail_price"}

    ''' <summary>
    ''' Getcbm fills the lookups before loadProduct runs, since setLookUp needs their data tables to
    ''' find the stored ids.
    ''' </summary>
    Private Sub ProductInfomation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim request As New callaliaRequest
        request.Getcbm(CategoryLookUp, SupplierLookUp, BrandLookUp)
        newSkuTable()
        If ProductInfo_ProductId <> "" Then loadProduct(ProductInfo_ProductId)
    End Sub

    Private Sub newSkuTable()
        skuDt = New DataTable
        For Each c In skuColumns
            skuDt.Columns.Add(c)
        Next
        skuGc.DataSource = skuDt
    End Sub

    Private Sub loadProduct(ByVal productId As String)
        Dim data As New Dictionary(Of String, String) From {{"action", "GetProductInfo"}, {"product_Id", productId}}
        Dim request As New callaliaRequest
        Dim result = request.GetProductInfo(data)
        If result Is Nothing Then Return
        ' Each returned row is one sku of the product; the product-level fields are taken from the
        ' first row only.
        Dim rows As DataTable = JsonConvert.DeserializeObject(Of DataTable)(result.Item("data").ToString)
        If rows Is Nothing OrElse rows.Rows.Count = 0 Then
            MsgBox("product " & productId & " not found!", MsgBoxStyle.Critical)
            Return
        End If
        Dim first As DataRow = rows.Rows(0)
        productIdTxt.Text = productId
        ProductEnNameTxt.Text = cell(first, "ProductEnName")
        ProductCnNameTxt.Text = cell(first, "ProductCnName")
        setLookUp(CategoryLookUp, cell(first, "categoryId"))
        setLookUp(BrandLookUp, cell(first, "brandId"))
        setLookUp(SupplierLookUp, cell(first, "supplierId"))
        ' A fresh table drops the rows of any earlier load and rebinds the grid.
        newSkuTable()
        For Each r As DataRow In rows.Rows
            Dim dr As DataRow = skuDt.NewRow()
            For Each c In skuColumns
                dr(c) = cell(r, c)
            Next
            skuDt.Rows.Add(dr)
        Next
    End Sub

    ''' <summary>
    ''' Answers "" for a column the server left out or a null value, so a sparse reply fills blanks
    ''' instead of throwing.
    ''' </summary>
    Private Function cell(ByVal r As DataRow, ByVal name As String) As String
        If Not r.Table.Columns.Contains(name) OrElse IsDBNull(r(name)) Then Return ""
        Return r(name).ToString
    End Function

    ''' <summary>Selects the lookup row whose id is the value, whatever type the table's id column has.</summary>
    Private Sub setLookUp(ByVal lookUp As DevExpress.XtraEditors.SearchLookUpEdit, ByVal id As String)
        ' Cleared first so an id missing from the list leaves the lookup empty instead of showing
        ' the previous choice.
        lookUp.EditValue = Nothing
        Dim dt As DataTable = TryCast(lookUp.Properties.DataSource, DataTable)
        If dt Is Nothing OrElse id = "" Then Return
        For Each r As DataRow In dt.Rows
            ' EditValue takes the table's own value, not the string, so it matches the lookup's
            ' key type; e.g. a numeric id 7 is found by the text "7".
            If r("id").ToString = id Then
                lookUp.EditValue = r("id")
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' An empty lookup posts "" instead of failing on Nothing.
    ''' </summary>
    Private Function lookUpValue(ByVal lookUp As DevExpress.XtraEditors.SearchLookUpEdit) As String
        Return If(lookUp.EditValue Is Nothing, "", lookUp.EditValue.ToString)
    End Function

    Private Sub addSkuBtn_Click(sender As Object, e As EventArgs) Handles addSkuBtn.Click
        skuDt.Rows.Add(skuDt.NewRow())
        ' Moves the focus to the new row so the user types into it directly.
        skuGv.FocusedRowHandle = skuDt.Rows.Count - 1
    End Sub

    Private Sub deleteSkuBtn_Click(sender As Object, e As EventArgs) Handles deleteSkuBtn.Click
        If skuGv.FocusedRowHandle < 0 Then Return
        ' A negative handle is not a data row, so nothing is removed.
        skuGv.GetDataRow(skuGv.FocusedRowHandle).Delete()
    End Sub

    Private Sub ResetFormBtn_Click(sender As Object, e As EventArgs) Handles ResetFormBtn.Click
        productIdTxt.Text = ""
        ProductEnNameTxt.Text = ""
        ProductCnNameTxt.Text = ""
        CategoryLookUp.EditValue = Nothing
        BrandLookUp.EditValue = Nothing
        SupplierLookUp.EditValue = Nothing
        newSkuTable()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' Commits the cell still being edited into skuDt; without these two calls the last typed
        ' value would not be posted.
        skuGv.CloseEditor()
        skuGv.UpdateCurrentRow()
        If ProductEnNameTxt.Text.Trim = "" Then
            MsgBox("product name is required!", MsgBoxStyle.Critical)
            ProductEnNameTxt.Focus()
            Return
        End If
        Dim skus As New JArray
        For Each r As DataRow In skuDt.Rows
            ' The RowState check comes first because reading a deleted row's values throws; rows
            ' with a blank sku are dropped as unfilled.
            If r.RowState = DataRowState.Deleted OrElse cell(r, "sku").Trim = "" Then Continue For
            Dim o As New JObject
            For Each c In skuColumns
                o(c) = cell(r, c).Trim
            Next
            skus.Add(o)
        Next
        If skus.Count = 0 Then
            MsgBox("at least one sku is required!", MsgBoxStyle.Critical)
            Return
        End If
        ' Decided by the held id, not by productIdTxt; ResetFormBtn clears only the text, so a
        ' form opened on a product still saves with updateProduct.
        Dim isUpdate As Boolean = ProductInfo_ProductId <> ""
        Dim action As String = If(isUpdate, "updateProduct", "addProduct")
        Dim data As New Dictionary(Of String, String)
        data.Add("action", action)
        If isUpdate Then data.Add("productId", ProductInfo_ProductId)
        data.Add("ProductEnName", ProductEnNameTxt.Text.Trim)
        data.Add("ProductCnName", ProductCnNameTxt.Text.Trim)
        data.Add("categoryId", lookUpValue(CategoryLookUp))
        data.Add("brandId", lookUpValue(BrandLookUp))
        data.Add("supplierId", lookUpValue(SupplierLookUp))
        ' The skus travel as one compact JSON field, e.g. [{"sku":"A1","upc":"",...}], one object
        ' per kept row.
        data.Add("skus", skus.ToString(Formatting.None))
        ' Disabled while the blocking call runs so the save can't be clicked again before the
        ' reply.
        BtnSave.Enabled = False
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, action)
        BtnSave.Enabled = True
        ' res.status covers the post itself; the server's own verdict is inside res.data and is
        ' checked next.
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return
        End If
        ' res.data is the server's JSON: its status and msg decide success and the message shown,
        ' and data.productId gives the id kept below.
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return
        End If
        ' A new product keeps its id, so a second save revises it instead of adding it again.
        ProductInfo_ProductId = jo("data")("productId").ToString
        productIdTxt.Text = ProductInfo_ProductId
        BtnSave.Text = "Update"
        MsgBox(jo("msg").ToString, MsgBoxStyle.Information)
    End Sub
End Class

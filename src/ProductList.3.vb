' Runs a paged product search for a product list form: filter controls are packed into a request
' for callaliaRequest.GetProductInfo, the JSON reply becomes productDt bound to GridView1, and a
' background thread then fills each row's picture. PageId and PageCount are form fields shared by
' search and the four paging buttons, which move PageId and search again. Shown loads the
' warehouse list and adds one grid column per warehouse. The radial context menu opens
' ProductInfomation forms through ConstStr. Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Partial Public Class ProductList
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub NavigationPane1_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub ProductList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The page size is restored from settings, where TxtPageSize_LostFocus saves it, so it
        ' carries over between sessions.
        TxtPageSize.Text = My.Settings.ProductlistPagesize

        ' statusCombobox's index is later sent as the "enable" filter, so index 1 is the status
        ' selected by default.
        statusCombobox.SelectedIndex = 1
        souceList.SelectedIndex = 0
        Dim request As New callaliaRequest
        ' The three lookup editors are handed to Getcbm here; search later reads their EditValue
        ' as the category, supplier and brand filters.
        request.Getcbm(CategorySerchLook, SupplierLookUpList, BrandLookUpEdit)
        ' Places the loading icon from the Index form's size: with Index.Width 1000 and an icon
        ' 200 wide, X = (1000 - 100) / 2 = 450.
        LoadingIcon.Location = New Point((Index.Width - LoadingIcon.Width / 2) / 2, (Index.Height - LoadingIcon.Height / 2) / 2)
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        ' A new search always starts at page 1. Clearing the grid's filter, sort, group and
        ' selection keeps old view state off the new result.
        PageId = 1
        GridView1.ClearColumnsFilter()
        GridView1.ClearSorting()
        GridView1.ClearGrouping()
        GridView1.ClearSelection()

        search()

    End Sub



    Private Sub search()
        ' Only an empty page size is caught here; the text is converted to Integer further down.
        If TxtPageSize.Text.Trim = "" Then
            MsgBox("Page Size can not be empty!")
            TxtPageSize.Focus()
            Exit Sub
        End If
        LoadingIcon.Visible = True
        LoadingIcon.Description = "Downloading data from server"
        Dim name As String = TxtProductName.Text.Trim
        Dim ProductId As String = TxtProductId.Text.Trim
        ' Dots become underscores in the textbox itself, so the user sees the rewritten SKUs. Each
        ' line then becomes a comma-separated item: "A.1" and "B.2" on two lines are sent as
        ' "A_1,B_2".
        TxtSkuNumber.Text = TxtSkuNumber.Text.Replace(".", "_")
        Dim sku As String = TxtSkuNumber.Text.Replace(ControlChars.NewLine, ",")
        Dim color As String = TxtColor.Text.Trim
        Dim model As String = TxtModel.Text.Trim
        ' UPCs are split on bare line feeds after trimming, so "111" and "222" on two lines become
        ' "111,222".
        Dim upc As String = RtUpc.Text.Trim.Replace(vbLf, ",")
        Dim page As Integer = PageId
        Dim page_size As Integer = TxtPageSize.Text.Trim
        ' Both the status and the source filters are sent as combobox indexes, not as display
        ' text.
        Dim enable As Integer = statusCombobox.SelectedIndex
        Dim source As String = souceList.SelectedIndex
        Dim isstastics As String
        ' The statistics switch sets the isStastics flag and also shows or hides the sales and
        ' shipment columns. When shown, they are placed at visible positions 10 through 18.
        If salesStastics.IsOn Then
            isstastics = 1

            GridView1.Columns("SumWeek").Visible = True
            GridView1.Columns("SumMonth").Visible = True
            GridView1.Columns("SumQuater").Visible = True
            GridView1.Columns("unbound").Visible = True
            GridView1.Columns("Air").Visible = True
            GridView1.Columns("Sea").Visible = True
            GridView1.Columns("AirBatchIds").Visible = True
            GridView1.Columns("SeaBatchIds").Visible = True
            GridView1.Columns("SumWeek").VisibleIndex = 10
            GridView1.Columns("SumMonth").VisibleIndex = 11
            GridView1.Columns("SumQuater").VisibleIndex = 12
            GridView1.Columns("Sea").VisibleIndex = 14
            GridView1.Columns("SeaBatchIds").VisibleIndex = 15
            GridView1.Columns("Air").VisibleIndex = 16
            GridView1.Columns("AirBatchIds").VisibleIndex = 17
            GridView1.Columns("unbound").VisibleIndex = 18
        Else
            GridView1.Columns("SumWeek").Visible = False
            GridView1.Columns("SumMonth").Visible = False
            GridView1.Columns("SumQuater").Visible = False
            GridView1.Columns("unbound").Visible = False
            GridView1.Columns("Air").Visible = False
            GridView1.Columns("Sea").Visible = False
            GridView1.Columns("AirBatchIds").Visible = False
            GridView1.Columns("SeaBatchIds").Visible = False

            isstastics = 0
        End If

        ' A lookup with no selection sends an empty string for its id.
        Dim categoryId As String
        If Not IsNothing(CategorySerchLook.EditValue) Then
            categoryId = CategorySerchLook.EditValue.ToString
        Else
            categoryId = ""
        End If
        Dim brandId As String
        If Not IsNothing(BrandLookUpEdit.EditValue) Then
            brandId = BrandLookUpEdit.EditValue.ToString
        Else
            brandId = ""
        End If
        Dim supplierId As String
        If Not IsNothing(SupplierLookUpList.EditValue) Then
            supplierId = SupplierLookUpList.EditValue.ToString
        Else
            supplierId = ""
        End If
        Dim conn As Integer = 1

        ' The dictionary holds only strings, so page, page_size and enable are converted to text
        ' here. For example, page 2 is sent as "2".
        Dim data As New Dictionary(Of String, String) From {
            {"action", "GetProductInfo"},
            {"name", name},
            {"product_Id", ProductId},
            {"sku", sku},
            {"color", color},
            {"model", model},
            {"upc", upc},
            {"page", page},
            {"page_size", page_size},
            {"categoryId", categoryId},
            {"brandId", brandId},
            {"supplierId", supplierId},
            {"enable", enable},
            {"isStastics", isstastics},
            {"source", source}
            }
        Dim publicWep As New callaliaRequest
        Dim ResultWep = publicWep.GetProductInfo(data)

        ' The reply must carry a "data" array of product rows and a "msg" object with page_count,
        ' itemCount and productCount. PageCount is the upper bound used by the next and last
        ' buttons.
        productDt = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(ResultWep.Item("data").ToString)
        PageCount = ResultWep.Item("msg")("page_count").ToString
        TotalRecordCount = ResultWep.Item("msg")("itemCount").ToString
        ProductCount = ResultWep.Item("msg")("productCount").ToString
        PageStr.Text = PageId & "/" & PageCount

        LableTotalRecords.Text = "Product Qty:" & ProductCount & "(SKU: " & TotalRecordCount & ")"

        'add dimension
        productDt.Columns.Add("dimension")

        For Each id As DataRow In productDt.Rows
            ' A dimension string is built only when width, length and height are all non-zero. For
            ' example, 10, 20 and 5 give "10*20*5", while any zero gives "-".
            If (id("width") * id("length") * id("height") <> 0) Then
                id("dimension") = id("width") & "*" & id("length") & "*" & id("height")
            Else
                id("dimension") = "-"
            End If
        Next

        ' The grid is bound before backColor and Picture are added. Picture holds image bytes,
        ' which loadlocalimg writes into the bound table.
        GridControl1.DataSource = productDt
        productDt.Columns.Add("backColor")
        productDt.Columns.Add("Picture", Type.GetType("System.Byte[]"))

        ' Images load on a separate thread, so search returns and hides the loading icon without
        ' waiting for pictures to arrive.
        Dim loadimg As New Threading.ThreadStart(AddressOf loadlocalimg)
        Dim thread As New System.Threading.Thread(loadimg)
        thread.Start()
        LoadingIcon.Visible = False


    End Sub

    Private Sub loadlocalimg()
        ' Passes productDt, the path column "imgPath", the target "Picture" column and this form
        ' to ConstStr's loader.
        ConstStr.loadImgToDataTable(productDt, "imgPath", "Picture", Me)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles BtnPre.Click
        ' Previous stops at page 1. On page 1 it simply reloads page 1.
        PageId -= 1
        If PageId < 1 Then
            PageId = 1
        End If

        search()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles BtnNext.Click
        PageId += 1
        ' Next stops at PageCount. With PageCount 3 on page 3, PageId stays 3 and that page
        ' reloads.
        If PageId > PageCount Then
            PageId = PageCount
        End If

        search()
    End Sub

    Private Sub BtnFirst_Click(sender As Object, e As EventArgs) Handles BtnFirst.Click
        PageId = 1
        search()
    End Sub

    Private Sub BtnLast_Click(sender As Object, e As EventArgs) Handles BtnLast.Click
        ' Last jumps straight to the PageCount returned by the most recent search.
        PageId = PageCount
        search()
    End Sub

    Private Sub GridView1_CellMerge(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CellMergeEventArgs) Handles GridView1.CellMerge
        Dim hand1 As Integer = e.RowHandle1
        Dim hand2 As Integer = e.RowHandle2
        Dim value As String = GridView1.GetDataRow(hand1)("ProductId").ToString()
        Dim value2 As String = GridView1.GetDataRow(hand2)("ProductId").ToString()
        ' When the two rows belong to different products, the event is marked handled, overriding
        ' the grid's value-based merge. Rows of the same product fall through to that default.
        If Not value = value2 Then
            e.Handled = True
        End If

    End Sub

    Private Sub ProductList_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Sets alternating colours for even and odd rows and turns both appearances on.
        GridView1.Appearance.EvenRow.BackColor = Color.Red
        GridView1.Appearance.OddRow.BackColor = Color.Green
        GridView1.OptionsView.EnableAppearanceEvenRow = True
        GridView1.OptionsView.EnableAppearanceOddRow = True
        ' Restores the row-height choice saved in settings.
        rowHeight.SelectedIndex = My.Settings.productRowHeightSelectIndex
        Dim warehouse As New DataTable

        Dim data As New Dictionary(Of String, String) From {
            {"action", "get_warehouse"}
            }
        Dim request As New Request

        ' The warehouse request is wrapped by Request.RequestData and posted to the api.php
        ' endpoint under the configured server URL.
        Dim parameters As Dictionary(Of String, String) = request.RequestData(data)
        'Send Request

        Dim web As New Web()
        Dim response As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", parameters)
        Dim responsedata = New Object()
        responsedata = CType(JsonConvert.DeserializeObject(response), JObject)
        ' Both the top-level status and the nested get_warehouse status must be true. Otherwise
        ' warehouse stays an empty table, and the loop below adds no columns.
        If responsedata.Item("status") = True AndAlso responsedata.Item("data").item("get_warehouse").Item("status") = True Then
            warehouse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of DataTable)(responsedata.Item("data").item("get_warehouse").Item("data").ToString)
            WarehouseListLookUp.Properties.DataSource = warehouse
            WarehouseListLookUp.Properties.ValueMember = "id"
            WarehouseListLookUp.Properties.DisplayMember = "name"
        End If

        ' Each warehouse becomes a grid column whose FieldName is the warehouse id. Product rows
        ' therefore show a value only when they carry a column named by that id. Each column is
        ' editable, excluded from merging and summed in the footer.
        For Each id As DataRow In warehouse.Rows
            Dim column1 As GridColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            column1.FieldName = id("id")
            column1.Name = id("name")
            column1.Caption = id("name")
            column1.Visible = True
            column1.Width = 50
            column1.VisibleIndex = 9
            column1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            column1.OptionsColumn.AllowEdit = True
            column1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' Because of Option Compare Text, a warehouse named "cherry" in any casing is
            ' highlighted as well.
            If id("name") = "CHERRY" Then
                column1.AppearanceCell.BackColor = Color.LightBlue

            End If
            GridView1.Columns.Add(column1)
        Next


    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The export always writes the same file under the startup folder's file directory,
        ' creating the directory first. The file is then opened with its associated application.
        Dim path As String = Application.StartupPath & "\file\1.xlsx"
        If Not My.Computer.FileSystem.DirectoryExists(IO.Path.GetDirectoryName(path)) Then
            My.Computer.FileSystem.CreateDirectory(IO.Path.GetDirectoryName(path))
        End If

        GridControl1.ExportToXlsx(path)
        System.Diagnostics.Process.Start(path)
    End Sub


    Private Sub GridView1_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles GridView1.PopupMenuShowing
        ' The hit point, moved 250 pixels down, is converted with the form's PointToScreen to
        ' place the radial menu.
        e.Allow = True


        Dim pp As New Point
        pp.X = e.HitInfo.HitPoint.X
        pp.Y = e.HitInfo.HitPoint.Y + 250

        RadialMenu1.ShowPopup(PointToScreen(pp))
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        Dim path As String = Application.StartupPath & "\img\1.html"

        ' Exports the grid as HTML into the img folder, opens it with its associated application,
        ' then hands the path to ConstStr.DeleteFile.
        GridControl1.ExportToHtml(path)
        System.Diagnostics.Process.Start(path)
        ConstStr.DeleteFile(path)
    End Sub

    Private Sub ViewDetail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ViewDetail.ItemClick
        RadialMenu1.HidePopup()
        ' A selection is required, but the product id is read from the focused row.
        Dim row = GridView1.GetSelectedRows
        If row.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a cell", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            Dim value As String = GridView1.GetFocusedRowCellValue("ProductId").ToString()
            ' ConstStr.addnewproduct always points to the most recent detail form. AddNewFormInt
            ' makes each form name unique: with a counter of 3 the form is named
            ' "ProductInfomation3", and the counter then becomes 4.
            ConstStr.addnewproduct = New ProductInfomation()
            ConstStr.addnewproduct.Name = "ProductInfomation" & ConstStr.AddNewFormInt
            ConstStr.addnewproduct.MdiParent = Index
            ConstStr.addnewproduct.FormBorderStyle = FormBorderStyle.None
            ConstStr.addnewproduct.AddProductFormInt = ConstStr.AddNewFormInt
            ConstStr.addnewproduct.ProductInfo_ProductId = value
            ConstStr.addnewproduct.Text = "Product Detail(ID:" & value & ")"


            ' Hiding reset and save makes this a view-only detail form.
            ConstStr.addnewproduct.ResetFormBtn.Visible = False
            ConstStr.addnewproduct.BtnSave.Visible = False

            ConstStr.addnewproduct.Show()
            ConstStr.AddNewFormInt += 1
        End If
    End Sub

    Private Sub BtnRevise_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnRevise.ItemClick
        RadialMenu1.HidePopup()
        Dim row = GridView1.GetSelectedRows
        If row.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a cell", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim value As String = GridView1.GetFocusedRowCellValue("ProductId").ToString()
            ConstStr.addnewproduct = New ProductInfomation()
            ConstStr.addnewproduct.Name = "ProductInfomation" & ConstStr.AddNewFormInt
            ConstStr.addnewproduct.MdiParent = Index
            ConstStr.addnewproduct.FormBorderStyle = FormBorderStyle.None
            ConstStr.addnewproduct.AddProductFormInt = ConstStr.AddNewFormInt
            ConstStr.addnewproduct.ProductInfo_ProductId = value
            ConstStr.addnewproduct.ResetFormBtn.Visible = False
            ' The revise form reuses the save button, relabelled "Update", to submit changes to
            ' the loaded product.
            ConstStr.addnewproduct.BtnSave.Text = "Update"
            ConstStr.addnewproduct.BtnSave.Visible = True
            ConstStr.addnewproduct.Text = "Revise Product(ID:" & value & ")"
            ConstStr.addnewproduct.Show()
            ConstStr.AddNewFormInt += 1
        End If

    End Sub

    Private Sub addNewProductBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles addNewProductBtn.ItemClick
        RadialMenu1.HidePopup()

        Dim row = GridView1.GetSelectedRows
        If row.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a cell", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            Dim value As String = GridView1.GetFocusedRowCellValue("ProductId").ToString()
            ' Unlike view and revise, no product id is passed, so the form opens without a product
            ' loaded. A selected row is still required.
            ConstStr.addnewproduct = New ProductInfomation()
            ConstStr.addnewproduct.Name = "ProductInfomation" & ConstStr.AddNewFormInt
            ConstStr.addnewproduct.MdiParent = Index
            ConstStr.addnewproduct.FormBorderStyle = FormBorderStyle.None
            ConstStr.addnewproduct.AddProductFormInt = ConstStr.AddNewFormInt

            ConstStr.addnewproduct.Show()
            ConstStr.AddNewFormInt += 1
        End If

    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView1.RowCellClick

    End Sub
    Private Sub RepositoryItemPictureEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemPictureEdit1.Click
        ' Shows the picture from the "Picture" column, which loadlocalimg fills.
        ConstStr.clickShowPicture(GridView1, "Picture")
    End Sub

    Private Sub TxtPageSize_LostFocus(sender As Object, e As EventArgs) Handles TxtPageSize.LostFocus
        ' Only the exact text "0" is rejected. Any other value is saved to settings and restored
        ' on the next Load.
        If TxtPageSize.Text = "0" Then
            MsgBox("Page size setting Must greater than 0", MsgBoxStyle.Critical)
            TxtPageSize.Focus()
            Exit Sub
        End If


        My.Settings.ProductlistPagesize = TxtPageSize.Text
    End Sub

    Private Sub TxtProductName_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtProductName.KeyDown
        ' Pressing Enter in a filter box searches from page 1, but only when that box is not
        ' blank. Unlike BtnSearch, it keeps the grid's filter, sort and grouping.
        If e.KeyCode = Keys.Enter Then

            If TxtProductName.Text.Trim <> "" Then
                PageId = 1
                search()
            End If
        End If
    End Sub

    Private Sub TxtProductId_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtProductId.KeyDown
        If e.KeyCode = Keys.Enter Then

            If TxtProductId.Text.Trim <> "" Then
                PageId = 1
                search()
            End If
        End If
    End Sub

    Private Sub TxtColor_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtColor.KeyDown
        If e.KeyCode = Keys.Enter Then

            If TxtColor.Text.Trim <> "" Then
                PageId = 1
                search()
            End If
        End If
    End Sub

    Private Sub TxtModel_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtModel.KeyDown
        If e.KeyCode = Keys.Enter Then

            If TxtModel.Text.Trim <> "" Then
                PageId = 1
                search()
            End If
        End If
    End Sub

End Class

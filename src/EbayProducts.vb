' Looks up a seller's listings through the eBay SOAP SDK and shows them in a grid. The form's Load
' handler builds the columns of a shared DataTable. The search button reads the seller, the page
' size and an optional start-time or end-time range from the form, then requests one page of that
' seller's items. It appends one row per item and binds the table to the grid. Load must run
' before any search, because rows are written to columns by name.
Option Compare Text
Imports eBay.Service.Util
Imports eBay.Service.Core.Soap
Imports eBay.Service.Call
Imports Newtonsoft.Json
Public Class EbayProducts
    ''' <summary>
    ''' Starts at 1 and nothing here changes it, so every search requests only the first page.
    ''' </summary>
    Dim PageNumber As Integer = 1
    Dim EntriesPerPage As Integer
    ''' <summary>
    ''' Kept for the life of the form and never cleared, so each search adds its rows to those of
    ''' earlier searches.
    ''' </summary>
    Dim ProductDt As New DataTable
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        Dim Seller As String = TxtSellerID.Text.Trim
        ' Relies on implicit conversion from the text box, so it must hold a whole number or the
        ' assignment throws.
        EntriesPerPage = TxtPageSize.Text.Trim
        Dim sdk As New ebaysdk
        Dim apiContext As eBay.Service.Core.Sdk.ApiContext = sdk.GetContext
        If Seller = "" Then
            MsgBox("Seller can not be empty!", MsgBoxStyle.Critical, )
            Exit Sub
        End If
        Dim api As New GetSellerListCall(apiContext)
        api.DetailLevelList.Add(DetailLevelCodeType.ReturnAll)
        api.Pagination = New PaginationType
        ' Only one time filter is applied; if neither option is checked, the request carries no
        ' time range.
        If OptStartTime.Checked = True Then
            api.StartTimeFilter = New TimeFilter(DatePickStartFrom.Value, DatePickStartTo.Value)
        ElseIf OptEndTime.Checked = True Then
            api.EndTimeFilter = New TimeFilter(DatePickEndFrom.Value, DatePickEndTo.Value)
        End If

        api.Pagination.PageNumber = PageNumber
        api.Pagination.EntriesPerPage = EntriesPerPage
        api.UserID = Seller
        api.DetailLevelList.Add(DetailLevelCodeType.ReturnAll)

        Dim collect As ItemTypeCollection = api.GetSellerList()
        ' Each field name below must match a column added in the Load handler. Typed columns
        ' convert what is assigned, so a price string such as "12.5" is stored as the Double 12.5.
        For Each item As ItemType In collect

            Dim row As DataRow = ProductDt.NewRow
            row("ImageUrl") = item.PictureDetails.PictureURL(0).ToString
            row("ItemID") = item.ItemID
            row("SKU") = item.SKU
            ' When the listing has no product details, the UPC cell stays DBNull.
            If Not IsNothing(item.ProductListingDetails) Then row("UPC") = item.ProductListingDetails.UPC
            row("Title") = item.Title
            row("CurrentPrice") = item.SellingStatus.CurrentPrice.Value.ToString
            row("QuantitySold") = item.SellingStatus.QuantitySold.ToString
            row("QuantityAvailable") = item.QuantityAvailable
            row("StartTime") = item.ListingDetails.StartTime
            row("HitCount") = item.HitCount
            row("WatchCount") = item.WatchCount
            row("Location") = item.Location
            row("TotalQuestionCount") = item.TotalQuestionCount
            ' Without seller data, every seller column in this row stays DBNull.
            If Not IsNothing(item.Seller) Then
                row("FeedbackScore") = item.Seller.FeedbackScore
                row("PositiveFeedbackPercent") = item.Seller.PositiveFeedbackPercent
                row("RegistrationDate") = item.Seller.RegistrationDate
                row("RegistrationAddress") = item.Seller.RegistrationAddress
                row("TUVLevel") = item.Seller.TUVLevel
                row("UserName") = item.Seller.UserFirstName + " " + item.Seller.UserLastName
                row("UserID") = item.Seller.UserID
                row("QualifiesForSelling") = item.Seller.QualifiesForSelling
            End If
            row("ViewItemURL") = item.ListingDetails.ViewItemURL
            row("Description") = item.Description
            ProductDt.Rows.Add(row)
        Next
        GridControl1.DataSource = ProductDt
    End Sub

    ''' <summary>
    ''' The Image and BuyItNowPrice columns are never filled by the search, so they stay empty in
    ''' every row.
    ''' </summary>
    Private Sub EbayProducts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProductDt.Columns.Add("Image")
        ProductDt.Columns.Add("ItemID")
        ProductDt.Columns.Add("SKU")
        ProductDt.Columns.Add("UPC")
        ProductDt.Columns.Add("Title")
        ProductDt.Columns.Add("CurrentPrice", GetType(Double))
        ProductDt.Columns.Add("QuantitySold", GetType(Integer))
        ProductDt.Columns.Add("QuantityAvailable", GetType(Integer))
        ProductDt.Columns.Add("BuyItNowPrice", GetType(Double))
        ProductDt.Columns.Add("HitCount", GetType(Integer))
        ProductDt.Columns.Add("WatchCount", GetType(Integer))
        ProductDt.Columns.Add("Location")
        ProductDt.Columns.Add("StartTime", GetType(Date))
        ProductDt.Columns.Add("TotalQuestionCount", GetType(Integer))
        ProductDt.Columns.Add("FeedbackScore")
        ProductDt.Columns.Add("PositiveFeedbackPercent")
        ProductDt.Columns.Add("RegistrationDate")
        ProductDt.Columns.Add("RegistrationAddress")
        ProductDt.Columns.Add("TUVLevel")
        ProductDt.Columns.Add("UserName")
        ProductDt.Columns.Add("UserID")
        ProductDt.Columns.Add("QualifiesForSelling")
        ProductDt.Columns.Add("ViewItemURL")
        ProductDt.Columns.Add("Description")
        ProductDt.Columns.Add("ImageUrl")
    End Sub
End Class

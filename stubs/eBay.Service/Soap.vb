' Stand-in for eBay.Service.Core.Soap (eBay .NET SDK): the Trading API types that GetItem, GetSellerList and GetOrders
' return, with the fields CallaLia reads, and the enums and filters it passes.
Imports System.Collections.ObjectModel

Namespace eBay.Service.Core.Soap

    Public Enum DetailLevelCodeType
        ReturnAll
        ItemReturnDescription
        ItemReturnAttributes
        ReturnHeaders
        ReturnMessages
        ReturnSummary
        CustomCode
    End Enum

    Public Enum TradingRoleCodeType
        Buyer
        Seller
        CustomCode
    End Enum

    ''' <summary>An order's state; All asks GetOrders for every state.</summary>
    Public Enum OrderStatusCodeType
        Active
        Inactive
        Completed
        Cancelled
        Shipped
        [Default]
        Authenticated
        InProcess
        Invalid
        CustomCode
        All
        CancelPending
    End Enum

    Public Class DetailLevelCodeTypeCollection
        Inherits Collection(Of DetailLevelCodeType)
    End Class

    Public Class StringCollection
        Inherits Collection(Of String)
    End Class

    Public Class ItemTypeCollection
        Inherits Collection(Of ItemType)
    End Class

    Public Class OrderTypeCollection
        Inherits Collection(Of OrderType)
    End Class

    Public Class TransactionTypeCollection
        Inherits Collection(Of TransactionType)
    End Class

    ''' <summary>A time range (From..To) that a call filters on.</summary>
    Public Class TimeFilter
        Public Property TimeFrom As Date
        Public Property TimeTo As Date
        Public Sub New()
        End Sub
        Public Sub New(timeFrom As Date, timeTo As Date)
            Me.TimeFrom = timeFrom
            Me.TimeTo = timeTo
        End Sub
    End Class

    Public Class PaginationType
        Public Property EntriesPerPage As Integer
        Public Property PageNumber As Integer
    End Class

    ''' <summary>An amount of money: its value and currency.</summary>
    Public Class AmountType
        Public Property Value As Double
        ''' <summary>
        ''' currencyID is plain text in this stub, whereas the eBay SDK types it as the
        ''' CurrencyCodeType enum.
        ''' </summary>
        Public Property currencyID As String
        Public Overrides Function ToString() As String
            Return Value.ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class PictureDetailsType
        Public Property PictureURL As New StringCollection
    End Class

    Public Class ProductListingDetailsType
        Public Property UPC As String
    End Class

    Public Class SellingStatusType
        Public Property CurrentPrice As AmountType
        Public Property QuantitySold As Integer
    End Class

    Public Class ListingDetailsType
        Public Property StartTime As Date
        Public Property EndTime As Date
        Public Property ViewItemURL As String
    End Class

    Public Class AddressType
        Public Property Name As String
        Public Property FirstName As String
        Public Property LastName As String
        Public Property Phone As String
        Public Property Street As String
        Public Property Street1 As String
        Public Property Street2 As String
        Public Property CityName As String
        Public Property StateOrProvince As String
        Public Property PostalCode As String
        Public Property Country As String
        Public Overrides Function ToString() As String
            Return String.Join(", ", {Name, Street, Street1, Street2, CityName, StateOrProvince, PostalCode, Country}.Where(Function(s) Not String.IsNullOrEmpty(s)))
        End Function
    End Class

    ''' <summary>An eBay member: a seller of an item or the buyer of a transaction.</summary>
    Public Class UserType
        Public Property UserID As String
        Public Property Email As String
        Public Property FeedbackScore As Integer
        Public Property PositiveFeedbackPercent As Single
        Public Property RegistrationDate As Date
        Public Property RegistrationAddress As AddressType
        Public Property TUVLevel As Integer
        Public Property UserFirstName As String
        Public Property UserLastName As String
        Public Property QualifiesForSelling As Boolean
    End Class

    Public Class ItemType
        Public Property ItemID As String
        Public Property SKU As String
        Public Property Title As String
        Public Property Description As String
        Public Property Location As String
        Public Property StartPrice As AmountType
        Public Property PictureDetails As PictureDetailsType
        Public Property ProductListingDetails As ProductListingDetailsType
        Public Property SellingStatus As SellingStatusType
        Public Property QuantityAvailable As Integer
        Public Property ListingDetails As ListingDetailsType
        Public Property HitCount As Long
        Public Property WatchCount As Long
        Public Property TotalQuestionCount As Long
        Public Property Seller As UserType
    End Class

    Public Class ShippingDetailsType
        Public Property SellingManagerSalesRecordNumber As Integer
    End Class

    ''' <summary>One line of an order: the item bought, how many, and the buyer.</summary>
    Public Class TransactionType
        Public Property TransactionID As String
        Public Property Item As ItemType
        Public Property QuantityPurchased As Integer
        Public Property FinalValueFee As AmountType
        Public Property Buyer As UserType
    End Class

    Public Class OrderType
        Public Property OrderID As String
        Public Property ExtendedOrderID As String
        Public Property OrderStatus As OrderStatusCodeType
        Public Property BuyerUserID As String
        Public Property SellerUserID As String
        Public Property CreatedTime As Date
        Public Property PaidTime As Date
        Public Property ShippedTime As Date
        Public Property ShippingAddress As AddressType
        Public Property ShippingDetails As ShippingDetailsType
        Public Property TransactionArray As New TransactionTypeCollection
    End Class
End Namespace

Imports eBay.Service.Call
Imports eBay.Service.Core.Sdk
Imports eBay.Service.Core.Soap

Public Class ebayGetItem

    ''' <summary>
    ''' Replaced on each click; stays Nothing until a call succeeds, and keeps the previous item if
    ''' GetItem throws.
    ''' </summary>
    Dim fetchedItem As ItemType

    ''' <summary>
    ''' GetItem returns its result directly, so the window waits until the service replies.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        'Item no to search
        Dim E_pid As String = TxtProductId.Text.Trim


        'APi configuration and context object  
        Dim sdk = New ebaysdk

        Dim apiContext As ApiContext = sdk.GetContext()

        'make the call
        Dim apiCall As New GetItemCall(apiContext)

        'customize response
        apiCall.DetailLevelList.Add(DetailLevelCodeType.ReturnAll)

        'fetch the details
        fetchedItem = apiCall.GetItem(E_pid)

    End Sub

End Class

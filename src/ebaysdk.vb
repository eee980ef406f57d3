' Fills an eBay SDK API context with credentials, token, server URLs, version and timeout taken
' from the application settings.
Imports eBay.Service.Util
Public Class ebaysdk
    Public Context As New eBay.Service.Core.Sdk.ApiContext
    ''' <summary>
    ''' Each call rewrites the same Context field and returns that instance.
    ''' </summary>
    Public Function GetContext() As eBay.Service.Core.Sdk.ApiContext
        Context.ApiCredential.ApiAccount.Developer = My.Settings.Developer
        Context.ApiCredential.ApiAccount.Application = My.Settings.Application
        Context.ApiCredential.ApiAccount.Certificate = My.Settings.Certificate
        Context.ApiCredential.eBayToken = My.Settings.eBayToken
        Context.SoapApiServerUrl = My.Settings.SoapApiServerUrl
        Context.SignInUrl = My.Settings.SignInUrl
        Context.Version = My.Settings.Version
        Context.Timeout = My.Settings.Timeout
        Return Context
    End Function
End Class

' Stand-in for eBay.Service.Core.Sdk (eBay .NET SDK): the call context with its credentials, and the transport that
' posts each call to ApiContext.SoapApiServerUrl. The request is the stand-in's own JSON: the call's name, the token
' and the call's arguments; the answer is JSON too: {Ack, Errors[], and the call's result}.
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace eBay.Service.Core.Sdk

    ''' <summary>The developer keys of the application that makes the calls.</summary>
    Public Class ApiAccount
        Public Property Developer As String
        Public Property Application As String
        Public Property Certificate As String
    End Class

    ''' <summary>The application's keys and the seller's token that every call carries.</summary>
    Public Class ApiCredential
        Public Property ApiAccount As New ApiAccount
        Public Property eBayToken As String
    End Class

    ''' <summary>Where and how the calls go: the server's URL, the schema version and the timeout in milliseconds.</summary>
    Public Class ApiContext
        Public Property ApiCredential As New ApiCredential
        Public Property SoapApiServerUrl As String
        Public Property SignInUrl As String
        Public Property Version As String
        Public Property Timeout As Integer = 100000
    End Class

    ''' <summary>Thrown when the server answers a call with Ack Failure; Message is the first error's long message.</summary>
    Public Class ApiException
        Inherits Exception
        Public ReadOnly Property Errors As JArray
        Public Sub New(message As String, errors As JArray)
            MyBase.New(message)
            Me.Errors = errors
        End Sub
    End Class

    ''' <summary>What every call has: its context, the detail level asked for, and the post to the server.</summary>
    Public MustInherit Class ApiCall
        Public Property ApiContext As ApiContext
        Public Property DetailLevelList As New eBay.Service.Core.Soap.DetailLevelCodeTypeCollection

        Protected Sub New(context As ApiContext)
            ApiContext = context
        End Sub

        Private Shared ReadOnly Settings As New JsonSerializerSettings With {.DateTimeZoneHandling = DateTimeZoneHandling.Local}

        ''' <summary>Reads a part of the answer as the SDK's type (times come back in local time).</summary>
        Protected Shared Function Read(Of T)(token As JToken) As T
            If token Is Nothing OrElse token.Type = JTokenType.Null Then Return Nothing
            Return token.ToObject(Of T)(JsonSerializer.Create(Settings))
        End Function

        ''' <summary>A time as the wire carries it: UTC, ISO 8601.</summary>
        Protected Shared Function WireTime(d As Date) As String
            Return d.ToUniversalTime().ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'", Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Posts the call with its arguments and returns the answer; an answer with Ack Failure throws ApiException.</summary>
        Protected Function Execute(callName As String, args As JObject) As JObject
            If ApiContext Is Nothing OrElse String.IsNullOrEmpty(ApiContext.SoapApiServerUrl) Then
                Throw New InvalidOperationException("ApiContext.SoapApiServerUrl is not set.")
            End If
            Dim body As New JObject From {
                {"CallName", callName},
                {"Version", If(ApiContext.Version, "")},
                {"RequesterCredentials", New JObject From {{"eBayAuthToken", If(ApiContext.ApiCredential.eBayToken, "")}}},
                {"DetailLevel", New JArray(DetailLevelList.Select(Function(d) d.ToString()).Distinct().ToArray())}
            }
            For Each p In args.Properties()
                body(p.Name) = p.Value
            Next
            Dim url = ApiContext.SoapApiServerUrl & If(ApiContext.SoapApiServerUrl.Contains("?"), "&", "?") & "callname=" & callName
            Dim request = CType(WebRequest.Create(url), HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "application/json; charset=utf-8"
            If ApiContext.Timeout > 0 Then request.Timeout = ApiContext.Timeout
            Dim account = ApiContext.ApiCredential.ApiAccount
            request.Headers("X-EBAY-API-CALL-NAME") = callName
            request.Headers("X-EBAY-API-COMPATIBILITY-LEVEL") = If(ApiContext.Version, "")
            request.Headers("X-EBAY-API-DEV-NAME") = If(account.Developer, "")
            request.Headers("X-EBAY-API-APP-NAME") = If(account.Application, "")
            request.Headers("X-EBAY-API-CERT-NAME") = If(account.Certificate, "")
            Dim bytes = Encoding.UTF8.GetBytes(body.ToString(Formatting.None))
            request.ContentLength = bytes.Length
            Using s = request.GetRequestStream()
                s.Write(bytes, 0, bytes.Length)
            End Using
            Dim text As String
            Using response = request.GetResponse(), reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                text = reader.ReadToEnd()
            End Using
            Dim answer As JObject
            Using reader As New JsonTextReader(New StringReader(text)) With {.DateParseHandling = DateParseHandling.None}
                answer = JObject.Load(reader)
            End Using
            If CStr(answer("Ack")) = "Failure" Then
                Dim errors = TryCast(answer("Errors"), JArray)
                Dim message = If(errors IsNot Nothing AndAlso errors.Count > 0, CStr(errors(0)("LongMessage")), "The call failed.")
                Throw New ApiException(message, errors)
            End If
            Return answer
        End Function
    End Class
End Namespace

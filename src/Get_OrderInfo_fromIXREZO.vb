' Fetches order and product information from a shop server by posting form-encoded parameters over
' HTTP. get_info_by_Sn sends a key, a server method name and an order number to the order API,
' parses the JSON reply and fills the public customer and order fields, which callers read after a
' True return. get_good_info posts to the same endpoint, while GetGoodInfo signs its request with
' an MD5 digest and posts to the goods API; both return the raw reply text. sendPost does the
' network work for all three and hands back the exception message instead of throwing when the
' request fails.
Option Compare Text
Imports System
Imports System.Collections.Generic
Imports System.Threading
Imports System.Security.Cryptography
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Http
Imports PoyntPOSBridge
Public Class Get_OrderInfo_fromIXREZO

    ''' <summary>
    ''' Both URLs are built once per instance by plain concatenation, so the ShopServerUrl setting
    ''' must already end with the separator expected before the script name.
    ''' </summary>
    ReadOnly orderApiUrl As String = My.Settings.ShopServerUrl & "ixrezo_api.php"
    ReadOnly api_url As String = (My.Settings.ShopServerUrl & "api/goods.php")
    Const Ixrezo_Key As String = "YOUR_API_KEY"
    Public customer_consignee As String
    Public customer_phone As String
    Public customer_Province As String
    Public customer_City As String
    Public customer_Area As String
    Public customer_address As String
    Public customer_id As String
    Public this_order_sn As String
    Public order_status As String
    ''' <summary>
    ''' Secret prefix hashed together with action and auth in GetGoodInfo, whose parameters of the
    ''' same names shadow the two fields below.
    ''' </summary>
    Dim hashCode As String = "YOUR_HASH_SECRET"
    Dim action As String
    Dim auth As String = "123"
    Public order_goods_detail As Newtonsoft.Json.Linq.JArray

    ''' <summary>
    ''' Returns False only when the reply is exactly the text false; otherwise it overwrites every
    ''' public order field, replacing the results of any earlier call, and returns True.
    ''' </summary>
    Function get_info_by_Sn(ByVal post_m As String, ByVal order_sn As String)
        Dim parameters As New Dictionary(Of String, String)()
        'key
        parameters.Add("key", Ixrezo_Key)
        'm
        parameters.Add("m", post_m)
        'sn
        parameters.Add("sn", order_sn)
        Dim resultStr As String = sendPost(orderApiUrl, parameters)
        ' A non-JSON reply, such as an error message from sendPost, makes the parse below throw
        ' rather than return False.
        If resultStr = "false" Then
            Return False
        End If
        Dim jobject = New Object
        jobject = DirectCast(JsonConvert.DeserializeObject(resultStr), Newtonsoft.Json.Linq.JObject)
        ' jobject is late-bound, so each token is converted to String at assignment; a missing key
        ' leaves the field Nothing.
        Me.customer_consignee = jobject.Item("consignee")
        Me.customer_phone = jobject.Item("mobile")
        Me.customer_Province = jobject.Item("province_name")
        Me.customer_City = jobject.Item("city_name")
        ' district_name is the only read wrapped in Try, so a failure here gives an empty area
        ' instead of aborting the whole load.
        Try
            Me.customer_Area = (jobject.item("district_name"))
        Catch ex As Exception
            Me.customer_Area = ""
        End Try

        Me.customer_address = jobject.Item("address")
        Me.customer_id = jobject.item("buyer")
        Me.this_order_sn = jobject.item("order_sn")
        Me.order_status = jobject.item("order_status")
        Me.order_goods_detail = jobject.item("goods_list")
        Return True
    End Function

    ''' <summary>
    ''' Uses the order endpoint with method get_good_info, sending the given code as oid, and
    ''' returns the reply unparsed.
    ''' </summary>
    Function get_good_info(ByVal upc As String)
        Dim parameters As New Dictionary(Of String, String)()
        'key
        parameters.Add("key", Ixrezo_Key)
        'm
        parameters.Add("m", "get_good_info")
        'sn
        parameters.Add("oid", upc)
        Dim resultStr As String = sendPost(orderApiUrl, parameters)
        Return resultStr
    End Function

    Function GetGoodInfo(ByVal action As String, ByVal auth As String, ByVal goods_id As String)
        ' verify is the 32-character hex MD5 of hashCode, action and auth joined with no
        ' separator, sent alongside the same action and auth it was computed from.
        Dim resultHash2 As String = MD5(hashCode & action & auth, 32)
        Dim parameters As New Dictionary(Of String, String)()
        parameters.Add("verify", resultHash2)
        parameters.Add("auth", auth)
        parameters.Add("action", action)
        parameters.Add("upc", goods_id)

        Dim resultStr As String = sendPost(api_url, parameters)
        Return resultStr
    End Function

    ''' <summary>
    ''' Code picks the output length: 32 gives the full hex digest, 16 its first 16 characters, and
    ''' any other value returns an empty string. Encoding.Default makes non-ASCII input hash
    ''' according to the system code page.
    ''' </summary>
    Public Function MD5(ByVal StrSource As String, ByVal Code As Integer) As String
        Dim strDest = ""
        Dim md As New MD5CryptoServiceProvider
        Dim s As Byte() = md.ComputeHash(Encoding.Default.GetBytes(StrSource))
        Dim sb1 As New StringBuilder
        Dim i As Integer
        ' Each byte becomes two lowercase hex digits, so the 16-byte digest yields 32 characters.
        For i = 0 To s.Length - 1
            sb1.Append(s(i).ToString("x2"))
        Next
        Select Case Code
            Case 16
                strDest = sb1.ToString.Substring(0, 16)
            Case 32
                strDest = sb1.ToString.Substring(0, 32)
        End Select
        Return strDest
    End Function

    ''' <summary>
    ''' Returns the response body, or on any exception its message, so callers see failures only as
    ''' returned text.
    ''' </summary>
    Public Function sendPost(ByVal url As String, ByVal param As Dictionary(Of String, String)) As String
        Dim result As String = ""
        Dim sb As New StringBuilder
        If (Not param Is Nothing AndAlso param.Count > 0) Then
            ' Pairs are written in the dictionary's order with trimmed values and no URL encoding,
            ' e.g. key=k and m=x become key=k&m=x.
            For Each item As Object In param
                If sb.Length > 0 Then
                    sb.Append("&")
                End If
                sb.Append(item.Key)
                sb.Append("=")
                sb.Append(item.Value.ToString.Trim)
            Next
        End If
        ' ContentLength is taken from this byte array rather than the string, so multi-byte UTF-8
        ' characters are counted correctly.
        Dim bys As Byte() = Encoding.GetEncoding("UTF-8").GetBytes(sb.ToString)
        Try
            Dim hwr As HttpWebRequest = HttpWebRequest.Create(url)
            hwr.ContentType = "application/x-www-form-urlencoded"
            hwr.Accept = "*/*"
            ' The 60000 ms limit applies to obtaining the request stream and the response;
            ' exceeding it lands in the Catch.
            hwr.Timeout = 60 * 1000
            '设置User-Agent
            hwr.UserAgent = "CALLALIA"
            '提交方式
            hwr.Method = "POST"
            '提交内容的长度
            hwr.ContentLength = bys.Length
            '写入提交的数据
            Dim reqs As Stream = hwr.GetRequestStream
            reqs.Write(bys, 0, bys.Length)
            reqs.Flush()
            reqs.Close()
            '获取返回值
            Dim resp As WebResponse = hwr.GetResponse
            Dim resq As Stream = resp.GetResponseStream
            Dim sr As StreamReader = New StreamReader(resq, Encoding.GetEncoding("UTF-8"))
            result = sr.ReadToEnd
            sr.Close()
            resq.Close()
            resp.Close()
            hwr.Abort()
        Catch ex As Exception
            result = ex.Message
        End Try
        Return result
    End Function
End Class

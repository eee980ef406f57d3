' Sends one file plus text fields as a multipart/form-data POST and returns the response body as a
' string. HttpUploadFile writes each field, then the file part, then the closing delimiter into
' the request stream, and requests the response only after that stream is closed. Errors while
' getting or reading the response give an empty string, while errors while building the body are
' not caught.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Net
Imports System.Text

Public Class WebRequestImgUpload

    Public Function HttpUploadFile(url As String, file As String, paramName As String, contentType As String, collection As NameValueCollection) As String
        Dim result As String = String.Empty
        ' The boundary comes from the current tick count in hex, so it differs between calls, and
        ' it must not occur inside any field or file bytes.
        Dim formDataBoundary As String = "---------------------------" + DateTime.Now.Ticks.ToString("x")
        Dim boundary As Byte() = Encoding.ASCII.GetBytes(vbCr & vbLf & "--" + formDataBoundary + vbCr & vbLf)
        Dim request As HttpWebRequest = DirectCast(HttpWebRequest.Create(url), HttpWebRequest)
        request.ContentType = "multipart/form-data; boundary=" + formDataBoundary
        request.Method = "POST"
        request.KeepAlive = True
        request.Credentials = System.Net.CredentialCache.DefaultCredentials
        Dim requestStream As Stream = request.GetRequestStream()


        Dim formDataTemplate As String = "Content-Disposition: form-data; name=""{0}""" & vbCr & vbLf & vbCr & vbLf & "{1}"
        ' Each key becomes a UTF-8 text part in the collection's order. An empty collection writes
        ' no text parts, but the boundary below is still written.
        For Each key As String In collection.Keys
            requestStream.Write(boundary, 0, boundary.Length)
            Dim formItem As String = String.Format(formDataTemplate, key, collection(key))
            Dim formItemBytes As Byte() = Encoding.UTF8.GetBytes(formItem)
            requestStream.Write(formItemBytes, 0, formItemBytes.Length)
        Next key
        ' This boundary after the last field opens the file part, so the file header needs no
        ' separator of its own.
        requestStream.Write(boundary, 0, boundary.Length)


        Dim headerTemplate As String = "Content-Disposition: form-data; name=""{0}""; filename=""{1}""" & vbCr & vbLf & "Content-Type: {2}" & vbCr & vbLf & vbCr & vbLf
        Dim header As String = String.Format(headerTemplate, paramName, file, contentType)
        Dim headerBytes As Byte() = Encoding.UTF8.GetBytes(header)
        requestStream.Write(headerBytes, 0, headerBytes.Length)
        Dim fileStream As New FileStream(file, FileMode.Open, FileAccess.Read)
        ' New Byte(4096) holds 4097 bytes because VB array bounds are inclusive. Only bytesRead
        ' bytes of each chunk are sent.
        Dim buffer As Byte() = New Byte(4096) {}
        Dim bytesRead As Integer = 0
        bytesRead = fileStream.Read(buffer, 0, buffer.Length)
        While bytesRead <> 0
            requestStream.Write(buffer, 0, bytesRead)
            bytesRead = fileStream.Read(buffer, 0, buffer.Length)
        End While
        fileStream.Close()
        ' The trailing "--" marks the end of the body.
        Dim trailer As Byte() = Encoding.ASCII.GetBytes(vbCr & vbLf & "--" + formDataBoundary + "--" & vbCr & vbLf)
        requestStream.Write(trailer, 0, trailer.Length)
        requestStream.Close()

        Dim response As WebResponse = Nothing

        Try
            response = request.GetResponse()
            Dim responseStream As Stream = response.GetResponseStream()
            Dim readStream As New StreamReader(responseStream)
            result = readStream.ReadToEnd()
            response.Close()

        Catch e As Exception
            If response IsNot Nothing Then
                response.Close()
                response = Nothing
            End If
        Finally
            request = Nothing
        End Try

        Return result
    End Function

End Class

' Sends a pingStripe request carrying the reader id to the api.php endpoint under
' My.Settings.ServerUrl, then shows the server's message to the user.
Option Compare Text
Module stripe
    Public Function testStripeConnection(terminalId As String) As Boolean
        Dim hashTable As New Dictionary(Of String, String)
        hashTable.Add("action", "pingStripe")
        hashTable.Add("readerId", terminalId)
        Dim rq As New Request
        Dim requestValues As Dictionary(Of String, String) = rq.RequestData(hashTable)
        Dim rs As New Web
        Dim result As String = rs.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", requestValues)
        Dim resValue As Object = New Object
        resValue = CType(Newtonsoft.Json.JsonConvert.DeserializeObject(result), Newtonsoft.Json.Linq.JObject)
        ' Returns True only when both the top-level status and data.pingStripe.status are true. A
        ' false inner status shows the message as an error, and a false outer status returns False
        ' without showing anything.
        If resValue("status") = True Then
            If resValue("data").item("pingStripe")("status") = True Then
                MsgBox(resValue("data").item("pingStripe")("msg").ToString, vbInformation)
                Return True
            Else
                MsgBox(resValue("data").item("pingStripe")("msg").ToString, vbCritical)
                Return False
            End If
        End If
        Return False
    End Function

End Module

' A form whose batch lookup, each time its drop-down is about to open, asks callaliaRequest for up
' to 100 transportation batches filtered by a status and a received flag.
Imports DevExpress.XtraEditors
Public Class fastIn



    Private Sub batchIdLookUP_QueryPopUp(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles batchIdLookUP.QueryPopUp
        Dim tansStatus As Integer = 0
        Dim callaliaReq As New callaliaRequest()
        Dim parms As New Dictionary(Of String, String)()
        Dim isReceived = "-1"
        ' All parameters travel as strings, so the integer tansStatus 0 is converted to "0" when
        ' added.
        parms.Add("action", "getTransportationBatchInfo")
        parms.Add("tansStatus", tansStatus)
        parms.Add("isReceived", isReceived)
        parms.Add("limit", "100")
        callaliaReq.getTransportationBatchInfo(batchIdLookUP, parms)
    End Sub

    Private Sub fastIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class

' Fetches voided-label records from a remote service and shows them in a grid, and sends a void
' update request when the button is clicked. When the form is shown, getVoidList sends the
' getVoidlabelList action through callaliaRequest, parses the JSON reply and binds its data array,
' as a DataTable, to GridControl1.
Option Compare Text
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class VoidLabelList
    Dim voidListDt As New DataTable

    Private Sub VoidLabelList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub VoidLabelList_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        voidListDt.Columns.Add("checkedId", Type.GetType("System.Boolean"))
        voidListDt.Columns.Add("shipmentTrackingNumber")
        voidListDt.Columns.Add("carrierName")
        voidListDt.Columns.Add("shippedDate")
        voidListDt.Columns.Add("serviceName")
        voidListDt.Columns.Add("parcelTypeName")
        voidListDt.Columns.Add("weight")
        voidListDt.Columns.Add("cost")
        voidListDt.Columns.Add("printDateTime")
        voidListDt.Columns.Add("destinationZone")
        voidListDt.Columns.Add("orderId")
        GridControl1.DataSource = getVoidList("")

    End Sub


    ''' <summary>
    ''' Returns rows only when the reply's status is true; otherwise it falls through and returns
    ''' Nothing, leaving the grid unbound.
    ''' </summary>
    Private Function getVoidList(trackingNumber)
        Dim para As New Dictionary(Of String, String)
        para.Add("action", "getVoidlabelList")


        Dim response As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim mr As New callaliaRequest
        response = mr.sendRequest(para, "getVoidlabelList")
        Dim jsonObj As New Object
        ' jsonObj is typed Object, so item is resolved by late binding; a reply that is not a JSON
        ' object fails this cast.
        jsonObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If jsonObj.item("status") = True Then
            Dim dt As New DataTable
            dt = JsonConvert.DeserializeObject(Of DataTable)(jsonObj.item("data").ToString)
            Return dt
        Else
        End If
    End Function

    ''' <summary>
    ''' Sends only the action name and parses the reply the same way getVoidList does.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim para As New Dictionary(Of String, String)
        para.Add("action", "voidLabelUpdate")


        Dim response As callaliaRequest.Getresponse = New callaliaRequest.Getresponse
        Dim mr As New callaliaRequest
        response = mr.sendRequest(para, "voidLabelUpdate")
        Dim jsonObj As New Object
        jsonObj = CType(JsonConvert.DeserializeObject(response.data), JObject)
        If jsonObj.item("status") = True Then
            Dim dt As New DataTable
            dt = JsonConvert.DeserializeObject(Of DataTable)(jsonObj.item("data").ToString)
        End If
    End Sub
End Class

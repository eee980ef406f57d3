''' <summary>
''' The order's shipments (labels): carrier, tracking number, time, voided and return labels.
''' </summary>
Public Class orderShipment
    Private shipmentsDt As DataTable

    Public Sub setDataSource(ByVal dt As DataTable)
        shipmentsDt = dt
        shipmentGc.DataSource = dt
    End Sub

    Public Function GetShipmentCount() As Integer
        Return If(shipmentsDt Is Nothing, 0, shipmentsDt.Rows.Count)
    End Function
End Class

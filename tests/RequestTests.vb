' Checks the reply of callaliaRequest. res.status and res.errorCode describe the post as a whole,
' while res.data holds the action's own JSON as text, with its own status and data.
Imports Newtonsoft.Json.Linq

''' <summary>callaliaRequest's posts to api.php, against the stand-in server that .ci/run starts.</summary>
Public Class RequestTests

    <Fact>
    Public Sub sendRequest_answers_the_text_of_the_actions_data()
        ' The carrierName filter must narrow the carrier list to exactly one row, whose name is
        ' UPS.
        Dim keywords As New Dictionary(Of String, String) From {{"action", "getCarrierList"}, {"carrierName", "UPS"}}
        Dim res = New callaliaRequest().sendRequest(keywords, "getCarrierList")
        Assert.True(res.status)
        Dim inner = JObject.Parse(res.data)
        Assert.True(CBool(inner("status")))
        Assert.Equal("UPS", inner("data")(0)("carrierName").ToString())
        Assert.Single(inner("data"))
    End Sub

    <Fact>
    Public Sub sendRequest_fails_with_the_servers_error_code_on_a_post_without_action()
        ' An empty action makes the post fail, and errorCode carries the server's code for it,
        ' here the word action.
        Dim res = New callaliaRequest().sendRequest(New Dictionary(Of String, String) From {{"action", ""}}, "x")
        Assert.False(res.status)
        Assert.Equal("action", res.errorCode)
    End Sub
    <Fact>
    Public Sub Getcbm_fills_the_three_lookups_from_one_post()
        Dim category As New DevExpress.XtraEditors.SearchLookUpEdit(), supplier As New DevExpress.XtraEditors.SearchLookUpEdit(), brand As New DevExpress.XtraEditors.SearchLookUpEdit()
        ' Getcbm runs on the UI thread and must show no box. Each lookup must get a DataTable
        ' source and its display column.
        Dim boxes = Dialogs.Run(Sub() Call New callaliaRequest().Getcbm(category, supplier, brand))
        Assert.Empty(boxes)
        Assert.Equal("EnName", category.Properties.DisplayMember)
        Assert.Equal("Apparel", CType(category.Properties.DataSource, DataTable).Rows(0)("EnName"))
        Assert.Equal("BrandName", brand.Properties.DisplayMember)
        Assert.Equal("supplierName", supplier.Properties.DisplayMember)
        Assert.Equal(1, CType(supplier.Properties.DataSource, DataTable).Rows.Count)
    End Sub
End Class

' Drives the program's own job classes against the server and checks each outcome by asking the
' server again. Answer is the shared round trip: it posts an action with callaliaRequest and
' parses the reply's data text as JSON, so a test can read what the server now holds.
Imports Newtonsoft.Json.Linq

''' <summary>Jobs that rest on the program's own classes, against the stand-in server that tests/run.sh starts.</summary>
Public Class JobTests

    Private Shared Function Answer(action As String, fields As Dictionary(Of String, String)) As JObject
        ' This writes the action into the caller's dictionary, so the posted fields carry the same
        ' action that sendRequest is told.
        fields("action") = action
        Return JObject.Parse(New callaliaRequest().sendRequest(fields, action).data)
    End Function

    <Fact>
    Public Sub A_label_is_made_once_for_an_order_awaiting_shipment()
        ' Both jobs get the same package, order and carrier. The first must make the label, and
        ' the second must be refused with an error message.
        Dim first As New labelJob(), second As New labelJob()
        Dim made As Boolean, again As Boolean
        For Each job In {first, second}
            job.setPackgeInfo(New Dictionary(Of String, Double) From {{"length", 10}, {"width", 8}, {"height", 4}, {"weight", 20}, {"signature", 0}})
            job.setOrderId("100002")
            job.setCarrierInfo(New Dictionary(Of String, String) From {{"carrierId", "2"}})
        Next
        made = first.createLabel()
        again = second.createLabel()
        Assert.True(made, first.getErrMsg())
        Dim info = JObject.Parse(first.getLabelInfo())
        ' The label's first tracking number must appear among the shipments the server reports for
        ' the order.
        Dim tracking = info("label")("trackingNumber")(0).ToString()
        Dim order = Answer("orderDetail", New Dictionary(Of String, String) From {{"orderIds", "100002"}})
        Assert.Contains(order("data")("shipments"), Function(s) s("shipmentTrackingNumber").ToString() = tracking)
        Assert.False(again)
        Assert.NotEqual("", second.getErrMsg())
    End Sub

    <Fact>
    Public Sub An_uploaded_image_comes_back_from_its_url()
        Dim img As New Bitmap(30, 20)
        ' uploadImage returns the URL the file is served at, and reading that URL back must give
        ' the same 30 by 20 picture.
        Dim url = ConstStr.uploadImage(img, "test.png", "attachments")
        Dim back = ConstStr.GetImgFromUrl(url)
        Assert.Equal(New Size(30, 20), back.Size)
    End Sub

    <Fact>
    Public Sub getMsgTemplate_reloads_the_templates_the_server_holds()
        Answer("addMsgTemplate", New Dictionary(Of String, String) From {{"categoryId", "1"}, {"topic", "Late"}, {"content", "Sorry for the delay"}, {"shortKey", "/lat"}})
        Assert.True(ConstStr.getMsgTemplate())
        ' MsgTemplates is filtered with DataTable.Select, and Single requires exactly one template
        ' with this short key after the reload.
        Assert.Single(ConstStr.MsgTemplates.Select("shortKey='/lat'"))
    End Sub

    <Fact>
    Public Sub reviseProduct_changes_the_products_field_on_the_server()
        ' reviseProduct runs on the UI thread because it shows a message box, and exactly one box
        ' is expected.
        Dim boxes = Dialogs.Run(Sub() Call New product().reviseProduct(New Dictionary(Of String, String) From {{"weight", "7"}}, "10002_03"))
        Dim p = Answer("getProductBySkuOrUpc", New Dictionary(Of String, String) From {{"sku", "10002_03"}})
        Assert.Equal("7", p("data")("weight").ToString())
        Assert.Single(boxes)
    End Sub

    <Fact>
    Public Sub A_message_to_the_buyer_of_an_order_is_queued_for_the_message_centre()
        ' The expected text shows that @name in the body is replaced by the name of order 100001's
        ' buyer.
        Dim message As New addMemberMessageAAQToPartner With {.Subject = "Address", .Body = "Hello @name", .orderId = "100001", .sku = ""}
        Dim result = message.sendMessageTobuyer()
        Assert.True(CBool(result.item("status")), result.item("msg").ToString())
        Dim list = Answer("getPlateFormMessage", New Dictionary(Of String, String) From {{"oId", "100001"}, {"page", "1"}, {"pagesize", "20"}})
        Assert.Contains("Hello Jane Doe", list.ToString())
    End Sub
End Class

' Gets shipping rate quotes for an order. loadOrder fetches the order, shows the buyer's city
' line, fills any blank size and weight boxes from the order's saved package, and then calls
' getQuote. getQuote posts the order id, the total weight in ounces and the three sizes, and binds
' the returned rates to the grid. The quote button uses the typed order id with whatever is in the
' boxes, while Enter in the order id box reloads the order first. Both paths set orderId before
' getQuote reads it.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Quotes the shipping rates of an order's package: loadOrder fills the order's package size and weight
''' into the empty boxes, and quote asks each carrier's rate for the size and weight in the boxes (lb and oz add up).
''' </summary>
Public Class quote
    Private parentForm As Form
    Private orderId As String = ""
    Private ratesDt As DataTable

    Public Sub New(ByVal parent As Form)
        InitializeComponent()
        parentForm = parent
    End Sub

    Public Function loadOrder(ByVal orderId As String) As Boolean
        ' The id is trimmed once here, so the text box and every later request use the same value.
        Me.orderId = orderId.Trim()
        orderIdTxt.Text = Me.orderId
        Dim callalia As New callaliaRequest
        Dim res As callaliaRequest.Getresponse = callalia.orderProcess(Me.orderId)
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return False
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return False
        End If
        Dim info = jo("data")
        Dim addr = info("buyerAddress")
        If addr IsNot Nothing Then
            addressLb.Text = addr("city").ToString & ", " & addr("stateOrProvince").ToString & " " & addr("postalCode").ToString & " " & addr("countryCode").ToString
        End If
        ' The order's saved package fills only the boxes the opener left empty (the order screen hands in its
        ' own size first); the order keeps its weight in ounces.
        Dim shipping = info("shipping")
        If shipping IsNot Nothing Then
            If lenTxt.Text.Trim = "" Then lenTxt.Text = shipping("length").ToString
            If wTxt.Text.Trim = "" Then wTxt.Text = shipping("width").ToString
            If hTxt.Text.Trim = "" Then hTxt.Text = shipping("height").ToString
            ' Weight goes into ozTxt only when both weight boxes are blank, so a weight the user
            ' typed in either unit is kept.
            If lbTxt.Text.Trim = "" AndAlso ozTxt.Text.Trim = "" Then ozTxt.Text = shipping("weight").ToString
        End If
        Return getQuote()
    End Function

    Private Function num(ByVal t As String) As Double
        Dim v As Double
        ' Blank or unparseable text counts as 0, so empty size boxes are sent as 0 and do not
        ' fail.
        Return If(Double.TryParse(t.Trim(), v), v, 0)
    End Function

    Private Function getQuote() As Boolean
        If orderId = "" Then
            MsgBox("order Id is required!", MsgBoxStyle.Critical)
            orderIdTxt.Focus()
            Return False
        End If
        ' Pounds and ounces are summed as ounces. For example, 2 lb and 5 oz give 2*16+5 = 37, and
        ' 1.5 in lbTxt alone gives 24.
        Dim weightOz As Double = num(lbTxt.Text) * 16 + num(ozTxt.Text)
        ' A zero or negative total stops the request, for example when both weight boxes are
        ' blank.
        If weightOz <= 0 Then
            MsgBox("weight is required!", MsgBoxStyle.Critical)
            ozTxt.Focus()
            Return False
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getShippingQuote")
        data.Add("orderId", orderId)
        ' Double.ToString uses the current culture, so the decimal separator follows the machine's
        ' regional settings.
        data.Add("weight", weightOz.ToString())
        data.Add("length", num(lenTxt.Text).ToString())
        data.Add("width", num(wTxt.Text).ToString())
        data.Add("height", num(hTxt.Text).ToString())
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, "getShippingQuote")
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return False
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        If jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(jo("msg").ToString, MsgBoxStyle.Critical)
            Return False
        End If
        ratesDt = JsonConvert.DeserializeObject(Of DataTable)(jo("data").ToString)
        ratesGc.DataSource = ratesDt
        Return True
    End Function

    Private Sub quoteBtn_Click(sender As Object, e As EventArgs) Handles quoteBtn.Click
        ' The button takes the id as typed without reloading the order, so the user's size and
        ' weight values are quoted unchanged.
        orderId = orderIdTxt.Text.Trim()
        getQuote()
    End Sub

    Private Sub orderIdTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles orderIdTxt.KeyDown
        If e.KeyCode = Keys.Enter Then loadOrder(orderIdTxt.Text)
    End Sub
End Class

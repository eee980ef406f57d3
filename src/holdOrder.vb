' Shows an order's hold state and lets the user put the order on hold or take it off hold.
' loadHoldOrderInfo takes the order id and its current hold values and redraws the panel, loading
' the reason list from the server the first time. The hold and release buttons send their action
' through post, which shows any transport or server failure itself and returns Nothing, so each
' caller just stops. After a successful change the panel is redrawn with loadHoldOrderInfo, so
' orderId and onHold stay in step with what is shown. loadHoldOrderInfo must run before the
' buttons can act, because an empty orderId blocks both of them.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Puts an order on hold with a reason and a note, or takes it off hold. Shown in the hold dock panel of
''' orderViewer, order and scanPrint.
''' </summary>
Public Class holdOrder
    ''' <summary>
    ''' Set only by loadHoldOrderInfo; while it is empty both buttons refuse to act.
    ''' </summary>
    Private orderId As String = ""
    ''' <summary>
    ''' Whether the shown order is on hold; the release request is only sent while this is True.
    ''' </summary>
    Private onHold As Boolean = False
    ''' <summary>
    ''' Hold reasons from the server, loaded once; if that load fails it stays Nothing, so the next
    ''' loadHoldOrderInfo tries again.
    ''' </summary>
    Private reasonDt As DataTable

    ''' <summary>
    ''' Shows the order's hold state: for an order on hold its reason, note, user and time; otherwise a
    ''' blank hold (reason -1).
    ''' </summary>
    Public Sub loadHoldOrderInfo(ByVal orderId As String, ByVal isOnHold As Boolean, ByVal holdReasonId As Integer, ByVal note As String, ByVal by As String, ByVal time As String)
        Me.orderId = orderId
        onHold = isOnHold
        orderIdTxt.Text = orderId
        If reasonDt Is Nothing Then loadReasons()
        reasonLookUp.EditValue = Nothing
        ' A reason is shown only if its id is in the loaded list; -1 or an unknown id leaves the
        ' lookup blank.
        If reasonDt IsNot Nothing AndAlso holdReasonId >= 0 Then
            Dim rows As DataRow() = reasonDt.Select("id=" & holdReasonId)
            If rows.Count > 0 Then reasonLookUp.EditValue = rows(0)("id")
        End If
        noteTxt.Text = note
        holdByLb.Text = If(isOnHold, "Hold By:" & by & "   Time:" & time, "")
        holdBtn.Text = If(isOnHold, "Update Hold", "Hold")
        releaseBtn.Enabled = isOnHold
    End Sub

    ''' <summary>
    ''' Returns the parsed answer only when both the request and the server's status succeed; every
    ''' failure is shown here and gives Nothing.
    ''' </summary>
    Private Function post(ByVal data As Dictionary(Of String, String), ByVal action As String) As JObject
        Dim res As callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        res = req.sendRequest(data, action)
        If res.status = False Then
            MsgBox(res.msg, MsgBoxStyle.Critical)
            Return Nothing
        End If
        Dim jo As JObject = CType(JsonConvert.DeserializeObject(res.data), JObject)
        ' A body that is not a JSON object shows the raw text; a false status shows the server's
        ' msg.
        If jo Is Nothing OrElse jo("status").ToObject(Of Boolean)() = False Then
            MsgBox(If(jo Is Nothing, res.data, jo("msg").ToString), MsgBoxStyle.Critical)
            Return Nothing
        End If
        Return jo
    End Function

    Private Sub loadReasons()
        Dim jo = post(New Dictionary(Of String, String) From {{"action", "getHoldReasons"}}, "getHoldReasons")
        If jo Is Nothing Then Return
        reasonDt = JsonConvert.DeserializeObject(Of DataTable)(jo("data").ToString)
        reasonLookUp.Properties.DataSource = reasonDt
        reasonLookUp.Properties.ValueMember = "id"
        reasonLookUp.Properties.DisplayMember = "reason"
    End Sub

    Private Sub holdBtn_Click(sender As Object, e As EventArgs) Handles holdBtn.Click
        If orderId = "" Then
            MsgBox("order Id is missing!", MsgBoxStyle.Critical)
            Return
        End If
        If reasonLookUp.EditValue Is Nothing OrElse reasonLookUp.EditValue.ToString = "" Then
            MsgBox("Please choose a hold reason!", MsgBoxStyle.Critical)
            reasonLookUp.Focus()
            Return
        End If
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "holdOrder")
        data.Add("orderId", orderId)
        data.Add("holdReasonId", reasonLookUp.EditValue.ToString)
        data.Add("note", noteTxt.Text.Trim)
        Dim jo = post(data, "holdOrder")
        If jo Is Nothing Then Return
        Dim info = jo("data")
        ' The panel is redrawn from the values the server stored, not from the typed ones, so it
        ' also shows who held the order and when.
        loadHoldOrderInfo(orderId, True, CInt(info("holdReasonId").ToString), info("holdNote").ToString, info("holdBy").ToString, info("holdTime").ToString)
        MsgBox(jo("msg").ToString, MsgBoxStyle.Information)
    End Sub

    Private Sub releaseBtn_Click(sender As Object, e As EventArgs) Handles releaseBtn.Click
        If orderId = "" OrElse Not onHold Then Return
        Dim jo = post(New Dictionary(Of String, String) From {{"action", "releaseHoldOrder"}, {"orderId", orderId}}, "releaseHoldOrder")
        If jo Is Nothing Then Return
        ' -1 clears the reason, and False turns release off and sets the button back to "Hold".
        loadHoldOrderInfo(orderId, False, -1, "", "", "")
        MsgBox(jo("msg").ToString, MsgBoxStyle.Information)
    End Sub
End Class

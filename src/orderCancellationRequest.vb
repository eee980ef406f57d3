' Loads the cancellation options for one order from a remote service, lets the user pick a reason
' and add a note, and then sends a seller cancellation request. setOrderId must run first. It
' fills the reason radio group, shows whether the order is eligible, and enables or disables the
' submit button. Each call to the service is checked twice: first the transport status of
' callaliaRequest, then the "status" field inside the returned JSON. Option Compare Text makes
' string comparisons such as reasonId = "" case-insensitive.
Option Compare Text
Imports System.Linq.Expressions
Imports System.Runtime.CompilerServices
Imports Newtonsoft.Json
Public Class orderCancellationRequest
    Private orderId As String

    Private Sub orderCancellationRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    ''' <summary>
    ''' Clears the previous reasons, order number and platform before asking the service. It returns
    ''' True when the options load and False when the JSON status is false. When the transport fails
    ''' it only shows a message box.
    ''' </summary>
    Public Function setOrderId(orderId As String)

        Me.optionList.Properties.Items.Clear()
        Me.orderSnTxt.Text = ""
        Me.platformTxt.Text = ""
        ' An empty id leaves the order field editable, and the request is still sent with an empty
        ' orderId.
        If orderId <> "" Then
            Me.orderIdTxt.Text = orderId
            Me.orderIdTxt.Properties.ReadOnly = True
        End If

        Dim input As New Dictionary(Of String, String)()
        input.Add("action", "getCancellationOptions")


        input.Add("orderId", orderId)


        Dim result As callaliaRequest.Getresponse
        result = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        result = req.sendRequest(input, "getCancellationOptions")

        If result.status = False Then
            MsgBox(result.msg)

        Else
            Dim re As New Object
            ' re is typed as Object, so the calls to item and the Boolean comparisons below are
            ' late-bound against the JObject.
            re = CType(JsonConvert.DeserializeObject(result.data), Newtonsoft.Json.Linq.JObject)

            If re.item("status") = False Then

                MsgBox(re.Item("msg").ToString(), MsgBoxStyle.Critical)
                Return False

            End If



            If re.item("status") = True Then

                ' data.reason holds a JSON array as text. Each row becomes a radio item whose
                ' value is the row's id and whose caption is its note.
                Dim response As String = re.item("data").Item("reason").ToString()

                Dim res As DataTable = JsonConvert.DeserializeObject(Of DataTable)(response)
                For Each dtR As DataRow In res.Rows
                    Me.optionList.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(dtR("id"), dtR("note").ToString()))

                Next


                Me.eligilbleTxt.Text = re.item("data").Item("eligibilityReason").ToString()
                ' Eligibility alone decides whether submit is enabled, shown in green when true
                ' and red when false.
                If re.item("data").Item("eligibility") = True Then
                    Me.eligilbleTxt.BackColor = Color.DarkOliveGreen
                    Me.submitBtn.Enabled = True
                Else
                    Me.eligilbleTxt.BackColor = Color.Tomato
                    Me.submitBtn.Enabled = False
                End If


            Else
                MsgBox(re.Item("msg").ToString(), MsgBoxStyle.Critical)
                Return False
            End If
            Me.orderSnTxt.Text = re.item("data").Item("orderSn").ToString()
            Me.platformTxt.Text = re.item("data").Item("platform").ToString()
            Return True
        End If


    End Function
    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        ' Choosing No aborts before anything is disabled or sent.
        If MsgBox("Please confirm you can to cancel and refund(if applicable) this order! Once cancelled, it cannot be restored", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return
        ' Submit is disabled to block repeat clicks. Every early return below enables it again.
        Me.submitBtn.Enabled = False


        ' The reason is read from the radio group's Text, and an empty value means no reason was
        ' chosen.
        Dim reasonId As String = Me.optionList.Text


        Dim remark As String = Me.sellerNoteTxt.Text.Trim()

        If reasonId = "" Then
            Me.submitBtn.Enabled = True
            MsgBox("Please select a cancellation reason!", MsgBoxStyle.Critical)
            Me.optionList.Focus()
            Return
        End If

        If remark = "" Then
            Me.submitBtn.Enabled = True
            MsgBox("Please type in cancellation note!", MsgBoxStyle.Critical)
            Me.sellerNoteTxt.Focus()
            Return
        End If


        Dim input As New Dictionary(Of String, String)()
        input.Add("action", "sellerCancelOrder")

        input.Add("orderId", Me.orderIdTxt.Text.Trim())
        input.Add("reasonId", reasonId)
        input.Add("sellerNote", remark)
        If Me.forceCk.Checked Then
            ' The dictionary holds strings, so 1 and 0 are stored as "1" and "0".
            input.Add("forceCancel", 1)
        Else
            input.Add("forceCancel", 0)
        End If
        Dim result As callaliaRequest.Getresponse
        result = New callaliaRequest.Getresponse
        Dim req As New callaliaRequest
        result = req.sendRequest(input, "sellerCancelOrder")

        If result.status = False Then
            Me.submitBtn.Enabled = True
            MsgBox(result.msg, MsgBoxStyle.Critical)


        Else
            Dim re As New Object
            re = CType(JsonConvert.DeserializeObject(result.data), Newtonsoft.Json.Linq.JObject)

            If re.item("status") = False Then


                MsgBox(re.Item("msg").ToString(), MsgBoxStyle.Critical)


            Else
                ' On success this hides the dock panel that is the grandparent of this control, so
                ' the control must sit two levels inside such a panel.
                Dim parentPanel As DevExpress.XtraBars.Docking.DockPanel = CType(Me.Parent.Parent, DevExpress.XtraBars.Docking.DockPanel)
                parentPanel.Hide()
                MsgBox(re.Item("msg").ToString(), MsgBoxStyle.Information)


            End If
            ' Submit is enabled again whether the service accepted or rejected the cancellation.
            Me.submitBtn.Enabled = True

        End If

    End Sub

    Private Sub optionList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optionList.SelectedIndexChanged

    End Sub

    Private Sub forceCk_CheckedChanged(sender As Object, e As EventArgs) Handles forceCk.CheckedChanged
        ' The reminder is shown only when forcing is switched on, not when it is switched off.
        If Me.forceCk.Checked Then


            MsgBox("Please make sure you have void the shipping label(Only do this if this shipmen have not sent out or carrier did not scan it.)", MsgBoxStyle.Information)
        End If
    End Sub
End Class

' Deletes the current purchase order through a phone verification code and opens SKU details from
' the grid. confirmBtn sends the typed code with poid as a deletePo request. A reply carrying
' phones and verifyRefNum fills phoneNumberList and shows verifyCodePanel; otherwise the panel is
' hidden and the server message is shown. requestCodeBtn sends the verifyRefNum from that reply
' with the chosen phone, so it relies on an earlier deletePo reply. Text compare mode makes string
' checks such as the status test case-insensitive.
Option Compare Text

Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Model
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub loadImgsub()
    ''' <summary>
    ''' Returns Nothing in every path; results reach the user only through the verification controls
    ''' and message boxes.
    ''' </summary>
    Private Function removePo(verifyCode As String) As Object
        Dim formValue As Dictionary(Of String, String) = New Dictionary(Of String, String)
        formValue.Add("action", "deletePo")
        formValue.Add("vCode", verifyCode)
        formValue.Add("poId", poid)
        Dim sendRequest As callaliaRequest.Getresponse = Nothing
        sendRequest = (New callaliaRequest).sendRequest(formValue, "deletePo")
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(sendRequest.data), JObject)
        If json.item("status") = "True" Then
            ' Non-empty data holds the phone list and the reference number later sent with
            ' requestVcode; empty data ends with the message only.
            If json.item("data").ToString <> "" Then
                vCodeTxt.Text = ""
                phoneNumberList.Items.Clear()
                Dim dt As DataTable = JsonConvert.DeserializeObject(Of DataTable)(json.Item("data").item("phones").ToString)
                verifyRefNum = json.Item("data").item("verifyRefNum").ToString
                For Each row As DataRow In dt.Rows
                    ' Only the first column of each phone row is listed.
                    phoneNumberList.Items.Add(row(0))
                Next
                vCodeTxt.Text = ""
                verifyCodePanel.Show()
            Else
                vCodeTxt.Text = ""
                phoneNumberList.Items.Clear()
                verifyCodePanel.Hide()
                MsgBox(json.item("msg"), vbInformation)
            End If

        Else
            MsgBox(json.item("msg"), vbCritical)
        End If
        Return Nothing
    End Function
    Private Sub requestCodeBtn_Click(sender As Object, e As EventArgs) Handles requestCodeBtn.Click
        Dim num As String = phoneNumberList.Text.Trim
        Dim formValue As Dictionary(Of String, String) = New Dictionary(Of String, String)
        formValue.Add("action", "requestVcode")
        formValue.Add("refNum", verifyRefNum)
        formValue.Add("phoneNum", num)
        Dim sendRequest As callaliaRequest.Getresponse = Nothing
        sendRequest = (New callaliaRequest).sendRequest(formValue, "requestVcode")
        Dim json As New Object
        json = CType(JsonConvert.DeserializeObject(sendRequest.data), JObject)
        If json.item("status") = "True" Then
            MsgBox("Sent code successfully! Please type in below .", vbInformation)
            vCodeTxt.Focus()

        Else
            MsgBox(json.item("msg").ToString, vbCritical)
        End If
    End Sub

    Private Sub confirmBtn_Click(sender As Object, e As EventArgs) Handles confirmBtn.Click
        Dim verifyCode As String = vCodeTxt.Text.Trim
        If verifyCode = "" Then
            MsgBox("Please type in vCode", vbInformation)
        Else
            removePo(verifyCode)
        End If
    End Sub

    Private Sub SkuInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SkuInfoToolStripMenuItem.Click
        Dim Sku As String = GridView2.GetFocusedRowCellValue("relatedSku")
        ' A Nothing cell compares equal to an empty string in VB, so rows without relatedSku open
        ' nothing.
        If Sku <> "" Then
            skuInfoPanel.Show()
            SkuInfo1.skuTxt.Text = Sku
            SkuInfo1.getSkuInfo(Sku)
            SkuInfo1.Height = skuInfoPanel.Height
        End If
    End Sub
End Class

' A form for creating user accounts and registering machines against a remote service through
' callaliaRequest. On first display it fills the supplier lookup, and choosing user type 1 reveals
' that lookup so a supplier can be attached to the new user. Each submit button validates its
' inputs, builds a string dictionary whose action key matches the name passed to sendRequest, and
' parses the reply as JSON with status and msg fields. Two other buttons reveal the panels that
' hold these two forms.
Option Compare Text
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Public Class userManage
    Private Sub RandomButton_Click(sender As Object, e As EventArgs) Handles RandomButton.Click
        ' Clears the mask so the generated password is readable before it is submitted.
        Me.pswdTxt.Properties.PasswordChar = Nothing
        Me.pswdTxt.Text = GenerateRandomString(6)
    End Sub

    ''' <summary>
    ''' Produces iLength characters, since the loop runs from 0 to iLength - 1; a length of 0 yields
    ''' an empty string.
    ''' </summary>
    Function GenerateRandomString(ByRef iLength As Integer) As String
        Dim rdm As RandomNumberGenerator = RandomNumberGenerator.Create()
        Dim buffer(3) As Byte
        Dim allowChars() As Char
        Dim sResult As String = ""
        Dim i As Integer
        Dim maxLength As Integer = iLength - 1

        'Create string with allowed characters
        allowChars = "abcdefghjkmnpqrstuvwxyzABCDEFGHJKLMNPQRSTUVWXYZ23456789".ToCharArray
        For i = 0 To maxLength
            rdm.GetBytes(buffer)
            ' Each pass fills the four-byte buffer from the cryptographic generator, reads it as
            ' an unsigned 32-bit value and takes it modulo 55 to pick a character; for example,
            ' 112 mod 55 = 2 selects 'c'.
            sResult += allowChars(CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(allowChars.Length)))
        Next
        Return sResult
    End Function

    Private Sub UserNameText_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles usnTxt.EditValueChanging
        ' Cancels any edit that would leave more than 10 characters, so the field keeps its
        ' previous value.
        If e.NewValue <> "" Then
            If e.NewValue.ToString.Length > 10 Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub userManage_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim api As New callaliaRequest
        api.getSupplierList(SupplierLookUpList)
    End Sub

    Private Sub newUserBtn_Click(sender As Object, e As EventArgs) Handles newUserBtn.Click
        Dim username As String = usnTxt.Text.Trim()

        ' Checks run in order (username, user type, time zone, supplier), and nothing is sent
        ' until all of them pass.
        If username = "" Then
            MsgBox("用户名不可为空！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim pswd As String = pswdTxt.Text.Trim()
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "newUser")
        data.Add("uId", username)
        data.Add("name", userNameTxt.Text)
        data.Add("pswd", pswdTxt.Text)

        If userTypeCb.SelectedIndex = -1 Then
            MsgBox("用户类型不可为空！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim timeZone As String
        ' Only index 0 (BJ) and index 1 (LA) are accepted; no selection falls to the error.
        Select Case timeZoneCb.SelectedIndex
            Case 0
                timeZone = "BJ"
            Case 1
                timeZone = "LA"
            Case Else
                MsgBox("用户时区不可为空", MsgBoxStyle.Critical)
                Exit Sub
        End Select
        data.Add("timezone", timeZone)
        ' The selected index is sent as the user type, converted to a string by the dictionary.
        data.Add("uType", userTypeCb.SelectedIndex)


        ' A supplier id is required and sent only for user type 1.
        If userTypeCb.SelectedIndex = 1 Then

            If SupplierLookUpList.EditValue = "" Then
                MsgBox("供货商不可为空！", MsgBoxStyle.Critical)
                Exit Sub
            Else
                data.Add("vId", SupplierLookUpList.EditValue)

            End If
        End If

        Dim rp As callaliaRequest.Getresponse = New callaliaRequest.Getresponse()
        Dim fun As callaliaRequest = New callaliaRequest
        rp = fun.sendRequest(data, "newUser")

        'Load Json Obj
        Dim jsO As Object = New Object()
        ' The reply text must be a JSON object; status decides whether msg is shown as information
        ' or as an error.
        jsO = CType(JsonConvert.DeserializeObject(rp.data), JObject)
        If jsO.item("status") = True Then
            MsgBox(jsO.item("msg"), MsgBoxStyle.Information)
        Else
            MsgBox(jsO.item("msg"), MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles userTypeCb.SelectedIndexChanged

        Select Case userTypeCb.SelectedIndex
            Case 0
                SupplierLookUpList.Visible = False
                LabelControl5.Visible = False
                ' Resets the hidden supplier value when switching to user type 0.
                SupplierLookUpList.EditValue = 0
            Case 1
                SupplierLookUpList.Visible = True
                LabelControl5.Visible = True
        End Select


    End Sub

    Private Sub userManage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        newUserPnl.Show()
    End Sub

    Private Sub sbtBtn_Click(sender As Object, e As EventArgs) Handles sbtBtn.Click
        If userTypeCombox.SelectedIndex = -1 Then
            MsgBox("用户类型缺失！", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim authNote As String = AuthNoteTxt.Text.Trim()
        Dim machineCode As String = machineCodeTxt.Text.Trim()
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "registerComputer")
        data.Add("machineCode", machineCode)
        ' Like the user form, this sends the combo box index as the user type; here the machine
        ' code and note may be empty.
        data.Add("userType", userTypeCombox.SelectedIndex)
        data.Add("authNote", authNote)
        Dim rp As callaliaRequest.Getresponse
        rp = New callaliaRequest.Getresponse
        Dim fun As New callaliaRequest
        rp = fun.sendRequest(data, "registerComputer")

        'Load Json Obj
        Dim jsO As Object = New Object()
        jsO = CType(JsonConvert.DeserializeObject(rp.data), JObject)
        If jsO.item("status") = True Then
            MsgBox(jsO.item("msg"), MsgBoxStyle.Information)
        Else
            MsgBox(jsO.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub authMachineBtn_Click(sender As Object, e As EventArgs) Handles authMachineBtn.Click
        regCodePnl.Show()
    End Sub
End Class

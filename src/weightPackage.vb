' A form that reads weights from a serial scale and posts each weight, with a scanned barcode, to
' a server. Load fills the port list and hooks DataReceived, and Shown opens the port saved in
' settings. Each line the scale sends is passed to the UI thread, checked for stability and unit,
' and its digits are copied into the weight box. Pressing Enter in the barcode box checks the
' type, barcode and weight, sends a POST, shows the returned order details and speaks the weight
' on another thread. Closing the form unhooks and closes the port.
Option Compare Text
Imports System.Threading
Imports System.IO.Ports
Imports Newtonsoft.Json

Public Class weightPackage
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The handler is removed before Close so no new reads are sent to the form while it shuts
    ''' down. DoEvents lets messages already queued run first.
    ''' </summary>
    Private Sub weightPackage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If sp.IsOpen Then
            RemoveHandler sp.DataReceived, AddressOf receive
            Application.DoEvents()
            sp.Close()
            sp.Dispose()
        End If

    End Sub

    Private Sub weightPackage_Load(sender As Object, e As EventArgs) Handles Me.Load
        AddHandler sp.DataReceived, AddressOf receive
        ComboBox1.Items.Clear()
        Dim res() As String
        res = SerialPort.GetPortNames()
        For Each item In res
            ComboBox1.Items.Add(item)
        Next

        If My.Settings.serialPort <> "" Then ComboBox1.Text = My.Settings.serialPort
    End Sub

    Private Function openrs232() As Boolean

        ' PortName can only be set while the port is closed. The saved setting is used, which the
        ' port combo keeps up to date.
        If sp.IsOpen = False Then
            sp.PortName = My.Settings.serialPort
        End If

        Try
            sp.Open()
            ' The read timeout bounds ReadLine in re, which runs on the UI thread through Invoke
            ' and would otherwise freeze the form while waiting.
            sp.WriteTimeout = 1000 '设置写超时
            sp.ReadTimeout = 1000 '设置读超时
            scaleConnectStatus.Text = My.Settings.serialPort + " is connected！"
            scaleConnectStatus.ForeColor = Color.Green
            Return True
        Catch ex As Exception
            ' On failure the status turns red and a message box appears. The caller ignores the
            ' False result.
            sp.Close()
            scaleConnectStatus.Text = My.Settings.serialPort + "is disconect！"
            scaleConnectStatus.ForeColor = Color.Red
            MsgBox("Check serial port setting 请检查电子称是否正确连接或者端口设置是否正确！", MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Dim sp As New SerialPort
    ''' <summary>
    ''' A late-bound COM voice object, so the call to speak is resolved at run time.
    ''' </summary>
    Public s = CreateObject("sapi.spvoice")
    Dim speak_str As String
    ''' <summary>
    ''' Speaks the shared speak_str. Errors are swallowed so the background thread that calls this
    ''' cannot crash.
    ''' </summary>
    Public Function speak()


        Try

            s.speak(speak_str)

        Catch ex As Exception
        End Try

    End Function


    Public Delegate Sub wt()
    ''' <summary>
    ''' DataReceived fires on a pool thread. Invoke blocks it until re has run on the UI thread,
    ''' where controls may be touched.
    ''' </summary>
    Private Function receive(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)
        Invoke(New wt(AddressOf re))
    End Function
    Private Sub re()
        Dim str As String = sp.ReadLine

        ' The checks run in order. Any "M" marks the reading unstable, and text comparison also
        ' matches "m". Otherwise a line without "kgG" is a wrong unit. A line such as
        ' "+0001.25kgG" is accepted, and GetNumbers turns it into "0001.25".
        If InStr(str, "M", CompareMethod.Text) > 0 Then
            unitErroLabel.Text = "unstable 不稳定"
            unitErroLabel.ForeColor = Color.DarkBlue
        ElseIf InStr(str, "kgG", CompareMethod.Text) = 0 Then
            unitErroLabel.Text = "wrong unit! 重量单位错误"
            unitErroLabel.ForeColor = Color.Red
        ElseIf InStr(str, "kgG", CompareMethod.Text) > 0 Then
            unitErroLabel.Text = "Ready! 可操作！"
            unitErroLabel.ForeColor = Color.Green
            wtTxtedit.Text = GetNumbers(str)
        Else
            unitErroLabel.Text = "unkown error 未知错误"
            unitErroLabel.ForeColor = Color.Red
        End If

        sp.DiscardOutBuffer()

    End Sub


    Private Function GetNumbers(ByVal strp As String) As String

        Dim str As String = String.Empty '"接受数字结果
        If (strp Is Nothing Or strp.Trim() = "") Then
            str = ""
        End If

        '循环得到数字
        For Each c As Char In strp
            ' Keeps digits and dots in their order and drops signs and letters, so a negative
            ' reading comes out without its minus sign.
            If Char.IsNumber(c) Or c = "." Then str += c.ToString()
        Next
        Return str
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only saves the choice for openrs232. The open port is not switched here.
        If ComboBox1.Text <> "" Then My.Settings.serialPort = ComboBox1.Text
    End Sub

    Private Sub barCodeTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles barCodeTxt.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' The reWeigh flag comes from CheckBox1. The box is unchecked at the end only when no
            ' early Exit Sub was taken.
            Dim inStock As String = "0"
            ' Clears the old result first, so a scan that fails validation leaves those fields
            ' blank.
            clear()
            If CheckBox1.Checked Then
                inStock = "1"
            Else
                inStock = "0"
            End If

            Dim barCodeType As String
            ' Maps the index to the request's type field. -1 means no type has been chosen.
            Select Case typeCombo.SelectedIndex
                Case -1
                    unitErroLabel.Text = "条码类型缺失！ Missing Barcode Type！"
                    unitErroLabel.ForeColor = Color.Red
                    typeCombo.Focus()
                    barCodeType = ""
                    Exit Sub
                Case 0
                    barCodeType = "trackNum"
                Case 1
                    barCodeType = "orderId"
                Case Else
                    MsgBox("system error!系统错误", MsgBoxStyle.Critical)
                    Exit Sub
            End Select

            unitErroLabel.Text = ""


            Dim barCode As String = barCodeTxt.Text.Trim()
            If barCode = "" Then
                unitErroLabel.Text = "无效条码！ Missing Barcode！"
                unitErroLabel.ForeColor = Color.Red
                barCodeTxt.SelectAll()
                Exit Sub
            End If


            ' The weight text was filled by re. It must be non-blank, numeric and non-zero, so
            ' "0.00" passes IsNumeric but CDbl gives 0 and it is rejected.
            Dim weight As String = wtTxtedit.Text
            If weight = "" Then
                unitErroLabel.Text = "缺失重量！ Missing weight！"
                unitErroLabel.ForeColor = Color.Red
                barCodeTxt.SelectAll()
                Exit Sub
            End If
            If Not IsNumeric(weight) Then
                unitErroLabel.Text = "无效重量！ Wrong weight！"
                unitErroLabel.ForeColor = Color.Red
                barCodeTxt.SelectAll()
                Exit Sub
            End If

            If CDbl(weight) = 0 Then
                unitErroLabel.Text = "重量不可为0！ Wrong weight！"
                unitErroLabel.ForeColor = Color.Red
                barCodeTxt.SelectAll()
                Exit Sub
            End If

            Dim dic As New Dictionary(Of String, String)

            dic.Add("action", "updatePackageWeight")
            dic.Add("type", barCodeType)
            dic.Add("barCode", barCode)
            dic.Add("weight", weight)
            dic.Add("reWeigh", inStock)
            Dim r As New Request()

            Dim param = r.RequestData(dic)

            Dim wb As New Web
            Dim resp As String

            ' ServerUrl is joined directly to the path, so it must end with a slash.
            resp = wb.sendPost(My.Settings.ServerUrl & "CallaLia/api.php", param)

            Dim s = New Object
            s = CType(JsonConvert.DeserializeObject(resp), Newtonsoft.Json.Linq.JObject)

            ' The reply nests the result under data.updatePackageWeight.item. A false top-level
            ' status shows nothing.
            If s("status") = True Then

                If s("data")("updatePackageWeight")("item")("status") = True Then
                    unitErroLabel.Text = "SUCCESS!成功！"
                    unitErroLabel.ForeColor = Color.Green

                    Dim oid As String = s("data")("updatePackageWeight")("item")("data")("id")
                    Dim batchid As String = s("data")("updatePackageWeight")("item")("data")("batchId")
                    Dim uname As String = s("data")("updatePackageWeight")("item")("data")("name")
                    Dim uaddress As String = s("data")("updatePackageWeight")("item")("data")("address")
                    Dim barType As String = s("data")("updatePackageWeight")("item")("data")("type")
                    typeTxt.Text = barType
                    ' Under Option Compare Text these tests ignore case, so "cc" also shows dark
                    ' green.
                    If barType = "CC" Then
                        typeTxt.ForeColor = Color.DarkGreen
                    ElseIf barType = "BC" Then
                        typeTxt.ForeColor = Color.Purple
                    Else
                        typeTxt.ForeColor = Color.Red
                    End If

                    batchidTxt.Text = batchid
                    orderIdTxt.Text = oid

                    addressInfoTxt.Text = uname & "  " & uaddress

                    barCodeTxt.SelectAll()

                    ' Speech runs on a new thread so the form stays responsive. The weight is
                    ' handed over through the shared speak_str field.
                    speak_str = weight
                    Dim newthread As New Thread(Sub() speak())
                    newthread.Start()

                Else
                    MsgBox(s("data")("updatePackageWeight")("item")("msg").ToString(), MsgBoxStyle.Critical)
                    barCodeTxt.SelectAll()
                End If

            End If
            CheckBox1.Checked = False
        End If
    End Sub

    Private Sub clear()
        batchidTxt.Text = ""
        orderIdTxt.Text = ""
        addressInfoTxt.Text = ""
    End Sub

    Private Sub weightPackage_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Failure was already reported inside openrs232. The form stays usable without a scale.
        If openrs232() = False Then
        End If
        ' Setting the index fires typeCombo_SelectedIndexChanged, which writes the same value back
        ' to settings.
        typeCombo.SelectedIndex = My.Settings.weighType
        barCodeTxt.Focus()

    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Selects the barcode text again so the next scan replaces it.
        barCodeTxt.SelectAll()
    End Sub

    Private Sub typeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles typeCombo.SelectedIndexChanged
        My.Settings.weighType = typeCombo.SelectedIndex
    End Sub
End Class

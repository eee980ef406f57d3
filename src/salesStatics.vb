' Shows order or fulfilment counts for a chosen period as a line chart. Each button calls
' getReport with its action name; getReport maps the range selection to a day count, sends action,
' days and operator through callaliaRequest, and on success refills a shared DataTable that the
' chart's single series is bound to. The table's columns and the chart binding are created in the
' Shown handler, so reports rely on the form having been shown first.
Option Compare Text
Imports System.Collections.Generic
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports DevExpress.XtraCharts
Imports CallaLia.callaliaRequest
Imports CallaLia.callaliaRequest.Getresponse

Public Class salesStatics
    ''' <summary>
    ''' Chart data source; cleared and refilled by every report.
    ''' </summary>
    Dim table As New DataTable("Table1")
    Dim Serie1 As New DevExpress.XtraCharts.Series("dataSeries", ViewType.Line)
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles salesQtyBtn.Click
        getReport("ordersStatics")
    End Sub
    ''' <summary>
    ''' The range list maps by index, e.g. index 2 gives 30 days; no selection (index -1) falls
    ''' through to 0.
    ''' </summary>
    Private Function getReport(ByVal actionName As String)
        Dim days As Integer
        Dim operatorValue As String = operatorTxt.Text.Trim
        Select Case dataRangeCb.SelectedIndex
            Case 0
                days = 7
            Case 1
                days = 14
            Case 2
                days = 30
            Case 3
                days = 60
            Case 4
                days = 90
            Case 5
                days = 180
            Case 6
                days = 360
            Case Else
                days = 0
        End Select
        ' update graph
        table.Rows.Clear()

        Dim dic2 As New Dictionary(Of String, String)
        dic2.Add("action", actionName)
        ' days is converted implicitly to its string form for the request.
        dic2.Add("days", days)
        dic2.Add("operator", operatorValue)

        Dim rstatic As Getresponse
        rstatic = New Getresponse
        Dim op As New callaliaRequest
        rstatic = op.sendRequest(dic2, actionName)
        ' On failure the table stays cleared, so the chart shows nothing behind the message box.
        If Not rstatic.status Then
            MsgBox(rstatic.msg, MsgBoxStyle.Critical)
        Else
            Dim jo = New Object
            jo = DirectCast(JsonConvert.DeserializeObject(rstatic.data), Newtonsoft.Json.Linq.JObject)
            ' The chart is refilled only when the reply's own status is true; otherwise the table
            ' stays empty without a message.
            If jo.item("status") = True Then 'ok
                Dim toqty As Integer = jo.Item("data").item("total")
                Dim datarange As Integer = jo.Item("data").item("range")
                ' Average is rounded to two decimals through the format string, e.g. total 45 over
                ' range 30 gives 1.5.
                Dim avg As Double = (toqty / datarange).ToString("0.00")
                LabelControl3.Text = datarange & " days, Total Qty:" & toqty & ",Avage:" & avg & " per day"
                Dim datadt As New DataTable()
                datadt = JsonConvert.DeserializeObject(Of DataTable)(jo.Item("data").item("data").ToString())

                ' Server rows keep their order, which becomes the chart's argument order because
                ' the argument scale is qualitative.
                For Each dw As DataRow In datadt.Rows
                    Dim dr As DataRow
                    dr = table.NewRow()
                    dr("date") = dw("time")
                    dr("qty") = dw("ct")
                    table.Rows.Add(dr)
                Next
                'add chart
                Serie1.ArgumentScaleType = ScaleType.Qualitative
                ' Member names must match the table's date and qty columns.
                Serie1.ArgumentDataMember = "date"
                Serie1.LabelsVisibility = DefaultBoolean.[True]
                Serie1.ValueScaleType = ScaleType.Numerical
                Serie1.ValueDataMembers.AddRange(New String() {"qty"})
                CType(ChartControl1.Diagram, XYDiagram).AxisY.Visibility = DefaultBoolean.False
                ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.False
            End If
        End If
    End Function

    Private Sub salesStatics_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Columns must exist before getReport adds rows to the table.
        table.Columns.Add("date", GetType(String))
        table.Columns.Add("qty", GetType(Integer))
        ChartControl1.Series.Add(Serie1)
        ChartControl1.DataSource = table
    End Sub

    Private Sub fulfillQtyBtn_Click(sender As Object, e As EventArgs) Handles fulfillQtyBtn.Click
        getReport("fulfillmentStatics")
    End Sub
End Class

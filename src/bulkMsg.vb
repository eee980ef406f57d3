' A form for collecting numeric order ids and sending one subject and body as a message covering
' all of them. Ids are added to orderListDt, which is bound to the grid. The send button joins
' those ids and hands them to addMemberMessageAAQToPartner. When the result reports success, it
' marks every row as processing. Option Compare Text makes string comparisons in the file
' case-insensitive.
Option Compare Text
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Public Class bulkMsg

    ''' <summary>
    ''' Columns are created on Load. Both the add and send handlers share this table, and its rows
    ''' appear in orderIdListGc through binding.
    ''' </summary>
    Public orderListDt As New DataTable

    Private Sub bulkMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        orderListDt.Columns.Add("orderId")
        orderListDt.Columns.Add("creationTime")
        orderListDt.Columns.Add("totalQty")
        orderListDt.Columns.Add("lastMsg")
        orderListDt.Columns.Add("status")
        orderIdListGc.DataSource = orderListDt
    End Sub

    Private Sub bulkMsg_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    End Sub

    Public Function loadOrderInfo()

    End Function

    Private Sub bulkSendBtn_Click(sender As Object, e As EventArgs) Handles bulkSendBtn.Click
        Dim subject = subjectTxt.Text.Trim
        Dim body = bulkMsgTxt.Text.Trim
        If subject = "" Then
            MsgBox("Message subject is required!", MsgBoxStyle.Critical)
            subjectTxt.Focus()
            Return
        End If
        If body = "" Then
            MsgBox("Message body is required!", MsgBoxStyle.Critical)
            bulkMsgTxt.Focus()
            Return
        End If
        Dim orderId = ""
        ' Non-numeric rows are skipped. For example, rows 101 and 102 give "101,102,", and the
        ' trailing comma is trimmed off when the list is assigned to addMsg.orderId.
        For Each row In orderListDt.Rows
            If IsNumeric(row("orderId").ToString) Then
                orderId = orderId & row("orderId") & ","
            End If
        Next
        If orderId = "" Then
            MsgBox("order Id is required!", MsgBoxStyle.Critical)
            Return
        End If
        Dim addMsg = New addMemberMessageAAQToPartner
        addMsg.Subject = subjectTxt.Text
        addMsg.Body = bulkMsgTxt.Text
        addMsg.orderId = orderId.Trim(",")
        Dim result = addMsg.sendMessageTobuyer()
        ' The result is read by the keys "status" and "msg". On success the loop marks all rows,
        ' including any skipped as non-numeric.
        If result.item("status") = True Then
            For Each row In orderListDt.Rows
                row("status") = "processing"
            Next
            MsgBox(result.item("msg") & vbCr & "success!", MsgBoxStyle.Information)
        Else
            MsgBox(result.item("msg"), MsgBoxStyle.Critical)
        End If
    End Sub

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click
        Dim orderIds = orderIdTxt.Text.Trim()
        Dim orderIdList = Split(orderIds, ",", -1, CompareMethod.Text)
        If orderIdList.Count = 0 Then
            MsgBox("incorrect order Id!")
            Return
        Else
            ' Every id is checked before any is added, so input like "12,ab" adds nothing. An
            ' empty box splits into one empty id, which fails IsNumeric.
            For Each orderid In orderIdList
                If Not IsNumeric(orderid) Then
                    MsgBox("order Id:[" & orderid & "] is incorrect order Id.", MsgBoxStyle.Critical)
                    Return
                Else
                    ' The id is concatenated into a Select filter expression. Because it already
                    ' passed IsNumeric, it reads as a number.
                    If orderListDt.Select("orderId=" & orderid).Count > 0 Then
                        MsgBox("order Id:[" & orderid & "] does exist.", MsgBoxStyle.Critical)
                        Return
                    End If
                End If
            Next
            For Each orderid In orderIdList
                Dim row = orderListDt.NewRow()
                row("orderId") = orderid
                row("creationTime") = ""
                row("totalQty") = ""
                row("lastMsg") = ""
                row("status") = ""
                orderListDt.Rows.Add(row)
            Next
            MsgBox(orderIdList.Count & " order ids added", MsgBoxStyle.Information)
            loadOrderInfo()
        End If


    End Sub

    Private Sub addrClick_Click(sender As Object, e As EventArgs) Handles addrClick.Click
        ' Inserts the placeholder token at the caret.
        bulkMsgTxt.Text = bulkMsgTxt.Text.Insert(bulkMsgTxt.SelectionStart, "@addr")
    End Sub

    Private Sub nameClick_Click(sender As Object, e As EventArgs) Handles nameClick.Click
        bulkMsgTxt.Text = bulkMsgTxt.Text.Insert(bulkMsgTxt.SelectionStart, "@name")
    End Sub

End Class

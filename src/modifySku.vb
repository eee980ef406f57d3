' The form lets a user pick a SKU from a search grid and submit it as the revised SKU for the
' record in id. Clicking a grid row fills the "new" text boxes with that row's SKU, English title
' and color, size and model. The action button then checks the pack number and old quantity and
' posts a "reviseSku" request. On a true status it resets the inputs and calls order.loadOrder.
' Option Compare Text makes string comparisons case-insensitive, including the Select Case on the
' button caption.
Option Compare Text

Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports Newtonsoft.Json


Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraPrinting

Public Class modifySku
    ''' <summary>
    ''' Sent as the "id" field of the request. It stays 0 unless set from outside the form.
    ''' </summary>
    Public id As Integer
    Dim SearchItemDt As New DataTable
    Dim localItemInfoDt As New DataTable
    Private Sub TextEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles oldcolorTxtEdit.EditValueChanged

    End Sub
    Private Sub modifySku_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The form is disposed when it closes, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub modifySku_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub



    Private Sub searchTxtEdit_EditValueChanged(sender As Object, e As EventArgs) Handles searchTxtEdit.EditValueChanged

    End Sub

    Private Sub searchTxtEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles searchTxtEdit.KeyDown
        If e.KeyCode = Keys.Enter Then

        End If
    End Sub

    Private Sub SearchBtn_Click(sender As Object, e As EventArgs) Handles SearchBtn2.Click

    End Sub

    Private Sub loadlocalimg()
        ConstStr.loadImgToDataTable(SearchItemDt, "imgPath", "picture", Me)
    End Sub

    Private Sub modifySku_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The grid is bound to SearchItemDt only once, when the form first appears.
        searchGc.DataSource = SearchItemDt
    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick

        newskuTxtEdit.Text = GridView1.GetRowCellValue(e.RowHandle, "Sku").ToString
        newtitleTxtEdit.Text = GridView1.GetRowCellValue(e.RowHandle, "ProductEnName").ToString
        ' For example, color "Red", size "M" and model "X" give "Red,M,X".
        newcolorTxtEdit.Text = GridView1.GetRowCellValue(e.RowHandle, "ColorEnName").ToString &
            "," & GridView1.GetRowCellValue(e.RowHandle, "size").ToString &
            "," & GridView1.GetRowCellValue(e.RowHandle, "model").ToString

    End Sub

    Private Sub ActionBtn_Click(sender As Object, e As EventArgs) Handles ActionBtn.Click
        ' The text is converted to Integer implicitly, so text that is not numeric throws before
        ' any check runs.
        Dim packnum As Integer = packTxtEdit.Text
        Dim newsku As String = newskuTxtEdit.Text.Trim
        Dim oldquantity As Integer = OldquantityTxtEdit.Text

        Select Case ActionBtn.Text
            Case "update"

                If newsku = "" Or newskuTxtEdit.Text.Trim = "" Then
                    MsgBox("sku and quantity can't be empty!", 16)
                    Exit Sub
                ElseIf packnum = 0 Then
                    packTxtEdit.Focus()
                    MsgBox("Pack number must greater than 0", MsgBoxStyle.Critical)
                    Exit Sub
                ElseIf packnum > 0 Then
                    ' For example, "ABC" with pack 3 becomes "ABCpack3". A negative pack number
                    ' passes both checks and gets no suffix.
                    newsku = newsku & "pack" & packnum
                End If

                If oldquantity = 0 Then
                    OldquantityTxtEdit.Focus()
                    MsgBox("Quanterty number must greater than 0", 16)
                    Exit Sub
                End If


                Dim Datas As New Dictionary(Of String, String)

                Datas.Add("action", "reviseSku")
                Datas.Add("id", id.ToString)
                ' The SKU is read again from the text box, so the pack suffix built above is not
                ' included.
                Datas.Add("sku", newskuTxtEdit.Text.Trim)
                Dim responseResult As New callaliaRequest.Getresponse
                Dim msm As New callaliaRequest
                responseResult = msm.sendRequest(Datas, "reviseSku")
                Dim dyJsonData As Object = New Object
                ' The response body is parsed as a JSON object, and "status" is read through late
                ' binding.
                dyJsonData = CType(JsonConvert.DeserializeObject(responseResult.data), JObject)
                If dyJsonData.item("status") = True Then
                    packTxtEdit.Text = "1"
                    OldquantityTxtEdit.Text = "1"
                    order.loadOrder()
                End If


            Case "add new"

        End Select
    End Sub

    Private Sub packTxtEdit_EditValueChanged(sender As Object, e As EventArgs) Handles packTxtEdit.EditValueChanged
        Select Case OldquantityTxtEdit.Text
            Case ""
                Exit Sub
            Case Else
                If IsNumeric(OldquantityTxtEdit.Text) Then
                    ' Val reads the leading number of each text, so quantity "4" and pack "3" show
                    ' "Total quantity:12". An empty pack gives 0.
                    TotalQtyLabel.Text = "Total quantity:" & (Val(OldquantityTxtEdit.Text) * Val(packTxtEdit.Text))
                End If
        End Select


    End Sub
End Class

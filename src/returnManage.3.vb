' Clicking the search button runs serachList to refresh the form's list.
Partial Public Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub searchBtn_Click(sender As Object, e As EventArgs) Handles searchBtn.Click
        Call serachList()
    End Sub

End Class

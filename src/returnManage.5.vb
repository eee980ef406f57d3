Option Compare Text
Imports DevExpress.XtraBars.Ribbon
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub saveFlagBtn_Click(sender As Object, e As EventArgs) Handles saveFlagBtn.Click
        If FlagNote1.veryFlagInfo Then
            Dim flagIndex = FlagNote1.getFlagIndex
            Dim flagNote = FlagNote1.getFlagNote
            Dim post_data As New Dictionary(Of String, String)
            post_data.Add("action", "addReturnFlag")
            post_data.Add("id", currentReturnId)
            post_data.Add("flagIndex", flagIndex)
            post_data.Add("note", flagNote)
            Dim res As New callaliaRequest.Getresponse
            Dim request As New callaliaRequest
            res = request.sendRequest(post_data, "addReturnFlag")
            ' Two failure levels. res.status covers the request itself, and the JSON "status"
            ' covers the server's answer.
            If res.status = False Then
                MsgBox(res.msg, MsgBoxStyle.Critical)
                submitBtn.Enabled = True
                Return
            End If
            Dim json_obj = New Object()
            json_obj = CType(JsonConvert.DeserializeObject(res.data), JObject)
            If json_obj.item("status") = False Then
                MsgBox(json_obj.Item("msg").ToString(), MsgBoxStyle.Critical)
                Return
            End If
            MsgBox(json_obj.Item("msg").ToString(), MsgBoxStyle.Information)
            ' Reloads the detail so the saved flag and note show at once.
            getReturnDetail(currentReturnId)
        End If

    End Sub

    Private Sub getListBtn_Click(sender As Object, e As EventArgs) Handles getListBtn.Click
        Dim child = New returnManage
        ' The new form shares this form's owner and MDI parent, so it opens beside this one, not
        ' as its child.
        child.Owner = Me.Owner
        child.MdiParent = Me.MdiParent
        child.FormBorderStyle = FormBorderStyle.None
        ' Reset must come before setting the user name, because resetFilter clears userNameTxt and
        ' would wipe the buyer filter.
        child.resetFilter()
        child.userNameTxt.Text = buyerUserIdTxt.Text
        child.serachList()
        child.Show()
    End Sub

    Private Sub resetBtn_Click(sender As Object, e As EventArgs) Handles resetBtn.Click
        resetFilter()
    End Sub

    Public Sub resetFilter()
        rIdTxt.Text = ""
        cIdTxt.Text = ""
        oIdTxt.Text = ""
        oSnTxt.Text = ""
        userNameTxt.Text = ""
        ' statusCb must hold at least eight items, or setting this index throws.
        statusCb.SelectedIndex = 7
        storeNameCb.SelectedIndex = 0
        trackNumTxt.Text = ""
        itemTitle.Text = ""
    End Sub

    Private Sub viewCaseBtn_Click(sender As Object, e As EventArgs) Handles viewCaseBtn.Click

        Dim child As New ebayCase
        child.Owner = Me
        child.MdiParent = Me.MdiParent
        child.FormBorderStyle = FormBorderStyle.None

        child.Show()
        ' Lets pending window messages run so the shown child finishes loading before its filters
        ' are set and the search starts.
        Application.DoEvents()

        child.resetFilter()
        child.caseTypeCb.SelectedIndex = 2
        child.cIdTxt.Text = caseIdTxt.Text.Trim
        child.search()
    End Sub

    'Delegate this here so can be called from calling class
    Public Delegate Sub loadImg(group1 As GalleryItemGroup, img As Image)

    Private Sub esclateReturnReasonCb_VisibleChanged(sender As Object, e As EventArgs) Handles esclateReturnReasonCb.VisibleChanged
        ' Keeps the label's visibility tied to the combo box.
        LabelControl11.Visible = esclateReturnReasonCb.Visible
    End Sub

    Private Sub ViewPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewPDFToolStripMenuItem.Click
        If GridView3.GetSelectedRows.Count = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' With several rows selected, only the first is used.
        Dim row = GridView3.GetSelectedRows(0)
        Dim path = GridView3.GetRowCellValue(row, "path").ToString()

        If path <> "" Then
            ' Embedded double quotes become %22 so they cannot close the quoted argument early.
            ' The quotes around the URL keep a path with spaces as one Chrome argument.
            Process.Start("chrome.exe", "--new-window """ & My.Settings.ServerUrl & path.Replace("""", "%22") & """")
        Else
            MsgBox("can not find the file,Please sync the return ", MsgBoxStyle.Critical)
        End If
    End Sub

End Class

' Prepares and prints payment checks for employees. Refreshing fills the shared employeesDt table
' from a "getEmployees" request, and the grid shows it. Clicking a row loads its id into the entry
' boxes, and submitting writes the period, amount, amount in words and date back into the matching
' row. Printing copies up to three rows whose select box is ticked onto a checkPrint report and
' sends it to the saved printer. The table's columns are created in check_Shown, which must run
' before the other handlers use the table.
Option Compare Text
Imports DevExpress.XtraReports.UI
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class check
    ''' <summary>
    ''' Holds one row per employee, plus the payment fields entered on this form. It is bound to
    ''' GridControl1, so edits to its rows show in the grid.
    ''' </summary>
    Dim employeesDt As New DataTable
    ''' <summary>
    ''' Stays False until check_Shown finishes. While it is False, setting the margin boxes in
    ''' check_Load does not write them back to My.Settings.
    ''' </summary>
    Dim isShown As Boolean = False
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' Clearing first keeps repeated refreshes from duplicating employees. It also discards any
        ' amounts already submitted.
        employeesDt.Rows.Clear()
        Dim data As New Dictionary(Of String, String)
        data.Add("action", "getEmployees")
        Dim helper As New callaliaRequest.Getresponse
        helper = New callaliaRequest().sendRequest(data, "getEmployees")
        If helper.status Then
            ' The response body is a JSON object. Its "data" property holds the employee array,
            ' which Newtonsoft converts into a DataTable.
            Dim dtstring As Object = CType(JsonConvert.DeserializeObject(helper.data), JObject)
            Dim dt As New DataTable
            dt = JsonConvert.DeserializeObject(Of DataTable)(dtstring("data").ToString)
            For Each dr As DataRow In dt.Rows
                Dim row = employeesDt.NewRow
                ' Each row starts unticked, with blank payment fields. submitBtn_Click fills those
                ' fields later.
                row("select") = False
                row("id") = CInt(dr("id"))
                row("name") = dr("name")
                row("address") = dr("address")
                row("period") = ""
                row("amount") = ""
                row("words") = ""
                row("today") = ""
                employeesDt.Rows.Add(row)
            Next
            GridControl1.DataSource = employeesDt
        End If
    End Sub

    Private Sub check_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' "select" is typed Boolean so the grid can show a check box and the print filter
        ' "select=True" can match it. Columns added by name only are strings, so "id" is compared
        ' as text.
        employeesDt.Columns.Add("select", System.Type.GetType("System.Boolean"))
        employeesDt.Columns.Add("id")
        employeesDt.Columns.Add("name")
        employeesDt.Columns.Add("address")
        employeesDt.Columns.Add("period")
        Dim dc As New DataColumn
        With dc
            .DataType = System.Type.GetType("System.String")
            .ColumnName = "amount"
            .DefaultValue = True
        End With
        employeesDt.Columns.Add(dc)
        employeesDt.Columns.Add("words")
        employeesDt.Columns.Add("today")
        ' Defaults the check date to today and the pay period to the current half of the month.
        dateTxt.Text = Now.Date
        ' Days 1 to 15 give the first half. Later days give the 16th to the last day of the month.
        ' For example, day 20 of a 30-day month 4 gives "4/16/Y - 4/30/Y".
        If Date.Today.Day > 15 Then
            periodTxt.Text = Now.Month & "/16/" & Now.Year & " - " & Now.Month & "/" & DateTime.DaysInMonth(Now.Year, Now.Month) & "/" & Now.Year
        Else
            periodTxt.Text = Now.Month & "/1/" & Now.Year & " - " & Now.Month & "/15/" & Now.Year
        End If
        ' From this point on, margin edits are saved to My.Settings.
        isShown = True
    End Sub

    Private Sub submitBtn_Click(sender As Object, e As EventArgs) Handles submitBtn.Click
        ' idTxt is filled only by GridView1_RowClick, so an empty box means no row was picked.
        If idTxt.Text.Trim = "" Then MsgBox("select a Row", MsgBoxStyle.Critical) : Exit Sub
        Dim employeeid As Integer = idTxt.Text.Trim
        Dim amount As String = amountTxt.Text.Trim
        Dim today As String = dateTxt.Text.Trim
        Dim peroiod As String = periodTxt.Text.Trim
        ' The words are built before the amount is validated, but they are only stored once both
        ' checks below pass.
        Dim words As String = NumberInWords(amountTxt.Text.Trim)
        If Not IsNumeric(amount) Then amountTxt.Focus() : MsgBox("Must type in a amount number", MsgBoxStyle.Critical) : Exit Sub
        ' This also rejects the 0 that GridView1_RowClick puts in amountTxt, so an amount must be
        ' typed.
        If CDbl(amount) <= 0 Then MsgBox("The amount must greater than 0 ", MsgBoxStyle.Critical) : Exit Sub
        ' "id" is a string column, so the id is quoted in the filter. The row is updated only when
        ' exactly one row matches; otherwise nothing happens.
        Dim rows As DataRow() = employeesDt.Select("id='" & employeeid & "'")
        If rows.Count = 1 Then

            rows(0)("period") = peroiod
            rows(0)("amount") = amount
            rows(0)("words") = words
            rows(0)("today") = today
        End If
    End Sub

    Private Sub printBtn_Click(sender As Object, e As EventArgs) Handles printBtn.Click
        ' Printing goes straight to the saved printer, so a missing printer name stops it before
        ' the report is built.
        If My.Settings.letterPrinter = "" Then MsgBox("Pleaese set printer setting.", MsgBoxStyle.Critical) : Exit Sub
        ' Concatenating True gives the filter "select=True", which selects the ticked rows in
        ' table order.
        Dim rows As DataRow() = employeesDt.Select("select=" & True)

        Dim check As New checkPrint
        ' showSignature gets the count before the range check, even when it is 0 or above 3.
        check.showSignature(rows.Count)
        ' The report has three slots, so between one and three ticked rows are accepted, and row n
        ' fills slot n.
        If rows.Count > 0 And rows.Count < 4 Then
            If rows.Count > 0 Then
                check.name1.Text = rows(0)("name").ToString
                ' The address and the pay period are joined with a carriage return, so the period
                ' prints on its own line.
                check.address1.Text = rows(0)("address").ToString + vbCr + "Pay Period: " + rows(0)("period").ToString
                ' The "**" prefix goes in front of the amount.
                check.amount1.Text = "**" + rows(0)("amount").ToString
                check.words1.Text = rows(0)("words").ToString
                check.dateStr1.Text = rows(0)("today").ToString
            End If
            If rows.Count > 1 Then
                check.name2.Text = rows(1)("name").ToString
                check.address2.Text = rows(1)("address").ToString + vbCr + "Pay Period: " + rows(1)("period").ToString
                check.amount2.Text = "**" + rows(1)("amount").ToString
                check.words2.Text = rows(1)("words").ToString
                check.dateStr2.Text = rows(1)("today").ToString
            End If
            If rows.Count > 2 Then
                check.name3.Text = rows(2)("name").ToString
                check.address3.Text = rows(2)("address").ToString + vbCr + "Pay Period: " + rows(2)("period").ToString
                check.amount3.Text = "**" + rows(2)("amount").ToString
                check.words3.Text = rows(2)("words").ToString
                check.dateStr3.Text = rows(2)("today").ToString
            End If
        Else
            ' Shown when no row is ticked or more than three are, and nothing is printed.
            MsgBox("最多单次打印3张不可小于1张！", MsgBoxStyle.Critical)
            Exit Sub
        End If

        check.ShowPrintStatusDialog = True
        ' The margins are passed as the raw text in the margin boxes.
        check.setMargin(leftMarginTxt.Text, TopMarginTxt.Text)
        check.PrinterName = My.Settings.letterPrinter

        ' Print sends the report to PrinterName without a preview. ShowPrintStatusDialog shows the
        ' print progress.
        Dim printTool As ReportPrintTool = New ReportPrintTool(check)
        printTool.Print()
    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView1.RowClick
        idTxt.Text = GridView1.GetRowCellValue(e.RowHandle, "id").ToString
        nameTxt.Text = GridView1.GetRowCellValue(e.RowHandle, "name").ToString
        ' Resetting the amount to 0 means a new amount must be typed for each employee before
        ' submitting.
        amountTxt.Text = 0
    End Sub
    ''' <summary>
    ''' Turns an amount into words, for example "1234.5" becomes "One Thousand Two Hundred Thirty
    ''' Four Dollars and Fifty Cents only". Text that Val cannot read counts as 0 and gives "Zero
    ''' Dollars".
    ''' </summary>
    Function NumberInWords(ByVal num As String)
        'Number is in hundres i.e., 121.23
        Dim Primary_Description(100) As String
        ' The index is the group count StrLen. Groups 0 and 1 are the tens and hundreds, and
        ' groups 2 to 5 get these scale words.
        Dim Scale_Description(5) As String
        Dim wordstring As String = ""
        Dim num_str, Cent_value As String
        ' Only 0 to 20 and the multiples of ten are filled. Values from 21 to 99 are always split
        ' into a tens word plus a units word.
        Primary_Description(0) = ""
        Primary_Description(1) = "One "
        Primary_Description(2) = "Two "
        Primary_Description(3) = "Three "
        Primary_Description(4) = "Four "
        Primary_Description(5) = "Five "
        Primary_Description(6) = "Six "
        Primary_Description(7) = "Seven "
        Primary_Description(8) = "Eight "
        Primary_Description(9) = "Nine "
        Primary_Description(10) = "Ten "
        Primary_Description(11) = "Eleven "
        Primary_Description(12) = "Twelve "
        Primary_Description(13) = "Thirteen "
        Primary_Description(14) = "Fourteen "
        Primary_Description(15) = "Fifteen "
        Primary_Description(16) = "Sixteen "
        Primary_Description(17) = "Seventeen "
        Primary_Description(18) = "Eighteen "
        Primary_Description(19) = "Nineteen "
        Primary_Description(20) = "Twenty "
        Primary_Description(30) = "Thirty "
        Primary_Description(40) = "Forty "
        Primary_Description(50) = "Fifty "
        Primary_Description(60) = "Sixty "
        Primary_Description(70) = "Seventy "
        Primary_Description(80) = "Eighty "
        Primary_Description(90) = "Ninety "
        Primary_Description(100) = "Hundred "
        Scale_Description(2) = "Thousand "
        Scale_Description(3) = "Lakh "
        Scale_Description(4) = "Crore "
        Scale_Description(5) = "Hundred Crore "
        ' Rounds to two decimals and splits at the point. For "1234.5" that gives num_str "1234"
        ' and Cent_value "5".
        num_str = CDbl(Math.Round(Val(num), 2))
        If InStr(num_str, ".") <> 0 Then
            Cent_value = Mid(num_str, InStr(num_str, ".") + 1)
            num_str = Mid(num_str, 1, InStr(num_str, ".") - 1)
        End If
        Dim Index As Integer
        Dim StrLen As Integer = 0

        Dim SubStr As String
        Dim SubWordStr As String = ""
        Dim SubWordStr1 As String = ""
        ' Index is the 1-based position of the second-to-last digit, so Mid(num_str, Index, 2)
        ' reads the last two digits.
        Index = num_str.Length - 1
        ' Only numbers with three or more digits enter the loop. Each pass handles one group and
        ' then advances StrLen.
        If Index > 1 Then
            While Index > -1
                ' Group 0 is the last two digits; "34" becomes "Thirty Four".
                If StrLen = 0 Then
                    SubStr = Mid(num_str, Index, 2)
                    If Val(SubStr) < 21 And Val(SubStr) > 0 Then
                        SubWordStr = Primary_Description(Val(SubStr))
                    ElseIf Val(SubStr) > 0 Then
                        SubWordStr = Primary_Description(Val(SubStr(0)) * 10)
                        SubWordStr += Primary_Description(Val(SubStr(1)))
                    End If
                    Index = Index - 1
                End If
                ' Group 1 is the hundreds digit. A 0 there adds nothing, so "100" reads "One
                ' Hundred".
                If StrLen = 1 Then
                    SubStr = Mid(num_str, Index, 1)
                    If Val(SubStr) <> 0 Then
                        SubWordStr = Primary_Description(Val(SubStr)) + "Hundred " + SubWordStr
                    End If
                    Index = Index - 2
                End If
                ' Later groups take two digits at a time, and a single leading digit ends the
                ' loop. "12345" gives "Twelve Thousand Three Hundred Forty Five", and "123456"
                ' gives "One Lakh Twenty Three Thousand Four Hundred Fifty Six".
                If StrLen > 1 Then
                    If Index <> 0 Then
                        SubStr = Mid(num_str, Index, 2)
                        If Val(SubStr) < 21 And Val(SubStr) > 0 Then
                            SubWordStr = Primary_Description(Val(SubStr)) + Scale_Description(StrLen) + SubWordStr
                        ElseIf Val(SubStr) > 0 Then
                            SubWordStr1 = Primary_Description(Val(SubStr(0)) * 10)
                            SubWordStr = SubWordStr1 + Primary_Description(Val(SubStr(1))) + Scale_Description(StrLen) + SubWordStr
                        End If
                        Index = Index - 2
                    Else
                        SubStr = Mid(num_str, 1, 1)
                        If Val(SubStr) < 21 And Val(SubStr) > 0 Then
                            SubWordStr = Primary_Description(Val(SubStr)) + Scale_Description(StrLen) + SubWordStr
                        ElseIf Val(SubStr) > 0 Then
                            SubWordStr1 = Primary_Description(Val(SubStr(0)) * 10)
                            SubWordStr = SubWordStr1 + Primary_Description(Val(SubStr(1))) + Scale_Description(StrLen) + SubWordStr
                        End If
                        Index = -1
                    End If
                End If
                StrLen = StrLen + 1
            End While
        Else
            ' Numbers of one or two digits are worded directly, the same way as group 0.
            If Val(num_str) < 21 And Val(num_str) > 0 Then
                SubWordStr = Primary_Description(Val(num_str))
            ElseIf Val(num_str) > 0 Then
                SubWordStr = Primary_Description(Val(num_str(0)) * 10)
                SubWordStr += Primary_Description(Val(num_str(1)))
            End If
        End If
        ' An empty result means the whole-dollar part was 0.
        If SubWordStr = "" Then SubWordStr = "Zero "
        wordstring = wordstring + SubWordStr + "Dollars "
        If Val(Cent_value) > 0 Then
            ' A single cent digit is a tenth, so "5" is read as 50.
            If Cent_value.Length = 1 Then
                SubStr = Val(Cent_value) * 10
            Else
                SubStr = Cent_value
            End If
            If Val(SubStr) < 21 And Val(SubStr) > 0 Then
                wordstring += "and " + Primary_Description(Val(SubStr)) + "Cents"
            ElseIf Val(SubStr) > 0 Then
                SubWordStr1 = Primary_Description(Val(SubStr(0)) * 10)
                wordstring += "and " + SubWordStr1 + Primary_Description(Val(SubStr(1))) + "Cents"
            End If
        End If
        wordstring += " only"
        Return wordstring
    End Function

    ''' <summary>
    ''' Load runs before Shown, so filling the margin boxes here does not save them back. The
    ''' printer name is only displayed here.
    ''' </summary>
    Private Sub check_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMarginTxt.Text = My.Settings.checkMarginTop
        leftMarginTxt.Text = My.Settings.checkMarginLeft
        printerNameTxt.Text = My.Settings.letterPrinter
        printerNameTxt.ReadOnly = True
    End Sub

    Private Sub leftMarginTxt_EditValueChanged(sender As Object, e As EventArgs) Handles leftMarginTxt.EditValueChanged
        ' Each margin edit after the form is shown is saved to My.Settings at once.
        If isShown Then
            My.Settings.checkMarginLeft = leftMarginTxt.Text
            My.Settings.Save()
        End If
    End Sub

    Private Sub TopMarginTxt_EditValueChanged(sender As Object, e As EventArgs) Handles TopMarginTxt.EditValueChanged
        If isShown Then
            My.Settings.checkMarginTop = TopMarginTxt.Text
            My.Settings.Save()
        End If
    End Sub
End Class

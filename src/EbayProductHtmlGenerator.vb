''' <summary>
''' Builds the HTML block of suggested eBay items for a listing description. addEbayProduct adds the rows
''' (SugguestionDt, numbered by sort) to the default instance; Generate Html writes them in sort order.
''' </summary>
Public Class EbayProductHtmlGenerator
    ''' <summary>
    ''' Bound to suggestionGc on load, so grid edits write straight into this table.
    ''' </summary>
    Public SugguestionDt As DataTable = newSuggestionTable()
    ''' <summary>The sort number the next added row takes.</summary>
    Public sort As Integer = 1

    Private Shared Function newSuggestionTable() As DataTable
        Dim dt As New DataTable
        ' Typed Integer so that the sort ASC order in generateBtn_Click is numeric, putting 2
        ' before 10; the other six columns take the default String type.
        dt.Columns.Add("sort", GetType(Integer))
        For Each c In {"productId", "title", "price", "imgeURL", "link", "describtion"}
            dt.Columns.Add(c)
        Next
        Return dt
    End Function

    Private Sub EbayProductHtmlGenerator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        suggestionGc.DataSource = SugguestionDt
    End Sub

    Private Shared Function enc(ByVal v As Object) As String
        ' Nothing and DBNull both become an empty string before encoding, so a blank cell writes
        ' an empty attribute.
        Return Net.WebUtility.HtmlEncode(If(v Is Nothing OrElse IsDBNull(v), "", v.ToString))
    End Function

    Private Sub generateBtn_Click(sender As Object, e As EventArgs) Handles generateBtn.Click
        ' Commits the cell still being edited, so its value is in the table before Select reads
        ' it.
        suggestionGv.CloseEditor()
        suggestionGv.UpdateCurrentRow()
        Dim sb As New System.Text.StringBuilder
        sb.AppendLine("<table style=""width:100%;border-collapse:collapse"">")
        sb.AppendLine("<tr>")
        Dim n As Integer = 0
        For Each r As DataRow In SugguestionDt.Select("", "sort ASC")
            ' Starts a new row after every fourth cell: six items give a row of 4 and then a row
            ' of 2.
            If n > 0 AndAlso n Mod 4 = 0 Then sb.AppendLine("</tr>" & vbCrLf & "<tr>")
            sb.AppendLine("<td style=""width:25%;text-align:center;vertical-align:top;padding:6px"">")
            sb.AppendLine("<a href=""" & enc(r("link")) & """ target=""_blank""><img src=""" & enc(r("imgeURL")) & """ style=""max-width:200px;max-height:200px"" alt=""" & enc(r("title")) & """></a>")
            sb.AppendLine("<p><a href=""" & enc(r("link")) & """ target=""_blank"">" & enc(r("title")) & "</a></p>")
            ' DBNull.ToString gives an empty string, so a missing price or description is left
            ' out.
            If r("price").ToString <> "" Then sb.AppendLine("<p><b>$" & enc(r("price")) & "</b></p>")
            If r("describtion").ToString <> "" Then sb.AppendLine("<p>" & enc(r("describtion")) & "</p>")
            sb.AppendLine("</td>")
            n += 1
        Next
        sb.AppendLine("</tr>")
        sb.AppendLine("</table>")
        htmlTxt.Text = sb.ToString
    End Sub

    Private Sub copyBtn_Click(sender As Object, e As EventArgs) Handles copyBtn.Click
        If htmlTxt.Text <> "" Then Clipboard.SetText(htmlTxt.Text)
    End Sub

    Private Sub clearBtn_Click(sender As Object, e As EventArgs) Handles clearBtn.Click
        SugguestionDt.Rows.Clear()
        ' Resetting sort together with clearing the rows restarts numbering at 1.
        sort = 1
        htmlTxt.Text = ""
    End Sub
End Class

''' <summary>
''' Adjusts label printing so that a quantity above 1 prints in larger bold type; the report header
''' also has its own pre-print handler.
''' </summary>
Public Class expLabel

    Private Sub printQty_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles printQty.BeforePrint
        ' IsNumeric guards CDbl, so blank or non-numeric text keeps the existing font instead of
        ' throwing; for example "2" turns bold and "1" does not.
        If IsNumeric(printQty.Text) Then
            If CDbl(printQty.Text) > 1 Then
                printQty.Font = New System.Drawing.Font("Times New Roman", 15, FontStyle.Bold)
            End If
        End If
    End Sub

    Private Sub ReportHeader_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim cntr As Integer = 0
        cntr += 1

        If cntr <> 1 Then
            ReportHeader.Visible = False
            ReportHeader.Visible = False
            ReportHeader.Height = 0
            Return
        End If
    End Sub

End Class

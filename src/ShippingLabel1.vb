Public Class ShippingLabel1

    Private Sub printQty_AfterPrint(sender As Object, e As EventArgs) Handles printQty.AfterPrint


    End Sub

    Private Sub printQty_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles printQty.BeforePrint

        ' Text that isn't numeric, such as an empty string, leaves the designed font in place and
        ' keeps CDbl below from failing on it.
        If (Not (IsNumeric(printQty.Text))) Then
            Exit Sub
        End If
        ' A quantity above one, for example 2 or 1.5, prints in bold 15-point Times New Roman,
        ' while exactly 1 keeps the default font.
        If CDbl(printQty.Text) > 1 Then
            printQty.Font = New Font("Times New Roman", 15, FontStyle.Bold)
        End If

    End Sub

    Private Sub PageHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles PageHeader.BeforePrint
        Dim intCounter As Int32 = 0
        intCounter += 1
        If intCounter = 1 Then
        Else
            ImbCode.Visible = False
            ImbCode.Visible = False
            PageHeader.Height = 0
        End If
    End Sub
End Class

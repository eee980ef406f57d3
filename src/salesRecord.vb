''' <summary>
''' The shop's copy of a counter sale, printed on the receipt printer beside the customer's receipt: order
''' number, time, operator and amount. Units are 0.1 mm on the receipt's 56.9 mm roll.
''' </summary>
Public Class salesRecord

End Class

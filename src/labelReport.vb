''' <summary>
''' Pick summary printed after a bulk label run on the 4 x 6 inch shipping label printer: the range of
''' orders, then one line a sku (title, color, sku, quantity) from the caller's DataSource. Units are 0.1 mm.
''' </summary>
Public Class labelReport

End Class

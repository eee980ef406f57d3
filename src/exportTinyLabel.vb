''' <summary>
''' 2 x 1 inch label (units are 0.01 inch) stuck on an export parcel: the parcel's order id as a Code 128
''' barcode with its text, and the receiver's name, from the parameters barCode and name.
''' </summary>
Public Class exportTinyLabel

End Class

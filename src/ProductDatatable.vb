''' <summary>
''' Holds one public DataTable, created empty with each instance, for callers to fill and share.
''' </summary>
Public Class ProductDatatable
    Public dt As New DataTable
End Class

Partial Public Class newOrders
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim productList As New DataTable
    Dim orderInfo As New DataTable
    Dim orderGoods As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed parts are disposed only on an explicit Dispose, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs either way so the base form also cleans up.
        MyBase.Dispose(disposing)
    End Sub

End Class

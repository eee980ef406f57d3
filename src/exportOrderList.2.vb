Partial Public Class exportOrderList
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Page numbering starts at 1, not 0.
    ''' </summary>
    Private PageId As Integer = 1
    Private orderListDt As New DataTable
    Private subOrderInfoDt As New DataTable
    Private OrderGoodsDt As New DataTable
    Private customGoods As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing unless something is assigned to it, so this check avoids a null
        ' reference on dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

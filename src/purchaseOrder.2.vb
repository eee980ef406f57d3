' A DevExpress form that starts with four empty DataTables and a false loading flag, builds its
' controls on construction, and frees designer components when disposed.
Partial Public Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    'Windows 窗体设计器所必需的

    Dim loading As Boolean = False
    Dim ogd As New DataTable
    Dim orderGoodsDt As New DataTable
    Dim entryDt As New DataTable
    Dim invDt As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal and only when the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

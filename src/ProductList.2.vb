' Part of a DevExpress form that builds its designer controls on construction, frees them on
' disposal, and holds a page counter starting at 1 and two DataTables.
Imports System.Data.OleDb
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors
Partial Public Class ProductList
    Inherits DevExpress.XtraEditors.XtraForm
    Dim PageId As Integer = 1
    Dim productDt As New DataTable
    Dim Invenntory As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization. The base
        ' call runs afterwards in either case.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

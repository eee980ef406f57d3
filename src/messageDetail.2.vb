' Form that keeps its own data tables and integer state fields, builds its controls in the
' constructor and frees designer components when disposed.
Partial Public Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    Dim chatHistoryDt As New DataTable
    Dim orderGoodsDt As New DataTable
    Dim PageId As Integer = 1
    Dim sellerNotes As New DataTable
    Dim feedbackDt As New DataTable

    Dim pe As Integer = 10
    Dim peIndex As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, not when called from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

' Partial user control that initializes an order object and three empty DataTables as fields,
' builds its designer components in the constructor, and releases them in Dispose.
Partial Public Class orderViewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private orderInfo As Object = New Object

    Private PrintDt As DataTable = New DataTable
    Private feedbackDt As DataTable = New DataTable
    Private inquiresDt As DataTable = New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit dispose, not during
        ' finalization, and only if it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

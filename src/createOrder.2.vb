' Declares the form's state (flags plus product, carrier and goods tables that other parts of the
' class use), a constructor that builds the designer controls, and disposal of the designer's
' component container.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim forceOpenCarrierList As Boolean = False
    Dim newAmazonOrder As Boolean = False
    Dim ProductList As New DataTable
    Dim carrierList As New DataTable
    Dim goodsItem As New DataTable
    Dim isShown As Boolean = False
    Public retaiOrder As Boolean = False 'Retail Order
    Public invoiceB As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call, not from a finalizer;
        ' the base form is disposed last either way.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class

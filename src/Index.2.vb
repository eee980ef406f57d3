' Index ribbon form fields, all starting as empty strings, zero or new DataTables, plus a
' constructor that builds the designer controls and a Dispose override that releases the
' designer's component container.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports System.Diagnostics
Imports System.Net.Http
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports Newtonsoft.Json
Imports HtmlAgilityPack

Partial Public Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Windows 窗体设计器所必需的

    Dim barCode As String = ""

    Dim yInt As Integer = 0
    '客户留言
    Dim msgDt As New DataTable
    Dim soldOutListDt As New DataTable
    Dim linksDt As New DataTable
    Dim oId As String = ""
    Dim messgeId As String = ""
    Dim buyerUserName As String = ""
    Dim body As String = ""
    Dim title As String = ""
    Dim pagesize As String = ""
    Dim msgType As String = ""
    Dim flag As String = ""
    Dim storeId As String = ""
    Dim isRead As String = ""
    Dim isReplied As String = ""
    Dim smsDt As New DataTable 'ebay短信 

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created none, and it is released only on
        ' explicit disposal, not from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are always freed.
        MyBase.Dispose(disposing)
    End Sub

End Class

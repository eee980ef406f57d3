' Partial WinForms dialog that keeps its working data in empty DataTables created with each
' instance, along with a separate popup Form and PictureEdit, and releases its designer components
' when disposed.
Imports CallaLia.CResponse.Response
Imports Lanhu.Core.Win
Imports Newtonsoft.Json
Imports Cognex.DataMan.SDK
Imports System.IO.Compression
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports NBCSOAP.CSkusService
Imports NBCSOAP.CProductService
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Pdf
Imports System.ComponentModel
Partial Public Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim clistDt As New DataTable

    ''' <summary>
    ''' Each table starts empty with no columns and is shared by every member of this partial class.
    ''' </summary>
    Dim orderGoodsDt As New DataTable
    Dim activitiesDt As New DataTable
    Dim actionList As New DataTable
    Dim returnshipmentDt As New DataTable

    Dim shipmentsDt As New DataTable

    Dim sellerNotesDt As New DataTable
    Dim attachments As New DataTable
    Dim refundDetailDt As New DataTable
    Dim imgform As New Form
    Dim imgbox As New PictureEdit

    ''' <summary>
    ''' InitializeComponent must run first, because it builds the designer controls and the
    ''' components container that Dispose releases.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so it is only disposed on the explicit
        ' disposing path, never during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

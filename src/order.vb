' Declares the designer-side fields of a DevExpress order form: its buttons, grid columns, text
' boxes, dock panels and an embedded WebView2 control, then the plain state fields and user32
' window functions that the form's logic uses. The class implements INotifyPropertyChanged, so
' bindings can listen for property updates. As a partial class, the rest of its members can sit in
' other partial declarations of the same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements System.ComponentModel.INotifyPropertyChanged

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handler methods attach to these controls through Handles clauses, and
    ''' lets other code in the same assembly reach them directly.
    ''' </summary>
    Friend WithEvents BGPDeleteBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deleteImproveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents forceCb As CheckBox
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents openTemPsdBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pickWishLoading As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents ResolutionBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgRemovedBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents adobeExpressPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer20 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents temp2Cb As CheckBox
    Friend WithEvents outputDesignEditBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents retryPaymentBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label68 As Label
    Friend WithEvents totalAmountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label73 As Label
    Friend WithEvents taxAmountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents serviceReuqestTxt As Label
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents amazonPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer21 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents AmazonPnl1 As amazonPnl
    Friend WithEvents amazonPnlBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cardBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cardPreViewCb As CheckBox
    Friend WithEvents outCardPdfCb As CheckBox

    ''' <summary>
    ''' These value fields start at zero, False or Nothing, because none has an initializer, so any
    ''' code that reads one must allow for that default until it is assigned.
    ''' </summary>
    Dim PageCount As Integer
    Dim TotalRecordCount As Integer
    Dim OrderCount As Integer
    Dim ThisStoreName As String
    Dim ActiveOrderId As String
    Dim mainOrderId As String ' if order is splited get main order id
    Dim ActiveOrderStatus As Integer
    ''' <summary>
    ''' oId is the only Public data field here, so it is the one value that other classes can set or
    ''' read directly on a form instance.
    ''' </summary>
    Public oId As String
    ''' <summary>
    ''' One As clause types both names here, so storeId and messageId are both String.
    ''' </summary>
    Dim storeId, messageId As String
    Dim returnCaseDt As DataTable
    Dim Image As Image
    Dim urlThread As System.Threading.Thread
    ''' <summary>
    ''' Implements ties this event to INotifyPropertyChanged.PropertyChanged, so binding code that
    ''' holds the form through that interface subscribes to this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Dim countryCode As String
    Dim newAddress As String
    Dim fulfillItemcount As Integer
    Dim fulfillRowscount As Integer
    Dim OrderItemcount As Integer
    Dim OrderRowscount As Integer
    Dim reviseId As String
    Dim weight As Integer
    Dim oldOrderQty As Integer
    Dim legacyItemIdTxt As String
    Dim finalImage As Image
    Dim customOriFitXQty, customOriFitYQty As Integer
    Dim currentFileName As String
    Dim bgRemovalPath As String
    Dim increaseResolutionPath As String
    Dim templatepsd As String
    Dim loadedImgWidth, loadedImgHeight As Integer
    Dim isCustomFilePng As Boolean
    Dim maxPrintWidth, maxPrintHeight, MinxGap, MinyGap, singleWidth, singleHeight As Double
    Dim orignalCustomImg As Bitmap
    Dim orgImg As Image
    Dim cutRec As Rectangle
    ''' <summary>
    ''' Because the watcher is declared with Dim and not WithEvents, Handles clauses cannot bind to
    ''' its events, and handlers must be attached with AddHandler.
    ''' </summary>
    Dim filewatcher As IO.FileSystemWatcher
    ''' <summary>
    ''' The list stays Nothing until something assigns a new instance, so items cannot be added to
    ''' it before then.
    ''' </summary>
    Dim designCreationlog As List(Of customItemImage.itemLine)
    Dim finalDesignFilePath As String

    ''' <summary>
    ''' These Declare statements bind straight to user32 exports, and the handle parameter is IntPtr
    ''' here but Long in the declarations below.
    ''' </summary>
    Private Declare Function ShowWindow Lib "user32" (handle As IntPtr, nCmdShow As Integer) As Integer
    Public Declare Function BringWindowToTop Lib "user32" (hwnd As IntPtr) As Boolean
    ''' <summary>
    ''' The Alias names select the ANSI A entry points, so String arguments are marshalled as ANSI
    ''' text.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (lpClassName As String, lpWindowName As String) As Long
    Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (hWnd1 As Long, hWnd2 As Long, lpsz1 As String, lpsz2 As String) As Long
    Private Declare Function PostMessage Lib "user32" Alias "PostMessageA" (hwnd As Long, wMsg As Long, wParam As Long, lParam As Long) As Object
    Private Declare Function SetForegroundWindow Lib "user32" (hwnd As Long) As Long
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (hwnd As Long, wMsg As Long, wParam As Long, lParam As Long) As Long
End Class

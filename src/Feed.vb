' Declares the controls and form-level state of a Windows Forms window and holds no logic of its
' own. The control fields cover several areas: grids for variations and properties, text, combo
' and memo inputs for item details, two list boxes of variant names with a save button, dock
' panels, and a tab pane. The private fields hold data tables, strings and image-gallery groups
' that form methods read and assign, so they carry state from one event to the next. Only some of
' these fields are created when the form is constructed, and the rest stay Nothing until assigned.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports Kaliko.ImageLibrary
Imports System.Net.Http
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Docking2010.Views.Tabbed
Imports Cognex.DataMan.SDK
Imports Cognex.DataMan.SDK.Utils
Imports eBay.Service.Util
Imports System.Text.Encoding
Imports System.Web
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class feed
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls with Handles clauses, and assigning a new
    ''' instance to a field moves those handlers to it. Friend exposes each control to the whole
    ''' assembly, not only to this form.
    ''' </summary>
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents variationGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents createVaBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents variList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents variValueTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addVariValueBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deleteVariantBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ebayItemIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As Label
    Friend WithEvents synceBayBtn As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The dock manager and the two dock panels below are declared together, but this declaration
    ''' does not show which panel the manager owns.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents variantNameMatchPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents walmartVariantNameList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ebayVariantNameList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents variationMatchSaveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents basicPnl As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents shipAloneCb As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents originalBoxCb As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As Label
    Friend WithEvents chemicalCb As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents batteryCb As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents electriItemCb As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ShippingWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents fulfillmentLagTimeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As Label
    Friend WithEvents priceTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents brandTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents titleTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents codeTypeCb As ComboBox
    Friend WithEvents codeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As Label
    ''' <summary>
    ''' The lookup editor and the grid view declared next to it are separate fields, so code can
    ''' reach the popup view's columns directly.
    ''' </summary>
    Friend WithEvents categroiesLue As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents propertyGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents setSwatchAttriBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents variationList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents itemTypeSwitch As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Label24 As Label
    Friend WithEvents publishBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents refreshFeedCtBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents walFeedCtTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents listingLabel As Label
    Friend WithEvents listingIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents imgResolutionLabel As Label
    Friend WithEvents modeTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents assignAttrBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents autoImageBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents descriptionTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents featuresTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents copyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer

    ''' <summary>
    ''' At class level Dim means Private, so these fields are visible only inside this form.
    ''' </summary>
    Dim pictureGroup As DevExpress.XtraBars.Ribbon.GalleryItemGroup
    Dim des As String
    ''' <summary>
    ''' These three tables start as Nothing, so code must assign them before reading rows or
    ''' columns.
    ''' </summary>
    Dim walmartCategoryProptiesDt As DataTable
    Dim variationDt As DataTable
    Dim propertyDt As DataTable
    Dim mainVariationName As String
    ''' <summary>
    ''' Unlike the tables above, this table and the two below are created with the form, so they are
    ''' empty rather than Nothing.
    ''' </summary>
    Dim variationListDt As New DataTable
    Dim swatchVariantAttribute As String
    Dim variactionDt As New DataTable
    ''' <summary>
    ''' With no As clause this field is typed Object, so any value can be stored here and its
    ''' members are not checked at compile time.
    ''' </summary>
    Dim productInfo
    ''' <summary>
    ''' This helper form and picture editor are created once with the feed form and reused. Nothing
    ''' here gives the helper form a parent or adds the editor to it.
    ''' </summary>
    Dim imgform As New System.Windows.Forms.Form
    Dim imgbox As New DevExpress.XtraEditors.PictureEdit
    Dim varentMatchDt As New DataTable ''variant name match table
    ''' <summary>
    ''' The element type has the same name as the field, and the list stays Nothing until assigned.
    ''' </summary>
    Dim variantNameList As List(Of variantNameList)
    Dim mainImageUrl As String
    ''' <summary>
    ''' Starts as "Add", so code that branches on this value treats the form as adding until
    ''' something sets another value.
    ''' </summary>
    Dim actionType As String = "Add"
    Dim NewfilePath As String
    ''' <summary>
    ''' Holds a ribbon hit-test result and stays Nothing until one is stored.
    ''' </summary>
    Dim dragItemHitInfo As DevExpress.XtraBars.Ribbon.ViewInfo.RibbonHitInfo
    ''' <summary>
    ''' This gallery group is created with the form, unlike pictureGroup, which stays Nothing until
    ''' assigned.
    ''' </summary>
    Dim variantImGroup As New DevExpress.XtraBars.Ribbon.GalleryItemGroup
End Class

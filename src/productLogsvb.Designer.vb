<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class productLogsvb
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.boundTypeCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.nameLikeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.upcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.itemIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TimeCo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Np = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.AllPages = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Allgc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.outBoundPage = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.outGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.inBoundPage = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.inGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.orderDetailPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.boundTypeCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nameLikeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeCo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Np, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Np.SuspendLayout()
        Me.AllPages.SuspendLayout()
        CType(Me.Allgc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.outBoundPage.SuspendLayout()
        CType(Me.outGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.inBoundPage.SuspendLayout()
        CType(Me.inGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderDetailPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.searchBtn)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.boundTypeCb)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.nameLikeTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.upcTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.itemIdTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.skuTxt)
        Me.GroupControl2.Controls.Add(Me.TimeCo)
        Me.GroupControl2.Location = New System.Drawing.Point(3, -3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1218, 150)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "search"
        '
        'searchBtn
        '
        Me.searchBtn.ImageUri.Uri = "Zoom"
        Me.searchBtn.Location = New System.Drawing.Point(441, 62)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(110, 35)
        Me.searchBtn.TabIndex = 12
        Me.searchBtn.Text = "Search"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(212, 60)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Type:"
        '
        'boundTypeCb
        '
        Me.boundTypeCb.EditValue = "Inbound"
        Me.boundTypeCb.Location = New System.Drawing.Point(256, 58)
        Me.boundTypeCb.Name = "boundTypeCb"
        Me.boundTypeCb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.boundTypeCb.Properties.Items.AddRange(New Object() {"All", "Inbound", "OutBound"})
        Me.boundTypeCb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.boundTypeCb.Size = New System.Drawing.Size(159, 20)
        Me.boundTypeCb.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(212, 86)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Time In:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(203, 36)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Name like:"
        '
        'nameLikeTxt
        '
        Me.nameLikeTxt.Location = New System.Drawing.Point(256, 33)
        Me.nameLikeTxt.Name = "nameLikeTxt"
        Me.nameLikeTxt.Size = New System.Drawing.Size(159, 20)
        Me.nameLikeTxt.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(34, 84)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "upc:"
        '
        'upcTxt
        '
        Me.upcTxt.Location = New System.Drawing.Point(60, 82)
        Me.upcTxt.Name = "upcTxt"
        Me.upcTxt.Size = New System.Drawing.Size(111, 20)
        Me.upcTxt.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "item Id:"
        '
        'itemIdTxt
        '
        Me.itemIdTxt.AllowDrop = True
        Me.itemIdTxt.Location = New System.Drawing.Point(60, 58)
        Me.itemIdTxt.Name = "itemIdTxt"
        Me.itemIdTxt.Size = New System.Drawing.Size(111, 20)
        Me.itemIdTxt.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(36, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "sku:"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(60, 33)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Size = New System.Drawing.Size(111, 20)
        Me.skuTxt.TabIndex = 1
        '
        'TimeCo
        '
        Me.TimeCo.EditValue = "All"
        Me.TimeCo.Location = New System.Drawing.Point(256, 84)
        Me.TimeCo.Name = "TimeCo"
        Me.TimeCo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TimeCo.Properties.Items.AddRange(New Object() {"Today", "7 days", "30 days", "All"})
        Me.TimeCo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.TimeCo.Size = New System.Drawing.Size(159, 20)
        Me.TimeCo.TabIndex = 0
        '
        'Np
        '
        Me.Np.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Np.Controls.Add(Me.AllPages)
        Me.Np.Controls.Add(Me.outBoundPage)
        Me.Np.Controls.Add(Me.inBoundPage)
        Me.Np.Location = New System.Drawing.Point(3, 153)
        Me.Np.Name = "Np"
        Me.Np.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.AllPages, Me.inBoundPage, Me.outBoundPage})
        Me.Np.RegularSize = New System.Drawing.Size(1220, 530)
        Me.Np.SelectedPage = Me.AllPages
        Me.Np.Size = New System.Drawing.Size(1220, 530)
        Me.Np.TabIndex = 3
        '
        'AllPages
        '
        Me.AllPages.Caption = "All"
        Me.AllPages.Controls.Add(Me.Allgc)
        Me.AllPages.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.AllPages.Name = "AllPages"
        Me.AllPages.Size = New System.Drawing.Size(1140, 470)
        '
        'Allgc
        '
        Me.Allgc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Allgc.Location = New System.Drawing.Point(0, 0)
        Me.Allgc.MainView = Me.GridView2
        Me.Allgc.Name = "Allgc"
        Me.Allgc.Size = New System.Drawing.Size(1140, 470)
        Me.Allgc.TabIndex = 1
        Me.Allgc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.Allgc
        Me.GridView2.Name = "GridView2"
        '
        'outBoundPage
        '
        Me.outBoundPage.Caption = "outBound"
        Me.outBoundPage.Controls.Add(Me.outGc)
        Me.outBoundPage.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outBoundPage.Name = "outBoundPage"
        Me.outBoundPage.Size = New System.Drawing.Size(1140, 470)
        '
        'outGc
        '
        Me.outGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.outGc.Location = New System.Drawing.Point(0, 0)
        Me.outGc.MainView = Me.GridView1
        Me.outGc.Name = "outGc"
        Me.outGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2})
        Me.outGc.Size = New System.Drawing.Size(1140, 470)
        Me.outGc.TabIndex = 2
        Me.outGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn33, Me.GridColumn34, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn36, Me.GridColumn37})
        Me.GridView1.GridControl = Me.outGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.RowHeight = 50
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "id"
        Me.GridColumn17.FieldName = "id"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        Me.GridColumn17.Width = 28
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "picture"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.GridColumn18.FieldName = "Picture"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 54
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "OrderId"
        Me.GridColumn33.FieldName = "orderId"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 3
        Me.GridColumn33.Width = 48
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "tracking"
        Me.GridColumn34.FieldName = "trackingNumber"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 2
        Me.GridColumn34.Width = 74
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "time"
        Me.GridColumn19.FieldName = "time"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        Me.GridColumn19.Width = 48
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "ItemId"
        Me.GridColumn20.FieldName = "itemId"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 6
        Me.GridColumn20.Width = 54
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "quantity"
        Me.GridColumn21.FieldName = "quantity"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        Me.GridColumn21.Width = 47
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Balance"
        Me.GridColumn22.FieldName = "remainingQty"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        Me.GridColumn22.Width = 47
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "sku"
        Me.GridColumn23.FieldName = "sku"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 7
        Me.GridColumn23.Width = 47
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "upc"
        Me.GridColumn24.FieldName = "upc"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 42
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "productName"
        Me.GridColumn25.FieldName = "productName"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        Me.GridColumn25.Width = 84
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "color"
        Me.GridColumn26.FieldName = "color"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 11
        Me.GridColumn26.Width = 42
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "size"
        Me.GridColumn27.FieldName = "size"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 12
        Me.GridColumn27.Width = 42
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "model"
        Me.GridColumn28.FieldName = "model"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 13
        Me.GridColumn28.Width = 55
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "warehouseId"
        Me.GridColumn29.FieldName = "warehouseId"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 15
        Me.GridColumn29.Width = 39
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "operator"
        Me.GridColumn30.FieldName = "operator"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 18
        Me.GridColumn30.Width = 86
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "imgPath"
        Me.GridColumn31.FieldName = "imgPath"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 14
        Me.GridColumn31.Width = 42
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "weight"
        Me.GridColumn32.FieldName = "weight"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 16
        Me.GridColumn32.Width = 53
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "sellerId"
        Me.GridColumn36.FieldName = "sellerId"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Width = 58
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "storeName"
        Me.GridColumn37.FieldName = "storeName"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 17
        '
        'inBoundPage
        '
        Me.inBoundPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.inBoundPage.Caption = "inBound"
        Me.inBoundPage.Controls.Add(Me.inGc)
        Me.inBoundPage.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.inBoundPage.Name = "inBoundPage"
        Me.inBoundPage.PageText = ""
        Me.inBoundPage.Size = New System.Drawing.Size(1140, 470)
        '
        'inGc
        '
        Me.inGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.inGc.Location = New System.Drawing.Point(0, 0)
        Me.inGc.MainView = Me.GridView3
        Me.inGc.Name = "inGc"
        Me.inGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.inGc.Size = New System.Drawing.Size(1140, 470)
        Me.inGc.TabIndex = 1
        Me.inGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn16, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn35, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.GridView3.GridControl = Me.inGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.RowHeight = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 39
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "picture"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn16.FieldName = "Picture"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "time"
        Me.GridColumn2.FieldName = "time"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 67
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "ItemId"
        Me.GridColumn3.FieldName = "ItemId"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 76
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "quantity"
        Me.GridColumn4.FieldName = "quantity"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 66
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Banlence"
        Me.GridColumn5.FieldName = "inventoryQuantity"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 66
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "sku"
        Me.GridColumn6.FieldName = "sku"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 66
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "upc"
        Me.GridColumn7.FieldName = "upc"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 58
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "productName"
        Me.GridColumn8.FieldName = "productName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 115
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "color"
        Me.GridColumn9.FieldName = "color"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 59
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "size"
        Me.GridColumn10.FieldName = "size"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        Me.GridColumn10.Width = 59
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "model"
        Me.GridColumn11.FieldName = "model"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 11
        Me.GridColumn11.Width = 77
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "batch id"
        Me.GridColumn12.FieldName = "batch_id"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        Me.GridColumn12.Width = 54
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "warehouseId"
        Me.GridColumn35.FieldName = "warehouseId"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 13
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "operator"
        Me.GridColumn13.FieldName = "batchCreationBy"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 16
        Me.GridColumn13.Width = 69
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "imgPath"
        Me.GridColumn14.FieldName = "imgPath"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 14
        Me.GridColumn14.Width = 59
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "weight"
        Me.GridColumn15.FieldName = "weight"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 15
        Me.GridColumn15.Width = 60
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.orderDetailPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'orderDetailPnl
        '
        Me.orderDetailPnl.Controls.Add(Me.DockPanel1_Container)
        Me.orderDetailPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDetailPnl.ID = New System.Guid("c267e466-b049-42c6-b67c-c3e2cc3a75a5")
        Me.orderDetailPnl.Location = New System.Drawing.Point(392, 0)
        Me.orderDetailPnl.Name = "orderDetailPnl"
        Me.orderDetailPnl.OriginalSize = New System.Drawing.Size(841, 200)
        Me.orderDetailPnl.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDetailPnl.SavedIndex = 0
        Me.orderDetailPnl.Size = New System.Drawing.Size(841, 695)
        Me.orderDetailPnl.Text = "order detail"
        Me.orderDetailPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(832, 668)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderViewer1.Location = New System.Drawing.Point(0, 0)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(832, 668)
        Me.OrderViewer1.TabIndex = 0
        '
        'productLogsvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1233, 695)
        Me.Controls.Add(Me.Np)
        Me.Controls.Add(Me.GroupControl2)
        Me.Name = "productLogsvb"
        Me.Text = "inventory Log"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.boundTypeCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nameLikeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeCo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Np, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Np.ResumeLayout(False)
        Me.AllPages.ResumeLayout(False)
        CType(Me.Allgc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.outBoundPage.ResumeLayout(False)
        CType(Me.outGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.inBoundPage.ResumeLayout(False)
        CType(Me.inGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderDetailPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Np As DevExpress.XtraBars.Navigation.NavigationPane
    Friend WithEvents AllPages As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Allgc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents outBoundPage As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents inBoundPage As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents inGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TimeCo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents boundTypeCb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nameLikeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents upcTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents itemIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents outGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents orderDetailPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents OrderViewer1 As orderViewer
End Class

Partial Class exportOrderList
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(exportOrderList))
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.subOrderGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.weightCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.isReporctCb = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.itemTitleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.batchIdLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.phoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.nameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.upcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.usernameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.orderListGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.查看订单ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.申报数据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.IdCardSearch = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.idCardGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.addItem = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.addItemBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addItemQty = New DevExpress.XtraEditors.TextEdit()
        Me.addItemSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.customReportPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.deleteReportBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.TaxAmount = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.customWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomBatchIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomProvinceCityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomChanelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomAddressTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPhoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomBuyerNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.customReportBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.CustomGoodsGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除改行ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.增加商品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.subBC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ccTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.subCC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.customIdCardId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.idSearchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.idBackPb = New DevExpress.XtraEditors.PictureEdit()
        Me.idFrontPb = New DevExpress.XtraEditors.PictureEdit()
        Me.CustomIdExpTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomIdCardNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomIdCardNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.orderDeatailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.orderLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.operatorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.creationTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.creationTimeTxtxz = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.platformNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.rNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.provinceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.rTelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NickNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.userIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subOrderGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.batchIdLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usernameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IdCardSearch.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.idCardGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.addItem.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.addItemQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addItemSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.customReportPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.customWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProvinceCityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomChanelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomAddressTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomBuyerNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.CustomGoodsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.customIdCardId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idBackPb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idFrontPb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomIdExpTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomIdCardNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomIdCardNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderDeatailPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creationTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.platformNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.provinceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rTelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NickNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn27, Me.GridColumn28, Me.GridColumn20, Me.GridColumn21, Me.GridColumn32, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        Me.GridView5.GridControl = Me.subOrderGc
        Me.GridView5.Name = "GridView5"
        Me.GridView5.RowHeight = 30
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "upc"
        Me.GridColumn19.FieldName = "upc"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 85
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "sku"
        Me.GridColumn27.FieldName = "sku"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 54
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "图片"
        Me.GridColumn28.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.GridColumn28.FieldName = "picture"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 45
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "产品名称"
        Me.GridColumn20.FieldName = "itemName"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        Me.GridColumn20.Width = 149
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "颜色"
        Me.GridColumn21.FieldName = "color"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        Me.GridColumn21.Width = 136
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "尺寸"
        Me.GridColumn32.FieldName = "size"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 4
        Me.GridColumn32.Width = 82
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "型号"
        Me.GridColumn22.FieldName = "model"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        Me.GridColumn22.Width = 136
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "数量"
        Me.GridColumn23.FieldName = "qty"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 7
        Me.GridColumn23.Width = 149
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "父id"
        Me.GridColumn24.FieldName = "parentId"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'subOrderGc
        '
        Me.subOrderGc.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode2.LevelTemplate = Me.GridView5
        GridLevelNode2.RelationName = "包裹内商品"
        Me.subOrderGc.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2})
        Me.subOrderGc.Location = New System.Drawing.Point(2, 20)
        Me.subOrderGc.MainView = Me.GridView2
        Me.subOrderGc.Name = "subOrderGc"
        Me.subOrderGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemPictureEdit2})
        Me.subOrderGc.Size = New System.Drawing.Size(1195, 450)
        Me.subOrderGc.TabIndex = 0
        Me.subOrderGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView5})
        '
        'GridView2
        '
        Me.GridView2.AppearancePrint.Row.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridView2.AppearancePrint.Row.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn26, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn25, Me.GridColumn30, Me.GridColumn29, Me.GridColumn31})
        Me.GridView2.GridControl = Me.subOrderGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 30
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "id"
        Me.GridColumn15.FieldName = "id"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 47
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "快递单号"
        Me.GridColumn26.FieldName = "trackingNumber"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 1
        Me.GridColumn26.Width = 116
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "用户id"
        Me.GridColumn16.FieldName = "userName"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        Me.GridColumn16.Width = 85
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "姓名"
        Me.GridColumn17.FieldName = "name"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        Me.GridColumn17.Width = 94
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "电话"
        Me.GridColumn18.FieldName = "phone"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        Me.GridColumn18.Width = 187
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "地址"
        Me.GridColumn25.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn25.FieldName = "address"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 5
        Me.GridColumn25.Width = 235
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "来源平台"
        Me.GridColumn30.FieldName = "platformName"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "平台订单号"
        Me.GridColumn29.FieldName = "orderSn"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 7
        Me.GridColumn29.Width = 132
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "备注"
        Me.GridColumn31.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn31.FieldName = "note"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 8
        Me.GridColumn31.Width = 219
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.weightCheckBox)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.isReporctCb)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.itemTitleTxt)
        Me.GroupControl1.Controls.Add(Me.batchIdLookUp)
        Me.GroupControl1.Controls.Add(Me.orderIdTxt)
        Me.GroupControl1.Controls.Add(Me.trackNumTxt)
        Me.GroupControl1.Controls.Add(Me.phoneTxt)
        Me.GroupControl1.Controls.Add(Me.nameTxt)
        Me.GroupControl1.Controls.Add(Me.upcTxt)
        Me.GroupControl1.Controls.Add(Me.skuTxt)
        Me.GroupControl1.Controls.Add(Me.usernameTxt)
        Me.GroupControl1.Controls.Add(Me.searchBtn)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 1)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1137, 133)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "搜索框"
        '
        'weightCheckBox
        '
        Me.weightCheckBox.AutoSize = True
        Me.weightCheckBox.Location = New System.Drawing.Point(521, 66)
        Me.weightCheckBox.Name = "weightCheckBox"
        Me.weightCheckBox.Size = New System.Drawing.Size(62, 17)
        Me.weightCheckBox.TabIndex = 32
        Me.weightCheckBox.Text = "无重量"
        Me.weightCheckBox.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(454, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "申报状态："
        '
        'isReporctCb
        '
        Me.isReporctCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.isReporctCb.FormattingEnabled = True
        Me.isReporctCb.Items.AddRange(New Object() {"", "未申报", "已申报"})
        Me.isReporctCb.Location = New System.Drawing.Point(521, 37)
        Me.isReporctCb.Name = "isReporctCb"
        Me.isReporctCb.Size = New System.Drawing.Size(88, 21)
        Me.isReporctCb.TabIndex = 30
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1178, 88)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(118, 40)
        Me.SimpleButton1.TabIndex = 30
        Me.SimpleButton1.Text = "exportExcel"
        '
        'itemTitleTxt
        '
        Me.itemTitleTxt.Location = New System.Drawing.Point(30, 87)
        Me.itemTitleTxt.Name = "itemTitleTxt"
        Me.itemTitleTxt.Properties.NullValuePrompt = "产品名称（相似查询）"
        Me.itemTitleTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.itemTitleTxt.Size = New System.Drawing.Size(127, 20)
        Me.itemTitleTxt.TabIndex = 29
        '
        'batchIdLookUp
        '
        Me.batchIdLookUp.EditValue = ""
        Me.batchIdLookUp.Location = New System.Drawing.Point(323, 89)
        Me.batchIdLookUp.Name = "batchIdLookUp"
        Me.batchIdLookUp.Properties.Appearance.Options.UseTextOptions = True
        Me.batchIdLookUp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.batchIdLookUp.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.batchIdLookUp.Properties.AppearanceFocused.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.batchIdLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.batchIdLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.batchIdLookUp.Properties.NullText = "批次号"
        Me.batchIdLookUp.Properties.NullValuePrompt = "order Status"
        Me.batchIdLookUp.Properties.View = Me.SearchLookUpEdit1View
        Me.batchIdLookUp.Size = New System.Drawing.Size(127, 20)
        Me.batchIdLookUp.TabIndex = 28
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn38, Me.GridColumn39})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "批次号"
        Me.GridColumn34.FieldName = "batchId"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 0
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "清关方式"
        Me.GridColumn35.FieldName = "type"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "限制包裹数"
        Me.GridColumn36.FieldName = "maxName"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 2
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "开放状态"
        Me.GridColumn38.FieldName = "isClosed"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 3
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "创建时间"
        Me.GridColumn39.FieldName = "creationTime"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 4
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(30, 37)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Properties.NullValuePrompt = "订单号"
        Me.orderIdTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.orderIdTxt.Size = New System.Drawing.Size(127, 20)
        Me.orderIdTxt.TabIndex = 27
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(176, 89)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Properties.NullValuePrompt = "跟踪号码"
        Me.trackNumTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.trackNumTxt.Size = New System.Drawing.Size(127, 20)
        Me.trackNumTxt.TabIndex = 26
        '
        'phoneTxt
        '
        Me.phoneTxt.Location = New System.Drawing.Point(176, 63)
        Me.phoneTxt.Name = "phoneTxt"
        Me.phoneTxt.Properties.NullValuePrompt = "收件人电话"
        Me.phoneTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.phoneTxt.Size = New System.Drawing.Size(127, 20)
        Me.phoneTxt.TabIndex = 25
        '
        'nameTxt
        '
        Me.nameTxt.Location = New System.Drawing.Point(176, 37)
        Me.nameTxt.Name = "nameTxt"
        Me.nameTxt.Properties.NullValuePrompt = "收件人姓名"
        Me.nameTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.nameTxt.Size = New System.Drawing.Size(127, 20)
        Me.nameTxt.TabIndex = 24
        '
        'upcTxt
        '
        Me.upcTxt.Location = New System.Drawing.Point(323, 63)
        Me.upcTxt.Name = "upcTxt"
        Me.upcTxt.Properties.NullValuePrompt = "upc"
        Me.upcTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.upcTxt.Size = New System.Drawing.Size(127, 20)
        Me.upcTxt.TabIndex = 23
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(323, 37)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Properties.NullValuePrompt = "sku"
        Me.skuTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.skuTxt.Size = New System.Drawing.Size(127, 20)
        Me.skuTxt.TabIndex = 22
        '
        'usernameTxt
        '
        Me.usernameTxt.Location = New System.Drawing.Point(30, 63)
        Me.usernameTxt.Name = "usernameTxt"
        Me.usernameTxt.Properties.NullValuePrompt = "用户名"
        Me.usernameTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.usernameTxt.Size = New System.Drawing.Size(127, 20)
        Me.usernameTxt.TabIndex = 21
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(457, 83)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(79, 32)
        Me.searchBtn.TabIndex = 0
        Me.searchBtn.Text = "查询"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TxtPageSize)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.BtnLast)
        Me.GroupControl2.Controls.Add(Me.PageStr)
        Me.GroupControl2.Controls.Add(Me.BtnNext)
        Me.GroupControl2.Controls.Add(Me.BtnPre)
        Me.GroupControl2.Controls.Add(Me.BtnFirst)
        Me.GroupControl2.Controls.Add(Me.orderListGc)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 140)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1303, 652)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "订单列表"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Location = New System.Drawing.Point(481, 630)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Properties.Mask.BeepOnError = True
        Me.TxtPageSize.Properties.Mask.EditMask = "d"
        Me.TxtPageSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtPageSize.Size = New System.Drawing.Size(31, 20)
        Me.TxtPageSize.TabIndex = 22
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(433, 634)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "PageSize:"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Image = CType(resources.GetObject("BtnLast.Image"), System.Drawing.Image)
        Me.BtnLast.Location = New System.Drawing.Point(745, 626)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(67, 21)
        Me.BtnLast.TabIndex = 20
        Me.BtnLast.Text = "Last"
        '
        'PageStr
        '
        Me.PageStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PageStr.Location = New System.Drawing.Point(647, 632)
        Me.PageStr.Name = "PageStr"
        Me.PageStr.Size = New System.Drawing.Size(16, 13)
        Me.PageStr.TabIndex = 19
        Me.PageStr.Text = "*/*"
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(681, 626)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(57, 21)
        Me.BtnNext.TabIndex = 18
        Me.BtnNext.Text = "Next"
        '
        'BtnPre
        '
        Me.BtnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPre.Image = CType(resources.GetObject("BtnPre.Image"), System.Drawing.Image)
        Me.BtnPre.Location = New System.Drawing.Point(579, 626)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(61, 21)
        Me.BtnPre.TabIndex = 17
        Me.BtnPre.Text = "Previous"
        '
        'BtnFirst
        '
        Me.BtnFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFirst.Image = CType(resources.GetObject("BtnFirst.Image"), System.Drawing.Image)
        Me.BtnFirst.Location = New System.Drawing.Point(521, 626)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(54, 21)
        Me.BtnFirst.TabIndex = 16
        Me.BtnFirst.Text = "First"
        '
        'orderListGc
        '
        Me.orderListGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.orderListGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderListGc.Location = New System.Drawing.Point(2, 20)
        Me.orderListGc.MainView = Me.GridView1
        Me.orderListGc.Name = "orderListGc"
        Me.orderListGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.orderListGc.Size = New System.Drawing.Size(1299, 630)
        Me.orderListGc.TabIndex = 0
        Me.orderListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.查看订单ToolStripMenuItem, Me.申报数据ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(127, 48)
        '
        '查看订单ToolStripMenuItem
        '
        Me.查看订单ToolStripMenuItem.Name = "查看订单ToolStripMenuItem"
        Me.查看订单ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.查看订单ToolStripMenuItem.Text = "查看订单"
        '
        '申报数据ToolStripMenuItem
        '
        Me.申报数据ToolStripMenuItem.Name = "申报数据ToolStripMenuItem"
        Me.申报数据ToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.申报数据ToolStripMenuItem.Text = "海关申报"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn33, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn61, Me.GridColumn11, Me.GridColumn12, Me.GridColumn37, Me.GridColumn13, Me.GridColumn14, Me.GridColumn59, Me.GridColumn60})
        Me.GridView1.GridControl = Me.orderListGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 30
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "子订单数"
        Me.GridColumn33.FieldName = "subOrderQty"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 1
        Me.GridColumn33.Width = 38
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "订单号"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "id", "{0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 67
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "用户名"
        Me.GridColumn2.FieldName = "userId"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 69
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "昵称"
        Me.GridColumn3.FieldName = "nickName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 74
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "姓名"
        Me.GridColumn4.FieldName = "name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 74
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "电话"
        Me.GridColumn5.FieldName = "phone"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 69
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "省市"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn6.FieldName = "provinceCity"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 62
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "地址"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn7.FieldName = "address"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 242
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "备注"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn8.FieldName = "orderNote"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 122
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "转单号"
        Me.GridColumn9.FieldName = "trackingNumber"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 60
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "批次号"
        Me.GridColumn10.FieldName = "batchId"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        Me.GridColumn10.Width = 44
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "渠道"
        Me.GridColumn61.FieldName = "chanel"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 11
        Me.GridColumn61.Width = 38
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "来源平台"
        Me.GridColumn11.FieldName = "platformName"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        Me.GridColumn11.Width = 48
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "订单号码"
        Me.GridColumn12.FieldName = "orderSn"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 13
        Me.GridColumn12.Width = 59
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "重量(kg)"
        Me.GridColumn37.FieldName = "weight"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "weight", "SUM={0:0.##}")})
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 14
        Me.GridColumn37.Width = 62
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "创建人"
        Me.GridColumn13.FieldName = "operator"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 15
        Me.GridColumn13.Width = 128
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "生成时间"
        Me.GridColumn14.FieldName = "creationTime"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 16
        Me.GridColumn14.Width = 72
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "申报状态"
        Me.GridColumn59.FieldName = "isReport"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Width = 43
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "idCardid"
        Me.GridColumn60.FieldName = "idCardid"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Width = 84
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.IdCardSearch, Me.addItem, Me.customReportPanel, Me.orderDeatailPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'IdCardSearch
        '
        Me.IdCardSearch.Controls.Add(Me.ControlContainer2)
        Me.IdCardSearch.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.IdCardSearch.FloatLocation = New System.Drawing.Point(587, 266)
        Me.IdCardSearch.FloatSize = New System.Drawing.Size(400, 415)
        Me.IdCardSearch.ID = New System.Guid("d9ccbf66-4b78-49a9-88eb-dea29e13067b")
        Me.IdCardSearch.Location = New System.Drawing.Point(-32768, -32768)
        Me.IdCardSearch.Name = "IdCardSearch"
        Me.IdCardSearch.OriginalSize = New System.Drawing.Size(1000, 200)
        Me.IdCardSearch.SavedIndex = 0
        Me.IdCardSearch.Size = New System.Drawing.Size(400, 415)
        Me.IdCardSearch.Text = "搜索结果"
        Me.IdCardSearch.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.idCardGc)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(392, 387)
        Me.ControlContainer2.TabIndex = 0
        '
        'idCardGc
        '
        Me.idCardGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idCardGc.Location = New System.Drawing.Point(0, 0)
        Me.idCardGc.MainView = Me.GridView4
        Me.idCardGc.Name = "idCardGc"
        Me.idCardGc.Size = New System.Drawing.Size(392, 387)
        Me.idCardGc.TabIndex = 0
        Me.idCardGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn54, Me.GridColumn62})
        Me.GridView4.GridControl = Me.idCardGc
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "id"
        Me.GridColumn55.FieldName = "id"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 0
        Me.GridColumn55.Width = 140
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "姓名"
        Me.GridColumn56.FieldName = "name"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 1
        Me.GridColumn56.Width = 277
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "身份证号码"
        Me.GridColumn57.FieldName = "idNumber"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 2
        Me.GridColumn57.Width = 277
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "到期日"
        Me.GridColumn58.FieldName = "expirationDate"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 3
        Me.GridColumn58.Width = 279
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "前"
        Me.GridColumn54.FieldName = "front"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 4
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "后"
        Me.GridColumn62.FieldName = "back"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 5
        '
        'addItem
        '
        Me.addItem.Controls.Add(Me.ControlContainer3)
        Me.addItem.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.addItem.FloatLocation = New System.Drawing.Point(538, 302)
        Me.addItem.FloatSize = New System.Drawing.Size(332, 263)
        Me.addItem.ID = New System.Guid("26c30ee8-0ca2-495e-8be2-8cf49cbdd7d0")
        Me.addItem.Location = New System.Drawing.Point(-32768, -32768)
        Me.addItem.Name = "addItem"
        Me.addItem.OriginalSize = New System.Drawing.Size(506, 200)
        Me.addItem.SavedIndex = 0
        Me.addItem.Size = New System.Drawing.Size(332, 263)
        Me.addItem.Text = "增加申报商品"
        Me.addItem.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.addItemBtn)
        Me.ControlContainer3.Controls.Add(Me.addItemQty)
        Me.ControlContainer3.Controls.Add(Me.addItemSkuTxt)
        Me.ControlContainer3.Controls.Add(Me.Label13)
        Me.ControlContainer3.Controls.Add(Me.Label12)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(324, 235)
        Me.ControlContainer3.TabIndex = 0
        '
        'addItemBtn
        '
        Me.addItemBtn.Image = CType(resources.GetObject("addItemBtn.Image"), System.Drawing.Image)
        Me.addItemBtn.Location = New System.Drawing.Point(87, 163)
        Me.addItemBtn.Name = "addItemBtn"
        Me.addItemBtn.Size = New System.Drawing.Size(146, 48)
        Me.addItemBtn.TabIndex = 5
        Me.addItemBtn.Text = "增加"
        '
        'addItemQty
        '
        Me.addItemQty.EditValue = "1"
        Me.addItemQty.Location = New System.Drawing.Point(122, 110)
        Me.addItemQty.Name = "addItemQty"
        Me.addItemQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addItemQty.Properties.Appearance.Options.UseFont = True
        Me.addItemQty.Properties.Mask.EditMask = "\d{0,5}"
        Me.addItemQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.addItemQty.Size = New System.Drawing.Size(130, 26)
        Me.addItemQty.TabIndex = 4
        '
        'addItemSkuTxt
        '
        Me.addItemSkuTxt.Location = New System.Drawing.Point(120, 46)
        Me.addItemSkuTxt.Name = "addItemSkuTxt"
        Me.addItemSkuTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addItemSkuTxt.Properties.Appearance.Options.UseFont = True
        Me.addItemSkuTxt.Size = New System.Drawing.Size(132, 26)
        Me.addItemSkuTxt.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(59, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 19)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "数量："
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(40, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 19)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "商品SKU："
        '
        'customReportPanel
        '
        Me.customReportPanel.Controls.Add(Me.ControlContainer1)
        Me.customReportPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.customReportPanel.FloatLocation = New System.Drawing.Point(2082, 116)
        Me.customReportPanel.FloatSize = New System.Drawing.Size(1330, 772)
        Me.customReportPanel.ID = New System.Guid("09506630-2029-4dbe-9875-dab97c52483f")
        Me.customReportPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.customReportPanel.Name = "customReportPanel"
        Me.customReportPanel.OriginalSize = New System.Drawing.Size(1079, 200)
        Me.customReportPanel.SavedIndex = 0
        Me.customReportPanel.Size = New System.Drawing.Size(1330, 772)
        Me.customReportPanel.Text = "海关申报"
        Me.customReportPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.deleteReportBtn)
        Me.ControlContainer1.Controls.Add(Me.GroupControl8)
        Me.ControlContainer1.Controls.Add(Me.GroupControl3)
        Me.ControlContainer1.Controls.Add(Me.customReportBtn)
        Me.ControlContainer1.Controls.Add(Me.GroupControl7)
        Me.ControlContainer1.Controls.Add(Me.GroupControl6)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1322, 744)
        Me.ControlContainer1.TabIndex = 0
        '
        'deleteReportBtn
        '
        Me.deleteReportBtn.Location = New System.Drawing.Point(1068, 7)
        Me.deleteReportBtn.Name = "deleteReportBtn"
        Me.deleteReportBtn.Size = New System.Drawing.Size(103, 50)
        Me.deleteReportBtn.TabIndex = 18
        Me.deleteReportBtn.Text = "删除申报信息"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.TaxAmount)
        Me.GroupControl8.Location = New System.Drawing.Point(600, 160)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(462, 205)
        Me.GroupControl8.TabIndex = 17
        Me.GroupControl8.Text = "税金合计"
        '
        'TaxAmount
        '
        Me.TaxAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxAmount.Appearance.Options.UseFont = True
        Me.TaxAmount.Location = New System.Drawing.Point(40, 84)
        Me.TaxAmount.Name = "TaxAmount"
        Me.TaxAmount.Size = New System.Drawing.Size(165, 39)
        Me.TaxAmount.TabIndex = 27
        Me.TaxAmount.Text = "税金合计："
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.customWeightTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Controls.Add(Me.CustomBatchIdTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.CustomProvinceCityTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.CustomChanelTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.CustomOrderIdTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.CustomAddressTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.CustomPhoneTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.CustomBuyerNameTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(7, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1055, 150)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "地址信息："
        '
        'customWeightTxt
        '
        Me.customWeightTxt.Location = New System.Drawing.Point(532, 88)
        Me.customWeightTxt.Name = "customWeightTxt"
        Me.customWeightTxt.Properties.ReadOnly = True
        Me.customWeightTxt.Size = New System.Drawing.Size(233, 20)
        Me.customWeightTxt.TabIndex = 15
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(490, 92)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl12.TabIndex = 14
        Me.LabelControl12.Text = "重量："
        '
        'CustomBatchIdTxt
        '
        Me.CustomBatchIdTxt.Location = New System.Drawing.Point(58, 75)
        Me.CustomBatchIdTxt.Name = "CustomBatchIdTxt"
        Me.CustomBatchIdTxt.Properties.ReadOnly = True
        Me.CustomBatchIdTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomBatchIdTxt.TabIndex = 13
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(6, 78)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "批次号："
        '
        'CustomProvinceCityTxt
        '
        Me.CustomProvinceCityTxt.Location = New System.Drawing.Point(298, 108)
        Me.CustomProvinceCityTxt.Name = "CustomProvinceCityTxt"
        Me.CustomProvinceCityTxt.Properties.ReadOnly = True
        Me.CustomProvinceCityTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomProvinceCityTxt.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(263, 111)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "城市："
        '
        'CustomChanelTxt
        '
        Me.CustomChanelTxt.Location = New System.Drawing.Point(58, 108)
        Me.CustomChanelTxt.Name = "CustomChanelTxt"
        Me.CustomChanelTxt.Properties.ReadOnly = True
        Me.CustomChanelTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomChanelTxt.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(18, 111)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "渠道："
        '
        'CustomOrderIdTxt
        '
        Me.CustomOrderIdTxt.Location = New System.Drawing.Point(58, 38)
        Me.CustomOrderIdTxt.Name = "CustomOrderIdTxt"
        Me.CustomOrderIdTxt.Properties.ReadOnly = True
        Me.CustomOrderIdTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomOrderIdTxt.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(4, 41)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "订单号："
        '
        'CustomAddressTxt
        '
        Me.CustomAddressTxt.Location = New System.Drawing.Point(522, 24)
        Me.CustomAddressTxt.Name = "CustomAddressTxt"
        Me.CustomAddressTxt.Properties.ReadOnly = True
        Me.CustomAddressTxt.Size = New System.Drawing.Size(357, 58)
        Me.CustomAddressTxt.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(490, 37)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "地址："
        '
        'CustomPhoneTxt
        '
        Me.CustomPhoneTxt.Location = New System.Drawing.Point(298, 69)
        Me.CustomPhoneTxt.Name = "CustomPhoneTxt"
        Me.CustomPhoneTxt.Properties.ReadOnly = True
        Me.CustomPhoneTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomPhoneTxt.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(263, 72)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "电话："
        '
        'CustomBuyerNameTxt
        '
        Me.CustomBuyerNameTxt.Location = New System.Drawing.Point(298, 35)
        Me.CustomBuyerNameTxt.Name = "CustomBuyerNameTxt"
        Me.CustomBuyerNameTxt.Properties.ReadOnly = True
        Me.CustomBuyerNameTxt.Size = New System.Drawing.Size(176, 20)
        Me.CustomBuyerNameTxt.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(263, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "姓名："
        '
        'customReportBtn
        '
        Me.customReportBtn.Location = New System.Drawing.Point(1081, 310)
        Me.customReportBtn.Name = "customReportBtn"
        Me.customReportBtn.Size = New System.Drawing.Size(103, 50)
        Me.customReportBtn.TabIndex = 16
        Me.customReportBtn.Text = "申报"
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.CustomGoodsGc)
        Me.GroupControl7.Location = New System.Drawing.Point(6, 378)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(1314, 358)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "申报商品信息："
        '
        'CustomGoodsGc
        '
        Me.CustomGoodsGc.ContextMenuStrip = Me.ContextMenuStrip2
        Me.CustomGoodsGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomGoodsGc.Location = New System.Drawing.Point(2, 20)
        Me.CustomGoodsGc.MainView = Me.GridView3
        Me.CustomGoodsGc.Name = "CustomGoodsGc"
        Me.CustomGoodsGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit3})
        Me.CustomGoodsGc.Size = New System.Drawing.Size(1310, 336)
        Me.CustomGoodsGc.TabIndex = 0
        Me.CustomGoodsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除改行ToolStripMenuItem, Me.增加商品ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(153, 70)
        '
        '删除改行ToolStripMenuItem
        '
        Me.删除改行ToolStripMenuItem.Name = "删除改行ToolStripMenuItem"
        Me.删除改行ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.删除改行ToolStripMenuItem.Text = "删除该行"
        '
        '增加商品ToolStripMenuItem
        '
        Me.增加商品ToolStripMenuItem.Name = "增加商品ToolStripMenuItem"
        Me.增加商品ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.增加商品ToolStripMenuItem.Text = "增加商品"
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn51, Me.GridColumn46, Me.GridColumn52, Me.GridColumn50, Me.GridColumn47, Me.GridColumn53, Me.subBC, Me.GridColumn48, Me.ccTax, Me.subCC, Me.GridColumn49})
        Me.GridView3.GridControl = Me.CustomGoodsGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.RowHeight = 50
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "图片"
        Me.GridColumn40.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn40.FieldName = "picture"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 0
        Me.GridColumn40.Width = 30
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "SKU"
        Me.GridColumn41.FieldName = "sku"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 43
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "UPC"
        Me.GridColumn42.FieldName = "upc"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 2
        Me.GridColumn42.Width = 50
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "名称"
        Me.GridColumn43.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn43.FieldName = "name"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 3
        Me.GridColumn43.Width = 142
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "颜色"
        Me.GridColumn44.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn44.FieldName = "color"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 4
        Me.GridColumn44.Width = 41
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "尺寸"
        Me.GridColumn45.FieldName = "size"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 5
        Me.GridColumn45.Width = 42
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "发货数量"
        Me.GridColumn51.FieldName = "qty"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qty", "SUM={0:0.##}")})
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 6
        Me.GridColumn51.Width = 45
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "备案名称"
        Me.GridColumn46.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn46.FieldName = "itemName"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 8
        Me.GridColumn46.Width = 107
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "备案编码"
        Me.GridColumn52.FieldName = "itemSku"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 9
        Me.GridColumn52.Width = 60
        '
        'GridColumn50
        '
        Me.GridColumn50.AppearanceCell.BackColor = System.Drawing.Color.Moccasin
        Me.GridColumn50.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn50.Caption = "申报数量"
        Me.GridColumn50.FieldName = "reportQty"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "reportQty", "SUM={0:0.##}")})
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 7
        Me.GridColumn50.Width = 57
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "BC单价"
        Me.GridColumn47.FieldName = "bcPrice"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 10
        Me.GridColumn47.Width = 58
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "BC税金"
        Me.GridColumn53.FieldName = "bcTax"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 11
        Me.GridColumn53.Width = 65
        '
        'subBC
        '
        Me.subBC.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.subBC.AppearanceHeader.Options.UseFont = True
        Me.subBC.Caption = "BC小计"
        Me.subBC.FieldName = "subBC"
        Me.subBC.Name = "subBC"
        Me.subBC.OptionsColumn.AllowEdit = False
        Me.subBC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "subBC", "SUM={0:0.##}")})
        Me.subBC.Visible = True
        Me.subBC.VisibleIndex = 12
        Me.subBC.Width = 62
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "CC单价"
        Me.GridColumn48.FieldName = "ccPrice"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 13
        Me.GridColumn48.Width = 44
        '
        'ccTax
        '
        Me.ccTax.Caption = "CC税金"
        Me.ccTax.FieldName = "ccTax"
        Me.ccTax.Name = "ccTax"
        Me.ccTax.OptionsColumn.AllowEdit = False
        Me.ccTax.Visible = True
        Me.ccTax.VisibleIndex = 14
        Me.ccTax.Width = 57
        '
        'subCC
        '
        Me.subCC.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.subCC.AppearanceHeader.Options.UseFont = True
        Me.subCC.Caption = "CC小计"
        Me.subCC.FieldName = "subCC"
        Me.subCC.Name = "subCC"
        Me.subCC.OptionsColumn.AllowEdit = False
        Me.subCC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "subCC", "SUM={0:0.##}")})
        Me.subCC.Visible = True
        Me.subCC.VisibleIndex = 15
        Me.subCC.Width = 70
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "单品重量"
        Me.GridColumn49.FieldName = "weight"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 16
        Me.GridColumn49.Width = 69
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl15)
        Me.GroupControl6.Controls.Add(Me.LabelControl14)
        Me.GroupControl6.Controls.Add(Me.customIdCardId)
        Me.GroupControl6.Controls.Add(Me.LabelControl13)
        Me.GroupControl6.Controls.Add(Me.idSearchBtn)
        Me.GroupControl6.Controls.Add(Me.idBackPb)
        Me.GroupControl6.Controls.Add(Me.idFrontPb)
        Me.GroupControl6.Controls.Add(Me.CustomIdExpTxt)
        Me.GroupControl6.Controls.Add(Me.LabelControl11)
        Me.GroupControl6.Controls.Add(Me.CustomIdCardNumTxt)
        Me.GroupControl6.Controls.Add(Me.LabelControl10)
        Me.GroupControl6.Controls.Add(Me.CustomIdCardNameTxt)
        Me.GroupControl6.Controls.Add(Me.LabelControl9)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 159)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(579, 206)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "身份证信息："
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(286, 89)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl15.TabIndex = 26
        Me.LabelControl15.Text = "反面："
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(16, 89)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl14.TabIndex = 25
        Me.LabelControl14.Text = "正面："
        '
        'customIdCardId
        '
        Me.customIdCardId.Location = New System.Drawing.Point(267, 32)
        Me.customIdCardId.Name = "customIdCardId"
        Me.customIdCardId.Properties.ReadOnly = True
        Me.customIdCardId.Size = New System.Drawing.Size(73, 20)
        Me.customIdCardId.TabIndex = 24
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(241, 35)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl13.TabIndex = 23
        Me.LabelControl13.Text = "id："
        '
        'idSearchBtn
        '
        Me.idSearchBtn.Image = CType(resources.GetObject("idSearchBtn.Image"), System.Drawing.Image)
        Me.idSearchBtn.Location = New System.Drawing.Point(157, 33)
        Me.idSearchBtn.Name = "idSearchBtn"
        Me.idSearchBtn.Size = New System.Drawing.Size(58, 23)
        Me.idSearchBtn.TabIndex = 22
        Me.idSearchBtn.Text = "查询"
        '
        'idBackPb
        '
        Me.idBackPb.Cursor = System.Windows.Forms.Cursors.Default
        Me.idBackPb.Location = New System.Drawing.Point(325, 85)
        Me.idBackPb.Name = "idBackPb"
        Me.idBackPb.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.idBackPb.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.idBackPb.Properties.ZoomAccelerationFactor = 1.0R
        Me.idBackPb.Size = New System.Drawing.Size(215, 116)
        Me.idBackPb.TabIndex = 21
        '
        'idFrontPb
        '
        Me.idFrontPb.Cursor = System.Windows.Forms.Cursors.Default
        Me.idFrontPb.Location = New System.Drawing.Point(52, 85)
        Me.idFrontPb.Name = "idFrontPb"
        Me.idFrontPb.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.idFrontPb.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.idFrontPb.Properties.ZoomAccelerationFactor = 1.0R
        Me.idFrontPb.Size = New System.Drawing.Size(215, 120)
        Me.idFrontPb.TabIndex = 20
        '
        'CustomIdExpTxt
        '
        Me.CustomIdExpTxt.Location = New System.Drawing.Point(412, 55)
        Me.CustomIdExpTxt.Name = "CustomIdExpTxt"
        Me.CustomIdExpTxt.Properties.ReadOnly = True
        Me.CustomIdExpTxt.Size = New System.Drawing.Size(128, 20)
        Me.CustomIdExpTxt.TabIndex = 19
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(358, 58)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "有效期："
        '
        'CustomIdCardNumTxt
        '
        Me.CustomIdCardNumTxt.Location = New System.Drawing.Point(412, 32)
        Me.CustomIdCardNumTxt.Name = "CustomIdCardNumTxt"
        Me.CustomIdCardNumTxt.Properties.ReadOnly = True
        Me.CustomIdCardNumTxt.Size = New System.Drawing.Size(128, 20)
        Me.CustomIdCardNumTxt.TabIndex = 17
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(370, 35)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "号码："
        '
        'CustomIdCardNameTxt
        '
        Me.CustomIdCardNameTxt.Location = New System.Drawing.Point(52, 36)
        Me.CustomIdCardNameTxt.Name = "CustomIdCardNameTxt"
        Me.CustomIdCardNameTxt.Size = New System.Drawing.Size(94, 20)
        Me.CustomIdCardNameTxt.TabIndex = 15
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(10, 39)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl9.TabIndex = 14
        Me.LabelControl9.Text = "姓名："
        '
        'orderDeatailPanel
        '
        Me.orderDeatailPanel.Controls.Add(Me.DockPanel1_Container)
        Me.orderDeatailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDeatailPanel.FloatSize = New System.Drawing.Size(773, 540)
        Me.orderDeatailPanel.ID = New System.Guid("20de96d7-3873-4796-a558-d21e2e7b1920")
        Me.orderDeatailPanel.Location = New System.Drawing.Point(101, 0)
        Me.orderDeatailPanel.Name = "orderDeatailPanel"
        Me.orderDeatailPanel.OriginalSize = New System.Drawing.Size(1217, 200)
        Me.orderDeatailPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDeatailPanel.SavedIndex = 0
        Me.orderDeatailPanel.Size = New System.Drawing.Size(1217, 804)
        Me.orderDeatailPanel.Text = "订单详情"
        Me.orderDeatailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl5)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl4)
        Me.DockPanel1_Container.Controls.Add(Me.GroupBox1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1208, 777)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.orderLoading)
        Me.GroupControl5.Controls.Add(Me.subOrderGc)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 134)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1199, 472)
        Me.GroupControl5.TabIndex = 2
        Me.GroupControl5.Text = "发货详情："
        '
        'orderLoading
        '
        Me.orderLoading.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.orderLoading.Appearance.Options.UseBackColor = True
        Me.orderLoading.BarAnimationElementThickness = 2
        Me.orderLoading.Location = New System.Drawing.Point(318, 219)
        Me.orderLoading.Name = "orderLoading"
        Me.orderLoading.Size = New System.Drawing.Size(246, 66)
        Me.orderLoading.TabIndex = 1
        Me.orderLoading.Text = "ProgressPanel1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Location = New System.Drawing.Point(7, 612)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(944, 157)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "订单日志"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.operatorTxt)
        Me.GroupBox1.Controls.Add(Me.creationTimeTxt)
        Me.GroupBox1.Controls.Add(Me.creationTimeTxtxz)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.orderSnTxt)
        Me.GroupBox1.Controls.Add(Me.platformNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cityTxt)
        Me.GroupBox1.Controls.Add(Me.rNoteTxt)
        Me.GroupBox1.Controls.Add(Me.provinceTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.rAddrTxt)
        Me.GroupBox1.Controls.Add(Me.rTelTxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NickNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.rNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.userIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1197, 125)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "订单基本信息"
        '
        'operatorTxt
        '
        Me.operatorTxt.Location = New System.Drawing.Point(746, 101)
        Me.operatorTxt.Name = "operatorTxt"
        Me.operatorTxt.Size = New System.Drawing.Size(143, 20)
        Me.operatorTxt.TabIndex = 41
        '
        'creationTimeTxt
        '
        Me.creationTimeTxt.Location = New System.Drawing.Point(746, 73)
        Me.creationTimeTxt.Name = "creationTimeTxt"
        Me.creationTimeTxt.Size = New System.Drawing.Size(143, 20)
        Me.creationTimeTxt.TabIndex = 40
        '
        'creationTimeTxtxz
        '
        Me.creationTimeTxtxz.AutoSize = True
        Me.creationTimeTxtxz.Location = New System.Drawing.Point(689, 104)
        Me.creationTimeTxtxz.Name = "creationTimeTxtxz"
        Me.creationTimeTxtxz.Size = New System.Drawing.Size(55, 13)
        Me.creationTimeTxtxz.TabIndex = 39
        Me.creationTimeTxtxz.Text = "操作员："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(685, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "创建时间:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(746, 46)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Size = New System.Drawing.Size(143, 20)
        Me.orderSnTxt.TabIndex = 37
        '
        'platformNameTxt
        '
        Me.platformNameTxt.Location = New System.Drawing.Point(746, 12)
        Me.platformNameTxt.Name = "platformNameTxt"
        Me.platformNameTxt.Size = New System.Drawing.Size(143, 20)
        Me.platformNameTxt.TabIndex = 36
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(685, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "订单号："
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(685, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "平台:"
        '
        'cityTxt
        '
        Me.cityTxt.Location = New System.Drawing.Point(531, 47)
        Me.cityTxt.Name = "cityTxt"
        Me.cityTxt.Size = New System.Drawing.Size(130, 20)
        Me.cityTxt.TabIndex = 33
        '
        'rNoteTxt
        '
        Me.rNoteTxt.Location = New System.Drawing.Point(380, 77)
        Me.rNoteTxt.Name = "rNoteTxt"
        Me.rNoteTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.rNoteTxt.Properties.Appearance.Options.UseForeColor = True
        Me.rNoteTxt.Size = New System.Drawing.Size(281, 45)
        Me.rNoteTxt.TabIndex = 27
        '
        'provinceTxt
        '
        Me.provinceTxt.Location = New System.Drawing.Point(531, 13)
        Me.provinceTxt.Name = "provinceTxt"
        Me.provinceTxt.Size = New System.Drawing.Size(130, 20)
        Me.provinceTxt.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(329, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "备注："
        '
        'rAddrTxt
        '
        Me.rAddrTxt.Location = New System.Drawing.Point(61, 77)
        Me.rAddrTxt.Name = "rAddrTxt"
        Me.rAddrTxt.Size = New System.Drawing.Size(248, 43)
        Me.rAddrTxt.TabIndex = 26
        '
        'rTelTxt
        '
        Me.rTelTxt.Location = New System.Drawing.Point(252, 48)
        Me.rTelTxt.Name = "rTelTxt"
        Me.rTelTxt.Size = New System.Drawing.Size(189, 20)
        Me.rTelTxt.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(214, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "电话："
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "地址："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(482, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "城市："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(482, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "省份："
        '
        'NickNameTxt
        '
        Me.NickNameTxt.Location = New System.Drawing.Point(252, 17)
        Me.NickNameTxt.Name = "NickNameTxt"
        Me.NickNameTxt.Size = New System.Drawing.Size(189, 20)
        Me.NickNameTxt.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(215, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "昵称："
        '
        'rNameTxt
        '
        Me.rNameTxt.Location = New System.Drawing.Point(61, 46)
        Me.rNameTxt.Name = "rNameTxt"
        Me.rNameTxt.Size = New System.Drawing.Size(137, 20)
        Me.rNameTxt.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "姓名："
        '
        'userIdTxt
        '
        Me.userIdTxt.Location = New System.Drawing.Point(61, 20)
        Me.userIdTxt.Name = "userIdTxt"
        Me.userIdTxt.Size = New System.Drawing.Size(137, 20)
        Me.userIdTxt.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "用户id："
        '
        'exportOrderList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1318, 804)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "exportOrderList"
        Me.Text = "母婴订单管理"
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subOrderGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.batchIdLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usernameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderListGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IdCardSearch.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        CType(Me.idCardGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.addItem.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.addItemQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addItemSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.customReportPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.customWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProvinceCityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomChanelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomAddressTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomBuyerNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.CustomGoodsGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.customIdCardId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idBackPb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idFrontPb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomIdExpTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomIdCardNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomIdCardNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderDeatailPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creationTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.platformNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.provinceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rTelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NickNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class newOrders
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newOrders))
        Me.slaveGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.orderGoodsCms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.增加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.masterGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mainAddressGroup = New DevExpress.XtraEditors.GroupControl()
        Me.wareHouse = New DevExpress.XtraEditors.SimpleButton()
        Me.rAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cityLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.provinceLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Storechannel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rTelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NickNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.userIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.addProductBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.addProdcutPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.saveItemBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.qtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.upcCodeTxt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.productListDgv = New DevExpress.XtraGrid.GridControl()
        Me.pListRightBtn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItemdeleteBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.itemListGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.subAddr = New DevExpress.XtraEditors.GroupControl()
        Me.subOrderReset = New DevExpress.XtraEditors.SimpleButton()
        Me.platFormList = New System.Windows.Forms.ComboBox()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.sCityLookup = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sProvinceLookup = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.sAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.sOrderNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sTelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sNickNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.maxNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.mainOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.createBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.shippingChanel = New System.Windows.Forms.ComboBox()
        Me.batchIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.mallAddressTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.mallOrderInfoGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.mallOrderSearchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.mallOrderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.submitOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderPlatformGroup = New DevExpress.XtraEditors.GroupControl()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.platformCombox = New System.Windows.Forms.ComboBox()
        Me.mainOrderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.successLabel = New System.Windows.Forms.Label()
        Me.enableBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.oldTrack = New System.Windows.Forms.TextBox()
        CType(Me.slaveGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderGoodsCms.SuspendLayout()
        CType(Me.masterGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainAddressGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainAddressGroup.SuspendLayout()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.provinceLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rTelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NickNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.addProdcutPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.productListDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pListRightBtn.SuspendLayout()
        CType(Me.itemListGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.subAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.subAddr.SuspendLayout()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sCityLookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sProvinceLookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sOrderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sTelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNickNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.maxNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.batchIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.mallAddressTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.mallOrderInfoGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.mallOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderPlatformGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderPlatformGroup.SuspendLayout()
        CType(Me.mainOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'slaveGv
        '
        Me.slaveGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn27, Me.GridColumn28, Me.GridColumn20, Me.GridColumn21, Me.GridColumn38, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        Me.slaveGv.GridControl = Me.GridControl1
        Me.slaveGv.Name = "slaveGv"
        Me.slaveGv.RowHeight = 30
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "upc"
        Me.GridColumn19.FieldName = "upc"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 150
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "sku"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn27.FieldName = "sku"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 77
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "图片"
        Me.GridColumn28.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.GridColumn28.FieldName = "picture"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 64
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
        Me.GridColumn20.Width = 262
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "颜色"
        Me.GridColumn21.FieldName = "color"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        Me.GridColumn21.Width = 262
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "尺寸"
        Me.GridColumn38.FieldName = "size"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 5
        Me.GridColumn38.Width = 137
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "型号"
        Me.GridColumn22.FieldName = "model"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        Me.GridColumn22.Width = 262
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "数量"
        Me.GridColumn23.FieldName = "qty"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 7
        Me.GridColumn23.Width = 281
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "父id"
        Me.GridColumn24.FieldName = "parentId"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.orderGoodsCms
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.LevelTemplate = Me.slaveGv
        GridLevelNode1.RelationName = "包裹内商品"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(2, 21)
        Me.GridControl1.MainView = Me.masterGv
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemPictureEdit2, Me.RepositoryItemTextEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1408, 633)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.masterGv, Me.slaveGv})
        '
        'orderGoodsCms
        '
        Me.orderGoodsCms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem, Me.增加ToolStripMenuItem})
        Me.orderGoodsCms.Name = "orderGoodsCms"
        Me.orderGoodsCms.Size = New System.Drawing.Size(101, 48)
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.删除ToolStripMenuItem.Text = "删除"
        '
        '增加ToolStripMenuItem
        '
        Me.增加ToolStripMenuItem.Name = "增加ToolStripMenuItem"
        Me.增加ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.增加ToolStripMenuItem.Text = "增加"
        '
        'masterGv
        '
        Me.masterGv.AppearancePrint.Row.BackColor = System.Drawing.Color.AntiqueWhite
        Me.masterGv.AppearancePrint.Row.Options.UseBackColor = True
        Me.masterGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn26, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn30, Me.GridColumn29, Me.GridColumn18})
        Me.masterGv.GridControl = Me.GridControl1
        Me.masterGv.Name = "masterGv"
        Me.masterGv.OptionsView.ShowGroupPanel = False
        Me.masterGv.RowHeight = 30
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "id"
        Me.GridColumn13.FieldName = "id"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn13.Width = 47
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
        'GridColumn14
        '
        Me.GridColumn14.Caption = "用户id"
        Me.GridColumn14.FieldName = "userName"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 85
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "姓名"
        Me.GridColumn15.FieldName = "name"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 94
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "电话"
        Me.GridColumn16.FieldName = "phone"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 187
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "地址"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn17.FieldName = "address"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 235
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
        'GridColumn18
        '
        Me.GridColumn18.Caption = "备注"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn18.FieldName = "note"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 8
        Me.GridColumn18.Width = 219
        '
        'mainAddressGroup
        '
        Me.mainAddressGroup.Controls.Add(Me.wareHouse)
        Me.mainAddressGroup.Controls.Add(Me.rAddrTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label19)
        Me.mainAddressGroup.Controls.Add(Me.cityLookUp)
        Me.mainAddressGroup.Controls.Add(Me.provinceLookUp)
        Me.mainAddressGroup.Controls.Add(Me.rNoteTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label7)
        Me.mainAddressGroup.Controls.Add(Me.rTelTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label6)
        Me.mainAddressGroup.Controls.Add(Me.Label5)
        Me.mainAddressGroup.Controls.Add(Me.Label4)
        Me.mainAddressGroup.Controls.Add(Me.NickNameTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label3)
        Me.mainAddressGroup.Controls.Add(Me.rNameTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label2)
        Me.mainAddressGroup.Controls.Add(Me.userIdTxt)
        Me.mainAddressGroup.Controls.Add(Me.Label1)
        Me.mainAddressGroup.Enabled = False
        Me.mainAddressGroup.Location = New System.Drawing.Point(603, 14)
        Me.mainAddressGroup.Name = "mainAddressGroup"
        Me.mainAddressGroup.Size = New System.Drawing.Size(713, 141)
        Me.mainAddressGroup.TabIndex = 0
        Me.mainAddressGroup.Text = "地址信息："
        '
        'wareHouse
        '
        Me.wareHouse.Image = CType(resources.GetObject("wareHouse.Image"), System.Drawing.Image)
        Me.wareHouse.Location = New System.Drawing.Point(10, 22)
        Me.wareHouse.Name = "wareHouse"
        Me.wareHouse.Size = New System.Drawing.Size(29, 38)
        Me.wareHouse.TabIndex = 16
        '
        'rAddrTxt
        '
        Me.rAddrTxt.Location = New System.Drawing.Point(519, 20)
        Me.rAddrTxt.Name = "rAddrTxt"
        Me.rAddrTxt.Size = New System.Drawing.Size(185, 46)
        Me.rAddrTxt.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(483, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 14)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "地址："
        '
        'cityLookUp
        '
        Me.cityLookUp.EditValue = ""
        Me.cityLookUp.Location = New System.Drawing.Point(317, 100)
        Me.cityLookUp.Name = "cityLookUp"
        Me.cityLookUp.Properties.Appearance.Options.UseTextOptions = True
        Me.cityLookUp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cityLookUp.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cityLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        Me.cityLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cityLookUp.Properties.NullText = "city"
        Me.cityLookUp.Properties.View = Me.GridView1
        Me.cityLookUp.Size = New System.Drawing.Size(160, 20)
        Me.cityLookUp.TabIndex = 6
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn37, Me.GridColumn1})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "id"
        Me.GridColumn37.FieldName = "id"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "city"
        Me.GridColumn1.FieldName = "city"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'provinceLookUp
        '
        Me.provinceLookUp.EditValue = ""
        Me.provinceLookUp.Location = New System.Drawing.Point(103, 100)
        Me.provinceLookUp.Name = "provinceLookUp"
        Me.provinceLookUp.Properties.Appearance.Options.UseTextOptions = True
        Me.provinceLookUp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.provinceLookUp.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.provinceLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        Me.provinceLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.provinceLookUp.Properties.NullText = "province"
        Me.provinceLookUp.Properties.View = Me.GridView6
        Me.provinceLookUp.Size = New System.Drawing.Size(160, 20)
        Me.provinceLookUp.TabIndex = 5
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Storechannel})
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'Storechannel
        '
        Me.Storechannel.Caption = "province"
        Me.Storechannel.FieldName = "province"
        Me.Storechannel.Name = "Storechannel"
        Me.Storechannel.Visible = True
        Me.Storechannel.VisibleIndex = 0
        '
        'rNoteTxt
        '
        Me.rNoteTxt.Location = New System.Drawing.Point(519, 73)
        Me.rNoteTxt.Name = "rNoteTxt"
        Me.rNoteTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.rNoteTxt.Properties.Appearance.Options.UseForeColor = True
        Me.rNoteTxt.Size = New System.Drawing.Size(185, 62)
        Me.rNoteTxt.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(483, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 14)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "备注："
        '
        'rTelTxt
        '
        Me.rTelTxt.Location = New System.Drawing.Point(317, 62)
        Me.rTelTxt.Name = "rTelTxt"
        Me.rTelTxt.Size = New System.Drawing.Size(160, 20)
        Me.rTelTxt.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(273, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "电话："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(273, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "城市："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(45, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "省份："
        '
        'NickNameTxt
        '
        Me.NickNameTxt.Location = New System.Drawing.Point(317, 30)
        Me.NickNameTxt.Name = "NickNameTxt"
        Me.NickNameTxt.Size = New System.Drawing.Size(160, 20)
        Me.NickNameTxt.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(274, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "昵称："
        '
        'rNameTxt
        '
        Me.rNameTxt.Location = New System.Drawing.Point(103, 62)
        Me.rNameTxt.Name = "rNameTxt"
        Me.rNameTxt.Size = New System.Drawing.Size(160, 20)
        Me.rNameTxt.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "姓名："
        '
        'userIdTxt
        '
        Me.userIdTxt.Location = New System.Drawing.Point(103, 29)
        Me.userIdTxt.Name = "userIdTxt"
        Me.userIdTxt.Size = New System.Drawing.Size(160, 20)
        Me.userIdTxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "用户id："
        '
        'addProductBtn
        '
        Me.addProductBtn.Image = CType(resources.GetObject("addProductBtn.Image"), System.Drawing.Image)
        Me.addProductBtn.Location = New System.Drawing.Point(1315, 107)
        Me.addProductBtn.Name = "addProductBtn"
        Me.addProductBtn.Size = New System.Drawing.Size(103, 46)
        Me.addProductBtn.TabIndex = 9
        Me.addProductBtn.Text = "增加包裹"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(14, 159)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1412, 656)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "发货详情："
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.addProdcutPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer1)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.ID = New System.Guid("09d3ce0f-2ee6-4054-b785-dcedfccfa0d1")
        Me.DockPanel1.Location = New System.Drawing.Point(-32768, -32768)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 200)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(192, 172)
        Me.ControlContainer1.TabIndex = 0
        '
        'addProdcutPanel
        '
        Me.addProdcutPanel.Controls.Add(Me.DockPanel1_Container)
        Me.addProdcutPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.addProdcutPanel.FloatLocation = New System.Drawing.Point(386, 222)
        Me.addProdcutPanel.FloatSize = New System.Drawing.Size(844, 759)
        Me.addProdcutPanel.ID = New System.Guid("37b552fc-0bf5-4593-9c17-38dd29185b54")
        Me.addProdcutPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.addProdcutPanel.Name = "addProdcutPanel"
        Me.addProdcutPanel.OriginalSize = New System.Drawing.Size(917, 200)
        Me.addProdcutPanel.SavedIndex = 0
        Me.addProdcutPanel.Size = New System.Drawing.Size(844, 759)
        Me.addProdcutPanel.Text = "增加包裹"
        Me.addProdcutPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.saveItemBtn)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl5)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl4)
        Me.DockPanel1_Container.Controls.Add(Me.subAddr)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(836, 731)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'saveItemBtn
        '
        Me.saveItemBtn.Image = CType(resources.GetObject("saveItemBtn.Image"), System.Drawing.Image)
        Me.saveItemBtn.Location = New System.Drawing.Point(703, 677)
        Me.saveItemBtn.Name = "saveItemBtn"
        Me.saveItemBtn.Size = New System.Drawing.Size(96, 45)
        Me.saveItemBtn.TabIndex = 4
        Me.saveItemBtn.Text = "保存"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.skuTxt)
        Me.GroupControl5.Controls.Add(Me.qtyTxt)
        Me.GroupControl5.Controls.Add(Me.Label18)
        Me.GroupControl5.Controls.Add(Me.upcCodeTxt)
        Me.GroupControl5.Controls.Add(Me.Label17)
        Me.GroupControl5.Controls.Add(Me.Label16)
        Me.GroupControl5.Controls.Add(Me.TextBox1)
        Me.GroupControl5.Controls.Add(Me.Label15)
        Me.GroupControl5.Location = New System.Drawing.Point(13, 140)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(791, 140)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "扫描添加"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(414, 32)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skuTxt.Properties.Appearance.Options.UseFont = True
        Me.skuTxt.Size = New System.Drawing.Size(148, 26)
        Me.skuTxt.TabIndex = 25
        '
        'qtyTxt
        '
        Me.qtyTxt.EditValue = "1"
        Me.qtyTxt.Location = New System.Drawing.Point(415, 85)
        Me.qtyTxt.Name = "qtyTxt"
        Me.qtyTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtyTxt.Properties.Appearance.Options.UseFont = True
        Me.qtyTxt.Properties.Mask.BeepOnError = True
        Me.qtyTxt.Properties.Mask.EditMask = "[0-9A-Fa-f]+"
        Me.qtyTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.qtyTxt.Size = New System.Drawing.Size(150, 36)
        Me.qtyTxt.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(324, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 29)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "数量："
        '
        'upcCodeTxt
        '
        Me.upcCodeTxt.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upcCodeTxt.Location = New System.Drawing.Point(101, 85)
        Me.upcCodeTxt.Name = "upcCodeTxt"
        Me.upcCodeTxt.Size = New System.Drawing.Size(190, 36)
        Me.upcCodeTxt.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(35, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 29)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "UPC："
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(370, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 14)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "SKU："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(101, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(190, 22)
        Me.TextBox1.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 14)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "产品名称："
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.productListDgv)
        Me.GroupControl4.Location = New System.Drawing.Point(13, 297)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(791, 363)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "产品列表"
        '
        'productListDgv
        '
        Me.productListDgv.ContextMenuStrip = Me.pListRightBtn
        Me.productListDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.productListDgv.Location = New System.Drawing.Point(2, 21)
        Me.productListDgv.MainView = Me.itemListGv
        Me.productListDgv.Name = "productListDgv"
        Me.productListDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1})
        Me.productListDgv.Size = New System.Drawing.Size(787, 340)
        Me.productListDgv.TabIndex = 0
        Me.productListDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.itemListGv})
        '
        'pListRightBtn
        '
        Me.pListRightBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemdeleteBtn})
        Me.pListRightBtn.Name = "pListRightBtn"
        Me.pListRightBtn.Size = New System.Drawing.Size(101, 26)
        '
        'ItemdeleteBtn
        '
        Me.ItemdeleteBtn.Name = "ItemdeleteBtn"
        Me.ItemdeleteBtn.Size = New System.Drawing.Size(100, 22)
        Me.ItemdeleteBtn.Text = "删除"
        '
        'itemListGv
        '
        Me.itemListGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn4, Me.GridColumn12, Me.GridColumn10, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn25, Me.GridColumn8, Me.GridColumn9})
        Me.itemListGv.GridControl = Me.productListDgv
        Me.itemListGv.Name = "itemListGv"
        Me.itemListGv.RowHeight = 50
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "图片"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn11.FieldName = "picture"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 57
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "SKU"
        Me.GridColumn4.FieldName = "sku"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "UPC"
        Me.GridColumn12.FieldName = "upc"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "数量"
        Me.GridColumn10.FieldName = "qty"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "产品名称"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn5.FieldName = "cnName"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 164
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "颜色"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn6.FieldName = "colorCn"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 117
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "尺码"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn7.FieldName = "size"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 117
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "型号"
        Me.GridColumn25.FieldName = "model"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 9
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "重量"
        Me.GridColumn8.FieldName = "weight"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "库存数量"
        Me.GridColumn9.FieldName = "inventory"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        '
        'subAddr
        '
        Me.subAddr.Controls.Add(Me.subOrderReset)
        Me.subAddr.Controls.Add(Me.platFormList)
        Me.subAddr.Controls.Add(Me.userNameTxt)
        Me.subAddr.Controls.Add(Me.Label24)
        Me.subAddr.Controls.Add(Me.sCityLookup)
        Me.subAddr.Controls.Add(Me.sProvinceLookup)
        Me.subAddr.Controls.Add(Me.orderSnTxt)
        Me.subAddr.Controls.Add(Me.Label21)
        Me.subAddr.Controls.Add(Me.sAddrTxt)
        Me.subAddr.Controls.Add(Me.Label20)
        Me.subAddr.Controls.Add(Me.sOrderNoteTxt)
        Me.subAddr.Controls.Add(Me.Label8)
        Me.subAddr.Controls.Add(Me.sTelTxt)
        Me.subAddr.Controls.Add(Me.Label9)
        Me.subAddr.Controls.Add(Me.Label10)
        Me.subAddr.Controls.Add(Me.Label11)
        Me.subAddr.Controls.Add(Me.sNickNameTxt)
        Me.subAddr.Controls.Add(Me.Label12)
        Me.subAddr.Controls.Add(Me.sNameTxt)
        Me.subAddr.Controls.Add(Me.Label13)
        Me.subAddr.Controls.Add(Me.Label14)
        Me.subAddr.Location = New System.Drawing.Point(13, 3)
        Me.subAddr.Name = "subAddr"
        Me.subAddr.Size = New System.Drawing.Size(791, 135)
        Me.subAddr.TabIndex = 1
        Me.subAddr.Text = "地址信息："
        '
        'subOrderReset
        '
        Me.subOrderReset.Location = New System.Drawing.Point(694, 49)
        Me.subOrderReset.Name = "subOrderReset"
        Me.subOrderReset.Size = New System.Drawing.Size(75, 23)
        Me.subOrderReset.TabIndex = 25
        Me.subOrderReset.Text = "重置"
        '
        'platFormList
        '
        Me.platFormList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.platFormList.FormattingEnabled = True
        Me.platFormList.Items.AddRange(New Object() {"", "TELNELIA", "淘宝", "京东", "其他"})
        Me.platFormList.Location = New System.Drawing.Point(62, 28)
        Me.platFormList.Name = "platFormList"
        Me.platFormList.Size = New System.Drawing.Size(130, 22)
        Me.platFormList.TabIndex = 24
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(425, 29)
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Size = New System.Drawing.Size(124, 20)
        Me.userNameTxt.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(378, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 14)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "用户id："
        '
        'sCityLookup
        '
        Me.sCityLookup.EditValue = ""
        Me.sCityLookup.Location = New System.Drawing.Point(243, 102)
        Me.sCityLookup.Name = "sCityLookup"
        Me.sCityLookup.Properties.Appearance.Options.UseTextOptions = True
        Me.sCityLookup.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sCityLookup.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sCityLookup.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        Me.sCityLookup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sCityLookup.Properties.NullText = "city"
        Me.sCityLookup.Properties.View = Me.GridView3
        Me.sCityLookup.Size = New System.Drawing.Size(137, 20)
        Me.sCityLookup.TabIndex = 16
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "city"
        Me.GridColumn3.FieldName = "city"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'sProvinceLookup
        '
        Me.sProvinceLookup.EditValue = ""
        Me.sProvinceLookup.Location = New System.Drawing.Point(62, 102)
        Me.sProvinceLookup.Name = "sProvinceLookup"
        Me.sProvinceLookup.Properties.Appearance.Options.UseTextOptions = True
        Me.sProvinceLookup.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sProvinceLookup.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sProvinceLookup.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
        Me.sProvinceLookup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sProvinceLookup.Properties.NullText = "province"
        Me.sProvinceLookup.Properties.View = Me.GridView4
        Me.sProvinceLookup.Size = New System.Drawing.Size(137, 20)
        Me.sProvinceLookup.TabIndex = 16
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "province"
        Me.GridColumn2.FieldName = "province"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(243, 29)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Size = New System.Drawing.Size(124, 20)
        Me.orderSnTxt.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(201, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 14)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "订单号："
        '
        'sAddrTxt
        '
        Me.sAddrTxt.Location = New System.Drawing.Point(386, 76)
        Me.sAddrTxt.Name = "sAddrTxt"
        Me.sAddrTxt.Size = New System.Drawing.Size(192, 54)
        Me.sAddrTxt.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(386, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 14)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "地址："
        '
        'sOrderNoteTxt
        '
        Me.sOrderNoteTxt.Location = New System.Drawing.Point(585, 77)
        Me.sOrderNoteTxt.Name = "sOrderNoteTxt"
        Me.sOrderNoteTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.sOrderNoteTxt.Properties.Appearance.Options.UseForeColor = True
        Me.sOrderNoteTxt.Size = New System.Drawing.Size(201, 53)
        Me.sOrderNoteTxt.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(582, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "备注："
        '
        'sTelTxt
        '
        Me.sTelTxt.Location = New System.Drawing.Point(243, 66)
        Me.sTelTxt.Name = "sTelTxt"
        Me.sTelTxt.Size = New System.Drawing.Size(137, 20)
        Me.sTelTxt.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(205, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "电话："
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(205, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 14)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "城市："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 14)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "省份："
        '
        'sNickNameTxt
        '
        Me.sNickNameTxt.Location = New System.Drawing.Point(631, 29)
        Me.sNickNameTxt.Name = "sNickNameTxt"
        Me.sNickNameTxt.Size = New System.Drawing.Size(150, 20)
        Me.sNickNameTxt.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(582, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 14)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "昵称："
        '
        'sNameTxt
        '
        Me.sNameTxt.Location = New System.Drawing.Point(62, 66)
        Me.sNameTxt.Name = "sNameTxt"
        Me.sNameTxt.Size = New System.Drawing.Size(137, 20)
        Me.sNameTxt.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 14)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "姓名："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "平台名称："
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.Label29)
        Me.GroupControl6.Controls.Add(Me.maxNameTxt)
        Me.GroupControl6.Controls.Add(Me.Label26)
        Me.GroupControl6.Controls.Add(Me.mainOrderIdTxt)
        Me.GroupControl6.Controls.Add(Me.Label25)
        Me.GroupControl6.Controls.Add(Me.Label23)
        Me.GroupControl6.Controls.Add(Me.createBtn)
        Me.GroupControl6.Controls.Add(Me.shippingChanel)
        Me.GroupControl6.Controls.Add(Me.batchIdTxt)
        Me.GroupControl6.Controls.Add(Me.Label22)
        Me.GroupControl6.Location = New System.Drawing.Point(16, 12)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(359, 141)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "发货方式"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(152, 100)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 14)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "同名"
        '
        'maxNameTxt
        '
        Me.maxNameTxt.Location = New System.Drawing.Point(91, 95)
        Me.maxNameTxt.Name = "maxNameTxt"
        Me.maxNameTxt.Properties.ReadOnly = True
        Me.maxNameTxt.Size = New System.Drawing.Size(54, 20)
        Me.maxNameTxt.TabIndex = 23
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 14)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "最多允许："
        '
        'mainOrderIdTxt
        '
        Me.mainOrderIdTxt.Location = New System.Drawing.Point(257, 32)
        Me.mainOrderIdTxt.Name = "mainOrderIdTxt"
        Me.mainOrderIdTxt.Properties.ReadOnly = True
        Me.mainOrderIdTxt.Size = New System.Drawing.Size(97, 20)
        Me.mainOrderIdTxt.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(185, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 14)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "订单号："
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 14)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "渠道："
        '
        'createBtn
        '
        Me.createBtn.Image = CType(resources.GetObject("createBtn.Image"), System.Drawing.Image)
        Me.createBtn.Location = New System.Drawing.Point(237, 102)
        Me.createBtn.Name = "createBtn"
        Me.createBtn.Size = New System.Drawing.Size(117, 33)
        Me.createBtn.TabIndex = 10
        Me.createBtn.Text = "New Order"
        '
        'shippingChanel
        '
        Me.shippingChanel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.shippingChanel.FormattingEnabled = True
        Me.shippingChanel.Items.AddRange(New Object() {"CC渠道", "BC渠道"})
        Me.shippingChanel.Location = New System.Drawing.Point(75, 23)
        Me.shippingChanel.Name = "shippingChanel"
        Me.shippingChanel.Size = New System.Drawing.Size(96, 22)
        Me.shippingChanel.TabIndex = 18
        '
        'batchIdTxt
        '
        Me.batchIdTxt.Location = New System.Drawing.Point(75, 59)
        Me.batchIdTxt.Name = "batchIdTxt"
        Me.batchIdTxt.Properties.ReadOnly = True
        Me.batchIdTxt.Size = New System.Drawing.Size(97, 20)
        Me.batchIdTxt.TabIndex = 17
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 14)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "批次号："
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GroupControl8)
        Me.GroupControl1.Controls.Add(Me.GroupControl7)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(1430, 14)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(486, 858)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "商城订单下载 telnelia.com"
        '
        'GroupControl8
        '
        Me.GroupControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Controls.Add(Me.mallAddressTxt)
        Me.GroupControl8.Location = New System.Drawing.Point(6, 103)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(481, 140)
        Me.GroupControl8.TabIndex = 2
        Me.GroupControl8.Text = "地址信息："
        '
        'mallAddressTxt
        '
        Me.mallAddressTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mallAddressTxt.Location = New System.Drawing.Point(2, 21)
        Me.mallAddressTxt.Name = "mallAddressTxt"
        Me.mallAddressTxt.Size = New System.Drawing.Size(477, 117)
        Me.mallAddressTxt.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.mallOrderInfoGc)
        Me.GroupControl7.Location = New System.Drawing.Point(6, 250)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(475, 597)
        Me.GroupControl7.TabIndex = 2
        '
        'mallOrderInfoGc
        '
        Me.mallOrderInfoGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mallOrderInfoGc.Location = New System.Drawing.Point(2, 21)
        Me.mallOrderInfoGc.MainView = Me.GridView7
        Me.mallOrderInfoGc.Name = "mallOrderInfoGc"
        Me.mallOrderInfoGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit3, Me.RepositoryItemMemoEdit3})
        Me.mallOrderInfoGc.Size = New System.Drawing.Size(471, 574)
        Me.mallOrderInfoGc.TabIndex = 0
        Me.mallOrderInfoGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn36, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35})
        Me.GridView7.GridControl = Me.mallOrderInfoGc
        Me.GridView7.Name = "GridView7"
        Me.GridView7.RowHeight = 50
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "名称"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn36.FieldName = "name"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 125
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "图片"
        Me.GridColumn31.ColumnEdit = Me.RepositoryItemPictureEdit3
        Me.GridColumn31.FieldName = "picture"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        Me.GridColumn31.Width = 57
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        Me.RepositoryItemPictureEdit3.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit3.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "编码"
        Me.GridColumn32.FieldName = "code"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 4
        Me.GridColumn32.Width = 52
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "属性"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn33.FieldName = "value"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 2
        Me.GridColumn33.Width = 69
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "数量"
        Me.GridColumn34.FieldName = "qty"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 3
        Me.GridColumn34.Width = 35
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "已发货"
        Me.GridColumn35.FieldName = "sent"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 5
        Me.GridColumn35.Width = 49
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.mallOrderSearchBtn)
        Me.GroupControl3.Controls.Add(Me.Label30)
        Me.GroupControl3.Controls.Add(Me.mallOrderSnTxt)
        Me.GroupControl3.Location = New System.Drawing.Point(6, 29)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(475, 66)
        Me.GroupControl3.TabIndex = 1
        '
        'mallOrderSearchBtn
        '
        Me.mallOrderSearchBtn.Image = CType(resources.GetObject("mallOrderSearchBtn.Image"), System.Drawing.Image)
        Me.mallOrderSearchBtn.Location = New System.Drawing.Point(330, 27)
        Me.mallOrderSearchBtn.Name = "mallOrderSearchBtn"
        Me.mallOrderSearchBtn.Size = New System.Drawing.Size(34, 25)
        Me.mallOrderSearchBtn.TabIndex = 18
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 14)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "订单号："
        '
        'mallOrderSnTxt
        '
        Me.mallOrderSnTxt.Location = New System.Drawing.Point(77, 29)
        Me.mallOrderSnTxt.Name = "mallOrderSnTxt"
        Me.mallOrderSnTxt.Size = New System.Drawing.Size(246, 20)
        Me.mallOrderSnTxt.TabIndex = 0
        '
        'submitOrderBtn
        '
        Me.submitOrderBtn.Image = CType(resources.GetObject("submitOrderBtn.Image"), System.Drawing.Image)
        Me.submitOrderBtn.Location = New System.Drawing.Point(1323, 822)
        Me.submitOrderBtn.Name = "submitOrderBtn"
        Me.submitOrderBtn.Size = New System.Drawing.Size(101, 47)
        Me.submitOrderBtn.TabIndex = 11
        Me.submitOrderBtn.Text = "提交"
        '
        'orderPlatformGroup
        '
        Me.orderPlatformGroup.Controls.Add(Me.Label27)
        Me.orderPlatformGroup.Controls.Add(Me.platformCombox)
        Me.orderPlatformGroup.Controls.Add(Me.mainOrderSnTxt)
        Me.orderPlatformGroup.Controls.Add(Me.Label28)
        Me.orderPlatformGroup.Location = New System.Drawing.Point(377, 13)
        Me.orderPlatformGroup.Name = "orderPlatformGroup"
        Me.orderPlatformGroup.Size = New System.Drawing.Size(219, 82)
        Me.orderPlatformGroup.TabIndex = 22
        Me.orderPlatformGroup.Text = "发货方式"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 14)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "平台："
        '
        'platformCombox
        '
        Me.platformCombox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.platformCombox.FormattingEnabled = True
        Me.platformCombox.Items.AddRange(New Object() {"", "TELNELIA", "淘宝", "京东", "其他"})
        Me.platformCombox.Location = New System.Drawing.Point(69, 26)
        Me.platformCombox.Name = "platformCombox"
        Me.platformCombox.Size = New System.Drawing.Size(144, 22)
        Me.platformCombox.TabIndex = 18
        '
        'mainOrderSnTxt
        '
        Me.mainOrderSnTxt.Location = New System.Drawing.Point(69, 55)
        Me.mainOrderSnTxt.Name = "mainOrderSnTxt"
        Me.mainOrderSnTxt.Size = New System.Drawing.Size(145, 20)
        Me.mainOrderSnTxt.TabIndex = 17
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(1, 61)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 14)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "订单号："
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(378, 124)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 14)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "老单号："
        '
        'successLabel
        '
        Me.successLabel.AutoSize = True
        Me.successLabel.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.successLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.successLabel.Location = New System.Drawing.Point(1155, 834)
        Me.successLabel.Name = "successLabel"
        Me.successLabel.Size = New System.Drawing.Size(0, 25)
        Me.successLabel.TabIndex = 23
        '
        'enableBtn
        '
        Me.enableBtn.Image = CType(resources.GetObject("enableBtn.Image"), System.Drawing.Image)
        Me.enableBtn.Location = New System.Drawing.Point(1323, 14)
        Me.enableBtn.Name = "enableBtn"
        Me.enableBtn.Size = New System.Drawing.Size(26, 25)
        Me.enableBtn.TabIndex = 17
        '
        'oldTrack
        '
        Me.oldTrack.Location = New System.Drawing.Point(446, 120)
        Me.oldTrack.Name = "oldTrack"
        Me.oldTrack.Size = New System.Drawing.Size(150, 22)
        Me.oldTrack.TabIndex = 20
        '
        'newOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1924, 880)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.oldTrack)
        Me.Controls.Add(Me.enableBtn)
        Me.Controls.Add(Me.successLabel)
        Me.Controls.Add(Me.orderPlatformGroup)
        Me.Controls.Add(Me.submitOrderBtn)
        Me.Controls.Add(Me.addProductBtn)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.mainAddressGroup)
        Me.Name = "newOrders"
        Me.Text = "newOrders"
        CType(Me.slaveGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderGoodsCms.ResumeLayout(False)
        CType(Me.masterGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainAddressGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainAddressGroup.ResumeLayout(False)
        Me.mainAddressGroup.PerformLayout()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.provinceLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rTelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NickNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.addProdcutPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.productListDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pListRightBtn.ResumeLayout(False)
        CType(Me.itemListGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.subAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.subAddr.ResumeLayout(False)
        Me.subAddr.PerformLayout()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCityLookup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sProvinceLookup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOrderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNickNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.maxNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.batchIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.mallAddressTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.mallOrderInfoGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.mallOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderPlatformGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderPlatformGroup.ResumeLayout(False)
        Me.orderPlatformGroup.PerformLayout()
        CType(Me.mainOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

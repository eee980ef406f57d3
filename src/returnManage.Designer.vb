Partial Class returnManage
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(returnManage))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cListGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.orderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cancelSn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.resetBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.itemTitle = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.storeNameCb = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.statusCb = New System.Windows.Forms.ComboBox()
        Me.oSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.imagePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.imgEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.returnLabelPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.carrierNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.shippingPriceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.hTxt = New DevExpress.XtraEditors.TextEdit()
        Me.lenTxt = New DevExpress.XtraEditors.TextEdit()
        Me.wTxt = New DevExpress.XtraEditors.TextEdit()
        Me.carrierIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.qOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.quoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.createLabelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.detainPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.returnCtTxt = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.returnShipmentGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.esclateReturnReasonCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ImageUploader1 = New CallaLia.imageUploader()
        Me.refundDetail = New DevExpress.XtraEditors.LabelControl()
        Me.refundDetailGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.labelPnl = New System.Windows.Forms.GroupBox()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.labelOrderIdTxt = New System.Windows.Forms.TextBox()
        Me.newLabelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.loadLabelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.comentTranBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.descriptionTxt = New DevExpress.XtraEditors.LabelControl()
        Me.MaxBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.captionTxt = New DevExpress.XtraEditors.LabelControl()
        Me.dcAmountBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.fufllRefundBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.returnLabelList = New DevExpress.XtraEditors.RadioGroup()
        Me.commentTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.returnLabelTxt = New DevExpress.XtraEditors.LabelControl()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.payeeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refundPnl = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.rAmtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.rDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refundStatusLabel = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.returnCostTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.actGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.viewCaseBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.getListBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveFlagBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.FlagNote1 = New CallaLia.flagNote()
        Me.returnTypeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.typettt = New DevExpress.XtraEditors.LabelControl()
        Me.caseIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.msgTransBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.localRefreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.storeNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addNewReturnBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ReturnReasonTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.requestTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.duTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.typeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.statusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.reasonTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.buyerUserIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cIdTet = New DevExpress.XtraEditors.TextEdit()
        Me.sellerPayAmtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.amtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.itemTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.imagePanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.imgEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.returnLabelPnl.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.carrierNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingPriceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lenTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detainPnl.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.returnShipmentGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.esclateReturnReasonCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refundDetailGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.labelPnl.SuspendLayout()
        CType(Me.returnLabelList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commentTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.payeeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.refundPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.refundPnl.SuspendLayout()
        CType(Me.rAmtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.returnCostTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.actGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.returnTypeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caseIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnReasonTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.requestTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.duTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.typeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buyerUserIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIdTet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sellerPayAmtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.cListGc)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 97)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1705, 852)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "All of return case will be reviewed"
        '
        'cListGc
        '
        Me.cListGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cListGc.Location = New System.Drawing.Point(2, 20)
        Me.cListGc.MainView = Me.GridView1
        Me.cListGc.Name = "cListGc"
        Me.cListGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemPictureEdit1})
        Me.cListGc.Size = New System.Drawing.Size(1701, 830)
        Me.cListGc.TabIndex = 0
        Me.cListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn45, Me.GridColumn11, Me.orderId, Me.cancelSn, Me.GridColumn32, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn21, Me.GridColumn22, Me.GridColumn13, Me.GridColumn14, Me.GridColumn23, Me.GridColumn24, Me.GridColumn8, Me.GridColumn25, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn10, Me.GridColumn12, Me.GridColumn38, Me.GridColumn46, Me.GridColumn48})
        Me.GridView1.GridControl = Me.cListGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 50
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "flagNote"
        Me.GridColumn45.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn45.FieldName = "flagNote"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 2
        Me.GridColumn45.Width = 114
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "picture"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn11.FieldName = "picture"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 58
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'orderId
        '
        Me.orderId.Caption = "orderId"
        Me.orderId.FieldName = "orderId"
        Me.orderId.Name = "orderId"
        Me.orderId.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "orderId", "{0}")})
        Me.orderId.Visible = True
        Me.orderId.VisibleIndex = 4
        Me.orderId.Width = 67
        '
        'cancelSn
        '
        Me.cancelSn.Caption = "return Sn"
        Me.cancelSn.FieldName = "returnSn"
        Me.cancelSn.Name = "cancelSn"
        Me.cancelSn.Visible = True
        Me.cancelSn.VisibleIndex = 6
        Me.cancelSn.Width = 84
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "type"
        Me.GridColumn32.FieldName = "rType"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        Me.GridColumn32.Width = 44
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "orderSn"
        Me.GridColumn15.FieldName = "orderSn"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 8
        Me.GridColumn15.Width = 72
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "reason"
        Me.GridColumn16.FieldName = "reason"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 10
        Me.GridColumn16.Width = 67
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "status"
        Me.GridColumn17.FieldName = "status"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 11
        Me.GridColumn17.Width = 81
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "sellerName"
        Me.GridColumn18.FieldName = "sellerName"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 12
        Me.GridColumn18.Width = 67
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.ForeColor = System.Drawing.Color.Orange
        Me.GridColumn19.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn19.Caption = "sellerDueTime"
        Me.GridColumn19.FieldName = "sellerDueTime"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 9
        Me.GridColumn19.Width = 100
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "buyerId"
        Me.GridColumn21.FieldName = "buyerId"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        Me.GridColumn21.Width = 66
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "itemTitle"
        Me.GridColumn22.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn22.FieldName = "itemTitle"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 14
        Me.GridColumn22.Width = 134
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Qty"
        Me.GridColumn13.FieldName = "returnQuantity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 15
        Me.GridColumn13.Width = 36
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "content"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn14.FieldName = "content"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 17
        Me.GridColumn14.Width = 161
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "statusId"
        Me.GridColumn23.FieldName = "statusId"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "rId"
        Me.GridColumn24.FieldName = "id"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 70
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "total"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn8.FieldName = "estBuyerReceive"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "estBuyerReceive", "SUM={0:0.##}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 16
        Me.GridColumn8.Width = 46
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "c"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.BackColor = System.Drawing.Color.MistyRose
        Me.GridColumn25.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn25.Caption = "ebayLabel"
        Me.GridColumn25.FieldName = "ebayLabelPrice"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 19
        Me.GridColumn25.Width = 133
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "sku"
        Me.GridColumn5.FieldName = "sku"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 13
        Me.GridColumn5.Width = 38
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "url"
        Me.GridColumn6.FieldName = "url"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Width = 63
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "imgPath"
        Me.GridColumn7.FieldName = "imgPath"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Width = 63
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "imageUrl"
        Me.GridColumn10.FieldName = "imageUrl"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Width = 89
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.ForeColor = System.Drawing.Color.Green
        Me.GridColumn12.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn12.Caption = "lastMessage"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn12.FieldName = "lastMsg"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 18
        Me.GridColumn12.Width = 85
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "flagIndex"
        Me.GridColumn38.FieldName = "flagIndex"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 20
        Me.GridColumn38.Width = 83
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "returnCount"
        Me.GridColumn46.FieldName = "returnCount"
        Me.GridColumn46.Name = "GridColumn46"
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "openDate"
        Me.GridColumn48.FieldName = "createTime"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 7
        Me.GridColumn48.Width = 79
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.resetBtn)
        Me.GroupBox1.Controls.Add(Me.itemTitle)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.storeNameCb)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.trackNumTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.userNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.rIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.statusCb)
        Me.GroupBox1.Controls.Add(Me.oSnTxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.searchBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.oIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1703, 79)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "search---Please reduce return as more as possible"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(1393, 10)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(296, 65)
        Me.LabelControl10.TabIndex = 74
        Me.LabelControl10.Text = resources.GetString("LabelControl10.Text")
        '
        'resetBtn
        '
        Me.resetBtn.Image = CType(resources.GetObject("resetBtn.Image"), System.Drawing.Image)
        Me.resetBtn.Location = New System.Drawing.Point(1116, 21)
        Me.resetBtn.Name = "resetBtn"
        Me.resetBtn.Size = New System.Drawing.Size(82, 41)
        Me.resetBtn.TabIndex = 73
        Me.resetBtn.Text = "reset"
        '
        'itemTitle
        '
        Me.itemTitle.Location = New System.Drawing.Point(927, 14)
        Me.itemTitle.Name = "itemTitle"
        Me.itemTitle.Size = New System.Drawing.Size(159, 20)
        Me.itemTitle.TabIndex = 72
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(892, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "title:"
        '
        'storeNameCb
        '
        Me.storeNameCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.storeNameCb.FormattingEnabled = True
        Me.storeNameCb.Items.AddRange(New Object() {""})
        Me.storeNameCb.Location = New System.Drawing.Point(706, 13)
        Me.storeNameCb.Name = "storeNameCb"
        Me.storeNameCb.Size = New System.Drawing.Size(180, 21)
        Me.storeNameCb.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(659, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "store:"
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(706, 50)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Size = New System.Drawing.Size(177, 20)
        Me.trackNumTxt.TabIndex = 68
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(614, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "trackingNumber:"
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(477, 16)
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Size = New System.Drawing.Size(129, 20)
        Me.userNameTxt.TabIndex = 66
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(412, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "userName:"
        '
        'rIdTxt
        '
        Me.rIdTxt.Location = New System.Drawing.Point(79, 18)
        Me.rIdTxt.Name = "rIdTxt"
        Me.rIdTxt.Properties.Mask.EditMask = "d"
        Me.rIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rIdTxt.Size = New System.Drawing.Size(124, 20)
        Me.rIdTxt.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "return Id:"
        '
        'statusCb
        '
        Me.statusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.statusCb.FormattingEnabled = True
        Me.statusCb.Items.AddRange(New Object() {"Awaiting Approval", "Ready for Shipping", "Returns Shipped", "Returns Delivered", "Returns Closed", "Escalated(opened case)", "Unknown", "All"})
        Me.statusCb.Location = New System.Drawing.Point(477, 53)
        Me.statusCb.Name = "statusCb"
        Me.statusCb.Size = New System.Drawing.Size(133, 21)
        Me.statusCb.TabIndex = 62
        '
        'oSnTxt
        '
        Me.oSnTxt.Location = New System.Drawing.Point(276, 53)
        Me.oSnTxt.Name = "oSnTxt"
        Me.oSnTxt.Size = New System.Drawing.Size(130, 20)
        Me.oSnTxt.TabIndex = 61
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(218, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "order Sn:"
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(1204, 21)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(86, 41)
        Me.searchBtn.TabIndex = 59
        Me.searchBtn.Text = "search"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(434, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "status:"
        '
        'cIdTxt
        '
        Me.cIdTxt.Location = New System.Drawing.Point(79, 53)
        Me.cIdTxt.Name = "cIdTxt"
        Me.cIdTxt.Size = New System.Drawing.Size(124, 20)
        Me.cIdTxt.TabIndex = 56
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "return Sn:"
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(276, 16)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Size = New System.Drawing.Size(130, 20)
        Me.oIdTxt.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(220, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "order Id:"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.imagePanel, Me.returnLabelPnl})
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.detainPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'imagePanel
        '
        Me.imagePanel.Controls.Add(Me.DockPanel1_Container)
        Me.imagePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.imagePanel.FloatLocation = New System.Drawing.Point(612, 253)
        Me.imagePanel.FloatSize = New System.Drawing.Size(594, 413)
        Me.imagePanel.ID = New System.Guid("2db0a1a6-ad39-4f9e-89c9-bb0c7491f16a")
        Me.imagePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.imagePanel.Name = "imagePanel"
        Me.imagePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.imagePanel.SavedIndex = 0
        Me.imagePanel.Size = New System.Drawing.Size(594, 413)
        Me.imagePanel.Text = "image"
        Me.imagePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.imgEdit)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(586, 385)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'imgEdit
        '
        Me.imgEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.imgEdit.Location = New System.Drawing.Point(0, 0)
        Me.imgEdit.Name = "imgEdit"
        Me.imgEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.imgEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.imgEdit.Properties.ZoomAccelerationFactor = 1.0R
        Me.imgEdit.Size = New System.Drawing.Size(586, 385)
        Me.imgEdit.TabIndex = 1
        '
        'returnLabelPnl
        '
        Me.returnLabelPnl.Controls.Add(Me.ControlContainer1)
        Me.returnLabelPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.returnLabelPnl.FloatLocation = New System.Drawing.Point(573, 271)
        Me.returnLabelPnl.FloatSize = New System.Drawing.Size(677, 355)
        Me.returnLabelPnl.ID = New System.Guid("0cea355d-d6d0-40e2-9ffc-92bcdd718ee8")
        Me.returnLabelPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.returnLabelPnl.Name = "returnLabelPnl"
        Me.returnLabelPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.returnLabelPnl.SavedIndex = 0
        Me.returnLabelPnl.Size = New System.Drawing.Size(677, 355)
        Me.returnLabelPnl.Text = "createReturnLbael"
        Me.returnLabelPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.LabelControl36)
        Me.ControlContainer1.Controls.Add(Me.LabelControl34)
        Me.ControlContainer1.Controls.Add(Me.LabelControl33)
        Me.ControlContainer1.Controls.Add(Me.carrierNameTxt)
        Me.ControlContainer1.Controls.Add(Me.LabelControl35)
        Me.ControlContainer1.Controls.Add(Me.LabelControl32)
        Me.ControlContainer1.Controls.Add(Me.ozTxt)
        Me.ControlContainer1.Controls.Add(Me.shippingPriceTxt)
        Me.ControlContainer1.Controls.Add(Me.LabelControl29)
        Me.ControlContainer1.Controls.Add(Me.LabelControl30)
        Me.ControlContainer1.Controls.Add(Me.LabelControl31)
        Me.ControlContainer1.Controls.Add(Me.hTxt)
        Me.ControlContainer1.Controls.Add(Me.lenTxt)
        Me.ControlContainer1.Controls.Add(Me.wTxt)
        Me.ControlContainer1.Controls.Add(Me.carrierIdTxt)
        Me.ControlContainer1.Controls.Add(Me.LabelControl27)
        Me.ControlContainer1.Controls.Add(Me.LabelControl26)
        Me.ControlContainer1.Controls.Add(Me.qOrderIdTxt)
        Me.ControlContainer1.Controls.Add(Me.quoteBtn)
        Me.ControlContainer1.Controls.Add(Me.createLabelBtn)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(669, 327)
        Me.ControlContainer1.TabIndex = 0
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(184, 81)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(92, 19)
        Me.LabelControl36.TabIndex = 26
        Me.LabelControl36.Text = "carrierName:"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(365, 183)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(30, 23)
        Me.LabelControl34.TabIndex = 22
        Me.LabelControl34.Text = "IN."
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(3, 182)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(108, 23)
        Me.LabelControl33.TabIndex = 21
        Me.LabelControl33.Text = "Dimension:"
        '
        'carrierNameTxt
        '
        Me.carrierNameTxt.Location = New System.Drawing.Point(279, 81)
        Me.carrierNameTxt.Name = "carrierNameTxt"
        Me.carrierNameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.carrierNameTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.carrierNameTxt.Properties.Appearance.Options.UseFont = True
        Me.carrierNameTxt.Properties.Appearance.Options.UseForeColor = True
        Me.carrierNameTxt.Properties.Mask.EditMask = "f"
        Me.carrierNameTxt.Properties.NullValuePrompt = "Weight"
        Me.carrierNameTxt.Size = New System.Drawing.Size(180, 30)
        Me.carrierNameTxt.TabIndex = 25
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(481, 81)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(34, 19)
        Me.LabelControl35.TabIndex = 24
        Me.LabelControl35.Text = "cost:"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(24, 136)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(76, 23)
        Me.LabelControl32.TabIndex = 20
        Me.LabelControl32.Text = "Weight:"
        '
        'ozTxt
        '
        Me.ozTxt.Location = New System.Drawing.Point(117, 137)
        Me.ozTxt.Name = "ozTxt"
        Me.ozTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ozTxt.Properties.Appearance.Options.UseFont = True
        Me.ozTxt.Properties.Mask.EditMask = "f"
        Me.ozTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ozTxt.Properties.NullValuePrompt = "Weight"
        Me.ozTxt.Size = New System.Drawing.Size(59, 30)
        Me.ozTxt.TabIndex = 14
        '
        'shippingPriceTxt
        '
        Me.shippingPriceTxt.Location = New System.Drawing.Point(536, 81)
        Me.shippingPriceTxt.Name = "shippingPriceTxt"
        Me.shippingPriceTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shippingPriceTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.shippingPriceTxt.Properties.Appearance.Options.UseFont = True
        Me.shippingPriceTxt.Properties.Appearance.Options.UseForeColor = True
        Me.shippingPriceTxt.Properties.Mask.EditMask = "f"
        Me.shippingPriceTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.shippingPriceTxt.Properties.NullValuePrompt = "rate"
        Me.shippingPriceTxt.Size = New System.Drawing.Size(79, 30)
        Me.shippingPriceTxt.TabIndex = 23
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(277, 182)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(11, 23)
        Me.LabelControl29.TabIndex = 19
        Me.LabelControl29.Text = "x"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(182, 140)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(28, 23)
        Me.LabelControl30.TabIndex = 13
        Me.LabelControl30.Text = "oz."
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(182, 180)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(11, 23)
        Me.LabelControl31.TabIndex = 18
        Me.LabelControl31.Text = "x"
        '
        'hTxt
        '
        Me.hTxt.Location = New System.Drawing.Point(298, 176)
        Me.hTxt.Name = "hTxt"
        Me.hTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hTxt.Properties.Appearance.Options.UseFont = True
        Me.hTxt.Properties.Mask.EditMask = "f"
        Me.hTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.hTxt.Properties.NullValuePrompt = "Height"
        Me.hTxt.Size = New System.Drawing.Size(59, 30)
        Me.hTxt.TabIndex = 17
        '
        'lenTxt
        '
        Me.lenTxt.Location = New System.Drawing.Point(117, 179)
        Me.lenTxt.Name = "lenTxt"
        Me.lenTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lenTxt.Properties.Appearance.Options.UseFont = True
        Me.lenTxt.Properties.Mask.EditMask = "f"
        Me.lenTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.lenTxt.Properties.NullValuePrompt = "Length"
        Me.lenTxt.Size = New System.Drawing.Size(59, 30)
        Me.lenTxt.TabIndex = 15
        '
        'wTxt
        '
        Me.wTxt.Location = New System.Drawing.Point(212, 178)
        Me.wTxt.Name = "wTxt"
        Me.wTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wTxt.Properties.Appearance.Options.UseFont = True
        Me.wTxt.Properties.Mask.EditMask = "f"
        Me.wTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.wTxt.Properties.NullValuePrompt = "Width"
        Me.wTxt.Size = New System.Drawing.Size(59, 30)
        Me.wTxt.TabIndex = 16
        '
        'carrierIdTxt
        '
        Me.carrierIdTxt.Location = New System.Drawing.Point(100, 81)
        Me.carrierIdTxt.Name = "carrierIdTxt"
        Me.carrierIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.carrierIdTxt.Properties.Appearance.Options.UseFont = True
        Me.carrierIdTxt.Size = New System.Drawing.Size(70, 30)
        Me.carrierIdTxt.TabIndex = 0
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(38, 21)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl27.TabIndex = 5
        Me.LabelControl27.Text = "orderId:"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(15, 81)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(71, 19)
        Me.LabelControl26.TabIndex = 3
        Me.LabelControl26.Text = "carrier Id:"
        '
        'qOrderIdTxt
        '
        Me.qOrderIdTxt.Location = New System.Drawing.Point(93, 18)
        Me.qOrderIdTxt.Name = "qOrderIdTxt"
        Me.qOrderIdTxt.Properties.ReadOnly = True
        Me.qOrderIdTxt.Size = New System.Drawing.Size(100, 20)
        Me.qOrderIdTxt.TabIndex = 4
        '
        'quoteBtn
        '
        Me.quoteBtn.Image = CType(resources.GetObject("quoteBtn.Image"), System.Drawing.Image)
        Me.quoteBtn.Location = New System.Drawing.Point(311, 8)
        Me.quoteBtn.Name = "quoteBtn"
        Me.quoteBtn.Size = New System.Drawing.Size(131, 41)
        Me.quoteBtn.TabIndex = 2
        Me.quoteBtn.Text = "Quote"
        '
        'createLabelBtn
        '
        Me.createLabelBtn.Image = CType(resources.GetObject("createLabelBtn.Image"), System.Drawing.Image)
        Me.createLabelBtn.Location = New System.Drawing.Point(237, 255)
        Me.createLabelBtn.Name = "createLabelBtn"
        Me.createLabelBtn.Size = New System.Drawing.Size(118, 41)
        Me.createLabelBtn.TabIndex = 1
        Me.createLabelBtn.Text = "createLabel"
        '
        'detainPnl
        '
        Me.detainPnl.Controls.Add(Me.DockPanel2_Container)
        Me.detainPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detainPnl.ID = New System.Guid("12d93242-859d-41a7-891b-312d6d492397")
        Me.detainPnl.Location = New System.Drawing.Point(220, 0)
        Me.detainPnl.Name = "detainPnl"
        Me.detainPnl.OriginalSize = New System.Drawing.Size(1509, 200)
        Me.detainPnl.Size = New System.Drawing.Size(1509, 961)
        Me.detainPnl.Text = "return Detail"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel2_Container.Controls.Add(Me.GroupControl4)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1500, 934)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderViewer1.Location = New System.Drawing.Point(882, -2)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(615, 923)
        Me.OrderViewer1.TabIndex = 8
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.returnCtTxt)
        Me.GroupControl4.Controls.Add(Me.GroupControl2)
        Me.GroupControl4.Controls.Add(Me.PanelControl3)
        Me.GroupControl4.Controls.Add(Me.GroupControl3)
        Me.GroupControl4.Controls.Add(Me.PanelControl1)
        Me.GroupControl4.Controls.Add(Me.sellerPayAmtTxt)
        Me.GroupControl4.Controls.Add(Me.amtTxt)
        Me.GroupControl4.Controls.Add(Me.LabelControl9)
        Me.GroupControl4.Controls.Add(Me.LabelControl17)
        Me.GroupControl4.Controls.Add(Me.LabelControl23)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(870, 993)
        Me.GroupControl4.TabIndex = 7
        '
        'returnCtTxt
        '
        Me.returnCtTxt.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.returnCtTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnCtTxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.returnCtTxt.Appearance.Options.UseBackColor = True
        Me.returnCtTxt.Appearance.Options.UseFont = True
        Me.returnCtTxt.Appearance.Options.UseForeColor = True
        Me.returnCtTxt.Location = New System.Drawing.Point(5, 0)
        Me.returnCtTxt.Name = "returnCtTxt"
        Me.returnCtTxt.Size = New System.Drawing.Size(140, 23)
        Me.returnCtTxt.TabIndex = 92
        Me.returnCtTxt.Text = "2 Returns Found"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.returnShipmentGc)
        Me.GroupControl2.Location = New System.Drawing.Point(1, 621)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(854, 106)
        Me.GroupControl2.TabIndex = 6
        Me.GroupControl2.Text = "Return Shipment"
        '
        'returnShipmentGc
        '
        Me.returnShipmentGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.returnShipmentGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.returnShipmentGc.Location = New System.Drawing.Point(2, 20)
        Me.returnShipmentGc.MainView = Me.GridView3
        Me.returnShipmentGc.Name = "returnShipmentGc"
        Me.returnShipmentGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.returnShipmentGc.Size = New System.Drawing.Size(850, 84)
        Me.returnShipmentGc.TabIndex = 0
        Me.returnShipmentGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewPDFToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(124, 26)
        '
        'ViewPDFToolStripMenuItem
        '
        Me.ViewPDFToolStripMenuItem.Name = "ViewPDFToolStripMenuItem"
        Me.ViewPDFToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ViewPDFToolStripMenuItem.Text = "View PDF"
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn39, Me.GridColumn40, Me.GridColumn47})
        Me.GridView3.GridControl = Me.returnShipmentGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 40
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "shipmentId"
        Me.GridColumn20.FieldName = "shipmentId"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 65
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "trackingNumber"
        Me.GridColumn26.FieldName = "trackingNumber"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        Me.GridColumn26.Width = 183
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "deliveryStatus"
        Me.GridColumn27.FieldName = "deliveryStatus"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 3
        Me.GridColumn27.Width = 86
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "labelCost"
        Me.GridColumn28.FieldName = "labelCost"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 4
        Me.GridColumn28.Width = 56
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "payee"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn29.FieldName = "payee"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 5
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "creationDate"
        Me.GridColumn30.FieldName = "labelDate"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        Me.GridColumn30.Width = 121
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "carrierName"
        Me.GridColumn31.FieldName = "carrierName"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 1
        Me.GridColumn31.Width = 74
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "shipDate"
        Me.GridColumn39.FieldName = "shipDate"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 7
        Me.GridColumn39.Width = 76
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "deliveryDate"
        Me.GridColumn40.FieldName = "deliveryDate"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 8
        Me.GridColumn40.Width = 98
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "path"
        Me.GridColumn47.FieldName = "path"
        Me.GridColumn47.Name = "GridColumn47"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Controls.Add(Me.optionList)
        Me.PanelControl3.Controls.Add(Me.payeeTxt)
        Me.PanelControl3.Controls.Add(Me.refundPnl)
        Me.PanelControl3.Controls.Add(Me.submitBtn)
        Me.PanelControl3.Controls.Add(Me.LabelControl18)
        Me.PanelControl3.Controls.Add(Me.returnCostTxt)
        Me.PanelControl3.Location = New System.Drawing.Point(449, 28)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(407, 587)
        Me.PanelControl3.TabIndex = 41
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LabelControl11)
        Me.PanelControl4.Controls.Add(Me.esclateReturnReasonCb)
        Me.PanelControl4.Controls.Add(Me.ImageUploader1)
        Me.PanelControl4.Controls.Add(Me.refundDetail)
        Me.PanelControl4.Controls.Add(Me.refundDetailGc)
        Me.PanelControl4.Controls.Add(Me.labelPnl)
        Me.PanelControl4.Controls.Add(Me.comentTranBtn)
        Me.PanelControl4.Controls.Add(Me.descriptionTxt)
        Me.PanelControl4.Controls.Add(Me.MaxBtn)
        Me.PanelControl4.Controls.Add(Me.captionTxt)
        Me.PanelControl4.Controls.Add(Me.dcAmountBtn)
        Me.PanelControl4.Controls.Add(Me.fufllRefundBtn)
        Me.PanelControl4.Controls.Add(Me.returnLabelList)
        Me.PanelControl4.Controls.Add(Me.commentTxt)
        Me.PanelControl4.Controls.Add(Me.returnLabelTxt)
        Me.PanelControl4.Location = New System.Drawing.Point(5, 149)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(399, 318)
        Me.PanelControl4.TabIndex = 47
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(0, 92)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl11.TabIndex = 96
        Me.LabelControl11.Text = "esclate Reason:"
        Me.LabelControl11.Visible = False
        '
        'esclateReturnReasonCb
        '
        Me.esclateReturnReasonCb.Location = New System.Drawing.Point(78, 88)
        Me.esclateReturnReasonCb.Name = "esclateReturnReasonCb"
        Me.esclateReturnReasonCb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.esclateReturnReasonCb.Properties.Items.AddRange(New Object() {"BUYER_RETURNED_WRONG_ITEM", "DISAGREE_WITH_RETURN_REASON", "ITEM_NOT_RECEIVED", "ITEM_RECEIVED_IN_DIFFERENT_CONDITION"})
        Me.esclateReturnReasonCb.Size = New System.Drawing.Size(278, 20)
        Me.esclateReturnReasonCb.TabIndex = 95
        Me.esclateReturnReasonCb.Visible = False
        '
        'ImageUploader1
        '
        Me.ImageUploader1.Location = New System.Drawing.Point(14, 116)
        Me.ImageUploader1.Name = "ImageUploader1"
        Me.ImageUploader1.Size = New System.Drawing.Size(371, 141)
        Me.ImageUploader1.TabIndex = 94
        Me.ImageUploader1.Visible = False
        '
        'refundDetail
        '
        Me.refundDetail.Appearance.BackColor = System.Drawing.Color.Violet
        Me.refundDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.refundDetail.Appearance.ForeColor = System.Drawing.Color.White
        Me.refundDetail.Appearance.Options.UseBackColor = True
        Me.refundDetail.Appearance.Options.UseFont = True
        Me.refundDetail.Appearance.Options.UseForeColor = True
        Me.refundDetail.Location = New System.Drawing.Point(7, 92)
        Me.refundDetail.Name = "refundDetail"
        Me.refundDetail.Size = New System.Drawing.Size(93, 16)
        Me.refundDetail.TabIndex = 93
        Me.refundDetail.Text = "Refund Amount:"
        Me.refundDetail.Visible = False
        '
        'refundDetailGc
        '
        Me.refundDetailGc.Location = New System.Drawing.Point(7, 114)
        Me.refundDetailGc.MainView = Me.GridView6
        Me.refundDetailGc.Name = "refundDetailGc"
        Me.refundDetailGc.Size = New System.Drawing.Size(384, 147)
        Me.refundDetailGc.TabIndex = 92
        Me.refundDetailGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        Me.refundDetailGc.Visible = False
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44})
        Me.GridView6.GridControl = Me.refundDetailGc
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.RowHeight = 35
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "FeeType"
        Me.GridColumn41.FieldName = "refundFeeType"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.ReadOnly = True
        Me.GridColumn41.OptionsFilter.AllowFilter = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 0
        Me.GridColumn41.Width = 143
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "buyerPaid"
        Me.GridColumn42.FieldName = "amount"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.ReadOnly = True
        Me.GridColumn42.OptionsFilter.AllowFilter = False
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 1
        Me.GridColumn42.Width = 73
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.GridColumn43.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn43.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn43.AppearanceCell.Options.UseFont = True
        Me.GridColumn43.Caption = "RefundAmount"
        Me.GridColumn43.FieldName = "refundAmount"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsFilter.AllowFilter = False
        Me.GridColumn43.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "refundAmount", "SUM={0:0.##}")})
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 2
        Me.GridColumn43.Width = 90
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "currency"
        Me.GridColumn44.FieldName = "currency"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.ReadOnly = True
        Me.GridColumn44.OptionsFilter.AllowFilter = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        Me.GridColumn44.Width = 60
        '
        'labelPnl
        '
        Me.labelPnl.Controls.Add(Me.LabelControl37)
        Me.labelPnl.Controls.Add(Me.labelOrderIdTxt)
        Me.labelPnl.Controls.Add(Me.newLabelBtn)
        Me.labelPnl.Controls.Add(Me.loadLabelBtn)
        Me.labelPnl.Location = New System.Drawing.Point(14, 243)
        Me.labelPnl.Name = "labelPnl"
        Me.labelPnl.Size = New System.Drawing.Size(383, 53)
        Me.labelPnl.TabIndex = 91
        Me.labelPnl.TabStop = False
        Me.labelPnl.Text = "return label From"
        Me.labelPnl.Visible = False
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(8, 27)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl37.TabIndex = 49
        Me.LabelControl37.Text = "orderId:"
        '
        'labelOrderIdTxt
        '
        Me.labelOrderIdTxt.Location = New System.Drawing.Point(51, 24)
        Me.labelOrderIdTxt.Name = "labelOrderIdTxt"
        Me.labelOrderIdTxt.Size = New System.Drawing.Size(75, 21)
        Me.labelOrderIdTxt.TabIndex = 89
        '
        'newLabelBtn
        '
        Me.newLabelBtn.Image = CType(resources.GetObject("newLabelBtn.Image"), System.Drawing.Image)
        Me.newLabelBtn.Location = New System.Drawing.Point(302, 25)
        Me.newLabelBtn.Name = "newLabelBtn"
        Me.newLabelBtn.Size = New System.Drawing.Size(75, 20)
        Me.newLabelBtn.TabIndex = 47
        Me.newLabelBtn.Text = "New Label"
        Me.newLabelBtn.ToolTip = "Buyer need to pay Shipping and Commison"
        '
        'loadLabelBtn
        '
        Me.loadLabelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.loadLabelBtn.Image = CType(resources.GetObject("loadLabelBtn.Image"), System.Drawing.Image)
        Me.loadLabelBtn.Location = New System.Drawing.Point(130, 24)
        Me.loadLabelBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.loadLabelBtn.Name = "loadLabelBtn"
        Me.loadLabelBtn.Size = New System.Drawing.Size(48, 21)
        Me.loadLabelBtn.TabIndex = 90
        Me.loadLabelBtn.Text = "load"
        '
        'comentTranBtn
        '
        Me.comentTranBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comentTranBtn.Image = CType(resources.GetObject("comentTranBtn.Image"), System.Drawing.Image)
        Me.comentTranBtn.Location = New System.Drawing.Point(360, 30)
        Me.comentTranBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.comentTranBtn.Name = "comentTranBtn"
        Me.comentTranBtn.Size = New System.Drawing.Size(22, 21)
        Me.comentTranBtn.TabIndex = 88
        Me.comentTranBtn.Text = "中"
        '
        'descriptionTxt
        '
        Me.descriptionTxt.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Me.descriptionTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descriptionTxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.descriptionTxt.Appearance.Options.UseBackColor = True
        Me.descriptionTxt.Appearance.Options.UseFont = True
        Me.descriptionTxt.Appearance.Options.UseForeColor = True
        Me.descriptionTxt.Appearance.Options.UseTextOptions = True
        Me.descriptionTxt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.descriptionTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.descriptionTxt.Location = New System.Drawing.Point(4, 5)
        Me.descriptionTxt.Name = "descriptionTxt"
        Me.descriptionTxt.Size = New System.Drawing.Size(393, 18)
        Me.descriptionTxt.TabIndex = 42
        Me.descriptionTxt.Text = "description"
        Me.descriptionTxt.Visible = False
        '
        'MaxBtn
        '
        Me.MaxBtn.Image = CType(resources.GetObject("MaxBtn.Image"), System.Drawing.Image)
        Me.MaxBtn.Location = New System.Drawing.Point(275, 293)
        Me.MaxBtn.Name = "MaxBtn"
        Me.MaxBtn.Size = New System.Drawing.Size(107, 20)
        Me.MaxBtn.TabIndex = 46
        Me.MaxBtn.Text = "Max Detuction"
        Me.MaxBtn.ToolTip = "Buyer need to pay Shipping and Commison"
        Me.MaxBtn.Visible = False
        '
        'captionTxt
        '
        Me.captionTxt.Location = New System.Drawing.Point(10, 44)
        Me.captionTxt.Name = "captionTxt"
        Me.captionTxt.Size = New System.Drawing.Size(47, 13)
        Me.captionTxt.TabIndex = 38
        Me.captionTxt.Text = "comment:"
        Me.captionTxt.Visible = False
        '
        'dcAmountBtn
        '
        Me.dcAmountBtn.Image = CType(resources.GetObject("dcAmountBtn.Image"), System.Drawing.Image)
        Me.dcAmountBtn.Location = New System.Drawing.Point(132, 293)
        Me.dcAmountBtn.Name = "dcAmountBtn"
        Me.dcAmountBtn.Size = New System.Drawing.Size(125, 20)
        Me.dcAmountBtn.TabIndex = 45
        Me.dcAmountBtn.Text = "BPSC"
        Me.dcAmountBtn.ToolTip = "Buyer need to pay Shipping and Commison"
        Me.dcAmountBtn.Visible = False
        '
        'fufllRefundBtn
        '
        Me.fufllRefundBtn.Image = CType(resources.GetObject("fufllRefundBtn.Image"), System.Drawing.Image)
        Me.fufllRefundBtn.Location = New System.Drawing.Point(8, 293)
        Me.fufllRefundBtn.Name = "fufllRefundBtn"
        Me.fufllRefundBtn.Size = New System.Drawing.Size(110, 20)
        Me.fufllRefundBtn.TabIndex = 43
        Me.fufllRefundBtn.Text = "fullRefund"
        Me.fufllRefundBtn.Visible = False
        '
        'returnLabelList
        '
        Me.returnLabelList.Location = New System.Drawing.Point(106, 130)
        Me.returnLabelList.Name = "returnLabelList"
        Me.returnLabelList.Size = New System.Drawing.Size(235, 54)
        Me.returnLabelList.TabIndex = 39
        Me.returnLabelList.Visible = False
        '
        'commentTxt
        '
        Me.commentTxt.Location = New System.Drawing.Point(77, 29)
        Me.commentTxt.Name = "commentTxt"
        Me.commentTxt.Size = New System.Drawing.Size(279, 53)
        Me.commentTxt.TabIndex = 27
        Me.commentTxt.Visible = False
        '
        'returnLabelTxt
        '
        Me.returnLabelTxt.Location = New System.Drawing.Point(8, 91)
        Me.returnLabelTxt.Name = "returnLabelTxt"
        Me.returnLabelTxt.Size = New System.Drawing.Size(59, 13)
        Me.returnLabelTxt.TabIndex = 40
        Me.returnLabelTxt.Text = "returnLabel:"
        Me.returnLabelTxt.Visible = False
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(7, 4)
        Me.optionList.Name = "optionList"
        Me.optionList.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optionList.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.Appearance.Options.UseBackColor = True
        Me.optionList.Properties.Appearance.Options.UseFont = True
        Me.optionList.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.AppearanceFocused.Options.UseFont = True
        Me.optionList.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optionList.Properties.Columns = 1
        Me.optionList.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Column
        Me.optionList.Size = New System.Drawing.Size(389, 142)
        Me.optionList.TabIndex = 26
        '
        'payeeTxt
        '
        Me.payeeTxt.Location = New System.Drawing.Point(7, 470)
        Me.payeeTxt.Name = "payeeTxt"
        Me.payeeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.payeeTxt.Properties.Appearance.Options.UseFont = True
        Me.payeeTxt.Properties.ReadOnly = True
        Me.payeeTxt.Size = New System.Drawing.Size(69, 30)
        Me.payeeTxt.TabIndex = 38
        '
        'refundPnl
        '
        Me.refundPnl.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.refundPnl.Appearance.Options.UseBackColor = True
        Me.refundPnl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.refundPnl.Controls.Add(Me.LabelControl22)
        Me.refundPnl.Controls.Add(Me.rAmtTxt)
        Me.refundPnl.Controls.Add(Me.LabelControl21)
        Me.refundPnl.Controls.Add(Me.rDateTxt)
        Me.refundPnl.Controls.Add(Me.refundStatusLabel)
        Me.refundPnl.Location = New System.Drawing.Point(13, 506)
        Me.refundPnl.Name = "refundPnl"
        Me.refundPnl.Size = New System.Drawing.Size(385, 77)
        Me.refundPnl.TabIndex = 48
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.Tomato
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.LineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(4, 23)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(134, 29)
        Me.LabelControl22.TabIndex = 50
        Me.LabelControl22.Text = "REFUNDED"
        '
        'rAmtTxt
        '
        Me.rAmtTxt.Location = New System.Drawing.Point(172, 49)
        Me.rAmtTxt.Name = "rAmtTxt"
        Me.rAmtTxt.Properties.ReadOnly = True
        Me.rAmtTxt.Size = New System.Drawing.Size(157, 20)
        Me.rAmtTxt.TabIndex = 48
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(126, 52)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl21.TabIndex = 49
        Me.LabelControl21.Text = "amount:"
        Me.LabelControl21.Visible = False
        '
        'rDateTxt
        '
        Me.rDateTxt.Location = New System.Drawing.Point(176, 15)
        Me.rDateTxt.Name = "rDateTxt"
        Me.rDateTxt.Properties.ReadOnly = True
        Me.rDateTxt.Size = New System.Drawing.Size(153, 20)
        Me.rDateTxt.TabIndex = 43
        '
        'refundStatusLabel
        '
        Me.refundStatusLabel.Location = New System.Drawing.Point(144, 18)
        Me.refundStatusLabel.Name = "refundStatusLabel"
        Me.refundStatusLabel.Size = New System.Drawing.Size(26, 13)
        Me.refundStatusLabel.TabIndex = 47
        Me.refundStatusLabel.Text = "date:"
        Me.refundStatusLabel.Visible = False
        '
        'submitBtn
        '
        Me.submitBtn.Enabled = False
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(302, 468)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(100, 32)
        Me.submitBtn.TabIndex = 24
        Me.submitBtn.Text = "submit"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(82, 474)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl18.TabIndex = 33
        Me.LabelControl18.Text = "ebay Label Fee:"
        '
        'returnCostTxt
        '
        Me.returnCostTxt.Location = New System.Drawing.Point(161, 470)
        Me.returnCostTxt.Name = "returnCostTxt"
        Me.returnCostTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnCostTxt.Properties.Appearance.Options.UseFont = True
        Me.returnCostTxt.Properties.ReadOnly = True
        Me.returnCostTxt.Size = New System.Drawing.Size(77, 30)
        Me.returnCostTxt.TabIndex = 32
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.actGc)
        Me.GroupControl3.Location = New System.Drawing.Point(1, 733)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(852, 148)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "ebay return Logs"
        '
        'actGc
        '
        Me.actGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.actGc.Location = New System.Drawing.Point(2, 20)
        Me.actGc.MainView = Me.GridView2
        Me.actGc.Name = "actGc"
        Me.actGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.actGc.Size = New System.Drawing.Size(848, 126)
        Me.actGc.TabIndex = 0
        Me.actGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn9})
        Me.GridView2.GridControl = Me.actGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 40
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "creationDate"
        Me.GridColumn1.FieldName = "creationDate"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 115
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "status"
        Me.GridColumn2.FieldName = "status"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 153
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "activity"
        Me.GridColumn3.FieldName = "activity"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 167
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "author"
        Me.GridColumn4.FieldName = "author"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 122
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "note"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn9.FieldName = "note"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 275
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.viewCaseBtn)
        Me.PanelControl1.Controls.Add(Me.getListBtn)
        Me.PanelControl1.Controls.Add(Me.saveFlagBtn)
        Me.PanelControl1.Controls.Add(Me.FlagNote1)
        Me.PanelControl1.Controls.Add(Me.returnTypeTxt)
        Me.PanelControl1.Controls.Add(Me.typettt)
        Me.PanelControl1.Controls.Add(Me.caseIdTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.msgTransBtn)
        Me.PanelControl1.Controls.Add(Me.GalleryControl1)
        Me.PanelControl1.Controls.Add(Me.localRefreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.storeNameTxt)
        Me.PanelControl1.Controls.Add(Me.addNewReturnBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.ReturnReasonTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.refreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.requestTimeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.duTimeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.typeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.statusTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.reasonTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.buyerUserIdTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.orderSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.cSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.cIdTet)
        Me.PanelControl1.Location = New System.Drawing.Point(4, 26)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(431, 589)
        Me.PanelControl1.TabIndex = 0
        '
        'viewCaseBtn
        '
        Me.viewCaseBtn.Image = CType(resources.GetObject("viewCaseBtn.Image"), System.Drawing.Image)
        Me.viewCaseBtn.Location = New System.Drawing.Point(407, 158)
        Me.viewCaseBtn.Name = "viewCaseBtn"
        Me.viewCaseBtn.Size = New System.Drawing.Size(21, 23)
        Me.viewCaseBtn.TabIndex = 93
        '
        'getListBtn
        '
        Me.getListBtn.Image = CType(resources.GetObject("getListBtn.Image"), System.Drawing.Image)
        Me.getListBtn.Location = New System.Drawing.Point(391, 100)
        Me.getListBtn.Name = "getListBtn"
        Me.getListBtn.Size = New System.Drawing.Size(21, 23)
        Me.getListBtn.TabIndex = 92
        '
        'saveFlagBtn
        '
        Me.saveFlagBtn.Image = CType(resources.GetObject("saveFlagBtn.Image"), System.Drawing.Image)
        Me.saveFlagBtn.Location = New System.Drawing.Point(356, 558)
        Me.saveFlagBtn.Name = "saveFlagBtn"
        Me.saveFlagBtn.Size = New System.Drawing.Size(56, 27)
        Me.saveFlagBtn.TabIndex = 91
        Me.saveFlagBtn.Text = "save"
        '
        'FlagNote1
        '
        Me.FlagNote1.Location = New System.Drawing.Point(8, 465)
        Me.FlagNote1.Name = "FlagNote1"
        Me.FlagNote1.Size = New System.Drawing.Size(420, 95)
        Me.FlagNote1.TabIndex = 90
        '
        'returnTypeTxt
        '
        Me.returnTypeTxt.Location = New System.Drawing.Point(299, 287)
        Me.returnTypeTxt.Name = "returnTypeTxt"
        Me.returnTypeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnTypeTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.returnTypeTxt.Properties.Appearance.Options.UseFont = True
        Me.returnTypeTxt.Properties.Appearance.Options.UseForeColor = True
        Me.returnTypeTxt.Properties.ReadOnly = True
        Me.returnTypeTxt.Size = New System.Drawing.Size(109, 26)
        ToolTipTitleItem1.Text = "SNAD and Remorse"
        ToolTipItem1.LeftIndent = 6
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.returnTypeTxt.SuperTip = SuperToolTip1
        Me.returnTypeTxt.TabIndex = 89
        '
        'typettt
        '
        Me.typettt.Location = New System.Drawing.Point(263, 294)
        Me.typettt.Name = "typettt"
        Me.typettt.Size = New System.Drawing.Size(26, 13)
        Me.typettt.TabIndex = 88
        Me.typettt.Text = "type:"
        '
        'caseIdTxt
        '
        Me.caseIdTxt.Location = New System.Drawing.Point(301, 161)
        Me.caseIdTxt.Name = "caseIdTxt"
        Me.caseIdTxt.Properties.ReadOnly = True
        Me.caseIdTxt.Size = New System.Drawing.Size(103, 20)
        Me.caseIdTxt.TabIndex = 87
        Me.caseIdTxt.Visible = False
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(257, 164)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl38.TabIndex = 86
        Me.LabelControl38.Text = "case Id:"
        Me.LabelControl38.Visible = False
        '
        'msgTransBtn
        '
        Me.msgTransBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.msgTransBtn.Image = CType(resources.GetObject("msgTransBtn.Image"), System.Drawing.Image)
        Me.msgTransBtn.Location = New System.Drawing.Point(409, 345)
        Me.msgTransBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.msgTransBtn.Name = "msgTransBtn"
        Me.msgTransBtn.Size = New System.Drawing.Size(22, 21)
        Me.msgTransBtn.TabIndex = 85
        Me.msgTransBtn.Text = "中"
        '
        'GalleryControl1
        '
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.DesignGalleryGroupIndex = 0
        Me.GalleryControl1.DesignGalleryItemIndex = 0
        Me.GalleryControl1.Location = New System.Drawing.Point(4, 376)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(422, 88)
        Me.GalleryControl1.TabIndex = 43
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(401, 84)
        '
        'localRefreshBtn
        '
        Me.localRefreshBtn.Image = CType(resources.GetObject("localRefreshBtn.Image"), System.Drawing.Image)
        Me.localRefreshBtn.Location = New System.Drawing.Point(165, 11)
        Me.localRefreshBtn.Name = "localRefreshBtn"
        Me.localRefreshBtn.Size = New System.Drawing.Size(21, 23)
        Me.localRefreshBtn.TabIndex = 42
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(246, 62)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "store:"
        '
        'storeNameTxt
        '
        Me.storeNameTxt.Location = New System.Drawing.Point(301, 59)
        Me.storeNameTxt.Name = "storeNameTxt"
        Me.storeNameTxt.Size = New System.Drawing.Size(109, 20)
        Me.storeNameTxt.TabIndex = 40
        '
        'addNewReturnBtn
        '
        Me.addNewReturnBtn.Image = CType(resources.GetObject("addNewReturnBtn.Image"), System.Drawing.Image)
        Me.addNewReturnBtn.Location = New System.Drawing.Point(169, 56)
        Me.addNewReturnBtn.Name = "addNewReturnBtn"
        Me.addNewReturnBtn.Size = New System.Drawing.Size(71, 23)
        Me.addNewReturnBtn.TabIndex = 39
        Me.addNewReturnBtn.Text = "download"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(8, 243)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl20.TabIndex = 37
        Me.LabelControl20.Text = "BuyerRequest:"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(95, 233)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(313, 26)
        Me.TextEdit1.TabIndex = 36
        '
        'ReturnReasonTxt
        '
        Me.ReturnReasonTxt.Location = New System.Drawing.Point(95, 316)
        Me.ReturnReasonTxt.Name = "ReturnReasonTxt"
        Me.ReturnReasonTxt.Size = New System.Drawing.Size(313, 54)
        Me.ReturnReasonTxt.TabIndex = 35
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(21, 321)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl19.TabIndex = 34
        Me.LabelControl19.Text = "Comment:"
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(188, 11)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(52, 23)
        Me.refreshBtn.TabIndex = 26
        Me.refreshBtn.Text = "sync"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(8, 104)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "creation:"
        '
        'requestTimeTxt
        '
        Me.requestTimeTxt.Location = New System.Drawing.Point(64, 101)
        Me.requestTimeTxt.Name = "requestTimeTxt"
        Me.requestTimeTxt.Properties.ReadOnly = True
        Me.requestTimeTxt.Size = New System.Drawing.Size(105, 20)
        Me.requestTimeTxt.TabIndex = 22
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(8, 197)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "Due Time:"
        '
        'duTimeTxt
        '
        Me.duTimeTxt.Location = New System.Drawing.Point(95, 194)
        Me.duTimeTxt.Name = "duTimeTxt"
        Me.duTimeTxt.Properties.ReadOnly = True
        Me.duTimeTxt.Size = New System.Drawing.Size(331, 20)
        Me.duTimeTxt.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(23, 130)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "type:"
        '
        'typeTxt
        '
        Me.typeTxt.Location = New System.Drawing.Point(64, 127)
        Me.typeTxt.Name = "typeTxt"
        Me.typeTxt.Properties.ReadOnly = True
        Me.typeTxt.Size = New System.Drawing.Size(340, 20)
        Me.typeTxt.TabIndex = 12
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(16, 159)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "status:"
        '
        'statusTxt
        '
        Me.statusTxt.Location = New System.Drawing.Point(64, 156)
        Me.statusTxt.Name = "statusTxt"
        Me.statusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.statusTxt.Properties.Appearance.Options.UseFont = True
        Me.statusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.statusTxt.Properties.ReadOnly = True
        Me.statusTxt.Size = New System.Drawing.Size(187, 26)
        Me.statusTxt.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(33, 294)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "reason:"
        '
        'reasonTxt
        '
        Me.reasonTxt.Location = New System.Drawing.Point(95, 286)
        Me.reasonTxt.Name = "reasonTxt"
        Me.reasonTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reasonTxt.Properties.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        Me.reasonTxt.Properties.Appearance.Options.UseFont = True
        Me.reasonTxt.Properties.Appearance.Options.UseForeColor = True
        Me.reasonTxt.Properties.ReadOnly = True
        Me.reasonTxt.Size = New System.Drawing.Size(156, 26)
        Me.reasonTxt.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(199, 104)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "buyerUserName:"
        '
        'buyerUserIdTxt
        '
        Me.buyerUserIdTxt.Location = New System.Drawing.Point(299, 101)
        Me.buyerUserIdTxt.Name = "buyerUserIdTxt"
        Me.buyerUserIdTxt.Properties.ReadOnly = True
        Me.buyerUserIdTxt.Size = New System.Drawing.Size(91, 20)
        Me.buyerUserIdTxt.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(246, 16)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "orderSn:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(299, 14)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Properties.ReadOnly = True
        Me.orderSnTxt.Size = New System.Drawing.Size(105, 20)
        Me.orderSnTxt.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 62)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "return Sn:"
        '
        'cSnTxt
        '
        Me.cSnTxt.Location = New System.Drawing.Point(64, 59)
        Me.cSnTxt.Name = "cSnTxt"
        Me.cSnTxt.Size = New System.Drawing.Size(97, 20)
        Me.cSnTxt.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "returnId:"
        '
        'cIdTet
        '
        Me.cIdTet.Location = New System.Drawing.Point(64, 13)
        Me.cIdTet.Name = "cIdTet"
        Me.cIdTet.Size = New System.Drawing.Size(97, 20)
        Me.cIdTet.TabIndex = 0
        '
        'sellerPayAmtTxt
        '
        Me.sellerPayAmtTxt.Location = New System.Drawing.Point(751, 0)
        Me.sellerPayAmtTxt.Name = "sellerPayAmtTxt"
        Me.sellerPayAmtTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sellerPayAmtTxt.Properties.Appearance.Options.UseFont = True
        Me.sellerPayAmtTxt.Properties.ReadOnly = True
        Me.sellerPayAmtTxt.Size = New System.Drawing.Size(100, 26)
        Me.sellerPayAmtTxt.TabIndex = 30
        '
        'amtTxt
        '
        Me.amtTxt.Location = New System.Drawing.Point(554, 0)
        Me.amtTxt.Name = "amtTxt"
        Me.amtTxt.Properties.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.amtTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amtTxt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.amtTxt.Properties.Appearance.Options.UseBackColor = True
        Me.amtTxt.Properties.Appearance.Options.UseFont = True
        Me.amtTxt.Properties.Appearance.Options.UseForeColor = True
        Me.amtTxt.Properties.ReadOnly = True
        Me.amtTxt.Size = New System.Drawing.Size(62, 26)
        Me.amtTxt.TabIndex = 16
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(446, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(102, 19)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "BuyerRequest:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(622, 2)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(111, 19)
        Me.LabelControl17.TabIndex = 31
        Me.LabelControl17.Text = "$  ,and we pay:"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(854, 9)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(9, 13)
        Me.LabelControl23.TabIndex = 38
        Me.LabelControl23.Text = "$ "
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37})
        Me.GridView4.GridControl = Me.GridControl1
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 40
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "creationDate"
        Me.GridColumn33.FieldName = "creationDate"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 0
        Me.GridColumn33.Width = 73
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "status"
        Me.GridColumn34.FieldName = "status"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 2
        Me.GridColumn34.Width = 149
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "activity"
        Me.GridColumn35.FieldName = "activity"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 163
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "author"
        Me.GridColumn36.FieldName = "author"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 3
        Me.GridColumn36.Width = 120
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "note"
        Me.GridColumn37.ColumnEdit = Me.RepositoryItemMemoEdit4
        Me.GridColumn37.FieldName = "note"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 4
        Me.GridColumn37.Width = 264
        '
        'RepositoryItemMemoEdit4
        '
        Me.RepositoryItemMemoEdit4.Name = "RepositoryItemMemoEdit4"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 20)
        Me.GridControl1.MainView = Me.GridView4
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit4})
        Me.GridControl1.Size = New System.Drawing.Size(848, 191)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'returnManage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1729, 961)
        Me.Controls.Add(Me.detainPnl)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "returnManage"
        Me.Text = "Return Management"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cListGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.itemTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.imagePanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.imgEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.returnLabelPnl.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.carrierNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shippingPriceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lenTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.detainPnl.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.returnShipmentGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.esclateReturnReasonCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refundDetailGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.labelPnl.ResumeLayout(False)
        Me.labelPnl.PerformLayout()
        CType(Me.returnLabelList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commentTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.payeeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.refundPnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.refundPnl.ResumeLayout(False)
        Me.refundPnl.PerformLayout()
        CType(Me.rAmtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.returnCostTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.actGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.returnTypeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caseIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnReasonTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.requestTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.duTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.typeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buyerUserIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIdTet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sellerPayAmtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class scanPrint
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.orderListScrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.bulkPrintStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.selectRowsBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulkPrintBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulkMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseForColumnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeeDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sortByway = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StoresLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Storechannel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.orderTotalQty = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ClearBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NextBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.selectAllCb = New System.Windows.Forms.CheckBox()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.errLabel1 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdList = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.checkbox = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.selectSummary = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refrehshOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdsTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.creationDate = New DevExpress.XtraEditors.TextEdit()
        Me.RgenericStatusName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.storeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.odBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderDetailBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.HoldOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.scBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.feedbackBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.OrderLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.buyerNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.buyerPhoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.countryCodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.shippingFeeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.ResidentialImg = New DevExpress.XtraEditors.PictureEdit()
        Me.verifiedImg = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.addrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.InternationalTxt = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LenthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.heightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.lbTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.pdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.swlabel = New System.Windows.Forms.Label()
        Me.scaleWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.swlabelUnit = New System.Windows.Forms.Label()
        Me.upBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.zeroBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.requoreWarningLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.shipSeviceList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.mailType = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.estPriceTxt = New System.Windows.Forms.Label()
        Me.FpackageBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.smartShippingBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveServiceBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addRuleBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.removeServiceBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.serviceDetailTxt = New System.Windows.Forms.Label()
        Me.flatRateRemindTxt = New System.Windows.Forms.Label()
        Me.signCe = New DevExpress.XtraEditors.CheckEdit()
        Me.packListCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.printNoteTxt = New DevExpress.XtraEditors.TextEdit()
        Me.carrierSelect = New DevExpress.XtraEditors.CheckEdit()
        Me.PrintLabelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.prePrtinBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.aotoPrintCk = New System.Windows.Forms.CheckBox()
        Me.autoPrintCb = New System.Windows.Forms.CheckBox()
        Me.ProgressPanel2 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackingNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.trackingnumberLabel = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.costTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.buyerRequestTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ShippingCostlabel = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.checkAllCb = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PrintItemBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.rverifyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderGoodsDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.imageCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.shipmentTc = New DevExpress.XtraTab.XtraTabControl()
        Me.shipmentPg = New DevExpress.XtraTab.XtraTabPage()
        Me.OrderShipment1 = New CallaLia.orderShipment()
        Me.orderLogPg = New DevExpress.XtraTab.XtraTabPage()
        Me.orderLogGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderIdGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ctGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.operatorGC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Cases1 = New CallaLia.cases()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.lastMessageDate = New DevExpress.XtraEditors.LabelControl()
        Me.msgTransBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.lastMessageTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.bnTransBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.buyerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.sellerNoteDetailBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderNoteAddBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.snTransBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.selllerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.sellerOrderNoteDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.keyPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.key7 = New DevExpress.XtraEditors.SimpleButton()
        Me.key8 = New DevExpress.XtraEditors.SimpleButton()
        Me.key9 = New DevExpress.XtraEditors.SimpleButton()
        Me.key4 = New DevExpress.XtraEditors.SimpleButton()
        Me.key5 = New DevExpress.XtraEditors.SimpleButton()
        Me.key6 = New DevExpress.XtraEditors.SimpleButton()
        Me.key1 = New DevExpress.XtraEditors.SimpleButton()
        Me.key2 = New DevExpress.XtraEditors.SimpleButton()
        Me.key3 = New DevExpress.XtraEditors.SimpleButton()
        Me.key_ = New DevExpress.XtraEditors.SimpleButton()
        Me.key0 = New DevExpress.XtraEditors.SimpleButton()
        Me.resetbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.keyPaste = New DevExpress.XtraEditors.SimpleButton()
        Me.keyEnter = New DevExpress.XtraEditors.SimpleButton()
        Me.TrackPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackingNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.bulkPrintPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.bulkPrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.stopBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.showErrorBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printSumaryBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printReportCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.printerNameLabel = New System.Windows.Forms.Label()
        Me.progressTxt = New DevExpress.XtraEditors.LabelControl()
        Me.orderPrintStatus = New DevExpress.XtraEditors.ProgressBarControl()
        Me.bulkPrintGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.bulkPrintLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.uspsTrackingPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.trackingNumNeededlabel = New DevExpress.XtraEditors.LabelControl()
        Me.submitTracking = New DevExpress.XtraEditors.SimpleButton()
        Me.sellerOrderNotePnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer4 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.noteOrderIdList = New System.Windows.Forms.CheckedListBox()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NoteSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.sellerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.printSummaryPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.errorLabel = New System.Windows.Forms.Label()
        Me.summaryDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer6 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.holdOrderPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer7 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.HoldOrder1 = New CallaLia.holdOrder()
        Me.orderDetailPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer8 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.ppPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer9 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PrePrintLabel1 = New CallaLia.prePrintLabel()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderListScrip.SuspendLayout()
        Me.bulkPrintStrip.SuspendLayout()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.sortByway.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderTotalQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdsTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creationDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgenericStatusName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.buyerNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buyerPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryCodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResidentialImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verifiedImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.addrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scaleWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipSeviceList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signCe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.costTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buyerRequestTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.orderGoodsDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.shipmentTc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shipmentPg.SuspendLayout()
        Me.orderLogPg.SuspendLayout()
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.lastMessageTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.buyerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.selllerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.keyPanel.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.TrackPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.TrackingNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bulkPrintPanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        Me.GroupControl12.SuspendLayout()
        CType(Me.printReportCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderPrintStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bulkPrintGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uspsTrackingPanel.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sellerOrderNotePnl.SuspendLayout()
        Me.ControlContainer4.SuspendLayout()
        Me.GroupControl10.SuspendLayout()
        Me.GroupControl13.SuspendLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.printSummaryPnl.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        CType(Me.summaryDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuInfoPanel.SuspendLayout()
        Me.ControlContainer6.SuspendLayout()
        Me.holdOrderPnl.SuspendLayout()
        Me.ControlContainer7.SuspendLayout()
        Me.orderDetailPnl.SuspendLayout()
        Me.ControlContainer8.SuspendLayout()
        Me.ppPanel.SuspendLayout()
        Me.ControlContainer9.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.keyPanel, Me.TrackPanel, Me.bulkPrintPanel, Me.uspsTrackingPanel, Me.sellerOrderNotePnl, Me.printSummaryPnl, Me.skuInfoPanel, Me.holdOrderPnl, Me.orderDetailPnl, Me.ppPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.FloatLocation = New System.Drawing.Point(300, 200)
        Me.DockPanel1.FloatSize = New System.Drawing.Size(600, 300)
        Me.DockPanel1.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0001")
        Me.DockPanel1.Location = New System.Drawing.Point(-32768, -32768)
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(600, 300)
        Me.DockPanel1.Text = "Seller Notes"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.DockPanel1.Name = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.sellerOrderNoteDgv)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Size = New System.Drawing.Size(592, 273)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'sellerOrderNoteDgv
        '
        Me.sellerOrderNoteDgv.MainView = Me.GridView3
        Me.sellerOrderNoteDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sellerOrderNoteDgv.Name = "sellerOrderNoteDgv"
        Me.sellerOrderNoteDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21})
        Me.GridView3.GridControl = Me.sellerOrderNoteDgv
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.Name = "GridView3"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "id"
        Me.GridColumn23.FieldName = "id"
        Me.GridColumn23.Width = 40
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Order Id"
        Me.GridColumn18.FieldName = "orderId"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 70
        Me.GridColumn18.Name = "GridColumn18"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Note"
        Me.GridColumn19.FieldName = "note"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 260
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Operator"
        Me.GridColumn20.FieldName = "operator"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 2
        Me.GridColumn20.Width = 80
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Time"
        Me.GridColumn21.FieldName = "creationDate"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 3
        Me.GridColumn21.Width = 110
        Me.GridColumn21.Name = "GridColumn21"
        '
        'keyPanel
        '
        Me.keyPanel.Controls.Add(Me.DockPanel2_Container)
        Me.keyPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.keyPanel.FloatLocation = New System.Drawing.Point(400, 200)
        Me.keyPanel.FloatSize = New System.Drawing.Size(260, 300)
        Me.keyPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0002")
        Me.keyPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.keyPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.keyPanel.SavedIndex = 0
        Me.keyPanel.Size = New System.Drawing.Size(260, 300)
        Me.keyPanel.Text = "Key Pad"
        Me.keyPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.keyPanel.Name = "keyPanel"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.key7)
        Me.DockPanel2_Container.Controls.Add(Me.key8)
        Me.DockPanel2_Container.Controls.Add(Me.key9)
        Me.DockPanel2_Container.Controls.Add(Me.key4)
        Me.DockPanel2_Container.Controls.Add(Me.key5)
        Me.DockPanel2_Container.Controls.Add(Me.key6)
        Me.DockPanel2_Container.Controls.Add(Me.key1)
        Me.DockPanel2_Container.Controls.Add(Me.key2)
        Me.DockPanel2_Container.Controls.Add(Me.key3)
        Me.DockPanel2_Container.Controls.Add(Me.key_)
        Me.DockPanel2_Container.Controls.Add(Me.key0)
        Me.DockPanel2_Container.Controls.Add(Me.resetbtn)
        Me.DockPanel2_Container.Controls.Add(Me.keyPaste)
        Me.DockPanel2_Container.Controls.Add(Me.keyEnter)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel2_Container.Size = New System.Drawing.Size(252, 273)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        '
        'key7
        '
        Me.key7.Location = New System.Drawing.Point(8, 8)
        Me.key7.Size = New System.Drawing.Size(74, 44)
        Me.key7.Text = "7"
        Me.key7.Name = "key7"
        '
        'key8
        '
        Me.key8.Location = New System.Drawing.Point(88, 8)
        Me.key8.Size = New System.Drawing.Size(74, 44)
        Me.key8.Text = "8"
        Me.key8.Name = "key8"
        '
        'key9
        '
        Me.key9.Location = New System.Drawing.Point(168, 8)
        Me.key9.Size = New System.Drawing.Size(74, 44)
        Me.key9.Text = "9"
        Me.key9.Name = "key9"
        '
        'key4
        '
        Me.key4.Location = New System.Drawing.Point(8, 58)
        Me.key4.Size = New System.Drawing.Size(74, 44)
        Me.key4.Text = "4"
        Me.key4.Name = "key4"
        '
        'key5
        '
        Me.key5.Location = New System.Drawing.Point(88, 58)
        Me.key5.Size = New System.Drawing.Size(74, 44)
        Me.key5.Text = "5"
        Me.key5.Name = "key5"
        '
        'key6
        '
        Me.key6.Location = New System.Drawing.Point(168, 58)
        Me.key6.Size = New System.Drawing.Size(74, 44)
        Me.key6.Text = "6"
        Me.key6.Name = "key6"
        '
        'key1
        '
        Me.key1.Location = New System.Drawing.Point(8, 108)
        Me.key1.Size = New System.Drawing.Size(74, 44)
        Me.key1.Text = "1"
        Me.key1.Name = "key1"
        '
        'key2
        '
        Me.key2.Location = New System.Drawing.Point(88, 108)
        Me.key2.Size = New System.Drawing.Size(74, 44)
        Me.key2.Text = "2"
        Me.key2.Name = "key2"
        '
        'key3
        '
        Me.key3.Location = New System.Drawing.Point(168, 108)
        Me.key3.Size = New System.Drawing.Size(74, 44)
        Me.key3.Text = "3"
        Me.key3.Name = "key3"
        '
        'key_
        '
        Me.key_.Location = New System.Drawing.Point(8, 158)
        Me.key_.Size = New System.Drawing.Size(74, 44)
        Me.key_.Text = "_"
        Me.key_.Name = "key_"
        '
        'key0
        '
        Me.key0.Location = New System.Drawing.Point(88, 158)
        Me.key0.Size = New System.Drawing.Size(74, 44)
        Me.key0.Text = "0"
        Me.key0.Name = "key0"
        '
        'resetbtn
        '
        Me.resetbtn.Location = New System.Drawing.Point(168, 158)
        Me.resetbtn.Size = New System.Drawing.Size(74, 44)
        Me.resetbtn.Text = "Reset"
        Me.resetbtn.Name = "resetbtn"
        '
        'keyPaste
        '
        Me.keyPaste.Location = New System.Drawing.Point(8, 208)
        Me.keyPaste.Size = New System.Drawing.Size(114, 24)
        Me.keyPaste.Text = "Paste"
        Me.keyPaste.Name = "keyPaste"
        '
        'keyEnter
        '
        Me.keyEnter.Location = New System.Drawing.Point(128, 208)
        Me.keyEnter.Size = New System.Drawing.Size(114, 24)
        Me.keyEnter.Text = "Enter"
        Me.keyEnter.Name = "keyEnter"
        '
        'TrackPanel
        '
        Me.TrackPanel.Controls.Add(Me.ControlContainer1)
        Me.TrackPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.TrackPanel.FloatLocation = New System.Drawing.Point(400, 200)
        Me.TrackPanel.FloatSize = New System.Drawing.Size(520, 220)
        Me.TrackPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0003")
        Me.TrackPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.TrackPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.TrackPanel.SavedIndex = 0
        Me.TrackPanel.Size = New System.Drawing.Size(520, 220)
        Me.TrackPanel.Text = "Scan Tracking Number"
        Me.TrackPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.TrackPanel.Name = "TrackPanel"
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.PictureBox1)
        Me.ControlContainer1.Controls.Add(Me.LabelControl10)
        Me.ControlContainer1.Controls.Add(Me.LabelControl11)
        Me.ControlContainer1.Controls.Add(Me.Label1)
        Me.ControlContainer1.Controls.Add(Me.TrackingNumTxt)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer1.Size = New System.Drawing.Size(512, 193)
        Me.ControlContainer1.Name = "ControlContainer1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Name = "PictureBox1"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(180, 12)
        Me.LabelControl10.Text = "This service needs the tracking number of its label."
        Me.LabelControl10.Name = "LabelControl10"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(180, 34)
        Me.LabelControl11.Text = "请扫描跟踪号码标签 (22 digits)."
        Me.LabelControl11.Name = "LabelControl11"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 64)
        Me.Label1.Text = "Tracking Number:"
        Me.Label1.Name = "Label1"
        '
        'TrackingNumTxt
        '
        Me.TrackingNumTxt.Location = New System.Drawing.Point(180, 84)
        Me.TrackingNumTxt.Size = New System.Drawing.Size(320, 26)
        Me.TrackingNumTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TrackingNumTxt.Properties.Appearance.Options.UseFont = True
        Me.TrackingNumTxt.Name = "TrackingNumTxt"
        '
        'bulkPrintPanel
        '
        Me.bulkPrintPanel.Controls.Add(Me.ControlContainer2)
        Me.bulkPrintPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.bulkPrintPanel.FloatLocation = New System.Drawing.Point(120, 80)
        Me.bulkPrintPanel.FloatSize = New System.Drawing.Size(1100, 620)
        Me.bulkPrintPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0004")
        Me.bulkPrintPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.bulkPrintPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.bulkPrintPanel.SavedIndex = 0
        Me.bulkPrintPanel.Size = New System.Drawing.Size(1100, 620)
        Me.bulkPrintPanel.Text = "Bulk Print"
        Me.bulkPrintPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.bulkPrintPanel.Name = "bulkPrintPanel"
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.GroupControl12)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer2.Size = New System.Drawing.Size(1092, 593)
        Me.ControlContainer2.Name = "ControlContainer2"
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.bulkPrintButton)
        Me.GroupControl12.Controls.Add(Me.stopBtn)
        Me.GroupControl12.Controls.Add(Me.showErrorBtn)
        Me.GroupControl12.Controls.Add(Me.printSumaryBtn)
        Me.GroupControl12.Controls.Add(Me.printReportCheck)
        Me.GroupControl12.Controls.Add(Me.printerNameLabel)
        Me.GroupControl12.Controls.Add(Me.progressTxt)
        Me.GroupControl12.Controls.Add(Me.orderPrintStatus)
        Me.GroupControl12.Controls.Add(Me.bulkPrintGc)
        Me.GroupControl12.Controls.Add(Me.bulkPrintLoading)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Text = "Orders"
        Me.GroupControl12.Name = "GroupControl12"
        '
        'bulkPrintButton
        '
        Me.bulkPrintButton.Location = New System.Drawing.Point(8, 27)
        Me.bulkPrintButton.Size = New System.Drawing.Size(80, 24)
        Me.bulkPrintButton.Text = "Print All"
        Me.bulkPrintButton.Name = "bulkPrintButton"
        '
        'stopBtn
        '
        Me.stopBtn.Location = New System.Drawing.Point(92, 27)
        Me.stopBtn.Size = New System.Drawing.Size(50, 24)
        Me.stopBtn.Text = "Stop"
        Me.stopBtn.Name = "stopBtn"
        '
        'showErrorBtn
        '
        Me.showErrorBtn.Location = New System.Drawing.Point(146, 27)
        Me.showErrorBtn.Size = New System.Drawing.Size(80, 24)
        Me.showErrorBtn.Text = "Show Error"
        Me.showErrorBtn.Name = "showErrorBtn"
        '
        'printSumaryBtn
        '
        Me.printSumaryBtn.Location = New System.Drawing.Point(230, 27)
        Me.printSumaryBtn.Size = New System.Drawing.Size(90, 24)
        Me.printSumaryBtn.Text = "Print Summary"
        Me.printSumaryBtn.Name = "printSumaryBtn"
        '
        'printReportCheck
        '
        Me.printReportCheck.Location = New System.Drawing.Point(324, 29)
        Me.printReportCheck.Size = New System.Drawing.Size(140, 20)
        Me.printReportCheck.Properties.Caption = "Print summary after"
        Me.printReportCheck.Name = "printReportCheck"
        '
        'printerNameLabel
        '
        Me.printerNameLabel.AutoSize = True
        Me.printerNameLabel.Location = New System.Drawing.Point(470, 32)
        Me.printerNameLabel.Text = "Printer:"
        Me.printerNameLabel.Name = "printerNameLabel"
        '
        'progressTxt
        '
        Me.progressTxt.Location = New System.Drawing.Point(600, 32)
        Me.progressTxt.Text = ""
        Me.progressTxt.Name = "progressTxt"
        '
        'orderPrintStatus
        '
        Me.orderPrintStatus.Location = New System.Drawing.Point(780, 29)
        Me.orderPrintStatus.Size = New System.Drawing.Size(220, 20)
        Me.orderPrintStatus.Name = "orderPrintStatus"
        '
        'bulkPrintGc
        '
        Me.bulkPrintGc.MainView = Me.GridView4
        Me.bulkPrintGc.Location = New System.Drawing.Point(2, 56)
        Me.bulkPrintGc.Size = New System.Drawing.Size(1080, 530)
        Me.bulkPrintGc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.bulkPrintGc.ContextMenuStrip = Me.bulkPrintStrip
        Me.bulkPrintGc.Name = "bulkPrintGc"
        Me.bulkPrintGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemTextEdit1, Me.RepositoryItemImageEdit1})
        Me.bulkPrintGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn41, Me.GridColumn29, Me.GridColumn30, Me.GridColumn35, Me.GridColumn24, Me.GridColumn1, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn5, Me.GridColumn2, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn10, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64})
        Me.GridView4.GridControl = Me.bulkPrintGc
        Me.GridView4.OptionsSelection.MultiSelect = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.Name = "GridView4"
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Status"
        Me.GridColumn41.FieldName = "printStatus"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 0
        Me.GridColumn41.Width = 60
        Me.GridColumn41.Name = "GridColumn41"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Order Id"
        Me.GridColumn29.FieldName = "orderId"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 65
        Me.GridColumn29.Name = "GridColumn29"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Service Id"
        Me.GridColumn30.FieldName = "serviceId"
        Me.GridColumn30.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 60
        Me.GridColumn30.Name = "GridColumn30"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Service"
        Me.GridColumn35.FieldName = "serviceName"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 3
        Me.GridColumn35.Width = 130
        Me.GridColumn35.Name = "GridColumn35"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Rate"
        Me.GridColumn24.FieldName = "estRate"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 4
        Me.GridColumn24.Width = 50
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Items"
        Me.GridColumn1.FieldName = "totalQty"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 40
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Weight(oz)"
        Me.GridColumn31.FieldName = "weight"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 6
        Me.GridColumn31.Width = 60
        Me.GridColumn31.Name = "GridColumn31"
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "L"
        Me.GridColumn32.FieldName = "length"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 7
        Me.GridColumn32.Width = 35
        Me.GridColumn32.Name = "GridColumn32"
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "W"
        Me.GridColumn33.FieldName = "width"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 8
        Me.GridColumn33.Width = 35
        Me.GridColumn33.Name = "GridColumn33"
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "H"
        Me.GridColumn34.FieldName = "height"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 9
        Me.GridColumn34.Width = 35
        Me.GridColumn34.Name = "GridColumn34"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Ship Fee"
        Me.GridColumn5.FieldName = "deliveryCost"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 10
        Me.GridColumn5.Width = 50
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Order Status"
        Me.GridColumn2.FieldName = "orderStatus"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 11
        Me.GridColumn2.Width = 80
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Tracking Number"
        Me.GridColumn38.FieldName = "trackingNumber"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 12
        Me.GridColumn38.Width = 150
        Me.GridColumn38.Name = "GridColumn38"
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Print Note"
        Me.GridColumn39.FieldName = "printNote"
        Me.GridColumn39.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 13
        Me.GridColumn39.Width = 70
        Me.GridColumn39.Name = "GridColumn39"
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Result"
        Me.GridColumn40.FieldName = "reason"
        Me.GridColumn40.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 14
        Me.GridColumn40.Width = 120
        Me.GridColumn40.Name = "GridColumn40"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Destination"
        Me.GridColumn10.FieldName = "cityStateCountry"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 15
        Me.GridColumn10.Width = 110
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Verified"
        Me.GridColumn62.FieldName = "verifiedPackage"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 16
        Me.GridColumn62.Width = 45
        Me.GridColumn62.Name = "GridColumn62"
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Buyer Note"
        Me.GridColumn63.FieldName = "buyerNote"
        Me.GridColumn63.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 17
        Me.GridColumn63.Width = 100
        Me.GridColumn63.Name = "GridColumn63"
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Last Message"
        Me.GridColumn64.FieldName = "lastMsg"
        Me.GridColumn64.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 18
        Me.GridColumn64.Width = 100
        Me.GridColumn64.Name = "GridColumn64"
        '
        'bulkPrintLoading
        '
        Me.bulkPrintLoading.Location = New System.Drawing.Point(440, 260)
        Me.bulkPrintLoading.Size = New System.Drawing.Size(200, 66)
        Me.bulkPrintLoading.Caption = "Please Wait"
        Me.bulkPrintLoading.Description = "Loading orders ..."
        Me.bulkPrintLoading.Visible = False
        Me.bulkPrintLoading.Name = "bulkPrintLoading"
        '
        'uspsTrackingPanel
        '
        Me.uspsTrackingPanel.Controls.Add(Me.ControlContainer3)
        Me.uspsTrackingPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.uspsTrackingPanel.FloatLocation = New System.Drawing.Point(400, 160)
        Me.uspsTrackingPanel.FloatSize = New System.Drawing.Size(420, 420)
        Me.uspsTrackingPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0005")
        Me.uspsTrackingPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.uspsTrackingPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.uspsTrackingPanel.SavedIndex = 0
        Me.uspsTrackingPanel.Size = New System.Drawing.Size(420, 420)
        Me.uspsTrackingPanel.Text = "USPS Tracking Numbers"
        Me.uspsTrackingPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.uspsTrackingPanel.Name = "uspsTrackingPanel"
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.LabelControl22)
        Me.ControlContainer3.Controls.Add(Me.MemoEdit1)
        Me.ControlContainer3.Controls.Add(Me.trackingNumNeededlabel)
        Me.ControlContainer3.Controls.Add(Me.submitTracking)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer3.Size = New System.Drawing.Size(412, 393)
        Me.ControlContainer3.Name = "ControlContainer3"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl22.Text = "Scan the tracking number of each USPS (41) order, one a line:"
        Me.LabelControl22.Name = "LabelControl22"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(8, 30)
        Me.MemoEdit1.Size = New System.Drawing.Size(396, 300)
        Me.MemoEdit1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.Name = "MemoEdit1"
        '
        'trackingNumNeededlabel
        '
        Me.trackingNumNeededlabel.Location = New System.Drawing.Point(8, 340)
        Me.trackingNumNeededlabel.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.trackingNumNeededlabel.Text = ""
        Me.trackingNumNeededlabel.Name = "trackingNumNeededlabel"
        '
        'submitTracking
        '
        Me.submitTracking.Location = New System.Drawing.Point(304, 336)
        Me.submitTracking.Size = New System.Drawing.Size(100, 24)
        Me.submitTracking.Text = "Submit"
        Me.submitTracking.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.submitTracking.Name = "submitTracking"
        '
        'sellerOrderNotePnl
        '
        Me.sellerOrderNotePnl.Controls.Add(Me.ControlContainer4)
        Me.sellerOrderNotePnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerOrderNotePnl.FloatLocation = New System.Drawing.Point(400, 200)
        Me.sellerOrderNotePnl.FloatSize = New System.Drawing.Size(520, 260)
        Me.sellerOrderNotePnl.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0006")
        Me.sellerOrderNotePnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerOrderNotePnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.sellerOrderNotePnl.SavedIndex = 0
        Me.sellerOrderNotePnl.Size = New System.Drawing.Size(520, 260)
        Me.sellerOrderNotePnl.Text = "Add Seller Note"
        Me.sellerOrderNotePnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.sellerOrderNotePnl.Name = "sellerOrderNotePnl"
        '
        'ControlContainer4
        '
        Me.ControlContainer4.Controls.Add(Me.GroupControl13)
        Me.ControlContainer4.Controls.Add(Me.GroupControl10)
        Me.ControlContainer4.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer4.Size = New System.Drawing.Size(512, 233)
        Me.ControlContainer4.Name = "ControlContainer4"
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.noteOrderIdList)
        Me.GroupControl10.Controls.Add(Me.Label34)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Size = New System.Drawing.Size(160, 230)
        Me.GroupControl10.Text = "Orders"
        Me.GroupControl10.Name = "GroupControl10"
        '
        'Label34
        '
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label34.Size = New System.Drawing.Size(156, 18)
        Me.Label34.Text = "Tick the orders:"
        Me.Label34.Name = "Label34"
        '
        'noteOrderIdList
        '
        Me.noteOrderIdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.noteOrderIdList.CheckOnClick = True
        Me.noteOrderIdList.Name = "noteOrderIdList"
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.sellerNoteTxt)
        Me.GroupControl13.Controls.Add(Me.Label35)
        Me.GroupControl13.Controls.Add(Me.NoteSubmitBtn)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl13.Text = "Note"
        Me.GroupControl13.Name = "GroupControl13"
        '
        'Label35
        '
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label35.Size = New System.Drawing.Size(340, 18)
        Me.Label35.Text = "Note 备注:"
        Me.Label35.Name = "Label35"
        '
        'NoteSubmitBtn
        '
        Me.NoteSubmitBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NoteSubmitBtn.Size = New System.Drawing.Size(340, 28)
        Me.NoteSubmitBtn.Text = "Submit"
        Me.NoteSubmitBtn.Name = "NoteSubmitBtn"
        '
        'sellerNoteTxt
        '
        Me.sellerNoteTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sellerNoteTxt.Name = "sellerNoteTxt"
        '
        'printSummaryPnl
        '
        Me.printSummaryPnl.Controls.Add(Me.ControlContainer5)
        Me.printSummaryPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.printSummaryPnl.FloatLocation = New System.Drawing.Point(200, 120)
        Me.printSummaryPnl.FloatSize = New System.Drawing.Size(700, 500)
        Me.printSummaryPnl.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0007")
        Me.printSummaryPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.printSummaryPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.printSummaryPnl.SavedIndex = 0
        Me.printSummaryPnl.Size = New System.Drawing.Size(700, 500)
        Me.printSummaryPnl.Text = "Print Summary"
        Me.printSummaryPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.printSummaryPnl.Name = "printSummaryPnl"
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.Label15)
        Me.ControlContainer5.Controls.Add(Me.errorLabel)
        Me.ControlContainer5.Controls.Add(Me.summaryDgv)
        Me.ControlContainer5.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer5.Size = New System.Drawing.Size(692, 473)
        Me.ControlContainer5.Name = "ControlContainer5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 8)
        Me.Label15.Text = "Failed:"
        Me.Label15.Name = "Label15"
        '
        'errorLabel
        '
        Me.errorLabel.AutoSize = True
        Me.errorLabel.Location = New System.Drawing.Point(56, 8)
        Me.errorLabel.ForeColor = System.Drawing.Color.Red
        Me.errorLabel.Text = ""
        Me.errorLabel.Name = "errorLabel"
        '
        'summaryDgv
        '
        Me.summaryDgv.MainView = Me.GridView6
        Me.summaryDgv.Location = New System.Drawing.Point(2, 30)
        Me.summaryDgv.Size = New System.Drawing.Size(688, 440)
        Me.summaryDgv.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.summaryDgv.Name = "summaryDgv"
        Me.summaryDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2})
        Me.summaryDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn53, Me.GridColumn6, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52})
        Me.GridView6.GridControl = Me.summaryDgv
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.RowHeight = 60
        Me.GridView6.Name = "GridView6"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Image"
        Me.GridColumn53.FieldName = "image"
        Me.GridColumn53.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 0
        Me.GridColumn53.Width = 70
        Me.GridColumn53.Name = "GridColumn53"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Sku"
        Me.GridColumn6.FieldName = "sku"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 100
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Title"
        Me.GridColumn50.FieldName = "title"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 2
        Me.GridColumn50.Width = 200
        Me.GridColumn50.Name = "GridColumn50"
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Color"
        Me.GridColumn51.FieldName = "color"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 3
        Me.GridColumn51.Width = 100
        Me.GridColumn51.Name = "GridColumn51"
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Qty"
        Me.GridColumn52.FieldName = "qty"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 4
        Me.GridColumn52.Width = 50
        Me.GridColumn52.Name = "GridColumn52"
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.ControlContainer6)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(150, 80)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(1000, 650)
        Me.skuInfoPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0008")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(1000, 650)
        Me.skuInfoPanel.Text = "Sku Info"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.skuInfoPanel.Name = "skuInfoPanel"
        '
        'ControlContainer6
        '
        Me.ControlContainer6.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer6.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer6.Size = New System.Drawing.Size(992, 623)
        Me.ControlContainer6.Name = "ControlContainer6"
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Name = "SkuInfo1"
        '
        'holdOrderPnl
        '
        Me.holdOrderPnl.Controls.Add(Me.ControlContainer7)
        Me.holdOrderPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.holdOrderPnl.FloatLocation = New System.Drawing.Point(350, 150)
        Me.holdOrderPnl.FloatSize = New System.Drawing.Size(560, 420)
        Me.holdOrderPnl.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0009")
        Me.holdOrderPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.holdOrderPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.holdOrderPnl.SavedIndex = 0
        Me.holdOrderPnl.Size = New System.Drawing.Size(560, 420)
        Me.holdOrderPnl.Text = "Hold Order"
        Me.holdOrderPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.holdOrderPnl.Name = "holdOrderPnl"
        '
        'ControlContainer7
        '
        Me.ControlContainer7.Controls.Add(Me.HoldOrder1)
        Me.ControlContainer7.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer7.Size = New System.Drawing.Size(552, 393)
        Me.ControlContainer7.Name = "ControlContainer7"
        '
        'HoldOrder1
        '
        Me.HoldOrder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HoldOrder1.Name = "HoldOrder1"
        '
        'orderDetailPnl
        '
        Me.orderDetailPnl.Controls.Add(Me.ControlContainer8)
        Me.orderDetailPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.orderDetailPnl.FloatLocation = New System.Drawing.Point(150, 60)
        Me.orderDetailPnl.FloatSize = New System.Drawing.Size(1000, 720)
        Me.orderDetailPnl.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0010")
        Me.orderDetailPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.orderDetailPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.orderDetailPnl.SavedIndex = 0
        Me.orderDetailPnl.Size = New System.Drawing.Size(1000, 720)
        Me.orderDetailPnl.Text = "Order Detail"
        Me.orderDetailPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.orderDetailPnl.Name = "orderDetailPnl"
        '
        'ControlContainer8
        '
        Me.ControlContainer8.Controls.Add(Me.OrderViewer1)
        Me.ControlContainer8.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer8.Size = New System.Drawing.Size(992, 693)
        Me.ControlContainer8.Name = "ControlContainer8"
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderViewer1.Name = "OrderViewer1"
        '
        'ppPanel
        '
        Me.ppPanel.Controls.Add(Me.ControlContainer9)
        Me.ppPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.ppPanel.FloatLocation = New System.Drawing.Point(150, 60)
        Me.ppPanel.FloatSize = New System.Drawing.Size(1000, 720)
        Me.ppPanel.ID = New System.Guid("0b9d7f52-6a5e-4b43-9f3e-6c1d2a1e0011")
        Me.ppPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.ppPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.ppPanel.SavedIndex = 0
        Me.ppPanel.Size = New System.Drawing.Size(1000, 720)
        Me.ppPanel.Text = "Pre-Print Label"
        Me.ppPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.ppPanel.Name = "ppPanel"
        '
        'ControlContainer9
        '
        Me.ControlContainer9.Controls.Add(Me.PrePrintLabel1)
        Me.ControlContainer9.Location = New System.Drawing.Point(4, 23)
        Me.ControlContainer9.Size = New System.Drawing.Size(992, 693)
        Me.ControlContainer9.Name = "ControlContainer9"
        '
        'PrePrintLabel1
        '
        Me.PrePrintLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrePrintLabel1.Name = "PrePrintLabel1"
        '
        'orderListScrip
        '
        Me.orderListScrip.Name = "orderListScrip"
        Me.orderListScrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.selectRowsBtn, Me.UnSelectToolStripMenuItem, Me.BulkPrintBtn, Me.BulkMessageToolStripMenuItem})
        '
        'selectRowsBtn
        '
        Me.selectRowsBtn.Size = New System.Drawing.Size(160, 22)
        Me.selectRowsBtn.Text = "Select"
        Me.selectRowsBtn.Name = "selectRowsBtn"
        '
        'UnSelectToolStripMenuItem
        '
        Me.UnSelectToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.UnSelectToolStripMenuItem.Text = "UnSelect"
        Me.UnSelectToolStripMenuItem.Name = "UnSelectToolStripMenuItem"
        '
        'BulkPrintBtn
        '
        Me.BulkPrintBtn.Size = New System.Drawing.Size(160, 22)
        Me.BulkPrintBtn.Text = "Bulk Print"
        Me.BulkPrintBtn.Name = "BulkPrintBtn"
        '
        'BulkMessageToolStripMenuItem
        '
        Me.BulkMessageToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.BulkMessageToolStripMenuItem.Text = "Bulk Message"
        Me.BulkMessageToolStripMenuItem.Name = "BulkMessageToolStripMenuItem"
        '
        'bulkPrintStrip
        '
        Me.bulkPrintStrip.Name = "bulkPrintStrip"
        Me.bulkPrintStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UseForColumnToolStripMenuItem, Me.DeleteRowToolStripMenuItem, Me.SeeDetailToolStripMenuItem})
        '
        'UseForColumnToolStripMenuItem
        '
        Me.UseForColumnToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.UseForColumnToolStripMenuItem.Text = "Use For Column"
        Me.UseForColumnToolStripMenuItem.Name = "UseForColumnToolStripMenuItem"
        Me.UseForColumnToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToAllToolStripMenuItem, Me.CopyToSelectedToolStripMenuItem})
        '
        'CopyToAllToolStripMenuItem
        '
        Me.CopyToAllToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CopyToAllToolStripMenuItem.Text = "Copy To All"
        Me.CopyToAllToolStripMenuItem.Name = "CopyToAllToolStripMenuItem"
        '
        'CopyToSelectedToolStripMenuItem
        '
        Me.CopyToSelectedToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CopyToSelectedToolStripMenuItem.Text = "Copy To Selected"
        Me.CopyToSelectedToolStripMenuItem.Name = "CopyToSelectedToolStripMenuItem"
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        '
        'SeeDetailToolStripMenuItem
        '
        Me.SeeDetailToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SeeDetailToolStripMenuItem.Text = "See Detail"
        Me.SeeDetailToolStripMenuItem.Name = "SeeDetailToolStripMenuItem"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = ""
        Me.RepositoryItemSearchLookUpEdit1.PopupView = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn36, Me.GridColumn37})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Id"
        Me.GridColumn26.FieldName = "carrierId"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        Me.GridColumn26.Width = 40
        Me.GridColumn26.Name = "GridColumn26"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Carrier"
        Me.GridColumn27.FieldName = "carrierName"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 80
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Service"
        Me.GridColumn28.FieldName = "parcelTypeName"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        Me.GridColumn28.Width = 160
        Me.GridColumn28.Name = "GridColumn28"
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Rate"
        Me.GridColumn36.FieldName = "ourRate"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 3
        Me.GridColumn36.Width = 60
        Me.GridColumn36.Name = "GridColumn36"
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Order Id"
        Me.GridColumn37.FieldName = "oId"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 4
        Me.GridColumn37.Width = 70
        Me.GridColumn37.Name = "GridColumn37"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.sortByway)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.StoresLookUp)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.orderTotalQty)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.TxtPageSize)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.PageStr)
        Me.GroupControl1.Controls.Add(Me.skuTxt)
        Me.GroupControl1.Controls.Add(Me.searchBtn)
        Me.GroupControl1.Controls.Add(Me.ClearBtn)
        Me.GroupControl1.Controls.Add(Me.NextBtn)
        Me.GroupControl1.Controls.Add(Me.selectAllCb)
        Me.GroupControl1.Controls.Add(Me.BtnFirst)
        Me.GroupControl1.Controls.Add(Me.BtnPre)
        Me.GroupControl1.Controls.Add(Me.BtnNext)
        Me.GroupControl1.Controls.Add(Me.BtnLast)
        Me.GroupControl1.Controls.Add(Me.errLabel1)
        Me.GroupControl1.Controls.Add(Me.orderIdList)
        Me.GroupControl1.Controls.Add(Me.selectSummary)
        Me.GroupControl1.Controls.Add(Me.ProgressPanel1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Size = New System.Drawing.Size(420, 820)
        Me.GroupControl1.Text = "Scan"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 31)
        Me.Label8.Text = "Sort:"
        Me.Label8.Name = "Label8"
        '
        'sortByway
        '
        Me.sortByway.Location = New System.Drawing.Point(48, 28)
        Me.sortByway.Size = New System.Drawing.Size(110, 20)
        Me.sortByway.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sortByway.Properties.Items.AddRange(New Object() {"Best Way", "Date"})
        Me.sortByway.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.sortByway.Name = "sortByway"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(168, 31)
        Me.Label7.Text = "Store:"
        Me.Label7.Name = "Label7"
        '
        'StoresLookUp
        '
        Me.StoresLookUp.Location = New System.Drawing.Point(212, 28)
        Me.StoresLookUp.Size = New System.Drawing.Size(198, 20)
        Me.StoresLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StoresLookUp.Properties.NullText = "Stores"
        Me.StoresLookUp.Properties.View = Me.GridView5
        Me.StoresLookUp.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.StoresLookUp.Name = "StoresLookUp"
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn42, Me.GridColumn43, Me.Storechannel, Me.GridColumn44, Me.GridColumn45})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.Name = "GridView5"
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Id"
        Me.GridColumn42.FieldName = "id"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 0
        Me.GridColumn42.Width = 40
        Me.GridColumn42.Name = "GridColumn42"
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Store"
        Me.GridColumn43.FieldName = "storeName"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 1
        Me.GridColumn43.Width = 120
        Me.GridColumn43.Name = "GridColumn43"
        '
        'Storechannel
        '
        Me.Storechannel.Caption = "Channel"
        Me.Storechannel.FieldName = "channel"
        Me.Storechannel.Visible = True
        Me.Storechannel.VisibleIndex = 2
        Me.Storechannel.Width = 70
        Me.Storechannel.Name = "Storechannel"
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "User Id"
        Me.GridColumn44.FieldName = "userId"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        Me.GridColumn44.Width = 90
        Me.GridColumn44.Name = "GridColumn44"
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Company"
        Me.GridColumn45.FieldName = "company"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 4
        Me.GridColumn45.Width = 100
        Me.GridColumn45.Name = "GridColumn45"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(8, 60)
        Me.LabelControl13.Text = "Order Qty:"
        Me.LabelControl13.Name = "LabelControl13"
        '
        'orderTotalQty
        '
        Me.orderTotalQty.Location = New System.Drawing.Point(70, 57)
        Me.orderTotalQty.Size = New System.Drawing.Size(88, 20)
        Me.orderTotalQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.orderTotalQty.Properties.Items.AddRange(New Object() {"All", "1 Item", "2 Items", "3 Items", "> 1 Items"})
        Me.orderTotalQty.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.orderTotalQty.Name = "orderTotalQty"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(168, 60)
        Me.LabelControl20.Text = "Page Size:"
        Me.LabelControl20.Name = "LabelControl20"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Location = New System.Drawing.Point(226, 57)
        Me.TxtPageSize.Size = New System.Drawing.Size(50, 20)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Name = "TxtPageSize"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(284, 60)
        Me.LabelControl21.Text = "Page:"
        Me.LabelControl21.Name = "LabelControl21"
        '
        'PageStr
        '
        Me.PageStr.Location = New System.Drawing.Point(318, 60)
        Me.PageStr.Text = "0/0"
        Me.PageStr.Name = "PageStr"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(8, 86)
        Me.skuTxt.Size = New System.Drawing.Size(242, 26)
        Me.skuTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.skuTxt.Properties.Appearance.Options.UseFont = True
        Me.skuTxt.Properties.NullValuePrompt = "SKU / UPC / Order Id"
        Me.skuTxt.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.skuTxt.Name = "skuTxt"
        '
        'searchBtn
        '
        Me.searchBtn.Location = New System.Drawing.Point(256, 87)
        Me.searchBtn.Size = New System.Drawing.Size(74, 24)
        Me.searchBtn.Text = "Search(F8)"
        Me.searchBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.searchBtn.Name = "searchBtn"
        '
        'ClearBtn
        '
        Me.ClearBtn.Location = New System.Drawing.Point(334, 87)
        Me.ClearBtn.Size = New System.Drawing.Size(36, 24)
        Me.ClearBtn.Text = "Clr"
        Me.ClearBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ClearBtn.Name = "ClearBtn"
        '
        'NextBtn
        '
        Me.NextBtn.Location = New System.Drawing.Point(374, 87)
        Me.NextBtn.Size = New System.Drawing.Size(38, 24)
        Me.NextBtn.Text = "Next"
        Me.NextBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NextBtn.Name = "NextBtn"
        '
        'selectAllCb
        '
        Me.selectAllCb.AutoSize = True
        Me.selectAllCb.Location = New System.Drawing.Point(8, 121)
        Me.selectAllCb.Text = "Select All"
        Me.selectAllCb.Name = "selectAllCb"
        '
        'BtnFirst
        '
        Me.BtnFirst.Location = New System.Drawing.Point(150, 118)
        Me.BtnFirst.Size = New System.Drawing.Size(32, 24)
        Me.BtnFirst.Text = "|<"
        Me.BtnFirst.Name = "BtnFirst"
        '
        'BtnPre
        '
        Me.BtnPre.Location = New System.Drawing.Point(186, 118)
        Me.BtnPre.Size = New System.Drawing.Size(32, 24)
        Me.BtnPre.Text = "<"
        Me.BtnPre.Name = "BtnPre"
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(222, 118)
        Me.BtnNext.Size = New System.Drawing.Size(32, 24)
        Me.BtnNext.Text = ">"
        Me.BtnNext.Name = "BtnNext"
        '
        'BtnLast
        '
        Me.BtnLast.Location = New System.Drawing.Point(258, 118)
        Me.BtnLast.Size = New System.Drawing.Size(32, 24)
        Me.BtnLast.Text = ">|"
        Me.BtnLast.Name = "BtnLast"
        '
        'errLabel1
        '
        Me.errLabel1.Location = New System.Drawing.Point(8, 148)
        Me.errLabel1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.errLabel1.Appearance.Options.UseForeColor = True
        Me.errLabel1.Text = ""
        Me.errLabel1.Name = "errLabel1"
        '
        'orderIdList
        '
        Me.orderIdList.MainView = Me.GridView1
        Me.orderIdList.Location = New System.Drawing.Point(2, 168)
        Me.orderIdList.Size = New System.Drawing.Size(416, 622)
        Me.orderIdList.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.orderIdList.ContextMenuStrip = Me.orderListScrip
        Me.orderIdList.Name = "orderIdList"
        Me.orderIdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.orderIdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.checkbox, Me.GridColumn3, Me.GridColumn4, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn22, Me.GridColumn25, Me.GridColumn67})
        Me.GridView1.GridControl = Me.orderIdList
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        '
        'checkbox
        '
        Me.checkbox.Caption = " "
        Me.checkbox.FieldName = "checkbox"
        Me.checkbox.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.checkbox.Visible = True
        Me.checkbox.VisibleIndex = 0
        Me.checkbox.Width = 30
        Me.checkbox.Name = "checkbox"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Order Id"
        Me.GridColumn3.FieldName = "orderId"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 70
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Time"
        Me.GridColumn4.FieldName = "time"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 110
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Sku Qty"
        Me.GridColumn7.FieldName = "shipQuantity"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 50
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Items"
        Me.GridColumn8.FieldName = "itemQty"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 45
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Skus"
        Me.GridColumn9.FieldName = "skuQty"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 40
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Seller"
        Me.GridColumn22.FieldName = "sellerId"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        Me.GridColumn22.Width = 70
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Ship Cost"
        Me.GridColumn25.FieldName = "shipCost"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 7
        Me.GridColumn25.Width = 55
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Country"
        Me.GridColumn67.FieldName = "countryCode"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 8
        Me.GridColumn67.Width = 45
        Me.GridColumn67.Name = "GridColumn67"
        '
        'selectSummary
        '
        Me.selectSummary.Location = New System.Drawing.Point(8, 796)
        Me.selectSummary.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.selectSummary.Text = ""
        Me.selectSummary.Name = "selectSummary"
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Location = New System.Drawing.Point(120, 300)
        Me.ProgressPanel1.Size = New System.Drawing.Size(200, 66)
        Me.ProgressPanel1.Caption = "Please Wait"
        Me.ProgressPanel1.Description = "Searching ..."
        Me.ProgressPanel1.Visible = False
        Me.ProgressPanel1.Name = "ProgressPanel1"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.orderIdTxt)
        Me.GroupControl3.Controls.Add(Me.refrehshOrderBtn)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.orderIdsTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.creationDate)
        Me.GroupControl3.Controls.Add(Me.RgenericStatusName)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.storeTxt)
        Me.GroupControl3.Controls.Add(Me.odBtn)
        Me.GroupControl3.Controls.Add(Me.orderDetailBtn)
        Me.GroupControl3.Controls.Add(Me.HoldOrderBtn)
        Me.GroupControl3.Controls.Add(Me.scBtn)
        Me.GroupControl3.Controls.Add(Me.feedbackBtn)
        Me.GroupControl3.Controls.Add(Me.OrderLoading)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Size = New System.Drawing.Size(560, 118)
        Me.GroupControl3.Text = "Order"
        Me.GroupControl3.Name = "GroupControl3"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 30)
        Me.LabelControl1.Text = "Order Id:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(70, 27)
        Me.orderIdTxt.Size = New System.Drawing.Size(170, 20)
        Me.orderIdTxt.Name = "orderIdTxt"
        '
        'refrehshOrderBtn
        '
        Me.refrehshOrderBtn.Location = New System.Drawing.Point(244, 25)
        Me.refrehshOrderBtn.Size = New System.Drawing.Size(60, 24)
        Me.refrehshOrderBtn.Text = "Refresh"
        Me.refrehshOrderBtn.Name = "refrehshOrderBtn"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(8, 56)
        Me.LabelControl2.Text = "Order SN:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'orderIdsTxt
        '
        Me.orderIdsTxt.Location = New System.Drawing.Point(70, 53)
        Me.orderIdsTxt.Size = New System.Drawing.Size(234, 36)
        Me.orderIdsTxt.Properties.ReadOnly = True
        Me.orderIdsTxt.Name = "orderIdsTxt"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(8, 96)
        Me.LabelControl5.Text = "Created:"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'creationDate
        '
        Me.creationDate.Location = New System.Drawing.Point(70, 93)
        Me.creationDate.Size = New System.Drawing.Size(234, 20)
        Me.creationDate.Properties.ReadOnly = True
        Me.creationDate.Name = "creationDate"
        '
        'RgenericStatusName
        '
        Me.RgenericStatusName.Location = New System.Drawing.Point(312, 27)
        Me.RgenericStatusName.Size = New System.Drawing.Size(148, 20)
        Me.RgenericStatusName.Properties.ReadOnly = True
        Me.RgenericStatusName.Name = "RgenericStatusName"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(312, 56)
        Me.LabelControl15.Text = "Store:"
        Me.LabelControl15.Name = "LabelControl15"
        '
        'storeTxt
        '
        Me.storeTxt.Location = New System.Drawing.Point(350, 53)
        Me.storeTxt.Size = New System.Drawing.Size(180, 20)
        Me.storeTxt.Properties.ReadOnly = True
        Me.storeTxt.Name = "storeTxt"
        '
        'odBtn
        '
        Me.odBtn.Location = New System.Drawing.Point(312, 87)
        Me.odBtn.Size = New System.Drawing.Size(56, 24)
        Me.odBtn.Text = "Order"
        Me.odBtn.Name = "odBtn"
        '
        'orderDetailBtn
        '
        Me.orderDetailBtn.Location = New System.Drawing.Point(372, 87)
        Me.orderDetailBtn.Size = New System.Drawing.Size(56, 24)
        Me.orderDetailBtn.Text = "Detail"
        Me.orderDetailBtn.Name = "orderDetailBtn"
        '
        'HoldOrderBtn
        '
        Me.HoldOrderBtn.Location = New System.Drawing.Point(432, 87)
        Me.HoldOrderBtn.Size = New System.Drawing.Size(46, 24)
        Me.HoldOrderBtn.Text = "Hold"
        Me.HoldOrderBtn.Name = "HoldOrderBtn"
        '
        'scBtn
        '
        Me.scBtn.Location = New System.Drawing.Point(482, 87)
        Me.scBtn.Size = New System.Drawing.Size(48, 24)
        Me.scBtn.Text = "Quote"
        Me.scBtn.Name = "scBtn"
        '
        'feedbackBtn
        '
        Me.feedbackBtn.Location = New System.Drawing.Point(466, 25)
        Me.feedbackBtn.Size = New System.Drawing.Size(64, 24)
        Me.feedbackBtn.Text = "No Reviews"
        Me.feedbackBtn.Visible = False
        Me.feedbackBtn.Name = "feedbackBtn"
        '
        'OrderLoading
        '
        Me.OrderLoading.Location = New System.Drawing.Point(330, 40)
        Me.OrderLoading.Size = New System.Drawing.Size(180, 50)
        Me.OrderLoading.Caption = "Please Wait"
        Me.OrderLoading.Description = "Loading ..."
        Me.OrderLoading.Visible = False
        Me.OrderLoading.Name = "OrderLoading"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.LabelControl12)
        Me.GroupControl8.Controls.Add(Me.buyerNameTxt)
        Me.GroupControl8.Controls.Add(Me.LabelControl3)
        Me.GroupControl8.Controls.Add(Me.userNameTxt)
        Me.GroupControl8.Controls.Add(Me.LabelControl14)
        Me.GroupControl8.Controls.Add(Me.buyerPhoneTxt)
        Me.GroupControl8.Controls.Add(Me.Label6)
        Me.GroupControl8.Controls.Add(Me.countryCodeTxt)
        Me.GroupControl8.Controls.Add(Me.LabelControl4)
        Me.GroupControl8.Controls.Add(Me.shippingFeeTxt)
        Me.GroupControl8.Controls.Add(Me.ResidentialImg)
        Me.GroupControl8.Controls.Add(Me.verifiedImg)
        Me.GroupControl8.Controls.Add(Me.GroupControl7)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Size = New System.Drawing.Size(560, 122)
        Me.GroupControl8.Text = "Buyer"
        Me.GroupControl8.Name = "GroupControl8"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(8, 30)
        Me.LabelControl12.Text = "Name:"
        Me.LabelControl12.Name = "LabelControl12"
        '
        'buyerNameTxt
        '
        Me.buyerNameTxt.Location = New System.Drawing.Point(60, 27)
        Me.buyerNameTxt.Size = New System.Drawing.Size(160, 20)
        Me.buyerNameTxt.Properties.ReadOnly = True
        Me.buyerNameTxt.Name = "buyerNameTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 56)
        Me.LabelControl3.Text = "User:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(60, 53)
        Me.userNameTxt.Size = New System.Drawing.Size(160, 20)
        Me.userNameTxt.Properties.ReadOnly = True
        Me.userNameTxt.Name = "userNameTxt"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(8, 82)
        Me.LabelControl14.Text = "Phone:"
        Me.LabelControl14.Name = "LabelControl14"
        '
        'buyerPhoneTxt
        '
        Me.buyerPhoneTxt.Location = New System.Drawing.Point(60, 79)
        Me.buyerPhoneTxt.Size = New System.Drawing.Size(160, 20)
        Me.buyerPhoneTxt.Properties.ReadOnly = True
        Me.buyerPhoneTxt.Name = "buyerPhoneTxt"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(228, 30)
        Me.Label6.Text = "Country:"
        Me.Label6.Name = "Label6"
        '
        'countryCodeTxt
        '
        Me.countryCodeTxt.Location = New System.Drawing.Point(280, 27)
        Me.countryCodeTxt.Size = New System.Drawing.Size(40, 20)
        Me.countryCodeTxt.Properties.ReadOnly = True
        Me.countryCodeTxt.Name = "countryCodeTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(228, 56)
        Me.LabelControl4.Text = "Ship Fee:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'shippingFeeTxt
        '
        Me.shippingFeeTxt.Location = New System.Drawing.Point(280, 53)
        Me.shippingFeeTxt.Size = New System.Drawing.Size(40, 20)
        Me.shippingFeeTxt.Properties.ReadOnly = True
        Me.shippingFeeTxt.Name = "shippingFeeTxt"
        '
        'ResidentialImg
        '
        Me.ResidentialImg.Location = New System.Drawing.Point(228, 78)
        Me.ResidentialImg.Size = New System.Drawing.Size(36, 36)
        Me.ResidentialImg.Properties.ShowMenu = False
        Me.ResidentialImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.ResidentialImg.Name = "ResidentialImg"
        '
        'verifiedImg
        '
        Me.verifiedImg.Location = New System.Drawing.Point(270, 78)
        Me.verifiedImg.Size = New System.Drawing.Size(36, 36)
        Me.verifiedImg.Enabled = False
        Me.verifiedImg.Properties.ShowMenu = False
        Me.verifiedImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.verifiedImg.Name = "verifiedImg"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.addrTxt)
        Me.GroupControl7.Controls.Add(Me.InternationalTxt)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl7.Size = New System.Drawing.Size(200, 122)
        Me.GroupControl7.Text = "Ship To"
        Me.GroupControl7.Name = "GroupControl7"
        '
        'addrTxt
        '
        Me.addrTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.addrTxt.Properties.ReadOnly = True
        Me.addrTxt.Name = "addrTxt"
        '
        'InternationalTxt
        '
        Me.InternationalTxt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InternationalTxt.Appearance.ForeColor = System.Drawing.Color.Red
        Me.InternationalTxt.Appearance.Options.UseForeColor = True
        Me.InternationalTxt.Text = ""
        Me.InternationalTxt.Name = "InternationalTxt"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Label14)
        Me.GroupControl4.Controls.Add(Me.LenthTxt)
        Me.GroupControl4.Controls.Add(Me.Label11)
        Me.GroupControl4.Controls.Add(Me.widthTxt)
        Me.GroupControl4.Controls.Add(Me.Label12)
        Me.GroupControl4.Controls.Add(Me.heightTxt)
        Me.GroupControl4.Controls.Add(Me.lbTxt)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Controls.Add(Me.ozTxt)
        Me.GroupControl4.Controls.Add(Me.Label5)
        Me.GroupControl4.Controls.Add(Me.cdBtn)
        Me.GroupControl4.Controls.Add(Me.pdBtn)
        Me.GroupControl4.Controls.Add(Me.swlabel)
        Me.GroupControl4.Controls.Add(Me.scaleWeightTxt)
        Me.GroupControl4.Controls.Add(Me.swlabelUnit)
        Me.GroupControl4.Controls.Add(Me.upBtn)
        Me.GroupControl4.Controls.Add(Me.zeroBtn)
        Me.GroupControl4.Controls.Add(Me.requoreWarningLabel)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.shipSeviceList)
        Me.GroupControl4.Controls.Add(Me.mailType)
        Me.GroupControl4.Controls.Add(Me.Label9)
        Me.GroupControl4.Controls.Add(Me.estPriceTxt)
        Me.GroupControl4.Controls.Add(Me.FpackageBtn)
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.SimpleButton4)
        Me.GroupControl4.Controls.Add(Me.SimpleButton7)
        Me.GroupControl4.Controls.Add(Me.smartShippingBtn)
        Me.GroupControl4.Controls.Add(Me.saveServiceBtn)
        Me.GroupControl4.Controls.Add(Me.addRuleBtn)
        Me.GroupControl4.Controls.Add(Me.removeServiceBtn)
        Me.GroupControl4.Controls.Add(Me.serviceDetailTxt)
        Me.GroupControl4.Controls.Add(Me.flatRateRemindTxt)
        Me.GroupControl4.Controls.Add(Me.signCe)
        Me.GroupControl4.Controls.Add(Me.packListCheck)
        Me.GroupControl4.Controls.Add(Me.Label3)
        Me.GroupControl4.Controls.Add(Me.printNoteTxt)
        Me.GroupControl4.Controls.Add(Me.carrierSelect)
        Me.GroupControl4.Controls.Add(Me.PrintLabelBtn)
        Me.GroupControl4.Controls.Add(Me.prePrtinBtn)
        Me.GroupControl4.Controls.Add(Me.aotoPrintCk)
        Me.GroupControl4.Controls.Add(Me.autoPrintCb)
        Me.GroupControl4.Controls.Add(Me.ProgressPanel2)
        Me.GroupControl4.Controls.Add(Me.Label2)
        Me.GroupControl4.Controls.Add(Me.TrackingNumberTxt)
        Me.GroupControl4.Controls.Add(Me.trackingnumberLabel)
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Controls.Add(Me.costTxt)
        Me.GroupControl4.Controls.Add(Me.Label13)
        Me.GroupControl4.Controls.Add(Me.buyerRequestTxt)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.ShippingCostlabel)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Size = New System.Drawing.Size(560, 280)
        Me.GroupControl4.Text = "Today: Printed 0 labels！Total:0"
        Me.GroupControl4.Name = "GroupControl4"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 31)
        Me.Label14.Text = "L"
        Me.Label14.Name = "Label14"
        '
        'LenthTxt
        '
        Me.LenthTxt.Location = New System.Drawing.Point(22, 28)
        Me.LenthTxt.Size = New System.Drawing.Size(44, 20)
        Me.LenthTxt.Name = "LenthTxt"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(70, 31)
        Me.Label11.Text = "W"
        Me.Label11.Name = "Label11"
        '
        'widthTxt
        '
        Me.widthTxt.Location = New System.Drawing.Point(88, 28)
        Me.widthTxt.Size = New System.Drawing.Size(44, 20)
        Me.widthTxt.Name = "widthTxt"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(136, 31)
        Me.Label12.Text = "H"
        Me.Label12.Name = "Label12"
        '
        'heightTxt
        '
        Me.heightTxt.Location = New System.Drawing.Point(152, 28)
        Me.heightTxt.Size = New System.Drawing.Size(44, 20)
        Me.heightTxt.Name = "heightTxt"
        '
        'lbTxt
        '
        Me.lbTxt.Location = New System.Drawing.Point(206, 28)
        Me.lbTxt.Size = New System.Drawing.Size(44, 20)
        Me.lbTxt.Name = "lbTxt"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(252, 31)
        Me.Label10.Text = "lb"
        Me.Label10.Name = "Label10"
        '
        'ozTxt
        '
        Me.ozTxt.Location = New System.Drawing.Point(270, 28)
        Me.ozTxt.Size = New System.Drawing.Size(50, 20)
        Me.ozTxt.Name = "ozTxt"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(322, 31)
        Me.Label5.Text = "oz"
        Me.Label5.Name = "Label5"
        '
        'cdBtn
        '
        Me.cdBtn.Location = New System.Drawing.Point(346, 26)
        Me.cdBtn.Size = New System.Drawing.Size(48, 24)
        Me.cdBtn.Text = "Copy"
        Me.cdBtn.Name = "cdBtn"
        '
        'pdBtn
        '
        Me.pdBtn.Location = New System.Drawing.Point(398, 26)
        Me.pdBtn.Size = New System.Drawing.Size(48, 24)
        Me.pdBtn.Text = "Paste"
        Me.pdBtn.Name = "pdBtn"
        '
        'swlabel
        '
        Me.swlabel.AutoSize = True
        Me.swlabel.Location = New System.Drawing.Point(8, 60)
        Me.swlabel.Text = "Scale:"
        Me.swlabel.Name = "swlabel"
        '
        'scaleWeightTxt
        '
        Me.scaleWeightTxt.Location = New System.Drawing.Point(52, 57)
        Me.scaleWeightTxt.Size = New System.Drawing.Size(60, 20)
        Me.scaleWeightTxt.Properties.ReadOnly = True
        Me.scaleWeightTxt.Name = "scaleWeightTxt"
        '
        'swlabelUnit
        '
        Me.swlabelUnit.AutoSize = True
        Me.swlabelUnit.Location = New System.Drawing.Point(114, 60)
        Me.swlabelUnit.Text = "oz"
        Me.swlabelUnit.Name = "swlabelUnit"
        '
        'upBtn
        '
        Me.upBtn.Location = New System.Drawing.Point(138, 55)
        Me.upBtn.Size = New System.Drawing.Size(44, 24)
        Me.upBtn.Text = "Use"
        Me.upBtn.Name = "upBtn"
        '
        'zeroBtn
        '
        Me.zeroBtn.Location = New System.Drawing.Point(186, 55)
        Me.zeroBtn.Size = New System.Drawing.Size(44, 24)
        Me.zeroBtn.Text = "Zero"
        Me.zeroBtn.Name = "zeroBtn"
        '
        'requoreWarningLabel
        '
        Me.requoreWarningLabel.AutoSize = True
        Me.requoreWarningLabel.Location = New System.Drawing.Point(240, 60)
        Me.requoreWarningLabel.Text = "Package changed, please re-quote! 包裹已改变，请重新报价！"
        Me.requoreWarningLabel.ForeColor = System.Drawing.Color.Red
        Me.requoreWarningLabel.Visible = False
        Me.requoreWarningLabel.Name = "requoreWarningLabel"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 90)
        Me.Label18.Text = "Service:"
        Me.Label18.Name = "Label18"
        '
        'shipSeviceList
        '
        Me.shipSeviceList.Location = New System.Drawing.Point(60, 86)
        Me.shipSeviceList.Size = New System.Drawing.Size(300, 24)
        Me.shipSeviceList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.shipSeviceList.Properties.NullText = "Shipping Service"
        Me.shipSeviceList.Properties.View = Me.GridView8
        Me.shipSeviceList.Name = "shipSeviceList"
        '
        'GridView8
        '
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61})
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        Me.GridView8.Name = "GridView8"
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Id"
        Me.GridColumn57.FieldName = "carrierId"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 0
        Me.GridColumn57.Width = 40
        Me.GridColumn57.Name = "GridColumn57"
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Service"
        Me.GridColumn58.FieldName = "ParcelTypeName"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 1
        Me.GridColumn58.Width = 180
        Me.GridColumn58.Name = "GridColumn58"
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Rate"
        Me.GridColumn59.FieldName = "ourRate"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 2
        Me.GridColumn59.Width = 60
        Me.GridColumn59.Name = "GridColumn59"
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Provider"
        Me.GridColumn60.FieldName = "provider"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 3
        Me.GridColumn60.Width = 80
        Me.GridColumn60.Name = "GridColumn60"
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Detail"
        Me.GridColumn61.FieldName = "detail"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 4
        Me.GridColumn61.Width = 200
        Me.GridColumn61.Name = "GridColumn61"
        '
        'mailType
        '
        Me.mailType.Location = New System.Drawing.Point(366, 86)
        Me.mailType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.mailType.Appearance.Options.UseFont = True
        Me.mailType.Text = "N/A"
        Me.mailType.Name = "mailType"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(420, 90)
        Me.Label9.Text = "Rate:"
        Me.Label9.Name = "Label9"
        '
        'estPriceTxt
        '
        Me.estPriceTxt.AutoSize = True
        Me.estPriceTxt.Location = New System.Drawing.Point(456, 90)
        Me.estPriceTxt.Text = ""
        Me.estPriceTxt.Name = "estPriceTxt"
        '
        'FpackageBtn
        '
        Me.FpackageBtn.Location = New System.Drawing.Point(8, 116)
        Me.FpackageBtn.Size = New System.Drawing.Size(60, 24)
        Me.FpackageBtn.Text = "FPkg 55"
        Me.FpackageBtn.Name = "FpackageBtn"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(72, 116)
        Me.SimpleButton1.Size = New System.Drawing.Size(44, 24)
        Me.SimpleButton1.Text = "64"
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(120, 116)
        Me.SimpleButton4.Size = New System.Drawing.Size(44, 24)
        Me.SimpleButton4.Text = "63"
        Me.SimpleButton4.Name = "SimpleButton4"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(168, 116)
        Me.SimpleButton7.Size = New System.Drawing.Size(44, 24)
        Me.SimpleButton7.Text = "61"
        Me.SimpleButton7.Name = "SimpleButton7"
        '
        'smartShippingBtn
        '
        Me.smartShippingBtn.Location = New System.Drawing.Point(216, 116)
        Me.smartShippingBtn.Size = New System.Drawing.Size(60, 24)
        Me.smartShippingBtn.Text = "Smart"
        Me.smartShippingBtn.Name = "smartShippingBtn"
        '
        'saveServiceBtn
        '
        Me.saveServiceBtn.Location = New System.Drawing.Point(280, 116)
        Me.saveServiceBtn.Size = New System.Drawing.Size(84, 24)
        Me.saveServiceBtn.Text = "Save Service"
        Me.saveServiceBtn.Name = "saveServiceBtn"
        '
        'addRuleBtn
        '
        Me.addRuleBtn.Location = New System.Drawing.Point(368, 116)
        Me.addRuleBtn.Size = New System.Drawing.Size(76, 24)
        Me.addRuleBtn.Text = "Add Rule"
        Me.addRuleBtn.Name = "addRuleBtn"
        '
        'removeServiceBtn
        '
        Me.removeServiceBtn.Location = New System.Drawing.Point(448, 116)
        Me.removeServiceBtn.Size = New System.Drawing.Size(82, 24)
        Me.removeServiceBtn.Text = "Remove Rule"
        Me.removeServiceBtn.Name = "removeServiceBtn"
        '
        'serviceDetailTxt
        '
        Me.serviceDetailTxt.BackColor = System.Drawing.Color.SteelBlue
        Me.serviceDetailTxt.Location = New System.Drawing.Point(8, 146)
        Me.serviceDetailTxt.Size = New System.Drawing.Size(480, 30)
        Me.serviceDetailTxt.Text = ""
        Me.serviceDetailTxt.Name = "serviceDetailTxt"
        '
        'flatRateRemindTxt
        '
        Me.flatRateRemindTxt.AutoSize = True
        Me.flatRateRemindTxt.Location = New System.Drawing.Point(300, 146)
        Me.flatRateRemindTxt.Text = "Flat rate box may be cheaper!"
        Me.flatRateRemindTxt.ForeColor = System.Drawing.Color.Red
        Me.flatRateRemindTxt.Visible = False
        Me.flatRateRemindTxt.Name = "flatRateRemindTxt"
        '
        'signCe
        '
        Me.signCe.Location = New System.Drawing.Point(8, 180)
        Me.signCe.Size = New System.Drawing.Size(80, 20)
        Me.signCe.Properties.Caption = "Signature"
        Me.signCe.Name = "signCe"
        '
        'packListCheck
        '
        Me.packListCheck.Location = New System.Drawing.Point(92, 180)
        Me.packListCheck.Size = New System.Drawing.Size(90, 20)
        Me.packListCheck.Properties.Caption = "Packing List"
        Me.packListCheck.Name = "packListCheck"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(186, 183)
        Me.Label3.Text = "Note:"
        Me.Label3.Name = "Label3"
        '
        'printNoteTxt
        '
        Me.printNoteTxt.Location = New System.Drawing.Point(222, 180)
        Me.printNoteTxt.Size = New System.Drawing.Size(130, 20)
        Me.printNoteTxt.Enabled = False
        Me.printNoteTxt.Name = "printNoteTxt"
        '
        'carrierSelect
        '
        Me.carrierSelect.Location = New System.Drawing.Point(358, 180)
        Me.carrierSelect.Size = New System.Drawing.Size(150, 20)
        Me.carrierSelect.Properties.Caption = "Save As Carrier Rule"
        Me.carrierSelect.Name = "carrierSelect"
        '
        'PrintLabelBtn
        '
        Me.PrintLabelBtn.Location = New System.Drawing.Point(8, 208)
        Me.PrintLabelBtn.Size = New System.Drawing.Size(150, 40)
        Me.PrintLabelBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.PrintLabelBtn.Appearance.Options.UseFont = True
        Me.PrintLabelBtn.Text = "Print (F9)"
        Me.PrintLabelBtn.Name = "PrintLabelBtn"
        '
        'prePrtinBtn
        '
        Me.prePrtinBtn.Location = New System.Drawing.Point(164, 216)
        Me.prePrtinBtn.Size = New System.Drawing.Size(70, 24)
        Me.prePrtinBtn.Text = "PrePrint"
        Me.prePrtinBtn.Name = "prePrtinBtn"
        '
        'aotoPrintCk
        '
        Me.aotoPrintCk.AutoSize = True
        Me.aotoPrintCk.Location = New System.Drawing.Point(240, 220)
        Me.aotoPrintCk.Text = "Auto Print"
        Me.aotoPrintCk.Name = "aotoPrintCk"
        '
        'autoPrintCb
        '
        Me.autoPrintCb.AutoSize = True
        Me.autoPrintCb.Location = New System.Drawing.Point(330, 220)
        Me.autoPrintCb.Text = "Auto Reprint"
        Me.autoPrintCb.Visible = False
        Me.autoPrintCb.Name = "autoPrintCb"
        '
        'ProgressPanel2
        '
        Me.ProgressPanel2.Location = New System.Drawing.Point(164, 200)
        Me.ProgressPanel2.Size = New System.Drawing.Size(180, 50)
        Me.ProgressPanel2.Caption = "Please Wait"
        Me.ProgressPanel2.Description = "Printing ..."
        Me.ProgressPanel2.Visible = False
        Me.ProgressPanel2.Name = "ProgressPanel2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 256)
        Me.Label2.Text = "Tracking:"
        Me.Label2.Name = "Label2"
        '
        'TrackingNumberTxt
        '
        Me.TrackingNumberTxt.Location = New System.Drawing.Point(64, 253)
        Me.TrackingNumberTxt.Size = New System.Drawing.Size(200, 20)
        Me.TrackingNumberTxt.Properties.ReadOnly = True
        Me.TrackingNumberTxt.Name = "TrackingNumberTxt"
        '
        'trackingnumberLabel
        '
        Me.trackingnumberLabel.Location = New System.Drawing.Point(268, 256)
        Me.trackingnumberLabel.Text = ""
        Me.trackingnumberLabel.Name = "trackingnumberLabel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(404, 219)
        Me.Label4.Text = "Cost:"
        Me.Label4.Name = "Label4"
        '
        'costTxt
        '
        Me.costTxt.Location = New System.Drawing.Point(440, 216)
        Me.costTxt.Size = New System.Drawing.Size(90, 20)
        Me.costTxt.Properties.ReadOnly = True
        Me.costTxt.Name = "costTxt"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 256)
        Me.Label13.Text = "Request:"
        Me.Label13.Name = "Label13"
        '
        'buyerRequestTxt
        '
        Me.buyerRequestTxt.Location = New System.Drawing.Point(356, 253)
        Me.buyerRequestTxt.Size = New System.Drawing.Size(90, 20)
        Me.buyerRequestTxt.Properties.ReadOnly = True
        Me.buyerRequestTxt.Name = "buyerRequestTxt"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(452, 256)
        Me.Label16.Text = "Quote:"
        Me.Label16.Name = "Label16"
        '
        'ShippingCostlabel
        '
        Me.ShippingCostlabel.Location = New System.Drawing.Point(496, 256)
        Me.ShippingCostlabel.Text = ""
        Me.ShippingCostlabel.Name = "ShippingCostlabel"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.orderGoodsDgv)
        Me.GroupControl2.Controls.Add(Me.GroupBox1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Text = "Goods"
        Me.GroupControl2.Name = "GroupControl2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.checkAllCb)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.PrintItemBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.rverifyBtn)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(560, 44)
        Me.GroupBox1.Text = ""
        Me.GroupBox1.Name = "GroupBox1"
        '
        'checkAllCb
        '
        Me.checkAllCb.AutoSize = True
        Me.checkAllCb.Location = New System.Drawing.Point(8, 16)
        Me.checkAllCb.Text = "All"
        Me.checkAllCb.Checked = True
        Me.checkAllCb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkAllCb.Name = "checkAllCb"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(60, 18)
        Me.Label17.Text = "Stickers:"
        Me.Label17.Name = "Label17"
        '
        'PrintItemBtn
        '
        Me.PrintItemBtn.Location = New System.Drawing.Point(118, 13)
        Me.PrintItemBtn.Size = New System.Drawing.Size(80, 24)
        Me.PrintItemBtn.Text = "Item Labels"
        Me.PrintItemBtn.Name = "PrintItemBtn"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(202, 13)
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 24)
        Me.SimpleButton2.Text = "Box Stickers"
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'rverifyBtn
        '
        Me.rverifyBtn.Location = New System.Drawing.Point(296, 13)
        Me.rverifyBtn.Size = New System.Drawing.Size(100, 24)
        Me.rverifyBtn.Text = "Re-verify (F12)"
        Me.rverifyBtn.Name = "rverifyBtn"
        '
        'orderGoodsDgv
        '
        Me.orderGoodsDgv.MainView = Me.GridView2
        Me.orderGoodsDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderGoodsDgv.Name = "orderGoodsDgv"
        Me.orderGoodsDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemCheckEdit1})
        Me.orderGoodsDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.imageCol, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56})
        Me.GridView2.GridControl = Me.orderGoodsDgv
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 60
        Me.GridView2.Name = "GridView2"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = " "
        Me.GridColumn11.FieldName = "select"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 30
        Me.GridColumn11.Name = "GridColumn11"
        '
        'imageCol
        '
        Me.imageCol.Caption = "Image"
        Me.imageCol.FieldName = "image"
        Me.imageCol.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.imageCol.OptionsColumn.AllowEdit = False
        Me.imageCol.Visible = True
        Me.imageCol.VisibleIndex = 1
        Me.imageCol.Width = 70
        Me.imageCol.Name = "imageCol"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Sku"
        Me.GridColumn12.FieldName = "sku"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 90
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Name"
        Me.GridColumn13.FieldName = "enName"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 130
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Color[Size]"
        Me.GridColumn14.FieldName = "colorEN"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 4
        Me.GridColumn14.Width = 90
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Qty"
        Me.GridColumn15.FieldName = "expectQty"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 40
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Sent"
        Me.GridColumn16.FieldName = "hasSent"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 6
        Me.GridColumn16.Width = 45
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Stock"
        Me.GridColumn17.FieldName = "inventory"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 7
        Me.GridColumn17.Width = 45
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Location"
        Me.GridColumn46.FieldName = "locationId"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 8
        Me.GridColumn46.Width = 60
        Me.GridColumn46.Name = "GridColumn46"
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Sku Note"
        Me.GridColumn47.FieldName = "skuNote"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 9
        Me.GridColumn47.Width = 90
        Me.GridColumn47.Name = "GridColumn47"
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Upc"
        Me.GridColumn48.FieldName = "upc"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 10
        Me.GridColumn48.Width = 90
        Me.GridColumn48.Name = "GridColumn48"
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Model"
        Me.GridColumn49.FieldName = "model"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 11
        Me.GridColumn49.Width = 60
        Me.GridColumn49.Name = "GridColumn49"
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Weight"
        Me.GridColumn54.FieldName = "weight"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 12
        Me.GridColumn54.Width = 50
        Me.GridColumn54.Name = "GridColumn54"
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Personalization"
        Me.GridColumn55.FieldName = "personalization"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 13
        Me.GridColumn55.Width = 100
        Me.GridColumn55.Name = "GridColumn55"
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "From Order"
        Me.GridColumn56.FieldName = "fromOrderId"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 14
        Me.GridColumn56.Width = 70
        Me.GridColumn56.Name = "GridColumn56"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.shipmentTc, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cases1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl9, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupControl5, 0, 4)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(370, 820)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'shipmentTc
        '
        Me.shipmentTc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.shipmentTc.SelectedTabPage = Me.orderLogPg
        Me.shipmentTc.Name = "shipmentTc"
        Me.shipmentTc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.shipmentPg, Me.orderLogPg})
        '
        'shipmentPg
        '
        Me.shipmentPg.Controls.Add(Me.OrderShipment1)
        Me.shipmentPg.Text = "Shipments"
        Me.shipmentPg.Name = "shipmentPg"
        '
        'OrderShipment1
        '
        Me.OrderShipment1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderShipment1.Name = "OrderShipment1"
        '
        'orderLogPg
        '
        Me.orderLogPg.Controls.Add(Me.orderLogGrid)
        Me.orderLogPg.Text = "0 Log(s)"
        Me.orderLogPg.Name = "orderLogPg"
        '
        'orderLogGrid
        '
        Me.orderLogGrid.MainView = Me.GridView7
        Me.orderLogGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderLogGrid.Name = "orderLogGrid"
        Me.orderLogGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.orderIdGv, Me.ctGv, Me.GridColumn65, Me.GridColumn66, Me.operatorGC})
        Me.GridView7.GridControl = Me.orderLogGrid
        Me.GridView7.OptionsView.ShowGroupPanel = False
        Me.GridView7.Name = "GridView7"
        '
        'orderIdGv
        '
        Me.orderIdGv.Caption = "orderId"
        Me.orderIdGv.FieldName = "orderId"
        Me.orderIdGv.OptionsColumn.AllowEdit = False
        Me.orderIdGv.Visible = True
        Me.orderIdGv.VisibleIndex = 0
        Me.orderIdGv.Width = 60
        Me.orderIdGv.Name = "orderIdGv"
        '
        'ctGv
        '
        Me.ctGv.Caption = "Time"
        Me.ctGv.FieldName = "creationTime"
        Me.ctGv.OptionsColumn.AllowEdit = False
        Me.ctGv.Visible = True
        Me.ctGv.VisibleIndex = 1
        Me.ctGv.Width = 110
        Me.ctGv.Name = "ctGv"
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "action"
        Me.GridColumn65.FieldName = "action"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 2
        Me.GridColumn65.Width = 80
        Me.GridColumn65.Name = "GridColumn65"
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "note"
        Me.GridColumn66.FieldName = "note"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 3
        Me.GridColumn66.Width = 150
        Me.GridColumn66.Name = "GridColumn66"
        '
        'operatorGC
        '
        Me.operatorGC.Caption = "operator"
        Me.operatorGC.FieldName = "operator"
        Me.operatorGC.OptionsColumn.AllowEdit = False
        Me.operatorGC.Visible = True
        Me.operatorGC.VisibleIndex = 4
        Me.operatorGC.Width = 70
        Me.operatorGC.Name = "operatorGC"
        '
        'Cases1
        '
        Me.Cases1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cases1.Name = "Cases1"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.lastMessageDate)
        Me.GroupControl9.Controls.Add(Me.msgTransBtn)
        Me.GroupControl9.Controls.Add(Me.lastMessageTxt)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Size = New System.Drawing.Size(364, 130)
        Me.GroupControl9.Text = "Last Message"
        Me.GroupControl9.Name = "GroupControl9"
        '
        'lastMessageDate
        '
        Me.lastMessageDate.Location = New System.Drawing.Point(6, 26)
        Me.lastMessageDate.Text = ""
        Me.lastMessageDate.Name = "lastMessageDate"
        '
        'msgTransBtn
        '
        Me.msgTransBtn.Location = New System.Drawing.Point(294, 21)
        Me.msgTransBtn.Size = New System.Drawing.Size(64, 24)
        Me.msgTransBtn.Text = "Translate"
        Me.msgTransBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.msgTransBtn.Name = "msgTransBtn"
        '
        'lastMessageTxt
        '
        Me.lastMessageTxt.Location = New System.Drawing.Point(4, 48)
        Me.lastMessageTxt.Size = New System.Drawing.Size(356, 78)
        Me.lastMessageTxt.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lastMessageTxt.Properties.ReadOnly = True
        Me.lastMessageTxt.Name = "lastMessageTxt"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.bnTransBtn)
        Me.GroupControl6.Controls.Add(Me.buyerNoteTxt)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Size = New System.Drawing.Size(364, 100)
        Me.GroupControl6.Text = "Buyer Note"
        Me.GroupControl6.Name = "GroupControl6"
        '
        'bnTransBtn
        '
        Me.bnTransBtn.Location = New System.Drawing.Point(294, 21)
        Me.bnTransBtn.Size = New System.Drawing.Size(64, 24)
        Me.bnTransBtn.Text = "Translate"
        Me.bnTransBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.bnTransBtn.Name = "bnTransBtn"
        '
        'buyerNoteTxt
        '
        Me.buyerNoteTxt.Location = New System.Drawing.Point(4, 48)
        Me.buyerNoteTxt.Size = New System.Drawing.Size(356, 48)
        Me.buyerNoteTxt.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.buyerNoteTxt.Properties.ReadOnly = True
        Me.buyerNoteTxt.Name = "buyerNoteTxt"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.sellerNoteDetailBtn)
        Me.GroupControl5.Controls.Add(Me.orderNoteAddBtn)
        Me.GroupControl5.Controls.Add(Me.snTransBtn)
        Me.GroupControl5.Controls.Add(Me.selllerNoteTxt)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Size = New System.Drawing.Size(364, 120)
        Me.GroupControl5.Text = "Seller Note"
        Me.GroupControl5.Name = "GroupControl5"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(6, 26)
        Me.LabelControl6.Text = "Last note:"
        Me.LabelControl6.Name = "LabelControl6"
        '
        'sellerNoteDetailBtn
        '
        Me.sellerNoteDetailBtn.Location = New System.Drawing.Point(166, 21)
        Me.sellerNoteDetailBtn.Size = New System.Drawing.Size(60, 24)
        Me.sellerNoteDetailBtn.Text = "Detail"
        Me.sellerNoteDetailBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sellerNoteDetailBtn.Name = "sellerNoteDetailBtn"
        '
        'orderNoteAddBtn
        '
        Me.orderNoteAddBtn.Location = New System.Drawing.Point(230, 21)
        Me.orderNoteAddBtn.Size = New System.Drawing.Size(60, 24)
        Me.orderNoteAddBtn.Text = "Add"
        Me.orderNoteAddBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.orderNoteAddBtn.Name = "orderNoteAddBtn"
        '
        'snTransBtn
        '
        Me.snTransBtn.Location = New System.Drawing.Point(294, 21)
        Me.snTransBtn.Size = New System.Drawing.Size(64, 24)
        Me.snTransBtn.Text = "Translate"
        Me.snTransBtn.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.snTransBtn.Name = "snTransBtn"
        '
        'selllerNoteTxt
        '
        Me.selllerNoteTxt.Location = New System.Drawing.Point(4, 48)
        Me.selllerNoteTxt.Size = New System.Drawing.Size(356, 68)
        Me.selllerNoteTxt.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.selllerNoteTxt.Properties.ReadOnly = True
        Me.selllerNoteTxt.Name = "selllerNoteTxt"
        '
        'scanPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 820)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "scanPrint"
        Me.Text = "Scan Print"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderListScrip.ResumeLayout(False)
        Me.bulkPrintStrip.ResumeLayout(False)
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.sortByway.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderTotalQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdsTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creationDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgenericStatusName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.storeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.buyerNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buyerPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryCodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResidentialImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verifiedImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.addrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scaleWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipSeviceList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signCe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.costTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buyerRequestTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.orderGoodsDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.shipmentTc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shipmentPg.ResumeLayout(False)
        Me.orderLogPg.ResumeLayout(False)
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.lastMessageTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.buyerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.selllerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.keyPanel.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        Me.TrackPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.TrackingNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bulkPrintPanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.ControlContainer2.PerformLayout()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.printReportCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderPrintStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bulkPrintGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uspsTrackingPanel.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sellerOrderNotePnl.ResumeLayout(False)
        Me.ControlContainer4.ResumeLayout(False)
        Me.ControlContainer4.PerformLayout()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.printSummaryPnl.ResumeLayout(False)
        Me.ControlContainer5.ResumeLayout(False)
        Me.ControlContainer5.PerformLayout()
        CType(Me.summaryDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.skuInfoPanel.ResumeLayout(False)
        Me.ControlContainer6.ResumeLayout(False)
        Me.ControlContainer6.PerformLayout()
        Me.holdOrderPnl.ResumeLayout(False)
        Me.ControlContainer7.ResumeLayout(False)
        Me.ControlContainer7.PerformLayout()
        Me.orderDetailPnl.ResumeLayout(False)
        Me.ControlContainer8.ResumeLayout(False)
        Me.ControlContainer8.PerformLayout()
        Me.ppPanel.ResumeLayout(False)
        Me.ControlContainer9.ResumeLayout(False)
        Me.ControlContainer9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

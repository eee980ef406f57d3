Partial Class purchaseOrder
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(purchaseOrder))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.addAliPoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.batchIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.arrivalStatusPe = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.importFromAli = New DevExpress.XtraEditors.SimpleButton()
        Me.creteTime = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.poIdText = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.operatorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.poNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.poDateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.requestCodeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.insertTimeToNoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.vSaveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RatingControl1 = New DevExpress.XtraEditors.RatingControl()
        Me.wangwangBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.vcompanyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.vNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.vPhoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.venderAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.repNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.vendorSearch = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.addShipmentsBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.refreshShippingBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.shipmentDgv = New DevExpress.XtraGrid.GridControl()
        Me.shipmentCMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Insert添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Update更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Delete删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.rAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.rNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.oGoodsDgv = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectOthersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkuInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefrshRelation刷新对应关系ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.partialBindBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAllToBatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.splitIemBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteItem删除产品ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteThisPoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MatchProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveAndEntryBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowUnmatch显示不匹配项ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.receivedQtyCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panels = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.bindbatchForm = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.bindPoAlltoBatchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.bindPoIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.batchList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.itemSplit = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.splitQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.splitTotalQtyTxt = New System.Windows.Forms.TextBox()
        Me.SplitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.splitColor = New DevExpress.XtraEditors.MemoEdit()
        Me.splitTitle = New DevExpress.XtraEditors.MemoEdit()
        Me.splitPic = New System.Windows.Forms.PictureBox()
        Me.orderNotePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer4 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PoIdNoteTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.smtNote = New DevExpress.XtraEditors.SimpleButton()
        Me.orderNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.shipmentsPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.CarrierListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.shipmentNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.svBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.poshimentPcs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.poTrackingNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.verifyCodePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.confirmBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.vCodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.phoneNumberList = New DevExpress.XtraEditors.ListBoxControl()
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer6 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.entryInvPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PrtLocationBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.QuickNoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.HideFinishedBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.refreshEntryDtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.extraNoteTxt = New DevExpress.XtraEditors.TextEdit()
        Me.boxLabelQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.boxLabelPrtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.refreshInvBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.idchecked = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.logId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.quantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.img = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProductEnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.size = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.weight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.inventoryQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.upc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.username = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemImageEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.LayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.InventoryBatchIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.entryPoIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.inventoryEntryGc = New DevExpress.XtraGrid.GridControl()
        Me.entryScrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AllMatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestEntryQty重置到货数量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.inventoryEntryGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.importBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.printLabelSwith = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.addOrderNoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderNoteGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.batchIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.arrivalStatusPe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creteTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creteTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poIdText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RatingControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vcompanyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.venderAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vendorSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.shipmentDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shipmentCMS.SuspendLayout()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oGoodsDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bindbatchForm.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.bindPoIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.batchList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.itemSplit.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.splitQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderNotePanel.SuspendLayout()
        Me.ControlContainer4.SuspendLayout()
        CType(Me.PoIdNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shipmentsPanel.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipmentNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poshimentPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poTrackingNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.verifyCodePanel.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        CType(Me.vCodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneNumberList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuInfoPanel.SuspendLayout()
        Me.ControlContainer6.SuspendLayout()
        Me.entryInvPanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.extraNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.boxLabelQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.entryPoIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inventoryEntryGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.entryScrip.SuspendLayout()
        CType(Me.inventoryEntryGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printLabelSwith.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.orderNoteGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.addAliPoBtn)
        Me.GroupControl3.Controls.Add(Me.batchIdTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl26)
        Me.GroupControl3.Controls.Add(Me.arrivalStatusPe)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.SimpleButton1)
        Me.GroupControl3.Controls.Add(Me.importFromAli)
        Me.GroupControl3.Controls.Add(Me.creteTime)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.poIdText)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.operatorTxt)
        Me.GroupControl3.Controls.Add(Me.poNumberTxt)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.poDateDateEdit)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Location = New System.Drawing.Point(6, 7)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(247, 211)
        Me.GroupControl3.TabIndex = 54
        Me.GroupControl3.Text = "order inforamtion"
        '
        'addAliPoBtn
        '
        Me.addAliPoBtn.Image = CType(resources.GetObject("addAliPoBtn.Image"), System.Drawing.Image)
        Me.addAliPoBtn.Location = New System.Drawing.Point(219, 46)
        Me.addAliPoBtn.Name = "addAliPoBtn"
        Me.addAliPoBtn.Size = New System.Drawing.Size(23, 23)
        Me.addAliPoBtn.TabIndex = 67
        '
        'batchIdTxt
        '
        Me.batchIdTxt.EditValue = ""
        Me.batchIdTxt.Location = New System.Drawing.Point(59, 123)
        Me.batchIdTxt.Name = "batchIdTxt"
        Me.batchIdTxt.Size = New System.Drawing.Size(129, 20)
        Me.batchIdTxt.TabIndex = 66
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(5, 127)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl26.TabIndex = 65
        Me.LabelControl26.Text = "Batch id:"
        '
        'arrivalStatusPe
        '
        Me.arrivalStatusPe.Cursor = System.Windows.Forms.Cursors.Default
        Me.arrivalStatusPe.Location = New System.Drawing.Point(89, 183)
        Me.arrivalStatusPe.Name = "arrivalStatusPe"
        Me.arrivalStatusPe.Properties.AllowFocused = False
        Me.arrivalStatusPe.Properties.ReadOnly = True
        Me.arrivalStatusPe.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.arrivalStatusPe.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.arrivalStatusPe.Properties.ZoomAccelerationFactor = 1.0R
        Me.arrivalStatusPe.Size = New System.Drawing.Size(21, 23)
        Me.arrivalStatusPe.TabIndex = 64
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(5, 188)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl24.TabIndex = 63
        Me.LabelControl24.Text = "Arrival status:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(193, 18)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(23, 23)
        Me.SimpleButton1.TabIndex = 62
        '
        'importFromAli
        '
        Me.importFromAli.Image = CType(resources.GetObject("importFromAli.Image"), System.Drawing.Image)
        Me.importFromAli.Location = New System.Drawing.Point(194, 46)
        Me.importFromAli.Name = "importFromAli"
        Me.importFromAli.Size = New System.Drawing.Size(23, 23)
        Me.importFromAli.TabIndex = 61
        '
        'creteTime
        '
        Me.creteTime.EditValue = Nothing
        Me.creteTime.Location = New System.Drawing.Point(59, 99)
        Me.creteTime.Name = "creteTime"
        Me.creteTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.creteTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.creteTime.Size = New System.Drawing.Size(129, 20)
        Me.creteTime.TabIndex = 60
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(12, 102)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl8.TabIndex = 59
        Me.LabelControl8.Text = "Creation:"
        '
        'poIdText
        '
        Me.poIdText.EditValue = ""
        Me.poIdText.Location = New System.Drawing.Point(59, 22)
        Me.poIdText.Name = "poIdText"
        Me.poIdText.Properties.Mask.EditMask = "d"
        Me.poIdText.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.poIdText.Size = New System.Drawing.Size(129, 20)
        Me.poIdText.TabIndex = 57
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(25, 24)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl14.TabIndex = 56
        Me.LabelControl14.Text = "PO Id:"
        '
        'operatorTxt
        '
        Me.operatorTxt.EditValue = ""
        Me.operatorTxt.Location = New System.Drawing.Point(59, 149)
        Me.operatorTxt.Name = "operatorTxt"
        Me.operatorTxt.Size = New System.Drawing.Size(129, 20)
        Me.operatorTxt.TabIndex = 55
        '
        'poNumberTxt
        '
        Me.poNumberTxt.EditValue = ""
        Me.poNumberTxt.Location = New System.Drawing.Point(59, 44)
        Me.poNumberTxt.Name = "poNumberTxt"
        Me.poNumberTxt.Size = New System.Drawing.Size(129, 20)
        Me.poNumberTxt.TabIndex = 49
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(5, 153)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl13.TabIndex = 54
        Me.LabelControl13.Text = "Create by:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(3, 46)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl15.TabIndex = 47
        Me.LabelControl15.Text = "PO number:"
        '
        'poDateDateEdit
        '
        Me.poDateDateEdit.EditValue = Nothing
        Me.poDateDateEdit.Location = New System.Drawing.Point(59, 72)
        Me.poDateDateEdit.Name = "poDateDateEdit"
        Me.poDateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.poDateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.poDateDateEdit.Size = New System.Drawing.Size(129, 20)
        Me.poDateDateEdit.TabIndex = 51
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(12, 76)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl11.TabIndex = 50
        Me.LabelControl11.Text = "PO Date:"
        '
        'requestCodeBtn
        '
        Me.requestCodeBtn.Image = CType(resources.GetObject("requestCodeBtn.Image"), System.Drawing.Image)
        Me.requestCodeBtn.Location = New System.Drawing.Point(209, 94)
        Me.requestCodeBtn.Name = "requestCodeBtn"
        Me.requestCodeBtn.Size = New System.Drawing.Size(104, 25)
        Me.requestCodeBtn.TabIndex = 63
        Me.requestCodeBtn.Text = "request code"
        '
        'insertTimeToNoteBtn
        '
        Me.insertTimeToNoteBtn.Image = CType(resources.GetObject("insertTimeToNoteBtn.Image"), System.Drawing.Image)
        Me.insertTimeToNoteBtn.Location = New System.Drawing.Point(91, 173)
        Me.insertTimeToNoteBtn.Name = "insertTimeToNoteBtn"
        Me.insertTimeToNoteBtn.Size = New System.Drawing.Size(26, 23)
        Me.insertTimeToNoteBtn.TabIndex = 63
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.vSaveBtn)
        Me.GroupControl1.Controls.Add(Me.RatingControl1)
        Me.GroupControl1.Controls.Add(Me.wangwangBtn)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.vcompanyTxt)
        Me.GroupControl1.Controls.Add(Me.vNoteTxt)
        Me.GroupControl1.Controls.Add(Me.vPhoneTxt)
        Me.GroupControl1.Controls.Add(Me.venderAddrTxt)
        Me.GroupControl1.Controls.Add(Me.repNameTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.vendorSearch)
        Me.GroupControl1.Location = New System.Drawing.Point(259, 7)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(323, 216)
        Me.GroupControl1.TabIndex = 55
        Me.GroupControl1.Text = "Vendor Information"
        '
        'vSaveBtn
        '
        Me.vSaveBtn.Image = CType(resources.GetObject("vSaveBtn.Image"), System.Drawing.Image)
        Me.vSaveBtn.Location = New System.Drawing.Point(268, 188)
        Me.vSaveBtn.Name = "vSaveBtn"
        Me.vSaveBtn.Size = New System.Drawing.Size(51, 23)
        Me.vSaveBtn.TabIndex = 68
        Me.vSaveBtn.Text = "save"
        '
        'RatingControl1
        '
        Me.RatingControl1.Location = New System.Drawing.Point(112, 1)
        Me.RatingControl1.Name = "RatingControl1"
        Me.RatingControl1.Rating = CType(0, Long)
        Me.RatingControl1.Size = New System.Drawing.Size(87, 16)
        Me.RatingControl1.TabIndex = 46
        Me.RatingControl1.Text = "RatingControl1"
        '
        'wangwangBtn
        '
        Me.wangwangBtn.Image = CType(resources.GetObject("wangwangBtn.Image"), System.Drawing.Image)
        Me.wangwangBtn.Location = New System.Drawing.Point(213, 20)
        Me.wangwangBtn.Name = "wangwangBtn"
        Me.wangwangBtn.Size = New System.Drawing.Size(86, 23)
        Me.wangwangBtn.TabIndex = 45
        Me.wangwangBtn.Text = "SimpleButton1"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(6, 52)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl12.TabIndex = 44
        Me.LabelControl12.Text = "company:"
        '
        'vcompanyTxt
        '
        Me.vcompanyTxt.Location = New System.Drawing.Point(62, 47)
        Me.vcompanyTxt.Name = "vcompanyTxt"
        Me.vcompanyTxt.Size = New System.Drawing.Size(237, 20)
        Me.vcompanyTxt.TabIndex = 43
        '
        'vNoteTxt
        '
        Me.vNoteTxt.EditValue = ""
        Me.vNoteTxt.Location = New System.Drawing.Point(61, 117)
        Me.vNoteTxt.Name = "vNoteTxt"
        Me.vNoteTxt.Size = New System.Drawing.Size(237, 66)
        Me.vNoteTxt.TabIndex = 42
        '
        'vPhoneTxt
        '
        Me.vPhoneTxt.EditValue = ""
        Me.vPhoneTxt.Location = New System.Drawing.Point(217, 93)
        Me.vPhoneTxt.Name = "vPhoneTxt"
        Me.vPhoneTxt.Size = New System.Drawing.Size(82, 20)
        Me.vPhoneTxt.TabIndex = 41
        '
        'venderAddrTxt
        '
        Me.venderAddrTxt.EditValue = ""
        Me.venderAddrTxt.Location = New System.Drawing.Point(62, 71)
        Me.venderAddrTxt.Name = "venderAddrTxt"
        Me.venderAddrTxt.Size = New System.Drawing.Size(105, 42)
        Me.venderAddrTxt.TabIndex = 40
        '
        'repNameTxt
        '
        Me.repNameTxt.EditValue = ""
        Me.repNameTxt.Location = New System.Drawing.Point(217, 71)
        Me.repNameTxt.Name = "repNameTxt"
        Me.repNameTxt.Size = New System.Drawing.Size(82, 20)
        Me.repNameTxt.TabIndex = 39
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(25, 118)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl5.TabIndex = 38
        Me.LabelControl5.Text = "Note:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(178, 71)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl4.TabIndex = 37
        Me.LabelControl4.Text = "Rep:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(178, 96)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl3.TabIndex = 36
        Me.LabelControl3.Text = "phone:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "Address:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "Vender:"
        '
        'vendorSearch
        '
        Me.vendorSearch.EditValue = "Baby Ganics"
        Me.vendorSearch.Location = New System.Drawing.Point(62, 23)
        Me.vendorSearch.Name = "vendorSearch"
        Me.vendorSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.vendorSearch.Properties.NullText = ""
        Me.vendorSearch.Properties.View = Me.SearchLookUpEdit2View
        Me.vendorSearch.Size = New System.Drawing.Size(147, 20)
        Me.vendorSearch.TabIndex = 33
        '
        'SearchLookUpEdit2View
        '
        Me.SearchLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ID, Me.EnName, Me.CnName})
        Me.SearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit2View.Name = "SearchLookUpEdit2View"
        Me.SearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'ID
        '
        Me.ID.Caption = "ID"
        Me.ID.FieldName = "ID"
        Me.ID.Name = "ID"
        Me.ID.OptionsColumn.AllowEdit = False
        Me.ID.OptionsColumn.AllowMove = False
        Me.ID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ID.Visible = True
        Me.ID.VisibleIndex = 0
        '
        'EnName
        '
        Me.EnName.Caption = "EnglishName"
        Me.EnName.FieldName = "EnName"
        Me.EnName.Name = "EnName"
        Me.EnName.OptionsColumn.AllowEdit = False
        Me.EnName.OptionsColumn.AllowMove = False
        Me.EnName.Visible = True
        Me.EnName.VisibleIndex = 1
        '
        'CnName
        '
        Me.CnName.Caption = "中文名称"
        Me.CnName.FieldName = "CnName"
        Me.CnName.Name = "CnName"
        Me.CnName.OptionsColumn.AllowEdit = False
        Me.CnName.Visible = True
        Me.CnName.VisibleIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.addShipmentsBtn)
        Me.GroupControl2.Controls.Add(Me.refreshShippingBtn)
        Me.GroupControl2.Controls.Add(Me.shipmentDgv)
        Me.GroupControl2.Controls.Add(Me.SearchLookUpEdit1)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.rAddrTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.rNameTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Location = New System.Drawing.Point(587, 7)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(486, 216)
        Me.GroupControl2.TabIndex = 56
        Me.GroupControl2.Text = "Shipping information"
        '
        'addShipmentsBtn
        '
        Me.addShipmentsBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addShipmentsBtn.Image = CType(resources.GetObject("addShipmentsBtn.Image"), System.Drawing.Image)
        Me.addShipmentsBtn.Location = New System.Drawing.Point(453, 20)
        Me.addShipmentsBtn.Name = "addShipmentsBtn"
        Me.addShipmentsBtn.Size = New System.Drawing.Size(23, 23)
        Me.addShipmentsBtn.TabIndex = 64
        '
        'refreshShippingBtn
        '
        Me.refreshShippingBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.refreshShippingBtn.Image = CType(resources.GetObject("refreshShippingBtn.Image"), System.Drawing.Image)
        Me.refreshShippingBtn.Location = New System.Drawing.Point(422, 20)
        Me.refreshShippingBtn.Name = "refreshShippingBtn"
        Me.refreshShippingBtn.Size = New System.Drawing.Size(23, 23)
        Me.refreshShippingBtn.TabIndex = 63
        '
        'shipmentDgv
        '
        Me.shipmentDgv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shipmentDgv.ContextMenuStrip = Me.shipmentCMS
        Me.shipmentDgv.Location = New System.Drawing.Point(4, 76)
        Me.shipmentDgv.MainView = Me.GridView3
        Me.shipmentDgv.Name = "shipmentDgv"
        Me.shipmentDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.shipmentDgv.Size = New System.Drawing.Size(471, 135)
        Me.shipmentDgv.TabIndex = 51
        Me.shipmentDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'shipmentCMS
        '
        Me.shipmentCMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Insert添加ToolStripMenuItem, Me.Update更新ToolStripMenuItem, Me.Delete删除ToolStripMenuItem})
        Me.shipmentCMS.Name = "shipmentCMS"
        Me.shipmentCMS.Size = New System.Drawing.Size(152, 70)
        '
        'Insert添加ToolStripMenuItem
        '
        Me.Insert添加ToolStripMenuItem.Name = "Insert添加ToolStripMenuItem"
        Me.Insert添加ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Insert添加ToolStripMenuItem.Text = "Insert(添加)"
        '
        'Update更新ToolStripMenuItem
        '
        Me.Update更新ToolStripMenuItem.Name = "Update更新ToolStripMenuItem"
        Me.Update更新ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Update更新ToolStripMenuItem.Text = "Update(更新)"
        '
        'Delete删除ToolStripMenuItem
        '
        Me.Delete删除ToolStripMenuItem.Name = "Delete删除ToolStripMenuItem"
        Me.Delete删除ToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Delete删除ToolStripMenuItem.Text = "Delete(删除)"
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn50, Me.GridColumn5, Me.GridColumn6, Me.GridColumn49, Me.GridColumn51, Me.GridColumn21, Me.GridColumn7})
        Me.GridView3.GridControl = Me.shipmentDgv
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 25
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "id"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 31
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "carrierId"
        Me.GridColumn50.FieldName = "carrierId"
        Me.GridColumn50.Name = "GridColumn50"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "carrier"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn5.FieldName = "carrierName"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 74
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "tracking"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn6.FieldName = "trackingNumber"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 129
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "pcs"
        Me.GridColumn49.FieldName = "pieces"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 2
        Me.GridColumn49.Width = 54
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "note"
        Me.GridColumn51.FieldName = "note"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 3
        Me.GridColumn51.Width = 110
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "detail"
        Me.GridColumn21.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn21.FieldName = "remark"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        Me.GridColumn21.Width = 162
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Time"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn7.FieldName = "acceptTime"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 77
        '
        'SearchLookUpEdit1
        '
        Me.SearchLookUpEdit1.EditValue = "Baby Ganics"
        Me.SearchLookUpEdit1.Location = New System.Drawing.Point(77, 23)
        Me.SearchLookUpEdit1.Name = "SearchLookUpEdit1"
        Me.SearchLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEdit1.Properties.NullText = ""
        Me.SearchLookUpEdit1.Properties.View = Me.GridView1
        Me.SearchLookUpEdit1.Size = New System.Drawing.Size(123, 20)
        Me.SearchLookUpEdit1.TabIndex = 43
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.FieldName = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "EnglishName"
        Me.GridColumn2.FieldName = "EnName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "中文名称"
        Me.GridColumn3.FieldName = "CnName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(18, 25)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl10.TabIndex = 44
        Me.LabelControl10.Text = "Ship to:"
        '
        'rAddrTxt
        '
        Me.rAddrTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rAddrTxt.EditValue = ""
        Me.rAddrTxt.Location = New System.Drawing.Point(77, 47)
        Me.rAddrTxt.Name = "rAddrTxt"
        Me.rAddrTxt.Size = New System.Drawing.Size(399, 26)
        Me.rAddrTxt.TabIndex = 50
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(18, 45)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl9.TabIndex = 45
        Me.LabelControl9.Text = "Address:"
        '
        'rNameTxt
        '
        Me.rNameTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rNameTxt.EditValue = ""
        Me.rNameTxt.Location = New System.Drawing.Point(253, 23)
        Me.rNameTxt.Name = "rNameTxt"
        Me.rNameTxt.Size = New System.Drawing.Size(162, 20)
        Me.rNameTxt.TabIndex = 49
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(205, 25)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl7.TabIndex = 47
        Me.LabelControl7.Text = "Receiver:"
        '
        'oGoodsDgv
        '
        Me.oGoodsDgv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oGoodsDgv.ContextMenuStrip = Me.ContextMenuStrip1
        Me.oGoodsDgv.Location = New System.Drawing.Point(6, 224)
        Me.oGoodsDgv.MainView = Me.GridView2
        Me.oGoodsDgv.Name = "oGoodsDgv"
        Me.oGoodsDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemButtonEdit1})
        Me.oGoodsDgv.Size = New System.Drawing.Size(1616, 604)
        Me.oGoodsDgv.TabIndex = 57
        Me.oGoodsDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.SkuInfoToolStripMenuItem, Me.RefrshRelation刷新对应关系ToolStripMenuItem, Me.partialBindBtn, Me.AddAllToBatchToolStripMenuItem, Me.splitIemBtn, Me.DeleteItem删除产品ToolStripMenuItem, Me.DeleteThisPoToolStripMenuItem, Me.PrintPOToolStripMenuItem, Me.MatchProductToolStripMenuItem, Me.saveAndEntryBtn, Me.ShowUnmatch显示不匹配项ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(261, 268)
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.SelectOthersToolStripMenuItem})
        Me.SelectToolStripMenuItem.Image = CType(resources.GetObject("SelectToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SelectToolStripMenuItem.Text = "Select(选中)"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SelectAllToolStripMenuItem.Text = "select All(全选)"
        '
        'SelectOthersToolStripMenuItem
        '
        Me.SelectOthersToolStripMenuItem.Name = "SelectOthersToolStripMenuItem"
        Me.SelectOthersToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SelectOthersToolStripMenuItem.Text = "Invert Selection(反向选择)"
        '
        'SkuInfoToolStripMenuItem
        '
        Me.SkuInfoToolStripMenuItem.Image = CType(resources.GetObject("SkuInfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SkuInfoToolStripMenuItem.Name = "SkuInfoToolStripMenuItem"
        Me.SkuInfoToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SkuInfoToolStripMenuItem.Text = "skuInfo(sku信息)"
        '
        'RefrshRelation刷新对应关系ToolStripMenuItem
        '
        Me.RefrshRelation刷新对应关系ToolStripMenuItem.Image = CType(resources.GetObject("RefrshRelation刷新对应关系ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefrshRelation刷新对应关系ToolStripMenuItem.Name = "RefrshRelation刷新对应关系ToolStripMenuItem"
        Me.RefrshRelation刷新对应关系ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RefrshRelation刷新对应关系ToolStripMenuItem.Text = "refrsh relation(刷新对应关系)"
        '
        'partialBindBtn
        '
        Me.partialBindBtn.Image = CType(resources.GetObject("partialBindBtn.Image"), System.Drawing.Image)
        Me.partialBindBtn.Name = "partialBindBtn"
        Me.partialBindBtn.Size = New System.Drawing.Size(260, 22)
        Me.partialBindBtn.Text = "Partital to Batch(绑定选中到批次)"
        '
        'AddAllToBatchToolStripMenuItem
        '
        Me.AddAllToBatchToolStripMenuItem.Image = CType(resources.GetObject("AddAllToBatchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddAllToBatchToolStripMenuItem.Name = "AddAllToBatchToolStripMenuItem"
        Me.AddAllToBatchToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AddAllToBatchToolStripMenuItem.Text = "add All to Batch(绑定PO到批次)"
        '
        'splitIemBtn
        '
        Me.splitIemBtn.Image = CType(resources.GetObject("splitIemBtn.Image"), System.Drawing.Image)
        Me.splitIemBtn.Name = "splitIemBtn"
        Me.splitIemBtn.Size = New System.Drawing.Size(260, 22)
        Me.splitIemBtn.Text = "Split Item(拆分商品)"
        '
        'DeleteItem删除产品ToolStripMenuItem
        '
        Me.DeleteItem删除产品ToolStripMenuItem.Image = CType(resources.GetObject("DeleteItem删除产品ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteItem删除产品ToolStripMenuItem.Name = "DeleteItem删除产品ToolStripMenuItem"
        Me.DeleteItem删除产品ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DeleteItem删除产品ToolStripMenuItem.Text = " Delete Item( 删除产品)"
        '
        'DeleteThisPoToolStripMenuItem
        '
        Me.DeleteThisPoToolStripMenuItem.Image = CType(resources.GetObject("DeleteThisPoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteThisPoToolStripMenuItem.Name = "DeleteThisPoToolStripMenuItem"
        Me.DeleteThisPoToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DeleteThisPoToolStripMenuItem.Text = "Delete This Po(删除此订单)"
        '
        'PrintPOToolStripMenuItem
        '
        Me.PrintPOToolStripMenuItem.Image = CType(resources.GetObject("PrintPOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPOToolStripMenuItem.Name = "PrintPOToolStripMenuItem"
        Me.PrintPOToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PrintPOToolStripMenuItem.Text = "Print PO(打印)"
        '
        'MatchProductToolStripMenuItem
        '
        Me.MatchProductToolStripMenuItem.Image = CType(resources.GetObject("MatchProductToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MatchProductToolStripMenuItem.Name = "MatchProductToolStripMenuItem"
        Me.MatchProductToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.MatchProductToolStripMenuItem.Text = "Match Product(关联商品)"
        '
        'saveAndEntryBtn
        '
        Me.saveAndEntryBtn.Image = CType(resources.GetObject("saveAndEntryBtn.Image"), System.Drawing.Image)
        Me.saveAndEntryBtn.Name = "saveAndEntryBtn"
        Me.saveAndEntryBtn.Size = New System.Drawing.Size(260, 22)
        Me.saveAndEntryBtn.Text = "Save&Entry(保存并入库)"
        '
        'ShowUnmatch显示不匹配项ToolStripMenuItem
        '
        Me.ShowUnmatch显示不匹配项ToolStripMenuItem.Image = CType(resources.GetObject("ShowUnmatch显示不匹配项ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowUnmatch显示不匹配项ToolStripMenuItem.Name = "ShowUnmatch显示不匹配项ToolStripMenuItem"
        Me.ShowUnmatch显示不匹配项ToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ShowUnmatch显示不匹配项ToolStripMenuItem.Text = "Show Un-match(显示不匹配项)"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn22, Me.GridColumn25, Me.GridColumn23, Me.GridColumn20, Me.GridColumn8, Me.GridColumn13, Me.receivedQtyCol, Me.GridColumn32, Me.GridColumn19, Me.GridColumn17, Me.GridColumn18, Me.GridColumn57, Me.GridColumn58, Me.GridColumn9, Me.GridColumn10, Me.GridColumn15, Me.GridColumn11, Me.GridColumn14, Me.GridColumn16, Me.GridColumn12, Me.GridColumn31, Me.GridColumn60})
        Me.GridView2.GridControl = Me.oGoodsDgv
        Me.GridView2.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.RowHeight = 45
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "select"
        Me.GridColumn24.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn24.FieldName = "select"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        Me.GridColumn24.Width = 40
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "batch Id"
        Me.GridColumn22.FieldName = "batchId"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 2
        Me.GridColumn22.Width = 57
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "type"
        Me.GridColumn25.FieldName = "transportation"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.ReadOnly = True
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        Me.GridColumn25.Width = 68
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Shipment Status"
        Me.GridColumn23.FieldName = "batchStatusName"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 5
        Me.GridColumn23.Width = 115
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "picture"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn20.FieldName = "picture"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 1
        Me.GridColumn20.Width = 51
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ReadOnly = True
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "relatedSku"
        Me.GridColumn8.FieldName = "relatedSku"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 76
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "order Qty"
        Me.GridColumn13.FieldName = "quantity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "quantity", "SUM={0:0.##}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        Me.GridColumn13.Width = 68
        '
        'receivedQtyCol
        '
        Me.receivedQtyCol.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.receivedQtyCol.AppearanceCell.Options.UseBackColor = True
        Me.receivedQtyCol.Caption = "Received Qty"
        Me.receivedQtyCol.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.receivedQtyCol.FieldName = "receivedQty"
        Me.receivedQtyCol.Name = "receivedQtyCol"
        Me.receivedQtyCol.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "receivedQty", "SUM={0:0.##}")})
        Me.receivedQtyCol.Visible = True
        Me.receivedQtyCol.VisibleIndex = 7
        Me.receivedQtyCol.Width = 63
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([1-9][0-9]*)"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "process"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn32.FieldName = "banlenceBtn"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 8
        Me.GridColumn32.Width = 59
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("RepositoryItemButtonEdit1.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "itemName"
        Me.GridColumn19.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn19.FieldName = "itemName"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 9
        Me.GridColumn19.Width = 226
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Ali Pic"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn17.FieldName = "image"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 14
        Me.GridColumn17.Width = 45
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Color"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn18.FieldName = "colorEn"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 10
        Me.GridColumn18.Width = 78
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "size"
        Me.GridColumn57.FieldName = "size"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 11
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "model"
        Me.GridColumn58.FieldName = "model"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 12
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Ali Sku"
        Me.GridColumn9.FieldName = "skuID"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 13
        Me.GridColumn9.Width = 49
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Ali Name"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn10.FieldName = "productName"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 16
        Me.GridColumn10.Width = 299
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Ali color"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn15.FieldName = "skuInfos"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 18
        Me.GridColumn15.Width = 164
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Ali price"
        Me.GridColumn11.FieldName = "price"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 17
        Me.GridColumn11.Width = 65
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Ali Sku"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn14.FieldName = "productCargoNumber"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 15
        Me.GridColumn14.Width = 115
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "itemAmount"
        Me.GridColumn16.FieldName = "itemAmount"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 19
        Me.GridColumn16.Width = 77
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "imageUrl"
        Me.GridColumn12.FieldName = "productImgUrl"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "bindTime"
        Me.GridColumn31.FieldName = "bindTime"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 20
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "location"
        Me.GridColumn60.FieldName = "location"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 21
        '
        'panels
        '
        Me.panels.Form = Me
        Me.panels.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.bindbatchForm, Me.itemSplit, Me.orderNotePanel, Me.shipmentsPanel, Me.verifyCodePanel, Me.skuInfoPanel, Me.entryInvPanel})
        Me.panels.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'bindbatchForm
        '
        Me.bindbatchForm.Controls.Add(Me.ControlContainer1)
        Me.bindbatchForm.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.bindbatchForm.FloatLocation = New System.Drawing.Point(731, 447)
        Me.bindbatchForm.FloatSize = New System.Drawing.Size(255, 213)
        Me.bindbatchForm.ID = New System.Guid("70434d17-92b9-4454-a627-a908ea87f235")
        Me.bindbatchForm.Location = New System.Drawing.Point(-32768, -32768)
        Me.bindbatchForm.Name = "bindbatchForm"
        Me.bindbatchForm.OriginalSize = New System.Drawing.Size(426, 200)
        Me.bindbatchForm.SavedIndex = 0
        Me.bindbatchForm.Size = New System.Drawing.Size(255, 213)
        Me.bindbatchForm.Text = "bind Batch"
        Me.bindbatchForm.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.bindPoAlltoBatchBtn)
        Me.ControlContainer1.Controls.Add(Me.bindPoIdTxt)
        Me.ControlContainer1.Controls.Add(Me.batchList)
        Me.ControlContainer1.Controls.Add(Me.LabelControl6)
        Me.ControlContainer1.Controls.Add(Me.LabelControl16)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(247, 185)
        Me.ControlContainer1.TabIndex = 0
        '
        'bindPoAlltoBatchBtn
        '
        Me.bindPoAlltoBatchBtn.Image = CType(resources.GetObject("bindPoAlltoBatchBtn.Image"), System.Drawing.Image)
        Me.bindPoAlltoBatchBtn.Location = New System.Drawing.Point(86, 139)
        Me.bindPoAlltoBatchBtn.Name = "bindPoAlltoBatchBtn"
        Me.bindPoAlltoBatchBtn.Size = New System.Drawing.Size(80, 23)
        Me.bindPoAlltoBatchBtn.TabIndex = 62
        Me.bindPoAlltoBatchBtn.Text = "bind"
        '
        'bindPoIdTxt
        '
        Me.bindPoIdTxt.EditValue = ""
        Me.bindPoIdTxt.Location = New System.Drawing.Point(63, 29)
        Me.bindPoIdTxt.Name = "bindPoIdTxt"
        Me.bindPoIdTxt.Size = New System.Drawing.Size(160, 20)
        Me.bindPoIdTxt.TabIndex = 59
        '
        'batchList
        '
        Me.batchList.EditValue = ""
        Me.batchList.Location = New System.Drawing.Point(63, 74)
        Me.batchList.Name = "batchList"
        Me.batchList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.batchList.Properties.View = Me.GridView4
        Me.batchList.Size = New System.Drawing.Size(161, 20)
        Me.batchList.TabIndex = 61
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "id"
        Me.GridColumn26.FieldName = "id"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 0
        Me.GridColumn26.Width = 50
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "type"
        Me.GridColumn27.FieldName = "transportation"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 1
        Me.GridColumn27.Width = 50
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "status"
        Me.GridColumn28.FieldName = "statusName"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        Me.GridColumn28.Width = 100
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "time"
        Me.GridColumn29.FieldName = "creationTime"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 3
        Me.GridColumn29.Width = 120
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "tracking"
        Me.GridColumn30.FieldName = "trackingNumber"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 4
        Me.GridColumn30.Width = 80
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(22, 32)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl6.TabIndex = 58
        Me.LabelControl6.Text = "PO Id:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(7, 77)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl16.TabIndex = 60
        Me.LabelControl16.Text = "batch Id:"
        '
        'itemSplit
        '
        Me.itemSplit.Controls.Add(Me.DockPanel1_Container)
        Me.itemSplit.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.itemSplit.FloatLocation = New System.Drawing.Point(692, 453)
        Me.itemSplit.FloatSize = New System.Drawing.Size(412, 266)
        Me.itemSplit.ID = New System.Guid("07a4372b-9f4b-4ef0-afa9-77b215056687")
        Me.itemSplit.Location = New System.Drawing.Point(-32768, -32768)
        Me.itemSplit.Name = "itemSplit"
        Me.itemSplit.OriginalSize = New System.Drawing.Size(456, 200)
        Me.itemSplit.SavedIndex = 0
        Me.itemSplit.Size = New System.Drawing.Size(412, 266)
        Me.itemSplit.Text = "Split Items"
        Me.itemSplit.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.splitQtyTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label3)
        Me.DockPanel1_Container.Controls.Add(Me.Label4)
        Me.DockPanel1_Container.Controls.Add(Me.splitTotalQtyTxt)
        Me.DockPanel1_Container.Controls.Add(Me.SplitBtn)
        Me.DockPanel1_Container.Controls.Add(Me.Label2)
        Me.DockPanel1_Container.Controls.Add(Me.Label1)
        Me.DockPanel1_Container.Controls.Add(Me.splitColor)
        Me.DockPanel1_Container.Controls.Add(Me.splitTitle)
        Me.DockPanel1_Container.Controls.Add(Me.splitPic)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(404, 238)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'splitQtyTxt
        '
        Me.splitQtyTxt.Location = New System.Drawing.Point(174, 146)
        Me.splitQtyTxt.Name = "splitQtyTxt"
        Me.splitQtyTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splitQtyTxt.Properties.Appearance.Options.UseFont = True
        Me.splitQtyTxt.Properties.Mask.EditMask = "d"
        Me.splitQtyTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.splitQtyTxt.Size = New System.Drawing.Size(115, 26)
        Me.splitQtyTxt.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "总数量:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(117, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Total Qty:"
        '
        'splitTotalQtyTxt
        '
        Me.splitTotalQtyTxt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.splitTotalQtyTxt.Location = New System.Drawing.Point(174, 107)
        Me.splitTotalQtyTxt.Name = "splitTotalQtyTxt"
        Me.splitTotalQtyTxt.ReadOnly = True
        Me.splitTotalQtyTxt.Size = New System.Drawing.Size(115, 22)
        Me.splitTotalQtyTxt.TabIndex = 7
        '
        'SplitBtn
        '
        Me.SplitBtn.Image = CType(resources.GetObject("SplitBtn.Image"), System.Drawing.Image)
        Me.SplitBtn.Location = New System.Drawing.Point(174, 189)
        Me.SplitBtn.Name = "SplitBtn"
        Me.SplitBtn.Size = New System.Drawing.Size(103, 39)
        Me.SplitBtn.TabIndex = 6
        Me.SplitBtn.Text = "Save"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(109, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "拆分数量:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(117, 145)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "split Qty:"
        '
        'splitColor
        '
        Me.splitColor.Location = New System.Drawing.Point(133, 63)
        Me.splitColor.Name = "splitColor"
        Me.splitColor.Size = New System.Drawing.Size(305, 36)
        Me.splitColor.TabIndex = 2
        '
        'splitTitle
        '
        Me.splitTitle.Location = New System.Drawing.Point(133, 10)
        Me.splitTitle.Name = "splitTitle"
        Me.splitTitle.Size = New System.Drawing.Size(305, 47)
        Me.splitTitle.TabIndex = 1
        '
        'splitPic
        '
        Me.splitPic.Location = New System.Drawing.Point(11, 27)
        Me.splitPic.Name = "splitPic"
        Me.splitPic.Size = New System.Drawing.Size(100, 100)
        Me.splitPic.TabIndex = 0
        Me.splitPic.TabStop = False
        '
        'orderNotePanel
        '
        Me.orderNotePanel.Controls.Add(Me.ControlContainer4)
        Me.orderNotePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.orderNotePanel.FloatLocation = New System.Drawing.Point(688, 411)
        Me.orderNotePanel.FloatSize = New System.Drawing.Size(422, 408)
        Me.orderNotePanel.ID = New System.Guid("57d48aaa-768d-418d-ab30-d18dbc425c7b")
        Me.orderNotePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.orderNotePanel.Name = "orderNotePanel"
        Me.orderNotePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.orderNotePanel.SavedIndex = 0
        Me.orderNotePanel.Size = New System.Drawing.Size(422, 408)
        Me.orderNotePanel.Text = "New Order Note"
        Me.orderNotePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer4
        '
        Me.ControlContainer4.Controls.Add(Me.PoIdNoteTxt)
        Me.ControlContainer4.Controls.Add(Me.LabelControl25)
        Me.ControlContainer4.Controls.Add(Me.smtNote)
        Me.ControlContainer4.Controls.Add(Me.orderNoteTxt)
        Me.ControlContainer4.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer4.Name = "ControlContainer4"
        Me.ControlContainer4.Size = New System.Drawing.Size(414, 380)
        Me.ControlContainer4.TabIndex = 0
        '
        'PoIdNoteTxt
        '
        Me.PoIdNoteTxt.EditValue = ""
        Me.PoIdNoteTxt.Location = New System.Drawing.Point(54, 17)
        Me.PoIdNoteTxt.Name = "PoIdNoteTxt"
        Me.PoIdNoteTxt.Size = New System.Drawing.Size(129, 20)
        Me.PoIdNoteTxt.TabIndex = 46
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(19, 20)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl25.TabIndex = 65
        Me.LabelControl25.Text = "poId:"
        '
        'smtNote
        '
        Me.smtNote.Location = New System.Drawing.Point(320, 330)
        Me.smtNote.Name = "smtNote"
        Me.smtNote.Size = New System.Drawing.Size(75, 23)
        Me.smtNote.TabIndex = 1
        Me.smtNote.Text = "submit"
        '
        'orderNoteTxt
        '
        Me.orderNoteTxt.Location = New System.Drawing.Point(3, 62)
        Me.orderNoteTxt.Name = "orderNoteTxt"
        Me.orderNoteTxt.Size = New System.Drawing.Size(400, 250)
        Me.orderNoteTxt.TabIndex = 0
        '
        'shipmentsPanel
        '
        Me.shipmentsPanel.Controls.Add(Me.ControlContainer3)
        Me.shipmentsPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.shipmentsPanel.FloatLocation = New System.Drawing.Point(665, 411)
        Me.shipmentsPanel.FloatSize = New System.Drawing.Size(349, 293)
        Me.shipmentsPanel.ID = New System.Guid("1d18319f-eb5f-4e1f-9ded-2e5a694cf3e4")
        Me.shipmentsPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.shipmentsPanel.Name = "shipmentsPanel"
        Me.shipmentsPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.shipmentsPanel.SavedIndex = 0
        Me.shipmentsPanel.Size = New System.Drawing.Size(349, 293)
        Me.shipmentsPanel.Text = "shipment Information"
        Me.shipmentsPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.insertTimeToNoteBtn)
        Me.ControlContainer3.Controls.Add(Me.CarrierListLookUp)
        Me.ControlContainer3.Controls.Add(Me.shipmentNoteTxt)
        Me.ControlContainer3.Controls.Add(Me.LabelControl22)
        Me.ControlContainer3.Controls.Add(Me.svBtn)
        Me.ControlContainer3.Controls.Add(Me.poshimentPcs)
        Me.ControlContainer3.Controls.Add(Me.LabelControl21)
        Me.ControlContainer3.Controls.Add(Me.poTrackingNo)
        Me.ControlContainer3.Controls.Add(Me.LabelControl20)
        Me.ControlContainer3.Controls.Add(Me.LabelControl19)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(341, 265)
        Me.ControlContainer3.TabIndex = 0
        '
        'CarrierListLookUp
        '
        Me.CarrierListLookUp.EditValue = ""
        Me.CarrierListLookUp.Location = New System.Drawing.Point(123, 25)
        Me.CarrierListLookUp.Name = "CarrierListLookUp"
        Me.CarrierListLookUp.Properties.Appearance.Options.UseTextOptions = True
        Me.CarrierListLookUp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CarrierListLookUp.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.CarrierListLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.CarrierListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CarrierListLookUp.Properties.NullText = ""
        Me.CarrierListLookUp.Properties.View = Me.GridView6
        Me.CarrierListLookUp.Size = New System.Drawing.Size(200, 20)
        Me.CarrierListLookUp.TabIndex = 29
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn47, Me.GridColumn48})
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "carrierName"
        Me.GridColumn47.FieldName = "carrierName"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 0
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "id"
        Me.GridColumn48.FieldName = "id"
        Me.GridColumn48.Name = "GridColumn48"
        '
        'shipmentNoteTxt
        '
        Me.shipmentNoteTxt.Location = New System.Drawing.Point(124, 126)
        Me.shipmentNoteTxt.Name = "shipmentNoteTxt"
        Me.shipmentNoteTxt.Size = New System.Drawing.Size(200, 70)
        Me.shipmentNoteTxt.TabIndex = 9
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(91, 131)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl22.TabIndex = 8
        Me.LabelControl22.Text = "Note:"
        '
        'svBtn
        '
        Me.svBtn.Image = CType(resources.GetObject("svBtn.Image"), System.Drawing.Image)
        Me.svBtn.Location = New System.Drawing.Point(137, 202)
        Me.svBtn.Name = "svBtn"
        Me.svBtn.Size = New System.Drawing.Size(83, 34)
        Me.svBtn.TabIndex = 7
        Me.svBtn.Text = "Save"
        '
        'poshimentPcs
        '
        Me.poshimentPcs.EditValue = "1"
        Me.poshimentPcs.Location = New System.Drawing.Point(124, 100)
        Me.poshimentPcs.Name = "poshimentPcs"
        Me.poshimentPcs.Properties.Mask.EditMask = "d"
        Me.poshimentPcs.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.poshimentPcs.Size = New System.Drawing.Size(200, 20)
        Me.poshimentPcs.TabIndex = 6
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(53, 103)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl21.TabIndex = 5
        Me.LabelControl21.Text = "Package Qty:"
        '
        'poTrackingNo
        '
        Me.poTrackingNo.Location = New System.Drawing.Point(124, 62)
        Me.poTrackingNo.Name = "poTrackingNo"
        Me.poTrackingNo.Size = New System.Drawing.Size(200, 20)
        Me.poTrackingNo.TabIndex = 4
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(25, 65)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl20.TabIndex = 3
        Me.LabelControl20.Text = "Tracking Number:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(50, 28)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "Carrier Name:"
        '
        'verifyCodePanel
        '
        Me.verifyCodePanel.Controls.Add(Me.ControlContainer5)
        Me.verifyCodePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.verifyCodePanel.FloatLocation = New System.Drawing.Point(715, 455)
        Me.verifyCodePanel.FloatSize = New System.Drawing.Size(343, 308)
        Me.verifyCodePanel.ID = New System.Guid("59ef7d8d-bae8-4aaf-b8cd-c951afb22b8d")
        Me.verifyCodePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.verifyCodePanel.Name = "verifyCodePanel"
        Me.verifyCodePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.verifyCodePanel.SavedIndex = 0
        Me.verifyCodePanel.Size = New System.Drawing.Size(343, 308)
        Me.verifyCodePanel.Text = "text message verification"
        Me.verifyCodePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.Label8)
        Me.ControlContainer5.Controls.Add(Me.confirmBtn)
        Me.ControlContainer5.Controls.Add(Me.Label7)
        Me.ControlContainer5.Controls.Add(Me.requestCodeBtn)
        Me.ControlContainer5.Controls.Add(Me.vCodeTxt)
        Me.ControlContainer5.Controls.Add(Me.phoneNumberList)
        Me.ControlContainer5.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer5.Name = "ControlContainer5"
        Me.ControlContainer5.Size = New System.Drawing.Size(335, 280)
        Me.ControlContainer5.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 13)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Please select a phone number :"
        '
        'confirmBtn
        '
        Me.confirmBtn.Image = CType(resources.GetObject("confirmBtn.Image"), System.Drawing.Image)
        Me.confirmBtn.Location = New System.Drawing.Point(220, 197)
        Me.confirmBtn.Name = "confirmBtn"
        Me.confirmBtn.Size = New System.Drawing.Size(90, 36)
        Me.confirmBtn.TabIndex = 68
        Me.confirmBtn.Text = "confirm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(43, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "vCode:"
        '
        'vCodeTxt
        '
        Me.vCodeTxt.Location = New System.Drawing.Point(94, 205)
        Me.vCodeTxt.Name = "vCodeTxt"
        Me.vCodeTxt.Size = New System.Drawing.Size(100, 20)
        Me.vCodeTxt.TabIndex = 1
        '
        'phoneNumberList
        '
        Me.phoneNumberList.Cursor = System.Windows.Forms.Cursors.Default
        Me.phoneNumberList.Location = New System.Drawing.Point(83, 24)
        Me.phoneNumberList.Name = "phoneNumberList"
        Me.phoneNumberList.Size = New System.Drawing.Size(120, 95)
        Me.phoneNumberList.TabIndex = 0
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.ControlContainer6)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(318, 163)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(864, 823)
        Me.skuInfoPanel.ID = New System.Guid("1c2742b6-84c9-4d0f-8c68-ba90ccb42739")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.Name = "skuInfoPanel"
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(864, 823)
        Me.skuInfoPanel.Text = "skuInfo"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer6
        '
        Me.ControlContainer6.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer6.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer6.Name = "ControlContainer6"
        Me.ControlContainer6.Size = New System.Drawing.Size(856, 795)
        Me.ControlContainer6.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(856, 795)
        Me.SkuInfo1.TabIndex = 46
        '
        'entryInvPanel
        '
        Me.entryInvPanel.Controls.Add(Me.ControlContainer2)
        Me.entryInvPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.entryInvPanel.FloatLocation = New System.Drawing.Point(-109, 133)
        Me.entryInvPanel.FloatSize = New System.Drawing.Size(1828, 777)
        Me.entryInvPanel.FloatVertical = True
        Me.entryInvPanel.ID = New System.Guid("4e2a35f5-bd76-44fa-a0e6-53cc09fca94b")
        Me.entryInvPanel.ImageUri.Uri = "BringToFront"
        Me.entryInvPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.entryInvPanel.Name = "entryInvPanel"
        Me.entryInvPanel.OriginalSize = New System.Drawing.Size(1822, 748)
        Me.entryInvPanel.SavedIndex = 0
        Me.entryInvPanel.Size = New System.Drawing.Size(1828, 777)
        Me.entryInvPanel.Text = "Entry to inventory"
        Me.entryInvPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.PrtLocationBtn)
        Me.ControlContainer2.Controls.Add(Me.QuickNoteBtn)
        Me.ControlContainer2.Controls.Add(Me.HideFinishedBtn)
        Me.ControlContainer2.Controls.Add(Me.refreshEntryDtBtn)
        Me.ControlContainer2.Controls.Add(Me.Label6)
        Me.ControlContainer2.Controls.Add(Me.extraNoteTxt)
        Me.ControlContainer2.Controls.Add(Me.boxLabelQtyTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl27)
        Me.ControlContainer2.Controls.Add(Me.boxLabelPrtBtn)
        Me.ControlContainer2.Controls.Add(Me.CheckBox1)
        Me.ControlContainer2.Controls.Add(Me.Label5)
        Me.ControlContainer2.Controls.Add(Me.refreshInvBtn)
        Me.ControlContainer2.Controls.Add(Me.PrintBtn)
        Me.ControlContainer2.Controls.Add(Me.GroupControl5)
        Me.ControlContainer2.Controls.Add(Me.InventoryBatchIdTxt)
        Me.ControlContainer2.Controls.Add(Me.entryPoIdTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl23)
        Me.ControlContainer2.Controls.Add(Me.inventoryEntryGc)
        Me.ControlContainer2.Controls.Add(Me.importBtn)
        Me.ControlContainer2.Controls.Add(Me.LabelControl18)
        Me.ControlContainer2.Controls.Add(Me.printLabelSwith)
        Me.ControlContainer2.Controls.Add(Me.LabelControl17)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(1820, 749)
        Me.ControlContainer2.TabIndex = 0
        '
        'PrtLocationBtn
        '
        Me.PrtLocationBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrtLocationBtn.Image = CType(resources.GetObject("PrtLocationBtn.Image"), System.Drawing.Image)
        Me.PrtLocationBtn.Location = New System.Drawing.Point(3, 705)
        Me.PrtLocationBtn.Name = "PrtLocationBtn"
        Me.PrtLocationBtn.Size = New System.Drawing.Size(150, 35)
        Me.PrtLocationBtn.TabIndex = 86
        Me.PrtLocationBtn.Text = "Print LocationLabel"
        '
        'QuickNoteBtn
        '
        Me.QuickNoteBtn.Image = CType(resources.GetObject("QuickNoteBtn.Image"), System.Drawing.Image)
        Me.QuickNoteBtn.Location = New System.Drawing.Point(1551, 710)
        Me.QuickNoteBtn.Name = "QuickNoteBtn"
        Me.QuickNoteBtn.Size = New System.Drawing.Size(27, 25)
        Me.QuickNoteBtn.TabIndex = 68
        '
        'HideFinishedBtn
        '
        Me.HideFinishedBtn.Location = New System.Drawing.Point(880, 11)
        Me.HideFinishedBtn.Name = "HideFinishedBtn"
        Me.HideFinishedBtn.Size = New System.Drawing.Size(100, 30)
        Me.HideFinishedBtn.TabIndex = 85
        Me.HideFinishedBtn.Text = "Hide Finished"
        '
        'refreshEntryDtBtn
        '
        Me.refreshEntryDtBtn.Image = CType(resources.GetObject("refreshEntryDtBtn.Image"), System.Drawing.Image)
        Me.refreshEntryDtBtn.Location = New System.Drawing.Point(149, 11)
        Me.refreshEntryDtBtn.Name = "refreshEntryDtBtn"
        Me.refreshEntryDtBtn.Size = New System.Drawing.Size(66, 25)
        Me.refreshEntryDtBtn.TabIndex = 84
        Me.refreshEntryDtBtn.Text = "refresh"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1354, 716)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Note:"
        '
        'extraNoteTxt
        '
        Me.extraNoteTxt.Location = New System.Drawing.Point(1398, 713)
        Me.extraNoteTxt.Name = "extraNoteTxt"
        Me.extraNoteTxt.Size = New System.Drawing.Size(150, 20)
        Me.extraNoteTxt.TabIndex = 68
        '
        'boxLabelQtyTxt
        '
        Me.boxLabelQtyTxt.EditValue = "1"
        Me.boxLabelQtyTxt.Location = New System.Drawing.Point(1628, 712)
        Me.boxLabelQtyTxt.Name = "boxLabelQtyTxt"
        Me.boxLabelQtyTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxLabelQtyTxt.Properties.Appearance.Options.UseFont = True
        Me.boxLabelQtyTxt.Properties.Mask.EditMask = "d"
        Me.boxLabelQtyTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.boxLabelQtyTxt.Size = New System.Drawing.Size(30, 22)
        Me.boxLabelQtyTxt.TabIndex = 68
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(1584, 716)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl27.TabIndex = 83
        Me.LabelControl27.Text = "copies:"
        '
        'boxLabelPrtBtn
        '
        Me.boxLabelPrtBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.boxLabelPrtBtn.Image = CType(resources.GetObject("boxLabelPrtBtn.Image"), System.Drawing.Image)
        Me.boxLabelPrtBtn.Location = New System.Drawing.Point(1664, 706)
        Me.boxLabelPrtBtn.Name = "boxLabelPrtBtn"
        Me.boxLabelPrtBtn.Size = New System.Drawing.Size(150, 35)
        Me.boxLabelPrtBtn.TabIndex = 82
        Me.boxLabelPrtBtn.Text = "Print Box Detail Label"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(1046, 711)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox1.TabIndex = 80
        Me.CheckBox1.Text = "select All"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(989, 412)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 35)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "=>"
        '
        'refreshInvBtn
        '
        Me.refreshInvBtn.Image = CType(resources.GetObject("refreshInvBtn.Image"), System.Drawing.Image)
        Me.refreshInvBtn.Location = New System.Drawing.Point(1262, 11)
        Me.refreshInvBtn.Name = "refreshInvBtn"
        Me.refreshInvBtn.Size = New System.Drawing.Size(66, 25)
        Me.refreshInvBtn.TabIndex = 78
        Me.refreshInvBtn.Text = "refresh"
        '
        'PrintBtn
        '
        Me.PrintBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.Location = New System.Drawing.Point(1126, 704)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(120, 35)
        Me.PrintBtn.TabIndex = 77
        Me.PrintBtn.Text = "Print Sku Sticker"
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.GridControl2)
        Me.GroupControl5.Location = New System.Drawing.Point(1060, 45)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(760, 655)
        Me.GroupControl5.TabIndex = 61
        Me.GroupControl5.Text = "Date Entry"
        '
        'GridControl2
        '
        Me.GridControl2.AllowDrop = True
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.MainView = Me.GridView5
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit4, Me.RepositoryItemImageEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(756, 633)
        Me.GridControl2.TabIndex = 33
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5, Me.LayoutView2, Me.GridView8})
        '
        'GridView5
        '
        Me.GridView5.ActiveFilterEnabled = False
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.idchecked, Me.logId, Me.GridColumn43, Me.sku, Me.quantity, Me.img, Me.ProductEnName, Me.size, Me.colorEN, Me.GridColumn42, Me.weight, Me.inventoryQuantity, Me.itemId, Me.upc, Me.username, Me.GridColumn63})
        Me.GridView5.DetailHeight = 600
        Me.GridView5.GridControl = Me.GridControl2
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.OwnerForm
        Me.GridView5.OptionsSelection.CheckBoxSelectorColumnWidth = 80
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView5.RowHeight = 60
        '
        'idchecked
        '
        Me.idchecked.Caption = "Check"
        Me.idchecked.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.idchecked.FieldName = "idchecked"
        Me.idchecked.Name = "idchecked"
        Me.idchecked.Visible = True
        Me.idchecked.VisibleIndex = 0
        Me.idchecked.Width = 21
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'logId
        '
        Me.logId.Caption = "logId"
        Me.logId.FieldName = "logId"
        Me.logId.Name = "logId"
        Me.logId.Width = 21
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "time"
        Me.GridColumn43.FieldName = "datetime"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 2
        Me.GridColumn43.Width = 100
        '
        'sku
        '
        Me.sku.Caption = "sku"
        Me.sku.FieldName = "sku"
        Me.sku.Name = "sku"
        Me.sku.Visible = True
        Me.sku.VisibleIndex = 3
        Me.sku.Width = 57
        '
        'quantity
        '
        Me.quantity.AppearanceCell.BackColor = System.Drawing.Color.Moccasin
        Me.quantity.AppearanceCell.Options.UseBackColor = True
        Me.quantity.Caption = "qty"
        Me.quantity.FieldName = "quantity"
        Me.quantity.Name = "quantity"
        Me.quantity.Visible = True
        Me.quantity.VisibleIndex = 8
        Me.quantity.Width = 37
        '
        'img
        '
        Me.img.Caption = "img"
        Me.img.FieldName = "img"
        Me.img.Name = "img"
        Me.img.Visible = True
        Me.img.VisibleIndex = 1
        Me.img.Width = 41
        '
        'ProductEnName
        '
        Me.ProductEnName.Caption = "Product Name"
        Me.ProductEnName.FieldName = "ProductEnName"
        Me.ProductEnName.Name = "ProductEnName"
        Me.ProductEnName.Visible = True
        Me.ProductEnName.VisibleIndex = 4
        Me.ProductEnName.Width = 122
        '
        'size
        '
        Me.size.Caption = "size"
        Me.size.FieldName = "size"
        Me.size.Name = "size"
        Me.size.Visible = True
        Me.size.VisibleIndex = 6
        Me.size.Width = 46
        '
        'colorEN
        '
        Me.colorEN.Caption = "color"
        Me.colorEN.FieldName = "colorEN"
        Me.colorEN.Name = "colorEN"
        Me.colorEN.Visible = True
        Me.colorEN.VisibleIndex = 5
        Me.colorEN.Width = 64
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "model"
        Me.GridColumn42.FieldName = "model"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 7
        Me.GridColumn42.Width = 52
        '
        'weight
        '
        Me.weight.Caption = "weight"
        Me.weight.FieldName = "weight"
        Me.weight.Name = "weight"
        Me.weight.Width = 51
        '
        'inventoryQuantity
        '
        Me.inventoryQuantity.Caption = "inventory"
        Me.inventoryQuantity.FieldName = "inventoryQuantity"
        Me.inventoryQuantity.Name = "inventoryQuantity"
        Me.inventoryQuantity.Visible = True
        Me.inventoryQuantity.VisibleIndex = 9
        Me.inventoryQuantity.Width = 41
        '
        'itemId
        '
        Me.itemId.Caption = "itemId"
        Me.itemId.FieldName = "itemId"
        Me.itemId.Name = "itemId"
        Me.itemId.Width = 54
        '
        'upc
        '
        Me.upc.Caption = "upc"
        Me.upc.Name = "upc"
        Me.upc.Visible = True
        Me.upc.VisibleIndex = 10
        Me.upc.Width = 68
        '
        'username
        '
        Me.username.Caption = "operator"
        Me.username.FieldName = "username"
        Me.username.Name = "username"
        Me.username.Visible = True
        Me.username.VisibleIndex = 11
        Me.username.Width = 70
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "location"
        Me.GridColumn63.FieldName = "locationId"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 12
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'RepositoryItemImageEdit2
        '
        Me.RepositoryItemImageEdit2.AutoHeight = False
        Me.RepositoryItemImageEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemImageEdit2.Name = "RepositoryItemImageEdit2"
        '
        'LayoutView2
        '
        Me.LayoutView2.GridControl = Me.GridControl2
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.TemplateCard = Me.LayoutViewCard2
        '
        'LayoutViewCard2
        '
        Me.LayoutViewCard2.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.LayoutViewCard2.Name = "layoutViewTemplateCard"
        '
        'GridView8
        '
        Me.GridView8.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView8.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView8.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn44, Me.GridColumn45})
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.GridControl = Me.GridControl2
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView8.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "方式"
        Me.GridColumn44.FieldName = "typeCn"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 0
        Me.GridColumn44.Width = 60
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Note/备注"
        Me.GridColumn45.FieldName = "note"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 1
        Me.GridColumn45.Width = 150
        '
        'InventoryBatchIdTxt
        '
        Me.InventoryBatchIdTxt.EditValue = ""
        Me.InventoryBatchIdTxt.Location = New System.Drawing.Point(1166, 16)
        Me.InventoryBatchIdTxt.Name = "InventoryBatchIdTxt"
        Me.InventoryBatchIdTxt.Properties.Mask.EditMask = "d"
        Me.InventoryBatchIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.InventoryBatchIdTxt.Properties.ReadOnly = True
        Me.InventoryBatchIdTxt.Size = New System.Drawing.Size(90, 20)
        Me.InventoryBatchIdTxt.TabIndex = 60
        '
        'entryPoIdTxt
        '
        Me.entryPoIdTxt.EditValue = ""
        Me.entryPoIdTxt.Location = New System.Drawing.Point(73, 11)
        Me.entryPoIdTxt.Name = "entryPoIdTxt"
        Me.entryPoIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.entryPoIdTxt.Properties.Appearance.Options.UseFont = True
        Me.entryPoIdTxt.Properties.Mask.EditMask = "d"
        Me.entryPoIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.entryPoIdTxt.Properties.ReadOnly = True
        Me.entryPoIdTxt.Size = New System.Drawing.Size(70, 24)
        Me.entryPoIdTxt.TabIndex = 59
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(24, 13)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl23.TabIndex = 58
        Me.LabelControl23.Text = "PO Id:"
        '
        'inventoryEntryGc
        '
        Me.inventoryEntryGc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.inventoryEntryGc.ContextMenuStrip = Me.entryScrip
        Me.inventoryEntryGc.Location = New System.Drawing.Point(0, 45)
        Me.inventoryEntryGc.MainView = Me.inventoryEntryGv
        Me.inventoryEntryGc.Name = "inventoryEntryGc"
        Me.inventoryEntryGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2, Me.RepositoryItemTextEdit2, Me.RepositoryItemMemoEdit3})
        Me.inventoryEntryGc.Size = New System.Drawing.Size(980, 655)
        Me.inventoryEntryGc.TabIndex = 5
        Me.inventoryEntryGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.inventoryEntryGv})
        '
        'entryScrip
        '
        Me.entryScrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllMatchToolStripMenuItem, Me.RestEntryQty重置到货数量ToolStripMenuItem})
        Me.entryScrip.Name = "entryScrip"
        Me.entryScrip.Size = New System.Drawing.Size(246, 48)
        '
        'AllMatchToolStripMenuItem
        '
        Me.AllMatchToolStripMenuItem.Name = "AllMatchToolStripMenuItem"
        Me.AllMatchToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.AllMatchToolStripMenuItem.Text = "All Match(全匹配)"
        '
        'RestEntryQty重置到货数量ToolStripMenuItem
        '
        Me.RestEntryQty重置到货数量ToolStripMenuItem.Name = "RestEntryQty重置到货数量ToolStripMenuItem"
        Me.RestEntryQty重置到货数量ToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.RestEntryQty重置到货数量ToolStripMenuItem.Text = "Reset Entry Qty(重置到货数量)"
        '
        'inventoryEntryGv
        '
        Me.inventoryEntryGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn41, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn46, Me.GridColumn59, Me.GridColumn37, Me.GridColumn52, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn61, Me.GridColumn53, Me.GridColumn62})
        Me.inventoryEntryGv.GridControl = Me.inventoryEntryGc
        Me.inventoryEntryGv.Name = "inventoryEntryGv"
        Me.inventoryEntryGv.RowHeight = 45
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "id"
        Me.GridColumn41.FieldName = "id"
        Me.GridColumn41.Name = "GridColumn41"
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "image"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.GridColumn33.FieldName = "image"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.ReadOnly = True
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 0
        Me.GridColumn33.Width = 48
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "sku"
        Me.GridColumn34.FieldName = "relatedSku"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.ReadOnly = True
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 1
        Me.GridColumn34.Width = 60
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "title"
        Me.GridColumn35.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn35.FieldName = "itemName"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.ReadOnly = True
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 2
        Me.GridColumn35.Width = 176
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "color"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn36.FieldName = "colorEn"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.ReadOnly = True
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 3
        Me.GridColumn36.Width = 102
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "size"
        Me.GridColumn46.FieldName = "size"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 4
        Me.GridColumn46.Width = 85
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "model"
        Me.GridColumn59.FieldName = "model"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 5
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "orderQty"
        Me.GridColumn37.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn37.FieldName = "quantity"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.ReadOnly = True
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 6
        Me.GridColumn37.Width = 56
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([1-9][0-9]*)"
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn52
        '
        Me.GridColumn52.AppearanceCell.BackColor = System.Drawing.Color.Tomato
        Me.GridColumn52.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn52.Caption = "receivedQty"
        Me.GridColumn52.FieldName = "receivedQty"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.ReadOnly = True
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 7
        Me.GridColumn52.Width = 70
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "entryQty"
        Me.GridColumn38.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn38.FieldName = "entryQty"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 8
        Me.GridColumn38.Width = 56
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "labelQty"
        Me.GridColumn39.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn39.FieldName = "labelQty"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 9
        Me.GridColumn39.Width = 56
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "status"
        Me.GridColumn40.FieldName = "status"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.ReadOnly = True
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 10
        Me.GridColumn40.Width = 141
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "location"
        Me.GridColumn61.FieldName = "location"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 11
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "isFinish"
        Me.GridColumn53.FieldName = "isFinish"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Width = 32
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "visble"
        Me.GridColumn62.FieldName = "vsb"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 12
        '
        'importBtn
        '
        Me.importBtn.Image = CType(resources.GetObject("importBtn.Image"), System.Drawing.Image)
        Me.importBtn.Location = New System.Drawing.Point(815, 711)
        Me.importBtn.Name = "importBtn"
        Me.importBtn.Size = New System.Drawing.Size(85, 35)
        Me.importBtn.TabIndex = 4
        Me.importBtn.Text = "save"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(633, 726)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl18.TabIndex = 3
        Me.LabelControl18.Text = "Print sticker:"
        '
        'printLabelSwith
        '
        Me.printLabelSwith.Location = New System.Drawing.Point(704, 721)
        Me.printLabelSwith.Name = "printLabelSwith"
        Me.printLabelSwith.Properties.OffText = "Off"
        Me.printLabelSwith.Properties.OnText = "On"
        Me.printLabelSwith.Size = New System.Drawing.Size(95, 24)
        Me.printLabelSwith.TabIndex = 2
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(1060, 19)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Inventory batchId:"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.addOrderNoteBtn)
        Me.GroupControl4.Controls.Add(Me.orderNoteGc)
        Me.GroupControl4.Location = New System.Drawing.Point(1078, 7)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(543, 211)
        Me.GroupControl4.TabIndex = 58
        Me.GroupControl4.Text = "orderNote"
        '
        'addOrderNoteBtn
        '
        Me.addOrderNoteBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addOrderNoteBtn.Image = CType(resources.GetObject("addOrderNoteBtn.Image"), System.Drawing.Image)
        Me.addOrderNoteBtn.Location = New System.Drawing.Point(520, 0)
        Me.addOrderNoteBtn.Name = "addOrderNoteBtn"
        Me.addOrderNoteBtn.Size = New System.Drawing.Size(23, 21)
        Me.addOrderNoteBtn.TabIndex = 1
        '
        'orderNoteGc
        '
        Me.orderNoteGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderNoteGc.Location = New System.Drawing.Point(2, 20)
        Me.orderNoteGc.MainView = Me.GridView7
        Me.orderNoteGc.Name = "orderNoteGc"
        Me.orderNoteGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit4})
        Me.orderNoteGc.Size = New System.Drawing.Size(539, 189)
        Me.orderNoteGc.TabIndex = 0
        Me.orderNoteGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn55, Me.GridColumn54, Me.GridColumn56})
        Me.GridView7.GridControl = Me.orderNoteGc
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.ShowGroupPanel = False
        Me.GridView7.RowHeight = 50
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "note"
        Me.GridColumn55.ColumnEdit = Me.RepositoryItemMemoEdit4
        Me.GridColumn55.FieldName = "note"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 0
        Me.GridColumn55.Width = 257
        '
        'RepositoryItemMemoEdit4
        '
        Me.RepositoryItemMemoEdit4.Name = "RepositoryItemMemoEdit4"
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "operator"
        Me.GridColumn54.FieldName = "operator"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 2
        Me.GridColumn54.Width = 57
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "time"
        Me.GridColumn56.FieldName = "creationDate"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 1
        Me.GridColumn56.Width = 72
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.BarAnimationElementThickness = 2
        Me.ProgressPanel1.Location = New System.Drawing.Point(604, 476)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Size = New System.Drawing.Size(309, 106)
        Me.ProgressPanel1.TabIndex = 59
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.Visible = False
        '
        'purchaseOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1632, 844)
        Me.Controls.Add(Me.ProgressPanel1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.oGoodsDgv)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Name = "purchaseOrder"
        Me.Text = "purchaseOrder"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.batchIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.arrivalStatusPe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creteTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creteTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poIdText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poDateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poDateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.RatingControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vcompanyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vPhoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.venderAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vendorSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.shipmentDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shipmentCMS.ResumeLayout(False)
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oGoodsDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bindbatchForm.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.bindPoIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.batchList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.itemSplit.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.splitQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderNotePanel.ResumeLayout(False)
        Me.ControlContainer4.ResumeLayout(False)
        Me.ControlContainer4.PerformLayout()
        CType(Me.PoIdNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shipmentsPanel.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipmentNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poshimentPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poTrackingNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.verifyCodePanel.ResumeLayout(False)
        Me.ControlContainer5.ResumeLayout(False)
        Me.ControlContainer5.PerformLayout()
        CType(Me.vCodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneNumberList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.skuInfoPanel.ResumeLayout(False)
        Me.ControlContainer6.ResumeLayout(False)
        Me.entryInvPanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.ControlContainer2.PerformLayout()
        CType(Me.extraNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.boxLabelQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entryPoIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inventoryEntryGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.entryScrip.ResumeLayout(False)
        CType(Me.inventoryEntryGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printLabelSwith.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.orderNoteGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

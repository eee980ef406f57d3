Partial Class order
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.searchBox = New DevExpress.XtraEditors.GroupControl()
        Me.salesRecordReferenceTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.usernameTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.fullNameTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MarketorderIdTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.phoneNumberTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.titleTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.skuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.emailTxtEdit = New DevExpress.XtraEditors.LabelControl()
        Me.emailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.addressLine1TxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.StoresLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.storeName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Storechannel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderListDg = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RecordId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MarketOrderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.creationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.username = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.productTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.productSku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.buyerCheckoutNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fullName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.paymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.shippingServiceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.city = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.stateOrProvince = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sellerId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.channel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Gcid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderIdTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.gcquantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GcisMutliItems = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SkuPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.searchGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcsku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Gcimage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.Gctitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnsize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccolor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dds = New DevExpress.XtraEditors.SimpleButton()
        Me.searchTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.orignalSkuPanel = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.OldquantityTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.newcolorTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.idTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ActionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.newtitleTxtEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.newskuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.oldtitleTxtEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ldlfd = New DevExpress.XtraEditors.LabelControl()
        Me.oldcolorTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.dddlse = New DevExpress.XtraEditors.LabelControl()
        Me.oldskuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.storenameTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.map = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.reviseAddrPanal = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ReviseAddrBtn = New System.Windows.Forms.Button()
        Me.RaOrderId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.zipTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.stateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.cityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.address2Txt = New DevExpress.XtraEditors.TextEdit()
        Me.Address1Txt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.countryTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.phonenumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.orderPc = New DevExpress.XtraEditors.PanelControl()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.LableTotalRecords = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fufilment = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.rePrintBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.voidLabelBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderListContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.reviseItemBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoodsContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.reverifyBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManaulVerifedBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.blockBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.Notepanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.printNote = New DevExpress.XtraEditors.MemoEdit()
        Me.noteBtn = New System.Windows.Forms.Button()
        Me.addNewBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.newQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.deleteProductBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackPackageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.trackingNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sortBylist = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.atozCb = New DevExpress.XtraEditors.CheckButton()
        Me.mainFormLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.printBtnCms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OutPutPDF4x6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msgPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer4 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.sendMsgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.msgSubject = New System.Windows.Forms.RichTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.msgSkuId = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.msgReceiver = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.OutPutPdf4X6ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.resetBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SpellChecker1 = New DevExpress.XtraSpellChecker.SpellChecker(Me.components)
        Me.CopyPersonalitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ordercms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SyncOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.orderSplitPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.splitSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.demergeList = New System.Windows.Forms.CheckedListBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SplitMainOrderIDTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.reviseOrderIdList = New System.Windows.Forms.ListBox()
        Me.sellerOrderNotePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer6 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.sellerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.NoteSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.noteOrderIdList = New System.Windows.Forms.CheckedListBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.sellerNoteDetailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer7 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.sellerOrderNoteDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msgBody = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.sellerNoteDetailBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderNoteAddBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SellerOrderNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.orderDetaiGroupbox = New DevExpress.XtraEditors.GroupControl()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.emailTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.splitOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.phoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.nameCopyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RnameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.biCopyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.moCopyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RcreationDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rorderId = New DevExpress.XtraEditors.MemoEdit()
        Me.Rusername = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.innerOidTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RpaymentDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.MsgInfoLabel = New System.Windows.Forms.Label()
        Me.lastMessageTxt = New System.Windows.Forms.RichTextBox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.NextOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.heightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LenthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.RgenericStatusName = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Statustes = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShippingCostlabel = New DevExpress.XtraEditors.LabelControl()
        Me.mailType = New DevExpress.XtraEditors.LabelControl()
        Me.CarrierListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.shippingLabel = New DevExpress.XtraEditors.LabelControl()
        Me.shippingVeriImg = New DevExpress.XtraEditors.PictureEdit()
        Me.logGc = New DevExpress.XtraEditors.GroupControl()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.fulfillmentLogGC = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fufillorderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulfillmentId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.carrierNamegc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.voidGc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderLogGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderIdGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ctGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.operatorGC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.phoneCopyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.manualConfirmAddrBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.AddressVeriImg = New DevExpress.XtraEditors.PictureEdit()
        Me.NewAddrMe = New DevExpress.XtraEditors.MemoEdit()
        Me.showMapBTN = New DevExpress.XtraEditors.PictureEdit()
        Me.ResidentialImg = New DevExpress.XtraEditors.PictureEdit()
        Me.oldAddr = New DevExpress.XtraEditors.MemoEdit()
        Me.EditAddr = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.IventoryVerifyImg = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.goodsVeriImg = New DevExpress.XtraEditors.PictureEdit()
        Me.ivmsg = New System.Windows.Forms.Label()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.fulPic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.fulSku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.fulcolorsize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulinventory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulskunote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.FulQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.fulmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulitemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulispack = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulIsCustom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.orignalList = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumnId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemSku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemtitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Itemquantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GcPack = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.backcolor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lineDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lineItemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderDetailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer8 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.requestLabel = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RecordIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CreatReturnLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.createReturnLabelPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.rturnCountry = New System.Windows.Forms.TextBox()
        Me.returnLine1 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.returnState = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.returnLine2 = New System.Windows.Forms.TextBox()
        Me.returnCity = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.returnPrintBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.returnWeightPoundTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.returnWeightOzTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.returnCariierList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.returnOrderIdList = New System.Windows.Forms.ListBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.returnAddressType = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.returnEmail = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.returnPhone = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.returnName = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.returnZip = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.smsPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer9 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.smsSendBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.smsContent = New DevExpress.XtraEditors.MemoEdit()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.smsPhoneNumber = New DevExpress.XtraEditors.TextEdit()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.smsStoreId = New DevExpress.XtraEditors.TextEdit()
        Me.semdSmsBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.searchByCb = New System.Windows.Forms.ComboBox()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.smsOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.quoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReviseOrderStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelThisOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarkAsShippedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarkAsAwatingShipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllPersonalizationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.syncStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.expediteIcon = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UploadTrackingNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.holdOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.showOnHoldorderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.templateRBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.manageQrBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.quickReplySl = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.printBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.packListCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.pdfChecked = New DevExpress.XtraEditors.CheckEdit()
        Me.verifiedImg = New DevExpress.XtraEditors.PictureEdit()
        Me.customBlockBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RemoveScanRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderNotME = New DevExpress.XtraEditors.MemoEdit()
        Me.manualUploadTrackingPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.ControlContainer10 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.setAsShippedPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer11 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.mCarrierIdCb = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView14 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.manuallyConfirmBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.MannullyTrackingNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.manuallyoIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.mannualSetAsShippedBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer12 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.SkuInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.stateTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rHeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.rLengthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.rWidthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.rNoteTxt = New System.Windows.Forms.TextBox()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.pdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.cdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.countryTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.intBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.vFailedCk = New System.Windows.Forms.CheckBox()
        Me.smartShippingBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.serviceDetailTxt = New System.Windows.Forms.Label()
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.shipipngCostTxt = New DevExpress.XtraEditors.TextEdit()
        Me.saveServiceBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.feedbackBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.feedbackPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer13 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo2 = New CallaLia.skuInfo()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.cancelPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer14 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderCancellationRequest1 = New CallaLia.orderCancellationRequest()
        Me.refundPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer15 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.IssueRefund1 = New CallaLia.issueRefund()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OrderFile1 = New CallaLia.orderFile()
        Me.Cases1 = New CallaLia.cases()
        Me.holdOrderPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer16 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.HoldOrder1 = New CallaLia.holdOrder()
        Me.holdTxt = New DevExpress.XtraEditors.LabelControl()
        Me.ScanPrintThisSkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderStatusCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ppPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer17 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PrePrintLabel1 = New CallaLia.prePrintLabel()
        Me.prePrintBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.signCK = New System.Windows.Forms.CheckBox()
        Me.mvCb = New System.Windows.Forms.CheckBox()
        Me.requoreWarningLabel = New System.Windows.Forms.Label()
        Me.orderViewer = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer18 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.orderDetailBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.WalListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.savePhoneBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cashReceivedBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.paymentLink = New DevExpress.XtraEditors.SimpleButton()
        Me.customInfoGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView12 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.customOrignalImgPe = New DevExpress.XtraEditors.PictureEdit()
        Me.customPreImg = New DevExpress.XtraEditors.PictureEdit()
        Me.customitemNameTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomTextInfoTxt1 = New System.Windows.Forms.RichTextBox()
        Me.savePSBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.customYcopyNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.cutomBottomSepratorCk = New System.Windows.Forms.CheckBox()
        Me.customBgSelectCpe = New DevExpress.XtraEditors.ColorPickEdit()
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn72 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn73 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.customIdDesignCreateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.customImgEditBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.customImageSizeTxt = New System.Windows.Forms.Label()
        Me.customImgRotateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.MaxHeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.MaxWidthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.yGapTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.xGapTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.singleHeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.singleWidthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.editedImportBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomProductStyleBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.showFolderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.deleteDesignBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.valrodexLogoShowCb = New System.Windows.Forms.CheckBox()
        Me.outPsCk = New System.Windows.Forms.CheckBox()
        Me.getTotalLenBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveFileMsgTxt = New System.Windows.Forms.Label()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WaitDesignCb = New System.Windows.Forms.CheckBox()
        Me.designConfirmed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rotateDegressTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.designSavePathTxt = New DevExpress.XtraEditors.TextEdit()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.orderDetailPage = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.customizationPage = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.customItemQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.customProductSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.autoMatchCb = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.cutomPrePrintCb = New System.Windows.Forms.CheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.yQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.xQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.actualWidth = New DevExpress.XtraEditors.TextEdit()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.actualHeight = New DevExpress.XtraEditors.TextEdit()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.reCalBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.setDtfIdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.plusBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.improveImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.transparentCropBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.copyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.minusQtyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.factorTxt = New System.Windows.Forms.RichTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.buyerCropBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.cusColorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.cusTitle = New DevExpress.XtraEditors.MemoEdit()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.showExpditerBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ezcadBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.OutputExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSkuMatchFactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.skumatchFactorPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer19 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.skuFactorCb = New System.Windows.Forms.ComboBox()
        Me.skumatchLineItemIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.customSkuInfoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.cusSkuInfoPnl = New System.Windows.Forms.GroupBox()
        Me.CusbottomPnl = New DevExpress.XtraEditors.PanelControl()
        Me.summaryTxt = New System.Windows.Forms.Label()
        Me.cusRightPnl = New System.Windows.Forms.Panel()
        Me.cusLeftPnl = New System.Windows.Forms.Panel()
        Me.cusYpcslb = New System.Windows.Forms.Label()
        Me.cusXpcslb = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.forceXgapSwitch = New System.Windows.Forms.CheckBox()
        Me.forceYGapSwitch = New System.Windows.Forms.CheckBox()
        Me.pickWishBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.OrderLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SellerNoteTxt1 = New DevExpress.XtraEditors.MemoEdit()
        Me.customProductPnl = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BGPDeleteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.deleteImproveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.forceCb = New System.Windows.Forms.CheckBox()
        Me.GridColumn85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn88 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.openTemPsdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.pickWishLoading = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.ResolutionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.bgRemovedBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn89 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.adobeExpressPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer20 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.temp2Cb = New System.Windows.Forms.CheckBox()
        Me.outputDesignEditBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.retryPaymentBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.totalAmountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.taxAmountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.serviceReuqestTxt = New System.Windows.Forms.Label()
        Me.GridColumn91 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.amazonPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer21 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.AmazonPnl1 = New CallaLia.amazonPnl()
        Me.amazonPnlBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.cardBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.cardPreViewCb = New System.Windows.Forms.CheckBox()
        Me.outCardPdfCb = New System.Windows.Forms.CheckBox()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.searchBox.SuspendLayout()
        CType(Me.salesRecordReferenceTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usernameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fullNameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarketorderIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneNumberTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.titleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.emailTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addressLine1TxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderListDg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SkuPanel.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.searchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orignalSkuPanel.SuspendLayout()
        CType(Me.OldquantityTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storenameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.map.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        Me.reviseAddrPanal.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.RaOrderId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zipTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.address2Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Address1Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phonenumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderPc.SuspendLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fufilment.SuspendLayout()
        Me.orderListContext.SuspendLayout()
        Me.GoodsContext.SuspendLayout()
        Me.Notepanel.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.printNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.newQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackingNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sortBylist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.printBtnCms.SuspendLayout()
        Me.msgPanel.SuspendLayout()
        Me.ControlContainer4.SuspendLayout()
        CType(Me.msgSkuId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgReceiver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        Me.ordercms.SuspendLayout()
        Me.orderSplitPnl.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        CType(Me.SplitMainOrderIDTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.sellerOrderNotePanel.SuspendLayout()
        Me.ControlContainer6.SuspendLayout()
        Me.GroupControl13.SuspendLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        Me.sellerNoteDetailPanel.SuspendLayout()
        Me.ControlContainer7.SuspendLayout()
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.SellerOrderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderDetaiGroupbox.SuspendLayout()
        CType(Me.emailTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RnameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcreationDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rorderId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rusername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.innerOidTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RpaymentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgenericStatusName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingVeriImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.logGc.SuspendLayout()
        CType(Me.fulfillmentLogGC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.AddressVeriImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewAddrMe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.showMapBTN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResidentialImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.IventoryVerifyImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goodsVeriImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.orignalList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderDetailPanel.SuspendLayout()
        Me.ControlContainer8.SuspendLayout()
        CType(Me.RecordIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.createReturnLabelPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.GroupControl14.SuspendLayout()
        CType(Me.returnWeightPoundTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.returnWeightOzTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.returnCariierList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.smsPanel.SuspendLayout()
        Me.ControlContainer9.SuspendLayout()
        CType(Me.smsContent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsStoreId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.quickReplySl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pdfChecked.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verifiedImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderNotME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.manualUploadTrackingPanel.SuspendLayout()
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ControlContainer10.SuspendLayout()
        Me.setAsShippedPanel.SuspendLayout()
        Me.ControlContainer11.SuspendLayout()
        CType(Me.mCarrierIdCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MannullyTrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.manuallyoIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuInfoPanel.SuspendLayout()
        Me.ControlContainer12.SuspendLayout()
        CType(Me.stateTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rHeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rLengthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rWidthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipipngCostTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.feedbackPnl.SuspendLayout()
        Me.ControlContainer13.SuspendLayout()
        Me.cancelPnl.SuspendLayout()
        Me.ControlContainer14.SuspendLayout()
        Me.refundPnl.SuspendLayout()
        Me.ControlContainer15.SuspendLayout()
        Me.holdOrderPnl.SuspendLayout()
        Me.ControlContainer16.SuspendLayout()
        CType(Me.orderStatusCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ppPanel.SuspendLayout()
        Me.ControlContainer17.SuspendLayout()
        Me.orderViewer.SuspendLayout()
        Me.ControlContainer18.SuspendLayout()
        CType(Me.customInfoGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.customOrignalImgPe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customPreImg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customitemNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customYcopyNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxHeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxWidthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yGapTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGapTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.singleHeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.singleWidthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotateDegressTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.designSavePathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.orderDetailPage.SuspendLayout()
        Me.customizationPage.SuspendLayout()
        CType(Me.customItemQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customProductSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.actualWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actualHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cusColorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cusTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skumatchFactorPnl.SuspendLayout()
        Me.ControlContainer19.SuspendLayout()
        CType(Me.skumatchLineItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cusSkuInfoPnl.SuspendLayout()
        Me.CusbottomPnl.SuspendLayout()
        Me.cusRightPnl.SuspendLayout()
        Me.cusLeftPnl.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SellerNoteTxt1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.customProductPnl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.adobeExpressPnl.SuspendLayout()
        Me.ControlContainer20.SuspendLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalAmountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.taxAmountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.amazonPnl.SuspendLayout()
        Me.ControlContainer21.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.orderDetailPanel, Me.SkuPanel, Me.map, Me.reviseAddrPanal, Me.Notepanel, Me.msgPanel, Me.orderSplitPnl, Me.sellerOrderNotePanel, Me.sellerNoteDetailPanel, Me.createReturnLabelPanel, Me.smsPanel, Me.manualUploadTrackingPanel, Me.setAsShippedPanel, Me.skuInfoPanel, Me.feedbackPnl, Me.cancelPnl, Me.refundPnl, Me.holdOrderPnl, Me.ppPanel, Me.orderViewer, Me.skumatchFactorPnl, Me.adobeExpressPnl, Me.amazonPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'searchBox
        '
        Me.searchBox.Controls.Add(Me.orderIdTxtEdit)
        Me.searchBox.Controls.Add(Me.salesRecordReferenceTxtEdit)
        Me.searchBox.Controls.Add(Me.MarketorderIdTxtEdit)
        Me.searchBox.Controls.Add(Me.usernameTxtEdit)
        Me.searchBox.Controls.Add(Me.fullNameTxtEdit)
        Me.searchBox.Controls.Add(Me.LabelControl9)
        Me.searchBox.Controls.Add(Me.phoneNumberTxtEdit)
        Me.searchBox.Controls.Add(Me.emailTxtEdit)
        Me.searchBox.Controls.Add(Me.emailTextEdit)
        Me.searchBox.Controls.Add(Me.LabelControl31)
        Me.searchBox.Controls.Add(Me.trackingNumber)
        Me.searchBox.Controls.Add(Me.skuTxtEdit)
        Me.searchBox.Controls.Add(Me.titleTxtEdit)
        Me.searchBox.Controls.Add(Me.LabelControl7)
        Me.searchBox.Controls.Add(Me.addressLine1TxtEdit)
        Me.searchBox.Controls.Add(Me.LabelControl5)
        Me.searchBox.Controls.Add(Me.stateTxtEdit)
        Me.searchBox.Controls.Add(Me.LabelControl6)
        Me.searchBox.Controls.Add(Me.countryTxtEdit)
        Me.searchBox.Controls.Add(Me.intBtn)
        Me.searchBox.Controls.Add(Me.LabelControl2)
        Me.searchBox.Controls.Add(Me.InfoTxt)
        Me.searchBox.Controls.Add(Me.LabelControl11)
        Me.searchBox.Controls.Add(Me.StoresLookUp)
        Me.searchBox.Controls.Add(Me.orderStatusCb)
        Me.searchBox.Controls.Add(Me.vFailedCk)
        Me.searchBox.Controls.Add(Me.sortBylist)
        Me.searchBox.Controls.Add(Me.atozCb)
        Me.searchBox.Controls.Add(Me.searchBtn)
        Me.searchBox.Controls.Add(Me.resetBtn)
        Me.searchBox.Controls.Add(Me.showOnHoldorderBtn)
        Me.searchBox.Controls.Add(Me.showExpditerBtn)
        Me.searchBox.Controls.Add(Me.mainFormLoading)
        Me.searchBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.searchBox.Location = New System.Drawing.Point(0, 0)
        Me.searchBox.Name = "searchBox"
        Me.searchBox.Size = New System.Drawing.Size(1400, 118)
        Me.searchBox.TabIndex = 0
        Me.searchBox.Text = "Search Orders"
        '
        'salesRecordReferenceTxtEdit
        '
        Me.salesRecordReferenceTxtEdit.Location = New System.Drawing.Point(120, 26)
        Me.salesRecordReferenceTxtEdit.Name = "salesRecordReferenceTxtEdit"
        Me.salesRecordReferenceTxtEdit.Properties.NullValuePrompt = "Record No."
        Me.salesRecordReferenceTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.salesRecordReferenceTxtEdit.Size = New System.Drawing.Size(100, 20)
        Me.salesRecordReferenceTxtEdit.TabIndex = 0
        '
        'usernameTxtEdit
        '
        Me.usernameTxtEdit.Location = New System.Drawing.Point(378, 26)
        Me.usernameTxtEdit.Name = "usernameTxtEdit"
        Me.usernameTxtEdit.Properties.NullValuePrompt = "Buyer Id"
        Me.usernameTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.usernameTxtEdit.Size = New System.Drawing.Size(120, 20)
        Me.usernameTxtEdit.TabIndex = 1
        '
        'fullNameTxtEdit
        '
        Me.fullNameTxtEdit.Location = New System.Drawing.Point(502, 26)
        Me.fullNameTxtEdit.Name = "fullNameTxtEdit"
        Me.fullNameTxtEdit.Properties.NullValuePrompt = "Buyer Name"
        Me.fullNameTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.fullNameTxtEdit.Size = New System.Drawing.Size(120, 20)
        Me.fullNameTxtEdit.TabIndex = 2
        '
        'MarketorderIdTxtEdit
        '
        Me.MarketorderIdTxtEdit.Location = New System.Drawing.Point(224, 26)
        Me.MarketorderIdTxtEdit.Name = "MarketorderIdTxtEdit"
        Me.MarketorderIdTxtEdit.Properties.NullValuePrompt = "Market Order Id"
        Me.MarketorderIdTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.MarketorderIdTxtEdit.Size = New System.Drawing.Size(150, 20)
        Me.MarketorderIdTxtEdit.TabIndex = 3
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(930, 54)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 20)
        Me.LabelControl11.TabIndex = 4
        Me.LabelControl11.Text = "Store:"
        '
        'phoneNumberTxtEdit
        '
        Me.phoneNumberTxtEdit.Location = New System.Drawing.Point(668, 26)
        Me.phoneNumberTxtEdit.Name = "phoneNumberTxtEdit"
        Me.phoneNumberTxtEdit.Size = New System.Drawing.Size(110, 20)
        Me.phoneNumberTxtEdit.TabIndex = 5
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(626, 26)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(38, 20)
        Me.LabelControl9.TabIndex = 6
        Me.LabelControl9.Text = "Phone:"
        '
        'titleTxtEdit
        '
        Me.titleTxtEdit.Location = New System.Drawing.Point(120, 54)
        Me.titleTxtEdit.Name = "titleTxtEdit"
        Me.titleTxtEdit.Properties.NullValuePrompt = "Item Title"
        Me.titleTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.titleTxtEdit.Size = New System.Drawing.Size(200, 20)
        Me.titleTxtEdit.TabIndex = 7
        '
        'skuTxtEdit
        '
        Me.skuTxtEdit.Location = New System.Drawing.Point(6, 54)
        Me.skuTxtEdit.Name = "skuTxtEdit"
        Me.skuTxtEdit.Properties.NullValuePrompt = "SKU"
        Me.skuTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.skuTxtEdit.Size = New System.Drawing.Size(110, 20)
        Me.skuTxtEdit.TabIndex = 8
        '
        'emailTxtEdit
        '
        Me.emailTxtEdit.Location = New System.Drawing.Point(782, 26)
        Me.emailTxtEdit.Name = "emailTxtEdit"
        Me.emailTxtEdit.Size = New System.Drawing.Size(34, 20)
        Me.emailTxtEdit.TabIndex = 9
        Me.emailTxtEdit.Text = "Email:"
        '
        'emailTextEdit
        '
        Me.emailTextEdit.Location = New System.Drawing.Point(820, 26)
        Me.emailTextEdit.Name = "emailTextEdit"
        Me.emailTextEdit.Size = New System.Drawing.Size(150, 20)
        Me.emailTextEdit.TabIndex = 10
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(324, 54)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Address:"
        '
        'addressLine1TxtEdit
        '
        Me.addressLine1TxtEdit.Location = New System.Drawing.Point(378, 54)
        Me.addressLine1TxtEdit.Name = "addressLine1TxtEdit"
        Me.addressLine1TxtEdit.Size = New System.Drawing.Size(150, 20)
        Me.addressLine1TxtEdit.TabIndex = 12
        '
        'StoresLookUp
        '
        Me.StoresLookUp.Location = New System.Drawing.Point(968, 54)
        Me.StoresLookUp.Name = "StoresLookUp"
        Me.StoresLookUp.Properties.NullText = ""
        Me.StoresLookUp.Properties.PopupView = Me.GridView2
        Me.StoresLookUp.Size = New System.Drawing.Size(150, 20)
        Me.StoresLookUp.TabIndex = 13
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.storeName, Me.Storechannel})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'storeName
        '
        Me.storeName.Caption = "Store"
        Me.storeName.FieldName = "storeName"
        Me.storeName.Name = "storeName"
        Me.storeName.Visible = True
        Me.storeName.VisibleIndex = 0
        Me.storeName.Width = 80
        '
        'Storechannel
        '
        Me.Storechannel.Caption = "Channel"
        Me.Storechannel.FieldName = "channel"
        Me.Storechannel.Name = "Storechannel"
        Me.Storechannel.Visible = True
        Me.Storechannel.VisibleIndex = 1
        Me.Storechannel.Width = 80
        '
        'orderListDg
        '
        Me.orderListDg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderListDg.MainView = Me.GridView1
        Me.orderListDg.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit3})
        Me.orderListDg.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.orderListDg.Location = New System.Drawing.Point(0, 118)
        Me.orderListDg.Name = "orderListDg"
        Me.orderListDg.Size = New System.Drawing.Size(1400, 582)
        Me.orderListDg.TabIndex = 1
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.Gcid, Me.RecordId, Me.MarketOrderId, Me.creationDate, Me.paymentDate, Me.username, Me.fullName, Me.productSku, Me.productTitle, Me.gcquantity, Me.GcisMutliItems, Me.total, Me.buyerCheckoutNotes, Me.shippingServiceCode, Me.city, Me.stateOrProvince, Me.GridColumn67, Me.sellerId, Me.channel, Me.GridColumn24, Me.GridColumn15, Me.GridColumn11, Me.GridColumn43, Me.GridColumn44, Me.GridColumn65, Me.GridColumn66, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.designConfirmed, Me.GridColumn45, Me.GridColumn35, Me.GridColumn40})
        Me.GridView1.GridControl = Me.orderListDg
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'RecordId
        '
        Me.RecordId.Caption = "Record"
        Me.RecordId.FieldName = "salesRecordReference"
        Me.RecordId.Name = "RecordId"
        Me.RecordId.Visible = True
        Me.RecordId.VisibleIndex = 1
        Me.RecordId.Width = 80
        '
        'MarketOrderId
        '
        Me.MarketOrderId.Caption = "Market Order Id"
        Me.MarketOrderId.FieldName = "orderSn"
        Me.MarketOrderId.Name = "MarketOrderId"
        Me.MarketOrderId.Visible = True
        Me.MarketOrderId.VisibleIndex = 2
        Me.MarketOrderId.Width = 130
        '
        'creationDate
        '
        Me.creationDate.Caption = "Created"
        Me.creationDate.FieldName = "creationDate"
        Me.creationDate.Name = "creationDate"
        Me.creationDate.Visible = True
        Me.creationDate.VisibleIndex = 3
        Me.creationDate.Width = 120
        '
        'username
        '
        Me.username.Caption = "Buyer Id"
        Me.username.FieldName = "userName"
        Me.username.Name = "username"
        Me.username.Visible = True
        Me.username.VisibleIndex = 5
        Me.username.Width = 80
        '
        'productTitle
        '
        Me.productTitle.Caption = "Title"
        Me.productTitle.FieldName = "title"
        Me.productTitle.Name = "productTitle"
        Me.productTitle.Visible = True
        Me.productTitle.VisibleIndex = 8
        Me.productTitle.Width = 200
        '
        'productSku
        '
        Me.productSku.Caption = "SKU"
        Me.productSku.FieldName = "sku"
        Me.productSku.Name = "productSku"
        Me.productSku.Visible = True
        Me.productSku.VisibleIndex = 7
        Me.productSku.Width = 80
        '
        'buyerCheckoutNotes
        '
        Me.buyerCheckoutNotes.Caption = "Buyer Note"
        Me.buyerCheckoutNotes.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.buyerCheckoutNotes.FieldName = "buyerNote"
        Me.buyerCheckoutNotes.Name = "buyerCheckoutNotes"
        Me.buyerCheckoutNotes.Visible = True
        Me.buyerCheckoutNotes.VisibleIndex = 12
        Me.buyerCheckoutNotes.Width = 80
        '
        'fullName
        '
        Me.fullName.Caption = "Name"
        Me.fullName.FieldName = "fullName"
        Me.fullName.Name = "fullName"
        Me.fullName.Visible = True
        Me.fullName.VisibleIndex = 6
        Me.fullName.Width = 80
        '
        'paymentDate
        '
        Me.paymentDate.Caption = "Paid"
        Me.paymentDate.FieldName = "paymentDate"
        Me.paymentDate.Name = "paymentDate"
        Me.paymentDate.Visible = True
        Me.paymentDate.VisibleIndex = 4
        Me.paymentDate.Width = 120
        '
        'shippingServiceCode
        '
        Me.shippingServiceCode.Caption = "Service"
        Me.shippingServiceCode.FieldName = "shippingServiceCode"
        Me.shippingServiceCode.Name = "shippingServiceCode"
        Me.shippingServiceCode.Visible = True
        Me.shippingServiceCode.VisibleIndex = 13
        Me.shippingServiceCode.Width = 80
        '
        'city
        '
        Me.city.Caption = "City"
        Me.city.FieldName = "city"
        Me.city.Name = "city"
        Me.city.Visible = True
        Me.city.VisibleIndex = 14
        Me.city.Width = 80
        '
        'stateOrProvince
        '
        Me.stateOrProvince.Caption = "State"
        Me.stateOrProvince.FieldName = "stateOrProvince"
        Me.stateOrProvince.Name = "stateOrProvince"
        Me.stateOrProvince.Visible = True
        Me.stateOrProvince.VisibleIndex = 15
        Me.stateOrProvince.Width = 50
        '
        'sellerId
        '
        Me.sellerId.Caption = "Seller"
        Me.sellerId.FieldName = "sellerId"
        Me.sellerId.Name = "sellerId"
        Me.sellerId.Visible = True
        Me.sellerId.VisibleIndex = 17
        Me.sellerId.Width = 80
        '
        'total
        '
        Me.total.Caption = "Total"
        Me.total.FieldName = "total"
        Me.total.Name = "total"
        Me.total.Visible = True
        Me.total.VisibleIndex = 11
        Me.total.Width = 60
        '
        'channel
        '
        Me.channel.Caption = "Channel"
        Me.channel.FieldName = "channel"
        Me.channel.Name = "channel"
        Me.channel.Visible = True
        Me.channel.VisibleIndex = 18
        Me.channel.Width = 80
        '
        'Gcid
        '
        Me.Gcid.Caption = "Id"
        Me.Gcid.FieldName = "id"
        Me.Gcid.Name = "Gcid"
        Me.Gcid.Visible = False
        Me.Gcid.Width = 80
        '
        'orderIdTxtEdit
        '
        Me.orderIdTxtEdit.Location = New System.Drawing.Point(6, 26)
        Me.orderIdTxtEdit.Name = "orderIdTxtEdit"
        Me.orderIdTxtEdit.Properties.NullValuePrompt = "Order Id"
        Me.orderIdTxtEdit.Properties.NullValuePromptShowForEmptyValue = True
        Me.orderIdTxtEdit.Size = New System.Drawing.Size(110, 20)
        Me.orderIdTxtEdit.TabIndex = 14
        '
        'gcquantity
        '
        Me.gcquantity.Caption = "Qty"
        Me.gcquantity.FieldName = "quantity"
        Me.gcquantity.Name = "gcquantity"
        Me.gcquantity.Visible = True
        Me.gcquantity.VisibleIndex = 9
        Me.gcquantity.Width = 40
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.AutoHeight = False
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GcisMutliItems
        '
        Me.GcisMutliItems.Caption = "Multi"
        Me.GcisMutliItems.FieldName = "isMutliItems"
        Me.GcisMutliItems.Name = "GcisMutliItems"
        Me.GcisMutliItems.Visible = True
        Me.GcisMutliItems.VisibleIndex = 10
        Me.GcisMutliItems.Width = 40
        '
        'SkuPanel
        '
        Me.SkuPanel.Controls.Add(Me.DockPanel2_Container)
        Me.SkuPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.SkuPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.SkuPanel.FloatSize = New System.Drawing.Size(760, 460)
        Me.SkuPanel.ID = New System.Guid("3eacbe5c-2207-5ead-a6cf-2b59fd8e5e11")
        Me.SkuPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.SkuPanel.Name = "SkuPanel"
        Me.SkuPanel.OriginalSize = New System.Drawing.Size(760, 460)
        Me.SkuPanel.SavedIndex = 0
        Me.SkuPanel.Size = New System.Drawing.Size(760, 460)
        Me.SkuPanel.Text = "Sku"
        Me.SkuPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.GroupControl2)
        Me.DockPanel2_Container.Controls.Add(Me.orignalSkuPanel)
        Me.DockPanel2_Container.Controls.Add(Me.GroupControl6)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(752, 432)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'searchGc
        '
        Me.searchGc.MainView = Me.GridView5
        Me.searchGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit3, Me.RepositoryItemImageEdit1})
        Me.searchGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.searchGc.Location = New System.Drawing.Point(4, 52)
        Me.searchGc.Name = "searchGc"
        Me.searchGc.Size = New System.Drawing.Size(392, 384)
        Me.searchGc.TabIndex = 0
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Gcimage, Me.gcsku, Me.Gctitle, Me.gccolor, Me.GridColumnsize, Me.gcmodel, Me.gcweight})
        Me.GridView5.GridControl = Me.searchGc
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 60
        '
        'gcsku
        '
        Me.gcsku.Caption = "SKU"
        Me.gcsku.FieldName = "Sku"
        Me.gcsku.Name = "gcsku"
        Me.gcsku.Visible = True
        Me.gcsku.VisibleIndex = 1
        Me.gcsku.Width = 80
        '
        'Gcimage
        '
        Me.Gcimage.Caption = "Picture"
        Me.Gcimage.ColumnEdit = Me.RepositoryItemPictureEdit3
        Me.Gcimage.FieldName = "picture"
        Me.Gcimage.Name = "Gcimage"
        Me.Gcimage.Visible = True
        Me.Gcimage.VisibleIndex = 0
        Me.Gcimage.Width = 60
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.AutoHeight = False
        Me.RepositoryItemPictureEdit3.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        '
        'Gctitle
        '
        Me.Gctitle.Caption = "Name"
        Me.Gctitle.FieldName = "ProductEnName"
        Me.Gctitle.Name = "Gctitle"
        Me.Gctitle.Visible = True
        Me.Gctitle.VisibleIndex = 2
        Me.Gctitle.Width = 150
        '
        'GridColumnsize
        '
        Me.GridColumnsize.Caption = "Size"
        Me.GridColumnsize.FieldName = "size"
        Me.GridColumnsize.Name = "GridColumnsize"
        Me.GridColumnsize.Visible = True
        Me.GridColumnsize.VisibleIndex = 4
        Me.GridColumnsize.Width = 80
        '
        'gccolor
        '
        Me.gccolor.Caption = "Color"
        Me.gccolor.FieldName = "ColorEnName"
        Me.gccolor.Name = "gccolor"
        Me.gccolor.Visible = True
        Me.gccolor.VisibleIndex = 3
        Me.gccolor.Width = 80
        '
        'gcmodel
        '
        Me.gcmodel.Caption = "Model"
        Me.gcmodel.FieldName = "model"
        Me.gcmodel.Name = "gcmodel"
        Me.gcmodel.Visible = True
        Me.gcmodel.VisibleIndex = 5
        Me.gcmodel.Width = 80
        '
        'gcweight
        '
        Me.gcweight.Caption = "Weight"
        Me.gcweight.FieldName = "weight"
        Me.gcweight.Name = "gcweight"
        Me.gcweight.Visible = True
        Me.gcweight.VisibleIndex = 6
        Me.gcweight.Width = 80
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.searchByCb)
        Me.GroupControl2.Controls.Add(Me.searchTxtEdit)
        Me.GroupControl2.Controls.Add(Me.dds)
        Me.GroupControl2.Controls.Add(Me.searchGc)
        Me.GroupControl2.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(400, 440)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Search Product"
        '
        'dds
        '
        Me.dds.Location = New System.Drawing.Point(294, 26)
        Me.dds.Name = "dds"
        Me.dds.Size = New System.Drawing.Size(60, 22)
        Me.dds.TabIndex = 1
        Me.dds.Text = "Search"
        '
        'searchTxtEdit
        '
        Me.searchTxtEdit.Location = New System.Drawing.Point(90, 26)
        Me.searchTxtEdit.Name = "searchTxtEdit"
        Me.searchTxtEdit.Size = New System.Drawing.Size(200, 20)
        Me.searchTxtEdit.TabIndex = 2
        '
        'orignalSkuPanel
        '
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl16)
        Me.orignalSkuPanel.Controls.Add(Me.idTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl21)
        Me.orignalSkuPanel.Controls.Add(Me.storenameTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl20)
        Me.orignalSkuPanel.Controls.Add(Me.oldskuTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.dddlse)
        Me.orignalSkuPanel.Controls.Add(Me.oldcolorTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.ldlfd)
        Me.orignalSkuPanel.Controls.Add(Me.oldtitleTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl12)
        Me.orignalSkuPanel.Controls.Add(Me.OldquantityTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl18)
        Me.orignalSkuPanel.Controls.Add(Me.newskuTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl15)
        Me.orignalSkuPanel.Controls.Add(Me.newcolorTxtEdit)
        Me.orignalSkuPanel.Controls.Add(Me.LabelControl17)
        Me.orignalSkuPanel.Controls.Add(Me.newtitleTxtEdit)
        Me.orignalSkuPanel.Location = New System.Drawing.Point(408, 4)
        Me.orignalSkuPanel.Name = "orignalSkuPanel"
        Me.orignalSkuPanel.Size = New System.Drawing.Size(340, 330)
        Me.orignalSkuPanel.TabIndex = 1
        Me.orignalSkuPanel.Text = "Order Item"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(6, 178)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Old Qty:"
        '
        'OldquantityTxtEdit
        '
        Me.OldquantityTxtEdit.Location = New System.Drawing.Point(80, 176)
        Me.OldquantityTxtEdit.Name = "OldquantityTxtEdit"
        Me.OldquantityTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.OldquantityTxtEdit.TabIndex = 1
        '
        'newcolorTxtEdit
        '
        Me.newcolorTxtEdit.Location = New System.Drawing.Point(80, 228)
        Me.newcolorTxtEdit.Name = "newcolorTxtEdit"
        Me.newcolorTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.newcolorTxtEdit.TabIndex = 2
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(6, 230)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = "New Color:"
        '
        'idTxtEdit
        '
        Me.idTxtEdit.Location = New System.Drawing.Point(80, 26)
        Me.idTxtEdit.Name = "idTxtEdit"
        Me.idTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.idTxtEdit.TabIndex = 4
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(6, 28)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl16.TabIndex = 5
        Me.LabelControl16.Text = "Id:"
        '
        'ActionBtn
        '
        Me.ActionBtn.Location = New System.Drawing.Point(114, 28)
        Me.ActionBtn.Name = "ActionBtn"
        Me.ActionBtn.Size = New System.Drawing.Size(100, 22)
        Me.ActionBtn.TabIndex = 0
        Me.ActionBtn.Text = "Revise"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(6, 256)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl17.TabIndex = 6
        Me.LabelControl17.Text = "New Title:"
        '
        'newtitleTxtEdit
        '
        Me.newtitleTxtEdit.Location = New System.Drawing.Point(80, 254)
        Me.newtitleTxtEdit.Name = "newtitleTxtEdit"
        Me.newtitleTxtEdit.Size = New System.Drawing.Size(250, 40)
        Me.newtitleTxtEdit.TabIndex = 7
        '
        'newskuTxtEdit
        '
        Me.newskuTxtEdit.Location = New System.Drawing.Point(80, 202)
        Me.newskuTxtEdit.Name = "newskuTxtEdit"
        Me.newskuTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.newskuTxtEdit.TabIndex = 8
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(6, 204)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl18.TabIndex = 9
        Me.LabelControl18.Text = "New SKU:"
        '
        'oldtitleTxtEdit
        '
        Me.oldtitleTxtEdit.Location = New System.Drawing.Point(80, 130)
        Me.oldtitleTxtEdit.Name = "oldtitleTxtEdit"
        Me.oldtitleTxtEdit.Size = New System.Drawing.Size(250, 40)
        Me.oldtitleTxtEdit.TabIndex = 10
        '
        'ldlfd
        '
        Me.ldlfd.Location = New System.Drawing.Point(6, 132)
        Me.ldlfd.Name = "ldlfd"
        Me.ldlfd.Size = New System.Drawing.Size(70, 16)
        Me.ldlfd.TabIndex = 11
        Me.ldlfd.Text = "Old Title:"
        '
        'oldcolorTxtEdit
        '
        Me.oldcolorTxtEdit.Location = New System.Drawing.Point(80, 104)
        Me.oldcolorTxtEdit.Name = "oldcolorTxtEdit"
        Me.oldcolorTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.oldcolorTxtEdit.TabIndex = 12
        '
        'dddlse
        '
        Me.dddlse.Location = New System.Drawing.Point(6, 106)
        Me.dddlse.Name = "dddlse"
        Me.dddlse.Size = New System.Drawing.Size(70, 16)
        Me.dddlse.TabIndex = 13
        Me.dddlse.Text = "Old Color:"
        '
        'oldskuTxtEdit
        '
        Me.oldskuTxtEdit.Location = New System.Drawing.Point(80, 78)
        Me.oldskuTxtEdit.Name = "oldskuTxtEdit"
        Me.oldskuTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.oldskuTxtEdit.TabIndex = 14
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(6, 80)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl20.TabIndex = 15
        Me.LabelControl20.Text = "Old SKU:"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(6, 54)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl21.TabIndex = 16
        Me.LabelControl21.Text = "Store:"
        '
        'storenameTxtEdit
        '
        Me.storenameTxtEdit.Location = New System.Drawing.Point(80, 52)
        Me.storenameTxtEdit.Name = "storenameTxtEdit"
        Me.storenameTxtEdit.Size = New System.Drawing.Size(250, 20)
        Me.storenameTxtEdit.TabIndex = 17
        '
        'map
        '
        Me.map.Controls.Add(Me.ControlContainer1)
        Me.map.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.map.FloatLocation = New System.Drawing.Point(200, 150)
        Me.map.FloatSize = New System.Drawing.Size(700, 500)
        Me.map.ID = New System.Guid("64d2fc3e-5712-538b-aac2-76855656a5d9")
        Me.map.Location = New System.Drawing.Point(-32768, -32768)
        Me.map.Name = "map"
        Me.map.OriginalSize = New System.Drawing.Size(700, 500)
        Me.map.SavedIndex = 0
        Me.map.Size = New System.Drawing.Size(700, 500)
        Me.map.Text = "Map"
        Me.map.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.WebBrowser1)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(692, 472)
        Me.ControlContainer1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(692, 472)
        Me.WebBrowser1.TabIndex = 0
        '
        'reviseAddrPanal
        '
        Me.reviseAddrPanal.Controls.Add(Me.ControlContainer2)
        Me.reviseAddrPanal.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.reviseAddrPanal.FloatLocation = New System.Drawing.Point(200, 150)
        Me.reviseAddrPanal.FloatSize = New System.Drawing.Size(560, 330)
        Me.reviseAddrPanal.ID = New System.Guid("fea12a12-dadb-5c73-9861-8f0285ab7cbc")
        Me.reviseAddrPanal.Location = New System.Drawing.Point(-32768, -32768)
        Me.reviseAddrPanal.Name = "reviseAddrPanal"
        Me.reviseAddrPanal.OriginalSize = New System.Drawing.Size(560, 330)
        Me.reviseAddrPanal.SavedIndex = 0
        Me.reviseAddrPanal.Size = New System.Drawing.Size(560, 330)
        Me.reviseAddrPanal.Text = "Revise Address"
        Me.reviseAddrPanal.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.LabelControl13)
        Me.ControlContainer2.Controls.Add(Me.RaOrderId)
        Me.ControlContainer2.Controls.Add(Me.LabelControl1)
        Me.ControlContainer2.Controls.Add(Me.NameTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl26)
        Me.ControlContainer2.Controls.Add(Me.Address1Txt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl25)
        Me.ControlContainer2.Controls.Add(Me.address2Txt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl24)
        Me.ControlContainer2.Controls.Add(Me.cityTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl23)
        Me.ControlContainer2.Controls.Add(Me.stateTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl29)
        Me.ControlContainer2.Controls.Add(Me.zipTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl27)
        Me.ControlContainer2.Controls.Add(Me.countryTxt)
        Me.ControlContainer2.Controls.Add(Me.LabelControl28)
        Me.ControlContainer2.Controls.Add(Me.phonenumberTxt)
        Me.ControlContainer2.Controls.Add(Me.ReviseAddrBtn)
        Me.ControlContainer2.Controls.Add(Me.GroupControl1)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(552, 302)
        Me.ControlContainer2.TabIndex = 0
        '
        'ReviseAddrBtn
        '
        Me.ReviseAddrBtn.Location = New System.Drawing.Point(84, 246)
        Me.ReviseAddrBtn.Name = "ReviseAddrBtn"
        Me.ReviseAddrBtn.Size = New System.Drawing.Size(120, 26)
        Me.ReviseAddrBtn.TabIndex = 0
        Me.ReviseAddrBtn.Text = "Revise Address"
        Me.ReviseAddrBtn.UseVisualStyleBackColor = True
        '
        'RaOrderId
        '
        Me.RaOrderId.Location = New System.Drawing.Point(84, 8)
        Me.RaOrderId.Name = "RaOrderId"
        Me.RaOrderId.Size = New System.Drawing.Size(240, 20)
        Me.RaOrderId.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(8, 10)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "Order Id:"
        '
        'zipTxt
        '
        Me.zipTxt.Location = New System.Drawing.Point(84, 164)
        Me.zipTxt.Name = "zipTxt"
        Me.zipTxt.Size = New System.Drawing.Size(240, 20)
        Me.zipTxt.TabIndex = 3
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(8, 140)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl23.TabIndex = 4
        Me.LabelControl23.Text = "State:"
        '
        'stateTxt
        '
        Me.stateTxt.Location = New System.Drawing.Point(84, 138)
        Me.stateTxt.Name = "stateTxt"
        Me.stateTxt.Size = New System.Drawing.Size(240, 20)
        Me.stateTxt.TabIndex = 5
        '
        'cityTxt
        '
        Me.cityTxt.Location = New System.Drawing.Point(84, 112)
        Me.cityTxt.Name = "cityTxt"
        Me.cityTxt.Size = New System.Drawing.Size(240, 20)
        Me.cityTxt.TabIndex = 6
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(8, 114)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl24.TabIndex = 7
        Me.LabelControl24.Text = "City:"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(8, 88)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl25.TabIndex = 8
        Me.LabelControl25.Text = "Address 2:"
        '
        'address2Txt
        '
        Me.address2Txt.Location = New System.Drawing.Point(84, 86)
        Me.address2Txt.Name = "address2Txt"
        Me.address2Txt.Size = New System.Drawing.Size(240, 20)
        Me.address2Txt.TabIndex = 9
        '
        'Address1Txt
        '
        Me.Address1Txt.Location = New System.Drawing.Point(84, 60)
        Me.Address1Txt.Name = "Address1Txt"
        Me.Address1Txt.Size = New System.Drawing.Size(240, 20)
        Me.Address1Txt.TabIndex = 10
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(8, 62)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl26.TabIndex = 11
        Me.LabelControl26.Text = "Address 1:"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(8, 192)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl27.TabIndex = 12
        Me.LabelControl27.Text = "Country:"
        '
        'countryTxt
        '
        Me.countryTxt.Location = New System.Drawing.Point(84, 190)
        Me.countryTxt.Name = "countryTxt"
        Me.countryTxt.Size = New System.Drawing.Size(240, 20)
        Me.countryTxt.TabIndex = 13
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(8, 218)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl28.TabIndex = 14
        Me.LabelControl28.Text = "Phone:"
        '
        'phonenumberTxt
        '
        Me.phonenumberTxt.Location = New System.Drawing.Point(84, 216)
        Me.phonenumberTxt.Name = "phonenumberTxt"
        Me.phonenumberTxt.Size = New System.Drawing.Size(240, 20)
        Me.phonenumberTxt.TabIndex = 15
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(8, 166)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl29.TabIndex = 16
        Me.LabelControl29.Text = "Zip:"
        '
        'orderPc
        '
        Me.orderPc.Controls.Add(Me.BtnFirst)
        Me.orderPc.Controls.Add(Me.BtnPre)
        Me.orderPc.Controls.Add(Me.PageStr)
        Me.orderPc.Controls.Add(Me.BtnNext)
        Me.orderPc.Controls.Add(Me.BtnLast)
        Me.orderPc.Controls.Add(Me.LabelControl3)
        Me.orderPc.Controls.Add(Me.TxtPageSize)
        Me.orderPc.Controls.Add(Me.LableTotalRecords)
        Me.orderPc.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.orderPc.Location = New System.Drawing.Point(0, 700)
        Me.orderPc.Name = "orderPc"
        Me.orderPc.Size = New System.Drawing.Size(1400, 34)
        Me.orderPc.TabIndex = 2
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Location = New System.Drawing.Point(370, 6)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Size = New System.Drawing.Size(50, 20)
        Me.TxtPageSize.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(306, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(60, 20)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Page Size:"
        '
        'BtnLast
        '
        Me.BtnLast.Location = New System.Drawing.Point(252, 6)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(50, 22)
        Me.BtnLast.TabIndex = 2
        Me.BtnLast.Text = ">|"
        '
        'PageStr
        '
        Me.PageStr.Location = New System.Drawing.Point(114, 6)
        Me.PageStr.Name = "PageStr"
        Me.PageStr.Size = New System.Drawing.Size(80, 20)
        Me.PageStr.TabIndex = 3
        Me.PageStr.Text = "0/0"
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(198, 6)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(50, 22)
        Me.BtnNext.TabIndex = 4
        Me.BtnNext.Text = ">"
        '
        'BtnPre
        '
        Me.BtnPre.Location = New System.Drawing.Point(60, 6)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(50, 22)
        Me.BtnPre.TabIndex = 5
        Me.BtnPre.Text = "<"
        '
        'BtnFirst
        '
        Me.BtnFirst.Location = New System.Drawing.Point(6, 6)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(50, 22)
        Me.BtnFirst.TabIndex = 6
        Me.BtnFirst.Text = "|<"
        '
        'LableTotalRecords
        '
        Me.LableTotalRecords.Location = New System.Drawing.Point(424, 6)
        Me.LableTotalRecords.Name = "LableTotalRecords"
        Me.LableTotalRecords.Size = New System.Drawing.Size(160, 20)
        Me.LableTotalRecords.TabIndex = 7
        Me.LableTotalRecords.Text = "Total: 0"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Order Id"
        Me.GridColumn23.FieldName = "orderId"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        Me.GridColumn23.Width = 110
        '
        'fufilment
        '
        Me.fufilment.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.rePrintBtn, Me.OutPutPdf4X6ToolStripMenuItem1, Me.voidLabelBtn, Me.TrackPackageToolStripMenuItem, Me.CreatReturnLabelToolStripMenuItem, Me.RemoveScanRecordToolStripMenuItem, Me.UploadTrackingNoToolStripMenuItem})
        Me.fufilment.Name = "fufilment"
        Me.fufilment.Size = New System.Drawing.Size(220, 172)
        '
        'rePrintBtn
        '
        Me.rePrintBtn.Name = "rePrintBtn"
        Me.rePrintBtn.Size = New System.Drawing.Size(220, 22)
        Me.rePrintBtn.Text = "Reprint Label"
        '
        'voidLabelBtn
        '
        Me.voidLabelBtn.Name = "voidLabelBtn"
        Me.voidLabelBtn.Size = New System.Drawing.Size(220, 22)
        Me.voidLabelBtn.Text = "Void Label"
        '
        'searchBtn
        '
        Me.searchBtn.Location = New System.Drawing.Point(462, 84)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(90, 24)
        Me.searchBtn.TabIndex = 15
        Me.searchBtn.Text = "Search"
        '
        'orderListContext
        '
        Me.orderListContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addNewBtn, Me.reviseItemBtn, Me.deleteProductBtn, Me.OpenLinkToolStripMenuItem, Me.WalListingToolStripMenuItem, Me.SendMessageToolStripMenuItem, Me.AddSkuMatchFactorToolStripMenuItem, Me.OutputToolStripMenuItem})
        Me.orderListContext.Name = "orderListContext"
        Me.orderListContext.Size = New System.Drawing.Size(220, 196)
        '
        'reviseItemBtn
        '
        Me.reviseItemBtn.Name = "reviseItemBtn"
        Me.reviseItemBtn.Size = New System.Drawing.Size(220, 22)
        Me.reviseItemBtn.Text = "Revise Item"
        '
        'GoodsContext
        '
        Me.GoodsContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.reverifyBtn, Me.ManaulVerifedBtn, Me.blockBtn, Me.CopyPersonalitionToolStripMenuItem, Me.CopyAllPersonalizationToolStripMenuItem, Me.SkuInfoToolStripMenuItem, Me.ScanPrintThisSkuToolStripMenuItem, Me.OutputExcelToolStripMenuItem})
        Me.GoodsContext.Name = "GoodsContext"
        Me.GoodsContext.Size = New System.Drawing.Size(220, 196)
        '
        'reverifyBtn
        '
        Me.reverifyBtn.Name = "reverifyBtn"
        Me.reverifyBtn.Size = New System.Drawing.Size(220, 22)
        Me.reverifyBtn.Text = "Reverify"
        '
        'ManaulVerifedBtn
        '
        Me.ManaulVerifedBtn.Name = "ManaulVerifedBtn"
        Me.ManaulVerifedBtn.Size = New System.Drawing.Size(220, 22)
        Me.ManaulVerifedBtn.Text = "Verified Manually"
        '
        'blockBtn
        '
        Me.blockBtn.Name = "blockBtn"
        Me.blockBtn.Size = New System.Drawing.Size(220, 22)
        Me.blockBtn.Text = "Block Sku"
        '
        'Notepanel
        '
        Me.Notepanel.Controls.Add(Me.ControlContainer3)
        Me.Notepanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.Notepanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.Notepanel.FloatSize = New System.Drawing.Size(360, 200)
        Me.Notepanel.ID = New System.Guid("473230f5-bdde-5d2a-89c7-0c30f62fe9ee")
        Me.Notepanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.Notepanel.Name = "Notepanel"
        Me.Notepanel.OriginalSize = New System.Drawing.Size(360, 200)
        Me.Notepanel.SavedIndex = 0
        Me.Notepanel.Size = New System.Drawing.Size(360, 200)
        Me.Notepanel.Text = "Print Note"
        Me.Notepanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.printNote)
        Me.ControlContainer3.Controls.Add(Me.noteBtn)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(352, 172)
        Me.ControlContainer3.TabIndex = 0
        '
        'printNote
        '
        Me.printNote.Location = New System.Drawing.Point(4, 4)
        Me.printNote.Name = "printNote"
        Me.printNote.Size = New System.Drawing.Size(344, 130)
        Me.printNote.TabIndex = 0
        '
        'noteBtn
        '
        Me.noteBtn.Location = New System.Drawing.Point(4, 140)
        Me.noteBtn.Name = "noteBtn"
        Me.noteBtn.Size = New System.Drawing.Size(80, 26)
        Me.noteBtn.TabIndex = 1
        Me.noteBtn.Text = "OK"
        Me.noteBtn.UseVisualStyleBackColor = True
        '
        'addNewBtn
        '
        Me.addNewBtn.Name = "addNewBtn"
        Me.addNewBtn.Size = New System.Drawing.Size(220, 22)
        Me.addNewBtn.Text = "Add New Item"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl30)
        Me.GroupControl6.Controls.Add(Me.newQtyTxt)
        Me.GroupControl6.Controls.Add(Me.ActionBtn)
        Me.GroupControl6.Location = New System.Drawing.Point(408, 338)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(340, 60)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "New Quantity"
        '
        'newQtyTxt
        '
        Me.newQtyTxt.Location = New System.Drawing.Point(50, 28)
        Me.newQtyTxt.Name = "newQtyTxt"
        Me.newQtyTxt.Size = New System.Drawing.Size(60, 20)
        Me.newQtyTxt.TabIndex = 1
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(6, 28)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(40, 20)
        Me.LabelControl30.TabIndex = 2
        Me.LabelControl30.Text = "Qty:"
        '
        'deleteProductBtn
        '
        Me.deleteProductBtn.Name = "deleteProductBtn"
        Me.deleteProductBtn.Size = New System.Drawing.Size(220, 22)
        Me.deleteProductBtn.Text = "Delete Item"
        '
        'OpenLinkToolStripMenuItem
        '
        Me.OpenLinkToolStripMenuItem.Name = "OpenLinkToolStripMenuItem"
        Me.OpenLinkToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OpenLinkToolStripMenuItem.Text = "Open Listing"
        '
        'TrackPackageToolStripMenuItem
        '
        Me.TrackPackageToolStripMenuItem.Name = "TrackPackageToolStripMenuItem"
        Me.TrackPackageToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.TrackPackageToolStripMenuItem.Text = "Track Package"
        '
        'trackingNumber
        '
        Me.trackingNumber.Location = New System.Drawing.Point(1038, 26)
        Me.trackingNumber.Name = "trackingNumber"
        Me.trackingNumber.Size = New System.Drawing.Size(170, 20)
        Me.trackingNumber.TabIndex = 16
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(974, 26)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(60, 20)
        Me.LabelControl31.TabIndex = 17
        Me.LabelControl31.Text = "Tracking:"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Tracking No."
        Me.GridColumn11.FieldName = "trackingNumber"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 21
        Me.GridColumn11.Width = 150
        '
        'sortBylist
        '
        Me.sortBylist.Location = New System.Drawing.Point(274, 84)
        Me.sortBylist.Name = "sortBylist"
        Me.sortBylist.Properties.Items.AddRange(New Object() {"Creation Date", "Payment Date", "Order Id", "SKU", "Buyer Id"})
        Me.sortBylist.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.sortBylist.Size = New System.Drawing.Size(130, 20)
        Me.sortBylist.TabIndex = 18
        '
        'atozCb
        '
        Me.atozCb.Location = New System.Drawing.Point(408, 84)
        Me.atozCb.Name = "atozCb"
        Me.atozCb.Size = New System.Drawing.Size(50, 22)
        Me.atozCb.TabIndex = 19
        Me.atozCb.Text = "A-Z"
        '
        'mainFormLoading
        '
        Me.mainFormLoading.Location = New System.Drawing.Point(838, 84)
        Me.mainFormLoading.Name = "mainFormLoading"
        Me.mainFormLoading.Caption = "Please Wait"
        Me.mainFormLoading.Description = "Loading ..."
        Me.mainFormLoading.Size = New System.Drawing.Size(200, 24)
        Me.mainFormLoading.TabIndex = 20
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Status"
        Me.GridColumn15.FieldName = "genericStatusName"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 20
        Me.GridColumn15.Width = 120
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Store"
        Me.GridColumn24.FieldName = "storeName"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 19
        Me.GridColumn24.Width = 80
        '
        'printBtnCms
        '
        Me.printBtnCms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutPutPDF4x6ToolStripMenuItem, Me.PrintInvoiceToolStripMenuItem})
        Me.printBtnCms.Name = "printBtnCms"
        Me.printBtnCms.Size = New System.Drawing.Size(220, 52)
        '
        'OutPutPDF4x6ToolStripMenuItem
        '
        Me.OutPutPDF4x6ToolStripMenuItem.Name = "OutPutPDF4x6ToolStripMenuItem"
        Me.OutPutPDF4x6ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OutPutPDF4x6ToolStripMenuItem.Text = "Output PDF 4x6"
        '
        'SendMessageToolStripMenuItem
        '
        Me.SendMessageToolStripMenuItem.Name = "SendMessageToolStripMenuItem"
        Me.SendMessageToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SendMessageToolStripMenuItem.Text = "Send Message"
        '
        'msgPanel
        '
        Me.msgPanel.Controls.Add(Me.ControlContainer4)
        Me.msgPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.msgPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.msgPanel.FloatSize = New System.Drawing.Size(560, 460)
        Me.msgPanel.ID = New System.Guid("cfcf4425-9939-5423-89fc-69233957f43a")
        Me.msgPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.msgPanel.Name = "msgPanel"
        Me.msgPanel.OriginalSize = New System.Drawing.Size(560, 460)
        Me.msgPanel.SavedIndex = 0
        Me.msgPanel.Size = New System.Drawing.Size(560, 460)
        Me.msgPanel.Text = "Send Message"
        Me.msgPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer4
        '
        Me.ControlContainer4.Controls.Add(Me.GroupControl9)
        Me.ControlContainer4.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer4.Name = "ControlContainer4"
        Me.ControlContainer4.Size = New System.Drawing.Size(552, 432)
        Me.ControlContainer4.TabIndex = 0
        '
        'sendMsgBtn
        '
        Me.sendMsgBtn.Location = New System.Drawing.Point(6, 388)
        Me.sendMsgBtn.Name = "sendMsgBtn"
        Me.sendMsgBtn.Size = New System.Drawing.Size(100, 28)
        Me.sendMsgBtn.TabIndex = 0
        Me.sendMsgBtn.Text = "Send"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 94)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 20)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Template:"
        '
        'msgSubject
        '
        Me.msgSubject.Location = New System.Drawing.Point(70, 52)
        Me.msgSubject.Name = "msgSubject"
        Me.msgSubject.Size = New System.Drawing.Size(460, 36)
        Me.msgSubject.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Subject:"
        '
        'msgSkuId
        '
        Me.msgSkuId.Location = New System.Drawing.Point(268, 26)
        Me.msgSkuId.Name = "msgSkuId"
        Me.msgSkuId.Size = New System.Drawing.Size(150, 20)
        Me.msgSkuId.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(224, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "SKU:"
        '
        'msgReceiver
        '
        Me.msgReceiver.Location = New System.Drawing.Point(70, 26)
        Me.msgReceiver.Name = "msgReceiver"
        Me.msgReceiver.Size = New System.Drawing.Size(150, 20)
        Me.msgReceiver.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Receiver:"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.Label18)
        Me.GroupControl9.Controls.Add(Me.msgReceiver)
        Me.GroupControl9.Controls.Add(Me.Label19)
        Me.GroupControl9.Controls.Add(Me.msgSkuId)
        Me.GroupControl9.Controls.Add(Me.Label20)
        Me.GroupControl9.Controls.Add(Me.msgSubject)
        Me.GroupControl9.Controls.Add(Me.Label21)
        Me.GroupControl9.Controls.Add(Me.quickReplySl)
        Me.GroupControl9.Controls.Add(Me.templateRBtn)
        Me.GroupControl9.Controls.Add(Me.manageQrBtn)
        Me.GroupControl9.Controls.Add(Me.msgBody)
        Me.GroupControl9.Controls.Add(Me.sendMsgBtn)
        Me.GroupControl9.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(544, 424)
        Me.GroupControl9.TabIndex = 0
        Me.GroupControl9.Text = "Message"
        '
        'OutPutPdf4X6ToolStripMenuItem1
        '
        Me.OutPutPdf4X6ToolStripMenuItem1.Name = "OutPutPdf4X6ToolStripMenuItem1"
        Me.OutPutPdf4X6ToolStripMenuItem1.Size = New System.Drawing.Size(220, 22)
        Me.OutPutPdf4X6ToolStripMenuItem1.Text = "Output PDF 4x6"
        '
        'resetBtn
        '
        Me.resetBtn.Location = New System.Drawing.Point(556, 84)
        Me.resetBtn.Name = "resetBtn"
        Me.resetBtn.Size = New System.Drawing.Size(70, 24)
        Me.resetBtn.TabIndex = 21
        Me.resetBtn.Text = "Reset"
        '
        'SpellChecker1
        '
        Me.SpellChecker1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.SpellChecker1.ParentContainer = Me
        Me.SpellChecker1.SpellCheckMode = DevExpress.XtraSpellChecker.SpellCheckMode.AsYouType
        '
        'CopyPersonalitionToolStripMenuItem
        '
        Me.CopyPersonalitionToolStripMenuItem.Name = "CopyPersonalitionToolStripMenuItem"
        Me.CopyPersonalitionToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CopyPersonalitionToolStripMenuItem.Text = "Copy Personalization"
        '
        'ordercms
        '
        Me.ordercms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SyncOrderToolStripMenuItem, Me.ReviseOrderStatusToolStripMenuItem})
        Me.ordercms.Name = "ordercms"
        Me.ordercms.Size = New System.Drawing.Size(220, 52)
        '
        'SyncOrderToolStripMenuItem
        '
        Me.SyncOrderToolStripMenuItem.Name = "SyncOrderToolStripMenuItem"
        Me.SyncOrderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SyncOrderToolStripMenuItem.Text = "Sync Order"
        '
        'orderSplitPnl
        '
        Me.orderSplitPnl.Controls.Add(Me.ControlContainer5)
        Me.orderSplitPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.orderSplitPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.orderSplitPnl.FloatSize = New System.Drawing.Size(360, 330)
        Me.orderSplitPnl.ID = New System.Guid("8b08f046-adf7-5903-b6b2-b6be9ebe09c9")
        Me.orderSplitPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.orderSplitPnl.Name = "orderSplitPnl"
        Me.orderSplitPnl.OriginalSize = New System.Drawing.Size(360, 330)
        Me.orderSplitPnl.SavedIndex = 0
        Me.orderSplitPnl.Size = New System.Drawing.Size(360, 330)
        Me.orderSplitPnl.Text = "Split Order"
        Me.orderSplitPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.Label24)
        Me.ControlContainer5.Controls.Add(Me.SplitMainOrderIDTxt)
        Me.ControlContainer5.Controls.Add(Me.Label25)
        Me.ControlContainer5.Controls.Add(Me.demergeList)
        Me.ControlContainer5.Controls.Add(Me.Label26)
        Me.ControlContainer5.Controls.Add(Me.Label27)
        Me.ControlContainer5.Controls.Add(Me.splitSubmitBtn)
        Me.ControlContainer5.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer5.Name = "ControlContainer5"
        Me.ControlContainer5.Size = New System.Drawing.Size(352, 302)
        Me.ControlContainer5.TabIndex = 0
        '
        'splitSubmitBtn
        '
        Me.splitSubmitBtn.Location = New System.Drawing.Point(8, 278)
        Me.splitSubmitBtn.Name = "splitSubmitBtn"
        Me.splitSubmitBtn.Size = New System.Drawing.Size(100, 26)
        Me.splitSubmitBtn.TabIndex = 0
        Me.splitSubmitBtn.Text = "Split"
        '
        'demergeList
        '
        Me.demergeList.Location = New System.Drawing.Point(8, 54)
        Me.demergeList.Name = "demergeList"
        Me.demergeList.FormattingEnabled = True
        Me.demergeList.CheckOnClick = True
        Me.demergeList.Size = New System.Drawing.Size(272, 180)
        Me.demergeList.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(200, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Orders to split off:"
        '
        'SplitMainOrderIDTxt
        '
        Me.SplitMainOrderIDTxt.Location = New System.Drawing.Point(100, 8)
        Me.SplitMainOrderIDTxt.Name = "SplitMainOrderIDTxt"
        Me.SplitMainOrderIDTxt.Size = New System.Drawing.Size(180, 20)
        Me.SplitMainOrderIDTxt.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 16)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Main Order Id:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 258)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(330, 16)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = ""
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 240)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(330, 16)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "The checked orders become orders of their own."
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label31)
        Me.GroupControl1.Controls.Add(Me.reviseOrderIdList)
        Me.GroupControl1.Controls.Add(Me.Label30)
        Me.GroupControl1.Location = New System.Drawing.Point(334, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(210, 250)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Orders"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(190, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Orders to revise:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 218)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(190, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "All selected orders change"
        '
        'reviseOrderIdList
        '
        Me.reviseOrderIdList.Location = New System.Drawing.Point(6, 42)
        Me.reviseOrderIdList.Name = "reviseOrderIdList"
        Me.reviseOrderIdList.FormattingEnabled = True
        Me.reviseOrderIdList.Size = New System.Drawing.Size(196, 170)
        Me.reviseOrderIdList.TabIndex = 2
        '
        'sellerOrderNotePanel
        '
        Me.sellerOrderNotePanel.Controls.Add(Me.ControlContainer6)
        Me.sellerOrderNotePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerOrderNotePanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.sellerOrderNotePanel.FloatSize = New System.Drawing.Size(520, 300)
        Me.sellerOrderNotePanel.ID = New System.Guid("ff293766-c54a-5761-960e-cda49be096e0")
        Me.sellerOrderNotePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerOrderNotePanel.Name = "sellerOrderNotePanel"
        Me.sellerOrderNotePanel.OriginalSize = New System.Drawing.Size(520, 300)
        Me.sellerOrderNotePanel.SavedIndex = 0
        Me.sellerOrderNotePanel.Size = New System.Drawing.Size(520, 300)
        Me.sellerOrderNotePanel.Text = "Add Order Note"
        Me.sellerOrderNotePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer6
        '
        Me.ControlContainer6.Controls.Add(Me.GroupControl12)
        Me.ControlContainer6.Controls.Add(Me.GroupControl13)
        Me.ControlContainer6.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer6.Name = "ControlContainer6"
        Me.ControlContainer6.Size = New System.Drawing.Size(512, 272)
        Me.ControlContainer6.TabIndex = 0
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.sellerNoteTxt)
        Me.GroupControl13.Controls.Add(Me.Label35)
        Me.GroupControl13.Controls.Add(Me.NoteSubmitBtn)
        Me.GroupControl13.Location = New System.Drawing.Point(178, 4)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(326, 260)
        Me.GroupControl13.TabIndex = 0
        Me.GroupControl13.Text = "Note"
        '
        'sellerNoteTxt
        '
        Me.sellerNoteTxt.Location = New System.Drawing.Point(4, 24)
        Me.sellerNoteTxt.Name = "sellerNoteTxt"
        Me.sellerNoteTxt.Size = New System.Drawing.Size(316, 180)
        Me.sellerNoteTxt.TabIndex = 0
        '
        'NoteSubmitBtn
        '
        Me.NoteSubmitBtn.Location = New System.Drawing.Point(4, 228)
        Me.NoteSubmitBtn.Name = "NoteSubmitBtn"
        Me.NoteSubmitBtn.Size = New System.Drawing.Size(100, 26)
        Me.NoteSubmitBtn.TabIndex = 1
        Me.NoteSubmitBtn.Text = "Submit"
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.noteOrderIdList)
        Me.GroupControl12.Controls.Add(Me.Label34)
        Me.GroupControl12.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(170, 260)
        Me.GroupControl12.TabIndex = 1
        Me.GroupControl12.Text = "Orders"
        '
        'noteOrderIdList
        '
        Me.noteOrderIdList.Location = New System.Drawing.Point(4, 24)
        Me.noteOrderIdList.Name = "noteOrderIdList"
        Me.noteOrderIdList.FormattingEnabled = True
        Me.noteOrderIdList.CheckOnClick = True
        Me.noteOrderIdList.Size = New System.Drawing.Size(160, 200)
        Me.noteOrderIdList.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 230)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 16)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Check the orders"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(4, 210)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Note for the checked orders"
        '
        'sellerNoteDetailPanel
        '
        Me.sellerNoteDetailPanel.Controls.Add(Me.ControlContainer7)
        Me.sellerNoteDetailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerNoteDetailPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.sellerNoteDetailPanel.FloatSize = New System.Drawing.Size(700, 360)
        Me.sellerNoteDetailPanel.ID = New System.Guid("bd67f479-07c5-5be2-b719-9369a3860b48")
        Me.sellerNoteDetailPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerNoteDetailPanel.Name = "sellerNoteDetailPanel"
        Me.sellerNoteDetailPanel.OriginalSize = New System.Drawing.Size(700, 360)
        Me.sellerNoteDetailPanel.SavedIndex = 0
        Me.sellerNoteDetailPanel.Size = New System.Drawing.Size(700, 360)
        Me.sellerNoteDetailPanel.Text = "Order Notes"
        Me.sellerNoteDetailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer7
        '
        Me.ControlContainer7.Controls.Add(Me.sellerOrderNoteDgv)
        Me.ControlContainer7.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer7.Name = "ControlContainer7"
        Me.ControlContainer7.Size = New System.Drawing.Size(692, 332)
        Me.ControlContainer7.TabIndex = 0
        '
        'sellerOrderNoteDgv
        '
        Me.sellerOrderNoteDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sellerOrderNoteDgv.MainView = Me.GridView10
        Me.sellerOrderNoteDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.sellerOrderNoteDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        Me.sellerOrderNoteDgv.Location = New System.Drawing.Point(0, 0)
        Me.sellerOrderNoteDgv.Name = "sellerOrderNoteDgv"
        Me.sellerOrderNoteDgv.Size = New System.Drawing.Size(692, 332)
        Me.sellerOrderNoteDgv.TabIndex = 0
        '
        'GridView10
        '
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32})
        Me.GridView10.GridControl = Me.sellerOrderNoteDgv
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsBehavior.Editable = False
        Me.GridView10.OptionsView.ShowGroupPanel = False
        Me.GridView10.RowHeight = 40
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Order Id"
        Me.GridColumn28.FieldName = "orderId"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 80
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Note"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn29.FieldName = "note"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 300
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.AutoHeight = False
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Operator"
        Me.GridColumn30.FieldName = "operator"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 80
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Date"
        Me.GridColumn31.FieldName = "creationDate"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 3
        Me.GridColumn31.Width = 130
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Id"
        Me.GridColumn32.FieldName = "id"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = False
        Me.GridColumn32.Width = 80
        '
        'msgBody
        '
        Me.msgBody.Location = New System.Drawing.Point(6, 122)
        Me.msgBody.Name = "msgBody"
        Me.msgBody.Size = New System.Drawing.Size(530, 260)
        Me.msgBody.TabIndex = 8
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.SellerOrderNoteTxt)
        Me.GroupControl11.Controls.Add(Me.Label55)
        Me.GroupControl11.Controls.Add(Me.SellerNoteTxt1)
        Me.GroupControl11.Location = New System.Drawing.Point(476, 258)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(468, 110)
        Me.GroupControl11.TabIndex = 0
        Me.GroupControl11.Text = "0 Order Note"
        '
        'sellerNoteDetailBtn
        '
        Me.sellerNoteDetailBtn.Location = New System.Drawing.Point(736, 152)
        Me.sellerNoteDetailBtn.Name = "sellerNoteDetailBtn"
        Me.sellerNoteDetailBtn.Size = New System.Drawing.Size(80, 22)
        Me.sellerNoteDetailBtn.TabIndex = 0
        Me.sellerNoteDetailBtn.Text = "Notes"
        '
        'orderNoteAddBtn
        '
        Me.orderNoteAddBtn.Location = New System.Drawing.Point(652, 152)
        Me.orderNoteAddBtn.Name = "orderNoteAddBtn"
        Me.orderNoteAddBtn.Size = New System.Drawing.Size(80, 22)
        Me.orderNoteAddBtn.TabIndex = 1
        Me.orderNoteAddBtn.Text = "Add Note"
        '
        'SellerOrderNoteTxt
        '
        Me.SellerOrderNoteTxt.Location = New System.Drawing.Point(6, 26)
        Me.SellerOrderNoteTxt.Name = "SellerOrderNoteTxt"
        Me.SellerOrderNoteTxt.Size = New System.Drawing.Size(455, 50)
        Me.SellerOrderNoteTxt.TabIndex = 0
        '
        'orderDetaiGroupbox
        '
        Me.orderDetaiGroupbox.Controls.Add(Me.Label2)
        Me.orderDetaiGroupbox.Controls.Add(Me.innerOidTxtEdit)
        Me.orderDetaiGroupbox.Controls.Add(Me.refreshBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.splitOrderBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.NextOrderBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label8)
        Me.orderDetaiGroupbox.Controls.Add(Me.rorderId)
        Me.orderDetaiGroupbox.Controls.Add(Me.moCopyBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label9)
        Me.orderDetaiGroupbox.Controls.Add(Me.RecordIdTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.SimpleButton4)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label3)
        Me.orderDetaiGroupbox.Controls.Add(Me.RcreationDate)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label6)
        Me.orderDetaiGroupbox.Controls.Add(Me.RpaymentDate)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label7)
        Me.orderDetaiGroupbox.Controls.Add(Me.Rusername)
        Me.orderDetaiGroupbox.Controls.Add(Me.biCopyBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label11)
        Me.orderDetaiGroupbox.Controls.Add(Me.RgenericStatusName)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label1)
        Me.orderDetaiGroupbox.Controls.Add(Me.RnameTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.nameCopyBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label17)
        Me.orderDetaiGroupbox.Controls.Add(Me.phoneTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.SimpleButton5)
        Me.orderDetaiGroupbox.Controls.Add(Me.savePhoneBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.semdSmsBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label32)
        Me.orderDetaiGroupbox.Controls.Add(Me.emailTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label28)
        Me.orderDetaiGroupbox.Controls.Add(Me.totalAmountTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label73)
        Me.orderDetaiGroupbox.Controls.Add(Me.taxAmountTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label63)
        Me.orderDetaiGroupbox.Controls.Add(Me.shipipngCostTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label68)
        Me.orderDetaiGroupbox.Controls.Add(Me.cashReceivedBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.paymentLink)
        Me.orderDetaiGroupbox.Controls.Add(Me.retryPaymentBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.feedbackBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.Statustes)
        Me.orderDetaiGroupbox.Controls.Add(Me.syncStatus)
        Me.orderDetaiGroupbox.Controls.Add(Me.expediteIcon)
        Me.orderDetaiGroupbox.Controls.Add(Me.holdOrderBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.quoteBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.SimpleButton10)
        Me.orderDetaiGroupbox.Controls.Add(Me.SimpleButton11)
        Me.orderDetaiGroupbox.Controls.Add(Me.orderDetailBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.amazonPnlBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.orderNoteAddBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.sellerNoteDetailBtn)
        Me.orderDetaiGroupbox.Controls.Add(Me.holdTxt)
        Me.orderDetaiGroupbox.Controls.Add(Me.Label29)
        Me.orderDetaiGroupbox.Controls.Add(Me.OrderNotME)
        Me.orderDetaiGroupbox.Controls.Add(Me.SimpleButton1)
        Me.orderDetaiGroupbox.Controls.Add(Me.requestLabel)
        Me.orderDetaiGroupbox.Controls.Add(Me.serviceReuqestTxt)
        Me.orderDetaiGroupbox.ContextMenuStrip = Me.ordercms
        Me.orderDetaiGroupbox.Location = New System.Drawing.Point(4, 4)
        Me.orderDetaiGroupbox.Name = "orderDetaiGroupbox"
        Me.orderDetaiGroupbox.Size = New System.Drawing.Size(940, 250)
        Me.orderDetaiGroupbox.TabIndex = 1
        Me.orderDetaiGroupbox.Text = "Sold by:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(574, 96)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 20)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Email:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 202)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 16)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Buyer Note:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 124)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 20)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Total:"
        '
        'emailTxt
        '
        Me.emailTxt.Location = New System.Drawing.Point(618, 96)
        Me.emailTxt.Name = "emailTxt"
        Me.emailTxt.Size = New System.Drawing.Size(180, 20)
        Me.emailTxt.TabIndex = 5
        '
        'refreshBtn
        '
        Me.refreshBtn.Location = New System.Drawing.Point(214, 28)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(70, 22)
        Me.refreshBtn.TabIndex = 6
        Me.refreshBtn.Text = "Refresh"
        '
        'splitOrderBtn
        '
        Me.splitOrderBtn.Location = New System.Drawing.Point(288, 28)
        Me.splitOrderBtn.Name = "splitOrderBtn"
        Me.splitOrderBtn.Size = New System.Drawing.Size(60, 22)
        Me.splitOrderBtn.TabIndex = 7
        Me.splitOrderBtn.Text = "Split"
        '
        'phoneTxt
        '
        Me.phoneTxt.Location = New System.Drawing.Point(304, 96)
        Me.phoneTxt.Name = "phoneTxt"
        Me.phoneTxt.Size = New System.Drawing.Size(120, 20)
        Me.phoneTxt.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(258, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 20)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Phone:"
        '
        'nameCopyBtn
        '
        Me.nameCopyBtn.Location = New System.Drawing.Point(214, 96)
        Me.nameCopyBtn.Name = "nameCopyBtn"
        Me.nameCopyBtn.Size = New System.Drawing.Size(40, 22)
        Me.nameCopyBtn.TabIndex = 10
        Me.nameCopyBtn.Text = "Copy"
        '
        'RnameTxt
        '
        Me.RnameTxt.Location = New System.Drawing.Point(60, 96)
        Me.RnameTxt.Name = "RnameTxt"
        Me.RnameTxt.Size = New System.Drawing.Size(150, 20)
        Me.RnameTxt.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Name:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(504, 200)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "Copy"
        '
        'biCopyBtn
        '
        Me.biCopyBtn.Location = New System.Drawing.Point(580, 68)
        Me.biCopyBtn.Name = "biCopyBtn"
        Me.biCopyBtn.Size = New System.Drawing.Size(40, 22)
        Me.biCopyBtn.TabIndex = 14
        Me.biCopyBtn.Text = "Copy"
        '
        'moCopyBtn
        '
        Me.moCopyBtn.Location = New System.Drawing.Point(674, 28)
        Me.moCopyBtn.Name = "moCopyBtn"
        Me.moCopyBtn.Size = New System.Drawing.Size(40, 22)
        Me.moCopyBtn.TabIndex = 15
        Me.moCopyBtn.Text = "Copy"
        '
        'RcreationDate
        '
        Me.RcreationDate.Location = New System.Drawing.Point(60, 68)
        Me.RcreationDate.Name = "RcreationDate"
        Me.RcreationDate.Size = New System.Drawing.Size(140, 20)
        Me.RcreationDate.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Created:"
        '
        'rorderId
        '
        Me.rorderId.Location = New System.Drawing.Point(490, 28)
        Me.rorderId.Name = "rorderId"
        Me.rorderId.Size = New System.Drawing.Size(180, 36)
        Me.rorderId.TabIndex = 18
        '
        'Rusername
        '
        Me.Rusername.Location = New System.Drawing.Point(446, 68)
        Me.Rusername.Name = "Rusername"
        Me.Rusername.Size = New System.Drawing.Size(130, 20)
        Me.Rusername.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(416, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 20)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Market Id:"
        '
        'innerOidTxtEdit
        '
        Me.innerOidTxtEdit.Location = New System.Drawing.Point(60, 28)
        Me.innerOidTxtEdit.Name = "innerOidTxtEdit"
        Me.innerOidTxtEdit.Size = New System.Drawing.Size(150, 20)
        Me.innerOidTxtEdit.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Order Id:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(204, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 20)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Paid:"
        '
        'RpaymentDate
        '
        Me.RpaymentDate.Location = New System.Drawing.Point(248, 68)
        Me.RpaymentDate.Name = "RpaymentDate"
        Me.RpaymentDate.Size = New System.Drawing.Size(140, 20)
        Me.RpaymentDate.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(392, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 20)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Buyer Id:"
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.MsgInfoLabel)
        Me.GroupControl10.Controls.Add(Me.lastMessageTxt)
        Me.GroupControl10.Location = New System.Drawing.Point(4, 258)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(465, 110)
        Me.GroupControl10.TabIndex = 2
        Me.GroupControl10.Text = "No conversation"
        '
        'MsgInfoLabel
        '
        Me.MsgInfoLabel.AutoSize = True
        Me.MsgInfoLabel.Location = New System.Drawing.Point(6, 26)
        Me.MsgInfoLabel.Name = "MsgInfoLabel"
        Me.MsgInfoLabel.Size = New System.Drawing.Size(450, 16)
        Me.MsgInfoLabel.TabIndex = 0
        Me.MsgInfoLabel.Text = ""
        '
        'lastMessageTxt
        '
        Me.lastMessageTxt.Location = New System.Drawing.Point(6, 44)
        Me.lastMessageTxt.Name = "lastMessageTxt"
        Me.lastMessageTxt.Size = New System.Drawing.Size(450, 60)
        Me.lastMessageTxt.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.shippingVeriImg)
        Me.GroupControl4.Controls.Add(Me.shippingLabel)
        Me.GroupControl4.Controls.Add(Me.verifiedImg)
        Me.GroupControl4.Controls.Add(Me.PictureEdit1)
        Me.GroupControl4.Controls.Add(Me.mailType)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Controls.Add(Me.lbTxt)
        Me.GroupControl4.Controls.Add(Me.Label5)
        Me.GroupControl4.Controls.Add(Me.ozTxt)
        Me.GroupControl4.Controls.Add(Me.Label14)
        Me.GroupControl4.Controls.Add(Me.LenthTxt)
        Me.GroupControl4.Controls.Add(Me.Label12)
        Me.GroupControl4.Controls.Add(Me.widthTxt)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.heightTxt)
        Me.GroupControl4.Controls.Add(Me.cdBtn)
        Me.GroupControl4.Controls.Add(Me.pdBtn)
        Me.GroupControl4.Controls.Add(Me.CarrierListLookUp)
        Me.GroupControl4.Controls.Add(Me.ShippingCostlabel)
        Me.GroupControl4.Controls.Add(Me.SimpleButton19)
        Me.GroupControl4.Controls.Add(Me.SimpleButton7)
        Me.GroupControl4.Controls.Add(Me.SimpleButton8)
        Me.GroupControl4.Controls.Add(Me.saveServiceBtn)
        Me.GroupControl4.Controls.Add(Me.smartShippingBtn)
        Me.GroupControl4.Controls.Add(Me.SimpleButton9)
        Me.GroupControl4.Controls.Add(Me.SimpleButton2)
        Me.GroupControl4.Controls.Add(Me.SimpleButton3)
        Me.GroupControl4.Controls.Add(Me.serviceDetailTxt)
        Me.GroupControl4.Controls.Add(Me.requoreWarningLabel)
        Me.GroupControl4.Controls.Add(Me.printBtn)
        Me.GroupControl4.Controls.Add(Me.prePrintBtn)
        Me.GroupControl4.Controls.Add(Me.packListCheck)
        Me.GroupControl4.Controls.Add(Me.pdfChecked)
        Me.GroupControl4.Controls.Add(Me.signCK)
        Me.GroupControl4.Controls.Add(Me.mvCb)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.customBlockBtn)
        Me.GroupControl4.Location = New System.Drawing.Point(476, 372)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(468, 330)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Shipping"
        '
        'NextOrderBtn
        '
        Me.NextOrderBtn.Location = New System.Drawing.Point(352, 28)
        Me.NextOrderBtn.Name = "NextOrderBtn"
        Me.NextOrderBtn.Size = New System.Drawing.Size(60, 22)
        Me.NextOrderBtn.TabIndex = 26
        Me.NextOrderBtn.Text = "Next"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(282, 26)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(276, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 20)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "H"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(152, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 20)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "L"
        '
        'heightTxt
        '
        Me.heightTxt.Location = New System.Drawing.Point(294, 64)
        Me.heightTxt.Name = "heightTxt"
        Me.heightTxt.Size = New System.Drawing.Size(40, 20)
        Me.heightTxt.TabIndex = 3
        '
        'LenthTxt
        '
        Me.LenthTxt.Location = New System.Drawing.Point(170, 64)
        Me.LenthTxt.Name = "LenthTxt"
        Me.LenthTxt.Size = New System.Drawing.Size(40, 20)
        Me.LenthTxt.TabIndex = 4
        '
        'RgenericStatusName
        '
        Me.RgenericStatusName.Location = New System.Drawing.Point(670, 68)
        Me.RgenericStatusName.Name = "RgenericStatusName"
        Me.RgenericStatusName.Size = New System.Drawing.Size(230, 20)
        Me.RgenericStatusName.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(624, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 20)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Status:"
        '
        'Statustes
        '
        Me.Statustes.AutoSize = True
        Me.Statustes.Location = New System.Drawing.Point(6, 152)
        Me.Statustes.Name = "Statustes"
        Me.Statustes.Size = New System.Drawing.Size(60, 20)
        Me.Statustes.TabIndex = 29
        Me.Statustes.Text = "Actions:"
        '
        'widthTxt
        '
        Me.widthTxt.Location = New System.Drawing.Point(232, 64)
        Me.widthTxt.Name = "widthTxt"
        Me.widthTxt.Size = New System.Drawing.Size(40, 20)
        Me.widthTxt.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(214, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "W"
        '
        'lbTxt
        '
        Me.lbTxt.Location = New System.Drawing.Point(30, 64)
        Me.lbTxt.Name = "lbTxt"
        Me.lbTxt.Size = New System.Drawing.Size(40, 20)
        Me.lbTxt.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 20)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "lb"
        '
        'ozTxt
        '
        Me.ozTxt.Location = New System.Drawing.Point(98, 64)
        Me.ozTxt.Name = "ozTxt"
        Me.ozTxt.Size = New System.Drawing.Size(50, 20)
        Me.ozTxt.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(74, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "oz"
        '
        'ShippingCostlabel
        '
        Me.ShippingCostlabel.Location = New System.Drawing.Point(260, 92)
        Me.ShippingCostlabel.Name = "ShippingCostlabel"
        Me.ShippingCostlabel.Size = New System.Drawing.Size(60, 20)
        Me.ShippingCostlabel.TabIndex = 11
        Me.ShippingCostlabel.Text = "$"
        '
        'mailType
        '
        Me.mailType.Location = New System.Drawing.Point(318, 26)
        Me.mailType.Name = "mailType"
        Me.mailType.Size = New System.Drawing.Size(60, 20)
        Me.mailType.TabIndex = 12
        Me.mailType.Text = "N/A"
        '
        'CarrierListLookUp
        '
        Me.CarrierListLookUp.Location = New System.Drawing.Point(6, 92)
        Me.CarrierListLookUp.Name = "CarrierListLookUp"
        Me.CarrierListLookUp.Properties.NullText = ""
        Me.CarrierListLookUp.Properties.PopupView = Me.GridView7
        Me.CarrierListLookUp.Size = New System.Drawing.Size(250, 20)
        Me.CarrierListLookUp.TabIndex = 13
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn91, Me.GridColumn6, Me.GridColumn5})
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsBehavior.Editable = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 40
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Service"
        Me.GridColumn2.FieldName = "parcelTypeName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 180
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Rate"
        Me.GridColumn5.FieldName = "rate"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 80
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Provider"
        Me.GridColumn6.FieldName = "provider"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 80
        '
        'shippingLabel
        '
        Me.shippingLabel.Location = New System.Drawing.Point(42, 26)
        Me.shippingLabel.Name = "shippingLabel"
        Me.shippingLabel.Size = New System.Drawing.Size(200, 20)
        Me.shippingLabel.TabIndex = 14
        Me.shippingLabel.Text = ""
        '
        'shippingVeriImg
        '
        Me.shippingVeriImg.Location = New System.Drawing.Point(6, 26)
        Me.shippingVeriImg.Name = "shippingVeriImg"
        Me.shippingVeriImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.shippingVeriImg.Size = New System.Drawing.Size(32, 32)
        Me.shippingVeriImg.TabIndex = 15
        '
        'logGc
        '
        Me.logGc.Controls.Add(Me.fulfillmentLogGC)
        Me.logGc.Controls.Add(Me.orderLogGrid)
        Me.logGc.Location = New System.Drawing.Point(4, 1074)
        Me.logGc.Name = "logGc"
        Me.logGc.Size = New System.Drawing.Size(940, 170)
        Me.logGc.TabIndex = 4
        Me.logGc.Text = "Shipments & Logs"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 222)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(450, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Print Note: click the note icon to edit"
        '
        'fulfillmentLogGC
        '
        Me.fulfillmentLogGC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fulfillmentLogGC.MainView = Me.GridView6
        Me.fulfillmentLogGC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        Me.fulfillmentLogGC.ContextMenuStrip = Me.fufilment
        Me.fulfillmentLogGC.Location = New System.Drawing.Point(2, 22)
        Me.fulfillmentLogGC.Name = "fulfillmentLogGC"
        Me.fulfillmentLogGC.Size = New System.Drawing.Size(540, 146)
        Me.fulfillmentLogGC.TabIndex = 0
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.fulfillmentId, Me.fufillorderId, Me.GridColumn4, Me.carrierNamegc, Me.GridColumn12, Me.GridColumn13, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn22, Me.GridColumn20, Me.GridColumn21, Me.voidGc, Me.GridColumn46, Me.GridColumn68})
        Me.GridView6.GridControl = Me.fulfillmentLogGC
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.OptionsSelection.MultiSelect = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tracking No."
        Me.GridColumn4.FieldName = "shipmentTrackingNumber"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 160
        '
        'fufillorderId
        '
        Me.fufillorderId.Caption = "Order Id"
        Me.fufillorderId.FieldName = "orderId"
        Me.fufillorderId.Name = "fufillorderId"
        Me.fufillorderId.Visible = True
        Me.fufillorderId.VisibleIndex = 0
        Me.fufillorderId.Width = 80
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Service"
        Me.GridColumn12.FieldName = "parcelTypeName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 80
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Weight"
        Me.GridColumn13.FieldName = "weight"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        Me.GridColumn13.Width = 80
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Cost"
        Me.GridColumn22.FieldName = "cost"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        Me.GridColumn22.Width = 80
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "L"
        Me.GridColumn17.FieldName = "length"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 30
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "W"
        Me.GridColumn18.FieldName = "width"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 6
        Me.GridColumn18.Width = 30
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "H"
        Me.GridColumn19.FieldName = "height"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 7
        Me.GridColumn19.Width = 30
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Printed"
        Me.GridColumn20.FieldName = "printDateTime"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 9
        Me.GridColumn20.Width = 120
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Note"
        Me.GridColumn21.FieldName = "note"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 10
        Me.GridColumn21.Width = 80
        '
        'fulfillmentId
        '
        Me.fulfillmentId.Caption = "Id"
        Me.fulfillmentId.FieldName = "id"
        Me.fulfillmentId.Name = "fulfillmentId"
        Me.fulfillmentId.Visible = False
        Me.fulfillmentId.Width = 80
        '
        'carrierNamegc
        '
        Me.carrierNamegc.Caption = "Carrier"
        Me.carrierNamegc.FieldName = "carrierName"
        Me.carrierNamegc.Name = "carrierNamegc"
        Me.carrierNamegc.Visible = True
        Me.carrierNamegc.VisibleIndex = 2
        Me.carrierNamegc.Width = 80
        '
        'voidGc
        '
        Me.voidGc.Caption = "Void"
        Me.voidGc.FieldName = "void"
        Me.voidGc.Name = "voidGc"
        Me.voidGc.Visible = True
        Me.voidGc.VisibleIndex = 11
        Me.voidGc.Width = 40
        '
        'orderLogGrid
        '
        Me.orderLogGrid.Dock = System.Windows.Forms.DockStyle.Left
        Me.orderLogGrid.MainView = Me.GridView8
        Me.orderLogGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        Me.orderLogGrid.Location = New System.Drawing.Point(2, 22)
        Me.orderLogGrid.Name = "orderLogGrid"
        Me.orderLogGrid.Size = New System.Drawing.Size(396, 146)
        Me.orderLogGrid.TabIndex = 1
        '
        'GridView8
        '
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.orderIdGv, Me.ctGv, Me.GridColumn14, Me.GridColumn16, Me.operatorGC})
        Me.GridView8.GridControl = Me.orderLogGrid
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsBehavior.Editable = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'orderIdGv
        '
        Me.orderIdGv.Caption = "Order Id"
        Me.orderIdGv.FieldName = "orderId"
        Me.orderIdGv.Name = "orderIdGv"
        Me.orderIdGv.Visible = True
        Me.orderIdGv.VisibleIndex = 0
        Me.orderIdGv.Width = 80
        '
        'ctGv
        '
        Me.ctGv.Caption = "Time"
        Me.ctGv.FieldName = "creationTime"
        Me.ctGv.Name = "ctGv"
        Me.ctGv.Visible = True
        Me.ctGv.VisibleIndex = 1
        Me.ctGv.Width = 120
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Action"
        Me.GridColumn14.FieldName = "action"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 80
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Note"
        Me.GridColumn16.FieldName = "note"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 200
        '
        'operatorGC
        '
        Me.operatorGC.Caption = "Operator"
        Me.operatorGC.FieldName = "operator"
        Me.operatorGC.Name = "operatorGC"
        Me.operatorGC.Visible = True
        Me.operatorGC.VisibleIndex = 4
        Me.operatorGC.Width = 80
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.AddressVeriImg)
        Me.GroupControl8.Controls.Add(Me.ResidentialImg)
        Me.GroupControl8.Controls.Add(Me.showMapBTN)
        Me.GroupControl8.Controls.Add(Me.EditAddr)
        Me.GroupControl8.Controls.Add(Me.phoneCopyBtn)
        Me.GroupControl8.Controls.Add(Me.manualConfirmAddrBtn)
        Me.GroupControl8.Controls.Add(Me.LabelControl14)
        Me.GroupControl8.Controls.Add(Me.NewAddrMe)
        Me.GroupControl8.Controls.Add(Me.Label23)
        Me.GroupControl8.Controls.Add(Me.oldAddr)
        Me.GroupControl8.Location = New System.Drawing.Point(4, 372)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(465, 190)
        Me.GroupControl8.TabIndex = 5
        Me.GroupControl8.Text = "Ship To"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Old Address:"
        '
        'phoneCopyBtn
        '
        Me.phoneCopyBtn.Location = New System.Drawing.Point(150, 26)
        Me.phoneCopyBtn.Name = "phoneCopyBtn"
        Me.phoneCopyBtn.Size = New System.Drawing.Size(80, 22)
        Me.phoneCopyBtn.TabIndex = 1
        Me.phoneCopyBtn.Text = "Copy Address"
        '
        'manualConfirmAddrBtn
        '
        Me.manualConfirmAddrBtn.Location = New System.Drawing.Point(234, 26)
        Me.manualConfirmAddrBtn.Name = "manualConfirmAddrBtn"
        Me.manualConfirmAddrBtn.Size = New System.Drawing.Size(110, 22)
        Me.manualConfirmAddrBtn.TabIndex = 2
        Me.manualConfirmAddrBtn.Text = "Confirm Address"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(6, 62)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(450, 16)
        Me.LabelControl14.TabIndex = 3
        Me.LabelControl14.Text = ""
        '
        'AddressVeriImg
        '
        Me.AddressVeriImg.Location = New System.Drawing.Point(6, 26)
        Me.AddressVeriImg.Name = "AddressVeriImg"
        Me.AddressVeriImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.AddressVeriImg.Size = New System.Drawing.Size(32, 32)
        Me.AddressVeriImg.TabIndex = 4
        '
        'NewAddrMe
        '
        Me.NewAddrMe.Location = New System.Drawing.Point(6, 80)
        Me.NewAddrMe.Name = "NewAddrMe"
        Me.NewAddrMe.Size = New System.Drawing.Size(450, 61)
        Me.NewAddrMe.TabIndex = 5
        '
        'showMapBTN
        '
        Me.showMapBTN.Location = New System.Drawing.Point(78, 26)
        Me.showMapBTN.Name = "showMapBTN"
        Me.showMapBTN.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.showMapBTN.Size = New System.Drawing.Size(32, 32)
        Me.showMapBTN.TabIndex = 6
        '
        'ResidentialImg
        '
        Me.ResidentialImg.Location = New System.Drawing.Point(42, 26)
        Me.ResidentialImg.Name = "ResidentialImg"
        Me.ResidentialImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.ResidentialImg.Size = New System.Drawing.Size(32, 32)
        Me.ResidentialImg.TabIndex = 7
        '
        'oldAddr
        '
        Me.oldAddr.Location = New System.Drawing.Point(80, 144)
        Me.oldAddr.Name = "oldAddr"
        Me.oldAddr.Size = New System.Drawing.Size(376, 40)
        Me.oldAddr.TabIndex = 8
        '
        'EditAddr
        '
        Me.EditAddr.Location = New System.Drawing.Point(114, 26)
        Me.EditAddr.Name = "EditAddr"
        Me.EditAddr.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.EditAddr.Size = New System.Drawing.Size(32, 32)
        Me.EditAddr.TabIndex = 9
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.goodsVeriImg)
        Me.GroupControl3.Controls.Add(Me.Label22)
        Me.GroupControl3.Controls.Add(Me.IventoryVerifyImg)
        Me.GroupControl3.Controls.Add(Me.ivmsg)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 566)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(465, 136)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "Verification"
        '
        'IventoryVerifyImg
        '
        Me.IventoryVerifyImg.Location = New System.Drawing.Point(6, 62)
        Me.IventoryVerifyImg.Name = "IventoryVerifyImg"
        Me.IventoryVerifyImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.IventoryVerifyImg.Size = New System.Drawing.Size(32, 32)
        Me.IventoryVerifyImg.TabIndex = 0
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(6, 100)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(300, 16)
        Me.LabelControl22.TabIndex = 1
        Me.LabelControl22.Text = "Goods / Inventory"
        '
        'goodsVeriImg
        '
        Me.goodsVeriImg.Location = New System.Drawing.Point(6, 26)
        Me.goodsVeriImg.Name = "goodsVeriImg"
        Me.goodsVeriImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.goodsVeriImg.Size = New System.Drawing.Size(32, 32)
        Me.goodsVeriImg.TabIndex = 2
        '
        'ivmsg
        '
        Me.ivmsg.AutoSize = True
        Me.ivmsg.Location = New System.Drawing.Point(42, 62)
        Me.ivmsg.Name = "ivmsg"
        Me.ivmsg.Size = New System.Drawing.Size(400, 20)
        Me.ivmsg.TabIndex = 3
        Me.ivmsg.Text = ""
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2, Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit1})
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl3.ContextMenuStrip = Me.GoodsContext
        Me.GridControl3.Location = New System.Drawing.Point(4, 706)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(940, 180)
        Me.GridControl3.TabIndex = 7
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.fulPic, Me.fulSku, Me.fulName, Me.fulcolorsize, Me.fulmodel, Me.FulQty, Me.GridColumn3, Me.fulinventory, Me.GridColumn89, Me.GridColumn90, Me.fulweight, Me.fulskunote, Me.GridColumn26, Me.GridColumn27, Me.fulitemId, Me.fulispack, Me.fulIsCustom, Me.GridColumn41, Me.GridColumn42, Me.GridColumn47, Me.GridColumn48})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.MultiSelect = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 60
        '
        'fulPic
        '
        Me.fulPic.Caption = "Picture"
        Me.fulPic.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.fulPic.FieldName = "picture"
        Me.fulPic.Name = "fulPic"
        Me.fulPic.OptionsColumn.AllowEdit = False
        Me.fulPic.Visible = True
        Me.fulPic.VisibleIndex = 0
        Me.fulPic.Width = 60
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.AutoHeight = False
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        '
        'fulSku
        '
        Me.fulSku.Caption = "SKU"
        Me.fulSku.FieldName = "sku"
        Me.fulSku.Name = "fulSku"
        Me.fulSku.OptionsColumn.AllowEdit = False
        Me.fulSku.Visible = True
        Me.fulSku.VisibleIndex = 1
        Me.fulSku.Width = 80
        '
        'fulName
        '
        Me.fulName.Caption = "Name"
        Me.fulName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.fulName.FieldName = "enName"
        Me.fulName.Name = "fulName"
        Me.fulName.OptionsColumn.AllowEdit = False
        Me.fulName.Visible = True
        Me.fulName.VisibleIndex = 2
        Me.fulName.Width = 160
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.AutoHeight = False
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'fulcolorsize
        '
        Me.fulcolorsize.Caption = "Color[Size]"
        Me.fulcolorsize.FieldName = "colorEN"
        Me.fulcolorsize.Name = "fulcolorsize"
        Me.fulcolorsize.OptionsColumn.AllowEdit = False
        Me.fulcolorsize.Visible = True
        Me.fulcolorsize.VisibleIndex = 3
        Me.fulcolorsize.Width = 80
        '
        'fulinventory
        '
        Me.fulinventory.Caption = "Stock"
        Me.fulinventory.FieldName = "inventory"
        Me.fulinventory.Name = "fulinventory"
        Me.fulinventory.OptionsColumn.AllowEdit = False
        Me.fulinventory.Visible = True
        Me.fulinventory.VisibleIndex = 7
        Me.fulinventory.Width = 40
        '
        'fulskunote
        '
        Me.fulskunote.Caption = "Sku Note"
        Me.fulskunote.FieldName = "skuNote"
        Me.fulskunote.Name = "fulskunote"
        Me.fulskunote.OptionsColumn.AllowEdit = False
        Me.fulskunote.Visible = True
        Me.fulskunote.VisibleIndex = 9
        Me.fulskunote.Width = 80
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Sent"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn3.FieldName = "hasSent"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 40
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'FulQty
        '
        Me.FulQty.Caption = "Qty"
        Me.FulQty.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.FulQty.FieldName = "expectQty"
        Me.FulQty.Name = "FulQty"
        Me.FulQty.Visible = True
        Me.FulQty.VisibleIndex = 5
        Me.FulQty.Width = 40
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'fulmodel
        '
        Me.fulmodel.Caption = "Model"
        Me.fulmodel.FieldName = "model"
        Me.fulmodel.Name = "fulmodel"
        Me.fulmodel.OptionsColumn.AllowEdit = False
        Me.fulmodel.Visible = True
        Me.fulmodel.VisibleIndex = 4
        Me.fulmodel.Width = 80
        '
        'fulweight
        '
        Me.fulweight.Caption = "Weight"
        Me.fulweight.FieldName = "weight"
        Me.fulweight.Name = "fulweight"
        Me.fulweight.OptionsColumn.AllowEdit = False
        Me.fulweight.Visible = True
        Me.fulweight.VisibleIndex = 8
        Me.fulweight.Width = 50
        '
        'fulitemId
        '
        Me.fulitemId.Caption = "Line Item"
        Me.fulitemId.FieldName = "lineItemId"
        Me.fulitemId.Name = "fulitemId"
        Me.fulitemId.OptionsColumn.AllowEdit = False
        Me.fulitemId.Visible = True
        Me.fulitemId.VisibleIndex = 12
        Me.fulitemId.Width = 80
        '
        'fulispack
        '
        Me.fulispack.Caption = "Pack"
        Me.fulispack.FieldName = "ispack"
        Me.fulispack.Name = "fulispack"
        Me.fulispack.OptionsColumn.AllowEdit = False
        Me.fulispack.Visible = True
        Me.fulispack.VisibleIndex = 13
        Me.fulispack.Width = 40
        '
        'fulIsCustom
        '
        Me.fulIsCustom.Caption = "Custom"
        Me.fulIsCustom.FieldName = "isCustom"
        Me.fulIsCustom.Name = "fulIsCustom"
        Me.fulIsCustom.OptionsColumn.AllowEdit = False
        Me.fulIsCustom.Visible = True
        Me.fulIsCustom.VisibleIndex = 14
        Me.fulIsCustom.Width = 40
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Personalization"
        Me.GridColumn26.FieldName = "personalization"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 10
        Me.GridColumn26.Width = 150
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "From Order"
        Me.GridColumn27.FieldName = "fromOrderId"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 11
        Me.GridColumn27.Width = 80
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.orignalList)
        Me.GroupControl5.Location = New System.Drawing.Point(4, 890)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(940, 180)
        Me.GroupControl5.TabIndex = 8
        Me.GroupControl5.Text = "Order Items"
        '
        'orignalList
        '
        Me.orignalList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orignalList.MainView = Me.GridView3
        Me.orignalList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.orignalList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.orignalList.ContextMenuStrip = Me.orderListContext
        Me.orignalList.Location = New System.Drawing.Point(2, 22)
        Me.orignalList.Name = "orignalList"
        Me.orignalList.Size = New System.Drawing.Size(936, 156)
        Me.orignalList.TabIndex = 0
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumnId, Me.lineItemId, Me.itemSku, Me.itemtitle, Me.itemColor, Me.Itemquantity, Me.GridColumn9, Me.lineDiscount, Me.itemTax, Me.itemTotal, Me.GcPack, Me.GridColumn7, Me.GridColumn8, Me.GridColumn25, Me.GridColumn33, Me.GridColumn34, Me.backcolor})
        Me.GridView3.GridControl = Me.orignalList
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsSelection.MultiSelect = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 60
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Picture"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn10.FieldName = "picture"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 60
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.AutoHeight = False
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'GridColumnId
        '
        Me.GridColumnId.Caption = "Id"
        Me.GridColumnId.FieldName = "id"
        Me.GridColumnId.Name = "GridColumnId"
        Me.GridColumnId.Visible = False
        Me.GridColumnId.Width = 80
        '
        'itemSku
        '
        Me.itemSku.Caption = "SKU"
        Me.itemSku.FieldName = "sku"
        Me.itemSku.Name = "itemSku"
        Me.itemSku.Visible = True
        Me.itemSku.VisibleIndex = 2
        Me.itemSku.Width = 80
        '
        'itemtitle
        '
        Me.itemtitle.Caption = "Title"
        Me.itemtitle.FieldName = "title"
        Me.itemtitle.Name = "itemtitle"
        Me.itemtitle.Visible = True
        Me.itemtitle.VisibleIndex = 3
        Me.itemtitle.Width = 200
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Price"
        Me.GridColumn9.FieldName = "lineItemCost"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 80
        '
        'Itemquantity
        '
        Me.Itemquantity.Caption = "Qty"
        Me.Itemquantity.FieldName = "Quantity"
        Me.Itemquantity.Name = "Itemquantity"
        Me.Itemquantity.Visible = True
        Me.Itemquantity.VisibleIndex = 5
        Me.Itemquantity.Width = 40
        '
        'GcPack
        '
        Me.GcPack.Caption = "Pack"
        Me.GcPack.FieldName = "pack"
        Me.GcPack.Name = "GcPack"
        Me.GcPack.Visible = True
        Me.GcPack.VisibleIndex = 10
        Me.GcPack.Width = 40
        '
        'backcolor
        '
        Me.backcolor.Caption = "backcolor"
        Me.backcolor.FieldName = "backcolor"
        Me.backcolor.Name = "backcolor"
        Me.backcolor.Visible = False
        Me.backcolor.Width = 80
        '
        'lineDiscount
        '
        Me.lineDiscount.Caption = "Discount"
        Me.lineDiscount.FieldName = "lineDiscount"
        Me.lineDiscount.Name = "lineDiscount"
        Me.lineDiscount.Visible = True
        Me.lineDiscount.VisibleIndex = 7
        Me.lineDiscount.Width = 80
        '
        'itemTax
        '
        Me.itemTax.Caption = "Tax"
        Me.itemTax.FieldName = "tax"
        Me.itemTax.Name = "itemTax"
        Me.itemTax.Visible = True
        Me.itemTax.VisibleIndex = 8
        Me.itemTax.Width = 80
        '
        'itemTotal
        '
        Me.itemTotal.Caption = "Total"
        Me.itemTotal.FieldName = "total"
        Me.itemTotal.Name = "itemTotal"
        Me.itemTotal.Visible = True
        Me.itemTotal.VisibleIndex = 9
        Me.itemTotal.Width = 80
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Item Id"
        Me.GridColumn7.FieldName = "legacyItemId"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 11
        Me.GridColumn7.Width = 80
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Variation Id"
        Me.GridColumn8.FieldName = "legacyVariationId"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 12
        Me.GridColumn8.Width = 80
        '
        'itemColor
        '
        Me.itemColor.Caption = "Variation"
        Me.itemColor.FieldName = "attrName"
        Me.itemColor.Name = "itemColor"
        Me.itemColor.Visible = True
        Me.itemColor.VisibleIndex = 4
        Me.itemColor.Width = 80
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "From Order"
        Me.GridColumn25.FieldName = "fromOid"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 13
        Me.GridColumn25.Width = 80
        '
        'lineItemId
        '
        Me.lineItemId.Caption = "Line Item"
        Me.lineItemId.FieldName = "lineItemId"
        Me.lineItemId.Name = "lineItemId"
        Me.lineItemId.Visible = True
        Me.lineItemId.VisibleIndex = 1
        Me.lineItemId.Width = 80
        '
        'orderDetailPanel
        '
        Me.orderDetailPanel.Controls.Add(Me.ControlContainer8)
        Me.orderDetailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDetailPanel.FloatSize = New System.Drawing.Size(980, 700)
        Me.orderDetailPanel.ID = New System.Guid("ede14165-0532-58d8-a8b1-b86349b85964")
        Me.orderDetailPanel.Location = New System.Drawing.Point(0, 0)
        Me.orderDetailPanel.Name = "orderDetailPanel"
        Me.orderDetailPanel.OriginalSize = New System.Drawing.Size(980, 700)
        Me.orderDetailPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderDetailPanel.SavedIndex = 0
        Me.orderDetailPanel.Size = New System.Drawing.Size(980, 700)
        Me.orderDetailPanel.Text = "Order Detail"
        Me.orderDetailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer8
        '
        Me.ControlContainer8.Controls.Add(Me.TabPane1)
        Me.ControlContainer8.Controls.Add(Me.OrderLoading)
        Me.ControlContainer8.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer8.Name = "ControlContainer8"
        Me.ControlContainer8.Size = New System.Drawing.Size(972, 672)
        Me.ControlContainer8.TabIndex = 0
        '
        'requestLabel
        '
        Me.requestLabel.Location = New System.Drawing.Point(550, 202)
        Me.requestLabel.Name = "requestLabel"
        Me.requestLabel.Size = New System.Drawing.Size(380, 16)
        Me.requestLabel.TabIndex = 30
        Me.requestLabel.Text = "Buyer Request:"
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Available"
        Me.GridColumn33.FieldName = "availableQty"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = False
        Me.GridColumn33.Width = 80
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Note"
        Me.GridColumn34.FieldName = "note"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = False
        Me.GridColumn34.Width = 80
        '
        'RecordIdTxt
        '
        Me.RecordIdTxt.Location = New System.Drawing.Point(772, 28)
        Me.RecordIdTxt.Name = "RecordIdTxt"
        Me.RecordIdTxt.Size = New System.Drawing.Size(90, 20)
        Me.RecordIdTxt.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(718, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 20)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Record:"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Email"
        Me.GridColumn35.FieldName = "email"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = False
        Me.GridColumn35.Width = 80
        '
        'CreatReturnLabelToolStripMenuItem
        '
        Me.CreatReturnLabelToolStripMenuItem.Name = "CreatReturnLabelToolStripMenuItem"
        Me.CreatReturnLabelToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CreatReturnLabelToolStripMenuItem.Text = "Create Return Label"
        '
        'createReturnLabelPanel
        '
        Me.createReturnLabelPanel.Controls.Add(Me.DockPanel1_Container)
        Me.createReturnLabelPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.createReturnLabelPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.createReturnLabelPanel.FloatSize = New System.Drawing.Size(620, 470)
        Me.createReturnLabelPanel.ID = New System.Guid("8990f05d-1ccc-512b-8742-9296c37ca3e8")
        Me.createReturnLabelPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.createReturnLabelPanel.Name = "createReturnLabelPanel"
        Me.createReturnLabelPanel.OriginalSize = New System.Drawing.Size(620, 470)
        Me.createReturnLabelPanel.SavedIndex = 0
        Me.createReturnLabelPanel.Size = New System.Drawing.Size(620, 470)
        Me.createReturnLabelPanel.Text = "Create Return Label"
        Me.createReturnLabelPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Label36)
        Me.DockPanel1_Container.Controls.Add(Me.returnOrderIdList)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl14)
        Me.DockPanel1_Container.Controls.Add(Me.Label39)
        Me.DockPanel1_Container.Controls.Add(Me.returnCariierList)
        Me.DockPanel1_Container.Controls.Add(Me.Label40)
        Me.DockPanel1_Container.Controls.Add(Me.returnWeightPoundTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label37)
        Me.DockPanel1_Container.Controls.Add(Me.returnWeightOzTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label38)
        Me.DockPanel1_Container.Controls.Add(Me.Label4)
        Me.DockPanel1_Container.Controls.Add(Me.rLengthTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label60)
        Me.DockPanel1_Container.Controls.Add(Me.rWidthTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label13)
        Me.DockPanel1_Container.Controls.Add(Me.rHeightTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label61)
        Me.DockPanel1_Container.Controls.Add(Me.rNoteTxt)
        Me.DockPanel1_Container.Controls.Add(Me.Label62)
        Me.DockPanel1_Container.Controls.Add(Me.returnPrintBtn)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(612, 442)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.Label46)
        Me.GroupControl14.Controls.Add(Me.returnName)
        Me.GroupControl14.Controls.Add(Me.Label47)
        Me.GroupControl14.Controls.Add(Me.returnPhone)
        Me.GroupControl14.Controls.Add(Me.Label41)
        Me.GroupControl14.Controls.Add(Me.returnLine1)
        Me.GroupControl14.Controls.Add(Me.Label48)
        Me.GroupControl14.Controls.Add(Me.returnEmail)
        Me.GroupControl14.Controls.Add(Me.Label42)
        Me.GroupControl14.Controls.Add(Me.returnLine2)
        Me.GroupControl14.Controls.Add(Me.Label49)
        Me.GroupControl14.Controls.Add(Me.returnAddressType)
        Me.GroupControl14.Controls.Add(Me.Label43)
        Me.GroupControl14.Controls.Add(Me.returnCity)
        Me.GroupControl14.Controls.Add(Me.Label44)
        Me.GroupControl14.Controls.Add(Me.returnState)
        Me.GroupControl14.Controls.Add(Me.Label50)
        Me.GroupControl14.Controls.Add(Me.returnZip)
        Me.GroupControl14.Controls.Add(Me.Label45)
        Me.GroupControl14.Controls.Add(Me.rturnCountry)
        Me.GroupControl14.Controls.Add(Me.SimpleButton6)
        Me.GroupControl14.Location = New System.Drawing.Point(166, 4)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(436, 220)
        Me.GroupControl14.TabIndex = 0
        Me.GroupControl14.Text = "Buyer Address"
        '
        'rturnCountry
        '
        Me.rturnCountry.Location = New System.Drawing.Point(268, 144)
        Me.rturnCountry.Name = "rturnCountry"
        Me.rturnCountry.Size = New System.Drawing.Size(160, 20)
        Me.rturnCountry.TabIndex = 0
        '
        'returnLine1
        '
        Me.returnLine1.Location = New System.Drawing.Point(58, 54)
        Me.returnLine1.Name = "returnLine1"
        Me.returnLine1.Size = New System.Drawing.Size(150, 20)
        Me.returnLine1.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(216, 147)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 16)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Country:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 57)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 16)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Line 1:"
        '
        'returnState
        '
        Me.returnState.Location = New System.Drawing.Point(268, 114)
        Me.returnState.Name = "returnState"
        Me.returnState.Size = New System.Drawing.Size(160, 20)
        Me.returnState.TabIndex = 4
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 87)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 16)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "Line 2:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(216, 117)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 16)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "State:"
        '
        'returnLine2
        '
        Me.returnLine2.Location = New System.Drawing.Point(58, 84)
        Me.returnLine2.Name = "returnLine2"
        Me.returnLine2.Size = New System.Drawing.Size(150, 20)
        Me.returnLine2.TabIndex = 7
        '
        'returnCity
        '
        Me.returnCity.Location = New System.Drawing.Point(58, 114)
        Me.returnCity.Name = "returnCity"
        Me.returnCity.Size = New System.Drawing.Size(150, 20)
        Me.returnCity.TabIndex = 8
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 117)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "City:"
        '
        'returnPrintBtn
        '
        Me.returnPrintBtn.Location = New System.Drawing.Point(70, 342)
        Me.returnPrintBtn.Name = "returnPrintBtn"
        Me.returnPrintBtn.Size = New System.Drawing.Size(120, 26)
        Me.returnPrintBtn.TabIndex = 1
        Me.returnPrintBtn.Text = "Print Return Label"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 258)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 20)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "Weight:"
        '
        'returnWeightPoundTxt
        '
        Me.returnWeightPoundTxt.Location = New System.Drawing.Point(70, 258)
        Me.returnWeightPoundTxt.Name = "returnWeightPoundTxt"
        Me.returnWeightPoundTxt.Size = New System.Drawing.Size(40, 20)
        Me.returnWeightPoundTxt.TabIndex = 3
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(114, 258)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 20)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "lb"
        '
        'returnWeightOzTxt
        '
        Me.returnWeightOzTxt.Location = New System.Drawing.Point(138, 258)
        Me.returnWeightOzTxt.Name = "returnWeightOzTxt"
        Me.returnWeightOzTxt.Size = New System.Drawing.Size(40, 20)
        Me.returnWeightOzTxt.TabIndex = 5
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(182, 258)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 20)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "oz"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 230)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 20)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Carrier:"
        '
        'returnCariierList
        '
        Me.returnCariierList.Location = New System.Drawing.Point(70, 230)
        Me.returnCariierList.Name = "returnCariierList"
        Me.returnCariierList.Properties.NullText = ""
        Me.returnCariierList.Properties.PopupView = Me.GridView11
        Me.returnCariierList.Size = New System.Drawing.Size(250, 20)
        Me.returnCariierList.TabIndex = 8
        '
        'GridView11
        '
        Me.GridView11.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39})
        Me.GridView11.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView11.Name = "GridView11"
        Me.GridView11.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView11.OptionsBehavior.Editable = False
        Me.GridView11.OptionsView.ShowGroupPanel = False
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Id"
        Me.GridColumn36.FieldName = "id"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 0
        Me.GridColumn36.Width = 40
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Service"
        Me.GridColumn37.FieldName = "parcelTypeName"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        Me.GridColumn37.Width = 80
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Carrier"
        Me.GridColumn38.FieldName = "carrierName"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 2
        Me.GridColumn38.Width = 80
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Provider"
        Me.GridColumn39.FieldName = "provider"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 3
        Me.GridColumn39.Width = 80
        '
        'returnOrderIdList
        '
        Me.returnOrderIdList.Location = New System.Drawing.Point(8, 26)
        Me.returnOrderIdList.Name = "returnOrderIdList"
        Me.returnOrderIdList.FormattingEnabled = True
        Me.returnOrderIdList.Size = New System.Drawing.Size(150, 120)
        Me.returnOrderIdList.TabIndex = 9
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Order Id:"
        '
        'returnAddressType
        '
        Me.returnAddressType.Location = New System.Drawing.Point(268, 84)
        Me.returnAddressType.Name = "returnAddressType"
        Me.returnAddressType.Items.AddRange(New Object() {"Commercial", "Residential"})
        Me.returnAddressType.FormattingEnabled = True
        Me.returnAddressType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.returnAddressType.Size = New System.Drawing.Size(160, 20)
        Me.returnAddressType.TabIndex = 10
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(216, 87)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 16)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "Type:"
        '
        'returnEmail
        '
        Me.returnEmail.Location = New System.Drawing.Point(268, 54)
        Me.returnEmail.Name = "returnEmail"
        Me.returnEmail.Size = New System.Drawing.Size(160, 20)
        Me.returnEmail.TabIndex = 12
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(216, 57)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 16)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "Email:"
        '
        'returnPhone
        '
        Me.returnPhone.Location = New System.Drawing.Point(268, 24)
        Me.returnPhone.Name = "returnPhone"
        Me.returnPhone.Size = New System.Drawing.Size(160, 20)
        Me.returnPhone.TabIndex = 14
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(216, 27)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 16)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Phone:"
        '
        'returnName
        '
        Me.returnName.Location = New System.Drawing.Point(58, 24)
        Me.returnName.Name = "returnName"
        Me.returnName.Size = New System.Drawing.Size(150, 20)
        Me.returnName.TabIndex = 16
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 27)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 16)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "Name:"
        '
        'returnZip
        '
        Me.returnZip.Location = New System.Drawing.Point(58, 144)
        Me.returnZip.Name = "returnZip"
        Me.returnZip.Size = New System.Drawing.Size(150, 20)
        Me.returnZip.TabIndex = 18
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 147)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 16)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "Zip:"
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Address"
        Me.GridColumn40.FieldName = "addressLine1"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = False
        Me.GridColumn40.Width = 80
        '
        'smsPanel
        '
        Me.smsPanel.Controls.Add(Me.ControlContainer9)
        Me.smsPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.smsPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.smsPanel.FloatSize = New System.Drawing.Size(420, 320)
        Me.smsPanel.ID = New System.Guid("1dab1936-cbe6-56a5-b52b-c94a33d1cfea")
        Me.smsPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.smsPanel.Name = "smsPanel"
        Me.smsPanel.OriginalSize = New System.Drawing.Size(420, 320)
        Me.smsPanel.SavedIndex = 0
        Me.smsPanel.Size = New System.Drawing.Size(420, 320)
        Me.smsPanel.Text = "Send SMS"
        Me.smsPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer9
        '
        Me.ControlContainer9.Controls.Add(Me.Label51)
        Me.ControlContainer9.Controls.Add(Me.smsStoreId)
        Me.ControlContainer9.Controls.Add(Me.Label54)
        Me.ControlContainer9.Controls.Add(Me.smsOrderIdTxt)
        Me.ControlContainer9.Controls.Add(Me.Label52)
        Me.ControlContainer9.Controls.Add(Me.smsPhoneNumber)
        Me.ControlContainer9.Controls.Add(Me.Label53)
        Me.ControlContainer9.Controls.Add(Me.smsContent)
        Me.ControlContainer9.Controls.Add(Me.smsSendBtn)
        Me.ControlContainer9.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer9.Name = "ControlContainer9"
        Me.ControlContainer9.Size = New System.Drawing.Size(412, 292)
        Me.ControlContainer9.TabIndex = 0
        '
        'smsSendBtn
        '
        Me.smsSendBtn.Location = New System.Drawing.Point(8, 248)
        Me.smsSendBtn.Name = "smsSendBtn"
        Me.smsSendBtn.Size = New System.Drawing.Size(100, 26)
        Me.smsSendBtn.TabIndex = 0
        Me.smsSendBtn.Text = "Send"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(8, 64)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 16)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Message:"
        '
        'smsContent
        '
        Me.smsContent.Location = New System.Drawing.Point(8, 82)
        Me.smsContent.Name = "smsContent"
        Me.smsContent.Size = New System.Drawing.Size(390, 160)
        Me.smsContent.TabIndex = 2
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 36)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 20)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Phone:"
        '
        'smsPhoneNumber
        '
        Me.smsPhoneNumber.Location = New System.Drawing.Point(70, 36)
        Me.smsPhoneNumber.Name = "smsPhoneNumber"
        Me.smsPhoneNumber.Size = New System.Drawing.Size(160, 20)
        Me.smsPhoneNumber.TabIndex = 4
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 20)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Store Id:"
        '
        'smsStoreId
        '
        Me.smsStoreId.Location = New System.Drawing.Point(70, 8)
        Me.smsStoreId.Name = "smsStoreId"
        Me.smsStoreId.Size = New System.Drawing.Size(80, 20)
        Me.smsStoreId.TabIndex = 6
        '
        'semdSmsBtn
        '
        Me.semdSmsBtn.Location = New System.Drawing.Point(520, 96)
        Me.semdSmsBtn.Name = "semdSmsBtn"
        Me.semdSmsBtn.Size = New System.Drawing.Size(50, 22)
        Me.semdSmsBtn.TabIndex = 33
        Me.semdSmsBtn.Text = "SMS"
        '
        'searchByCb
        '
        Me.searchByCb.Location = New System.Drawing.Point(6, 26)
        Me.searchByCb.Name = "searchByCb"
        Me.searchByCb.Items.AddRange(New Object() {"sku", "upc", "title"})
        Me.searchByCb.FormattingEnabled = True
        Me.searchByCb.Size = New System.Drawing.Size(80, 20)
        Me.searchByCb.TabIndex = 3
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Id"
        Me.GridColumn41.FieldName = "id"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = False
        Me.GridColumn41.Width = 80
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Ship Qty"
        Me.GridColumn42.FieldName = "shipQuantity"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = False
        Me.GridColumn42.Width = 80
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(42, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(400, 20)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = ""
        '
        'NameTxt
        '
        Me.NameTxt.Location = New System.Drawing.Point(84, 34)
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Size = New System.Drawing.Size(240, 20)
        Me.NameTxt.TabIndex = 18
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Name:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(154, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 20)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "Order:"
        '
        'smsOrderIdTxt
        '
        Me.smsOrderIdTxt.Location = New System.Drawing.Point(208, 8)
        Me.smsOrderIdTxt.Name = "smsOrderIdTxt"
        Me.smsOrderIdTxt.Size = New System.Drawing.Size(150, 20)
        Me.smsOrderIdTxt.TabIndex = 8
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 80)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(300, 16)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = ""
        '
        'quoteBtn
        '
        Me.quoteBtn.Location = New System.Drawing.Point(292, 152)
        Me.quoteBtn.Name = "quoteBtn"
        Me.quoteBtn.Size = New System.Drawing.Size(60, 22)
        Me.quoteBtn.TabIndex = 34
        Me.quoteBtn.Text = "Quote"
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Sent Qty"
        Me.GridColumn47.FieldName = "sentQuantity"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = False
        Me.GridColumn47.Width = 80
        '
        'ReviseOrderStatusToolStripMenuItem
        '
        Me.ReviseOrderStatusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelThisOrderToolStripMenuItem, Me.MarkAsShippedToolStripMenuItem, Me.MarkAsAwatingShipmentToolStripMenuItem})
        Me.ReviseOrderStatusToolStripMenuItem.Name = "ReviseOrderStatusToolStripMenuItem"
        Me.ReviseOrderStatusToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ReviseOrderStatusToolStripMenuItem.Text = "Revise Order Status"
        '
        'CancelThisOrderToolStripMenuItem
        '
        Me.CancelThisOrderToolStripMenuItem.Name = "CancelThisOrderToolStripMenuItem"
        Me.CancelThisOrderToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CancelThisOrderToolStripMenuItem.Text = "Cancel This Order"
        '
        'MarkAsShippedToolStripMenuItem
        '
        Me.MarkAsShippedToolStripMenuItem.Name = "MarkAsShippedToolStripMenuItem"
        Me.MarkAsShippedToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.MarkAsShippedToolStripMenuItem.Text = "Mark As Shipped"
        '
        'MarkAsAwatingShipmentToolStripMenuItem
        '
        Me.MarkAsAwatingShipmentToolStripMenuItem.Name = "MarkAsAwatingShipmentToolStripMenuItem"
        Me.MarkAsAwatingShipmentToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.MarkAsAwatingShipmentToolStripMenuItem.Text = "Mark As Awaiting Shipment"
        '
        'CopyAllPersonalizationToolStripMenuItem
        '
        Me.CopyAllPersonalizationToolStripMenuItem.Name = "CopyAllPersonalizationToolStripMenuItem"
        Me.CopyAllPersonalizationToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CopyAllPersonalizationToolStripMenuItem.Text = "Copy All Personalization"
        '
        'InfoTxt
        '
        Me.InfoTxt.Location = New System.Drawing.Point(796, 54)
        Me.InfoTxt.Name = "InfoTxt"
        Me.InfoTxt.Size = New System.Drawing.Size(130, 20)
        Me.InfoTxt.TabIndex = 22
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(764, 54)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 20)
        Me.LabelControl2.TabIndex = 23
        Me.LabelControl2.Text = "Info:"
        '
        'syncStatus
        '
        Me.syncStatus.Location = New System.Drawing.Point(70, 152)
        Me.syncStatus.Name = "syncStatus"
        Me.syncStatus.Size = New System.Drawing.Size(80, 22)
        Me.syncStatus.TabIndex = 35
        Me.syncStatus.Text = "Sync Status"
        '
        'expediteIcon
        '
        Me.expediteIcon.Location = New System.Drawing.Point(154, 152)
        Me.expediteIcon.Name = "expediteIcon"
        Me.expediteIcon.Size = New System.Drawing.Size(70, 22)
        Me.expediteIcon.TabIndex = 36
        Me.expediteIcon.Text = "Expedite"
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Image"
        Me.GridColumn48.FieldName = "imgPath"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.Visible = False
        Me.GridColumn48.Width = 80
        '
        'UploadTrackingNoToolStripMenuItem
        '
        Me.UploadTrackingNoToolStripMenuItem.Name = "UploadTrackingNoToolStripMenuItem"
        Me.UploadTrackingNoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.UploadTrackingNoToolStripMenuItem.Text = "Upload Tracking No."
        '
        'holdOrderBtn
        '
        Me.holdOrderBtn.Location = New System.Drawing.Point(228, 152)
        Me.holdOrderBtn.Name = "holdOrderBtn"
        Me.holdOrderBtn.Size = New System.Drawing.Size(60, 22)
        Me.holdOrderBtn.TabIndex = 37
        Me.holdOrderBtn.Text = "Hold"
        '
        'showOnHoldorderBtn
        '
        Me.showOnHoldorderBtn.Location = New System.Drawing.Point(630, 84)
        Me.showOnHoldorderBtn.Name = "showOnHoldorderBtn"
        Me.showOnHoldorderBtn.Size = New System.Drawing.Size(100, 24)
        Me.showOnHoldorderBtn.TabIndex = 24
        Me.showOnHoldorderBtn.Text = "On Hold"
        '
        'templateRBtn
        '
        Me.templateRBtn.Location = New System.Drawing.Point(324, 94)
        Me.templateRBtn.Name = "templateRBtn"
        Me.templateRBtn.Size = New System.Drawing.Size(70, 22)
        Me.templateRBtn.TabIndex = 9
        Me.templateRBtn.Text = "Reload"
        '
        'manageQrBtn
        '
        Me.manageQrBtn.Location = New System.Drawing.Point(398, 94)
        Me.manageQrBtn.Name = "manageQrBtn"
        Me.manageQrBtn.Size = New System.Drawing.Size(70, 22)
        Me.manageQrBtn.TabIndex = 10
        Me.manageQrBtn.Text = "Manage"
        '
        'quickReplySl
        '
        Me.quickReplySl.Location = New System.Drawing.Point(70, 94)
        Me.quickReplySl.Name = "quickReplySl"
        Me.quickReplySl.Properties.NullText = ""
        Me.quickReplySl.Properties.PopupView = Me.GridView9
        Me.quickReplySl.Size = New System.Drawing.Size(250, 20)
        Me.quickReplySl.TabIndex = 11
        '
        'GridView9
        '
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52})
        Me.GridView9.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView9.OptionsBehavior.Editable = False
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Key"
        Me.GridColumn49.FieldName = "shortKey"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 0
        Me.GridColumn49.Width = 50
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Topic"
        Me.GridColumn50.FieldName = "topic"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 1
        Me.GridColumn50.Width = 80
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Content"
        Me.GridColumn51.FieldName = "content"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 2
        Me.GridColumn51.Width = 250
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Category"
        Me.GridColumn52.FieldName = "category"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.Visible = True
        Me.GridColumn52.VisibleIndex = 3
        Me.GridColumn52.Width = 80
        '
        'printBtn
        '
        Me.printBtn.ContextMenuStrip = Me.printBtnCms
        Me.printBtn.Location = New System.Drawing.Point(6, 188)
        Me.printBtn.Name = "printBtn"
        Me.printBtn.Size = New System.Drawing.Size(90, 26)
        Me.printBtn.TabIndex = 17
        Me.printBtn.Text = "Print Label"
        '
        'packListCheck
        '
        Me.packListCheck.Location = New System.Drawing.Point(184, 188)
        Me.packListCheck.Name = "packListCheck"
        Me.packListCheck.Properties.Caption = "Pack List"
        Me.packListCheck.Size = New System.Drawing.Size(80, 22)
        Me.packListCheck.TabIndex = 18
        '
        'pdfChecked
        '
        Me.pdfChecked.Location = New System.Drawing.Point(268, 188)
        Me.pdfChecked.Name = "pdfChecked"
        Me.pdfChecked.Properties.Caption = "PDF"
        Me.pdfChecked.Size = New System.Drawing.Size(50, 22)
        Me.pdfChecked.TabIndex = 19
        '
        'verifiedImg
        '
        Me.verifiedImg.Location = New System.Drawing.Point(246, 26)
        Me.verifiedImg.Name = "verifiedImg"
        Me.verifiedImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.verifiedImg.Size = New System.Drawing.Size(32, 32)
        Me.verifiedImg.TabIndex = 20
        '
        'customBlockBtn
        '
        Me.customBlockBtn.Location = New System.Drawing.Point(6, 242)
        Me.customBlockBtn.Name = "customBlockBtn"
        Me.customBlockBtn.Size = New System.Drawing.Size(110, 22)
        Me.customBlockBtn.TabIndex = 21
        Me.customBlockBtn.Text = "Block Custom"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Goods Verification"
        Me.GridColumn53.FieldName = "goodsVerification"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = False
        Me.GridColumn53.Width = 80
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Missed Info"
        Me.GridColumn54.FieldName = "missedInfo"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Visible = False
        Me.GridColumn54.Width = 80
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Expedite"
        Me.GridColumn55.FieldName = "expedite"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = False
        Me.GridColumn55.Width = 80
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "On Hold"
        Me.GridColumn56.FieldName = "onHold"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = False
        Me.GridColumn56.Width = 80
        '
        'RemoveScanRecordToolStripMenuItem
        '
        Me.RemoveScanRecordToolStripMenuItem.Name = "RemoveScanRecordToolStripMenuItem"
        Me.RemoveScanRecordToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RemoveScanRecordToolStripMenuItem.Text = "Remove Scan Record"
        '
        'OrderNotME
        '
        Me.OrderNotME.Location = New System.Drawing.Point(80, 200)
        Me.OrderNotME.Name = "OrderNotME"
        Me.OrderNotME.Size = New System.Drawing.Size(420, 44)
        Me.OrderNotME.TabIndex = 38
        '
        'manualUploadTrackingPanel
        '
        Me.manualUploadTrackingPanel.Controls.Add(Me.ControlContainer10)
        Me.manualUploadTrackingPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.manualUploadTrackingPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.manualUploadTrackingPanel.FloatSize = New System.Drawing.Size(420, 180)
        Me.manualUploadTrackingPanel.ID = New System.Guid("23f05da4-d818-5f1c-bdfe-bdd3202d183a")
        Me.manualUploadTrackingPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.manualUploadTrackingPanel.Name = "manualUploadTrackingPanel"
        Me.manualUploadTrackingPanel.OriginalSize = New System.Drawing.Size(420, 180)
        Me.manualUploadTrackingPanel.SavedIndex = 0
        Me.manualUploadTrackingPanel.Size = New System.Drawing.Size(420, 180)
        Me.manualUploadTrackingPanel.Text = "Upload Tracking Number"
        Me.manualUploadTrackingPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'SearchLookUpEdit1
        '
        Me.SearchLookUpEdit1.Location = New System.Drawing.Point(8, 36)
        Me.SearchLookUpEdit1.Name = "SearchLookUpEdit1"
        Me.SearchLookUpEdit1.Properties.NullText = ""
        Me.SearchLookUpEdit1.Properties.PopupView = Me.GridView13
        Me.SearchLookUpEdit1.Size = New System.Drawing.Size(300, 20)
        Me.SearchLookUpEdit1.TabIndex = 0
        '
        'GridView13
        '
        Me.GridView13.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60})
        Me.GridView13.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView13.Name = "GridView13"
        Me.GridView13.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView13.OptionsBehavior.Editable = False
        Me.GridView13.OptionsView.ShowGroupPanel = False
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Id"
        Me.GridColumn57.FieldName = "id"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 0
        Me.GridColumn57.Width = 40
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Service"
        Me.GridColumn58.FieldName = "parcelTypeName"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 1
        Me.GridColumn58.Width = 80
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Carrier"
        Me.GridColumn59.FieldName = "carrierName"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 2
        Me.GridColumn59.Width = 80
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Provider"
        Me.GridColumn60.FieldName = "provider"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 3
        Me.GridColumn60.Width = 80
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(8, 64)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Properties.NullValuePrompt = "Tracking Number"
        Me.trackNumTxt.Properties.NullValuePromptShowForEmptyValue = True
        Me.trackNumTxt.Size = New System.Drawing.Size(300, 20)
        Me.trackNumTxt.TabIndex = 1
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(8, 8)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.NullValuePrompt = "Order Id"
        Me.TextEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.TextEdit1.Size = New System.Drawing.Size(220, 20)
        Me.TextEdit1.TabIndex = 2
        '
        'ControlContainer10
        '
        Me.ControlContainer10.Controls.Add(Me.TextEdit1)
        Me.ControlContainer10.Controls.Add(Me.SearchLookUpEdit1)
        Me.ControlContainer10.Controls.Add(Me.trackNumTxt)
        Me.ControlContainer10.Controls.Add(Me.manuallyConfirmBtn)
        Me.ControlContainer10.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer10.Name = "ControlContainer10"
        Me.ControlContainer10.Size = New System.Drawing.Size(412, 152)
        Me.ControlContainer10.TabIndex = 0
        '
        'setAsShippedPanel
        '
        Me.setAsShippedPanel.Controls.Add(Me.ControlContainer11)
        Me.setAsShippedPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.setAsShippedPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.setAsShippedPanel.FloatSize = New System.Drawing.Size(420, 200)
        Me.setAsShippedPanel.ID = New System.Guid("e1af7f24-cb80-51a2-9bba-cb01dae5b032")
        Me.setAsShippedPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.setAsShippedPanel.Name = "setAsShippedPanel"
        Me.setAsShippedPanel.OriginalSize = New System.Drawing.Size(420, 200)
        Me.setAsShippedPanel.SavedIndex = 0
        Me.setAsShippedPanel.Size = New System.Drawing.Size(420, 200)
        Me.setAsShippedPanel.Text = "Set As Shipped"
        Me.setAsShippedPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer11
        '
        Me.ControlContainer11.Controls.Add(Me.Label59)
        Me.ControlContainer11.Controls.Add(Me.manuallyoIdTxt)
        Me.ControlContainer11.Controls.Add(Me.Label56)
        Me.ControlContainer11.Controls.Add(Me.mCarrierIdCb)
        Me.ControlContainer11.Controls.Add(Me.Label57)
        Me.ControlContainer11.Controls.Add(Me.MannullyTrackingNumberTxt)
        Me.ControlContainer11.Controls.Add(Me.Label58)
        Me.ControlContainer11.Controls.Add(Me.mannualSetAsShippedBtn)
        Me.ControlContainer11.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer11.Name = "ControlContainer11"
        Me.ControlContainer11.Size = New System.Drawing.Size(412, 172)
        Me.ControlContainer11.TabIndex = 0
        '
        'mCarrierIdCb
        '
        Me.mCarrierIdCb.Location = New System.Drawing.Point(90, 36)
        Me.mCarrierIdCb.Name = "mCarrierIdCb"
        Me.mCarrierIdCb.Properties.NullText = ""
        Me.mCarrierIdCb.Properties.PopupView = Me.GridView14
        Me.mCarrierIdCb.Size = New System.Drawing.Size(220, 20)
        Me.mCarrierIdCb.TabIndex = 0
        '
        'GridView14
        '
        Me.GridView14.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64})
        Me.GridView14.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView14.Name = "GridView14"
        Me.GridView14.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView14.OptionsBehavior.Editable = False
        Me.GridView14.OptionsView.ShowGroupPanel = False
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Id"
        Me.GridColumn61.FieldName = "id"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 0
        Me.GridColumn61.Width = 40
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Service"
        Me.GridColumn62.FieldName = "parcelTypeName"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 1
        Me.GridColumn62.Width = 80
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Carrier"
        Me.GridColumn63.FieldName = "carrierName"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 2
        Me.GridColumn63.Width = 80
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Provider"
        Me.GridColumn64.FieldName = "provider"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.Visible = True
        Me.GridColumn64.VisibleIndex = 3
        Me.GridColumn64.Width = 80
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 20)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Carrier:"
        '
        'manuallyConfirmBtn
        '
        Me.manuallyConfirmBtn.Location = New System.Drawing.Point(8, 96)
        Me.manuallyConfirmBtn.Name = "manuallyConfirmBtn"
        Me.manuallyConfirmBtn.Size = New System.Drawing.Size(120, 26)
        Me.manuallyConfirmBtn.TabIndex = 3
        Me.manuallyConfirmBtn.Text = "Upload"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 64)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(80, 20)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Tracking No.:"
        '
        'MannullyTrackingNumberTxt
        '
        Me.MannullyTrackingNumberTxt.Location = New System.Drawing.Point(90, 64)
        Me.MannullyTrackingNumberTxt.Name = "MannullyTrackingNumberTxt"
        Me.MannullyTrackingNumberTxt.Size = New System.Drawing.Size(220, 20)
        Me.MannullyTrackingNumberTxt.TabIndex = 3
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 94)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(380, 16)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "The order is marked shipped with this tracking number."
        '
        'manuallyoIdTxt
        '
        Me.manuallyoIdTxt.Location = New System.Drawing.Point(90, 8)
        Me.manuallyoIdTxt.Name = "manuallyoIdTxt"
        Me.manuallyoIdTxt.Size = New System.Drawing.Size(160, 20)
        Me.manuallyoIdTxt.TabIndex = 5
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 20)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "Order Id:"
        '
        'mannualSetAsShippedBtn
        '
        Me.mannualSetAsShippedBtn.Location = New System.Drawing.Point(88, 116)
        Me.mannualSetAsShippedBtn.Name = "mannualSetAsShippedBtn"
        Me.mannualSetAsShippedBtn.Size = New System.Drawing.Size(120, 26)
        Me.mannualSetAsShippedBtn.TabIndex = 7
        Me.mannualSetAsShippedBtn.Text = "Set As Shipped"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(342, 120)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(90, 22)
        Me.SimpleButton3.TabIndex = 22
        Me.SimpleButton3.Text = "Set Shipped"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(248, 120)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 22)
        Me.SimpleButton2.TabIndex = 23
        Me.SimpleButton2.Text = "Upload Track"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(866, 28)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton4.TabIndex = 39
        Me.SimpleButton4.Text = "Copy"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(428, 96)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton5.TabIndex = 40
        Me.SimpleButton5.Text = "Copy"
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.ControlContainer12)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(700, 520)
        Me.skuInfoPanel.ID = New System.Guid("e77b92bc-2b06-5665-ac81-b8171b9207d0")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.Name = "skuInfoPanel"
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(700, 520)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(700, 520)
        Me.skuInfoPanel.Text = "Sku Info"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer12
        '
        Me.ControlContainer12.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer12.Controls.Add(Me.SkuInfo2)
        Me.ControlContainer12.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer12.Name = "ControlContainer12"
        Me.ControlContainer12.Size = New System.Drawing.Size(692, 492)
        Me.ControlContainer12.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(692, 492)
        Me.SkuInfo1.TabIndex = 0
        '
        'SkuInfoToolStripMenuItem
        '
        Me.SkuInfoToolStripMenuItem.Name = "SkuInfoToolStripMenuItem"
        Me.SkuInfoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.SkuInfoToolStripMenuItem.Text = "Sku Info"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(532, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(34, 20)
        Me.LabelControl5.TabIndex = 25
        Me.LabelControl5.Text = "State:"
        '
        'stateTxtEdit
        '
        Me.stateTxtEdit.Location = New System.Drawing.Point(570, 54)
        Me.stateTxtEdit.Name = "stateTxtEdit"
        Me.stateTxtEdit.Size = New System.Drawing.Size(50, 20)
        Me.stateTxtEdit.TabIndex = 26
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Shipping Verification"
        Me.GridColumn65.FieldName = "shippingVerification"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.Visible = False
        Me.GridColumn65.Width = 80
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Address Verification"
        Me.GridColumn66.FieldName = "addressVerification"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.Visible = False
        Me.GridColumn66.Width = 80
        '
        'PrintInvoiceToolStripMenuItem
        '
        Me.PrintInvoiceToolStripMenuItem.Name = "PrintInvoiceToolStripMenuItem"
        Me.PrintInvoiceToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.PrintInvoiceToolStripMenuItem.Text = "Print Invoice"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "L"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(162, 286)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 20)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "H"
        '
        'rHeightTxt
        '
        Me.rHeightTxt.Location = New System.Drawing.Point(186, 286)
        Me.rHeightTxt.Name = "rHeightTxt"
        Me.rHeightTxt.Size = New System.Drawing.Size(50, 20)
        Me.rHeightTxt.TabIndex = 13
        '
        'rLengthTxt
        '
        Me.rLengthTxt.Location = New System.Drawing.Point(30, 286)
        Me.rLengthTxt.Name = "rLengthTxt"
        Me.rLengthTxt.Size = New System.Drawing.Size(50, 20)
        Me.rLengthTxt.TabIndex = 14
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(84, 286)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 20)
        Me.Label60.TabIndex = 15
        Me.Label60.Text = "W"
        '
        'rWidthTxt
        '
        Me.rWidthTxt.Location = New System.Drawing.Point(108, 286)
        Me.rWidthTxt.Name = "rWidthTxt"
        Me.rWidthTxt.Size = New System.Drawing.Size(50, 20)
        Me.rWidthTxt.TabIndex = 16
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 314)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 20)
        Me.Label61.TabIndex = 17
        Me.Label61.Text = "Note:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 342)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 20)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = ""
        '
        'rNoteTxt
        '
        Me.rNoteTxt.Location = New System.Drawing.Point(70, 314)
        Me.rNoteTxt.Name = "rNoteTxt"
        Me.rNoteTxt.Size = New System.Drawing.Size(300, 20)
        Me.rNoteTxt.TabIndex = 19
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(6, 178)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(100, 24)
        Me.SimpleButton6.TabIndex = 20
        Me.SimpleButton6.Text = "Edit Address"
        '
        'pdBtn
        '
        Me.pdBtn.Location = New System.Drawing.Point(382, 64)
        Me.pdBtn.Name = "pdBtn"
        Me.pdBtn.Size = New System.Drawing.Size(44, 22)
        Me.pdBtn.TabIndex = 24
        Me.pdBtn.Text = "Paste"
        '
        'cdBtn
        '
        Me.cdBtn.Location = New System.Drawing.Point(338, 64)
        Me.cdBtn.Name = "cdBtn"
        Me.cdBtn.Size = New System.Drawing.Size(40, 22)
        Me.cdBtn.TabIndex = 25
        Me.cdBtn.Text = "Copy"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(368, 92)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton7.TabIndex = 26
        Me.SimpleButton7.Text = "61"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Location = New System.Drawing.Point(412, 92)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton8.TabIndex = 27
        Me.SimpleButton8.Text = "55"
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Country"
        Me.GridColumn67.FieldName = "countryCode"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 16
        Me.GridColumn67.Width = 50
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(624, 54)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 20)
        Me.LabelControl6.TabIndex = 27
        Me.LabelControl6.Text = "Country:"
        '
        'countryTxtEdit
        '
        Me.countryTxtEdit.Location = New System.Drawing.Point(676, 54)
        Me.countryTxtEdit.Name = "countryTxtEdit"
        Me.countryTxtEdit.Size = New System.Drawing.Size(40, 20)
        Me.countryTxtEdit.TabIndex = 28
        '
        'intBtn
        '
        Me.intBtn.Location = New System.Drawing.Point(720, 54)
        Me.intBtn.Name = "intBtn"
        Me.intBtn.Size = New System.Drawing.Size(40, 20)
        Me.intBtn.TabIndex = 29
        Me.intBtn.Text = "Int'l"
        '
        'vFailedCk
        '
        Me.vFailedCk.AutoSize = True
        Me.vFailedCk.Location = New System.Drawing.Point(160, 84)
        Me.vFailedCk.Name = "vFailedCk"
        Me.vFailedCk.Size = New System.Drawing.Size(110, 22)
        Me.vFailedCk.TabIndex = 30
        Me.vFailedCk.Text = "Verify Failed"
        Me.vFailedCk.UseVisualStyleBackColor = True
        '
        'smartShippingBtn
        '
        Me.smartShippingBtn.Location = New System.Drawing.Point(100, 120)
        Me.smartShippingBtn.Name = "smartShippingBtn"
        Me.smartShippingBtn.Size = New System.Drawing.Size(100, 22)
        Me.smartShippingBtn.TabIndex = 28
        Me.smartShippingBtn.Text = "Smart Shipping"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(204, 120)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton9.TabIndex = 29
        Me.SimpleButton9.Text = "64"
        '
        'serviceDetailTxt
        '
        Me.serviceDetailTxt.AutoSize = True
        Me.serviceDetailTxt.Location = New System.Drawing.Point(6, 148)
        Me.serviceDetailTxt.Name = "serviceDetailTxt"
        Me.serviceDetailTxt.Size = New System.Drawing.Size(450, 16)
        Me.serviceDetailTxt.TabIndex = 30
        Me.serviceDetailTxt.Text = ""
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Track Link"
        Me.GridColumn68.FieldName = "trackLink"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.Visible = False
        Me.GridColumn68.Width = 80
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(242, 124)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(60, 20)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = "Shipping:"
        '
        'shipipngCostTxt
        '
        Me.shipipngCostTxt.Location = New System.Drawing.Point(306, 124)
        Me.shipipngCostTxt.Name = "shipipngCostTxt"
        Me.shipipngCostTxt.Size = New System.Drawing.Size(60, 20)
        Me.shipipngCostTxt.TabIndex = 42
        '
        'saveServiceBtn
        '
        Me.saveServiceBtn.Location = New System.Drawing.Point(6, 120)
        Me.saveServiceBtn.Name = "saveServiceBtn"
        Me.saveServiceBtn.Size = New System.Drawing.Size(90, 22)
        Me.saveServiceBtn.TabIndex = 31
        Me.saveServiceBtn.Text = "Save Service"
        '
        'feedbackBtn
        '
        Me.feedbackBtn.Location = New System.Drawing.Point(677, 124)
        Me.feedbackBtn.Name = "feedbackBtn"
        Me.feedbackBtn.Size = New System.Drawing.Size(110, 22)
        Me.feedbackBtn.TabIndex = 43
        Me.feedbackBtn.Text = "No Reviews"
        '
        'feedbackPnl
        '
        Me.feedbackPnl.Controls.Add(Me.ControlContainer13)
        Me.feedbackPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.feedbackPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.feedbackPnl.FloatSize = New System.Drawing.Size(500, 300)
        Me.feedbackPnl.ID = New System.Guid("ef1d384c-16f4-5978-975e-eb05163506a7")
        Me.feedbackPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.feedbackPnl.Name = "feedbackPnl"
        Me.feedbackPnl.OriginalSize = New System.Drawing.Size(500, 300)
        Me.feedbackPnl.SavedIndex = 0
        Me.feedbackPnl.Size = New System.Drawing.Size(500, 300)
        Me.feedbackPnl.Text = "Feedback"
        Me.feedbackPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer13
        '
        Me.ControlContainer13.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer13.Name = "ControlContainer13"
        Me.ControlContainer13.Size = New System.Drawing.Size(492, 272)
        Me.ControlContainer13.TabIndex = 0
        '
        'SkuInfo2
        '
        Me.SkuInfo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo2.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo2.Name = "SkuInfo2"
        Me.SkuInfo2.Size = New System.Drawing.Size(692, 492)
        Me.SkuInfo2.TabIndex = 1
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(356, 152)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(60, 22)
        Me.SimpleButton10.TabIndex = 44
        Me.SimpleButton10.Text = "Cancel"
        '
        'cancelPnl
        '
        Me.cancelPnl.Controls.Add(Me.ControlContainer14)
        Me.cancelPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.cancelPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.cancelPnl.FloatSize = New System.Drawing.Size(560, 420)
        Me.cancelPnl.ID = New System.Guid("dba74369-5e63-5acb-b96e-3969c4d2035a")
        Me.cancelPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.cancelPnl.Name = "cancelPnl"
        Me.cancelPnl.OriginalSize = New System.Drawing.Size(560, 420)
        Me.cancelPnl.SavedIndex = 0
        Me.cancelPnl.Size = New System.Drawing.Size(560, 420)
        Me.cancelPnl.Text = "Cancel Order"
        Me.cancelPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer14
        '
        Me.ControlContainer14.Controls.Add(Me.OrderCancellationRequest1)
        Me.ControlContainer14.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer14.Name = "ControlContainer14"
        Me.ControlContainer14.Size = New System.Drawing.Size(552, 392)
        Me.ControlContainer14.TabIndex = 0
        '
        'OrderCancellationRequest1
        '
        Me.OrderCancellationRequest1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderCancellationRequest1.Location = New System.Drawing.Point(0, 0)
        Me.OrderCancellationRequest1.Name = "OrderCancellationRequest1"
        Me.OrderCancellationRequest1.Size = New System.Drawing.Size(552, 392)
        Me.OrderCancellationRequest1.TabIndex = 0
        '
        'refundPnl
        '
        Me.refundPnl.Controls.Add(Me.ControlContainer15)
        Me.refundPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.refundPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.refundPnl.FloatSize = New System.Drawing.Size(620, 480)
        Me.refundPnl.ID = New System.Guid("01015b2f-f8ea-5df0-9ebd-844ff6079361")
        Me.refundPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.refundPnl.Name = "refundPnl"
        Me.refundPnl.OriginalSize = New System.Drawing.Size(620, 480)
        Me.refundPnl.SavedIndex = 0
        Me.refundPnl.Size = New System.Drawing.Size(620, 480)
        Me.refundPnl.Text = "Refund"
        Me.refundPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer15
        '
        Me.ControlContainer15.Controls.Add(Me.IssueRefund1)
        Me.ControlContainer15.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer15.Name = "ControlContainer15"
        Me.ControlContainer15.Size = New System.Drawing.Size(612, 452)
        Me.ControlContainer15.TabIndex = 0
        '
        'IssueRefund1
        '
        Me.IssueRefund1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssueRefund1.Location = New System.Drawing.Point(0, 0)
        Me.IssueRefund1.Name = "IssueRefund1"
        Me.IssueRefund1.Size = New System.Drawing.Size(612, 452)
        Me.IssueRefund1.TabIndex = 0
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(420, 152)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(60, 22)
        Me.SimpleButton11.TabIndex = 45
        Me.SimpleButton11.Text = "Refund"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OrderFile1
        '
        Me.OrderFile1.Location = New System.Drawing.Point(4, 1248)
        Me.OrderFile1.Name = "OrderFile1"
        Me.OrderFile1.Size = New System.Drawing.Size(465, 170)
        Me.OrderFile1.TabIndex = 9
        '
        'Cases1
        '
        Me.Cases1.Location = New System.Drawing.Point(476, 1248)
        Me.Cases1.Name = "Cases1"
        Me.Cases1.Size = New System.Drawing.Size(468, 170)
        Me.Cases1.TabIndex = 10
        '
        'holdOrderPnl
        '
        Me.holdOrderPnl.Controls.Add(Me.ControlContainer16)
        Me.holdOrderPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.holdOrderPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.holdOrderPnl.FloatSize = New System.Drawing.Size(460, 320)
        Me.holdOrderPnl.ID = New System.Guid("08e944f4-372a-550e-9147-ed8bd42840a5")
        Me.holdOrderPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.holdOrderPnl.Name = "holdOrderPnl"
        Me.holdOrderPnl.OriginalSize = New System.Drawing.Size(460, 320)
        Me.holdOrderPnl.SavedIndex = 0
        Me.holdOrderPnl.Size = New System.Drawing.Size(460, 320)
        Me.holdOrderPnl.Text = "Hold Order"
        Me.holdOrderPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer16
        '
        Me.ControlContainer16.Controls.Add(Me.HoldOrder1)
        Me.ControlContainer16.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer16.Name = "ControlContainer16"
        Me.ControlContainer16.Size = New System.Drawing.Size(452, 292)
        Me.ControlContainer16.TabIndex = 0
        '
        'HoldOrder1
        '
        Me.HoldOrder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HoldOrder1.Location = New System.Drawing.Point(0, 0)
        Me.HoldOrder1.Name = "HoldOrder1"
        Me.HoldOrder1.Size = New System.Drawing.Size(452, 292)
        Me.HoldOrder1.TabIndex = 0
        '
        'holdTxt
        '
        Me.holdTxt.Location = New System.Drawing.Point(6, 180)
        Me.holdTxt.Name = "holdTxt"
        Me.holdTxt.Size = New System.Drawing.Size(600, 16)
        Me.holdTxt.TabIndex = 46
        Me.holdTxt.Text = "hold"
        '
        'ScanPrintThisSkuToolStripMenuItem
        '
        Me.ScanPrintThisSkuToolStripMenuItem.Name = "ScanPrintThisSkuToolStripMenuItem"
        Me.ScanPrintThisSkuToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ScanPrintThisSkuToolStripMenuItem.Text = "Scan Print This Sku"
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Status Id"
        Me.GridColumn43.FieldName = "genericStatusId"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = False
        Me.GridColumn43.Width = 80
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Hide"
        Me.GridColumn44.FieldName = "hide"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = False
        Me.GridColumn44.Width = 80
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Phone"
        Me.GridColumn45.FieldName = "phoneNumber"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = False
        Me.GridColumn45.Width = 80
        '
        'orderStatusCb
        '
        Me.orderStatusCb.Location = New System.Drawing.Point(6, 84)
        Me.orderStatusCb.Name = "orderStatusCb"
        Me.orderStatusCb.Properties.Items.AddRange(New Object() {"Awaiting Shipment", "Paid & Shipped", "Cancelled", "Awaiting Payment", "All", "Pending", "Exception", "Picked Up"})
        Me.orderStatusCb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.orderStatusCb.Size = New System.Drawing.Size(150, 20)
        Me.orderStatusCb.TabIndex = 31
        '
        'ppPanel
        '
        Me.ppPanel.Controls.Add(Me.ControlContainer17)
        Me.ppPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.ppPanel.FloatLocation = New System.Drawing.Point(200, 150)
        Me.ppPanel.FloatSize = New System.Drawing.Size(760, 560)
        Me.ppPanel.ID = New System.Guid("bcb2c828-4c13-5955-a07c-ace6f7ea4ea6")
        Me.ppPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.ppPanel.Name = "ppPanel"
        Me.ppPanel.OriginalSize = New System.Drawing.Size(760, 560)
        Me.ppPanel.SavedIndex = 0
        Me.ppPanel.Size = New System.Drawing.Size(760, 560)
        Me.ppPanel.Text = "Pre Print Label"
        Me.ppPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer17
        '
        Me.ControlContainer17.Controls.Add(Me.PrePrintLabel1)
        Me.ControlContainer17.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer17.Name = "ControlContainer17"
        Me.ControlContainer17.Size = New System.Drawing.Size(752, 532)
        Me.ControlContainer17.TabIndex = 0
        '
        'PrePrintLabel1
        '
        Me.PrePrintLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrePrintLabel1.Location = New System.Drawing.Point(0, 0)
        Me.PrePrintLabel1.Name = "PrePrintLabel1"
        Me.PrePrintLabel1.Size = New System.Drawing.Size(752, 532)
        Me.PrePrintLabel1.TabIndex = 0
        '
        'prePrintBtn
        '
        Me.prePrintBtn.Location = New System.Drawing.Point(100, 188)
        Me.prePrintBtn.Name = "prePrintBtn"
        Me.prePrintBtn.Size = New System.Drawing.Size(80, 26)
        Me.prePrintBtn.TabIndex = 32
        Me.prePrintBtn.Text = "Pre Print"
        '
        'signCK
        '
        Me.signCK.AutoSize = True
        Me.signCK.Location = New System.Drawing.Point(322, 188)
        Me.signCK.Name = "signCK"
        Me.signCK.Size = New System.Drawing.Size(80, 20)
        Me.signCK.TabIndex = 33
        Me.signCK.Text = "Signature"
        Me.signCK.UseVisualStyleBackColor = True
        '
        'mvCb
        '
        Me.mvCb.AutoSize = True
        Me.mvCb.Location = New System.Drawing.Point(406, 188)
        Me.mvCb.Name = "mvCb"
        Me.mvCb.Size = New System.Drawing.Size(90, 20)
        Me.mvCb.TabIndex = 34
        Me.mvCb.Text = "Multi Verify"
        Me.mvCb.UseVisualStyleBackColor = True
        '
        'requoreWarningLabel
        '
        Me.requoreWarningLabel.AutoSize = True
        Me.requoreWarningLabel.Location = New System.Drawing.Point(6, 166)
        Me.requoreWarningLabel.Name = "requoreWarningLabel"
        Me.requoreWarningLabel.Size = New System.Drawing.Size(450, 16)
        Me.requoreWarningLabel.TabIndex = 35
        Me.requoreWarningLabel.Text = "Package changed, please re-quote!"
        Me.requoreWarningLabel.Visible = False
        '
        'orderViewer
        '
        Me.orderViewer.Controls.Add(Me.ControlContainer18)
        Me.orderViewer.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.orderViewer.FloatLocation = New System.Drawing.Point(200, 150)
        Me.orderViewer.FloatSize = New System.Drawing.Size(980, 700)
        Me.orderViewer.ID = New System.Guid("15771324-57c7-578a-a788-3f3d983f5466")
        Me.orderViewer.Location = New System.Drawing.Point(-32768, -32768)
        Me.orderViewer.Name = "orderViewer"
        Me.orderViewer.OriginalSize = New System.Drawing.Size(980, 700)
        Me.orderViewer.SavedIndex = 0
        Me.orderViewer.Size = New System.Drawing.Size(980, 700)
        Me.orderViewer.Text = "Order Viewer"
        Me.orderViewer.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer18
        '
        Me.ControlContainer18.Controls.Add(Me.OrderViewer1)
        Me.ControlContainer18.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer18.Name = "ControlContainer18"
        Me.ControlContainer18.Size = New System.Drawing.Size(972, 672)
        Me.ControlContainer18.TabIndex = 0
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderViewer1.Location = New System.Drawing.Point(0, 0)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(972, 672)
        Me.OrderViewer1.TabIndex = 0
        '
        'orderDetailBtn
        '
        Me.orderDetailBtn.Location = New System.Drawing.Point(484, 152)
        Me.orderDetailBtn.Name = "orderDetailBtn"
        Me.orderDetailBtn.Size = New System.Drawing.Size(90, 22)
        Me.orderDetailBtn.TabIndex = 47
        Me.orderDetailBtn.Text = "Order Viewer"
        '
        'WalListingToolStripMenuItem
        '
        Me.WalListingToolStripMenuItem.Name = "WalListingToolStripMenuItem"
        Me.WalListingToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.WalListingToolStripMenuItem.Text = "Walmart Listing"
        '
        'savePhoneBtn
        '
        Me.savePhoneBtn.Location = New System.Drawing.Point(472, 96)
        Me.savePhoneBtn.Name = "savePhoneBtn"
        Me.savePhoneBtn.Size = New System.Drawing.Size(44, 22)
        Me.savePhoneBtn.TabIndex = 48
        Me.savePhoneBtn.Text = "Save"
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Return"
        Me.GridColumn46.FieldName = "isReturnLabel"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 12
        Me.GridColumn46.Width = 40
        '
        'cashReceivedBtn
        '
        Me.cashReceivedBtn.Location = New System.Drawing.Point(375, 124)
        Me.cashReceivedBtn.Name = "cashReceivedBtn"
        Me.cashReceivedBtn.Size = New System.Drawing.Size(100, 22)
        Me.cashReceivedBtn.TabIndex = 49
        Me.cashReceivedBtn.Text = "Cash Received"
        '
        'paymentLink
        '
        Me.paymentLink.Location = New System.Drawing.Point(479, 124)
        Me.paymentLink.Name = "paymentLink"
        Me.paymentLink.Size = New System.Drawing.Size(90, 22)
        Me.paymentLink.TabIndex = 50
        Me.paymentLink.Text = "Payment Link"
        '
        'customInfoGc
        '
        Me.customInfoGc.MainView = Me.GridView12
        Me.customInfoGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView12})
        Me.customInfoGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.customInfoGc.Location = New System.Drawing.Point(4, 4)
        Me.customInfoGc.Name = "customInfoGc"
        Me.customInfoGc.Size = New System.Drawing.Size(620, 150)
        Me.customInfoGc.TabIndex = 0
        '
        'GridView12
        '
        Me.GridView12.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn69, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn74, Me.GridColumn75, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78, Me.GridColumn79, Me.GridColumn80, Me.GridColumn81, Me.GridColumn82, Me.GridColumn83, Me.GridColumn84, Me.GridColumn85, Me.GridColumn86, Me.GridColumn87, Me.GridColumn88})
        Me.GridView12.GridControl = Me.customInfoGc
        Me.GridView12.Name = "GridView12"
        Me.GridView12.OptionsSelection.MultiSelect = True
        Me.GridView12.OptionsView.ShowGroupPanel = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(220, 28)
        '
        'customOrignalImgPe
        '
        Me.customOrignalImgPe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.customOrignalImgPe.Location = New System.Drawing.Point(0, 0)
        Me.customOrignalImgPe.Name = "customOrignalImgPe"
        Me.customOrignalImgPe.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.customOrignalImgPe.Size = New System.Drawing.Size(560, 420)
        Me.customOrignalImgPe.TabIndex = 0
        '
        'customPreImg
        '
        Me.customPreImg.Location = New System.Drawing.Point(4, 4)
        Me.customPreImg.Name = "customPreImg"
        Me.customPreImg.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.customPreImg.Size = New System.Drawing.Size(150, 150)
        Me.customPreImg.TabIndex = 0
        '
        'customitemNameTxt
        '
        Me.customitemNameTxt.Location = New System.Drawing.Point(160, 4)
        Me.customitemNameTxt.Name = "customitemNameTxt"
        Me.customitemNameTxt.Size = New System.Drawing.Size(390, 50)
        Me.customitemNameTxt.TabIndex = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(160, 58)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(100, 16)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Custom Text:"
        '
        'CustomTextInfoTxt1
        '
        Me.CustomTextInfoTxt1.Location = New System.Drawing.Point(160, 76)
        Me.CustomTextInfoTxt1.Name = "CustomTextInfoTxt1"
        Me.CustomTextInfoTxt1.Size = New System.Drawing.Size(390, 60)
        Me.CustomTextInfoTxt1.TabIndex = 3
        '
        'savePSBtn
        '
        Me.savePSBtn.Location = New System.Drawing.Point(6, 174)
        Me.savePSBtn.Name = "savePSBtn"
        Me.savePSBtn.Size = New System.Drawing.Size(90, 26)
        Me.savePSBtn.TabIndex = 0
        Me.savePSBtn.Text = "Save (F8)"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 26)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(50, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Copies:"
        '
        'customYcopyNumTxt
        '
        Me.customYcopyNumTxt.Location = New System.Drawing.Point(60, 26)
        Me.customYcopyNumTxt.Name = "customYcopyNumTxt"
        Me.customYcopyNumTxt.Size = New System.Drawing.Size(40, 20)
        Me.customYcopyNumTxt.TabIndex = 1
        '
        'cutomBottomSepratorCk
        '
        Me.cutomBottomSepratorCk.AutoSize = True
        Me.cutomBottomSepratorCk.Location = New System.Drawing.Point(228, 26)
        Me.cutomBottomSepratorCk.Name = "cutomBottomSepratorCk"
        Me.cutomBottomSepratorCk.Size = New System.Drawing.Size(100, 20)
        Me.cutomBottomSepratorCk.TabIndex = 2
        Me.cutomBottomSepratorCk.Text = "Bottom Line"
        Me.cutomBottomSepratorCk.UseVisualStyleBackColor = True
        '
        'customBgSelectCpe
        '
        Me.customBgSelectCpe.Location = New System.Drawing.Point(6, 4)
        Me.customBgSelectCpe.Name = "customBgSelectCpe"
        Me.customBgSelectCpe.Size = New System.Drawing.Size(100, 20)
        Me.customBgSelectCpe.TabIndex = 0
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Item Id"
        Me.GridColumn69.FieldName = "orderItemId"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 0
        Me.GridColumn69.Width = 110
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Type"
        Me.GridColumn70.FieldName = "type"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 1
        Me.GridColumn70.Width = 80
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Qty"
        Me.GridColumn71.FieldName = "orderQuantity"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 2
        Me.GridColumn71.Width = 40
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "Input"
        Me.GridColumn72.FieldName = "inputValue"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 3
        Me.GridColumn72.Width = 120
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Option"
        Me.GridColumn73.FieldName = "optionValue"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 4
        Me.GridColumn73.Width = 80
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "Tag"
        Me.GridColumn74.FieldName = "tag"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowEdit = False
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 5
        Me.GridColumn74.Width = 80
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Image"
        Me.GridColumn75.FieldName = "imageName"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowEdit = False
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 6
        Me.GridColumn75.Width = 80
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Finished"
        Me.GridColumn76.FieldName = "designFinished"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 7
        Me.GridColumn76.Width = 50
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Header"
        Me.GridColumn77.FieldName = "isHeader"
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.OptionsColumn.AllowEdit = False
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 8
        Me.GridColumn77.Width = 50
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "Folder"
        Me.GridColumn78.FieldName = "folderPath"
        Me.GridColumn78.Name = "GridColumn78"
        Me.GridColumn78.OptionsColumn.AllowEdit = False
        Me.GridColumn78.Visible = True
        Me.GridColumn78.VisibleIndex = 9
        Me.GridColumn78.Width = 80
        '
        'customIdDesignCreateBtn
        '
        Me.customIdDesignCreateBtn.Location = New System.Drawing.Point(6, 122)
        Me.customIdDesignCreateBtn.Name = "customIdDesignCreateBtn"
        Me.customIdDesignCreateBtn.Size = New System.Drawing.Size(90, 22)
        Me.customIdDesignCreateBtn.TabIndex = 1
        Me.customIdDesignCreateBtn.Text = "Header Image"
        '
        'customImgEditBtn
        '
        Me.customImgEditBtn.Location = New System.Drawing.Point(6, 18)
        Me.customImgEditBtn.Name = "customImgEditBtn"
        Me.customImgEditBtn.Size = New System.Drawing.Size(80, 22)
        Me.customImgEditBtn.TabIndex = 2
        Me.customImgEditBtn.Text = "To PS (F5)"
        '
        'customImageSizeTxt
        '
        Me.customImageSizeTxt.AutoSize = True
        Me.customImageSizeTxt.Location = New System.Drawing.Point(160, 30)
        Me.customImageSizeTxt.Name = "customImageSizeTxt"
        Me.customImageSizeTxt.Size = New System.Drawing.Size(200, 20)
        Me.customImageSizeTxt.TabIndex = 1
        Me.customImageSizeTxt.Text = ""
        '
        'customImgRotateBtn
        '
        Me.customImgRotateBtn.Location = New System.Drawing.Point(266, 44)
        Me.customImgRotateBtn.Name = "customImgRotateBtn"
        Me.customImgRotateBtn.Size = New System.Drawing.Size(60, 22)
        Me.customImgRotateBtn.TabIndex = 3
        Me.customImgRotateBtn.Text = "Rotate"
        '
        'MaxHeightTxt
        '
        Me.MaxHeightTxt.Location = New System.Drawing.Point(80, 18)
        Me.MaxHeightTxt.Name = "MaxHeightTxt"
        Me.MaxHeightTxt.Size = New System.Drawing.Size(50, 20)
        Me.MaxHeightTxt.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 20)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Max Height"
        '
        'MaxWidthTxt
        '
        Me.MaxWidthTxt.Location = New System.Drawing.Point(208, 18)
        Me.MaxWidthTxt.Name = "MaxWidthTxt"
        Me.MaxWidthTxt.Size = New System.Drawing.Size(50, 20)
        Me.MaxWidthTxt.TabIndex = 2
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(134, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(70, 20)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Max Width"
        '
        'yGapTxt
        '
        Me.yGapTxt.Location = New System.Drawing.Point(50, 44)
        Me.yGapTxt.Name = "yGapTxt"
        Me.yGapTxt.Size = New System.Drawing.Size(50, 20)
        Me.yGapTxt.TabIndex = 4
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 44)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 20)
        Me.Label70.TabIndex = 5
        Me.Label70.Text = "Y Gap"
        '
        'xGapTxt
        '
        Me.xGapTxt.Location = New System.Drawing.Point(178, 44)
        Me.xGapTxt.Name = "xGapTxt"
        Me.xGapTxt.Size = New System.Drawing.Size(50, 20)
        Me.xGapTxt.TabIndex = 6
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(134, 44)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 20)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "X Gap"
        '
        'singleHeightTxt
        '
        Me.singleHeightTxt.Location = New System.Drawing.Point(224, 70)
        Me.singleHeightTxt.Name = "singleHeightTxt"
        Me.singleHeightTxt.Size = New System.Drawing.Size(50, 20)
        Me.singleHeightTxt.TabIndex = 8
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 70)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 20)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "Single Width"
        '
        'singleWidthTxt
        '
        Me.singleWidthTxt.Location = New System.Drawing.Point(86, 70)
        Me.singleWidthTxt.Name = "singleWidthTxt"
        Me.singleWidthTxt.Size = New System.Drawing.Size(50, 20)
        Me.singleWidthTxt.TabIndex = 10
        '
        'editedImportBtn
        '
        Me.editedImportBtn.Location = New System.Drawing.Point(90, 18)
        Me.editedImportBtn.Name = "editedImportBtn"
        Me.editedImportBtn.Size = New System.Drawing.Size(70, 22)
        Me.editedImportBtn.TabIndex = 4
        Me.editedImportBtn.Text = "Import"
        '
        'CustomProductStyleBtn
        '
        Me.CustomProductStyleBtn.Location = New System.Drawing.Point(262, 18)
        Me.CustomProductStyleBtn.Name = "CustomProductStyleBtn"
        Me.CustomProductStyleBtn.Size = New System.Drawing.Size(100, 22)
        Me.CustomProductStyleBtn.TabIndex = 11
        Me.CustomProductStyleBtn.Text = "Save Style"
        '
        'showFolderBtn
        '
        Me.showFolderBtn.Location = New System.Drawing.Point(174, 204)
        Me.showFolderBtn.Name = "showFolderBtn"
        Me.showFolderBtn.Size = New System.Drawing.Size(70, 22)
        Me.showFolderBtn.TabIndex = 5
        Me.showFolderBtn.Text = "Folder"
        '
        'deleteDesignBtn
        '
        Me.deleteDesignBtn.Location = New System.Drawing.Point(6, 204)
        Me.deleteDesignBtn.Name = "deleteDesignBtn"
        Me.deleteDesignBtn.Size = New System.Drawing.Size(80, 22)
        Me.deleteDesignBtn.TabIndex = 6
        Me.deleteDesignBtn.Text = "Undo Design"
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Design File"
        Me.GridColumn79.FieldName = "designFileName"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.OptionsColumn.AllowEdit = False
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 10
        Me.GridColumn79.Width = 80
        '
        'valrodexLogoShowCb
        '
        Me.valrodexLogoShowCb.AutoSize = True
        Me.valrodexLogoShowCb.Location = New System.Drawing.Point(110, 4)
        Me.valrodexLogoShowCb.Name = "valrodexLogoShowCb"
        Me.valrodexLogoShowCb.Size = New System.Drawing.Size(80, 20)
        Me.valrodexLogoShowCb.TabIndex = 2
        Me.valrodexLogoShowCb.Text = "Logo"
        Me.valrodexLogoShowCb.UseVisualStyleBackColor = True
        '
        'outPsCk
        '
        Me.outPsCk.AutoSize = True
        Me.outPsCk.Location = New System.Drawing.Point(284, 174)
        Me.outPsCk.Name = "outPsCk"
        Me.outPsCk.Size = New System.Drawing.Size(80, 20)
        Me.outPsCk.TabIndex = 7
        Me.outPsCk.Text = "Open PS"
        Me.outPsCk.UseVisualStyleBackColor = True
        '
        'getTotalLenBtn
        '
        Me.getTotalLenBtn.Location = New System.Drawing.Point(248, 204)
        Me.getTotalLenBtn.Name = "getTotalLenBtn"
        Me.getTotalLenBtn.Size = New System.Drawing.Size(80, 22)
        Me.getTotalLenBtn.TabIndex = 8
        Me.getTotalLenBtn.Text = "Total Length"
        '
        'saveFileMsgTxt
        '
        Me.saveFileMsgTxt.AutoSize = True
        Me.saveFileMsgTxt.Location = New System.Drawing.Point(4, 40)
        Me.saveFileMsgTxt.Name = "saveFileMsgTxt"
        Me.saveFileMsgTxt.Size = New System.Drawing.Size(200, 16)
        Me.saveFileMsgTxt.TabIndex = 0
        Me.saveFileMsgTxt.Text = ""
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "Id"
        Me.GridColumn80.FieldName = "id"
        Me.GridColumn80.Name = "GridColumn80"
        Me.GridColumn80.OptionsColumn.AllowEdit = False
        Me.GridColumn80.Visible = False
        Me.GridColumn80.Width = 80
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Text"
        Me.GridColumn81.FieldName = "combinedTxt"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.OptionsColumn.AllowEdit = False
        Me.GridColumn81.Visible = False
        Me.GridColumn81.Width = 80
        '
        'WaitDesignCb
        '
        Me.WaitDesignCb.AutoSize = True
        Me.WaitDesignCb.Location = New System.Drawing.Point(194, 4)
        Me.WaitDesignCb.Name = "WaitDesignCb"
        Me.WaitDesignCb.Size = New System.Drawing.Size(90, 20)
        Me.WaitDesignCb.TabIndex = 3
        Me.WaitDesignCb.Text = "Wait Design"
        Me.WaitDesignCb.UseVisualStyleBackColor = True
        '
        'designConfirmed
        '
        Me.designConfirmed.Caption = "Design"
        Me.designConfirmed.FieldName = "designConfirmed"
        Me.designConfirmed.Name = "designConfirmed"
        Me.designConfirmed.Visible = False
        Me.designConfirmed.Width = 80
        '
        'rotateDegressTxt
        '
        Me.rotateDegressTxt.Location = New System.Drawing.Point(222, 44)
        Me.rotateDegressTxt.Name = "rotateDegressTxt"
        Me.rotateDegressTxt.Size = New System.Drawing.Size(40, 20)
        Me.rotateDegressTxt.TabIndex = 9
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Location = New System.Drawing.Point(214, 148)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(80, 22)
        Me.SimpleButton12.TabIndex = 10
        Me.SimpleButton12.Text = "Recompute"
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Angle"
        Me.GridColumn82.FieldName = "angleOfRotation"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.OptionsColumn.AllowEdit = False
        Me.GridColumn82.Visible = False
        Me.GridColumn82.Width = 80
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 148)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(60, 20)
        Me.Label74.TabIndex = 11
        Me.Label74.Text = "Sub Folder"
        '
        'designSavePathTxt
        '
        Me.designSavePathTxt.Location = New System.Drawing.Point(70, 148)
        Me.designSavePathTxt.Name = "designSavePathTxt"
        Me.designSavePathTxt.Size = New System.Drawing.Size(140, 20)
        Me.designSavePathTxt.TabIndex = 12
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.orderDetailPage)
        Me.TabPane1.Controls.Add(Me.customizationPage)
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.orderDetailPage, Me.customizationPage})
        Me.TabPane1.RegularSize = New System.Drawing.Size(960, 800)
        Me.TabPane1.SelectedPage = Me.orderDetailPage
        Me.TabPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPane1.Location = New System.Drawing.Point(0, 0)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Size = New System.Drawing.Size(960, 800)
        '
        'orderDetailPage
        '
        Me.orderDetailPage.Controls.Add(Me.orderDetaiGroupbox)
        Me.orderDetailPage.Controls.Add(Me.GroupControl10)
        Me.orderDetailPage.Controls.Add(Me.GroupControl11)
        Me.orderDetailPage.Controls.Add(Me.GroupControl8)
        Me.orderDetailPage.Controls.Add(Me.GroupControl4)
        Me.orderDetailPage.Controls.Add(Me.GroupControl3)
        Me.orderDetailPage.Controls.Add(Me.GridControl3)
        Me.orderDetailPage.Controls.Add(Me.GroupControl5)
        Me.orderDetailPage.Controls.Add(Me.logGc)
        Me.orderDetailPage.Controls.Add(Me.OrderFile1)
        Me.orderDetailPage.Controls.Add(Me.Cases1)
        Me.orderDetailPage.AutoScroll = True
        Me.orderDetailPage.Caption = "Order Information"
        Me.orderDetailPage.Name = "orderDetailPage"
        Me.orderDetailPage.Size = New System.Drawing.Size(960, 780)
        '
        'customizationPage
        '
        Me.customizationPage.Controls.Add(Me.customInfoGc)
        Me.customizationPage.Controls.Add(Me.summaryTxt)
        Me.customizationPage.Controls.Add(Me.cusSkuInfoPnl)
        Me.customizationPage.Controls.Add(Me.cusLeftPnl)
        Me.customizationPage.Controls.Add(Me.cusRightPnl)
        Me.customizationPage.Controls.Add(Me.SeparatorControl3)
        Me.customizationPage.Controls.Add(Me.Panel2)
        Me.customizationPage.AutoScroll = True
        Me.customizationPage.Caption = "Customization"
        Me.customizationPage.Name = "customizationPage"
        Me.customizationPage.Size = New System.Drawing.Size(960, 780)
        '
        'customItemQtyTxt
        '
        Me.customItemQtyTxt.Location = New System.Drawing.Point(268, 2)
        Me.customItemQtyTxt.Name = "customItemQtyTxt"
        Me.customItemQtyTxt.Size = New System.Drawing.Size(40, 20)
        Me.customItemQtyTxt.TabIndex = 0
        '
        'customProductSkuTxt
        '
        Me.customProductSkuTxt.Location = New System.Drawing.Point(40, 2)
        Me.customProductSkuTxt.Name = "customProductSkuTxt"
        Me.customProductSkuTxt.Size = New System.Drawing.Size(130, 20)
        Me.customProductSkuTxt.TabIndex = 1
        '
        'autoMatchCb
        '
        Me.autoMatchCb.AutoSize = True
        Me.autoMatchCb.Location = New System.Drawing.Point(154, 28)
        Me.autoMatchCb.Name = "autoMatchCb"
        Me.autoMatchCb.Size = New System.Drawing.Size(90, 20)
        Me.autoMatchCb.TabIndex = 2
        Me.autoMatchCb.Text = "Auto Match"
        Me.autoMatchCb.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(288, 4)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 20)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = ""
        '
        'cutomPrePrintCb
        '
        Me.cutomPrePrintCb.AutoSize = True
        Me.cutomPrePrintCb.Location = New System.Drawing.Point(160, 174)
        Me.cutomPrePrintCb.Name = "cutomPrePrintCb"
        Me.cutomPrePrintCb.Size = New System.Drawing.Size(120, 20)
        Me.cutomPrePrintCb.TabIndex = 13
        Me.cutomPrePrintCb.Text = "PrePrint"
        Me.cutomPrePrintCb.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(238, 2)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(26, 20)
        Me.Label76.TabIndex = 3
        Me.Label76.Text = "Qty:"
        '
        'yQtyTxt
        '
        Me.yQtyTxt.Location = New System.Drawing.Point(132, 2)
        Me.yQtyTxt.Name = "yQtyTxt"
        Me.yQtyTxt.Size = New System.Drawing.Size(40, 20)
        Me.yQtyTxt.TabIndex = 3
        '
        'xQtyTxt
        '
        Me.xQtyTxt.Location = New System.Drawing.Point(30, 2)
        Me.xQtyTxt.Name = "xQtyTxt"
        Me.xQtyTxt.Size = New System.Drawing.Size(40, 20)
        Me.xQtyTxt.TabIndex = 4
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(20, 20)
        Me.Label67.TabIndex = 5
        Me.Label67.Text = "X:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(108, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 20)
        Me.Label66.TabIndex = 6
        Me.Label66.Text = "Y:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.actualWidth)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.actualHeight)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(376, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Actual Size (In.)"
        '
        'actualWidth
        '
        Me.actualWidth.Location = New System.Drawing.Point(50, 18)
        Me.actualWidth.Name = "actualWidth"
        Me.actualWidth.Size = New System.Drawing.Size(50, 20)
        Me.actualWidth.TabIndex = 0
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 18)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 20)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Width"
        '
        'actualHeight
        '
        Me.actualHeight.Location = New System.Drawing.Point(152, 18)
        Me.actualHeight.Name = "actualHeight"
        Me.actualHeight.Size = New System.Drawing.Size(50, 20)
        Me.actualHeight.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(104, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(44, 20)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "Height"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(104, 26)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(120, 20)
        Me.Label78.TabIndex = 7
        Me.Label78.Text = "Rows limited"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(140, 70)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 20)
        Me.Label77.TabIndex = 12
        Me.Label77.Text = "Single Height"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.customImgEditBtn)
        Me.GroupBox1.Controls.Add(Me.editedImportBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton16)
        Me.GroupBox1.Controls.Add(Me.openTemPsdBtn)
        Me.GroupBox1.Controls.Add(Me.temp2Cb)
        Me.GroupBox1.Controls.Add(Me.buyerCropBtn)
        Me.GroupBox1.Controls.Add(Me.transparentCropBtn)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.rotateDegressTxt)
        Me.GroupBox1.Controls.Add(Me.customImgRotateBtn)
        Me.GroupBox1.Controls.Add(Me.pickWishBtn)
        Me.GroupBox1.Controls.Add(Me.BGPDeleteBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton17)
        Me.GroupBox1.Controls.Add(Me.improveImgBtn)
        Me.GroupBox1.Controls.Add(Me.deleteImproveBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton18)
        Me.GroupBox1.Controls.Add(Me.bgRemovedBtn)
        Me.GroupBox1.Controls.Add(Me.ResolutionBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton13)
        Me.GroupBox1.Controls.Add(Me.copyBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton15)
        Me.GroupBox1.Controls.Add(Me.customIdDesignCreateBtn)
        Me.GroupBox1.Controls.Add(Me.setDtfIdBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton20)
        Me.GroupBox1.Controls.Add(Me.ezcadBtn)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.designSavePathTxt)
        Me.GroupBox1.Controls.Add(Me.SimpleButton12)
        Me.GroupBox1.Controls.Add(Me.savePSBtn)
        Me.GroupBox1.Controls.Add(Me.forceCb)
        Me.GroupBox1.Controls.Add(Me.cutomPrePrintCb)
        Me.GroupBox1.Controls.Add(Me.outPsCk)
        Me.GroupBox1.Controls.Add(Me.deleteDesignBtn)
        Me.GroupBox1.Controls.Add(Me.outputDesignEditBtn)
        Me.GroupBox1.Controls.Add(Me.showFolderBtn)
        Me.GroupBox1.Controls.Add(Me.getTotalLenBtn)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 202)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 240)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Design"
        '
        'reCalBtn
        '
        Me.reCalBtn.Location = New System.Drawing.Point(240, 2)
        Me.reCalBtn.Name = "reCalBtn"
        Me.reCalBtn.Size = New System.Drawing.Size(70, 22)
        Me.reCalBtn.TabIndex = 8
        Me.reCalBtn.Text = "Recalculate"
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "Design W"
        Me.GridColumn83.FieldName = "designWidth"
        Me.GridColumn83.Name = "GridColumn83"
        Me.GridColumn83.OptionsColumn.AllowEdit = False
        Me.GridColumn83.Visible = False
        Me.GridColumn83.Width = 80
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(220, 28)
        '
        'setDtfIdBtn
        '
        Me.setDtfIdBtn.Location = New System.Drawing.Point(100, 122)
        Me.setDtfIdBtn.Name = "setDtfIdBtn"
        Me.setDtfIdBtn.Size = New System.Drawing.Size(80, 22)
        Me.setDtfIdBtn.TabIndex = 14
        Me.setDtfIdBtn.Text = "Set Header"
        '
        'plusBtn
        '
        Me.plusBtn.Location = New System.Drawing.Point(104, 44)
        Me.plusBtn.Name = "plusBtn"
        Me.plusBtn.Size = New System.Drawing.Size(26, 22)
        Me.plusBtn.TabIndex = 13
        Me.plusBtn.Text = "+"
        '
        'improveImgBtn
        '
        Me.improveImgBtn.Location = New System.Drawing.Point(204, 70)
        Me.improveImgBtn.Name = "improveImgBtn"
        Me.improveImgBtn.Size = New System.Drawing.Size(70, 22)
        Me.improveImgBtn.TabIndex = 15
        Me.improveImgBtn.Text = "Upscale"
        '
        'transparentCropBtn
        '
        Me.transparentCropBtn.Location = New System.Drawing.Point(90, 44)
        Me.transparentCropBtn.Name = "transparentCropBtn"
        Me.transparentCropBtn.Size = New System.Drawing.Size(80, 22)
        Me.transparentCropBtn.TabIndex = 16
        Me.transparentCropBtn.Text = "Trim (F4)"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Location = New System.Drawing.Point(302, 96)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(60, 22)
        Me.SimpleButton15.TabIndex = 17
        Me.SimpleButton15.Text = "Copy Url"
        '
        'copyBtn
        '
        Me.copyBtn.Location = New System.Drawing.Point(248, 96)
        Me.copyBtn.Name = "copyBtn"
        Me.copyBtn.Size = New System.Drawing.Size(50, 22)
        Me.copyBtn.TabIndex = 18
        Me.copyBtn.Text = "Copy"
        '
        'minusQtyBtn
        '
        Me.minusQtyBtn.Location = New System.Drawing.Point(210, 2)
        Me.minusQtyBtn.Name = "minusQtyBtn"
        Me.minusQtyBtn.Size = New System.Drawing.Size(26, 22)
        Me.minusQtyBtn.TabIndex = 9
        Me.minusQtyBtn.Text = "-"
        '
        'factorTxt
        '
        Me.factorTxt.Location = New System.Drawing.Point(4, 158)
        Me.factorTxt.Name = "factorTxt"
        Me.factorTxt.Size = New System.Drawing.Size(300, 36)
        Me.factorTxt.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(310, 160)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(240, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Match factors"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Location = New System.Drawing.Point(164, 18)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(70, 22)
        Me.SimpleButton16.TabIndex = 19
        Me.SimpleButton16.Text = "Load File"
        '
        'buyerCropBtn
        '
        Me.buyerCropBtn.Location = New System.Drawing.Point(6, 44)
        Me.buyerCropBtn.Name = "buyerCropBtn"
        Me.buyerCropBtn.Size = New System.Drawing.Size(80, 22)
        Me.buyerCropBtn.TabIndex = 20
        Me.buyerCropBtn.Text = "Crop (F3)"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.Location = New System.Drawing.Point(6, 30)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Properties.Maximum = 50
        Me.TrackBarControl1.Size = New System.Drawing.Size(150, 30)
        Me.TrackBarControl1.TabIndex = 5
        Me.TrackBarControl1.Value = 5
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 28)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 20)
        Me.Label84.TabIndex = 4
        Me.Label84.Text = "Color:"
        '
        'cusColorTxt
        '
        Me.cusColorTxt.Location = New System.Drawing.Point(50, 28)
        Me.cusColorTxt.Name = "cusColorTxt"
        Me.cusColorTxt.Size = New System.Drawing.Size(100, 20)
        Me.cusColorTxt.TabIndex = 5
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(4, 54)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(40, 16)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "Title:"
        '
        'cusTitle
        '
        Me.cusTitle.Location = New System.Drawing.Point(48, 52)
        Me.cusTitle.Name = "cusTitle"
        Me.cusTitle.Size = New System.Drawing.Size(258, 54)
        Me.cusTitle.TabIndex = 7
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "Design H"
        Me.GridColumn84.FieldName = "designHeight"
        Me.GridColumn84.Name = "GridColumn84"
        Me.GridColumn84.OptionsColumn.AllowEdit = False
        Me.GridColumn84.Visible = False
        Me.GridColumn84.Width = 80
        '
        'showExpditerBtn
        '
        Me.showExpditerBtn.Location = New System.Drawing.Point(734, 84)
        Me.showExpditerBtn.Name = "showExpditerBtn"
        Me.showExpditerBtn.Size = New System.Drawing.Size(100, 24)
        Me.showExpditerBtn.TabIndex = 32
        Me.showExpditerBtn.Text = "Expedite"
        '
        'ezcadBtn
        '
        Me.ezcadBtn.Location = New System.Drawing.Point(268, 122)
        Me.ezcadBtn.Name = "ezcadBtn"
        Me.ezcadBtn.Size = New System.Drawing.Size(60, 22)
        Me.ezcadBtn.TabIndex = 21
        Me.ezcadBtn.Text = "EzCad"
        '
        'OutputExcelToolStripMenuItem
        '
        Me.OutputExcelToolStripMenuItem.Name = "OutputExcelToolStripMenuItem"
        Me.OutputExcelToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OutputExcelToolStripMenuItem.Text = "Output Excel"
        '
        'OutputToolStripMenuItem
        '
        Me.OutputToolStripMenuItem.Name = "OutputToolStripMenuItem"
        Me.OutputToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.OutputToolStripMenuItem.Text = "Output Excel"
        '
        'AddSkuMatchFactorToolStripMenuItem
        '
        Me.AddSkuMatchFactorToolStripMenuItem.Name = "AddSkuMatchFactorToolStripMenuItem"
        Me.AddSkuMatchFactorToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AddSkuMatchFactorToolStripMenuItem.Text = "Add Sku Match Factor"
        '
        'skumatchFactorPnl
        '
        Me.skumatchFactorPnl.Controls.Add(Me.ControlContainer19)
        Me.skumatchFactorPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skumatchFactorPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.skumatchFactorPnl.FloatSize = New System.Drawing.Size(380, 160)
        Me.skumatchFactorPnl.ID = New System.Guid("7868f586-1251-560b-8639-aaf83a84412f")
        Me.skumatchFactorPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.skumatchFactorPnl.Name = "skumatchFactorPnl"
        Me.skumatchFactorPnl.OriginalSize = New System.Drawing.Size(380, 160)
        Me.skumatchFactorPnl.SavedIndex = 0
        Me.skumatchFactorPnl.Size = New System.Drawing.Size(380, 160)
        Me.skumatchFactorPnl.Text = "Sku Match Factor"
        Me.skumatchFactorPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer19
        '
        Me.ControlContainer19.Controls.Add(Me.LabelControl19)
        Me.ControlContainer19.Controls.Add(Me.skumatchLineItemIdTxt)
        Me.ControlContainer19.Controls.Add(Me.LabelControl10)
        Me.ControlContainer19.Controls.Add(Me.skuFactorCb)
        Me.ControlContainer19.Controls.Add(Me.SimpleButton14)
        Me.ControlContainer19.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer19.Name = "ControlContainer19"
        Me.ControlContainer19.Size = New System.Drawing.Size(372, 132)
        Me.ControlContainer19.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(6, 36)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(80, 20)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Factor:"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Location = New System.Drawing.Point(88, 66)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(100, 26)
        Me.SimpleButton14.TabIndex = 1
        Me.SimpleButton14.Text = "Add Factor"
        '
        'skuFactorCb
        '
        Me.skuFactorCb.Location = New System.Drawing.Point(90, 36)
        Me.skuFactorCb.Name = "skuFactorCb"
        Me.skuFactorCb.FormattingEnabled = True
        Me.skuFactorCb.Size = New System.Drawing.Size(200, 20)
        Me.skuFactorCb.TabIndex = 2
        '
        'skumatchLineItemIdTxt
        '
        Me.skumatchLineItemIdTxt.Location = New System.Drawing.Point(90, 8)
        Me.skumatchLineItemIdTxt.Name = "skumatchLineItemIdTxt"
        Me.skumatchLineItemIdTxt.Size = New System.Drawing.Size(200, 20)
        Me.skumatchLineItemIdTxt.TabIndex = 3
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(6, 8)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(80, 20)
        Me.LabelControl19.TabIndex = 4
        Me.LabelControl19.Text = "Line Item Id:"
        '
        'customSkuInfoBtn
        '
        Me.customSkuInfoBtn.Location = New System.Drawing.Point(174, 2)
        Me.customSkuInfoBtn.Name = "customSkuInfoBtn"
        Me.customSkuInfoBtn.Size = New System.Drawing.Size(60, 22)
        Me.customSkuInfoBtn.TabIndex = 8
        Me.customSkuInfoBtn.Text = "Info"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 2)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 20)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "SKU:"
        '
        'cusSkuInfoPnl
        '
        Me.cusSkuInfoPnl.Controls.Add(Me.customProductPnl)
        Me.cusSkuInfoPnl.Location = New System.Drawing.Point(630, 24)
        Me.cusSkuInfoPnl.Name = "cusSkuInfoPnl"
        Me.cusSkuInfoPnl.Size = New System.Drawing.Size(320, 130)
        Me.cusSkuInfoPnl.TabIndex = 1
        Me.cusSkuInfoPnl.Text = "Product"
        '
        'CusbottomPnl
        '
        Me.CusbottomPnl.Controls.Add(Me.customPreImg)
        Me.CusbottomPnl.Controls.Add(Me.customitemNameTxt)
        Me.CusbottomPnl.Controls.Add(Me.LabelControl8)
        Me.CusbottomPnl.Controls.Add(Me.CustomTextInfoTxt1)
        Me.CusbottomPnl.Controls.Add(Me.factorTxt)
        Me.CusbottomPnl.Controls.Add(Me.LabelControl4)
        Me.CusbottomPnl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CusbottomPnl.Location = New System.Drawing.Point(0, 420)
        Me.CusbottomPnl.Name = "CusbottomPnl"
        Me.CusbottomPnl.Size = New System.Drawing.Size(560, 200)
        Me.CusbottomPnl.TabIndex = 1
        '
        'summaryTxt
        '
        Me.summaryTxt.AutoSize = True
        Me.summaryTxt.Location = New System.Drawing.Point(630, 4)
        Me.summaryTxt.Name = "summaryTxt"
        Me.summaryTxt.Size = New System.Drawing.Size(320, 16)
        Me.summaryTxt.TabIndex = 2
        Me.summaryTxt.Text = ""
        '
        'cusRightPnl
        '
        Me.cusRightPnl.Controls.Add(Me.GroupBox3)
        Me.cusRightPnl.Controls.Add(Me.GroupBox2)
        Me.cusRightPnl.Controls.Add(Me.GroupBox1)
        Me.cusRightPnl.Controls.Add(Me.PanelControl1)
        Me.cusRightPnl.Controls.Add(Me.SeparatorControl1)
        Me.cusRightPnl.Controls.Add(Me.PanelControl2)
        Me.cusRightPnl.Location = New System.Drawing.Point(568, 158)
        Me.cusRightPnl.Name = "cusRightPnl"
        Me.cusRightPnl.Size = New System.Drawing.Size(380, 620)
        Me.cusRightPnl.TabIndex = 3
        '
        'cusLeftPnl
        '
        Me.cusLeftPnl.Controls.Add(Me.customOrignalImgPe)
        Me.cusLeftPnl.Controls.Add(Me.CusbottomPnl)
        Me.cusLeftPnl.Location = New System.Drawing.Point(4, 158)
        Me.cusLeftPnl.Name = "cusLeftPnl"
        Me.cusLeftPnl.Size = New System.Drawing.Size(560, 620)
        Me.cusLeftPnl.TabIndex = 4
        '
        'cusYpcslb
        '
        Me.cusYpcslb.AutoSize = True
        Me.cusYpcslb.Location = New System.Drawing.Point(176, 2)
        Me.cusYpcslb.Name = "cusYpcslb"
        Me.cusYpcslb.Size = New System.Drawing.Size(30, 20)
        Me.cusYpcslb.TabIndex = 10
        Me.cusYpcslb.Text = "pcs"
        '
        'cusXpcslb
        '
        Me.cusXpcslb.AutoSize = True
        Me.cusXpcslb.Location = New System.Drawing.Point(74, 2)
        Me.cusXpcslb.Name = "cusXpcslb"
        Me.cusXpcslb.Size = New System.Drawing.Size(30, 20)
        Me.cusXpcslb.TabIndex = 11
        Me.cusXpcslb.Text = "pcs"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.MaxHeightTxt)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.MaxWidthTxt)
        Me.GroupBox3.Controls.Add(Me.CustomProductStyleBtn)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.yGapTxt)
        Me.GroupBox3.Controls.Add(Me.plusBtn)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.xGapTxt)
        Me.GroupBox3.Controls.Add(Me.forceXgapSwitch)
        Me.GroupBox3.Controls.Add(Me.forceYGapSwitch)
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.singleWidthTxt)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.singleHeightTxt)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 150)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.Text = "Print Style"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.xQtyTxt)
        Me.Panel1.Controls.Add(Me.cusXpcslb)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.yQtyTxt)
        Me.Panel1.Controls.Add(Me.cusYpcslb)
        Me.Panel1.Controls.Add(Me.minusQtyBtn)
        Me.Panel1.Controls.Add(Me.reCalBtn)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.customYcopyNumTxt)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.cutomBottomSepratorCk)
        Me.Panel1.Location = New System.Drawing.Point(4, 96)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 50)
        Me.Panel1.TabIndex = 14
        '
        'forceXgapSwitch
        '
        Me.forceXgapSwitch.AutoSize = True
        Me.forceXgapSwitch.Location = New System.Drawing.Point(232, 44)
        Me.forceXgapSwitch.Name = "forceXgapSwitch"
        Me.forceXgapSwitch.Size = New System.Drawing.Size(70, 20)
        Me.forceXgapSwitch.TabIndex = 15
        Me.forceXgapSwitch.Text = "Force X"
        Me.forceXgapSwitch.UseVisualStyleBackColor = True
        '
        'forceYGapSwitch
        '
        Me.forceYGapSwitch.AutoSize = True
        Me.forceYGapSwitch.Location = New System.Drawing.Point(306, 44)
        Me.forceYGapSwitch.Name = "forceYGapSwitch"
        Me.forceYGapSwitch.Size = New System.Drawing.Size(70, 20)
        Me.forceYGapSwitch.TabIndex = 16
        Me.forceYGapSwitch.Text = "Force Y"
        Me.forceYGapSwitch.UseVisualStyleBackColor = True
        '
        'pickWishBtn
        '
        Me.pickWishBtn.Location = New System.Drawing.Point(6, 70)
        Me.pickWishBtn.Name = "pickWishBtn"
        Me.pickWishBtn.Size = New System.Drawing.Size(80, 22)
        Me.pickWishBtn.TabIndex = 22
        Me.pickWishBtn.Text = "PicWish BG"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Location = New System.Drawing.Point(120, 70)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(80, 22)
        Me.SimpleButton17.TabIndex = 23
        Me.SimpleButton17.Text = "Remove BG"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(174, 44)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 20)
        Me.Label65.TabIndex = 24
        Me.Label65.Text = "Rotate"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cardBtn)
        Me.PanelControl2.Controls.Add(Me.cardPreViewCb)
        Me.PanelControl2.Controls.Add(Me.outCardPdfCb)
        Me.PanelControl2.Controls.Add(Me.pickWishLoading)
        Me.PanelControl2.Controls.Add(Me.saveFileMsgTxt)
        Me.PanelControl2.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(2, 538)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(376, 80)
        Me.PanelControl2.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.customBgSelectCpe)
        Me.PanelControl1.Controls.Add(Me.valrodexLogoShowCb)
        Me.PanelControl1.Controls.Add(Me.WaitDesignCb)
        Me.PanelControl1.Controls.Add(Me.Label75)
        Me.PanelControl1.Controls.Add(Me.TrackBarControl1)
        Me.PanelControl1.Controls.Add(Me.customImageSizeTxt)
        Me.PanelControl1.Location = New System.Drawing.Point(2, 446)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(376, 80)
        Me.PanelControl1.TabIndex = 4
        '
        'OrderLoading
        '
        Me.OrderLoading.Location = New System.Drawing.Point(330, 250)
        Me.OrderLoading.Name = "OrderLoading"
        Me.OrderLoading.Caption = "Please Wait"
        Me.OrderLoading.Description = "Loading ..."
        Me.OrderLoading.Size = New System.Drawing.Size(250, 60)
        Me.OrderLoading.TabIndex = 0
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(2, 528)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(376, 8)
        Me.SeparatorControl1.TabIndex = 5
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(4, 60)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(360, 8)
        Me.SeparatorControl2.TabIndex = 1
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Location = New System.Drawing.Point(4, 780)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(940, 8)
        Me.SeparatorControl3.TabIndex = 5
        '
        'SellerNoteTxt1
        '
        Me.SellerNoteTxt1.Location = New System.Drawing.Point(6, 26)
        Me.SellerNoteTxt1.Name = "SellerNoteTxt1"
        Me.SellerNoteTxt1.Size = New System.Drawing.Size(455, 50)
        Me.SellerNoteTxt1.TabIndex = 2
        Me.SellerNoteTxt1.Visible = False
        '
        'customProductPnl
        '
        Me.customProductPnl.Controls.Add(Me.Label85)
        Me.customProductPnl.Controls.Add(Me.customProductSkuTxt)
        Me.customProductPnl.Controls.Add(Me.customSkuInfoBtn)
        Me.customProductPnl.Controls.Add(Me.Label76)
        Me.customProductPnl.Controls.Add(Me.customItemQtyTxt)
        Me.customProductPnl.Controls.Add(Me.Label84)
        Me.customProductPnl.Controls.Add(Me.cusColorTxt)
        Me.customProductPnl.Controls.Add(Me.autoMatchCb)
        Me.customProductPnl.Controls.Add(Me.Label82)
        Me.customProductPnl.Controls.Add(Me.cusTitle)
        Me.customProductPnl.Location = New System.Drawing.Point(4, 16)
        Me.customProductPnl.Name = "customProductPnl"
        Me.customProductPnl.Size = New System.Drawing.Size(312, 110)
        Me.customProductPnl.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(630, 156)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(2, 2)
        Me.Panel2.TabIndex = 6
        '
        'BGPDeleteBtn
        '
        Me.BGPDeleteBtn.Location = New System.Drawing.Point(90, 70)
        Me.BGPDeleteBtn.Name = "BGPDeleteBtn"
        Me.BGPDeleteBtn.Size = New System.Drawing.Size(26, 22)
        Me.BGPDeleteBtn.TabIndex = 25
        Me.BGPDeleteBtn.Text = "x"
        '
        'deleteImproveBtn
        '
        Me.deleteImproveBtn.Location = New System.Drawing.Point(278, 70)
        Me.deleteImproveBtn.Name = "deleteImproveBtn"
        Me.deleteImproveBtn.Size = New System.Drawing.Size(26, 22)
        Me.deleteImproveBtn.TabIndex = 26
        Me.deleteImproveBtn.Text = "x"
        '
        'forceCb
        '
        Me.forceCb.AutoSize = True
        Me.forceCb.Location = New System.Drawing.Point(100, 174)
        Me.forceCb.Name = "forceCb"
        Me.forceCb.Size = New System.Drawing.Size(56, 20)
        Me.forceCb.TabIndex = 27
        Me.forceCb.Text = "Force"
        Me.forceCb.UseVisualStyleBackColor = True
        '
        'GridColumn85
        '
        Me.GridColumn85.Caption = "Img W"
        Me.GridColumn85.FieldName = "originalImgWidth"
        Me.GridColumn85.Name = "GridColumn85"
        Me.GridColumn85.OptionsColumn.AllowEdit = False
        Me.GridColumn85.Visible = False
        Me.GridColumn85.Width = 80
        '
        'GridColumn86
        '
        Me.GridColumn86.Caption = "Img H"
        Me.GridColumn86.FieldName = "originalImgHeight"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.OptionsColumn.AllowEdit = False
        Me.GridColumn86.Visible = False
        Me.GridColumn86.Width = 80
        '
        'GridColumn87
        '
        Me.GridColumn87.Caption = "Scale X"
        Me.GridColumn87.FieldName = "scaleX"
        Me.GridColumn87.Name = "GridColumn87"
        Me.GridColumn87.OptionsColumn.AllowEdit = False
        Me.GridColumn87.Visible = False
        Me.GridColumn87.Width = 80
        '
        'GridColumn88
        '
        Me.GridColumn88.Caption = "Scale Y"
        Me.GridColumn88.FieldName = "scaleY"
        Me.GridColumn88.Name = "GridColumn88"
        Me.GridColumn88.OptionsColumn.AllowEdit = False
        Me.GridColumn88.Visible = False
        Me.GridColumn88.Width = 80
        '
        'openTemPsdBtn
        '
        Me.openTemPsdBtn.Location = New System.Drawing.Point(238, 18)
        Me.openTemPsdBtn.Name = "openTemPsdBtn"
        Me.openTemPsdBtn.Size = New System.Drawing.Size(70, 22)
        Me.openTemPsdBtn.TabIndex = 28
        Me.openTemPsdBtn.Text = "Open PSD"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Location = New System.Drawing.Point(174, 96)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(70, 22)
        Me.SimpleButton13.TabIndex = 29
        Me.SimpleButton13.Text = "Original"
        '
        'pickWishLoading
        '
        Me.pickWishLoading.Location = New System.Drawing.Point(228, 4)
        Me.pickWishLoading.Name = "pickWishLoading"
        Me.pickWishLoading.Caption = "Please Wait"
        Me.pickWishLoading.Description = "Loading ..."
        Me.pickWishLoading.Size = New System.Drawing.Size(140, 30)
        Me.pickWishLoading.TabIndex = 2
        '
        'ResolutionBtn
        '
        Me.ResolutionBtn.Location = New System.Drawing.Point(90, 96)
        Me.ResolutionBtn.Name = "ResolutionBtn"
        Me.ResolutionBtn.Size = New System.Drawing.Size(80, 22)
        Me.ResolutionBtn.TabIndex = 30
        Me.ResolutionBtn.Text = "Resolution"
        '
        'bgRemovedBtn
        '
        Me.bgRemovedBtn.Location = New System.Drawing.Point(6, 96)
        Me.bgRemovedBtn.Name = "bgRemovedBtn"
        Me.bgRemovedBtn.Size = New System.Drawing.Size(80, 22)
        Me.bgRemovedBtn.TabIndex = 31
        Me.bgRemovedBtn.Text = "BG Removed"
        '
        'GridColumn90
        '
        Me.GridColumn90.Caption = "Note"
        Me.GridColumn90.FieldName = "note"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.OptionsColumn.AllowEdit = False
        Me.GridColumn90.Visible = False
        Me.GridColumn90.Width = 80
        '
        'GridColumn89
        '
        Me.GridColumn89.Caption = "Available"
        Me.GridColumn89.FieldName = "availableQty"
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.OptionsColumn.AllowEdit = False
        Me.GridColumn89.Visible = False
        Me.GridColumn89.Width = 80
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Location = New System.Drawing.Point(308, 70)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(60, 22)
        Me.SimpleButton18.TabIndex = 32
        Me.SimpleButton18.Text = "Adobe"
        '
        'adobeExpressPnl
        '
        Me.adobeExpressPnl.Controls.Add(Me.ControlContainer20)
        Me.adobeExpressPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.adobeExpressPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.adobeExpressPnl.FloatSize = New System.Drawing.Size(1000, 700)
        Me.adobeExpressPnl.ID = New System.Guid("6af69316-1d3d-5b26-abb5-39cb2dd6bf2e")
        Me.adobeExpressPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.adobeExpressPnl.Name = "adobeExpressPnl"
        Me.adobeExpressPnl.OriginalSize = New System.Drawing.Size(1000, 700)
        Me.adobeExpressPnl.SavedIndex = 0
        Me.adobeExpressPnl.Size = New System.Drawing.Size(1000, 700)
        Me.adobeExpressPnl.Text = "Adobe Express"
        Me.adobeExpressPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer20
        '
        Me.ControlContainer20.Controls.Add(Me.WebView21)
        Me.ControlContainer20.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer20.Name = "ControlContainer20"
        Me.ControlContainer20.Size = New System.Drawing.Size(992, 672)
        Me.ControlContainer20.TabIndex = 0
        '
        'WebView21
        '
        Me.WebView21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView21.Location = New System.Drawing.Point(0, 0)
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(992, 672)
        Me.WebView21.TabIndex = 0
        Me.WebView21.ZoomFactor = 1.0R
        '
        'temp2Cb
        '
        Me.temp2Cb.AutoSize = True
        Me.temp2Cb.Location = New System.Drawing.Point(312, 18)
        Me.temp2Cb.Name = "temp2Cb"
        Me.temp2Cb.Size = New System.Drawing.Size(50, 20)
        Me.temp2Cb.TabIndex = 33
        Me.temp2Cb.Text = "T2"
        Me.temp2Cb.UseVisualStyleBackColor = True
        '
        'outputDesignEditBtn
        '
        Me.outputDesignEditBtn.Location = New System.Drawing.Point(90, 204)
        Me.outputDesignEditBtn.Name = "outputDesignEditBtn"
        Me.outputDesignEditBtn.Size = New System.Drawing.Size(80, 22)
        Me.outputDesignEditBtn.TabIndex = 34
        Me.outputDesignEditBtn.Text = "Edit Design"
        '
        'retryPaymentBtn
        '
        Me.retryPaymentBtn.Location = New System.Drawing.Point(573, 124)
        Me.retryPaymentBtn.Name = "retryPaymentBtn"
        Me.retryPaymentBtn.Size = New System.Drawing.Size(100, 22)
        Me.retryPaymentBtn.TabIndex = 51
        Me.retryPaymentBtn.Text = "Retry Payment"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(370, 124)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(1, 20)
        Me.Label68.TabIndex = 52
        Me.Label68.Text = ""
        '
        'totalAmountTxt
        '
        Me.totalAmountTxt.Location = New System.Drawing.Point(70, 124)
        Me.totalAmountTxt.Name = "totalAmountTxt"
        Me.totalAmountTxt.Size = New System.Drawing.Size(70, 20)
        Me.totalAmountTxt.TabIndex = 53
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(144, 124)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 20)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = "Tax:"
        '
        'taxAmountTxt
        '
        Me.taxAmountTxt.Location = New System.Drawing.Point(178, 124)
        Me.taxAmountTxt.Name = "taxAmountTxt"
        Me.taxAmountTxt.Size = New System.Drawing.Size(60, 20)
        Me.taxAmountTxt.TabIndex = 55
        '
        'serviceReuqestTxt
        '
        Me.serviceReuqestTxt.AutoSize = True
        Me.serviceReuqestTxt.Location = New System.Drawing.Point(550, 222)
        Me.serviceReuqestTxt.Name = "serviceReuqestTxt"
        Me.serviceReuqestTxt.Size = New System.Drawing.Size(200, 16)
        Me.serviceReuqestTxt.TabIndex = 56
        Me.serviceReuqestTxt.Text = ""
        '
        'GridColumn91
        '
        Me.GridColumn91.Caption = "Carrier"
        Me.GridColumn91.FieldName = "carrierName"
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.Visible = True
        Me.GridColumn91.VisibleIndex = 2
        Me.GridColumn91.Width = 80
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Location = New System.Drawing.Point(324, 92)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(40, 22)
        Me.SimpleButton19.TabIndex = 36
        Me.SimpleButton19.Text = "182"
        '
        'amazonPnl
        '
        Me.amazonPnl.Controls.Add(Me.ControlContainer21)
        Me.amazonPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.amazonPnl.FloatLocation = New System.Drawing.Point(200, 150)
        Me.amazonPnl.FloatSize = New System.Drawing.Size(800, 560)
        Me.amazonPnl.ID = New System.Guid("f71c6ea9-83b4-5edc-998c-fca3b1538f95")
        Me.amazonPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.amazonPnl.Name = "amazonPnl"
        Me.amazonPnl.OriginalSize = New System.Drawing.Size(800, 560)
        Me.amazonPnl.SavedIndex = 0
        Me.amazonPnl.Size = New System.Drawing.Size(800, 560)
        Me.amazonPnl.Text = "Amazon"
        Me.amazonPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer21
        '
        Me.ControlContainer21.Controls.Add(Me.AmazonPnl1)
        Me.ControlContainer21.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer21.Name = "ControlContainer21"
        Me.ControlContainer21.Size = New System.Drawing.Size(792, 532)
        Me.ControlContainer21.TabIndex = 0
        '
        'AmazonPnl1
        '
        Me.AmazonPnl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmazonPnl1.Location = New System.Drawing.Point(0, 0)
        Me.AmazonPnl1.Name = "AmazonPnl1"
        Me.AmazonPnl1.Size = New System.Drawing.Size(792, 532)
        Me.AmazonPnl1.TabIndex = 0
        '
        'amazonPnlBtn
        '
        Me.amazonPnlBtn.Location = New System.Drawing.Point(578, 152)
        Me.amazonPnlBtn.Name = "amazonPnlBtn"
        Me.amazonPnlBtn.Size = New System.Drawing.Size(70, 22)
        Me.amazonPnlBtn.TabIndex = 57
        Me.amazonPnlBtn.Text = "Amazon"
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Location = New System.Drawing.Point(184, 122)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(80, 22)
        Me.SimpleButton20.TabIndex = 35
        Me.SimpleButton20.Text = "Copy Item Id"
        '
        'cardBtn
        '
        Me.cardBtn.Location = New System.Drawing.Point(6, 4)
        Me.cardBtn.Name = "cardBtn"
        Me.cardBtn.Size = New System.Drawing.Size(80, 22)
        Me.cardBtn.TabIndex = 3
        Me.cardBtn.Text = "Dog Card"
        '
        'cardPreViewCb
        '
        Me.cardPreViewCb.AutoSize = True
        Me.cardPreViewCb.Location = New System.Drawing.Point(90, 4)
        Me.cardPreViewCb.Name = "cardPreViewCb"
        Me.cardPreViewCb.Size = New System.Drawing.Size(70, 20)
        Me.cardPreViewCb.TabIndex = 4
        Me.cardPreViewCb.Text = "Preview"
        Me.cardPreViewCb.UseVisualStyleBackColor = True
        '
        'outCardPdfCb
        '
        Me.outCardPdfCb.AutoSize = True
        Me.outCardPdfCb.Location = New System.Drawing.Point(164, 4)
        Me.outCardPdfCb.Name = "outCardPdfCb"
        Me.outCardPdfCb.Size = New System.Drawing.Size(60, 20)
        Me.outCardPdfCb.TabIndex = 5
        Me.outCardPdfCb.Text = "PDF"
        Me.outCardPdfCb.UseVisualStyleBackColor = True
        '
        'order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1400, 734)
        Me.Controls.Add(Me.orderListDg)
        Me.Controls.Add(Me.orderPc)
        Me.Controls.Add(Me.searchBox)
        Me.Name = "order"
        Me.Text = "Order List"
        Me.ControlContainer21.ResumeLayout(False)
        Me.ControlContainer21.PerformLayout()
        Me.amazonPnl.ResumeLayout(False)
        CType(Me.taxAmountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalAmountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer20.ResumeLayout(False)
        Me.ControlContainer20.PerformLayout()
        Me.adobeExpressPnl.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.customProductPnl.ResumeLayout(False)
        Me.customProductPnl.PerformLayout()
        CType(Me.SellerNoteTxt1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.cusLeftPnl.ResumeLayout(False)
        Me.cusLeftPnl.PerformLayout()
        Me.cusRightPnl.ResumeLayout(False)
        Me.cusRightPnl.PerformLayout()
        Me.CusbottomPnl.ResumeLayout(False)
        Me.CusbottomPnl.PerformLayout()
        Me.cusSkuInfoPnl.ResumeLayout(False)
        Me.cusSkuInfoPnl.PerformLayout()
        CType(Me.skumatchLineItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer19.ResumeLayout(False)
        Me.ControlContainer19.PerformLayout()
        Me.skumatchFactorPnl.ResumeLayout(False)
        CType(Me.cusTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cusColorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.actualHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actualWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.xQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customProductSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customItemQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.customizationPage.ResumeLayout(False)
        Me.customizationPage.PerformLayout()
        Me.orderDetailPage.ResumeLayout(False)
        Me.orderDetailPage.PerformLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        CType(Me.designSavePathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotateDegressTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.singleWidthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.singleHeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGapTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yGapTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxWidthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxHeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customYcopyNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customitemNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customPreImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customOrignalImgPe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customInfoGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer18.ResumeLayout(False)
        Me.ControlContainer18.PerformLayout()
        Me.orderViewer.ResumeLayout(False)
        Me.ControlContainer17.ResumeLayout(False)
        Me.ControlContainer17.PerformLayout()
        Me.ppPanel.ResumeLayout(False)
        CType(Me.orderStatusCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer16.ResumeLayout(False)
        Me.ControlContainer16.PerformLayout()
        Me.holdOrderPnl.ResumeLayout(False)
        Me.ControlContainer15.ResumeLayout(False)
        Me.ControlContainer15.PerformLayout()
        Me.refundPnl.ResumeLayout(False)
        Me.ControlContainer14.ResumeLayout(False)
        Me.ControlContainer14.PerformLayout()
        Me.cancelPnl.ResumeLayout(False)
        Me.ControlContainer13.ResumeLayout(False)
        Me.ControlContainer13.PerformLayout()
        Me.feedbackPnl.ResumeLayout(False)
        CType(Me.shipipngCostTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rWidthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rLengthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rHeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stateTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer12.ResumeLayout(False)
        Me.ControlContainer12.PerformLayout()
        Me.skuInfoPanel.ResumeLayout(False)
        CType(Me.manuallyoIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MannullyTrackingNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mCarrierIdCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer11.ResumeLayout(False)
        Me.ControlContainer11.PerformLayout()
        Me.setAsShippedPanel.ResumeLayout(False)
        Me.ControlContainer10.ResumeLayout(False)
        Me.ControlContainer10.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.manualUploadTrackingPanel.ResumeLayout(False)
        CType(Me.OrderNotME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verifiedImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pdfChecked.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.quickReplySl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsStoreId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsContent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer9.ResumeLayout(False)
        Me.ControlContainer9.PerformLayout()
        Me.smsPanel.ResumeLayout(False)
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.returnCariierList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.returnWeightOzTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.returnWeightPoundTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        Me.GroupControl14.PerformLayout()
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        Me.createReturnLabelPanel.ResumeLayout(False)
        CType(Me.RecordIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer8.ResumeLayout(False)
        Me.ControlContainer8.PerformLayout()
        Me.orderDetailPanel.ResumeLayout(False)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orignalList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goodsVeriImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IventoryVerifyImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.EditAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResidentialImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.showMapBTN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewAddrMe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressVeriImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fulfillmentLogGC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.logGc.ResumeLayout(False)
        Me.logGc.PerformLayout()
        CType(Me.shippingVeriImg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgenericStatusName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.RpaymentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.innerOidTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rusername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rorderId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcreationDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RnameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emailTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderDetaiGroupbox.ResumeLayout(False)
        Me.orderDetaiGroupbox.PerformLayout()
        CType(Me.SellerOrderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        CType(Me.msgBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer7.ResumeLayout(False)
        Me.ControlContainer7.PerformLayout()
        Me.sellerNoteDetailPanel.ResumeLayout(False)
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        Me.ControlContainer6.ResumeLayout(False)
        Me.ControlContainer6.PerformLayout()
        Me.sellerOrderNotePanel.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SplitMainOrderIDTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer5.ResumeLayout(False)
        Me.ControlContainer5.PerformLayout()
        Me.orderSplitPnl.ResumeLayout(False)
        Me.ordercms.ResumeLayout(False)
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.msgReceiver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgSkuId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer4.ResumeLayout(False)
        Me.ControlContainer4.PerformLayout()
        Me.msgPanel.ResumeLayout(False)
        Me.printBtnCms.ResumeLayout(False)
        CType(Me.sortBylist.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackingNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.printNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        Me.Notepanel.ResumeLayout(False)
        Me.GoodsContext.ResumeLayout(False)
        Me.orderListContext.ResumeLayout(False)
        Me.fufilment.ResumeLayout(False)
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderPc.ResumeLayout(False)
        Me.orderPc.PerformLayout()
        CType(Me.phonenumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Address1Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.address2Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zipTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaOrderId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ControlContainer2.ResumeLayout(False)
        Me.ControlContainer2.PerformLayout()
        Me.reviseAddrPanal.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        Me.map.ResumeLayout(False)
        CType(Me.storenameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OldquantityTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orignalSkuPanel.ResumeLayout(False)
        Me.orignalSkuPanel.PerformLayout()
        CType(Me.searchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        Me.SkuPanel.ResumeLayout(False)
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderListDg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addressLine1TxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emailTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.titleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneNumberTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarketorderIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fullNameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usernameTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.salesRecordReferenceTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.searchBox.ResumeLayout(False)
        Me.searchBox.PerformLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

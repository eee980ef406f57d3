Partial Class Index
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Index))
        Dim PushTransition1 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.AddProductButton = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ProductListButton = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockingMenuItem1 = New DevExpress.XtraBars.BarDockingMenuItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.StoreEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.MarketIdEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.downloadBymarketIdbtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.SkinRibbonGalleryBarItem1 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.createNewOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.poPlanBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.shippingDimensionListBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.testBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem84 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.itemIdText = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.importBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup46 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage14 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup48 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup49 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage11 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup37 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup38 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup39 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup40 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup34 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup36 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup42 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup41 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ebayItemIdTxt = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup43 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage12 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup45 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup44 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage10 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage13 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup47 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.TabbedView1 = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView(Me.components)
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.MsgManagement = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.msgCount = New DevExpress.XtraEditors.LabelControl()
        Me.pageStrTxt = New System.Windows.Forms.Label()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.MsgPageTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.titleTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.msgStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bulkMsgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.flagCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.msgIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.seachBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.StoresLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.storeName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Storechannel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.bodytextTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SrcBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.zalritorMsgGrid = New DevExpress.XtraGrid.GridControl()
        Me.MessageDrop = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowOrderDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderdownload = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.zenbetecDownloadBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.iOrderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.pasteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderlistTxt = New System.Windows.Forms.RichTextBox()
        Me.storelistLu = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.downordersBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.smsPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.smsType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.smsOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.smsKeyword = New DevExpress.XtraEditors.TextEdit()
        Me.smSendToTxt = New DevExpress.XtraEditors.LabelControl()
        Me.smsPhoneNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.smsMsgId = New DevExpress.XtraEditors.TextEdit()
        Me.txtMsgSearchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.textMsgGroup = New DevExpress.XtraEditors.GroupControl()
        Me.smsGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowMsgFromThisNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplyMessage回复信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.replyTxtMsgPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Textmessage1 = New CallaLia.textmessage()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.titleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.itemIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.linksGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.inSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.removeStatusCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.invNoticeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.invNoticeDg = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.msgDetailGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.msgListGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.scaleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.RibbonPageGroup50 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem88 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.MsgManagement.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsgPageTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.titleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flagCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoresLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bodytextTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zalritorMsgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MessageDrop.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderdownload.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.iOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storelistLu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.smsPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.smsType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsKeyword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsMsgId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textMsgGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.textMsgGroup.SuspendLayout()
        CType(Me.smsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.replyTxtMsgPnl.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.titleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linksGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeStatusCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.invNoticeDg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.msgDetailGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.msgListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.AutoSizeItems = True
        Me.RibbonControl.ExpandCollapseItem.CloseRadialMenuOnItemClick = True
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.AddProductButton, Me.BarButtonItem2, Me.ProductListButton, Me.BarButtonItem1, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem8, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarSubItem1, Me.BarButtonItem14, Me.BarDockingMenuItem1, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.StoreEdit, Me.BarEditItem2, Me.MarketIdEdit, Me.downloadBymarketIdbtn, Me.BarEditItem1, Me.BarEditItem3, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.SkinRibbonGalleryBarItem1, Me.BarButtonItem37, Me.BarButtonItem17, Me.createNewOrder, Me.BarButtonItem39, Me.BarButtonItem38, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.poPlanBtn, Me.BarButtonItem53, Me.shippingDimensionListBtn, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.testBtn, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem63, Me.BarButtonItem64, Me.BarButtonItem65, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem75, Me.BarButtonItem76, Me.BarButtonItem77, Me.BarButtonItem78, Me.BarButtonItem79, Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem82, Me.BarButtonItem83, Me.BarButtonItem84, Me.BarButtonItem85, Me.BarButtonItem86, Me.itemIdText, Me.BarButtonItem87, Me.importBtn, Me.BarButtonItem88})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 106
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsTouch.ShowTouchUISelectorInQAT = True
        Me.RibbonControl.OptionsTouch.TouchUI = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory1})
        Me.RibbonControl.PopupShowMode = DevExpress.XtraBars.PopupShowMode.Inplace
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemTextEdit2, Me.RepositoryItemProgressBar1, Me.RepositoryItemProgressBar2, Me.RepositoryItemTextEdit3})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl.Size = New System.Drawing.Size(1930, 151)
        '
        'AddProductButton
        '
        Me.AddProductButton.Caption = "New Product"
        Me.AddProductButton.Id = 4
        Me.AddProductButton.ImageOptions.Image = CType(resources.GetObject("AddProductButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddProductButton.ImageOptions.LargeImage = CType(resources.GetObject("AddProductButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.AddProductButton.Name = "AddProductButton"
        Me.AddProductButton.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "setting"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'ProductListButton
        '
        Me.ProductListButton.Caption = "Product List"
        Me.ProductListButton.Id = 6
        Me.ProductListButton.ImageOptions.Image = CType(resources.GetObject("ProductListButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ProductListButton.ImageOptions.LargeImage = CType(resources.GetObject("ProductListButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ProductListButton.Name = "ProductListButton"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "po detail"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "setting"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "HtmlGenerator"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Inventory Entry"
        Me.BarButtonItem8.Id = 6
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Order List"
        Me.BarButtonItem11.Id = 7
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Zalritor"
        Me.BarButtonItem12.Id = 8
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem1.Id = 9
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "scale"
        Me.BarButtonItem14.Id = 11
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarDockingMenuItem1
        '
        Me.BarDockingMenuItem1.Caption = "BarDockingMenuItem1"
        Me.BarDockingMenuItem1.Id = 12
        Me.BarDockingMenuItem1.Name = "BarDockingMenuItem1"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "QuameDex"
        Me.BarButtonItem15.Id = 13
        Me.BarButtonItem15.ImageOptions.Image = CType(resources.GetObject("BarButtonItem15.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem15.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem15.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "QuameDex"
        Me.BarButtonItem16.Id = 14
        Me.BarButtonItem16.ImageOptions.Image = CType(resources.GetObject("BarButtonItem16.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem16.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem16.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "product logs"
        Me.BarButtonItem18.Id = 16
        Me.BarButtonItem18.ImageOptions.Image = CType(resources.GetObject("BarButtonItem18.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem18.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem18.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Inventory Log"
        Me.BarButtonItem19.Id = 17
        Me.BarButtonItem19.ImageOptions.Image = CType(resources.GetObject("BarButtonItem19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "shipments List"
        Me.BarButtonItem20.Id = 18
        Me.BarButtonItem20.ImageOptions.Image = CType(resources.GetObject("BarButtonItem20.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem20.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem20.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "USPS Pick Up"
        Me.BarButtonItem21.Id = 19
        Me.BarButtonItem21.ImageOptions.Image = CType(resources.GetObject("BarButtonItem21.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem21.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem21.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Void Label List"
        Me.BarButtonItem22.Id = 20
        Me.BarButtonItem22.ImageOptions.Image = CType(resources.GetObject("BarButtonItem22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem22.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem22.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "quote"
        Me.BarButtonItem23.Id = 21
        Me.BarButtonItem23.ImageOptions.Image = CType(resources.GetObject("BarButtonItem23.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem23.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Scan Form"
        Me.BarButtonItem24.Id = 22
        Me.BarButtonItem24.ImageOptions.Image = CType(resources.GetObject("BarButtonItem24.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem24.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem24.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "eBay Stores"
        Me.BarButtonItem25.Id = 23
        Me.BarButtonItem25.ImageOptions.Image = CType(resources.GetObject("BarButtonItem25.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem25.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem25.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "ZenveLor"
        Me.BarButtonItem26.Id = 24
        Me.BarButtonItem26.ImageOptions.Image = CType(resources.GetObject("BarButtonItem26.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem26.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'StoreEdit
        '
        Me.StoreEdit.Caption = "Store:"
        Me.StoreEdit.Edit = Me.RepositoryItemComboBox1
        Me.StoreEdit.Id = 25
        Me.StoreEdit.ImageOptions.Image = CType(resources.GetObject("StoreEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.StoreEdit.ImageOptions.LargeImage = CType(resources.GetObject("StoreEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.StoreEdit.Name = "StoreEdit"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"zalritor", "quamedex", "elnodex"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemComboBox2
        Me.BarEditItem2.Id = 26
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'MarketIdEdit
        '
        Me.MarketIdEdit.Caption = "Market Order Id"
        Me.MarketIdEdit.Edit = Me.RepositoryItemTextEdit1
        Me.MarketIdEdit.Id = 27
        Me.MarketIdEdit.ImageOptions.Image = CType(resources.GetObject("MarketIdEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.MarketIdEdit.ImageOptions.LargeImage = CType(resources.GetObject("MarketIdEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.MarketIdEdit.Name = "MarketIdEdit"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'downloadBymarketIdbtn
        '
        Me.downloadBymarketIdbtn.Caption = "download"
        Me.downloadBymarketIdbtn.Id = 28
        Me.downloadBymarketIdbtn.ImageOptions.Image = CType(resources.GetObject("downloadBymarketIdbtn.ImageOptions.Image"), System.Drawing.Image)
        Me.downloadBymarketIdbtn.ImageOptions.LargeImage = CType(resources.GetObject("downloadBymarketIdbtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.downloadBymarketIdbtn.Name = "downloadBymarketIdbtn"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "zalriTorPressbar"
        Me.BarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.BarEditItem1.Id = 29
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemProgressBar1
        Me.BarEditItem3.Id = 30
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "ebayTracking"
        Me.BarButtonItem27.Id = 31
        Me.BarButtonItem27.ImageOptions.Image = CType(resources.GetObject("BarButtonItem27.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem27.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem27.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "PO list"
        Me.BarButtonItem28.Id = 32
        Me.BarButtonItem28.ImageOptions.Image = CType(resources.GetObject("BarButtonItem28.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem28.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem28.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem28.Name = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "batch Management"
        Me.BarButtonItem29.Id = 33
        Me.BarButtonItem29.ImageOptions.Image = CType(resources.GetObject("BarButtonItem29.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem29.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem29.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "NORDATO"
        Me.BarButtonItem30.Id = 34
        Me.BarButtonItem30.ImageOptions.Image = CType(resources.GetObject("BarButtonItem30.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem30.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem30.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "SKU"
        Me.BarButtonItem31.Id = 35
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "matchTool"
        Me.BarButtonItem32.Id = 36
        Me.BarButtonItem32.ImageOptions.Image = CType(resources.GetObject("BarButtonItem32.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem32.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem32.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem32.Name = "BarButtonItem32"
        Me.BarButtonItem32.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "addEtsyStore"
        Me.BarButtonItem33.Id = 37
        Me.BarButtonItem33.ImageOptions.Image = CType(resources.GetObject("BarButtonItem33.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem33.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem33.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "Picking list"
        Me.BarButtonItem34.Id = 38
        Me.BarButtonItem34.ImageOptions.Image = CType(resources.GetObject("BarButtonItem34.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem34.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem34.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem34.Name = "BarButtonItem34"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "Scan Print"
        Me.BarButtonItem35.Id = 39
        Me.BarButtonItem35.ImageOptions.Image = CType(resources.GetObject("BarButtonItem35.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem35.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem35.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "melnetec"
        Me.BarButtonItem36.Id = 40
        Me.BarButtonItem36.ImageOptions.Image = CType(resources.GetObject("BarButtonItem36.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem36.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem36.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem36.Name = "BarButtonItem36"
        '
        'SkinRibbonGalleryBarItem1
        '
        Me.SkinRibbonGalleryBarItem1.Caption = "SkinRibbonGalleryBarItem1"
        Me.SkinRibbonGalleryBarItem1.Id = 44
        Me.SkinRibbonGalleryBarItem1.Name = "SkinRibbonGalleryBarItem1"
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "All Stores"
        Me.BarButtonItem37.Id = 45
        Me.BarButtonItem37.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem37.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem37.Name = "BarButtonItem37"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "products"
        Me.BarButtonItem17.Id = 46
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'createNewOrder
        '
        Me.createNewOrder.Caption = "新建订单"
        Me.createNewOrder.Id = 47
        Me.createNewOrder.ImageOptions.Image = CType(resources.GetObject("createNewOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.createNewOrder.ImageOptions.LargeImage = CType(resources.GetObject("createNewOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.createNewOrder.Name = "createNewOrder"
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = " 订单列表"
        Me.BarButtonItem39.Id = 48
        Me.BarButtonItem39.ImageOptions.Image = CType(resources.GetObject("BarButtonItem39.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem39.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem39.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem39.Name = "BarButtonItem39"
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "称重包裹"
        Me.BarButtonItem38.Id = 49
        Me.BarButtonItem38.ImageOptions.Image = CType(resources.GetObject("BarButtonItem38.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem38.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem38.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem38.Name = "BarButtonItem38"
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "备案商品管理"
        Me.BarButtonItem40.Id = 50
        Me.BarButtonItem40.ImageOptions.Image = CType(resources.GetObject("BarButtonItem40.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem40.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem40.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem40.Name = "BarButtonItem40"
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "等待备案商品"
        Me.BarButtonItem41.Id = 51
        Me.BarButtonItem41.ImageOptions.Image = CType(resources.GetObject("BarButtonItem41.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem41.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem41.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem41.Name = "BarButtonItem41"
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "无身份证订单"
        Me.BarButtonItem42.Id = 52
        Me.BarButtonItem42.ImageOptions.Image = CType(resources.GetObject("BarButtonItem42.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem42.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem42.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem42.Name = "BarButtonItem42"
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "增加身份证信息"
        Me.BarButtonItem43.Id = 53
        Me.BarButtonItem43.ImageOptions.Image = CType(resources.GetObject("BarButtonItem43.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem43.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem43.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem43.Name = "BarButtonItem43"
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "申报数据导出"
        Me.BarButtonItem44.Id = 54
        Me.BarButtonItem44.ImageOptions.Image = CType(resources.GetObject("BarButtonItem44.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem44.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem44.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem44.Name = "BarButtonItem44"
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "获取EXP单号/Get ExpLabel"
        Me.BarButtonItem45.Id = 55
        Me.BarButtonItem45.ImageOptions.Image = CType(resources.GetObject("BarButtonItem45.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem45.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem45.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem45.Name = "BarButtonItem45"
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "Upload上传订单"
        Me.BarButtonItem46.Id = 56
        Me.BarButtonItem46.ImageOptions.Image = CType(resources.GetObject("BarButtonItem46.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem46.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem46.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem46.Name = "BarButtonItem46"
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "New Order"
        Me.BarButtonItem47.Id = 57
        Me.BarButtonItem47.ImageOptions.Image = CType(resources.GetObject("BarButtonItem47.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem47.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem47.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem47.Name = "BarButtonItem47"
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "Sales Statis"
        Me.BarButtonItem48.Id = 58
        Me.BarButtonItem48.ImageOptions.Image = CType(resources.GetObject("BarButtonItem48.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem48.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem48.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem48.Name = "BarButtonItem48"
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "findMissingOrder"
        Me.BarButtonItem49.Id = 59
        Me.BarButtonItem49.ImageOptions.Image = CType(resources.GetObject("BarButtonItem49.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem49.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem49.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem49.Name = "BarButtonItem49"
        '
        'BarButtonItem50
        '
        Me.BarButtonItem50.Caption = "create Po"
        Me.BarButtonItem50.Id = 60
        Me.BarButtonItem50.ImageOptions.Image = CType(resources.GetObject("BarButtonItem50.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem50.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem50.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem50.Name = "BarButtonItem50"
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "CHECK"
        Me.BarButtonItem51.Id = 61
        Me.BarButtonItem51.Name = "BarButtonItem51"
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "BarButtonItem52"
        Me.BarButtonItem52.Id = 62
        Me.BarButtonItem52.Name = "BarButtonItem52"
        '
        'poPlanBtn
        '
        Me.poPlanBtn.Caption = "New"
        Me.poPlanBtn.Id = 63
        Me.poPlanBtn.ImageOptions.Image = CType(resources.GetObject("poPlanBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.poPlanBtn.ImageOptions.LargeImage = CType(resources.GetObject("poPlanBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.poPlanBtn.Name = "poPlanBtn"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "new Po"
        Me.BarButtonItem53.Id = 64
        Me.BarButtonItem53.ImageOptions.Image = CType(resources.GetObject("BarButtonItem53.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem53.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem53.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem53.Name = "BarButtonItem53"
        '
        'shippingDimensionListBtn
        '
        Me.shippingDimensionListBtn.Caption = "Dimension List"
        Me.shippingDimensionListBtn.Id = 65
        Me.shippingDimensionListBtn.ImageOptions.Image = CType(resources.GetObject("shippingDimensionListBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.shippingDimensionListBtn.ImageOptions.LargeImage = CType(resources.GetObject("shippingDimensionListBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.shippingDimensionListBtn.Name = "shippingDimensionListBtn"
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "BarButtonItem54"
        Me.BarButtonItem54.Id = 66
        Me.BarButtonItem54.Name = "BarButtonItem54"
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "user 用户管理"
        Me.BarButtonItem55.Id = 67
        Me.BarButtonItem55.ImageOptions.Image = CType(resources.GetObject("BarButtonItem55.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem55.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem55.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem55.Name = "BarButtonItem55"
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "outBound Scan"
        Me.BarButtonItem56.Id = 68
        Me.BarButtonItem56.ImageOptions.Image = CType(resources.GetObject("BarButtonItem56.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem56.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem56.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem56.Name = "BarButtonItem56"
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "Bundles"
        Me.BarButtonItem57.Id = 69
        Me.BarButtonItem57.ImageOptions.Image = CType(resources.GetObject("BarButtonItem57.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem57.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem57.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem57.Name = "BarButtonItem57"
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Caption = "addNewRule"
        Me.BarButtonItem58.Id = 70
        Me.BarButtonItem58.ImageOptions.Image = CType(resources.GetObject("BarButtonItem58.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem58.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem58.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem58.Name = "BarButtonItem58"
        '
        'BarButtonItem59
        '
        Me.BarButtonItem59.Caption = "manage"
        Me.BarButtonItem59.Id = 71
        Me.BarButtonItem59.ImageOptions.Image = CType(resources.GetObject("BarButtonItem59.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem59.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem59.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem59.Name = "BarButtonItem59"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "product Location"
        Me.BarButtonItem60.Id = 72
        Me.BarButtonItem60.ImageOptions.Image = CType(resources.GetObject("BarButtonItem60.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem60.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem60.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem60.Name = "BarButtonItem60"
        '
        'testBtn
        '
        Me.testBtn.Caption = "testButton"
        Me.testBtn.Id = 73
        Me.testBtn.Name = "testBtn"
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "verifyLabel"
        Me.BarButtonItem61.Id = 74
        Me.BarButtonItem61.ImageOptions.Image = CType(resources.GetObject("BarButtonItem61.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem61.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem61.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem61.Name = "BarButtonItem61"
        '
        'BarButtonItem62
        '
        Me.BarButtonItem62.Caption = "Billing"
        Me.BarButtonItem62.Id = 75
        Me.BarButtonItem62.ImageOptions.Image = CType(resources.GetObject("BarButtonItem62.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem62.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem62.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem62.Name = "BarButtonItem62"
        '
        'BarButtonItem63
        '
        Me.BarButtonItem63.Caption = "ZENBETEC"
        Me.BarButtonItem63.Id = 76
        Me.BarButtonItem63.ImageOptions.ImageUri.Uri = "Pie"
        Me.BarButtonItem63.Name = "BarButtonItem63"
        '
        'BarButtonItem64
        '
        Me.BarButtonItem64.Caption = "cancellations"
        Me.BarButtonItem64.Id = 77
        Me.BarButtonItem64.ImageOptions.Image = CType(resources.GetObject("BarButtonItem64.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem64.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem64.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem64.Name = "BarButtonItem64"
        '
        'BarButtonItem65
        '
        Me.BarButtonItem65.Caption = "return"
        Me.BarButtonItem65.Id = 78
        Me.BarButtonItem65.ImageOptions.Image = CType(resources.GetObject("BarButtonItem65.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem65.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem65.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem65.Name = "BarButtonItem65"
        '
        'BarButtonItem66
        '
        Me.BarButtonItem66.Caption = "cases"
        Me.BarButtonItem66.Id = 79
        Me.BarButtonItem66.ImageOptions.Image = CType(resources.GetObject("BarButtonItem66.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem66.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem66.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem66.Name = "BarButtonItem66"
        '
        'BarButtonItem67
        '
        Me.BarButtonItem67.Caption = "Paymen Dispute"
        Me.BarButtonItem67.Id = 80
        Me.BarButtonItem67.ImageOptions.Image = CType(resources.GetObject("BarButtonItem67.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem67.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem67.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem67.Name = "BarButtonItem67"
        '
        'BarButtonItem68
        '
        Me.BarButtonItem68.Caption = "Claims"
        Me.BarButtonItem68.Id = 81
        Me.BarButtonItem68.ImageOptions.Image = CType(resources.GetObject("BarButtonItem68.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem68.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem68.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem68.Name = "BarButtonItem68"
        '
        'BarButtonItem69
        '
        Me.BarButtonItem69.Caption = "scanner"
        Me.BarButtonItem69.Id = 82
        Me.BarButtonItem69.ImageOptions.Image = CType(resources.GetObject("BarButtonItem69.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem69.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem69.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem69.Name = "BarButtonItem69"
        '
        'BarButtonItem70
        '
        Me.BarButtonItem70.Caption = "itemIds"
        Me.BarButtonItem70.Id = 84
        Me.BarButtonItem70.Name = "BarButtonItem70"
        '
        'BarButtonItem71
        '
        Me.BarButtonItem71.Caption = "BarButtonItem71"
        Me.BarButtonItem71.Id = 85
        Me.BarButtonItem71.Name = "BarButtonItem71"
        '
        'BarButtonItem72
        '
        Me.BarButtonItem72.Caption = "BarButtonItem72"
        Me.BarButtonItem72.Id = 86
        Me.BarButtonItem72.Name = "BarButtonItem72"
        '
        'BarButtonItem73
        '
        Me.BarButtonItem73.Caption = "item"
        Me.BarButtonItem73.Id = 87
        Me.BarButtonItem73.Name = "BarButtonItem73"
        '
        'BarButtonItem74
        '
        Me.BarButtonItem74.Caption = "ListItem"
        Me.BarButtonItem74.Id = 88
        Me.BarButtonItem74.ImageOptions.Image = CType(resources.GetObject("BarButtonItem74.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem74.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem74.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem74.Name = "BarButtonItem74"
        '
        'BarButtonItem75
        '
        Me.BarButtonItem75.Caption = "Feeds"
        Me.BarButtonItem75.Id = 89
        Me.BarButtonItem75.ImageOptions.Image = CType(resources.GetObject("BarButtonItem75.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem75.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem75.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem75.Name = "BarButtonItem75"
        '
        'BarButtonItem76
        '
        Me.BarButtonItem76.Caption = "Listings"
        Me.BarButtonItem76.Id = 90
        Me.BarButtonItem76.ImageOptions.Image = CType(resources.GetObject("BarButtonItem76.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem76.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem76.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem76.Name = "BarButtonItem76"
        '
        'BarButtonItem77
        '
        Me.BarButtonItem77.Caption = "FBA DTF Orders"
        Me.BarButtonItem77.Id = 91
        Me.BarButtonItem77.ImageOptions.Image = CType(resources.GetObject("BarButtonItem77.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem77.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem77.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem77.Name = "BarButtonItem77"
        '
        'BarButtonItem78
        '
        Me.BarButtonItem78.Caption = "Retail"
        Me.BarButtonItem78.Id = 92
        Me.BarButtonItem78.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem78.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem78.Name = "BarButtonItem78"
        '
        'BarButtonItem79
        '
        Me.BarButtonItem79.Caption = "Amazon Order"
        Me.BarButtonItem79.Id = 93
        Me.BarButtonItem79.ImageOptions.Image = CType(resources.GetObject("BarButtonItem79.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem79.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem79.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem79.Name = "BarButtonItem79"
        '
        'BarButtonItem80
        '
        Me.BarButtonItem80.Caption = "Tool"
        Me.BarButtonItem80.Id = 94
        Me.BarButtonItem80.ImageOptions.Image = CType(resources.GetObject("BarButtonItem80.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem80.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem80.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem80.Name = "BarButtonItem80"
        '
        'BarButtonItem81
        '
        Me.BarButtonItem81.Caption = "Invoice"
        Me.BarButtonItem81.Id = 95
        Me.BarButtonItem81.ImageOptions.Image = CType(resources.GetObject("BarButtonItem81.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem81.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem81.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem81.Name = "BarButtonItem81"
        '
        'BarButtonItem82
        '
        Me.BarButtonItem82.Caption = "BarButtonItem82"
        Me.BarButtonItem82.Id = 96
        Me.BarButtonItem82.Name = "BarButtonItem82"
        '
        'BarButtonItem83
        '
        Me.BarButtonItem83.Caption = "Image Combiner"
        Me.BarButtonItem83.Id = 98
        Me.BarButtonItem83.ImageOptions.Image = CType(resources.GetObject("BarButtonItem83.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem83.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem83.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem83.Name = "BarButtonItem83"
        '
        'BarButtonItem84
        '
        Me.BarButtonItem84.Caption = "Order Designer"
        Me.BarButtonItem84.Id = 99
        Me.BarButtonItem84.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem84.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem84.Name = "BarButtonItem84"
        '
        'BarButtonItem85
        '
        Me.BarButtonItem85.Caption = "Image Merge"
        Me.BarButtonItem85.Id = 100
        Me.BarButtonItem85.ImageOptions.Image = CType(resources.GetObject("BarButtonItem85.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem85.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem85.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem85.Name = "BarButtonItem85"
        '
        'BarButtonItem86
        '
        Me.BarButtonItem86.Caption = "text Msg"
        Me.BarButtonItem86.Id = 101
        Me.BarButtonItem86.ImageOptions.Image = CType(resources.GetObject("BarButtonItem86.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem86.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem86.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem86.Name = "BarButtonItem86"
        '
        'itemIdText
        '
        Me.itemIdText.Edit = Me.RepositoryItemTextEdit3
        Me.itemIdText.Id = 102
        Me.itemIdText.Name = "itemIdText"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        Me.RepositoryItemTextEdit3.NullText = "ebayItemId"
        '
        'BarButtonItem87
        '
        Me.BarButtonItem87.Caption = "submit"
        Me.BarButtonItem87.Id = 103
        Me.BarButtonItem87.ImageOptions.Image = CType(resources.GetObject("BarButtonItem87.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem87.Name = "BarButtonItem87"
        '
        'importBtn
        '
        Me.importBtn.Caption = "import Data"
        Me.importBtn.Id = 104
        Me.importBtn.Name = "importBtn"
        '
        'RibbonPageCategory1
        '
        Me.RibbonPageCategory1.Name = "RibbonPageCategory1"
        Me.RibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage4, Me.RibbonPage14, Me.RibbonPage11, Me.RibbonPage7, Me.RibbonPage2, Me.RibbonPage5, Me.RibbonPage1, Me.RibbonPage6, Me.RibbonPage9, Me.RibbonPage12, Me.RibbonPage10, Me.RibbonPage13, Me.RibbonPage3, Me.RibbonPage8})
        Me.RibbonPageCategory1.Text = "RibbonPageCategory1"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup19, Me.RibbonPageGroup10, Me.RibbonPageGroup11, Me.RibbonPageGroup20, Me.RibbonPageGroup26, Me.RibbonPageGroup46})
        Me.RibbonPage4.Image = CType(resources.GetObject("RibbonPage4.Image"), System.Drawing.Image)
        Me.RibbonPage4.ImageUri.Uri = "MoreLayoutOptions;Size32x32;Colored"
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Orders"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem78)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem81)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem47)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem79)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem82)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Order Information"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.Text = "Fufilment"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem63)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem49)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Sync Orders"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Etsy"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.Text = "Tools"
        '
        'RibbonPageGroup26
        '
        Me.RibbonPageGroup26.ImageUri.Uri = "Refresh"
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        Me.RibbonPageGroup26.Text = "EXP LABEL"
        Me.RibbonPageGroup26.Visible = False
        '
        'RibbonPageGroup46
        '
        Me.RibbonPageGroup46.ItemLinks.Add(Me.BarButtonItem77)
        Me.RibbonPageGroup46.Name = "RibbonPageGroup46"
        Me.RibbonPageGroup46.Text = "RibbonPageGroup46"
        '
        'RibbonPage14
        '
        Me.RibbonPage14.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup48, Me.RibbonPageGroup49, Me.RibbonPageGroup50})
        Me.RibbonPage14.Image = CType(resources.GetObject("RibbonPage14.Image"), System.Drawing.Image)
        Me.RibbonPage14.Name = "RibbonPage14"
        '
        'RibbonPageGroup48
        '
        Me.RibbonPageGroup48.ItemLinks.Add(Me.BarButtonItem84)
        Me.RibbonPageGroup48.ItemLinks.Add(Me.BarButtonItem85)
        Me.RibbonPageGroup48.Name = "RibbonPageGroup48"
        Me.RibbonPageGroup48.Text = "DTF"
        '
        'RibbonPageGroup49
        '
        Me.RibbonPageGroup49.ItemLinks.Add(Me.BarButtonItem86)
        Me.RibbonPageGroup49.Name = "RibbonPageGroup49"
        Me.RibbonPageGroup49.Text = "TextMsgOrders"
        '
        'RibbonPage11
        '
        Me.RibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup37, Me.RibbonPageGroup38, Me.RibbonPageGroup39, Me.RibbonPageGroup40})
        Me.RibbonPage11.Image = CType(resources.GetObject("RibbonPage11.Image"), System.Drawing.Image)
        Me.RibbonPage11.Name = "RibbonPage11"
        Me.RibbonPage11.Text = "Resolution"
        '
        'RibbonPageGroup37
        '
        Me.RibbonPageGroup37.ItemLinks.Add(Me.BarButtonItem64)
        Me.RibbonPageGroup37.Name = "RibbonPageGroup37"
        Me.RibbonPageGroup37.Text = "Cancellation"
        '
        'RibbonPageGroup38
        '
        Me.RibbonPageGroup38.ItemLinks.Add(Me.BarButtonItem65)
        Me.RibbonPageGroup38.Name = "RibbonPageGroup38"
        Me.RibbonPageGroup38.Text = "Return Management"
        '
        'RibbonPageGroup39
        '
        Me.RibbonPageGroup39.ItemLinks.Add(Me.BarButtonItem66)
        Me.RibbonPageGroup39.Name = "RibbonPageGroup39"
        Me.RibbonPageGroup39.Text = "ebay Case"
        '
        'RibbonPageGroup40
        '
        Me.RibbonPageGroup40.ItemLinks.Add(Me.BarButtonItem67)
        Me.RibbonPageGroup40.Name = "RibbonPageGroup40"
        Me.RibbonPageGroup40.Text = "PaymentDispute"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8, Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup32, Me.RibbonPageGroup34, Me.RibbonPageGroup36, Me.RibbonPageGroup42})
        Me.RibbonPage7.Image = CType(resources.GetObject("RibbonPage7.Image"), System.Drawing.Image)
        Me.RibbonPage7.ImageUri.Uri = "EditDataSource"
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Shipments"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem62)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem68)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.Glyph = CType(resources.GetObject("RibbonPageGroup14.Glyph"), System.Drawing.Image)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem21, True)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "USPS"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Quote"
        '
        'RibbonPageGroup32
        '
        Me.RibbonPageGroup32.ItemLinks.Add(Me.BarButtonItem56)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        Me.RibbonPageGroup32.Text = "SCAN"
        '
        'RibbonPageGroup34
        '
        Me.RibbonPageGroup34.ImageUri.Uri = "Save;Size32x32"
        Me.RibbonPageGroup34.ItemLinks.Add(Me.BarButtonItem58)
        Me.RibbonPageGroup34.Name = "RibbonPageGroup34"
        Me.RibbonPageGroup34.Text = "carrierRule"
        '
        'RibbonPageGroup36
        '
        Me.RibbonPageGroup36.ItemLinks.Add(Me.testBtn)
        Me.RibbonPageGroup36.Name = "RibbonPageGroup36"
        Me.RibbonPageGroup36.Text = "RibbonPageGroup36"
        '
        'RibbonPageGroup42
        '
        Me.RibbonPageGroup42.ItemLinks.Add(Me.BarButtonItem71)
        Me.RibbonPageGroup42.Name = "RibbonPageGroup42"
        Me.RibbonPageGroup42.Text = "RibbonPageGroup42"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup1, Me.RibbonPageGroup27, Me.RibbonPageGroup33, Me.RibbonPageGroup41, Me.ebayItemIdTxt})
        Me.RibbonPage2.Image = CType(resources.GetObject("RibbonPage2.Image"), System.Drawing.Image)
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Products"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.ProductListButton)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.AddProductButton)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "products"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Weigh"
        '
        'RibbonPageGroup27
        '
        Me.RibbonPageGroup27.ItemLinks.Add(Me.shippingDimensionListBtn)
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        Me.RibbonPageGroup27.Text = "shipping dimension"
        '
        'RibbonPageGroup33
        '
        Me.RibbonPageGroup33.ItemLinks.Add(Me.BarButtonItem57)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        Me.RibbonPageGroup33.Text = "Bundle"
        '
        'RibbonPageGroup41
        '
        Me.RibbonPageGroup41.ItemLinks.Add(Me.BarButtonItem70)
        Me.RibbonPageGroup41.Name = "RibbonPageGroup41"
        Me.RibbonPageGroup41.Text = "RibbonPageGroup41"
        '
        'ebayItemIdTxt
        '
        Me.ebayItemIdTxt.ItemLinks.Add(Me.itemIdText)
        Me.ebayItemIdTxt.ItemLinks.Add(Me.BarButtonItem87)
        Me.ebayItemIdTxt.Name = "ebayItemIdTxt"
        Me.ebayItemIdTxt.Text = "tiktok Listing"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup35})
        Me.RibbonPage5.Image = CType(resources.GetObject("RibbonPage5.Image"), System.Drawing.Image)
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "Inventory"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "manage"
        '
        'RibbonPageGroup35
        '
        Me.RibbonPageGroup35.ItemLinks.Add(Me.BarButtonItem59)
        Me.RibbonPageGroup35.Name = "RibbonPageGroup35"
        Me.RibbonPageGroup35.Text = "Shelves"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup29, Me.RibbonPageGroup4, Me.RibbonPageGroup18, Me.RibbonPageGroup22})
        Me.RibbonPage1.Image = CType(resources.GetObject("RibbonPage1.Image"), System.Drawing.Image)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Purchasing Order"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.ItemLinks.Add(Me.poPlanBtn)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        Me.RibbonPageGroup29.Text = "Purchase Plan"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "po Managerment"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Text = "Batch Informtion"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ImageUri.Uri = "BringForward"
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.Text = "entry"
        Me.RibbonPageGroup22.Visible = False
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup43})
        Me.RibbonPage6.Image = CType(resources.GetObject("RibbonPage6.Image"), System.Drawing.Image)
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "Reporting"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem48)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup43
        '
        Me.RibbonPageGroup43.ItemLinks.Add(Me.BarButtonItem72)
        Me.RibbonPageGroup43.ItemLinks.Add(Me.importBtn)
        Me.RibbonPageGroup43.Name = "RibbonPageGroup43"
        Me.RibbonPageGroup43.Text = "financing"
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup21, Me.RibbonPageGroup30})
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "AMAZON"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        '
        'RibbonPageGroup30
        '
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        Me.RibbonPageGroup30.Text = "RibbonPageGroup30"
        '
        'RibbonPage12
        '
        Me.RibbonPage12.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup45, Me.RibbonPageGroup44})
        Me.RibbonPage12.Name = "RibbonPage12"
        Me.RibbonPage12.Text = "Walmart"
        '
        'RibbonPageGroup45
        '
        Me.RibbonPageGroup45.ItemLinks.Add(Me.BarButtonItem74)
        Me.RibbonPageGroup45.ItemLinks.Add(Me.BarButtonItem75)
        Me.RibbonPageGroup45.ItemLinks.Add(Me.BarButtonItem76)
        Me.RibbonPageGroup45.Name = "RibbonPageGroup45"
        Me.RibbonPageGroup45.Text = "Feed"
        '
        'RibbonPageGroup44
        '
        Me.RibbonPageGroup44.Name = "RibbonPageGroup44"
        Me.RibbonPageGroup44.Text = "Walmart Fuliment Service"
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12, Me.RibbonPageGroup23, Me.RibbonPageGroup24, Me.RibbonPageGroup25})
        Me.RibbonPage10.Name = "RibbonPage10"
        Me.RibbonPage10.Text = "TelneLia"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.createNewOrder)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.Text = "发货管理"
        '
        'RibbonPageGroup24
        '
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "海关申报"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "清关身份证信息"
        '
        'RibbonPage13
        '
        Me.RibbonPage13.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup47})
        Me.RibbonPage13.Name = "RibbonPage13"
        Me.RibbonPage13.Text = "DorriDor"
        '
        'RibbonPageGroup47
        '
        Me.RibbonPageGroup47.ItemLinks.Add(Me.BarButtonItem80)
        Me.RibbonPageGroup47.Name = "RibbonPageGroup47"
        Me.RibbonPageGroup47.Text = "RibbonPageGroup47"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup28, Me.RibbonPageGroup31})
        Me.RibbonPage3.Image = CType(resources.GetObject("RibbonPage3.Image"), System.Drawing.Image)
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Setting"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem69)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "setting"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "StoreManageMent"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem51)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        '
        'RibbonPageGroup28
        '
        Me.RibbonPageGroup28.ItemLinks.Add(Me.BarButtonItem52)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.Text = "RibbonPageGroup28"
        '
        'RibbonPageGroup31
        '
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItem55)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        Me.RibbonPageGroup31.Text = "userManage 用户管理"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup13})
        Me.RibbonPage8.Image = CType(resources.GetObject("RibbonPage8.Image"), System.Drawing.Image)
        Me.RibbonPage8.ImageAlign = DevExpress.Utils.HorzAlignment.Center
        Me.RibbonPage8.Name = "RibbonPage8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "system"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Product"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemProgressBar2
        '
        Me.RepositoryItemProgressBar2.Name = "RepositoryItemProgressBar2"
        '
        'DocumentManager1
        '
        Me.DocumentManager1.MdiParent = Me
        Me.DocumentManager1.MenuManager = Me.RibbonControl
        Me.DocumentManager1.View = Me.TabbedView1
        Me.DocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.TabbedView1})
        '
        'TabbedView1
        '
        Me.TabbedView1.RootContainer.Element = Nothing
        '
        'WorkspaceManager1
        '
        Me.WorkspaceManager1.TargetControl = Me
        Me.WorkspaceManager1.TransitionType = PushTransition1
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Add PO"
        Me.BarButtonItem5.Id = 2
        Me.BarButtonItem5.ImageOptions.Image = CType(resources.GetObject("BarButtonItem5.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem5.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Add PO"
        Me.BarButtonItem6.Id = 2
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Add PO"
        Me.BarButtonItem7.Id = 2
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        Me.GalleryDropDown1.Ribbon = Me.RibbonControl
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Product List"
        Me.BarButtonItem9.Id = 6
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Product List"
        Me.BarButtonItem10.Id = 6
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Scale"
        Me.BarButtonItem13.Id = 10
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.replyTxtMsgPnl, Me.DockPanel2, Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.MsgManagement)
        Me.hideContainerRight.Controls.Add(Me.orderdownload)
        Me.hideContainerRight.Controls.Add(Me.smsPanel)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1892, 151)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 849)
        '
        'MsgManagement
        '
        Me.MsgManagement.AllowDrop = True
        Me.MsgManagement.Controls.Add(Me.DockPanel1_Container)
        Me.MsgManagement.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.MsgManagement.ID = New System.Guid("e58650c6-9e2f-40af-b1ac-a7fd43b8ac35")
        Me.MsgManagement.Image = CType(resources.GetObject("MsgManagement.Image"), System.Drawing.Image)
        Me.MsgManagement.Location = New System.Drawing.Point(538, 160)
        Me.MsgManagement.Name = "MsgManagement"
        Me.MsgManagement.Options.AllowDockBottom = False
        Me.MsgManagement.Options.AllowDockFill = False
        Me.MsgManagement.Options.AllowDockLeft = False
        Me.MsgManagement.Options.AllowDockTop = False
        Me.MsgManagement.Options.AllowFloating = False
        Me.MsgManagement.Options.FloatOnDblClick = False
        Me.MsgManagement.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.Left
        Me.MsgManagement.Options.ShowAutoHideButton = False
        Me.MsgManagement.Options.ShowCloseButton = False
        Me.MsgManagement.Options.ShowMaximizeButton = False
        Me.MsgManagement.OriginalSize = New System.Drawing.Size(1155, 200)
        Me.MsgManagement.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.MsgManagement.SavedIndex = 0
        Me.MsgManagement.Size = New System.Drawing.Size(1347, 840)
        Me.MsgManagement.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.MsgManagement.Text = "Messages"
        Me.MsgManagement.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.msgCount)
        Me.DockPanel1_Container.Controls.Add(Me.pageStrTxt)
        Me.DockPanel1_Container.Controls.Add(Me.TxtPageSize)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel1_Container.Controls.Add(Me.BtnLast)
        Me.DockPanel1_Container.Controls.Add(Me.BtnNext)
        Me.DockPanel1_Container.Controls.Add(Me.BtnPre)
        Me.DockPanel1_Container.Controls.Add(Me.BtnFirst)
        Me.DockPanel1_Container.Controls.Add(Me.MsgPageTxt)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl1)
        Me.DockPanel1_Container.Controls.Add(Me.zalritorMsgGrid)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(6, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1337, 811)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'msgCount
        '
        Me.msgCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.msgCount.Location = New System.Drawing.Point(7, 782)
        Me.msgCount.Name = "msgCount"
        Me.msgCount.Size = New System.Drawing.Size(51, 14)
        Me.msgCount.TabIndex = 16
        Me.msgCount.Text = "message:"
        '
        'pageStrTxt
        '
        Me.pageStrTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pageStrTxt.AutoSize = True
        Me.pageStrTxt.Location = New System.Drawing.Point(499, 783)
        Me.pageStrTxt.Name = "pageStrTxt"
        Me.pageStrTxt.Size = New System.Drawing.Size(12, 14)
        Me.pageStrTxt.TabIndex = 15
        Me.pageStrTxt.Text = "/"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Location = New System.Drawing.Point(240, 780)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Properties.Mask.BeepOnError = True
        Me.TxtPageSize.Properties.Mask.EditMask = "d"
        Me.TxtPageSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtPageSize.Size = New System.Drawing.Size(45, 20)
        Me.TxtPageSize.TabIndex = 14
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(183, 784)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl5.TabIndex = 13
        Me.LabelControl5.Text = "PageSize:"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Image = CType(resources.GetObject("BtnLast.Image"), System.Drawing.Image)
        Me.BtnLast.Location = New System.Drawing.Point(609, 780)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(78, 23)
        Me.BtnLast.TabIndex = 12
        Me.BtnLast.Text = "Last"
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(537, 780)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(66, 23)
        Me.BtnNext.TabIndex = 11
        Me.BtnNext.Text = "Next"
        '
        'BtnPre
        '
        Me.BtnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPre.Image = CType(resources.GetObject("BtnPre.Image"), System.Drawing.Image)
        Me.BtnPre.Location = New System.Drawing.Point(390, 780)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(71, 23)
        Me.BtnPre.TabIndex = 10
        Me.BtnPre.Text = "Previous"
        '
        'BtnFirst
        '
        Me.BtnFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFirst.Image = CType(resources.GetObject("BtnFirst.Image"), System.Drawing.Image)
        Me.BtnFirst.Location = New System.Drawing.Point(323, 780)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(63, 23)
        Me.BtnFirst.TabIndex = 9
        Me.BtnFirst.Text = "First"
        '
        'MsgPageTxt
        '
        Me.MsgPageTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MsgPageTxt.EditValue = "1"
        Me.MsgPageTxt.Location = New System.Drawing.Point(470, 780)
        Me.MsgPageTxt.MenuManager = Me.RibbonControl
        Me.MsgPageTxt.Name = "MsgPageTxt"
        Me.MsgPageTxt.Properties.Mask.EditMask = "d"
        Me.MsgPageTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.MsgPageTxt.Size = New System.Drawing.Size(26, 20)
        Me.MsgPageTxt.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.titleTxtEdit)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.msgStatus)
        Me.GroupControl1.Controls.Add(Me.bulkMsgBtn)
        Me.GroupControl1.Controls.Add(Me.flagCb)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.msgIdTxt)
        Me.GroupControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.GroupControl1.Controls.Add(Me.seachBtn)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.StoresLookUpEdit)
        Me.GroupControl1.Controls.Add(Me.bodytextTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.userNameTxt)
        Me.GroupControl1.Controls.Add(Me.SrcBtn)
        Me.GroupControl1.Controls.Add(Me.oIdTxt)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1330, 87)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "search"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1197, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 14)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = " approximate search"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl18.Appearance.Options.UseBackColor = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(1151, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl18.TabIndex = 63
        Me.LabelControl18.Text = "           "
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(612, 65)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl17.TabIndex = 62
        Me.LabelControl17.Text = "title:"
        '
        'titleTxtEdit
        '
        Me.titleTxtEdit.EditValue = ""
        Me.titleTxtEdit.Location = New System.Drawing.Point(645, 60)
        Me.titleTxtEdit.MenuManager = Me.RibbonControl
        Me.titleTxtEdit.Name = "titleTxtEdit"
        Me.titleTxtEdit.Properties.NullText = "%title%"
        Me.titleTxtEdit.Size = New System.Drawing.Size(113, 20)
        Me.titleTxtEdit.TabIndex = 61
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(925, 50)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(62, 32)
        Me.SimpleButton1.TabIndex = 59
        '
        'msgStatus
        '
        Me.msgStatus.EditValue = "ALL"
        Me.msgStatus.Location = New System.Drawing.Point(803, 25)
        Me.msgStatus.MenuManager = Me.RibbonControl
        Me.msgStatus.Name = "msgStatus"
        Me.msgStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.msgStatus.Properties.Items.AddRange(New Object() {"ALL", "unRead", "unReplied"})
        Me.msgStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.msgStatus.Size = New System.Drawing.Size(111, 20)
        Me.msgStatus.TabIndex = 58
        '
        'bulkMsgBtn
        '
        Me.bulkMsgBtn.Image = CType(resources.GetObject("bulkMsgBtn.Image"), System.Drawing.Image)
        Me.bulkMsgBtn.Location = New System.Drawing.Point(1223, 43)
        Me.bulkMsgBtn.Name = "bulkMsgBtn"
        Me.bulkMsgBtn.Size = New System.Drawing.Size(101, 38)
        Me.bulkMsgBtn.TabIndex = 57
        Me.bulkMsgBtn.Text = "bulkMessage"
        '
        'flagCb
        '
        Me.flagCb.Location = New System.Drawing.Point(66, 25)
        Me.flagCb.Name = "flagCb"
        Me.flagCb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.flagCb.Properties.DropDownRows = 3
        Me.flagCb.Properties.Items.AddRange(New Object() {"All", "Un-flagged", "Flagged"})
        Me.flagCb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.flagCb.Size = New System.Drawing.Size(112, 20)
        Me.flagCb.TabIndex = 56
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(31, 28)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl9.TabIndex = 36
        Me.LabelControl9.Text = "Flag:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(212, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "Msg Id:"
        '
        'msgIdTxt
        '
        Me.msgIdTxt.Location = New System.Drawing.Point(260, 25)
        Me.msgIdTxt.MenuManager = Me.RibbonControl
        Me.msgIdTxt.Name = "msgIdTxt"
        Me.msgIdTxt.Size = New System.Drawing.Size(148, 20)
        Me.msgIdTxt.TabIndex = 33
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "INBOX"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(803, 60)
        Me.ComboBoxEdit1.MenuManager = Me.RibbonControl
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"ALL", "INBOX", "OUTBOX"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(111, 20)
        Me.ComboBoxEdit1.TabIndex = 32
        '
        'seachBtn
        '
        Me.seachBtn.Image = CType(resources.GetObject("seachBtn.Image"), System.Drawing.Image)
        Me.seachBtn.Location = New System.Drawing.Point(994, 46)
        Me.seachBtn.Name = "seachBtn"
        Me.seachBtn.Size = New System.Drawing.Size(89, 38)
        Me.seachBtn.TabIndex = 31
        Me.seachBtn.Text = "Search"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(220, 62)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl4.TabIndex = 30
        Me.LabelControl4.Text = "store:"
        '
        'StoresLookUpEdit
        '
        Me.StoresLookUpEdit.EditValue = ""
        Me.StoresLookUpEdit.Location = New System.Drawing.Point(260, 59)
        Me.StoresLookUpEdit.Name = "StoresLookUpEdit"
        Me.StoresLookUpEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.StoresLookUpEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StoresLookUpEdit.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.StoresLookUpEdit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.StoresLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StoresLookUpEdit.Properties.NullText = "Stores"
        Me.StoresLookUpEdit.Properties.View = Me.GridView3
        Me.StoresLookUpEdit.Size = New System.Drawing.Size(148, 20)
        Me.StoresLookUpEdit.TabIndex = 29
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.storeName, Me.Storechannel})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'storeName
        '
        Me.storeName.Caption = "Name"
        Me.storeName.FieldName = "storeName"
        Me.storeName.Name = "storeName"
        Me.storeName.Visible = True
        Me.storeName.VisibleIndex = 0
        '
        'Storechannel
        '
        Me.Storechannel.Caption = "channel"
        Me.Storechannel.FieldName = "channel"
        Me.Storechannel.Name = "Storechannel"
        Me.Storechannel.Visible = True
        Me.Storechannel.VisibleIndex = 1
        '
        'bodytextTxt
        '
        Me.bodytextTxt.EditValue = ""
        Me.bodytextTxt.Location = New System.Drawing.Point(645, 25)
        Me.bodytextTxt.MenuManager = Me.RibbonControl
        Me.bodytextTxt.Name = "bodytextTxt"
        Me.bodytextTxt.Properties.NullText = "%content%"
        Me.bodytextTxt.Size = New System.Drawing.Size(113, 20)
        Me.bodytextTxt.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Green
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(605, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "body:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(3, 62)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "UserName:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(423, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "orderId:"
        '
        'userNameTxt
        '
        Me.userNameTxt.AllowDrop = True
        Me.userNameTxt.Location = New System.Drawing.Point(66, 60)
        Me.userNameTxt.MenuManager = Me.RibbonControl
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Size = New System.Drawing.Size(112, 20)
        Me.userNameTxt.TabIndex = 3
        '
        'SrcBtn
        '
        Me.SrcBtn.Image = CType(resources.GetObject("SrcBtn.Image"), System.Drawing.Image)
        Me.SrcBtn.Location = New System.Drawing.Point(1101, 46)
        Me.SrcBtn.Name = "SrcBtn"
        Me.SrcBtn.Size = New System.Drawing.Size(73, 38)
        Me.SrcBtn.TabIndex = 1
        Me.SrcBtn.Text = "refresh"
        Me.SrcBtn.Visible = False
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(477, 25)
        Me.oIdTxt.MenuManager = Me.RibbonControl
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Size = New System.Drawing.Size(113, 20)
        Me.oIdTxt.TabIndex = 0
        '
        'zalritorMsgGrid
        '
        Me.zalritorMsgGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zalritorMsgGrid.ContextMenuStrip = Me.MessageDrop
        Me.zalritorMsgGrid.Location = New System.Drawing.Point(3, 93)
        Me.zalritorMsgGrid.MainView = Me.GridView1
        Me.zalritorMsgGrid.MenuManager = Me.RibbonControl
        Me.zalritorMsgGrid.Name = "zalritorMsgGrid"
        Me.zalritorMsgGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.zalritorMsgGrid.Size = New System.Drawing.Size(1333, 711)
        Me.zalritorMsgGrid.TabIndex = 0
        Me.zalritorMsgGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MessageDrop
        '
        Me.MessageDrop.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowMessageToolStripMenuItem, Me.ShowOrderDetailToolStripMenuItem, Me.FlagToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.MessageDrop.Name = "MessageDrop"
        Me.MessageDrop.Size = New System.Drawing.Size(176, 92)
        '
        'ShowMessageToolStripMenuItem
        '
        Me.ShowMessageToolStripMenuItem.Name = "ShowMessageToolStripMenuItem"
        Me.ShowMessageToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ShowMessageToolStripMenuItem.Text = "show Message"
        '
        'ShowOrderDetailToolStripMenuItem
        '
        Me.ShowOrderDetailToolStripMenuItem.Name = "ShowOrderDetailToolStripMenuItem"
        Me.ShowOrderDetailToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ShowOrderDetailToolStripMenuItem.Text = "ShowOrderDetail"
        '
        'FlagToolStripMenuItem
        '
        Me.FlagToolStripMenuItem.Name = "FlagToolStripMenuItem"
        Me.FlagToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.FlagToolStripMenuItem.Text = "Flag"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn4, Me.GridColumn7, Me.GridColumn1, Me.GridColumn5, Me.GridColumn6, Me.GridColumn10, Me.GridColumn2, Me.GridColumn17, Me.GridColumn12, Me.GridColumn15, Me.GridColumn14, Me.GridColumn3, Me.GridColumn18, Me.GridColumn20, Me.GridColumn21, Me.GridColumn41})
        Me.GridView1.GridControl = Me.zalritorMsgGrid
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "MsgId"
        Me.GridColumn19.FieldName = "id"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 0
        Me.GridColumn19.Width = 56
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "sign"
        Me.GridColumn4.FieldName = "sign"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 77
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "orderId"
        Me.GridColumn7.FieldName = "relateOrder"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 55
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn1.Caption = "Sender"
        Me.GridColumn1.FieldName = "SenderID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 74
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Subject"
        Me.GridColumn5.FieldName = "Subject"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Width = 203
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "MessageID"
        Me.GridColumn6.FieldName = "MessageID"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Date"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn10.FieldName = "CreationDate"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 81
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemMemoEdit1.LinesCount = 5
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Message"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "Body"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 337
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "ItemTitle"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn17.FieldName = "Title"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        Me.GridColumn17.Width = 120
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "ItemID"
        Me.GridColumn12.FieldName = "ItemID"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Replied"
        Me.GridColumn15.FieldName = "MessageStatus"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Width = 50
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "MessageType"
        Me.GridColumn14.FieldName = "MessageType"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Width = 183
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Seller"
        Me.GridColumn3.FieldName = "Seller"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        Me.GridColumn3.Width = 93
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Attachment"
        Me.GridColumn18.FieldName = "attachmentQty"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 8
        Me.GridColumn18.Width = 55
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "flag"
        Me.GridColumn20.FieldName = "flag"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Width = 78
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "storeId"
        Me.GridColumn21.FieldName = "storeId"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "platform"
        Me.GridColumn41.FieldName = "platform"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 9
        '
        'orderdownload
        '
        Me.orderdownload.AllowDrop = True
        Me.orderdownload.Controls.Add(Me.ControlContainer2)
        Me.orderdownload.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderdownload.FloatSize = New System.Drawing.Size(400, 200)
        Me.orderdownload.ID = New System.Guid("af92f7d3-9e43-4a86-8d19-b71f4e26bc3d")
        Me.orderdownload.Image = CType(resources.GetObject("orderdownload.Image"), System.Drawing.Image)
        Me.orderdownload.Location = New System.Drawing.Point(1220, 160)
        Me.orderdownload.Name = "orderdownload"
        Me.orderdownload.Options.AllowDockBottom = False
        Me.orderdownload.Options.AllowDockFill = False
        Me.orderdownload.Options.AllowDockLeft = False
        Me.orderdownload.Options.AllowDockRight = False
        Me.orderdownload.Options.AllowDockTop = False
        Me.orderdownload.Options.AllowFloating = False
        Me.orderdownload.Options.FloatOnDblClick = False
        Me.orderdownload.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.Left
        Me.orderdownload.Options.ShowAutoHideButton = False
        Me.orderdownload.Options.ShowCloseButton = False
        Me.orderdownload.Options.ShowMaximizeButton = False
        Me.orderdownload.OriginalSize = New System.Drawing.Size(570, 200)
        Me.orderdownload.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.orderdownload.SavedIndex = 0
        Me.orderdownload.Size = New System.Drawing.Size(665, 840)
        Me.orderdownload.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.orderdownload.Text = "order download"
        Me.orderdownload.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.zenbetecDownloadBtn)
        Me.ControlContainer2.Controls.Add(Me.LabelControl19)
        Me.ControlContainer2.Controls.Add(Me.iOrderSnTxt)
        Me.ControlContainer2.Controls.Add(Me.pasteBtn)
        Me.ControlContainer2.Controls.Add(Me.orderlistTxt)
        Me.ControlContainer2.Controls.Add(Me.storelistLu)
        Me.ControlContainer2.Controls.Add(Me.GridControl1)
        Me.ControlContainer2.Controls.Add(Me.downordersBtn)
        Me.ControlContainer2.Controls.Add(Me.LabelControl7)
        Me.ControlContainer2.Controls.Add(Me.LabelControl6)
        Me.ControlContainer2.Location = New System.Drawing.Point(6, 25)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(654, 811)
        Me.ControlContainer2.TabIndex = 0
        '
        'zenbetecDownloadBtn
        '
        Me.zenbetecDownloadBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.zenbetecDownloadBtn.Image = CType(resources.GetObject("zenbetecDownloadBtn.Image"), System.Drawing.Image)
        Me.zenbetecDownloadBtn.Location = New System.Drawing.Point(402, 487)
        Me.zenbetecDownloadBtn.Name = "zenbetecDownloadBtn"
        Me.zenbetecDownloadBtn.Size = New System.Drawing.Size(118, 28)
        Me.zenbetecDownloadBtn.TabIndex = 34
        Me.zenbetecDownloadBtn.Text = "Download"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Location = New System.Drawing.Point(3, 495)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl19.TabIndex = 33
        Me.LabelControl19.Text = "zenbetecOrderSn:"
        '
        'iOrderSnTxt
        '
        Me.iOrderSnTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.iOrderSnTxt.Location = New System.Drawing.Point(87, 493)
        Me.iOrderSnTxt.MenuManager = Me.RibbonControl
        Me.iOrderSnTxt.Name = "iOrderSnTxt"
        Me.iOrderSnTxt.Size = New System.Drawing.Size(300, 20)
        Me.iOrderSnTxt.TabIndex = 32
        '
        'pasteBtn
        '
        Me.pasteBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pasteBtn.Location = New System.Drawing.Point(45, 760)
        Me.pasteBtn.Name = "pasteBtn"
        Me.pasteBtn.Size = New System.Drawing.Size(62, 25)
        Me.pasteBtn.TabIndex = 31
        Me.pasteBtn.Text = "Paste"
        '
        'orderlistTxt
        '
        Me.orderlistTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.orderlistTxt.Location = New System.Drawing.Point(45, 548)
        Me.orderlistTxt.Name = "orderlistTxt"
        Me.orderlistTxt.Size = New System.Drawing.Size(408, 205)
        Me.orderlistTxt.TabIndex = 30
        Me.orderlistTxt.Text = ""
        '
        'storelistLu
        '
        Me.storelistLu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.storelistLu.EditValue = ""
        Me.storelistLu.Location = New System.Drawing.Point(44, 520)
        Me.storelistLu.Name = "storelistLu"
        Me.storelistLu.Properties.Appearance.Options.UseTextOptions = True
        Me.storelistLu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.storelistLu.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.storelistLu.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.storelistLu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.storelistLu.Properties.NullText = "Stores"
        Me.storelistLu.Properties.View = Me.GridView4
        Me.storelistLu.Size = New System.Drawing.Size(409, 20)
        Me.storelistLu.TabIndex = 29
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn16})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Name"
        Me.GridColumn13.FieldName = "storeName"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "channel"
        Me.GridColumn16.FieldName = "channel"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(3, 13)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.MenuManager = Me.RibbonControl
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(450, 327)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn11})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "id"
        Me.GridColumn8.FieldName = "id"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 50
        '
        'GridColumn9
        '
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 157
        '
        'GridColumn11
        '
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 161
        '
        'downordersBtn
        '
        Me.downordersBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.downordersBtn.Image = CType(resources.GetObject("downordersBtn.Image"), System.Drawing.Image)
        Me.downordersBtn.Location = New System.Drawing.Point(320, 760)
        Me.downordersBtn.Name = "downordersBtn"
        Me.downordersBtn.Size = New System.Drawing.Size(134, 42)
        Me.downordersBtn.TabIndex = 4
        Me.downordersBtn.Text = "Download"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(3, 551)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(33, 14)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "order:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(3, 523)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "store:"
        '
        'smsPanel
        '
        Me.smsPanel.Controls.Add(Me.ControlContainer1)
        Me.smsPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.smsPanel.FloatSize = New System.Drawing.Size(601, 484)
        Me.smsPanel.ID = New System.Guid("c37e37c1-734f-4afc-b71d-954a674a871a")
        Me.smsPanel.Image = CType(resources.GetObject("smsPanel.Image"), System.Drawing.Image)
        Me.smsPanel.Location = New System.Drawing.Point(654, 160)
        Me.smsPanel.Name = "smsPanel"
        Me.smsPanel.Options.AllowDockBottom = False
        Me.smsPanel.Options.AllowDockLeft = False
        Me.smsPanel.Options.AllowDockTop = False
        Me.smsPanel.Options.AllowFloating = False
        Me.smsPanel.Options.FloatOnDblClick = False
        Me.smsPanel.Options.ResizeDirection = DevExpress.XtraBars.Docking.Helpers.ResizeDirection.Left
        Me.smsPanel.OriginalSize = New System.Drawing.Size(1055, 200)
        Me.smsPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.smsPanel.SavedIndex = 0
        Me.smsPanel.Size = New System.Drawing.Size(1231, 840)
        Me.smsPanel.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.smsPanel.Text = "Text Message"
        Me.smsPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.smsType)
        Me.ControlContainer1.Controls.Add(Me.LabelControl12)
        Me.ControlContainer1.Controls.Add(Me.smsOrderIdTxt)
        Me.ControlContainer1.Controls.Add(Me.LabelControl11)
        Me.ControlContainer1.Controls.Add(Me.smsKeyword)
        Me.ControlContainer1.Controls.Add(Me.smSendToTxt)
        Me.ControlContainer1.Controls.Add(Me.smsPhoneNumber)
        Me.ControlContainer1.Controls.Add(Me.LabelControl10)
        Me.ControlContainer1.Controls.Add(Me.smsMsgId)
        Me.ControlContainer1.Controls.Add(Me.txtMsgSearchBtn)
        Me.ControlContainer1.Controls.Add(Me.textMsgGroup)
        Me.ControlContainer1.Location = New System.Drawing.Point(6, 25)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1220, 811)
        Me.ControlContainer1.TabIndex = 0
        '
        'smsType
        '
        Me.smsType.EditValue = "INBOX"
        Me.smsType.Location = New System.Drawing.Point(477, 15)
        Me.smsType.MenuManager = Me.RibbonControl
        Me.smsType.Name = "smsType"
        Me.smsType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.smsType.Properties.Items.AddRange(New Object() {"ALL", "OUTBOX", "INBOX"})
        Me.smsType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.smsType.Size = New System.Drawing.Size(111, 20)
        Me.smsType.TabIndex = 33
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(16, 46)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl12.TabIndex = 9
        Me.LabelControl12.Text = "orderId:"
        '
        'smsOrderIdTxt
        '
        Me.smsOrderIdTxt.Location = New System.Drawing.Point(70, 43)
        Me.smsOrderIdTxt.MenuManager = Me.RibbonControl
        Me.smsOrderIdTxt.Name = "smsOrderIdTxt"
        Me.smsOrderIdTxt.Size = New System.Drawing.Size(117, 20)
        Me.smsOrderIdTxt.TabIndex = 8
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(232, 46)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "Key word:"
        '
        'smsKeyword
        '
        Me.smsKeyword.Location = New System.Drawing.Point(296, 43)
        Me.smsKeyword.MenuManager = Me.RibbonControl
        Me.smsKeyword.Name = "smsKeyword"
        Me.smsKeyword.Size = New System.Drawing.Size(160, 20)
        Me.smsKeyword.TabIndex = 6
        '
        'smSendToTxt
        '
        Me.smSendToTxt.Location = New System.Drawing.Point(206, 18)
        Me.smSendToTxt.Name = "smSendToTxt"
        Me.smSendToTxt.Size = New System.Drawing.Size(82, 14)
        Me.smSendToTxt.TabIndex = 5
        Me.smSendToTxt.Text = "phoneNumber:"
        '
        'smsPhoneNumber
        '
        Me.smsPhoneNumber.Location = New System.Drawing.Point(296, 15)
        Me.smsPhoneNumber.MenuManager = Me.RibbonControl
        Me.smsPhoneNumber.Name = "smsPhoneNumber"
        Me.smsPhoneNumber.Size = New System.Drawing.Size(160, 20)
        Me.smsPhoneNumber.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(16, 18)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl10.TabIndex = 3
        Me.LabelControl10.Text = "Msg Id:"
        '
        'smsMsgId
        '
        Me.smsMsgId.Location = New System.Drawing.Point(70, 15)
        Me.smsMsgId.MenuManager = Me.RibbonControl
        Me.smsMsgId.Name = "smsMsgId"
        Me.smsMsgId.Size = New System.Drawing.Size(117, 20)
        Me.smsMsgId.TabIndex = 2
        '
        'txtMsgSearchBtn
        '
        Me.txtMsgSearchBtn.Image = CType(resources.GetObject("txtMsgSearchBtn.Image"), System.Drawing.Image)
        Me.txtMsgSearchBtn.Location = New System.Drawing.Point(722, 18)
        Me.txtMsgSearchBtn.Name = "txtMsgSearchBtn"
        Me.txtMsgSearchBtn.Size = New System.Drawing.Size(113, 42)
        Me.txtMsgSearchBtn.TabIndex = 1
        Me.txtMsgSearchBtn.Text = "search"
        '
        'textMsgGroup
        '
        Me.textMsgGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textMsgGroup.Controls.Add(Me.smsGc)
        Me.textMsgGroup.Location = New System.Drawing.Point(0, 71)
        Me.textMsgGroup.Name = "textMsgGroup"
        Me.textMsgGroup.Size = New System.Drawing.Size(1220, 705)
        Me.textMsgGroup.TabIndex = 0
        Me.textMsgGroup.Text = "Text Message"
        '
        'smsGc
        '
        Me.smsGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.smsGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.smsGc.Location = New System.Drawing.Point(2, 21)
        Me.smsGc.MainView = Me.GridView5
        Me.smsGc.MenuManager = Me.RibbonControl
        Me.smsGc.Name = "smsGc"
        Me.smsGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.smsGc.Size = New System.Drawing.Size(1216, 682)
        Me.smsGc.TabIndex = 0
        Me.smsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadImageToolStripMenuItem, Me.ShowMsgFromThisNumberToolStripMenuItem, Me.ReplyMessage回复信息ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(336, 70)
        '
        'LoadImageToolStripMenuItem
        '
        Me.LoadImageToolStripMenuItem.Name = "LoadImageToolStripMenuItem"
        Me.LoadImageToolStripMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.LoadImageToolStripMenuItem.Text = "Load Image 载入设计器"
        '
        'ShowMsgFromThisNumberToolStripMenuItem
        '
        Me.ShowMsgFromThisNumberToolStripMenuItem.Name = "ShowMsgFromThisNumberToolStripMenuItem"
        Me.ShowMsgFromThisNumberToolStripMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.ShowMsgFromThisNumberToolStripMenuItem.Text = "Show Msg From this Number 显示该号码信息"
        '
        'ReplyMessage回复信息ToolStripMenuItem
        '
        Me.ReplyMessage回复信息ToolStripMenuItem.Name = "ReplyMessage回复信息ToolStripMenuItem"
        Me.ReplyMessage回复信息ToolStripMenuItem.Size = New System.Drawing.Size(335, 22)
        Me.ReplyMessage回复信息ToolStripMenuItem.Text = "Reply Message回复信息"
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn28, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
        Me.GridView5.GridControl = Me.smsGc
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsSelection.MultiSelect = True
        Me.GridView5.RowHeight = 60
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "id"
        Me.GridColumn22.FieldName = "id"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 0
        Me.GridColumn22.Width = 65
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "sender #"
        Me.GridColumn28.FieldName = "fromPhoneNum"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 88
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Receiver #"
        Me.GridColumn23.FieldName = "toPhoneNum"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        Me.GridColumn23.Width = 88
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "content"
        Me.GridColumn24.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn24.FieldName = "content"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        Me.GridColumn24.Width = 320
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "related oid"
        Me.GridColumn25.FieldName = "relatedOID"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        Me.GridColumn25.Width = 100
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "time"
        Me.GridColumn26.FieldName = "time"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 5
        Me.GridColumn26.Width = 90
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "attachmentCount"
        Me.GridColumn27.FieldName = "attachmentCount"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 6
        Me.GridColumn27.Width = 61
        '
        'replyTxtMsgPnl
        '
        Me.replyTxtMsgPnl.Controls.Add(Me.DockPanel3_Container)
        Me.replyTxtMsgPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.replyTxtMsgPnl.FloatLocation = New System.Drawing.Point(335, 121)
        Me.replyTxtMsgPnl.FloatSize = New System.Drawing.Size(825, 768)
        Me.replyTxtMsgPnl.ID = New System.Guid("738b3bcc-ed12-43bb-9486-183a5d7b3944")
        Me.replyTxtMsgPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.replyTxtMsgPnl.Name = "replyTxtMsgPnl"
        Me.replyTxtMsgPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.replyTxtMsgPnl.SavedIndex = 0
        Me.replyTxtMsgPnl.Size = New System.Drawing.Size(825, 768)
        Me.replyTxtMsgPnl.Text = "reply Message"
        Me.replyTxtMsgPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.Textmessage1)
        Me.DockPanel3_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(817, 740)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'Textmessage1
        '
        Me.Textmessage1.Location = New System.Drawing.Point(45, 4)
        Me.Textmessage1.Name = "Textmessage1"
        Me.Textmessage1.Size = New System.Drawing.Size(723, 744)
        Me.Textmessage1.TabIndex = 0
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.ID = New System.Guid("874ffa32-df47-4adb-a92e-0e3852e9f743")
        Me.DockPanel2.Image = CType(resources.GetObject("DockPanel2.Image"), System.Drawing.Image)
        Me.DockPanel2.Location = New System.Drawing.Point(1130, 149)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(486, 200)
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(486, 780)
        Me.DockPanel2.Text = "InventoryNotice"
        Me.DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl16)
        Me.DockPanel2_Container.Controls.Add(Me.titleTxt)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl15)
        Me.DockPanel2_Container.Controls.Add(Me.itemIdTxt)
        Me.DockPanel2_Container.Controls.Add(Me.linksGc)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl14)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl13)
        Me.DockPanel2_Container.Controls.Add(Me.inSkuTxt)
        Me.DockPanel2_Container.Controls.Add(Me.removeStatusCb)
        Me.DockPanel2_Container.Controls.Add(Me.invNoticeBtn)
        Me.DockPanel2_Container.Controls.Add(Me.invNoticeDg)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(477, 753)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(304, 16)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "title:"
        '
        'titleTxt
        '
        Me.titleTxt.AllowDrop = True
        Me.titleTxt.Location = New System.Drawing.Point(341, 13)
        Me.titleTxt.MenuManager = Me.RibbonControl
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Size = New System.Drawing.Size(115, 20)
        Me.titleTxt.TabIndex = 40
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(150, 16)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl15.TabIndex = 39
        Me.LabelControl15.Text = "itemId:"
        '
        'itemIdTxt
        '
        Me.itemIdTxt.AllowDrop = True
        Me.itemIdTxt.Location = New System.Drawing.Point(190, 13)
        Me.itemIdTxt.MenuManager = Me.RibbonControl
        Me.itemIdTxt.Name = "itemIdTxt"
        Me.itemIdTxt.Size = New System.Drawing.Size(102, 20)
        Me.itemIdTxt.TabIndex = 38
        '
        'linksGc
        '
        Me.linksGc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linksGc.Location = New System.Drawing.Point(3, 536)
        Me.linksGc.MainView = Me.GridView9
        Me.linksGc.MenuManager = Me.RibbonControl
        Me.linksGc.Name = "linksGc"
        Me.linksGc.Size = New System.Drawing.Size(471, 209)
        Me.linksGc.TabIndex = 37
        Me.linksGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.GridControl = Me.linksGc
        Me.GridView9.Name = "GridView9"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(489, 12)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl14.TabIndex = 36
        Me.LabelControl14.Text = "status:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(5, 16)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl13.TabIndex = 35
        Me.LabelControl13.Text = "sku:"
        '
        'inSkuTxt
        '
        Me.inSkuTxt.Location = New System.Drawing.Point(31, 13)
        Me.inSkuTxt.MenuManager = Me.RibbonControl
        Me.inSkuTxt.Name = "inSkuTxt"
        Me.inSkuTxt.Size = New System.Drawing.Size(113, 20)
        Me.inSkuTxt.TabIndex = 34
        '
        'removeStatusCb
        '
        Me.removeStatusCb.EditValue = "Awating Remove"
        Me.removeStatusCb.Location = New System.Drawing.Point(529, 9)
        Me.removeStatusCb.MenuManager = Me.RibbonControl
        Me.removeStatusCb.Name = "removeStatusCb"
        Me.removeStatusCb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.removeStatusCb.Properties.Items.AddRange(New Object() {"ALL", "Awating Remove", "Removed"})
        Me.removeStatusCb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.removeStatusCb.Size = New System.Drawing.Size(144, 20)
        Me.removeStatusCb.TabIndex = 33
        '
        'invNoticeBtn
        '
        Me.invNoticeBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invNoticeBtn.Image = CType(resources.GetObject("invNoticeBtn.Image"), System.Drawing.Image)
        Me.invNoticeBtn.Location = New System.Drawing.Point(360, 3)
        Me.invNoticeBtn.Name = "invNoticeBtn"
        Me.invNoticeBtn.Size = New System.Drawing.Size(97, 39)
        Me.invNoticeBtn.TabIndex = 2
        Me.invNoticeBtn.Text = "search"
        '
        'invNoticeDg
        '
        Me.invNoticeDg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invNoticeDg.Location = New System.Drawing.Point(3, 48)
        Me.invNoticeDg.MainView = Me.GridView8
        Me.invNoticeDg.MenuManager = Me.RibbonControl
        Me.invNoticeDg.Name = "invNoticeDg"
        Me.invNoticeDg.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit3})
        Me.invNoticeDg.Size = New System.Drawing.Size(471, 482)
        Me.invNoticeDg.TabIndex = 0
        Me.invNoticeDg.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn33, Me.GridColumn34, Me.GridColumn36, Me.GridColumn35, Me.GridColumn32, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40})
        Me.GridView8.GridControl = Me.invNoticeDg
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsBehavior.ReadOnly = True
        Me.GridView8.RowHeight = 50
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "picture"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn29.FieldName = "picture"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "sku"
        Me.GridColumn30.FieldName = "sku"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 63
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "NoticeTime"
        Me.GridColumn31.FieldName = "actionTime"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        Me.GridColumn31.Width = 77
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "enName"
        Me.GridColumn33.FieldName = "enName"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 3
        Me.GridColumn33.Width = 161
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "colorEn"
        Me.GridColumn34.FieldName = "colorEN"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 4
        Me.GridColumn34.Width = 129
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "size"
        Me.GridColumn36.FieldName = "size"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 6
        Me.GridColumn36.Width = 107
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "model"
        Me.GridColumn35.FieldName = "model"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 5
        Me.GridColumn35.Width = 97
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "operator"
        Me.GridColumn32.FieldName = "operator"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 10
        Me.GridColumn32.Width = 102
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "imgPath"
        Me.GridColumn37.FieldName = "imgPath"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Width = 81
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "onHand"
        Me.GridColumn38.FieldName = "inventoryQty"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 7
        Me.GridColumn38.Width = 113
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "occupied"
        Me.GridColumn39.FieldName = "occupied"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 8
        Me.GridColumn39.Width = 76
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "note"
        Me.GridColumn40.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn40.FieldName = "note"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 9
        Me.GridColumn40.Width = 240
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'DockPanel1
        '
        Me.DockPanel1.AllowDrop = True
        Me.DockPanel1.Controls.Add(Me.ControlContainer3)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c412e49b-63ad-4338-9836-98e97e7dd51f")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(715, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(715, 780)
        Me.DockPanel1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.DockPanel1.Text = "TeamMessages"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.GroupControl3)
        Me.ControlContainer3.Controls.Add(Me.GroupControl4)
        Me.ControlContainer3.Controls.Add(Me.GroupControl2)
        Me.ControlContainer3.Location = New System.Drawing.Point(5, 23)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(706, 753)
        Me.ControlContainer3.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.ListBoxControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(410, 108)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "search"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.Items.AddRange(New Object() {"All", "To do", "Inventory", "OrderIssues"})
        Me.ListBoxControl1.Location = New System.Drawing.Point(5, 23)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(171, 80)
        Me.ListBoxControl1.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.msgDetailGc)
        Me.GroupControl4.Location = New System.Drawing.Point(423, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(281, 751)
        Me.GroupControl4.TabIndex = 6
        Me.GroupControl4.Text = "MesageDetail"
        '
        'msgDetailGc
        '
        Me.msgDetailGc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.msgDetailGc.Location = New System.Drawing.Point(5, 23)
        Me.msgDetailGc.MainView = Me.GridView7
        Me.msgDetailGc.Name = "msgDetailGc"
        Me.msgDetailGc.Size = New System.Drawing.Size(270, 378)
        Me.msgDetailGc.TabIndex = 2
        Me.msgDetailGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.msgDetailGc
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.msgListGc)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 117)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(414, 618)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "MessageList"
        '
        'msgListGc
        '
        Me.msgListGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.msgListGc.Location = New System.Drawing.Point(2, 21)
        Me.msgListGc.MainView = Me.GridView6
        Me.msgListGc.Name = "msgListGc"
        Me.msgListGc.Size = New System.Drawing.Size(410, 595)
        Me.msgListGc.TabIndex = 1
        Me.msgListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.msgListGc
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'scaleTimer
        '
        Me.scaleTimer.Interval = 1000
        '
        'RibbonPageGroup50
        '
        Me.RibbonPageGroup50.ItemLinks.Add(Me.BarButtonItem88)
        Me.RibbonPageGroup50.Name = "RibbonPageGroup50"
        Me.RibbonPageGroup50.Text = "Banners"
        '
        'BarButtonItem88
        '
        Me.BarButtonItem88.Caption = "Banner Designer"
        Me.BarButtonItem88.Id = 105
        Me.BarButtonItem88.ImageOptions.Image = My.Resources.Resources.colormixer_32x321
        Me.BarButtonItem88.ImageOptions.LargeImage = My.Resources.Resources.colormixer_32x32
        Me.BarButtonItem88.Name = "BarButtonItem88"
        '
        'Index
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1930, 1000)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Index"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CallaLia "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.MsgManagement.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsgPageTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.titleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flagCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoresLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bodytextTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zalritorMsgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MessageDrop.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderdownload.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.ControlContainer2.PerformLayout()
        CType(Me.iOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.storelistLu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.smsPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.smsType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsKeyword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsPhoneNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsMsgId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textMsgGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.textMsgGroup.ResumeLayout(False)
        CType(Me.smsGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.replyTxtMsgPnl.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        CType(Me.titleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.linksGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.removeStatusCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.invNoticeDg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.msgDetailGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.msgListGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class orderViewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(orderViewer))
        Dim gridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.orderBasicInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.orderListTxt = New DevExpress.XtraEditors.ListBoxControl()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.soldStoreNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.shippingFeeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.platformTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.statusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.creationDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.orderSnTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.orderNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.orderAddressInfoPg = New DevExpress.XtraTab.XtraTabPage()
        Me.zipcodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.orignalAddrTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.countryTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.stateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.phoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.emailTxt = New DevExpress.XtraEditors.TextEdit()
        Me.emailTxtx = New DevExpress.XtraEditors.LabelControl()
        Me.addressTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.nameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.splitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.reviewBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RefundBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.cancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.holdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.loadPnl = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.shipmentTc = New DevExpress.XtraTab.XtraTabControl()
        Me.shipmentPg = New DevExpress.XtraTab.XtraTabPage()
        Me.OrderShipment1 = New CallaLia.orderShipment()
        Me.orderLogPg = New DevExpress.XtraTab.XtraTabPage()
        Me.orderLogGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderIdGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ctGv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.operatorGC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pReadyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.holdTxt = New DevExpress.XtraEditors.LabelControl()
        Me.quickReplyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lastMsgTimeTxt = New DevExpress.XtraEditors.LabelControl()
        Me.msgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.lastMsgTransBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.lastMsgTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.sellerNoteListBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.serllerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SkuInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.shippingProductGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.fulPic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.fulSku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.fulcolorsize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulinventory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulskunote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FulQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.fulweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulitemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulispack = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.fulIsCustom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.platformGoodsGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.OrderFile1 = New CallaLia.orderFile()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cases1 = New cases()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.splitOrderPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.splitSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.demergeList = New System.Windows.Forms.CheckedListBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SplitMainOrderIDTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.msgDetailPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.sellerOrderNoteDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.explorerPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer6 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Explorer1 = New CallaLia.explorer()
        Me.sendRefundPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.IssueRefund1 = New CallaLia.issueRefund()
        Me.holdOrderPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer7 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.HoldOrder1 = New CallaLia.holdOrder()
        Me.sellerNotePnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.noteOrderList = New System.Windows.Forms.CheckedListBox()
        Me.orderNoteSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.sellerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cancelPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer4 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderCancellationRequest1 = New CallaLia.orderCancellationRequest()
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.deleteBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.orderBasicInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.orderListTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soldStoreNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.creationDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.orderAddressInfoPg.SuspendLayout()
        CType(Me.zipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orignalAddrTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.emailTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addressTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipmentTc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shipmentTc.SuspendLayout()
        Me.shipmentPg.SuspendLayout()
        Me.orderLogPg.SuspendLayout()
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.lastMsgTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.serllerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.shippingProductGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.platformGoodsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitOrderPnl.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.SplitMainOrderIDTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msgDetailPnl.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.explorerPnl.SuspendLayout()
        Me.ControlContainer6.SuspendLayout()
        Me.sendRefundPnl.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        Me.holdOrderPnl.SuspendLayout()
        Me.ControlContainer7.SuspendLayout()
        Me.sellerNotePnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cancelPnl.SuspendLayout()
        Me.ControlContainer4.SuspendLayout()
        Me.skuInfoPanel.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 18)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.orderBasicInfo
        Me.XtraTabControl1.Size = New System.Drawing.Size(618, 191)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.orderBasicInfo, Me.orderAddressInfoPg})
        '
        'orderBasicInfo
        '
        Me.orderBasicInfo.Controls.Add(Me.GroupBox2)
        Me.orderBasicInfo.Controls.Add(Me.LinkLabel2)
        Me.orderBasicInfo.Controls.Add(Me.LinkLabel1)
        Me.orderBasicInfo.Controls.Add(Me.refreshBtn)
        Me.orderBasicInfo.Controls.Add(Me.SimpleButton2)
        Me.orderBasicInfo.Controls.Add(Me.soldStoreNameTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl12)
        Me.orderBasicInfo.Controls.Add(Me.shippingFeeTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl10)
        Me.orderBasicInfo.Controls.Add(Me.platformTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl9)
        Me.orderBasicInfo.Controls.Add(Me.statusTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl8)
        Me.orderBasicInfo.Controls.Add(Me.userNameTxt)
        Me.orderBasicInfo.Controls.Add(Me.creationDateTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl6)
        Me.orderBasicInfo.Controls.Add(Me.orderSnTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl5)
        Me.orderBasicInfo.Controls.Add(Me.orderIdTxt)
        Me.orderBasicInfo.Controls.Add(Me.orderNoteTxt)
        Me.orderBasicInfo.Controls.Add(Me.LabelControl2)
        Me.orderBasicInfo.Name = "orderBasicInfo"
        Me.orderBasicInfo.Size = New System.Drawing.Size(612, 163)
        Me.orderBasicInfo.Text = "Basic Info"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.orderListTxt)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(109, 156)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "orders"
        '
        'orderListTxt
        '
        Me.orderListTxt.Cursor = System.Windows.Forms.Cursors.Default
        Me.orderListTxt.Location = New System.Drawing.Point(2, 14)
        Me.orderListTxt.Name = "orderListTxt"
        Me.orderListTxt.Size = New System.Drawing.Size(103, 135)
        Me.orderListTxt.TabIndex = 0
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(116, 105)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(62, 13)
        Me.LinkLabel2.TabIndex = 39
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "user Name:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(118, 14)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(60, 13)
        Me.LinkLabel1.TabIndex = 38
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "orderId(s):"
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(285, 10)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(25, 25)
        Me.refreshBtn.TabIndex = 36
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(558, 127)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(25, 25)
        Me.SimpleButton2.TabIndex = 34
        Me.SimpleButton2.ToolTip = "Translate"
        '
        'soldStoreNameTxt
        '
        Me.soldStoreNameTxt.Location = New System.Drawing.Point(496, 72)
        Me.soldStoreNameTxt.Name = "soldStoreNameTxt"
        Me.soldStoreNameTxt.Size = New System.Drawing.Size(86, 20)
        Me.soldStoreNameTxt.TabIndex = 21
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(448, 75)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl12.TabIndex = 20
        Me.LabelControl12.Text = "soldBy:"
        '
        'shippingFeeTxt
        '
        Me.shippingFeeTxt.Location = New System.Drawing.Point(372, 72)
        Me.shippingFeeTxt.Name = "shippingFeeTxt"
        Me.shippingFeeTxt.Size = New System.Drawing.Size(70, 20)
        Me.shippingFeeTxt.TabIndex = 16
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(304, 75)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "Shipping Fee:"
        '
        'platformTxt
        '
        Me.platformTxt.Location = New System.Drawing.Point(372, 43)
        Me.platformTxt.Name = "platformTxt"
        Me.platformTxt.Size = New System.Drawing.Size(70, 20)
        Me.platformTxt.TabIndex = 14
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(317, 45)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Platform:"
        '
        'statusTxt
        '
        Me.statusTxt.EditValue = ""
        Me.statusTxt.Location = New System.Drawing.Point(372, 11)
        Me.statusTxt.Name = "statusTxt"
        Me.statusTxt.Properties.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        Me.statusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Tomato
        Me.statusTxt.Properties.Appearance.Options.UseBackColor = True
        Me.statusTxt.Properties.Appearance.Options.UseFont = True
        Me.statusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.statusTxt.Size = New System.Drawing.Size(180, 22)
        Me.statusTxt.TabIndex = 12
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(317, 14)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "status:"
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(178, 102)
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Size = New System.Drawing.Size(123, 20)
        Me.userNameTxt.TabIndex = 10
        '
        'creationDateTxt
        '
        Me.creationDateTxt.Location = New System.Drawing.Point(176, 136)
        Me.creationDateTxt.Name = "creationDateTxt"
        Me.creationDateTxt.Size = New System.Drawing.Size(123, 20)
        Me.creationDateTxt.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(119, 139)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "createDate:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(178, 37)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Size = New System.Drawing.Size(123, 55)
        Me.orderSnTxt.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(130, 39)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "orderSn:"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(181, 11)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Size = New System.Drawing.Size(103, 20)
        Me.orderIdTxt.TabIndex = 5
        '
        'orderNoteTxt
        '
        Me.orderNoteTxt.Location = New System.Drawing.Point(372, 99)
        Me.orderNoteTxt.Name = "orderNoteTxt"
        Me.orderNoteTxt.Size = New System.Drawing.Size(180, 57)
        Me.orderNoteTxt.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(316, 99)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "orderNote:"
        '
        'orderAddressInfoPg
        '
        Me.orderAddressInfoPg.Controls.Add(Me.zipcodeTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl19)
        Me.orderAddressInfoPg.Controls.Add(Me.orignalAddrTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl18)
        Me.orderAddressInfoPg.Controls.Add(Me.countryTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl17)
        Me.orderAddressInfoPg.Controls.Add(Me.stateTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl16)
        Me.orderAddressInfoPg.Controls.Add(Me.cityTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl15)
        Me.orderAddressInfoPg.Controls.Add(Me.SimpleButton4)
        Me.orderAddressInfoPg.Controls.Add(Me.phoneTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl11)
        Me.orderAddressInfoPg.Controls.Add(Me.emailTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.emailTxtx)
        Me.orderAddressInfoPg.Controls.Add(Me.addressTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl13)
        Me.orderAddressInfoPg.Controls.Add(Me.nameTxt)
        Me.orderAddressInfoPg.Controls.Add(Me.LabelControl14)
        Me.orderAddressInfoPg.Name = "orderAddressInfoPg"
        Me.orderAddressInfoPg.Size = New System.Drawing.Size(612, 163)
        Me.orderAddressInfoPg.Text = "AddressInfo"
        '
        'zipcodeTxt
        '
        Me.zipcodeTxt.Location = New System.Drawing.Point(204, 106)
        Me.zipcodeTxt.Name = "zipcodeTxt"
        Me.zipcodeTxt.Size = New System.Drawing.Size(68, 20)
        Me.zipcodeTxt.TabIndex = 29
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(154, 109)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl19.TabIndex = 28
        Me.LabelControl19.Text = "zipCode:"
        '
        'orignalAddrTxt
        '
        Me.orignalAddrTxt.Location = New System.Drawing.Point(393, 22)
        Me.orignalAddrTxt.Name = "orignalAddrTxt"
        Me.orignalAddrTxt.Size = New System.Drawing.Size(178, 129)
        Me.orignalAddrTxt.TabIndex = 26
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(393, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl18.TabIndex = 27
        Me.LabelControl18.Text = "Origina lAddress:"
        '
        'countryTxt
        '
        Me.countryTxt.Location = New System.Drawing.Point(50, 106)
        Me.countryTxt.Name = "countryTxt"
        Me.countryTxt.Size = New System.Drawing.Size(99, 20)
        Me.countryTxt.TabIndex = 25
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(3, 109)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl17.TabIndex = 24
        Me.LabelControl17.Text = "country:"
        '
        'stateTxt
        '
        Me.stateTxt.Location = New System.Drawing.Point(317, 72)
        Me.stateTxt.Name = "stateTxt"
        Me.stateTxt.Size = New System.Drawing.Size(53, 20)
        Me.stateTxt.TabIndex = 23
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(281, 75)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl16.TabIndex = 22
        Me.LabelControl16.Text = "state:"
        '
        'cityTxt
        '
        Me.cityTxt.Location = New System.Drawing.Point(204, 72)
        Me.cityTxt.Name = "cityTxt"
        Me.cityTxt.Size = New System.Drawing.Size(68, 20)
        Me.cityTxt.TabIndex = 21
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(167, 75)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl15.TabIndex = 20
        Me.LabelControl15.Text = "city:"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(295, 128)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton4.TabIndex = 19
        Me.SimpleButton4.Text = "revise"
        Me.SimpleButton4.Visible = False
        '
        'phoneTxt
        '
        Me.phoneTxt.Location = New System.Drawing.Point(50, 70)
        Me.phoneTxt.Name = "phoneTxt"
        Me.phoneTxt.Size = New System.Drawing.Size(99, 20)
        Me.phoneTxt.TabIndex = 18
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(3, 73)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl11.TabIndex = 17
        Me.LabelControl11.Text = "Phone:"
        '
        'emailTxt
        '
        Me.emailTxt.Location = New System.Drawing.Point(50, 137)
        Me.emailTxt.Name = "emailTxt"
        Me.emailTxt.Size = New System.Drawing.Size(222, 20)
        Me.emailTxt.TabIndex = 16
        '
        'emailTxtx
        '
        Me.emailTxtx.Location = New System.Drawing.Point(11, 138)
        Me.emailTxtx.Name = "emailTxtx"
        Me.emailTxtx.Size = New System.Drawing.Size(28, 13)
        Me.emailTxtx.TabIndex = 15
        Me.emailTxtx.Text = "email:"
        '
        'addressTxt
        '
        Me.addressTxt.Location = New System.Drawing.Point(203, 18)
        Me.addressTxt.Name = "addressTxt"
        Me.addressTxt.Size = New System.Drawing.Size(167, 43)
        Me.addressTxt.TabIndex = 11
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(154, 18)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl13.TabIndex = 14
        Me.LabelControl13.Text = "Address:"
        '
        'nameTxt
        '
        Me.nameTxt.Location = New System.Drawing.Point(43, 17)
        Me.nameTxt.Name = "nameTxt"
        Me.nameTxt.Size = New System.Drawing.Size(106, 20)
        Me.nameTxt.TabIndex = 13
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(3, 21)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl14.TabIndex = 12
        Me.LabelControl14.Text = "Name:"
        '
        'splitBtn
        '
        Me.splitBtn.Image = CType(resources.GetObject("splitBtn.Image"), System.Drawing.Image)
        Me.splitBtn.Location = New System.Drawing.Point(74, 32)
        Me.splitBtn.Name = "splitBtn"
        Me.splitBtn.Size = New System.Drawing.Size(65, 25)
        Me.splitBtn.TabIndex = 35
        Me.splitBtn.Text = "Split"
        '
        'reviewBtn
        '
        Me.reviewBtn.Image = CType(resources.GetObject("reviewBtn.Image"), System.Drawing.Image)
        Me.reviewBtn.Location = New System.Drawing.Point(5, 147)
        Me.reviewBtn.Name = "reviewBtn"
        Me.reviewBtn.Size = New System.Drawing.Size(134, 23)
        Me.reviewBtn.TabIndex = 22
        Me.reviewBtn.Text = "Reviews"
        '
        'RefundBtn
        '
        Me.RefundBtn.Image = CType(resources.GetObject("RefundBtn.Image"), System.Drawing.Image)
        Me.RefundBtn.Location = New System.Drawing.Point(5, 60)
        Me.RefundBtn.Name = "RefundBtn"
        Me.RefundBtn.Size = New System.Drawing.Size(65, 25)
        Me.RefundBtn.TabIndex = 19
        Me.RefundBtn.Text = "Refund"
        '
        'cancelBtn
        '
        Me.cancelBtn.Image = CType(resources.GetObject("cancelBtn.Image"), System.Drawing.Image)
        Me.cancelBtn.Location = New System.Drawing.Point(74, 61)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(65, 25)
        Me.cancelBtn.TabIndex = 18
        Me.cancelBtn.Text = "Cancel"
        '
        'holdBtn
        '
        Me.holdBtn.Image = CType(resources.GetObject("holdBtn.Image"), System.Drawing.Image)
        Me.holdBtn.Location = New System.Drawing.Point(5, 31)
        Me.holdBtn.Name = "holdBtn"
        Me.holdBtn.Size = New System.Drawing.Size(65, 28)
        Me.holdBtn.TabIndex = 17
        Me.holdBtn.Text = "HOLD"
        '
        'loadPnl
        '
        Me.loadPnl.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.loadPnl.Appearance.Options.UseBackColor = True
        Me.loadPnl.BarAnimationElementThickness = 2
        Me.loadPnl.Location = New System.Drawing.Point(1409, -151)
        Me.loadPnl.Name = "loadPnl"
        Me.loadPnl.Size = New System.Drawing.Size(246, 66)
        Me.loadPnl.TabIndex = 35
        Me.loadPnl.Text = "ProgressPanel1"
        '
        'shipmentTc
        '
        Me.shipmentTc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shipmentTc.Location = New System.Drawing.Point(6, 574)
        Me.shipmentTc.Name = "shipmentTc"
        Me.shipmentTc.SelectedTabPage = Me.shipmentPg
        Me.shipmentTc.Size = New System.Drawing.Size(617, 146)
        Me.shipmentTc.TabIndex = 2
        Me.shipmentTc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.shipmentPg, Me.orderLogPg})
        '
        'shipmentPg
        '
        Me.shipmentPg.Controls.Add(Me.OrderShipment1)
        Me.shipmentPg.Name = "shipmentPg"
        Me.shipmentPg.Size = New System.Drawing.Size(611, 118)
        Me.shipmentPg.Text = "Shipments"
        '
        'OrderShipment1
        '
        Me.OrderShipment1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderShipment1.Location = New System.Drawing.Point(0, 0)
        Me.OrderShipment1.Name = "OrderShipment1"
        Me.OrderShipment1.Size = New System.Drawing.Size(611, 118)
        Me.OrderShipment1.TabIndex = 0
        '
        'orderLogPg
        '
        Me.orderLogPg.Controls.Add(Me.orderLogGrid)
        Me.orderLogPg.Name = "orderLogPg"
        Me.orderLogPg.Size = New System.Drawing.Size(611, 118)
        Me.orderLogPg.Text = "orderLogs"
        '
        'orderLogGrid
        '
        Me.orderLogGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderLogGrid.Location = New System.Drawing.Point(0, 0)
        Me.orderLogGrid.MainView = Me.GridView8
        Me.orderLogGrid.Name = "orderLogGrid"
        Me.orderLogGrid.Size = New System.Drawing.Size(611, 118)
        Me.orderLogGrid.TabIndex = 2
        Me.orderLogGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.orderIdGv, Me.ctGv, Me.GridColumn14, Me.GridColumn16, Me.operatorGC})
        Me.GridView8.GridControl = Me.orderLogGrid
        Me.GridView8.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'orderIdGv
        '
        Me.orderIdGv.Caption = "orderId"
        Me.orderIdGv.FieldName = "orderId"
        Me.orderIdGv.Name = "orderIdGv"
        Me.orderIdGv.Visible = True
        Me.orderIdGv.VisibleIndex = 0
        Me.orderIdGv.Width = 66
        '
        'ctGv
        '
        Me.ctGv.Caption = "Time"
        Me.ctGv.FieldName = "creationTime"
        Me.ctGv.Name = "ctGv"
        Me.ctGv.OptionsColumn.ReadOnly = True
        Me.ctGv.Visible = True
        Me.ctGv.VisibleIndex = 1
        Me.ctGv.Width = 98
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "action"
        Me.GridColumn14.FieldName = "action"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 98
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "note"
        Me.GridColumn16.FieldName = "note"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 214
        '
        'operatorGC
        '
        Me.operatorGC.Caption = "operator"
        Me.operatorGC.FieldName = "operator"
        Me.operatorGC.Name = "operatorGC"
        Me.operatorGC.Visible = True
        Me.operatorGC.VisibleIndex = 4
        Me.operatorGC.Width = 64
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.deleteBtn)
        Me.PanelControl1.Controls.Add(Me.pReadyBtn)
        Me.PanelControl1.Controls.Add(Me.holdTxt)
        Me.PanelControl1.Controls.Add(Me.quickReplyBtn)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.lastMsgTimeTxt)
        Me.PanelControl1.Controls.Add(Me.splitBtn)
        Me.PanelControl1.Controls.Add(Me.msgBtn)
        Me.PanelControl1.Controls.Add(Me.lastMsgTransBtn)
        Me.PanelControl1.Controls.Add(Me.holdBtn)
        Me.PanelControl1.Controls.Add(Me.cancelBtn)
        Me.PanelControl1.Controls.Add(Me.RefundBtn)
        Me.PanelControl1.Controls.Add(Me.lastMsgTxt)
        Me.PanelControl1.Controls.Add(Me.sellerNoteListBtn)
        Me.PanelControl1.Controls.Add(Me.reviewBtn)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.serllerNoteTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 215)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(618, 174)
        Me.PanelControl1.TabIndex = 3
        '
        'pReadyBtn
        '
        Me.pReadyBtn.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.pReadyBtn.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pReadyBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pReadyBtn.Appearance.ForeColor = System.Drawing.Color.Red
        Me.pReadyBtn.Appearance.Options.UseBackColor = True
        Me.pReadyBtn.Appearance.Options.UseBorderColor = True
        Me.pReadyBtn.Appearance.Options.UseFont = True
        Me.pReadyBtn.Appearance.Options.UseForeColor = True
        Me.pReadyBtn.Appearance.Options.UseImage = True
        Me.pReadyBtn.Appearance.Options.UseTextOptions = True
        Me.pReadyBtn.Image = CType(resources.GetObject("pReadyBtn.Image"), System.Drawing.Image)
        Me.pReadyBtn.Location = New System.Drawing.Point(8, 112)
        Me.pReadyBtn.Name = "pReadyBtn"
        Me.pReadyBtn.Size = New System.Drawing.Size(134, 30)
        Me.pReadyBtn.TabIndex = 41
        Me.pReadyBtn.Text = "Received Infomation"
        Me.pReadyBtn.ToolTip = "Mark Received Informa required by this order"
        Me.pReadyBtn.Visible = False
        '
        'holdTxt
        '
        Me.holdTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.holdTxt.Appearance.BackColor = System.Drawing.Color.Tomato
        Me.holdTxt.Appearance.ForeColor = System.Drawing.Color.Yellow
        Me.holdTxt.Appearance.Options.UseBackColor = True
        Me.holdTxt.Appearance.Options.UseForeColor = True
        Me.holdTxt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.holdTxt.Location = New System.Drawing.Point(8, 3)
        Me.holdTxt.Name = "holdTxt"
        Me.holdTxt.Size = New System.Drawing.Size(606, 25)
        Me.holdTxt.TabIndex = 48
        Me.holdTxt.Text = "hold"
        Me.holdTxt.Visible = False
        '
        'quickReplyBtn
        '
        Me.quickReplyBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.quickReplyBtn.Image = CType(resources.GetObject("quickReplyBtn.Image"), System.Drawing.Image)
        Me.quickReplyBtn.Location = New System.Drawing.Point(502, 34)
        Me.quickReplyBtn.Name = "quickReplyBtn"
        Me.quickReplyBtn.Size = New System.Drawing.Size(26, 26)
        Me.quickReplyBtn.TabIndex = 34
        Me.quickReplyBtn.ToolTip = "Quick Reply Message"
        Me.quickReplyBtn.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(249, 36)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(25, 25)
        Me.SimpleButton1.TabIndex = 33
        Me.SimpleButton1.ToolTip = "Translate"
        '
        'lastMsgTimeTxt
        '
        Me.lastMsgTimeTxt.Location = New System.Drawing.Point(337, 48)
        Me.lastMsgTimeTxt.Name = "lastMsgTimeTxt"
        Me.lastMsgTimeTxt.Size = New System.Drawing.Size(42, 13)
        Me.lastMsgTimeTxt.TabIndex = 32
        Me.lastMsgTimeTxt.Text = "msg time"
        '
        'msgBtn
        '
        Me.msgBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.msgBtn.Image = CType(resources.GetObject("msgBtn.Image"), System.Drawing.Image)
        Me.msgBtn.Location = New System.Drawing.Point(563, 35)
        Me.msgBtn.Name = "msgBtn"
        Me.msgBtn.Size = New System.Drawing.Size(50, 26)
        Me.msgBtn.TabIndex = 31
        Me.msgBtn.ToolTip = "Message List"
        '
        'lastMsgTransBtn
        '
        Me.lastMsgTransBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lastMsgTransBtn.Image = CType(resources.GetObject("lastMsgTransBtn.Image"), System.Drawing.Image)
        Me.lastMsgTransBtn.Location = New System.Drawing.Point(534, 35)
        Me.lastMsgTransBtn.Name = "lastMsgTransBtn"
        Me.lastMsgTransBtn.Size = New System.Drawing.Size(26, 26)
        Me.lastMsgTransBtn.TabIndex = 30
        Me.lastMsgTransBtn.ToolTip = "Translate"
        '
        'lastMsgTxt
        '
        Me.lastMsgTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lastMsgTxt.Location = New System.Drawing.Point(337, 64)
        Me.lastMsgTxt.Name = "lastMsgTxt"
        Me.lastMsgTxt.Size = New System.Drawing.Size(274, 103)
        Me.lastMsgTxt.TabIndex = 3
        '
        'sellerNoteListBtn
        '
        Me.sellerNoteListBtn.Image = CType(resources.GetObject("sellerNoteListBtn.Image"), System.Drawing.Image)
        Me.sellerNoteListBtn.Location = New System.Drawing.Point(306, 36)
        Me.sellerNoteListBtn.Name = "sellerNoteListBtn"
        Me.sellerNoteListBtn.Size = New System.Drawing.Size(25, 25)
        Me.sellerNoteListBtn.TabIndex = 29
        Me.sellerNoteListBtn.ToolTip = "see all of seller notes"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(277, 35)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(25, 25)
        Me.SimpleButton5.TabIndex = 28
        Me.SimpleButton5.ToolTip = "add New Order Note"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(337, 32)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "last Msg From Buyer:"
        '
        'serllerNoteTxt
        '
        Me.serllerNoteTxt.Location = New System.Drawing.Point(145, 64)
        Me.serllerNoteTxt.Name = "serllerNoteTxt"
        Me.serllerNoteTxt.Size = New System.Drawing.Size(186, 102)
        Me.serllerNoteTxt.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(144, 41)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "sellerNote:"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.XtraTabControl3.Location = New System.Drawing.Point(5, 388)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl3.Size = New System.Drawing.Size(618, 180)
        Me.XtraTabControl3.TabIndex = 65
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SkuInfoToolStripMenuItem, Me.OpenLinkToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(127, 48)
        '
        'SkuInfoToolStripMenuItem
        '
        Me.SkuInfoToolStripMenuItem.Image = CType(resources.GetObject("SkuInfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SkuInfoToolStripMenuItem.Name = "SkuInfoToolStripMenuItem"
        Me.SkuInfoToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.SkuInfoToolStripMenuItem.Text = "Sku Info"
        '
        'OpenLinkToolStripMenuItem
        '
        Me.OpenLinkToolStripMenuItem.Image = CType(resources.GetObject("OpenLinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenLinkToolStripMenuItem.Name = "OpenLinkToolStripMenuItem"
        Me.OpenLinkToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.OpenLinkToolStripMenuItem.Text = "open Link"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.loadPnl)
        Me.XtraTabPage1.Controls.Add(Me.shippingProductGc)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(612, 152)
        Me.XtraTabPage1.Text = "ShippingProduct"
        '
        'shippingProductGc
        '
        Me.shippingProductGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.shippingProductGc.Location = New System.Drawing.Point(0, 0)
        Me.shippingProductGc.MainView = Me.GridView4
        Me.shippingProductGc.Name = "shippingProductGc"
        Me.shippingProductGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2, Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.shippingProductGc.Size = New System.Drawing.Size(612, 152)
        Me.shippingProductGc.TabIndex = 1
        Me.shippingProductGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.fulPic, Me.fulSku, Me.fulName, Me.fulcolorsize, Me.fulinventory, Me.fulskunote, Me.FulQty, Me.fulweight, Me.fulitemId, Me.fulispack, Me.fulIsCustom, Me.GridColumn27, Me.GridColumn26, Me.GridColumn2})
        gridFormatRule1.Name = "Format0"
        gridFormatRule1.Rule = formatConditionRuleValue1
        Me.GridView4.FormatRules.Add(gridFormatRule1)
        Me.GridView4.GridControl = Me.shippingProductGc
        Me.GridView4.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 35
        '
        'fulPic
        '
        Me.fulPic.Caption = "Picture"
        Me.fulPic.ColumnEdit = Me.RepositoryItemPictureEdit2
        Me.fulPic.FieldName = "picture"
        Me.fulPic.Name = "fulPic"
        Me.fulPic.OptionsColumn.ReadOnly = True
        Me.fulPic.Visible = True
        Me.fulPic.VisibleIndex = 0
        Me.fulPic.Width = 47
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.AllowDisposeImage = True
        Me.RepositoryItemPictureEdit2.ErrorImage = Nothing
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'fulSku
        '
        Me.fulSku.Caption = "sku"
        Me.fulSku.FieldName = "cleanSku"
        Me.fulSku.Name = "fulSku"
        Me.fulSku.OptionsColumn.ReadOnly = True
        Me.fulSku.Visible = True
        Me.fulSku.VisibleIndex = 1
        Me.fulSku.Width = 94
        '
        'fulName
        '
        Me.fulName.Caption = "enName"
        Me.fulName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.fulName.FieldName = "enName"
        Me.fulName.Name = "fulName"
        Me.fulName.OptionsColumn.ReadOnly = True
        Me.fulName.Visible = True
        Me.fulName.VisibleIndex = 2
        Me.fulName.Width = 132
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'fulcolorsize
        '
        Me.fulcolorsize.Caption = "Color & Size"
        Me.fulcolorsize.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.fulcolorsize.FieldName = "colorEN"
        Me.fulcolorsize.Name = "fulcolorsize"
        Me.fulcolorsize.OptionsColumn.ReadOnly = True
        Me.fulcolorsize.Visible = True
        Me.fulcolorsize.VisibleIndex = 3
        Me.fulcolorsize.Width = 87
        '
        'fulinventory
        '
        Me.fulinventory.Caption = "inventory"
        Me.fulinventory.CustomizationCaption = "inventory"
        Me.fulinventory.FieldName = "inventory"
        Me.fulinventory.Name = "fulinventory"
        Me.fulinventory.OptionsColumn.ReadOnly = True
        Me.fulinventory.Visible = True
        Me.fulinventory.VisibleIndex = 9
        Me.fulinventory.Width = 80
        '
        'fulskunote
        '
        Me.fulskunote.Caption = "note"
        Me.fulskunote.FieldName = "skuNote"
        Me.fulskunote.Name = "fulskunote"
        Me.fulskunote.OptionsColumn.ReadOnly = True
        Me.fulskunote.Visible = True
        Me.fulskunote.VisibleIndex = 8
        Me.fulskunote.Width = 122
        '
        'FulQty
        '
        Me.FulQty.Caption = "Sent/Order"
        Me.FulQty.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.FulQty.FieldName = "sentInShipQty"
        Me.FulQty.Name = "FulQty"
        Me.FulQty.OptionsColumn.ReadOnly = True
        Me.FulQty.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.FulQty.Visible = True
        Me.FulQty.VisibleIndex = 4
        Me.FulQty.Width = 64
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'fulweight
        '
        Me.fulweight.Caption = "weight(oz.)"
        Me.fulweight.FieldName = "weight"
        Me.fulweight.Name = "fulweight"
        Me.fulweight.OptionsColumn.ReadOnly = True
        Me.fulweight.Visible = True
        Me.fulweight.VisibleIndex = 5
        Me.fulweight.Width = 65
        '
        'fulitemId
        '
        Me.fulitemId.Caption = "itemId"
        Me.fulitemId.FieldName = "id"
        Me.fulitemId.Name = "fulitemId"
        Me.fulitemId.OptionsColumn.ReadOnly = True
        '
        'fulispack
        '
        Me.fulispack.Caption = "isPack"
        Me.fulispack.FieldName = "ispack"
        Me.fulispack.Name = "fulispack"
        Me.fulispack.OptionsColumn.ReadOnly = True
        '
        'fulIsCustom
        '
        Me.fulIsCustom.Caption = "isCustom"
        Me.fulIsCustom.FieldName = "isCustom"
        Me.fulIsCustom.Name = "fulIsCustom"
        Me.fulIsCustom.OptionsColumn.ReadOnly = True
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "fromOrderId"
        Me.GridColumn27.FieldName = "fromOrderId"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 6
        Me.GridColumn27.Width = 138
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "personalization"
        Me.GridColumn26.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn26.FieldName = "personalization"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 7
        Me.GridColumn26.Width = 82
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "imgPath"
        Me.GridColumn2.FieldName = "imgPath"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.platformGoodsGc)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(612, 152)
        Me.XtraTabPage2.Text = "PlatformOrderProduct"
        '
        'platformGoodsGc
        '
        Me.platformGoodsGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.platformGoodsGc.Location = New System.Drawing.Point(0, 0)
        Me.platformGoodsGc.MainView = Me.GridView1
        Me.platformGoodsGc.Name = "platformGoodsGc"
        Me.platformGoodsGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4})
        Me.platformGoodsGc.Size = New System.Drawing.Size(612, 152)
        Me.platformGoodsGc.TabIndex = 2
        Me.platformGoodsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn10, Me.GridColumn9, Me.GridColumn11, Me.GridColumn15, Me.GridColumn23, Me.GridColumn28, Me.GridColumn7})
        gridFormatRule2.Name = "Format0"
        gridFormatRule2.Rule = formatConditionRuleValue2
        Me.GridView1.FormatRules.Add(gridFormatRule2)
        Me.GridView1.GridControl = Me.platformGoodsGc
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 35
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Picture"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn3.FieldName = "picture"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 47
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.AllowDisposeImage = True
        Me.RepositoryItemPictureEdit1.ErrorImage = Nothing
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "sku"
        Me.GridColumn4.FieldName = "sku"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "title"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn5.FieldName = "title"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 171
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Color & Size"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn6.FieldName = "attrName"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 127
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "pack"
        Me.GridColumn10.FieldName = "pack"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 62
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Qty"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemTextEdit3
        Me.GridColumn9.FieldName = "orderQuantity"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 60
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "itemId"
        Me.GridColumn11.FieldName = "id"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "isPack"
        Me.GridColumn15.FieldName = "ispack"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "isCustom"
        Me.GridColumn23.FieldName = "isCustom"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "imageUrl"
        Me.GridColumn28.FieldName = "imageUrl"
        Me.GridColumn28.Name = "GridColumn28"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "link"
        Me.GridColumn7.FieldName = "itemWebUrl"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.OrderFile1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(612, 152)
        Me.XtraTabPage3.Text = "Files"
        '
        'OrderFile1
        '
        Me.OrderFile1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderFile1.Location = New System.Drawing.Point(0, 0)
        Me.OrderFile1.Name = "OrderFile1"
        Me.OrderFile1.Size = New System.Drawing.Size(612, 152)
        Me.OrderFile1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Cases1)
        Me.GroupBox1.Controls.Add(Me.XtraTabControl1)
        Me.GroupBox1.Controls.Add(Me.PanelControl1)
        Me.GroupBox1.Controls.Add(Me.XtraTabControl3)
        Me.GroupBox1.Controls.Add(Me.shipmentTc)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 876)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "orderInfo"
        '
        'Cases1
        '
        Me.Cases1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cases1.Location = New System.Drawing.Point(7, 721)
        Me.Cases1.Name = "Cases1"
        Me.Cases1.Size = New System.Drawing.Size(616, 149)
        Me.Cases1.TabIndex = 66
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.splitOrderPnl, Me.msgDetailPnl, Me.explorerPnl, Me.sendRefundPnl, Me.holdOrderPnl, Me.sellerNotePnl, Me.cancelPnl, Me.skuInfoPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'splitOrderPnl
        '
        Me.splitOrderPnl.Controls.Add(Me.ControlContainer3)
        Me.splitOrderPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.splitOrderPnl.FloatLocation = New System.Drawing.Point(347, 311)
        Me.splitOrderPnl.FloatSize = New System.Drawing.Size(360, 358)
        Me.splitOrderPnl.ID = New System.Guid("171a7936-0c6a-4bba-a213-5d2f193ac01c")
        Me.splitOrderPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.splitOrderPnl.Name = "splitOrderPnl"
        Me.splitOrderPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.splitOrderPnl.SavedIndex = 0
        Me.splitOrderPnl.Size = New System.Drawing.Size(360, 358)
        Me.splitOrderPnl.Text = "split Order"
        Me.splitOrderPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.Label27)
        Me.ControlContainer3.Controls.Add(Me.Label26)
        Me.ControlContainer3.Controls.Add(Me.splitSubmitBtn)
        Me.ControlContainer3.Controls.Add(Me.demergeList)
        Me.ControlContainer3.Controls.Add(Me.Label25)
        Me.ControlContainer3.Controls.Add(Me.SplitMainOrderIDTxt)
        Me.ControlContainer3.Controls.Add(Me.Label24)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(352, 330)
        Me.ControlContainer3.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(50, 137)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 13)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "需拆分订单号："
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(56, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 13)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "主订单号:"
        '
        'splitSubmitBtn
        '
        Me.splitSubmitBtn.Location = New System.Drawing.Point(142, 238)
        Me.splitSubmitBtn.Name = "splitSubmitBtn"
        Me.splitSubmitBtn.Size = New System.Drawing.Size(100, 30)
        Me.splitSubmitBtn.TabIndex = 66
        Me.splitSubmitBtn.Text = "Submit(提交)"
        '
        'demergeList
        '
        Me.demergeList.FormattingEnabled = True
        Me.demergeList.Location = New System.Drawing.Point(142, 118)
        Me.demergeList.Name = "demergeList"
        Me.demergeList.Size = New System.Drawing.Size(120, 79)
        Me.demergeList.TabIndex = 65
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(42, 118)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 13)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "Demerge OrderId:"
        '
        'SplitMainOrderIDTxt
        '
        Me.SplitMainOrderIDTxt.Location = New System.Drawing.Point(140, 74)
        Me.SplitMainOrderIDTxt.Name = "SplitMainOrderIDTxt"
        Me.SplitMainOrderIDTxt.Properties.ReadOnly = True
        Me.SplitMainOrderIDTxt.Size = New System.Drawing.Size(117, 20)
        Me.SplitMainOrderIDTxt.TabIndex = 63
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(44, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "MainOrderId:"
        '
        'msgDetailPnl
        '
        Me.msgDetailPnl.Controls.Add(Me.ControlContainer1)
        Me.msgDetailPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.msgDetailPnl.FloatLocation = New System.Drawing.Point(-4, 280)
        Me.msgDetailPnl.FloatSize = New System.Drawing.Size(646, 413)
        Me.msgDetailPnl.ID = New System.Guid("49c0fd54-5011-4a2d-827e-8cccbed01305")
        Me.msgDetailPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.msgDetailPnl.Name = "msgDetailPnl"
        Me.msgDetailPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.msgDetailPnl.SavedIndex = 0
        Me.msgDetailPnl.Size = New System.Drawing.Size(646, 413)
        Me.msgDetailPnl.Text = "sellerNote"
        Me.msgDetailPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.sellerOrderNoteDgv)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(638, 385)
        Me.ControlContainer1.TabIndex = 0
        '
        'sellerOrderNoteDgv
        '
        Me.sellerOrderNoteDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sellerOrderNoteDgv.Location = New System.Drawing.Point(0, 0)
        Me.sellerOrderNoteDgv.MainView = Me.GridView10
        Me.sellerOrderNoteDgv.Name = "sellerOrderNoteDgv"
        Me.sellerOrderNoteDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.sellerOrderNoteDgv.Size = New System.Drawing.Size(638, 385)
        Me.sellerOrderNoteDgv.TabIndex = 1
        Me.sellerOrderNoteDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        '
        'GridView10
        '
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn32, Me.GridColumn8, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31})
        Me.GridView10.GridControl = Me.sellerOrderNoteDgv
        Me.GridView10.Name = "GridView10"
        Me.GridView10.RowHeight = 100
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "id"
        Me.GridColumn32.FieldName = "id"
        Me.GridColumn32.Name = "GridColumn32"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "order id"
        Me.GridColumn8.FieldName = "orderId"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 103
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "note"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn29.FieldName = "note"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 1
        Me.GridColumn29.Width = 346
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "operator"
        Me.GridColumn30.FieldName = "operator"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 65
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "creationDate"
        Me.GridColumn31.FieldName = "creationDate"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 3
        Me.GridColumn31.Width = 177
        '
        'explorerPnl
        '
        Me.explorerPnl.Controls.Add(Me.ControlContainer6)
        Me.explorerPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.explorerPnl.FloatLocation = New System.Drawing.Point(373, 124)
        Me.explorerPnl.FloatSize = New System.Drawing.Size(952, 753)
        Me.explorerPnl.ID = New System.Guid("68946bc4-2d21-4d3b-ab6a-0eda109c350a")
        Me.explorerPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.explorerPnl.Name = "explorerPnl"
        Me.explorerPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.explorerPnl.SavedIndex = 0
        Me.explorerPnl.Size = New System.Drawing.Size(952, 753)
        Me.explorerPnl.Text = "explorer"
        Me.explorerPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer6
        '
        Me.ControlContainer6.Controls.Add(Me.Explorer1)
        Me.ControlContainer6.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer6.Name = "ControlContainer6"
        Me.ControlContainer6.Size = New System.Drawing.Size(944, 725)
        Me.ControlContainer6.TabIndex = 0
        '
        'Explorer1
        '
        Me.Explorer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Explorer1.Location = New System.Drawing.Point(0, 0)
        Me.Explorer1.Name = "Explorer1"
        Me.Explorer1.Size = New System.Drawing.Size(944, 725)
        Me.Explorer1.TabIndex = 0
        '
        'sendRefundPnl
        '
        Me.sendRefundPnl.Controls.Add(Me.ControlContainer2)
        Me.sendRefundPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sendRefundPnl.FloatLocation = New System.Drawing.Point(279, 138)
        Me.sendRefundPnl.FloatSize = New System.Drawing.Size(1067, 678)
        Me.sendRefundPnl.ID = New System.Guid("19104df1-61ce-4115-a074-33f53e6a3446")
        Me.sendRefundPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.sendRefundPnl.Name = "sendRefundPnl"
        Me.sendRefundPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.sendRefundPnl.SavedIndex = 0
        Me.sendRefundPnl.Size = New System.Drawing.Size(1067, 678)
        Me.sendRefundPnl.Text = "Send Refund to buyer on Platorm"
        Me.sendRefundPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.IssueRefund1)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(1059, 650)
        Me.ControlContainer2.TabIndex = 0
        '
        'IssueRefund1
        '
        Me.IssueRefund1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IssueRefund1.Location = New System.Drawing.Point(0, 0)
        Me.IssueRefund1.Margin = New System.Windows.Forms.Padding(4)
        Me.IssueRefund1.Name = "IssueRefund1"
        Me.IssueRefund1.Size = New System.Drawing.Size(1059, 650)
        Me.IssueRefund1.TabIndex = 0
        '
        'holdOrderPnl
        '
        Me.holdOrderPnl.Controls.Add(Me.ControlContainer7)
        Me.holdOrderPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.holdOrderPnl.FloatLocation = New System.Drawing.Point(348, 253)
        Me.holdOrderPnl.FloatSize = New System.Drawing.Size(348, 383)
        Me.holdOrderPnl.ID = New System.Guid("7385638c-f1e5-4f88-8379-810ed9b4317f")
        Me.holdOrderPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.holdOrderPnl.Name = "holdOrderPnl"
        Me.holdOrderPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.holdOrderPnl.SavedIndex = 0
        Me.holdOrderPnl.Size = New System.Drawing.Size(348, 383)
        Me.holdOrderPnl.Text = "holdOrder"
        Me.holdOrderPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer7
        '
        Me.ControlContainer7.Controls.Add(Me.HoldOrder1)
        Me.ControlContainer7.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer7.Name = "ControlContainer7"
        Me.ControlContainer7.Size = New System.Drawing.Size(340, 355)
        Me.ControlContainer7.TabIndex = 0
        '
        'HoldOrder1
        '
        Me.HoldOrder1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HoldOrder1.Location = New System.Drawing.Point(0, 0)
        Me.HoldOrder1.Name = "HoldOrder1"
        Me.HoldOrder1.Size = New System.Drawing.Size(340, 355)
        Me.HoldOrder1.TabIndex = 0
        '
        'sellerNotePnl
        '
        Me.sellerNotePnl.Controls.Add(Me.DockPanel1_Container)
        Me.sellerNotePnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerNotePnl.FloatLocation = New System.Drawing.Point(445, 292)
        Me.sellerNotePnl.FloatSize = New System.Drawing.Size(405, 324)
        Me.sellerNotePnl.ID = New System.Guid("2154ba7c-a0e3-47b6-8f94-f0eec3db4d26")
        Me.sellerNotePnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerNotePnl.Name = "sellerNotePnl"
        Me.sellerNotePnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.sellerNotePnl.SavedIndex = 0
        Me.sellerNotePnl.Size = New System.Drawing.Size(405, 324)
        Me.sellerNotePnl.Text = "New Order Note"
        Me.sellerNotePnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.noteOrderList)
        Me.DockPanel1_Container.Controls.Add(Me.orderNoteSubmitBtn)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl21)
        Me.DockPanel1_Container.Controls.Add(Me.sellerNoteTxt)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl20)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(397, 296)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'noteOrderList
        '
        Me.noteOrderList.FormattingEnabled = True
        Me.noteOrderList.Location = New System.Drawing.Point(131, 18)
        Me.noteOrderList.Name = "noteOrderList"
        Me.noteOrderList.Size = New System.Drawing.Size(180, 64)
        Me.noteOrderList.TabIndex = 64
        '
        'orderNoteSubmitBtn
        '
        Me.orderNoteSubmitBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orderNoteSubmitBtn.Appearance.Options.UseFont = True
        Me.orderNoteSubmitBtn.Image = CType(resources.GetObject("orderNoteSubmitBtn.Image"), System.Drawing.Image)
        Me.orderNoteSubmitBtn.Location = New System.Drawing.Point(139, 245)
        Me.orderNoteSubmitBtn.Name = "orderNoteSubmitBtn"
        Me.orderNoteSubmitBtn.Size = New System.Drawing.Size(120, 35)
        Me.orderNoteSubmitBtn.TabIndex = 20
        Me.orderNoteSubmitBtn.Text = "submit"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(42, 125)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl21.TabIndex = 3
        Me.LabelControl21.Text = "orderNoteText:"
        '
        'sellerNoteTxt
        '
        Me.sellerNoteTxt.Location = New System.Drawing.Point(132, 124)
        Me.sellerNoteTxt.Name = "sellerNoteTxt"
        Me.sellerNoteTxt.Size = New System.Drawing.Size(180, 103)
        Me.sellerNoteTxt.TabIndex = 2
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(39, 25)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "Select a order id:"
        '
        'cancelPnl
        '
        Me.cancelPnl.Controls.Add(Me.ControlContainer4)
        Me.cancelPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.cancelPnl.FloatLocation = New System.Drawing.Point(254, 184)
        Me.cancelPnl.FloatSize = New System.Drawing.Size(594, 583)
        Me.cancelPnl.ID = New System.Guid("d3b49e01-fe8a-4ee5-ba40-df026a7e55ca")
        Me.cancelPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.cancelPnl.Name = "cancelPnl"
        Me.cancelPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.cancelPnl.SavedIndex = 0
        Me.cancelPnl.Size = New System.Drawing.Size(594, 583)
        Me.cancelPnl.Text = "cancellation"
        Me.cancelPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer4
        '
        Me.ControlContainer4.Controls.Add(Me.OrderCancellationRequest1)
        Me.ControlContainer4.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer4.Name = "ControlContainer4"
        Me.ControlContainer4.Size = New System.Drawing.Size(586, 555)
        Me.ControlContainer4.TabIndex = 0
        '
        'OrderCancellationRequest1
        '
        Me.OrderCancellationRequest1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OrderCancellationRequest1.Location = New System.Drawing.Point(0, 0)
        Me.OrderCancellationRequest1.Margin = New System.Windows.Forms.Padding(4)
        Me.OrderCancellationRequest1.Name = "OrderCancellationRequest1"
        Me.OrderCancellationRequest1.Size = New System.Drawing.Size(586, 555)
        Me.OrderCancellationRequest1.TabIndex = 0
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.ControlContainer5)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(405, 76)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(874, 707)
        Me.skuInfoPanel.ID = New System.Guid("7bfd07ac-4b3e-458f-965e-9b47d6593ab1")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.Name = "skuInfoPanel"
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(874, 707)
        Me.skuInfoPanel.Text = "sku Informaiton"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer5.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer5.Name = "ControlContainer5"
        Me.ControlContainer5.Size = New System.Drawing.Size(866, 679)
        Me.ControlContainer5.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(866, 679)
        Me.SkuInfo1.TabIndex = 0
        '
        'deleteBtn
        '
        Me.deleteBtn.Image = CType(resources.GetObject("deleteBtn.Image"), System.Drawing.Image)
        Me.deleteBtn.Location = New System.Drawing.Point(8, 89)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(65, 21)
        Me.deleteBtn.TabIndex = 49
        Me.deleteBtn.Text = "Delete"
        '
        'orderViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "orderViewer"
        Me.Size = New System.Drawing.Size(646, 882)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.orderBasicInfo.ResumeLayout(False)
        Me.orderBasicInfo.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.orderListTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.soldStoreNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.creationDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.orderAddressInfoPg.ResumeLayout(False)
        Me.orderAddressInfoPg.PerformLayout()
        CType(Me.zipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orignalAddrTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emailTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addressTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipmentTc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shipmentTc.ResumeLayout(False)
        Me.shipmentPg.ResumeLayout(False)
        Me.orderLogPg.ResumeLayout(False)
        CType(Me.orderLogGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.lastMsgTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.serllerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.shippingProductGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.platformGoodsGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitOrderPnl.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.SplitMainOrderIDTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msgDetailPnl.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.sellerOrderNoteDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.explorerPnl.ResumeLayout(False)
        Me.ControlContainer6.ResumeLayout(False)
        Me.sendRefundPnl.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.holdOrderPnl.ResumeLayout(False)
        Me.ControlContainer7.ResumeLayout(False)
        Me.sellerNotePnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cancelPnl.ResumeLayout(False)
        Me.ControlContainer4.ResumeLayout(False)
        Me.skuInfoPanel.ResumeLayout(False)
        Me.ControlContainer5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class feed
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(feed))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.variationGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MarkThisAsPrimaryVariantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsssignImagesToThisVariantToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.createVaBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.variList = New DevExpress.XtraEditors.ListBoxControl()
        Me.variValueTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addVariValueBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.deleteVariantBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ebayItemIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.synceBayBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.variantNameMatchPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.variationMatchSaveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.walmartVariantNameList = New DevExpress.XtraEditors.ListBoxControl()
        Me.ebayVariantNameList = New DevExpress.XtraEditors.ListBoxControl()
        Me.skuPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.basicPnl = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.imgResolutionLabel = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.mainImg = New System.Windows.Forms.PictureBox()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.imgUploadBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addLinkImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addPhotoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.deleteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.upcCreationDateTimeTxt = New System.Windows.Forms.Label()
        Me.newPb = New System.Windows.Forms.PictureBox()
        Me.assignBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.msrpPriceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.viewGc = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient2 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.shipAloneCb = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.originalBoxCb = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chemicalCb = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.batteryCb = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.electriItemCb = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ShippingWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fulfillmentLagTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.priceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.brandTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.titleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.codeTypeCb = New System.Windows.Forms.ComboBox()
        Me.codeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.categroiesLue = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.propertyGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.VariationPnl = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.autoImageBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.assignAttrBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.setSwatchAttriBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.assignToAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.swatchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.giBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.variantGroupIdTxt = New System.Windows.Forms.TextBox()
        Me.assignUpcBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.assignToSbtn = New DevExpress.XtraEditors.SimpleButton()
        Me.itemPicturesGallery = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.variantGc = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient3 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.variationList = New DevExpress.XtraEditors.ListBoxControl()
        Me.desPnl = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.copyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.descriptionTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.featuresTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.trimEnterBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.breakBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.getTxtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.submitWalmartBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.itemTypeSwitch = New DevExpress.XtraEditors.ToggleSwitch()
        Me.walFeedCtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refreshFeedCtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.publishBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.listingIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.listingLabel = New System.Windows.Forms.Label()
        Me.modeTxt = New DevExpress.XtraEditors.LabelControl()
        CType(Me.variationGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.variList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.variValueTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ebayItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.variantNameMatchPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.walmartVariantNameList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ebayVariantNameList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuPnl.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.basicPnl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.mainImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newPb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msrpPriceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.viewGc.SuspendLayout()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fulfillmentLagTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.priceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.brandTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.titleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.categroiesLue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.propertyGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VariationPnl.SuspendLayout()
        CType(Me.itemPicturesGallery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.itemPicturesGallery.SuspendLayout()
        CType(Me.variantGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.variantGc.SuspendLayout()
        CType(Me.variationList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.desPnl.SuspendLayout()
        CType(Me.descriptionTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.featuresTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemTypeSwitch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.walFeedCtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.listingIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 284)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1619, 472)
        Me.WebBrowser1.TabIndex = 1
        '
        'variationGc
        '
        Me.variationGc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.variationGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.variationGc.Location = New System.Drawing.Point(262, 285)
        Me.variationGc.MainView = Me.GridView2
        Me.variationGc.Name = "variationGc"
        Me.variationGc.Size = New System.Drawing.Size(1029, 469)
        Me.variationGc.TabIndex = 5
        Me.variationGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MarkThisAsPrimaryVariantToolStripMenuItem, Me.DeleteLINEToolStripMenuItem, Me.AsssignImagesToThisVariantToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 70)
        '
        'MarkThisAsPrimaryVariantToolStripMenuItem
        '
        Me.MarkThisAsPrimaryVariantToolStripMenuItem.Name = "MarkThisAsPrimaryVariantToolStripMenuItem"
        Me.MarkThisAsPrimaryVariantToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.MarkThisAsPrimaryVariantToolStripMenuItem.Text = "Mark this as Primary Variant"
        '
        'DeleteLINEToolStripMenuItem
        '
        Me.DeleteLINEToolStripMenuItem.Name = "DeleteLINEToolStripMenuItem"
        Me.DeleteLINEToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DeleteLINEToolStripMenuItem.Text = "Delete Line"
        '
        'AsssignImagesToThisVariantToolStripMenuItem
        '
        Me.AsssignImagesToThisVariantToolStripMenuItem.Name = "AsssignImagesToThisVariantToolStripMenuItem"
        Me.AsssignImagesToThisVariantToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.AsssignImagesToThisVariantToolStripMenuItem.Text = "Asssign Images to this Variant"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.variationGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 60
        '
        'createVaBtn
        '
        Me.createVaBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.createVaBtn.Location = New System.Drawing.Point(34, 687)
        Me.createVaBtn.Name = "createVaBtn"
        Me.createVaBtn.Size = New System.Drawing.Size(162, 56)
        Me.createVaBtn.TabIndex = 7
        Me.createVaBtn.Text = "create"
        '
        'variList
        '
        Me.variList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.variList.Appearance.Options.UseFont = True
        Me.variList.Cursor = System.Windows.Forms.Cursors.Default
        Me.variList.Location = New System.Drawing.Point(32, 525)
        Me.variList.Name = "variList"
        Me.variList.Size = New System.Drawing.Size(174, 128)
        Me.variList.TabIndex = 8
        '
        'variValueTxt
        '
        Me.variValueTxt.Location = New System.Drawing.Point(32, 482)
        Me.variValueTxt.Name = "variValueTxt"
        Me.variValueTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.variValueTxt.Properties.Appearance.Options.UseFont = True
        Me.variValueTxt.Size = New System.Drawing.Size(174, 26)
        Me.variValueTxt.TabIndex = 9
        '
        'addVariValueBtn
        '
        Me.addVariValueBtn.Image = CType(resources.GetObject("addVariValueBtn.Image"), System.Drawing.Image)
        Me.addVariValueBtn.Location = New System.Drawing.Point(212, 483)
        Me.addVariValueBtn.Name = "addVariValueBtn"
        Me.addVariValueBtn.Size = New System.Drawing.Size(30, 30)
        Me.addVariValueBtn.TabIndex = 10
        '
        'deleteVariantBtn
        '
        Me.deleteVariantBtn.Image = CType(resources.GetObject("deleteVariantBtn.Image"), System.Drawing.Image)
        Me.deleteVariantBtn.Location = New System.Drawing.Point(212, 535)
        Me.deleteVariantBtn.Name = "deleteVariantBtn"
        Me.deleteVariantBtn.Size = New System.Drawing.Size(30, 30)
        Me.deleteVariantBtn.TabIndex = 12
        '
        'ebayItemIdTxt
        '
        Me.ebayItemIdTxt.EditValue = ""
        Me.ebayItemIdTxt.Location = New System.Drawing.Point(584, 22)
        Me.ebayItemIdTxt.Name = "ebayItemIdTxt"
        Me.ebayItemIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ebayItemIdTxt.Properties.Appearance.Options.UseFont = True
        Me.ebayItemIdTxt.Properties.Mask.EditMask = "\d+"
        Me.ebayItemIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ebayItemIdTxt.Size = New System.Drawing.Size(356, 32)
        Me.ebayItemIdTxt.TabIndex = 40
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(450, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 24)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "ebay Item Id:"
        '
        'synceBayBtn
        '
        Me.synceBayBtn.Image = CType(resources.GetObject("synceBayBtn.Image"), System.Drawing.Image)
        Me.synceBayBtn.Location = New System.Drawing.Point(946, 21)
        Me.synceBayBtn.Name = "synceBayBtn"
        Me.synceBayBtn.Size = New System.Drawing.Size(40, 33)
        Me.synceBayBtn.TabIndex = 41
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.variantNameMatchPnl, Me.skuPnl, Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'variantNameMatchPnl
        '
        Me.variantNameMatchPnl.Controls.Add(Me.DockPanel1_Container)
        Me.variantNameMatchPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.variantNameMatchPnl.FloatLocation = New System.Drawing.Point(468, 277)
        Me.variantNameMatchPnl.FloatSize = New System.Drawing.Size(640, 390)
        Me.variantNameMatchPnl.ID = New System.Guid("ad7731f1-c6b6-4ce3-9cea-211beb261052")
        Me.variantNameMatchPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.variantNameMatchPnl.Name = "variantNameMatchPnl"
        Me.variantNameMatchPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.variantNameMatchPnl.SavedIndex = 0
        Me.variantNameMatchPnl.Size = New System.Drawing.Size(640, 390)
        Me.variantNameMatchPnl.Text = "Variant Name Match"
        Me.variantNameMatchPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Label4)
        Me.DockPanel1_Container.Controls.Add(Me.variationMatchSaveBtn)
        Me.DockPanel1_Container.Controls.Add(Me.SimpleButton2)
        Me.DockPanel1_Container.Controls.Add(Me.Label3)
        Me.DockPanel1_Container.Controls.Add(Me.Label2)
        Me.DockPanel1_Container.Controls.Add(Me.walmartVariantNameList)
        Me.DockPanel1_Container.Controls.Add(Me.ebayVariantNameList)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(632, 362)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(55, 279)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 19)
        Me.Label4.TabIndex = 44
        '
        'variationMatchSaveBtn
        '
        Me.variationMatchSaveBtn.Image = CType(resources.GetObject("variationMatchSaveBtn.Image"), System.Drawing.Image)
        Me.variationMatchSaveBtn.Location = New System.Drawing.Point(245, 303)
        Me.variationMatchSaveBtn.Name = "variationMatchSaveBtn"
        Me.variationMatchSaveBtn.Size = New System.Drawing.Size(128, 44)
        Me.variationMatchSaveBtn.TabIndex = 43
        Me.variationMatchSaveBtn.Text = "save"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(495, 54)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 4
        Me.SimpleButton2.Text = "match"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(348, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "WALMART"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(121, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "EBAY"
        '
        'walmartVariantNameList
        '
        Me.walmartVariantNameList.Cursor = System.Windows.Forms.Cursors.Default
        Me.walmartVariantNameList.Location = New System.Drawing.Point(321, 50)
        Me.walmartVariantNameList.Name = "walmartVariantNameList"
        Me.walmartVariantNameList.Size = New System.Drawing.Size(150, 200)
        Me.walmartVariantNameList.TabIndex = 1
        '
        'ebayVariantNameList
        '
        Me.ebayVariantNameList.Cursor = System.Windows.Forms.Cursors.Default
        Me.ebayVariantNameList.Location = New System.Drawing.Point(79, 53)
        Me.ebayVariantNameList.Name = "ebayVariantNameList"
        Me.ebayVariantNameList.Size = New System.Drawing.Size(120, 95)
        Me.ebayVariantNameList.TabIndex = 0
        '
        'skuPnl
        '
        Me.skuPnl.Controls.Add(Me.ControlContainer1)
        Me.skuPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuPnl.FloatLocation = New System.Drawing.Point(412, 85)
        Me.skuPnl.FloatSize = New System.Drawing.Size(864, 875)
        Me.skuPnl.ID = New System.Guid("27a75ac4-284c-4b9d-a40a-e5fe9b3ca278")
        Me.skuPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuPnl.Name = "skuPnl"
        Me.skuPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuPnl.SavedIndex = 0
        Me.skuPnl.Size = New System.Drawing.Size(864, 875)
        Me.skuPnl.Text = "skuInfoPnl"
        Me.skuPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(856, 847)
        Me.ControlContainer1.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Location = New System.Drawing.Point(3, -5)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(865, 850)
        Me.SkuInfo1.TabIndex = 0
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer2)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.FloatLocation = New System.Drawing.Point(585, 325)
        Me.DockPanel1.FloatSize = New System.Drawing.Size(645, 457)
        Me.DockPanel1.ID = New System.Guid("e15afa36-f267-413c-adf2-36f2379b653f")
        Me.DockPanel1.Location = New System.Drawing.Point(-32768, -32768)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(645, 457)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(637, 429)
        Me.ControlContainer2.TabIndex = 0
        '
        'TabPane1
        '
        Me.TabPane1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TabPane1.Appearance.Options.UseBackColor = True
        Me.TabPane1.Controls.Add(Me.basicPnl)
        Me.TabPane1.Controls.Add(Me.VariationPnl)
        Me.TabPane1.Controls.Add(Me.desPnl)
        Me.TabPane1.Location = New System.Drawing.Point(12, 98)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.basicPnl, Me.VariationPnl, Me.desPnl})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1641, 804)
        Me.TabPane1.SelectedPage = Me.basicPnl
        Me.TabPane1.Size = New System.Drawing.Size(1641, 804)
        Me.TabPane1.TabIndex = 43
        Me.TabPane1.Text = "TabPane1"
        '
        'basicPnl
        '
        Me.basicPnl.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.basicPnl.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basicPnl.Appearance.Options.UseBackColor = True
        Me.basicPnl.Appearance.Options.UseFont = True
        Me.basicPnl.Caption = "Product Basic Information"
        Me.basicPnl.Controls.Add(Me.GroupBox1)
        Me.basicPnl.Controls.Add(Me.Label25)
        Me.basicPnl.Controls.Add(Me.categroiesLue)
        Me.basicPnl.Controls.Add(Me.propertyGc)
        Me.basicPnl.Name = "basicPnl"
        Me.basicPnl.Size = New System.Drawing.Size(1623, 759)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.imgResolutionLabel)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.mainImg)
        Me.GroupBox1.Controls.Add(Me.ProgressPanel1)
        Me.GroupBox1.Controls.Add(Me.imgUploadBtn)
        Me.GroupBox1.Controls.Add(Me.addLinkImgBtn)
        Me.GroupBox1.Controls.Add(Me.addPhotoBtn)
        Me.GroupBox1.Controls.Add(Me.deleteBtn)
        Me.GroupBox1.Controls.Add(Me.upcCreationDateTimeTxt)
        Me.GroupBox1.Controls.Add(Me.newPb)
        Me.GroupBox1.Controls.Add(Me.assignBtn)
        Me.GroupBox1.Controls.Add(Me.msrpPriceTxt)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.viewGc)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.shipAloneCb)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.originalBoxCb)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextEdit7)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.chemicalCb)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.batteryCb)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.electriItemCb)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ShippingWeightTxt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.fulfillmentLagTimeTxt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.priceTxt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.brandTxt)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.titleTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.codeTypeCb)
        Me.GroupBox1.Controls.Add(Me.codeTxt)
        Me.GroupBox1.Controls.Add(Me.skuTxt)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1601, 374)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "item Information:"
        '
        'imgResolutionLabel
        '
        Me.imgResolutionLabel.AutoSize = True
        Me.imgResolutionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imgResolutionLabel.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.imgResolutionLabel.Location = New System.Drawing.Point(867, 277)
        Me.imgResolutionLabel.Name = "imgResolutionLabel"
        Me.imgResolutionLabel.Size = New System.Drawing.Size(0, 20)
        Me.imgResolutionLabel.TabIndex = 54
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label23.Location = New System.Drawing.Point(854, 82)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 20)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Main Image"
        '
        'mainImg
        '
        Me.mainImg.Location = New System.Drawing.Point(857, 111)
        Me.mainImg.Name = "mainImg"
        Me.mainImg.Size = New System.Drawing.Size(150, 150)
        Me.mainImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.mainImg.TabIndex = 52
        Me.mainImg.TabStop = False
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.BarAnimationElementThickness = 2
        Me.ProgressPanel1.Location = New System.Drawing.Point(316, 146)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Size = New System.Drawing.Size(246, 66)
        Me.ProgressPanel1.TabIndex = 51
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.Visible = False
        '
        'imgUploadBtn
        '
        Me.imgUploadBtn.Image = CType(resources.GetObject("imgUploadBtn.Image"), System.Drawing.Image)
        Me.imgUploadBtn.Location = New System.Drawing.Point(1081, 303)
        Me.imgUploadBtn.Name = "imgUploadBtn"
        Me.imgUploadBtn.Size = New System.Drawing.Size(40, 43)
        Me.imgUploadBtn.TabIndex = 50
        '
        'addLinkImgBtn
        '
        Me.addLinkImgBtn.Image = CType(resources.GetObject("addLinkImgBtn.Image"), System.Drawing.Image)
        Me.addLinkImgBtn.Location = New System.Drawing.Point(1035, 303)
        Me.addLinkImgBtn.Name = "addLinkImgBtn"
        Me.addLinkImgBtn.Size = New System.Drawing.Size(40, 43)
        Me.addLinkImgBtn.TabIndex = 49
        '
        'addPhotoBtn
        '
        Me.addPhotoBtn.Image = CType(resources.GetObject("addPhotoBtn.Image"), System.Drawing.Image)
        Me.addPhotoBtn.Location = New System.Drawing.Point(1504, 306)
        Me.addPhotoBtn.Name = "addPhotoBtn"
        Me.addPhotoBtn.Size = New System.Drawing.Size(44, 43)
        Me.addPhotoBtn.TabIndex = 48
        '
        'deleteBtn
        '
        Me.deleteBtn.Image = CType(resources.GetObject("deleteBtn.Image"), System.Drawing.Image)
        Me.deleteBtn.Location = New System.Drawing.Point(1554, 306)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(40, 40)
        Me.deleteBtn.TabIndex = 47
        '
        'upcCreationDateTimeTxt
        '
        Me.upcCreationDateTimeTxt.AutoSize = True
        Me.upcCreationDateTimeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upcCreationDateTimeTxt.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.upcCreationDateTimeTxt.Location = New System.Drawing.Point(642, 111)
        Me.upcCreationDateTimeTxt.Name = "upcCreationDateTimeTxt"
        Me.upcCreationDateTimeTxt.Size = New System.Drawing.Size(45, 13)
        Me.upcCreationDateTimeTxt.TabIndex = 46
        Me.upcCreationDateTimeTxt.Text = "creation"
        '
        'newPb
        '
        Me.newPb.Image = CType(resources.GetObject("newPb.Image"), System.Drawing.Image)
        Me.newPb.Location = New System.Drawing.Point(701, 82)
        Me.newPb.Name = "newPb"
        Me.newPb.Size = New System.Drawing.Size(30, 30)
        Me.newPb.TabIndex = 45
        Me.newPb.TabStop = False
        Me.newPb.Visible = False
        '
        'assignBtn
        '
        Me.assignBtn.Location = New System.Drawing.Point(740, 84)
        Me.assignBtn.Name = "assignBtn"
        Me.assignBtn.Size = New System.Drawing.Size(63, 26)
        Me.assignBtn.TabIndex = 44
        Me.assignBtn.Text = "Assign UPC"
        '
        'msrpPriceTxt
        '
        Me.msrpPriceTxt.EditValue = ""
        Me.msrpPriceTxt.Location = New System.Drawing.Point(436, 125)
        Me.msrpPriceTxt.Name = "msrpPriceTxt"
        Me.msrpPriceTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msrpPriceTxt.Properties.Appearance.Options.UseFont = True
        Me.msrpPriceTxt.Properties.Mask.EditMask = "c"
        Me.msrpPriceTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.msrpPriceTxt.Size = New System.Drawing.Size(259, 26)
        Me.msrpPriceTxt.TabIndex = 43
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(371, 130)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 20)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "MSRP:"
        '
        'viewGc
        '
        Me.viewGc.Controls.Add(Me.GalleryControlClient2)
        Me.viewGc.DesignGalleryGroupIndex = 0
        Me.viewGc.DesignGalleryItemIndex = 0
        Me.viewGc.Gallery.CheckDrawMode = DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode.Standard
        Me.viewGc.Gallery.ColumnCount = 6
        Me.viewGc.Gallery.ImageSize = New System.Drawing.Size(75, 75)
        Me.viewGc.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.viewGc.Gallery.ItemSize = New System.Drawing.Size(75, 100)
        Me.viewGc.Gallery.RowCount = 4
        Me.viewGc.Gallery.UseMaxImageSize = True
        Me.viewGc.Location = New System.Drawing.Point(1033, 22)
        Me.viewGc.Name = "viewGc"
        Me.viewGc.Size = New System.Drawing.Size(561, 278)
        Me.viewGc.TabIndex = 41
        Me.viewGc.Text = "GalleryControl1"
        '
        'GalleryControlClient2
        '
        Me.GalleryControlClient2.GalleryControl = Me.viewGc
        Me.GalleryControlClient2.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient2.Size = New System.Drawing.Size(540, 274)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(66, 92)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(46, 20)
        Me.LinkLabel1.TabIndex = 34
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "SKU:"
        '
        'shipAloneCb
        '
        Me.shipAloneCb.FormattingEnabled = True
        Me.shipAloneCb.Items.AddRange(New Object() {"Yes", "No"})
        Me.shipAloneCb.Location = New System.Drawing.Point(677, 277)
        Me.shipAloneCb.Name = "shipAloneCb"
        Me.shipAloneCb.Size = New System.Drawing.Size(116, 28)
        Me.shipAloneCb.TabIndex = 33
        Me.shipAloneCb.Text = "No"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(550, 280)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 20)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "MustShipAlone:"
        '
        'originalBoxCb
        '
        Me.originalBoxCb.FormattingEnabled = True
        Me.originalBoxCb.Items.AddRange(New Object() {"Yes", "No"})
        Me.originalBoxCb.Location = New System.Drawing.Point(677, 326)
        Me.originalBoxCb.Name = "originalBoxCb"
        Me.originalBoxCb.Size = New System.Drawing.Size(116, 28)
        Me.originalBoxCb.TabIndex = 31
        Me.originalBoxCb.Text = "No"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(527, 329)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 20)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "shipsInOriginalPkg:"
        '
        'TextEdit7
        '
        Me.TextEdit7.Location = New System.Drawing.Point(380, 280)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Size = New System.Drawing.Size(119, 26)
        Me.TextEdit7.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(270, 280)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 20)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "multipackQty:"
        '
        'chemicalCb
        '
        Me.chemicalCb.FormattingEnabled = True
        Me.chemicalCb.Items.AddRange(New Object() {"Yes", "No"})
        Me.chemicalCb.Location = New System.Drawing.Point(118, 335)
        Me.chemicalCb.Name = "chemicalCb"
        Me.chemicalCb.Size = New System.Drawing.Size(121, 28)
        Me.chemicalCb.TabIndex = 27
        Me.chemicalCb.Text = "No"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(33, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 20)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "chemical:"
        '
        'batteryCb
        '
        Me.batteryCb.FormattingEnabled = True
        Me.batteryCb.Items.AddRange(New Object() {"Does Not Contain a Battery", "Lithium Primary (Lithium Metal)", "Mercury", "Carbon Zinc", "Lead Acid (Non-Spillable)", "Alkaline", "Thermal", "Nickel Cadmium", "Lithium Ion", "Nickel Metal Hydride", "Lead Acid", "Multiple Types", "Other", "Silver", "Magnesium"})
        Me.batteryCb.Location = New System.Drawing.Point(387, 326)
        Me.batteryCb.Name = "batteryCb"
        Me.batteryCb.Size = New System.Drawing.Size(121, 28)
        Me.batteryCb.TabIndex = 25
        Me.batteryCb.Text = "Does Not Contain a Battery"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(283, 329)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 20)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "BatteryType:"
        '
        'electriItemCb
        '
        Me.electriItemCb.FormattingEnabled = True
        Me.electriItemCb.Items.AddRange(New Object() {"Yes", "No"})
        Me.electriItemCb.Location = New System.Drawing.Point(118, 280)
        Me.electriItemCb.Name = "electriItemCb"
        Me.electriItemCb.Size = New System.Drawing.Size(121, 28)
        Me.electriItemCb.TabIndex = 23
        Me.electriItemCb.Text = "No"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(-4, 283)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 20)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Electric Product:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label13.Location = New System.Drawing.Point(252, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 20)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Lbs"
        '
        'ShippingWeightTxt
        '
        Me.ShippingWeightTxt.Location = New System.Drawing.Point(118, 166)
        Me.ShippingWeightTxt.Name = "ShippingWeightTxt"
        Me.ShippingWeightTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippingWeightTxt.Properties.Appearance.Options.UseFont = True
        Me.ShippingWeightTxt.Size = New System.Drawing.Size(130, 26)
        Me.ShippingWeightTxt.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(49, 169)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Weight:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label12.Location = New System.Drawing.Point(701, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 20)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "0-10 Days"
        '
        'fulfillmentLagTimeTxt
        '
        Me.fulfillmentLagTimeTxt.EditValue = "0"
        Me.fulfillmentLagTimeTxt.Location = New System.Drawing.Point(568, 212)
        Me.fulfillmentLagTimeTxt.Name = "fulfillmentLagTimeTxt"
        Me.fulfillmentLagTimeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fulfillmentLagTimeTxt.Properties.Appearance.Options.UseFont = True
        Me.fulfillmentLagTimeTxt.Properties.Mask.EditMask = "[0-9]"
        Me.fulfillmentLagTimeTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.fulfillmentLagTimeTxt.Size = New System.Drawing.Size(119, 26)
        Me.fulfillmentLagTimeTxt.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(448, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 20)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Handling Time:"
        '
        'priceTxt
        '
        Me.priceTxt.EditValue = ""
        Me.priceTxt.Location = New System.Drawing.Point(118, 124)
        Me.priceTxt.Name = "priceTxt"
        Me.priceTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.priceTxt.Properties.Appearance.Options.UseFont = True
        Me.priceTxt.Properties.Mask.EditMask = "c"
        Me.priceTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.priceTxt.Size = New System.Drawing.Size(130, 26)
        Me.priceTxt.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(65, 127)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 20)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "price:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label9.Location = New System.Drawing.Point(252, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 20)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Maxinum 60 letters"
        '
        'brandTxt
        '
        Me.brandTxt.EditValue = "VALRODEX"
        Me.brandTxt.Location = New System.Drawing.Point(118, 212)
        Me.brandTxt.Name = "brandTxt"
        Me.brandTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brandTxt.Properties.Appearance.Options.UseFont = True
        Me.brandTxt.Size = New System.Drawing.Size(135, 26)
        Me.brandTxt.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(56, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Brand:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label7.Location = New System.Drawing.Point(701, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 20)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Maxinum 200 letters"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(57, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Name:"
        '
        'titleTxt
        '
        Me.titleTxt.Location = New System.Drawing.Point(118, 42)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleTxt.Properties.Appearance.Options.UseFont = True
        Me.titleTxt.Size = New System.Drawing.Size(577, 26)
        Me.titleTxt.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(417, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = ":"
        '
        'codeTypeCb
        '
        Me.codeTypeCb.FormattingEnabled = True
        Me.codeTypeCb.Items.AddRange(New Object() {"ISBN", "GTIN", "UPC", "EAN"})
        Me.codeTypeCb.Location = New System.Drawing.Point(341, 82)
        Me.codeTypeCb.Name = "codeTypeCb"
        Me.codeTypeCb.Size = New System.Drawing.Size(70, 28)
        Me.codeTypeCb.TabIndex = 4
        Me.codeTypeCb.Text = "UPC"
        '
        'codeTxt
        '
        Me.codeTxt.Location = New System.Drawing.Point(436, 83)
        Me.codeTxt.Name = "codeTxt"
        Me.codeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codeTxt.Properties.Appearance.Options.UseFont = True
        Me.codeTxt.Properties.Mask.EditMask = "\d+"
        Me.codeTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.codeTxt.Size = New System.Drawing.Size(259, 26)
        Me.codeTxt.TabIndex = 3
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(118, 87)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skuTxt.Properties.Appearance.Options.UseFont = True
        Me.skuTxt.Size = New System.Drawing.Size(130, 26)
        Me.skuTxt.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(201, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 20)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "category:"
        '
        'categroiesLue
        '
        Me.categroiesLue.EditValue = ""
        Me.categroiesLue.Location = New System.Drawing.Point(293, 5)
        Me.categroiesLue.Name = "categroiesLue"
        Me.categroiesLue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.categroiesLue.Properties.Appearance.Options.UseFont = True
        Me.categroiesLue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.categroiesLue.Properties.View = Me.SearchLookUpEdit1View
        Me.categroiesLue.Size = New System.Drawing.Size(397, 26)
        Me.categroiesLue.TabIndex = 43
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'propertyGc
        '
        Me.propertyGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.propertyGc.Location = New System.Drawing.Point(19, 411)
        Me.propertyGc.MainView = Me.GridView1
        Me.propertyGc.Name = "propertyGc"
        Me.propertyGc.Size = New System.Drawing.Size(1617, 345)
        Me.propertyGc.TabIndex = 41
        Me.propertyGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.GridView1.GridControl = Me.propertyGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "name"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 147
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "title"
        Me.GridColumn3.FieldName = "title"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 192
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "minLength"
        Me.GridColumn4.FieldName = "minLength"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 72
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "maxLength"
        Me.GridColumn5.FieldName = "maxLength"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 73
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "enum"
        Me.GridColumn6.FieldName = "enum"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 157
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "dateType"
        Me.GridColumn7.FieldName = "dateType"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "isArray"
        Me.GridColumn8.FieldName = "isArray"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "value"
        Me.GridColumn9.FieldName = "value"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 223
        '
        'VariationPnl
        '
        Me.VariationPnl.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.VariationPnl.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VariationPnl.Appearance.Options.UseBackColor = True
        Me.VariationPnl.Appearance.Options.UseFont = True
        Me.VariationPnl.Caption = "Variations"
        Me.VariationPnl.Controls.Add(Me.SimpleButton3)
        Me.VariationPnl.Controls.Add(Me.LabelControl4)
        Me.VariationPnl.Controls.Add(Me.autoImageBtn)
        Me.VariationPnl.Controls.Add(Me.assignAttrBtn)
        Me.VariationPnl.Controls.Add(Me.setSwatchAttriBtn)
        Me.VariationPnl.Controls.Add(Me.assignToAllBtn)
        Me.VariationPnl.Controls.Add(Me.swatchBtn)
        Me.VariationPnl.Controls.Add(Me.giBtn)
        Me.VariationPnl.Controls.Add(Me.variantGroupIdTxt)
        Me.VariationPnl.Controls.Add(Me.assignUpcBtn)
        Me.VariationPnl.Controls.Add(Me.assignToSbtn)
        Me.VariationPnl.Controls.Add(Me.itemPicturesGallery)
        Me.VariationPnl.Controls.Add(Me.SimpleButton1)
        Me.VariationPnl.Controls.Add(Me.variantGc)
        Me.VariationPnl.Controls.Add(Me.Label21)
        Me.VariationPnl.Controls.Add(Me.Label1)
        Me.VariationPnl.Controls.Add(Me.variationList)
        Me.VariationPnl.Controls.Add(Me.deleteVariantBtn)
        Me.VariationPnl.Controls.Add(Me.variationGc)
        Me.VariationPnl.Controls.Add(Me.variList)
        Me.VariationPnl.Controls.Add(Me.createVaBtn)
        Me.VariationPnl.Controls.Add(Me.addVariValueBtn)
        Me.VariationPnl.Controls.Add(Me.variValueTxt)
        Me.VariationPnl.Name = "VariationPnl"
        Me.VariationPnl.Size = New System.Drawing.Size(1623, 759)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(1544, 9)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(66, 23)
        Me.SimpleButton3.TabIndex = 59
        Me.SimpleButton3.Text = "Corp"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(1364, 284)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(0, 19)
        Me.LabelControl4.TabIndex = 58
        '
        'autoImageBtn
        '
        Me.autoImageBtn.Image = CType(resources.GetObject("autoImageBtn.Image"), System.Drawing.Image)
        Me.autoImageBtn.Location = New System.Drawing.Point(1299, 258)
        Me.autoImageBtn.Name = "autoImageBtn"
        Me.autoImageBtn.Size = New System.Drawing.Size(65, 23)
        Me.autoImageBtn.TabIndex = 57
        Me.autoImageBtn.Text = "Auto"
        '
        'assignAttrBtn
        '
        Me.assignAttrBtn.Image = CType(resources.GetObject("assignAttrBtn.Image"), System.Drawing.Image)
        Me.assignAttrBtn.Location = New System.Drawing.Point(500, 258)
        Me.assignAttrBtn.Name = "assignAttrBtn"
        Me.assignAttrBtn.Size = New System.Drawing.Size(114, 23)
        Me.assignAttrBtn.TabIndex = 56
        Me.assignAttrBtn.Text = "assign To Atribute"
        '
        'setSwatchAttriBtn
        '
        Me.setSwatchAttriBtn.Image = CType(resources.GetObject("setSwatchAttriBtn.Image"), System.Drawing.Image)
        Me.setSwatchAttriBtn.Location = New System.Drawing.Point(212, 285)
        Me.setSwatchAttriBtn.Name = "setSwatchAttriBtn"
        Me.setSwatchAttriBtn.Size = New System.Drawing.Size(30, 30)
        Me.setSwatchAttriBtn.TabIndex = 55
        '
        'assignToAllBtn
        '
        Me.assignToAllBtn.Image = CType(resources.GetObject("assignToAllBtn.Image"), System.Drawing.Image)
        Me.assignToAllBtn.Location = New System.Drawing.Point(382, 257)
        Me.assignToAllBtn.Name = "assignToAllBtn"
        Me.assignToAllBtn.Size = New System.Drawing.Size(112, 23)
        Me.assignToAllBtn.TabIndex = 54
        Me.assignToAllBtn.Text = "assign To All"
        '
        'swatchBtn
        '
        Me.swatchBtn.Image = CType(resources.GetObject("swatchBtn.Image"), System.Drawing.Image)
        Me.swatchBtn.Location = New System.Drawing.Point(1370, 257)
        Me.swatchBtn.Name = "swatchBtn"
        Me.swatchBtn.Size = New System.Drawing.Size(66, 23)
        Me.swatchBtn.TabIndex = 53
        Me.swatchBtn.Text = "swatch"
        '
        'giBtn
        '
        Me.giBtn.Image = CType(resources.GetObject("giBtn.Image"), System.Drawing.Image)
        Me.giBtn.Location = New System.Drawing.Point(1103, 255)
        Me.giBtn.Name = "giBtn"
        Me.giBtn.Size = New System.Drawing.Size(56, 23)
        Me.giBtn.TabIndex = 52
        Me.giBtn.Text = "get"
        '
        'variantGroupIdTxt
        '
        Me.variantGroupIdTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.variantGroupIdTxt.Location = New System.Drawing.Point(974, 255)
        Me.variantGroupIdTxt.Name = "variantGroupIdTxt"
        Me.variantGroupIdTxt.Size = New System.Drawing.Size(123, 26)
        Me.variantGroupIdTxt.TabIndex = 51
        '
        'assignUpcBtn
        '
        Me.assignUpcBtn.Image = CType(resources.GetObject("assignUpcBtn.Image"), System.Drawing.Image)
        Me.assignUpcBtn.Location = New System.Drawing.Point(1165, 255)
        Me.assignUpcBtn.Name = "assignUpcBtn"
        Me.assignUpcBtn.Size = New System.Drawing.Size(111, 23)
        Me.assignUpcBtn.TabIndex = 50
        Me.assignUpcBtn.Text = "assign UPCS"
        '
        'assignToSbtn
        '
        Me.assignToSbtn.Image = CType(resources.GetObject("assignToSbtn.Image"), System.Drawing.Image)
        Me.assignToSbtn.Location = New System.Drawing.Point(262, 257)
        Me.assignToSbtn.Name = "assignToSbtn"
        Me.assignToSbtn.Size = New System.Drawing.Size(114, 23)
        Me.assignToSbtn.TabIndex = 49
        Me.assignToSbtn.Text = "assign To Single"
        '
        'itemPicturesGallery
        '
        Me.itemPicturesGallery.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.itemPicturesGallery.Controls.Add(Me.GalleryControlClient1)
        Me.itemPicturesGallery.DesignGalleryGroupIndex = 0
        Me.itemPicturesGallery.DesignGalleryItemIndex = 0
        Me.itemPicturesGallery.Gallery.CheckDrawMode = DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode.Standard
        Me.itemPicturesGallery.Gallery.ColumnCount = 6
        Me.itemPicturesGallery.Gallery.ImageSize = New System.Drawing.Size(75, 75)
        Me.itemPicturesGallery.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.Multiple
        Me.itemPicturesGallery.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.itemPicturesGallery.Gallery.ItemSize = New System.Drawing.Size(75, 100)
        Me.itemPicturesGallery.Gallery.RowCount = 4
        Me.itemPicturesGallery.Gallery.UseMaxImageSize = True
        Me.itemPicturesGallery.Location = New System.Drawing.Point(32, 35)
        Me.itemPicturesGallery.Name = "itemPicturesGallery"
        Me.itemPicturesGallery.Size = New System.Drawing.Size(1578, 216)
        Me.itemPicturesGallery.TabIndex = 48
        Me.itemPicturesGallery.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.itemPicturesGallery
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(1557, 212)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1595, 258)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(25, 23)
        Me.SimpleButton1.TabIndex = 47
        '
        'variantGc
        '
        Me.variantGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.variantGc.Controls.Add(Me.GalleryControlClient3)
        Me.variantGc.DesignGalleryGroupIndex = 0
        Me.variantGc.DesignGalleryItemIndex = 0
        Me.variantGc.Gallery.AllowHoverImages = True
        Me.variantGc.Gallery.HoverImageSize = New System.Drawing.Size(300, 300)
        Me.variantGc.Gallery.ImageSize = New System.Drawing.Size(75, 75)
        Me.variantGc.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.SingleCheck
        Me.variantGc.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.variantGc.Location = New System.Drawing.Point(1297, 305)
        Me.variantGc.Name = "variantGc"
        Me.variantGc.Size = New System.Drawing.Size(323, 451)
        Me.variantGc.TabIndex = 46
        Me.variantGc.Text = "GalleryControl1"
        '
        'GalleryControlClient3
        '
        Me.GalleryControlClient3.GalleryControl = Me.variantGc
        Me.GalleryControlClient3.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient3.Size = New System.Drawing.Size(302, 447)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(802, 255)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(166, 24)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "Variation Group Id:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 24)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Public Pictrues"
        '
        'variationList
        '
        Me.variationList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.variationList.Appearance.Options.UseFont = True
        Me.variationList.Cursor = System.Windows.Forms.Cursors.Default
        Me.variationList.Location = New System.Drawing.Point(32, 285)
        Me.variationList.Name = "variationList"
        Me.variationList.Size = New System.Drawing.Size(174, 163)
        Me.variationList.TabIndex = 11
        '
        'desPnl
        '
        Me.desPnl.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desPnl.Appearance.Options.UseFont = True
        Me.desPnl.Caption = "Description"
        Me.desPnl.Controls.Add(Me.copyBtn)
        Me.desPnl.Controls.Add(Me.descriptionTxt)
        Me.desPnl.Controls.Add(Me.featuresTxt)
        Me.desPnl.Controls.Add(Me.trimEnterBtn)
        Me.desPnl.Controls.Add(Me.refreshBtn)
        Me.desPnl.Controls.Add(Me.breakBtn)
        Me.desPnl.Controls.Add(Me.getTxtBtn)
        Me.desPnl.Controls.Add(Me.LabelControl3)
        Me.desPnl.Controls.Add(Me.LabelControl2)
        Me.desPnl.Controls.Add(Me.LabelControl1)
        Me.desPnl.Controls.Add(Me.WebBrowser1)
        Me.desPnl.Name = "desPnl"
        Me.desPnl.Size = New System.Drawing.Size(1623, 759)
        '
        'copyBtn
        '
        Me.copyBtn.Image = CType(resources.GetObject("copyBtn.Image"), System.Drawing.Image)
        Me.copyBtn.Location = New System.Drawing.Point(1286, 50)
        Me.copyBtn.Name = "copyBtn"
        Me.copyBtn.Size = New System.Drawing.Size(25, 23)
        Me.copyBtn.TabIndex = 15
        '
        'descriptionTxt
        '
        Me.descriptionTxt.Location = New System.Drawing.Point(603, 49)
        Me.descriptionTxt.Name = "descriptionTxt"
        Me.descriptionTxt.Size = New System.Drawing.Size(677, 229)
        Me.descriptionTxt.TabIndex = 14
        '
        'featuresTxt
        '
        Me.featuresTxt.Location = New System.Drawing.Point(12, 49)
        Me.featuresTxt.Name = "featuresTxt"
        Me.featuresTxt.Size = New System.Drawing.Size(542, 229)
        Me.featuresTxt.TabIndex = 13
        '
        'trimEnterBtn
        '
        Me.trimEnterBtn.Image = CType(resources.GetObject("trimEnterBtn.Image"), System.Drawing.Image)
        Me.trimEnterBtn.Location = New System.Drawing.Point(1286, 248)
        Me.trimEnterBtn.Name = "trimEnterBtn"
        Me.trimEnterBtn.Size = New System.Drawing.Size(25, 30)
        Me.trimEnterBtn.TabIndex = 10
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(1579, 232)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(40, 46)
        Me.refreshBtn.TabIndex = 9
        '
        'breakBtn
        '
        Me.breakBtn.Image = CType(resources.GetObject("breakBtn.Image"), System.Drawing.Image)
        Me.breakBtn.Location = New System.Drawing.Point(560, 251)
        Me.breakBtn.Name = "breakBtn"
        Me.breakBtn.Size = New System.Drawing.Size(30, 30)
        Me.breakBtn.TabIndex = 8
        '
        'getTxtBtn
        '
        Me.getTxtBtn.Location = New System.Drawing.Point(1434, 255)
        Me.getTxtBtn.Name = "getTxtBtn"
        Me.getTxtBtn.Size = New System.Drawing.Size(75, 23)
        Me.getTxtBtn.TabIndex = 7
        Me.getTxtBtn.Text = "get Text"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(612, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Short Describtion:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(484, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Shift+\ =|"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(180, 19)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Features: use | to seprate"
        '
        'submitWalmartBtn
        '
        Me.submitWalmartBtn.Image = CType(resources.GetObject("submitWalmartBtn.Image"), System.Drawing.Image)
        Me.submitWalmartBtn.Location = New System.Drawing.Point(1004, 18)
        Me.submitWalmartBtn.Name = "submitWalmartBtn"
        Me.submitWalmartBtn.Size = New System.Drawing.Size(111, 44)
        Me.submitWalmartBtn.TabIndex = 44
        Me.submitWalmartBtn.Text = "Add"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "JPEGs|*.jpg|Pngs|*.png|Jpg|*.jpeg"
        Me.OpenFileDialog1.Multiselect = True
        '
        'itemTypeSwitch
        '
        Me.itemTypeSwitch.Location = New System.Drawing.Point(12, 68)
        Me.itemTypeSwitch.Name = "itemTypeSwitch"
        Me.itemTypeSwitch.Properties.OffText = "Single Item"
        Me.itemTypeSwitch.Properties.OnText = "Variation Items"
        Me.itemTypeSwitch.Size = New System.Drawing.Size(165, 24)
        Me.itemTypeSwitch.TabIndex = 54
        '
        'walFeedCtTxt
        '
        Me.walFeedCtTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.walFeedCtTxt.Location = New System.Drawing.Point(1343, 27)
        Me.walFeedCtTxt.Name = "walFeedCtTxt"
        Me.walFeedCtTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.walFeedCtTxt.Properties.Appearance.Options.UseFont = True
        Me.walFeedCtTxt.Size = New System.Drawing.Size(75, 32)
        Me.walFeedCtTxt.TabIndex = 55
        '
        'refreshFeedCtBtn
        '
        Me.refreshFeedCtBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.refreshFeedCtBtn.Image = CType(resources.GetObject("refreshFeedCtBtn.Image"), System.Drawing.Image)
        Me.refreshFeedCtBtn.Location = New System.Drawing.Point(1297, 23)
        Me.refreshFeedCtBtn.Name = "refreshFeedCtBtn"
        Me.refreshFeedCtBtn.Size = New System.Drawing.Size(35, 35)
        Me.refreshFeedCtBtn.TabIndex = 56
        '
        'publishBtn
        '
        Me.publishBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.publishBtn.Enabled = False
        Me.publishBtn.Image = CType(resources.GetObject("publishBtn.Image"), System.Drawing.Image)
        Me.publishBtn.Location = New System.Drawing.Point(1542, 18)
        Me.publishBtn.Name = "publishBtn"
        Me.publishBtn.Size = New System.Drawing.Size(111, 44)
        Me.publishBtn.TabIndex = 57
        Me.publishBtn.Text = "publish"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label24.Location = New System.Drawing.Point(1424, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 20)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "items available"
        '
        'listingIdTxt
        '
        Me.listingIdTxt.Location = New System.Drawing.Point(98, 23)
        Me.listingIdTxt.Name = "listingIdTxt"
        Me.listingIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listingIdTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listingIdTxt.Properties.Appearance.Options.UseFont = True
        Me.listingIdTxt.Properties.Appearance.Options.UseForeColor = True
        Me.listingIdTxt.Properties.ReadOnly = True
        Me.listingIdTxt.Size = New System.Drawing.Size(142, 26)
        Me.listingIdTxt.TabIndex = 58
        Me.listingIdTxt.Visible = False
        '
        'listingLabel
        '
        Me.listingLabel.AutoSize = True
        Me.listingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listingLabel.Location = New System.Drawing.Point(19, 25)
        Me.listingLabel.Name = "listingLabel"
        Me.listingLabel.Size = New System.Drawing.Size(73, 20)
        Me.listingLabel.TabIndex = 54
        Me.listingLabel.Text = "ListingId:"
        Me.listingLabel.Visible = False
        '
        'modeTxt
        '
        Me.modeTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modeTxt.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.modeTxt.Appearance.Options.UseFont = True
        Me.modeTxt.Appearance.Options.UseForeColor = True
        Me.modeTxt.Location = New System.Drawing.Point(249, 26)
        Me.modeTxt.Name = "modeTxt"
        Me.modeTxt.Size = New System.Drawing.Size(44, 19)
        Me.modeTxt.TabIndex = 59
        Me.modeTxt.Text = "Mode:"
        '
        'feed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1665, 914)
        Me.Controls.Add(Me.modeTxt)
        Me.Controls.Add(Me.listingLabel)
        Me.Controls.Add(Me.listingIdTxt)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.publishBtn)
        Me.Controls.Add(Me.refreshFeedCtBtn)
        Me.Controls.Add(Me.walFeedCtTxt)
        Me.Controls.Add(Me.itemTypeSwitch)
        Me.Controls.Add(Me.submitWalmartBtn)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.synceBayBtn)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ebayItemIdTxt)
        Me.Name = "feed"
        Me.Text = "Walmart Listing"
        CType(Me.variationGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.variList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.variValueTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ebayItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.variantNameMatchPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.walmartVariantNameList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ebayVariantNameList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.skuPnl.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.basicPnl.ResumeLayout(False)
        Me.basicPnl.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.mainImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newPb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msrpPriceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.viewGc.ResumeLayout(False)
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fulfillmentLagTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.priceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.brandTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.titleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.categroiesLue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.propertyGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VariationPnl.ResumeLayout(False)
        Me.VariationPnl.PerformLayout()
        CType(Me.itemPicturesGallery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.itemPicturesGallery.ResumeLayout(False)
        CType(Me.variantGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.variantGc.ResumeLayout(False)
        CType(Me.variationList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.desPnl.ResumeLayout(False)
        Me.desPnl.PerformLayout()
        CType(Me.descriptionTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.featuresTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemTypeSwitch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.walFeedCtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.listingIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

Partial Class ProductList
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductList))
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.souceList = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewDetail = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.DeletefromDv = New DevExpress.XtraBars.BarButtonItem()
        Me.UseforColumn = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnRevise = New DevExpress.XtraBars.BarButtonItem()
        Me.addNewProductBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.ExportBtn = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rowHeight = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.salesStastics = New DevExpress.XtraEditors.ToggleSwitch()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.statusCombobox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtSkuNumber = New DevExpress.XtraEditors.MemoEdit()
        Me.WarehouseListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.warehouseid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtProductId = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtModel = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtColor = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RtUpc = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CategorySerchLook = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SupplierLookUpList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BrandLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BrandName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TxtProductName = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LableTotalRecords = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProductId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProductEnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.ProductCnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.upc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.model = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColorEnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColorCnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.size = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.weight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.case_barcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ws_price = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.retail_price = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AttrNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CategoryCnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CategoryEnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Supplier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Picture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.createdtime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.createdby = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.LoadingIcon = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.souceList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuInfoPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.salesStastics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusCombobox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSkuNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProductId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategorySerchLook.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierLookUpList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtProductName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.souceList)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.rowHeight)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.salesStastics)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.statusCombobox)
        Me.GroupBox1.Controls.Add(Me.TxtSkuNumber)
        Me.GroupBox1.Controls.Add(Me.WarehouseListLookUp)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TxtProductId)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtModel)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtColor)
        Me.GroupBox1.Controls.Add(Me.BtnSearch)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.RtUpc)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CategorySerchLook)
        Me.GroupBox1.Controls.Add(Me.SupplierLookUpList)
        Me.GroupBox1.Controls.Add(Me.BrandLookUpEdit)
        Me.GroupBox1.Controls.Add(Me.TxtProductName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1849, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1382, 24)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(147, 43)
        Me.SimpleButton1.TabIndex = 64
        Me.SimpleButton1.Text = "ebayTest"
        Me.SimpleButton1.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(915, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "source:"
        '
        'souceList
        '
        Me.souceList.Location = New System.Drawing.Point(963, 70)
        Me.souceList.MenuManager = Me.BarManager1
        Me.souceList.Name = "souceList"
        Me.souceList.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.souceList.Properties.AutoComplete = False
        Me.souceList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.souceList.Properties.DropDownRows = 5
        Me.souceList.Properties.Items.AddRange(New Object() {"All", "baby products", "ebay stuffs", "other"})
        Me.souceList.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.souceList.Size = New System.Drawing.Size(100, 20)
        Me.souceList.TabIndex = 62
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarEditItem1, Me.BarEditItem2, Me.BarEditItem3, Me.BarButtonItem2, Me.BarLargeButtonItem1, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.ViewDetail, Me.DeletefromDv, Me.UseforColumn, Me.BtnRevise, Me.addNewProductBtn, Me.ExportBtn, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.BarManager1.MaxItemId = 19
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2, Me.RepositoryItemButtonEdit3})
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1852, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 956)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1852, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 956)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1852, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 956)
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.skuInfoPanel})
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.DockPanel1_Container)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(413, 168)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(867, 787)
        Me.skuInfoPanel.ID = New System.Guid("a6fb84c8-8818-4b25-8375-c720ab158766")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.Name = "skuInfoPanel"
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(867, 787)
        Me.skuInfoPanel.Text = "skuInfo"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.SkuInfo1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(859, 759)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(859, 759)
        Me.SkuInfo1.TabIndex = 46
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Free Freight(免运费)"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemButtonEdit1
        Me.BarEditItem1.Id = 1
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "Fixed Rate(固定比例)"
        Me.BarEditItem2.CaptionAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.BarEditItem2.Edit = Me.RepositoryItemButtonEdit2
        Me.BarEditItem2.Id = 2
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "Weight Based(重量/lb)"
        Me.BarEditItem3.Edit = Me.RepositoryItemButtonEdit3
        Me.BarEditItem3.Id = 3
        Me.BarEditItem3.Name = "BarEditItem3"
        '
        'RepositoryItemButtonEdit3
        '
        Me.RepositoryItemButtonEdit3.AutoHeight = False
        Me.RepositoryItemButtonEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemButtonEdit3.Name = "RepositoryItemButtonEdit3"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "增加(Add)"
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "BarLargeButtonItem1"
        Me.BarLargeButtonItem1.Id = 5
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "增加(Add)"
        Me.BarButtonItem3.Id = 6
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "删除(Delete)"
        Me.BarButtonItem4.Id = 7
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 8
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'ViewDetail
        '
        Me.ViewDetail.Caption = "View Detail"
        Me.ViewDetail.Id = 9
        Me.ViewDetail.ImageOptions.ImageUri.Uri = "Show;Size32x32"
        Me.ViewDetail.Name = "ViewDetail"
        '
        'DeletefromDv
        '
        Me.DeletefromDv.Caption = "Delete"
        Me.DeletefromDv.Id = 10
        Me.DeletefromDv.ImageOptions.Image = CType(resources.GetObject("DeletefromDv.ImageOptions.Image"), System.Drawing.Image)
        Me.DeletefromDv.Name = "DeletefromDv"
        '
        'UseforColumn
        '
        Me.UseforColumn.Caption = "Use for column"
        Me.UseforColumn.Id = 11
        Me.UseforColumn.ImageOptions.Image = CType(resources.GetObject("UseforColumn.ImageOptions.Image"), System.Drawing.Image)
        Me.UseforColumn.Name = "UseforColumn"
        '
        'BtnRevise
        '
        Me.BtnRevise.Caption = "Revise "
        Me.BtnRevise.Id = 12
        Me.BtnRevise.ImageOptions.Image = CType(resources.GetObject("BtnRevise.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnRevise.Name = "BtnRevise"
        '
        'addNewProductBtn
        '
        Me.addNewProductBtn.Caption = "Add New"
        Me.addNewProductBtn.Id = 13
        Me.addNewProductBtn.ImageOptions.Image = CType(resources.GetObject("addNewProductBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.addNewProductBtn.Name = "addNewProductBtn"
        '
        'ExportBtn
        '
        Me.ExportBtn.Caption = "Export to File"
        Me.ExportBtn.Id = 14
        Me.ExportBtn.ImageOptions.Image = CType(resources.GetObject("ExportBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.ExportBtn.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem7)})
        Me.ExportBtn.Name = "ExportBtn"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "EXCEL"
        Me.BarButtonItem6.Id = 15
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "PDF"
        Me.BarButtonItem7.Id = 16
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BoxSticker"
        Me.BarButtonItem8.Id = 17
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "skuInfo"
        Me.BarButtonItem9.Id = 18
        Me.BarButtonItem9.ImageOptions.Image = CType(resources.GetObject("BarButtonItem9.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1689, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Row height:"
        '
        'rowHeight
        '
        Me.rowHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rowHeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rowHeight.FormattingEnabled = True
        Me.rowHeight.Items.AddRange(New Object() {"30", "50", "75", "100"})
        Me.rowHeight.Location = New System.Drawing.Point(1769, 9)
        Me.rowHeight.Name = "rowHeight"
        Me.rowHeight.Size = New System.Drawing.Size(74, 21)
        Me.rowHeight.TabIndex = 60
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(877, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 13)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "Sales statistics:"
        '
        'salesStastics
        '
        Me.salesStastics.Location = New System.Drawing.Point(963, 14)
        Me.salesStastics.MenuManager = Me.BarManager1
        Me.salesStastics.Name = "salesStastics"
        Me.salesStastics.Properties.OffText = "Off"
        Me.salesStastics.Properties.OnText = "On"
        Me.salesStastics.Size = New System.Drawing.Size(95, 24)
        Me.salesStastics.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(915, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Status:"
        '
        'statusCombobox
        '
        Me.statusCombobox.Location = New System.Drawing.Point(963, 43)
        Me.statusCombobox.MenuManager = Me.BarManager1
        Me.statusCombobox.Name = "statusCombobox"
        Me.statusCombobox.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.statusCombobox.Properties.AutoComplete = False
        Me.statusCombobox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.statusCombobox.Properties.DropDownRows = 2
        Me.statusCombobox.Properties.Items.AddRange(New Object() {"recycled", "available"})
        Me.statusCombobox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.statusCombobox.Size = New System.Drawing.Size(100, 20)
        Me.statusCombobox.TabIndex = 56
        '
        'TxtSkuNumber
        '
        Me.TxtSkuNumber.Location = New System.Drawing.Point(91, 23)
        Me.TxtSkuNumber.MenuManager = Me.BarManager1
        Me.TxtSkuNumber.Name = "TxtSkuNumber"
        Me.TxtSkuNumber.Size = New System.Drawing.Size(131, 53)
        Me.TxtSkuNumber.TabIndex = 55
        '
        'WarehouseListLookUp
        '
        Me.WarehouseListLookUp.EditValue = ""
        Me.WarehouseListLookUp.Location = New System.Drawing.Point(766, 15)
        Me.WarehouseListLookUp.Name = "WarehouseListLookUp"
        Me.WarehouseListLookUp.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.WarehouseListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.WarehouseListLookUp.Properties.NullText = ""
        Me.WarehouseListLookUp.Properties.View = Me.GridView5
        Me.WarehouseListLookUp.Size = New System.Drawing.Size(104, 20)
        Me.WarehouseListLookUp.TabIndex = 54
        '
        'GridView5
        '
        Me.GridView5.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView5.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView5.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView5.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.warehouseid, Me.GridColumn2, Me.GridColumn3})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'warehouseid
        '
        Me.warehouseid.Caption = "ID"
        Me.warehouseid.FieldName = "id"
        Me.warehouseid.Name = "warehouseid"
        Me.warehouseid.Visible = True
        Me.warehouseid.VisibleIndex = 2
        Me.warehouseid.Width = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "name"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "location"
        Me.GridColumn3.FieldName = "location"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(709, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "Location:"
        '
        'TxtProductId
        '
        Me.TxtProductId.Location = New System.Drawing.Point(308, 58)
        Me.TxtProductId.Name = "TxtProductId"
        Me.TxtProductId.Properties.Mask.BeepOnError = True
        Me.TxtProductId.Properties.Mask.EditMask = "d"
        Me.TxtProductId.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtProductId.Size = New System.Drawing.Size(81, 20)
        Me.TxtProductId.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(240, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Product ID:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(399, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Model:"
        '
        'TxtModel
        '
        Me.TxtModel.Location = New System.Drawing.Point(443, 58)
        Me.TxtModel.Name = "TxtModel"
        Me.TxtModel.Size = New System.Drawing.Size(68, 20)
        Me.TxtModel.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(399, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Color:"
        '
        'TxtColor
        '
        Me.TxtColor.Location = New System.Drawing.Point(443, 21)
        Me.TxtColor.Name = "TxtColor"
        Me.TxtColor.Size = New System.Drawing.Size(68, 20)
        Me.TxtColor.TabIndex = 46
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = CType(resources.GetObject("BtnSearch.Image"), System.Drawing.Image)
        Me.BtnSearch.Location = New System.Drawing.Point(1108, 30)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(85, 43)
        Me.BtnSearch.TabIndex = 45
        Me.BtnSearch.Text = "Search"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Sku Number:"
        '
        'RtUpc
        '
        Me.RtUpc.Location = New System.Drawing.Point(766, 42)
        Me.RtUpc.Name = "RtUpc"
        Me.RtUpc.Size = New System.Drawing.Size(104, 40)
        Me.RtUpc.TabIndex = 42
        Me.RtUpc.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(690, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "UPC code(s):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(519, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Supplier:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(519, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Category:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(537, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Brand:"
        '
        'CategorySerchLook
        '
        Me.CategorySerchLook.EditValue = ""
        Me.CategorySerchLook.Location = New System.Drawing.Point(588, 44)
        Me.CategorySerchLook.Name = "CategorySerchLook"
        Me.CategorySerchLook.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CategorySerchLook.Properties.NullText = ""
        Me.CategorySerchLook.Properties.View = Me.SearchLookUpEdit2View
        Me.CategorySerchLook.Size = New System.Drawing.Size(88, 20)
        Me.CategorySerchLook.TabIndex = 35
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
        Me.ID.Caption = "id"
        Me.ID.FieldName = "id"
        Me.ID.Name = "ID"
        Me.ID.OptionsColumn.AllowEdit = False
        Me.ID.OptionsColumn.AllowMove = False
        Me.ID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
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
        'SupplierLookUpList
        '
        Me.SupplierLookUpList.EditValue = ""
        Me.SupplierLookUpList.Location = New System.Drawing.Point(588, 70)
        Me.SupplierLookUpList.Name = "SupplierLookUpList"
        Me.SupplierLookUpList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SupplierLookUpList.Properties.NullText = ""
        Me.SupplierLookUpList.Properties.View = Me.GridView3
        Me.SupplierLookUpList.Size = New System.Drawing.Size(88, 20)
        Me.SupplierLookUpList.TabIndex = 37
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6, Me.GridColumn10})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "ID"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 35
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Supplier"
        Me.GridColumn6.FieldName = "supplierName"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 150
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "company"
        Me.GridColumn10.FieldName = "vCompany"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 150
        '
        'BrandLookUpEdit
        '
        Me.BrandLookUpEdit.EditValue = ""
        Me.BrandLookUpEdit.Location = New System.Drawing.Point(588, 18)
        Me.BrandLookUpEdit.Name = "BrandLookUpEdit"
        Me.BrandLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.BrandLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.BrandLookUpEdit.Properties.NullText = ""
        Me.BrandLookUpEdit.Properties.View = Me.GridView2
        Me.BrandLookUpEdit.Size = New System.Drawing.Size(88, 20)
        Me.BrandLookUpEdit.TabIndex = 36
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.BrandName})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'BrandName
        '
        Me.BrandName.Caption = "BrandName"
        Me.BrandName.FieldName = "BrandName"
        Me.BrandName.Name = "BrandName"
        Me.BrandName.Visible = True
        Me.BrandName.VisibleIndex = 1
        '
        'TxtProductName
        '
        Me.TxtProductName.Location = New System.Drawing.Point(308, 23)
        Me.TxtProductName.Name = "TxtProductName"
        Me.TxtProductName.Size = New System.Drawing.Size(81, 20)
        Me.TxtProductName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(224, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Product Name:"
        '
        'BtnFirst
        '
        Me.BtnFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFirst.Image = CType(resources.GetObject("BtnFirst.Image"), System.Drawing.Image)
        Me.BtnFirst.Location = New System.Drawing.Point(298, 913)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(63, 23)
        Me.BtnFirst.TabIndex = 2
        Me.BtnFirst.Text = "First"
        '
        'BtnPre
        '
        Me.BtnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPre.Image = CType(resources.GetObject("BtnPre.Image"), System.Drawing.Image)
        Me.BtnPre.Location = New System.Drawing.Point(368, 913)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(71, 23)
        Me.BtnPre.TabIndex = 3
        Me.BtnPre.Text = "Previous"
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(489, 913)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(67, 23)
        Me.BtnNext.TabIndex = 4
        Me.BtnNext.Text = "Next"
        '
        'PageStr
        '
        Me.PageStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PageStr.Location = New System.Drawing.Point(456, 918)
        Me.PageStr.Name = "PageStr"
        Me.PageStr.Size = New System.Drawing.Size(16, 13)
        Me.PageStr.TabIndex = 5
        Me.PageStr.Text = "*/*"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Image = CType(resources.GetObject("BtnLast.Image"), System.Drawing.Image)
        Me.BtnLast.Location = New System.Drawing.Point(562, 913)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(78, 23)
        Me.BtnLast.TabIndex = 6
        Me.BtnLast.Text = "Last"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(170, 918)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "PageSize:"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Location = New System.Drawing.Point(223, 915)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Properties.Mask.BeepOnError = True
        Me.TxtPageSize.Properties.Mask.EditMask = "d"
        Me.TxtPageSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtPageSize.Size = New System.Drawing.Size(69, 20)
        Me.TxtPageSize.TabIndex = 8
        '
        'LableTotalRecords
        '
        Me.LableTotalRecords.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LableTotalRecords.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LableTotalRecords.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LableTotalRecords.Appearance.Options.UseFont = True
        Me.LableTotalRecords.Appearance.Options.UseForeColor = True
        Me.LableTotalRecords.Location = New System.Drawing.Point(17, 910)
        Me.LableTotalRecords.Name = "LableTotalRecords"
        Me.LableTotalRecords.Size = New System.Drawing.Size(84, 16)
        Me.LableTotalRecords.TabIndex = 9
        Me.LableTotalRecords.Text = "Total Records:"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(12, 116)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoEdit3, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemPictureEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1840, 834)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ToolTipController = Me.ToolTipController1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.PowderBlue
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ProductId, Me.ProductEnName, Me.ProductCnName, Me.sku, Me.upc, Me.model, Me.ColorEnName, Me.ColorCnName, Me.size, Me.weight, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn16, Me.GridColumn7, Me.GridColumn15, Me.GridColumn5, Me.GridColumn17, Me.GridColumn8, Me.case_barcode, Me.ws_price, Me.GridColumn9, Me.retail_price, Me.AttrNote, Me.CategoryCnName, Me.CategoryEnName, Me.Supplier, Me.Picture, Me.createdtime, Me.GridColumn14, Me.createdby})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 35
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'ProductId
        '
        Me.ProductId.Caption = "ProductId"
        Me.ProductId.FieldName = "ProductId"
        Me.ProductId.Name = "ProductId"
        Me.ProductId.OptionsColumn.AllowEdit = False
        Me.ProductId.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.ProductId.Visible = True
        Me.ProductId.VisibleIndex = 0
        Me.ProductId.Width = 56
        '
        'ProductEnName
        '
        Me.ProductEnName.AppearanceCell.Options.UseTextOptions = True
        Me.ProductEnName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ProductEnName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ProductEnName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ProductEnName.AppearanceHeader.Options.UseTextOptions = True
        Me.ProductEnName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ProductEnName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ProductEnName.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ProductEnName.Caption = "Product En Name"
        Me.ProductEnName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.ProductEnName.FieldName = "ProductEnName"
        Me.ProductEnName.Name = "ProductEnName"
        Me.ProductEnName.OptionsColumn.AllowEdit = False
        Me.ProductEnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.ProductEnName.Visible = True
        Me.ProductEnName.VisibleIndex = 1
        Me.ProductEnName.Width = 160
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'ProductCnName
        '
        Me.ProductCnName.AppearanceCell.Options.UseTextOptions = True
        Me.ProductCnName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ProductCnName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ProductCnName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ProductCnName.AppearanceHeader.Options.UseTextOptions = True
        Me.ProductCnName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.ProductCnName.Caption = "Product Cn Name"
        Me.ProductCnName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.ProductCnName.FieldName = "ProductCnName"
        Me.ProductCnName.Name = "ProductCnName"
        Me.ProductCnName.OptionsColumn.AllowEdit = False
        Me.ProductCnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.ProductCnName.Visible = True
        Me.ProductCnName.VisibleIndex = 2
        Me.ProductCnName.Width = 100
        '
        'sku
        '
        Me.sku.Caption = "sku"
        Me.sku.FieldName = "sku"
        Me.sku.Name = "sku"
        Me.sku.Visible = True
        Me.sku.VisibleIndex = 3
        Me.sku.Width = 73
        '
        'upc
        '
        Me.upc.Caption = "UPC"
        Me.upc.FieldName = "upc"
        Me.upc.Name = "upc"
        Me.upc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.upc.Visible = True
        Me.upc.VisibleIndex = 5
        Me.upc.Width = 70
        '
        'model
        '
        Me.model.Caption = "Model"
        Me.model.FieldName = "model"
        Me.model.Name = "model"
        Me.model.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.model.Visible = True
        Me.model.VisibleIndex = 6
        Me.model.Width = 78
        '
        'ColorEnName
        '
        Me.ColorEnName.Caption = "Color Name(EN)"
        Me.ColorEnName.FieldName = "ColorEnName"
        Me.ColorEnName.Name = "ColorEnName"
        Me.ColorEnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColorEnName.Visible = True
        Me.ColorEnName.VisibleIndex = 7
        Me.ColorEnName.Width = 95
        '
        'ColorCnName
        '
        Me.ColorCnName.Caption = "Color Name(CN)"
        Me.ColorCnName.FieldName = "ColorCnName"
        Me.ColorCnName.Name = "ColorCnName"
        Me.ColorCnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.ColorCnName.Visible = True
        Me.ColorCnName.VisibleIndex = 8
        Me.ColorCnName.Width = 89
        '
        'size
        '
        Me.size.Caption = "size"
        Me.size.FieldName = "size"
        Me.size.Name = "size"
        Me.size.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.size.Visible = True
        Me.size.VisibleIndex = 9
        Me.size.Width = 45
        '
        'weight
        '
        Me.weight.Caption = "weight(oz.)"
        Me.weight.FieldName = "weight"
        Me.weight.Name = "weight"
        Me.weight.Visible = True
        Me.weight.VisibleIndex = 10
        Me.weight.Width = 65
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.BackColor = System.Drawing.Color.PowderBlue
        Me.GridColumn11.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "7Sold"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "SumWeek"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumWeek", "SUM={0:0.##}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 11
        Me.GridColumn11.Width = 45
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.Ivory
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "30Sold"
        Me.GridColumn12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn12.FieldName = "SumMonth"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumMonth", "SUM={0:0.##}")})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        Me.GridColumn12.Width = 45
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.MistyRose
        Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "90Sold"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "SumQuater"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SumQuater", "SUM={0:0.##}")})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        Me.GridColumn13.Width = 45
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.BackColor = System.Drawing.Color.MintCream
        Me.GridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn16.Caption = "air"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "Air"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Air", "SUM={0:0.##}")})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 14
        Me.GridColumn16.Width = 45
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn7.Caption = "air Batch"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn7.FieldName = "AirBatchIds"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 15
        Me.GridColumn7.Width = 80
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.Azure
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.Caption = "sea"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "Sea"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Sea", "SUM={0:0.##}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 16
        Me.GridColumn15.Width = 45
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn5.Caption = "seaBatch"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn5.FieldName = "SeaBatchIds"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 17
        Me.GridColumn5.Width = 95
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "unbound"
        Me.GridColumn17.FieldName = "unbound"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "unbound", "SUM={0:0.##}")})
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 19
        Me.GridColumn17.Width = 56
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "dimension(in.)"
        Me.GridColumn8.FieldName = "dimension"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 18
        Me.GridColumn8.Width = 132
        '
        'case_barcode
        '
        Me.case_barcode.Caption = "Case barcode"
        Me.case_barcode.FieldName = "case_barcode"
        Me.case_barcode.Name = "case_barcode"
        Me.case_barcode.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.case_barcode.Width = 66
        '
        'ws_price
        '
        Me.ws_price.Caption = "Wholesale Price"
        Me.ws_price.FieldName = "ws_price"
        Me.ws_price.Name = "ws_price"
        Me.ws_price.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.ws_price.Visible = True
        Me.ws_price.VisibleIndex = 24
        Me.ws_price.Width = 73
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "onSalePrice"
        Me.GridColumn9.FieldName = "onsale_price"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 21
        '
        'retail_price
        '
        Me.retail_price.Caption = "Retail Price"
        Me.retail_price.FieldName = "retail_price"
        Me.retail_price.Name = "retail_price"
        Me.retail_price.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.retail_price.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.retail_price.Visible = True
        Me.retail_price.VisibleIndex = 25
        Me.retail_price.Width = 76
        '
        'AttrNote
        '
        Me.AttrNote.Caption = "Attr Note"
        Me.AttrNote.FieldName = "AttrNote"
        Me.AttrNote.Name = "AttrNote"
        Me.AttrNote.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.AttrNote.Visible = True
        Me.AttrNote.VisibleIndex = 22
        Me.AttrNote.Width = 57
        '
        'CategoryCnName
        '
        Me.CategoryCnName.Caption = "CategoryName(CN)"
        Me.CategoryCnName.FieldName = "CategoryCnName"
        Me.CategoryCnName.Name = "CategoryCnName"
        Me.CategoryCnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.CategoryCnName.Width = 82
        '
        'CategoryEnName
        '
        Me.CategoryEnName.Caption = "Category Name(EN)"
        Me.CategoryEnName.FieldName = "CategoryEnName"
        Me.CategoryEnName.Name = "CategoryEnName"
        Me.CategoryEnName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.CategoryEnName.Visible = True
        Me.CategoryEnName.VisibleIndex = 23
        Me.CategoryEnName.Width = 91
        '
        'Supplier
        '
        Me.Supplier.AppearanceCell.Options.UseTextOptions = True
        Me.Supplier.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Supplier.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.Supplier.Caption = "Supplier"
        Me.Supplier.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.Supplier.FieldName = "vCompany"
        Me.Supplier.Name = "Supplier"
        Me.Supplier.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.Supplier.Visible = True
        Me.Supplier.VisibleIndex = 20
        Me.Supplier.Width = 145
        '
        'Picture
        '
        Me.Picture.Caption = "Picture"
        Me.Picture.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.Picture.FieldName = "Picture"
        Me.Picture.Name = "Picture"
        Me.Picture.OptionsColumn.ReadOnly = True
        Me.Picture.Visible = True
        Me.Picture.VisibleIndex = 4
        Me.Picture.Width = 74
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'createdtime
        '
        Me.createdtime.AppearanceCell.Options.UseTextOptions = True
        Me.createdtime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.createdtime.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.createdtime.Caption = "Creat Time"
        Me.createdtime.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.createdtime.FieldName = "createdtime"
        Me.createdtime.Name = "createdtime"
        Me.createdtime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.createdtime.Visible = True
        Me.createdtime.VisibleIndex = 26
        Me.createdtime.Width = 68
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "colors"
        Me.GridColumn14.FieldName = "backColor"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Width = 80
        '
        'createdby
        '
        Me.createdby.Caption = "Created by"
        Me.createdby.FieldName = "createdby"
        Me.createdby.Name = "createdby"
        Me.createdby.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.createdby.Visible = True
        Me.createdby.VisibleIndex = 27
        Me.createdby.Width = 70
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.OptionsExport.Rtf.ExportTheme = True
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'RadialMenu1
        '
        Me.RadialMenu1.AutoExpand = True
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ViewDetail), New DevExpress.XtraBars.LinkPersistInfo(Me.DeletefromDv), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnRevise), New DevExpress.XtraBars.LinkPersistInfo(Me.addNewProductBtn), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportBtn), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.Name = "RadialMenu1"
        '
        'LoadingIcon
        '
        Me.LoadingIcon.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LoadingIcon.Appearance.Options.UseBackColor = True
        Me.LoadingIcon.BarAnimationElementThickness = 2
        Me.LoadingIcon.Location = New System.Drawing.Point(941, 420)
        Me.LoadingIcon.LookAndFeel.SkinName = "Summer 2008"
        Me.LoadingIcon.Name = "LoadingIcon"
        Me.LoadingIcon.Size = New System.Drawing.Size(325, 118)
        Me.LoadingIcon.TabIndex = 36
        Me.LoadingIcon.Text = "ProgressPanel1"
        Me.LoadingIcon.Visible = False
        '
        'ProductList
        '
        Me.ClientSize = New System.Drawing.Size(1852, 956)
        Me.Controls.Add(Me.LoadingIcon)
        Me.Controls.Add(Me.LableTotalRecords)
        Me.Controls.Add(Me.TxtPageSize)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.BtnLast)
        Me.Controls.Add(Me.PageStr)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnPre)
        Me.Controls.Add(Me.BtnFirst)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "ProductList"
        Me.Text = "Product List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.souceList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.skuInfoPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.salesStastics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusCombobox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSkuNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtProductId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategorySerchLook.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierLookUpList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtProductName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

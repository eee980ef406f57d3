Partial Class createOrder
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(createOrder))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.RuserNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.RCountryCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.RphoneNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.RcompanyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.RzipcodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.RstateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.RcityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.RaddressLine2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.RaddressLine1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RnameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.CarrierListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.sAddressType = New System.Windows.Forms.ComboBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.sCountryCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.StoresLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.storeName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Storechannel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.SphoneNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ScompanyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SzipcodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SstateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ScityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SaddressLine2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.SaddressLine1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.SnameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.testTerminalBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.stripConfirmBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.paymentTryAgainBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.paymentMethodCb = New System.Windows.Forms.ComboBox()
        Me.newOrderIdTxt = New System.Windows.Forms.LinkLabel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.subTotalTxt = New System.Windows.Forms.Label()
        Me.shippingFeeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RoundSaleBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.resetDisBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printReceiptCb = New System.Windows.Forms.CheckBox()
        Me.taxFreeCb = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.salesTaxTxt = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.balanceTxt = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.paidTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.discountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.totalPriceTxt = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.mailType = New DevExpress.XtraEditors.LabelControl()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.heightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LenthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.skuPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.pListRightBtn = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItemdeleteBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.skuInfoBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.productListDgv = New DevExpress.XtraGrid.GridControl()
        Me.itemListGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lineItemIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.resetDiscountBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.qtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.clearBTN = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.addALLProductsBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.verifyOrderSnBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.maketOrderNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.orderTypeCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.ReasonTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.getOrderInfoBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.relatedOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.localPickCheck = New System.Windows.Forms.CheckBox()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.RuserNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCountryCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RphoneNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcompanyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RzipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RstateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaddressLine2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaddressLine1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RnameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.sCountryCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SphoneNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScompanyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SzipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SstateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaddressLine2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaddressLine1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SnameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paidTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.discountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.skuPnl.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.pListRightBtn.SuspendLayout()
        CType(Me.productListDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemListGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.lineItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.maketOrderNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.relatedOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.RuserNameTxt)
        Me.GroupControl1.Controls.Add(Me.RCountryCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.RphoneNumberTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.RcompanyTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.RzipcodeTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.RstateTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.RcityTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.RaddressLine2)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.RaddressLine1)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.RnameTxt)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 562)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(285, 317)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Customer"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(36, 31)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl23.TabIndex = 35
        Me.LabelControl23.Text = "userName:"
        '
        'RuserNameTxt
        '
        Me.RuserNameTxt.Location = New System.Drawing.Point(94, 28)
        Me.RuserNameTxt.Name = "RuserNameTxt"
        Me.RuserNameTxt.Size = New System.Drawing.Size(176, 20)
        Me.RuserNameTxt.TabIndex = 34
        '
        'RCountryCode
        '
        Me.RCountryCode.AllowDrop = True
        Me.RCountryCode.EditValue = "US"
        Me.RCountryCode.Location = New System.Drawing.Point(95, 230)
        Me.RCountryCode.Name = "RCountryCode"
        Me.RCountryCode.Size = New System.Drawing.Size(176, 20)
        Me.RCountryCode.TabIndex = 33
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(25, 233)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl20.TabIndex = 32
        Me.LabelControl20.Text = "Country Code:"
        '
        'RphoneNumberTxt
        '
        Me.RphoneNumberTxt.Location = New System.Drawing.Point(95, 289)
        Me.RphoneNumberTxt.Name = "RphoneNumberTxt"
        Me.RphoneNumberTxt.Size = New System.Drawing.Size(176, 20)
        Me.RphoneNumberTxt.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(15, 292)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Phone Number:"
        '
        'RcompanyTxt
        '
        Me.RcompanyTxt.Location = New System.Drawing.Point(94, 81)
        Me.RcompanyTxt.Name = "RcompanyTxt"
        Me.RcompanyTxt.Size = New System.Drawing.Size(177, 20)
        Me.RcompanyTxt.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(47, 83)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Company:"
        '
        'RzipcodeTxt
        '
        Me.RzipcodeTxt.Location = New System.Drawing.Point(95, 259)
        Me.RzipcodeTxt.Name = "RzipcodeTxt"
        Me.RzipcodeTxt.Size = New System.Drawing.Size(176, 20)
        Me.RzipcodeTxt.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(49, 262)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "ZipCode:"
        '
        'RstateTxt
        '
        Me.RstateTxt.Location = New System.Drawing.Point(97, 202)
        Me.RstateTxt.Name = "RstateTxt"
        Me.RstateTxt.Size = New System.Drawing.Size(175, 20)
        Me.RstateTxt.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(62, 205)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "State:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(14, 110)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Address Line 1 :"
        '
        'RcityTxt
        '
        Me.RcityTxt.Location = New System.Drawing.Point(95, 173)
        Me.RcityTxt.Name = "RcityTxt"
        Me.RcityTxt.Size = New System.Drawing.Size(176, 20)
        Me.RcityTxt.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(69, 175)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "City:"
        '
        'RaddressLine2
        '
        Me.RaddressLine2.Location = New System.Drawing.Point(94, 139)
        Me.RaddressLine2.Name = "RaddressLine2"
        Me.RaddressLine2.Size = New System.Drawing.Size(177, 20)
        Me.RaddressLine2.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 142)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Address Line 2 :"
        '
        'RaddressLine1
        '
        Me.RaddressLine1.Location = New System.Drawing.Point(94, 107)
        Me.RaddressLine1.Name = "RaddressLine1"
        Me.RaddressLine1.Size = New System.Drawing.Size(177, 20)
        Me.RaddressLine1.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(59, 58)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Name:"
        '
        'RnameTxt
        '
        Me.RnameTxt.Location = New System.Drawing.Point(95, 56)
        Me.RnameTxt.Name = "RnameTxt"
        Me.RnameTxt.Size = New System.Drawing.Size(176, 20)
        Me.RnameTxt.TabIndex = 0
        '
        'CarrierListLookUp
        '
        Me.CarrierListLookUp.EditValue = "Shipping Service"
        Me.CarrierListLookUp.Location = New System.Drawing.Point(31, 24)
        Me.CarrierListLookUp.Name = "CarrierListLookUp"
        Me.CarrierListLookUp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarrierListLookUp.Properties.Appearance.Options.UseFont = True
        Me.CarrierListLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.CarrierListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CarrierListLookUp.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.CarrierListLookUp.Properties.ContextImage = CType(resources.GetObject("CarrierListLookUp.Properties.ContextImage"), System.Drawing.Image)
        Me.CarrierListLookUp.Properties.NullText = "Shipping Service"
        Me.CarrierListLookUp.Properties.View = Me.GridView7
        Me.CarrierListLookUp.Size = New System.Drawing.Size(322, 36)
        Me.CarrierListLookUp.TabIndex = 87
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn5, Me.GridColumn6})
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsView.AllowCellMerge = True
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.CustomizationCaption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "service"
        Me.GridColumn2.FieldName = "serviceName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "parcelType"
        Me.GridColumn5.FieldName = "parcelTypeName"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "cost"
        Me.GridColumn6.FieldName = "cost"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.sAddressType)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.sCountryCode)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.StoresLookUp)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.SphoneNumberTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.ScompanyTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.SzipcodeTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.SstateTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.ScityTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.SaddressLine2)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.SaddressLine1)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.SnameTxt)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 211)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(287, 345)
        Me.GroupControl2.TabIndex = 16
        Me.GroupControl2.Text = "Store"
        '
        'sAddressType
        '
        Me.sAddressType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sAddressType.FormattingEnabled = True
        Me.sAddressType.Items.AddRange(New Object() {"Residential", "Commecial"})
        Me.sAddressType.Location = New System.Drawing.Point(87, 317)
        Me.sAddressType.Name = "sAddressType"
        Me.sAddressType.Size = New System.Drawing.Size(182, 21)
        Me.sAddressType.TabIndex = 33
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(19, 319)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl21.TabIndex = 32
        Me.LabelControl21.Text = "addressType:"
        '
        'sCountryCode
        '
        Me.sCountryCode.AllowDrop = True
        Me.sCountryCode.EditValue = "US"
        Me.sCountryCode.Location = New System.Drawing.Point(87, 233)
        Me.sCountryCode.Name = "sCountryCode"
        Me.sCountryCode.Size = New System.Drawing.Size(184, 20)
        Me.sCountryCode.TabIndex = 31
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(16, 236)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl19.TabIndex = 30
        Me.LabelControl19.Text = "Country Code:"
        '
        'StoresLookUp
        '
        Me.StoresLookUp.EditValue = ""
        Me.StoresLookUp.Location = New System.Drawing.Point(87, 27)
        Me.StoresLookUp.Name = "StoresLookUp"
        Me.StoresLookUp.Properties.Appearance.Options.UseTextOptions = True
        Me.StoresLookUp.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.StoresLookUp.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.StoresLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.StoresLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StoresLookUp.Properties.NullText = "Stores"
        Me.StoresLookUp.Properties.View = Me.GridView2
        Me.StoresLookUp.Size = New System.Drawing.Size(183, 20)
        Me.StoresLookUp.TabIndex = 29
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.storeName, Me.Storechannel, Me.GridColumn35})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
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
        'GridColumn35
        '
        Me.GridColumn35.Caption = "awaiting Qty"
        Me.GridColumn35.FieldName = "orderQty"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 2
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(51, 30)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl17.TabIndex = 16
        Me.LabelControl17.Text = "Store:"
        '
        'SphoneNumberTxt
        '
        Me.SphoneNumberTxt.Location = New System.Drawing.Point(87, 290)
        Me.SphoneNumberTxt.Name = "SphoneNumberTxt"
        Me.SphoneNumberTxt.Size = New System.Drawing.Size(184, 20)
        Me.SphoneNumberTxt.TabIndex = 15
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(8, 292)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl9.TabIndex = 14
        Me.LabelControl9.Text = "Phone Number:"
        '
        'ScompanyTxt
        '
        Me.ScompanyTxt.Location = New System.Drawing.Point(87, 84)
        Me.ScompanyTxt.Name = "ScompanyTxt"
        Me.ScompanyTxt.Size = New System.Drawing.Size(184, 20)
        Me.ScompanyTxt.TabIndex = 13
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(40, 86)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "Company:"
        '
        'SzipcodeTxt
        '
        Me.SzipcodeTxt.Location = New System.Drawing.Point(87, 262)
        Me.SzipcodeTxt.Name = "SzipcodeTxt"
        Me.SzipcodeTxt.Size = New System.Drawing.Size(184, 20)
        Me.SzipcodeTxt.TabIndex = 11
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(41, 265)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "ZipCode:"
        '
        'SstateTxt
        '
        Me.SstateTxt.Location = New System.Drawing.Point(87, 205)
        Me.SstateTxt.Name = "SstateTxt"
        Me.SstateTxt.Size = New System.Drawing.Size(184, 20)
        Me.SstateTxt.TabIndex = 9
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(51, 208)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl12.TabIndex = 8
        Me.LabelControl12.Text = "State:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(6, 116)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl13.TabIndex = 7
        Me.LabelControl13.Text = "Address Line 1 :"
        '
        'ScityTxt
        '
        Me.ScityTxt.Location = New System.Drawing.Point(87, 173)
        Me.ScityTxt.Name = "ScityTxt"
        Me.ScityTxt.Size = New System.Drawing.Size(184, 20)
        Me.ScityTxt.TabIndex = 6
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(61, 175)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl14.TabIndex = 5
        Me.LabelControl14.Text = "City:"
        '
        'SaddressLine2
        '
        Me.SaddressLine2.AllowDrop = True
        Me.SaddressLine2.Location = New System.Drawing.Point(87, 143)
        Me.SaddressLine2.Name = "SaddressLine2"
        Me.SaddressLine2.Size = New System.Drawing.Size(185, 20)
        Me.SaddressLine2.TabIndex = 4
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(6, 146)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl15.TabIndex = 3
        Me.LabelControl15.Text = "Address Line 2 :"
        '
        'SaddressLine1
        '
        Me.SaddressLine1.Location = New System.Drawing.Point(87, 113)
        Me.SaddressLine1.Name = "SaddressLine1"
        Me.SaddressLine1.Size = New System.Drawing.Size(184, 20)
        Me.SaddressLine1.TabIndex = 2
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(51, 58)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "Name:"
        '
        'SnameTxt
        '
        Me.SnameTxt.Location = New System.Drawing.Point(87, 56)
        Me.SnameTxt.Name = "SnameTxt"
        Me.SnameTxt.Size = New System.Drawing.Size(184, 20)
        Me.SnameTxt.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.testTerminalBtn)
        Me.GroupControl3.Controls.Add(Me.SimpleButton3)
        Me.GroupControl3.Controls.Add(Me.stripConfirmBtn)
        Me.GroupControl3.Controls.Add(Me.paymentTryAgainBtn)
        Me.GroupControl3.Controls.Add(Me.SimpleButton2)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Controls.Add(Me.paymentMethodCb)
        Me.GroupControl3.Controls.Add(Me.newOrderIdTxt)
        Me.GroupControl3.Controls.Add(Me.Label25)
        Me.GroupControl3.Controls.Add(Me.subTotalTxt)
        Me.GroupControl3.Controls.Add(Me.shippingFeeTxt)
        Me.GroupControl3.Controls.Add(Me.Label21)
        Me.GroupControl3.Controls.Add(Me.Label27)
        Me.GroupControl3.Controls.Add(Me.Label24)
        Me.GroupControl3.Controls.Add(Me.Label23)
        Me.GroupControl3.Controls.Add(Me.Label22)
        Me.GroupControl3.Controls.Add(Me.RoundSaleBtn)
        Me.GroupControl3.Controls.Add(Me.resetDisBtn)
        Me.GroupControl3.Controls.Add(Me.printReceiptCb)
        Me.GroupControl3.Controls.Add(Me.taxFreeCb)
        Me.GroupControl3.Controls.Add(Me.Label20)
        Me.GroupControl3.Controls.Add(Me.salesTaxTxt)
        Me.GroupControl3.Controls.Add(Me.Label9)
        Me.GroupControl3.Controls.Add(Me.Label19)
        Me.GroupControl3.Controls.Add(Me.Label17)
        Me.GroupControl3.Controls.Add(Me.SimpleButton1)
        Me.GroupControl3.Controls.Add(Me.submitBtn)
        Me.GroupControl3.Controls.Add(Me.Label7)
        Me.GroupControl3.Controls.Add(Me.balanceTxt)
        Me.GroupControl3.Controls.Add(Me.Label8)
        Me.GroupControl3.Controls.Add(Me.paidTxt)
        Me.GroupControl3.Controls.Add(Me.Label6)
        Me.GroupControl3.Controls.Add(Me.Label5)
        Me.GroupControl3.Controls.Add(Me.discountTxt)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Controls.Add(Me.totalPriceTxt)
        Me.GroupControl3.Controls.Add(Me.Label2)
        Me.GroupControl3.Controls.Add(Me.mailType)
        Me.GroupControl3.Location = New System.Drawing.Point(1409, 141)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(372, 736)
        Me.GroupControl3.TabIndex = 18
        Me.GroupControl3.Text = "Payment"
        '
        'testTerminalBtn
        '
        Me.testTerminalBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.testTerminalBtn.Image = CType(resources.GetObject("testTerminalBtn.Image"), System.Drawing.Image)
        Me.testTerminalBtn.Location = New System.Drawing.Point(316, 615)
        Me.testTerminalBtn.Name = "testTerminalBtn"
        Me.testTerminalBtn.Size = New System.Drawing.Size(42, 35)
        Me.testTerminalBtn.TabIndex = 138
        Me.testTerminalBtn.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(255, 577)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(103, 23)
        Me.SimpleButton3.TabIndex = 137
        Me.SimpleButton3.Text = "Print Receipt"
        Me.SimpleButton3.Visible = False
        '
        'stripConfirmBtn
        '
        Me.stripConfirmBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stripConfirmBtn.Image = CType(resources.GetObject("stripConfirmBtn.Image"), System.Drawing.Image)
        Me.stripConfirmBtn.Location = New System.Drawing.Point(10, 680)
        Me.stripConfirmBtn.Name = "stripConfirmBtn"
        Me.stripConfirmBtn.Size = New System.Drawing.Size(104, 48)
        Me.stripConfirmBtn.TabIndex = 136
        Me.stripConfirmBtn.Text = "ShowInfo"
        '
        'paymentTryAgainBtn
        '
        Me.paymentTryAgainBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.paymentTryAgainBtn.Image = CType(resources.GetObject("paymentTryAgainBtn.Image"), System.Drawing.Image)
        Me.paymentTryAgainBtn.Location = New System.Drawing.Point(156, 679)
        Me.paymentTryAgainBtn.Name = "paymentTryAgainBtn"
        Me.paymentTryAgainBtn.Size = New System.Drawing.Size(91, 47)
        Me.paymentTryAgainBtn.TabIndex = 134
        Me.paymentTryAgainBtn.Text = "Refresh"
        Me.paymentTryAgainBtn.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(207, 583)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(42, 10)
        Me.SimpleButton2.TabIndex = 135
        Me.SimpleButton2.Text = "POS"
        Me.SimpleButton2.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 621)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 23)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "Method:"
        '
        'paymentMethodCb
        '
        Me.paymentMethodCb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.paymentMethodCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paymentMethodCb.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paymentMethodCb.FormattingEnabled = True
        Me.paymentMethodCb.Items.AddRange(New Object() {"CASH", "CARD"})
        Me.paymentMethodCb.Location = New System.Drawing.Point(84, 616)
        Me.paymentMethodCb.Name = "paymentMethodCb"
        Me.paymentMethodCb.Size = New System.Drawing.Size(226, 33)
        Me.paymentMethodCb.TabIndex = 132
        '
        'newOrderIdTxt
        '
        Me.newOrderIdTxt.AutoSize = True
        Me.newOrderIdTxt.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.newOrderIdTxt.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.newOrderIdTxt.Location = New System.Drawing.Point(149, 431)
        Me.newOrderIdTxt.Name = "newOrderIdTxt"
        Me.newOrderIdTxt.Size = New System.Drawing.Size(40, 39)
        Me.newOrderIdTxt.TabIndex = 131
        Me.newOrderIdTxt.TabStop = True
        Me.newOrderIdTxt.Text = "#"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(155, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 42)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "$"
        '
        'subTotalTxt
        '
        Me.subTotalTxt.AutoSize = True
        Me.subTotalTxt.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subTotalTxt.ForeColor = System.Drawing.Color.Black
        Me.subTotalTxt.Location = New System.Drawing.Point(186, 39)
        Me.subTotalTxt.Name = "subTotalTxt"
        Me.subTotalTxt.Size = New System.Drawing.Size(87, 39)
        Me.subTotalTxt.TabIndex = 129
        Me.subTotalTxt.Text = "0.00"
        '
        'shippingFeeTxt
        '
        Me.shippingFeeTxt.EditValue = "0.00"
        Me.shippingFeeTxt.Location = New System.Drawing.Point(191, 225)
        Me.shippingFeeTxt.Name = "shippingFeeTxt"
        Me.shippingFeeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.shippingFeeTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.shippingFeeTxt.Properties.Appearance.Options.UseFont = True
        Me.shippingFeeTxt.Properties.Appearance.Options.UseForeColor = True
        Me.shippingFeeTxt.Properties.Mask.BeepOnError = True
        Me.shippingFeeTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.shippingFeeTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.shippingFeeTxt.Size = New System.Drawing.Size(119, 42)
        Me.shippingFeeTxt.TabIndex = 123
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 21.75!)
        Me.Label21.Location = New System.Drawing.Point(17, 251)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(132, 33)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "shipping:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(14, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 33)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "Subtotal:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(156, 89)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 42)
        Me.Label24.TabIndex = 127
        Me.Label24.Text = "$"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(152, 335)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 42)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "$"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(151, 289)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 42)
        Me.Label22.TabIndex = 125
        Me.Label22.Text = "$"
        '
        'RoundSaleBtn
        '
        Me.RoundSaleBtn.Image = CType(resources.GetObject("RoundSaleBtn.Image"), System.Drawing.Image)
        Me.RoundSaleBtn.Location = New System.Drawing.Point(312, 296)
        Me.RoundSaleBtn.Name = "RoundSaleBtn"
        Me.RoundSaleBtn.Size = New System.Drawing.Size(40, 35)
        Me.RoundSaleBtn.TabIndex = 124
        '
        'resetDisBtn
        '
        Me.resetDisBtn.Image = CType(resources.GetObject("resetDisBtn.Image"), System.Drawing.Image)
        Me.resetDisBtn.Location = New System.Drawing.Point(317, 44)
        Me.resetDisBtn.Name = "resetDisBtn"
        Me.resetDisBtn.Size = New System.Drawing.Size(35, 36)
        Me.resetDisBtn.TabIndex = 123
        '
        'printReceiptCb
        '
        Me.printReceiptCb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printReceiptCb.AutoSize = True
        Me.printReceiptCb.Checked = True
        Me.printReceiptCb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.printReceiptCb.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printReceiptCb.Location = New System.Drawing.Point(259, 655)
        Me.printReceiptCb.Name = "printReceiptCb"
        Me.printReceiptCb.Size = New System.Drawing.Size(117, 23)
        Me.printReceiptCb.TabIndex = 108
        Me.printReceiptCb.Text = "Print Receipt"
        Me.printReceiptCb.UseVisualStyleBackColor = True
        '
        'taxFreeCb
        '
        Me.taxFreeCb.AutoSize = True
        Me.taxFreeCb.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxFreeCb.Location = New System.Drawing.Point(10, 216)
        Me.taxFreeCb.Name = "taxFreeCb"
        Me.taxFreeCb.Size = New System.Drawing.Size(158, 33)
        Me.taxFreeCb.TabIndex = 122
        Me.taxFreeCb.Text = "Tax Exempt"
        Me.taxFreeCb.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(153, 156)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 42)
        Me.Label20.TabIndex = 121
        Me.Label20.Text = "$"
        '
        'salesTaxTxt
        '
        Me.salesTaxTxt.AutoSize = True
        Me.salesTaxTxt.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.salesTaxTxt.ForeColor = System.Drawing.Color.Green
        Me.salesTaxTxt.Location = New System.Drawing.Point(196, 159)
        Me.salesTaxTxt.Name = "salesTaxTxt"
        Me.salesTaxTxt.Size = New System.Drawing.Size(87, 39)
        Me.salesTaxTxt.TabIndex = 120
        Me.salesTaxTxt.Text = "0.00"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 436)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 29)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Receipt #:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(47, 177)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 29)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "(7.75%)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 141)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(148, 33)
        Me.Label17.TabIndex = 118
        Me.Label17.Text = "Sales Tax:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(315, 95)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 33)
        Me.SimpleButton1.TabIndex = 117
        '
        'submitBtn
        '
        Me.submitBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(259, 679)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(103, 52)
        Me.submitBtn.TabIndex = 36
        Me.submitBtn.Text = "Submit"
        Me.submitBtn.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(159, 389)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 39)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "$"
        '
        'balanceTxt
        '
        Me.balanceTxt.AutoSize = True
        Me.balanceTxt.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.balanceTxt.ForeColor = System.Drawing.Color.Black
        Me.balanceTxt.Location = New System.Drawing.Point(195, 389)
        Me.balanceTxt.Name = "balanceTxt"
        Me.balanceTxt.Size = New System.Drawing.Size(87, 39)
        Me.balanceTxt.TabIndex = 115
        Me.balanceTxt.Text = "0.00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 389)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 33)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "Banlance:"
        '
        'paidTxt
        '
        Me.paidTxt.EditValue = "0.00"
        Me.paidTxt.Location = New System.Drawing.Point(195, 344)
        Me.paidTxt.Name = "paidTxt"
        Me.paidTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.paidTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.paidTxt.Properties.Appearance.Options.UseFont = True
        Me.paidTxt.Properties.Appearance.Options.UseForeColor = True
        Me.paidTxt.Properties.Mask.BeepOnError = True
        Me.paidTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.paidTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.paidTxt.Size = New System.Drawing.Size(117, 42)
        Me.paidTxt.TabIndex = 113
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(52, 347)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 33)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Paid:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(132, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 33)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "-"
        '
        'discountTxt
        '
        Me.discountTxt.EditValue = "0.00"
        Me.discountTxt.Location = New System.Drawing.Point(191, 92)
        Me.discountTxt.Name = "discountTxt"
        Me.discountTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.discountTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.discountTxt.Properties.Appearance.Options.UseFont = True
        Me.discountTxt.Properties.Appearance.Options.UseForeColor = True
        Me.discountTxt.Properties.Mask.BeepOnError = True
        Me.discountTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.discountTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.discountTxt.Size = New System.Drawing.Size(118, 42)
        Me.discountTxt.TabIndex = 110
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 33)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Discount:"
        '
        'totalPriceTxt
        '
        Me.totalPriceTxt.AutoSize = True
        Me.totalPriceTxt.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPriceTxt.ForeColor = System.Drawing.Color.Red
        Me.totalPriceTxt.Location = New System.Drawing.Point(188, 292)
        Me.totalPriceTxt.Name = "totalPriceTxt"
        Me.totalPriceTxt.Size = New System.Drawing.Size(87, 39)
        Me.totalPriceTxt.TabIndex = 107
        Me.totalPriceTxt.Text = "0.00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 33)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Total:"
        '
        'mailType
        '
        Me.mailType.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mailType.Appearance.ForeColor = System.Drawing.Color.Red
        Me.mailType.Appearance.Options.UseFont = True
        Me.mailType.Appearance.Options.UseForeColor = True
        Me.mailType.Location = New System.Drawing.Point(1, 61)
        Me.mailType.Name = "mailType"
        Me.mailType.Size = New System.Drawing.Size(0, 58)
        Me.mailType.TabIndex = 89
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(332, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 13)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "In."
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(266, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "H"
        Me.Label14.Visible = False
        '
        'heightTxt
        '
        Me.heightTxt.EditValue = "0"
        Me.heightTxt.Location = New System.Drawing.Point(291, 63)
        Me.heightTxt.Name = "heightTxt"
        Me.heightTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heightTxt.Properties.Appearance.Options.UseFont = True
        Me.heightTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.heightTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,1})?"
        Me.heightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.heightTxt.Properties.Mask.ShowPlaceHolders = False
        Me.heightTxt.Size = New System.Drawing.Size(28, 26)
        Me.heightTxt.TabIndex = 103
        Me.heightTxt.Visible = False
        '
        'LenthTxt
        '
        Me.LenthTxt.EditValue = "0"
        Me.LenthTxt.Location = New System.Drawing.Point(154, 61)
        Me.LenthTxt.Name = "LenthTxt"
        Me.LenthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LenthTxt.Properties.Appearance.Options.UseFont = True
        Me.LenthTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,1})?"
        Me.LenthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.LenthTxt.Size = New System.Drawing.Size(38, 26)
        Me.LenthTxt.TabIndex = 102
        Me.LenthTxt.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(196, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 13)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "W"
        Me.Label11.Visible = False
        '
        'widthTxt
        '
        Me.widthTxt.EditValue = "0"
        Me.widthTxt.Location = New System.Drawing.Point(225, 63)
        Me.widthTxt.Name = "widthTxt"
        Me.widthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthTxt.Properties.Appearance.Options.UseFont = True
        Me.widthTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.widthTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,1})?"
        Me.widthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.widthTxt.Size = New System.Drawing.Size(38, 26)
        Me.widthTxt.TabIndex = 100
        Me.widthTxt.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(135, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "L"
        Me.Label12.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(97, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "oz."
        '
        'ozTxt
        '
        Me.ozTxt.EditValue = "0"
        Me.ozTxt.Location = New System.Drawing.Point(31, 63)
        Me.ozTxt.Name = "ozTxt"
        Me.ozTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ozTxt.Properties.Appearance.Options.UseFont = True
        Me.ozTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ozTxt.Properties.Mask.BeepOnError = True
        Me.ozTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.ozTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ozTxt.Size = New System.Drawing.Size(57, 26)
        Me.ozTxt.TabIndex = 93
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.skuPnl, Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'skuPnl
        '
        Me.skuPnl.Controls.Add(Me.DockPanel2_Container)
        Me.skuPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuPnl.FloatLocation = New System.Drawing.Point(2348, 131)
        Me.skuPnl.FloatSize = New System.Drawing.Size(866, 891)
        Me.skuPnl.ID = New System.Guid("4d018363-1611-422a-8048-8cf205adf359")
        Me.skuPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuPnl.Name = "skuPnl"
        Me.skuPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuPnl.SavedIndex = 1
        Me.skuPnl.Size = New System.Drawing.Size(866, 891)
        Me.skuPnl.Text = "Sku Info"
        Me.skuPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.SkuInfo1)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(858, 863)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Location = New System.Drawing.Point(3, 3)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(865, 850)
        Me.SkuInfo1.TabIndex = 0
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.FloatSize = New System.Drawing.Size(786, 558)
        Me.DockPanel1.ID = New System.Guid("3ad66df0-9e07-4d09-b272-c7984bab8cfd")
        Me.DockPanel1.Location = New System.Drawing.Point(768, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(1033, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(1033, 881)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1024, 854)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.ContextMenuStrip = Me.pListRightBtn
        Me.GroupControl4.Controls.Add(Me.productListDgv)
        Me.GroupControl4.Location = New System.Drawing.Point(301, 83)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1095, 796)
        Me.GroupControl4.TabIndex = 19
        Me.GroupControl4.Text = "Item List"
        '
        'pListRightBtn
        '
        Me.pListRightBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemdeleteBtn, Me.skuInfoBtn, Me.OutputExcelToolStripMenuItem})
        Me.pListRightBtn.Name = "pListRightBtn"
        Me.pListRightBtn.Size = New System.Drawing.Size(163, 70)
        '
        'ItemdeleteBtn
        '
        Me.ItemdeleteBtn.Name = "ItemdeleteBtn"
        Me.ItemdeleteBtn.Size = New System.Drawing.Size(162, 22)
        Me.ItemdeleteBtn.Text = "Delete"
        '
        'skuInfoBtn
        '
        Me.skuInfoBtn.Name = "skuInfoBtn"
        Me.skuInfoBtn.Size = New System.Drawing.Size(162, 22)
        Me.skuInfoBtn.Text = "Sku Infomatiuon"
        '
        'OutputExcelToolStripMenuItem
        '
        Me.OutputExcelToolStripMenuItem.Name = "OutputExcelToolStripMenuItem"
        Me.OutputExcelToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OutputExcelToolStripMenuItem.Text = "Output Excel"
        '
        'productListDgv
        '
        Me.productListDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.productListDgv.Location = New System.Drawing.Point(2, 20)
        Me.productListDgv.MainView = Me.itemListGv
        Me.productListDgv.Name = "productListDgv"
        Me.productListDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.productListDgv.Size = New System.Drawing.Size(1091, 774)
        Me.productListDgv.TabIndex = 0
        Me.productListDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.itemListGv})
        '
        'itemListGv
        '
        Me.itemListGv.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.itemListGv.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.itemListGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn4, Me.GridColumn12, Me.GridColumn10, Me.GridColumn16, Me.GridColumn3, Me.GridColumn7, Me.GridColumn8, Me.GridColumn25, Me.GridColumn9, Me.GridColumn13, Me.GridColumn14, Me.GridColumn17, Me.GridColumn15, Me.GridColumn18, Me.GridColumn19})
        Me.itemListGv.GridControl = Me.productListDgv
        Me.itemListGv.Name = "itemListGv"
        Me.itemListGv.OptionsView.ShowFooter = True
        Me.itemListGv.RowHeight = 50
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "picture"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn11.FieldName = "picture"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 42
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
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 56
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "UPC"
        Me.GridColumn12.FieldName = "upc"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 46
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Qty"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn10.FieldName = "qty"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qty", "SUM={0:0.##}")})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 49
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "\d+"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn16.Caption = "subPrice"
        Me.GridColumn16.FieldName = "subPrice"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "subPrice", "SUM={0:0.##}")})
        Me.GridColumn16.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        Me.GridColumn16.Width = 74
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Name"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn3.FieldName = "name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 8
        Me.GridColumn3.Width = 132
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "color"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn7.FieldName = "color"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 114
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "size"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn8.FieldName = "size"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "model"
        Me.GridColumn25.FieldName = "model"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 11
        Me.GridColumn25.Width = 54
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "weight"
        Me.GridColumn9.FieldName = "weight"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 12
        Me.GridColumn9.Width = 43
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "inventory"
        Me.GridColumn13.FieldName = "inventory"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        Me.GridColumn13.Width = 37
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "location"
        Me.GridColumn14.FieldName = "location"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 14
        Me.GridColumn14.Width = 54
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn17.AppearanceCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridColumn17.AppearanceCell.Options.UseFont = True
        Me.GridColumn17.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GridColumn17.Caption = "discount(each)"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn17.FieldName = "discount"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 79
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.ReadOnly = True
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn15.AppearanceCell.Options.UseFont = True
        Me.GridColumn15.Caption = "price"
        Me.GridColumn15.FieldName = "price"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        Me.GridColumn15.Width = 49
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn18.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.GridColumn18.AppearanceCell.Options.UseFont = True
        Me.GridColumn18.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn18.Caption = "salePrice"
        Me.GridColumn18.FieldName = "onsale_price"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 71
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "lineItemId(*)"
        Me.GridColumn19.FieldName = "lineItemId"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 15
        Me.GridColumn19.Width = 65
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.lineItemIdTxt)
        Me.GroupControl5.Controls.Add(Me.Label13)
        Me.GroupControl5.Controls.Add(Me.resetDiscountBtn)
        Me.GroupControl5.Controls.Add(Me.skuTxt)
        Me.GroupControl5.Controls.Add(Me.qtyTxt)
        Me.GroupControl5.Controls.Add(Me.Label18)
        Me.GroupControl5.Controls.Add(Me.Label16)
        Me.GroupControl5.Controls.Add(Me.TextBox1)
        Me.GroupControl5.Controls.Add(Me.Label1)
        Me.GroupControl5.Location = New System.Drawing.Point(303, 11)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1091, 66)
        Me.GroupControl5.TabIndex = 20
        Me.GroupControl5.Text = "scan & add"
        '
        'lineItemIdTxt
        '
        Me.lineItemIdTxt.Location = New System.Drawing.Point(791, 26)
        Me.lineItemIdTxt.Name = "lineItemIdTxt"
        Me.lineItemIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.lineItemIdTxt.Properties.Appearance.Options.UseFont = True
        Me.lineItemIdTxt.Size = New System.Drawing.Size(179, 30)
        Me.lineItemIdTxt.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label13.Location = New System.Drawing.Point(662, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 29)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "lineItemId："
        '
        'resetDiscountBtn
        '
        Me.resetDiscountBtn.Image = CType(resources.GetObject("resetDiscountBtn.Image"), System.Drawing.Image)
        Me.resetDiscountBtn.Location = New System.Drawing.Point(976, 27)
        Me.resetDiscountBtn.Name = "resetDiscountBtn"
        Me.resetDiscountBtn.Size = New System.Drawing.Size(110, 31)
        Me.resetDiscountBtn.TabIndex = 26
        Me.resetDiscountBtn.Text = "reset Discount"
        Me.resetDiscountBtn.Visible = False
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(358, 26)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.skuTxt.Properties.Appearance.Options.UseFont = True
        Me.skuTxt.Size = New System.Drawing.Size(127, 30)
        Me.skuTxt.TabIndex = 25
        '
        'qtyTxt
        '
        Me.qtyTxt.EditValue = "1"
        Me.qtyTxt.Location = New System.Drawing.Point(586, 24)
        Me.qtyTxt.Name = "qtyTxt"
        Me.qtyTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtyTxt.Properties.Appearance.Options.UseFont = True
        Me.qtyTxt.Properties.Mask.BeepOnError = True
        Me.qtyTxt.Properties.Mask.EditMask = "[0-9A-Fa-f]+"
        Me.qtyTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.qtyTxt.Size = New System.Drawing.Size(56, 36)
        Me.qtyTxt.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(514, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 29)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "QTY："
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label16.Location = New System.Drawing.Point(280, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 29)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "SKU："
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.TextBox1.Location = New System.Drawing.Point(83, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(163, 32)
        Me.TextBox1.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 29)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Name："
        '
        'clearBTN
        '
        Me.clearBTN.Image = CType(resources.GetObject("clearBTN.Image"), System.Drawing.Image)
        Me.clearBTN.Location = New System.Drawing.Point(16, 24)
        Me.clearBTN.Name = "clearBTN"
        Me.clearBTN.Size = New System.Drawing.Size(112, 34)
        Me.clearBTN.TabIndex = 26
        Me.clearBTN.Text = "NewOrder"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.addALLProductsBtn)
        Me.GroupControl7.Controls.Add(Me.verifyOrderSnBtn)
        Me.GroupControl7.Controls.Add(Me.clearBTN)
        Me.GroupControl7.Controls.Add(Me.maketOrderNumTxt)
        Me.GroupControl7.Controls.Add(Me.LabelControl25)
        Me.GroupControl7.Controls.Add(Me.orderTypeCb)
        Me.GroupControl7.Controls.Add(Me.LabelControl24)
        Me.GroupControl7.Controls.Add(Me.ReasonTxt)
        Me.GroupControl7.Controls.Add(Me.LabelControl22)
        Me.GroupControl7.Controls.Add(Me.getOrderInfoBtn)
        Me.GroupControl7.Controls.Add(Me.LabelControl18)
        Me.GroupControl7.Controls.Add(Me.relatedOrderIdTxt)
        Me.GroupControl7.Location = New System.Drawing.Point(10, 11)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(287, 194)
        Me.GroupControl7.TabIndex = 22
        Me.GroupControl7.Text = "Create An Order"
        '
        'addALLProductsBtn
        '
        Me.addALLProductsBtn.Image = CType(resources.GetObject("addALLProductsBtn.Image"), System.Drawing.Image)
        Me.addALLProductsBtn.Location = New System.Drawing.Point(260, 92)
        Me.addALLProductsBtn.Name = "addALLProductsBtn"
        Me.addALLProductsBtn.Size = New System.Drawing.Size(27, 28)
        Me.addALLProductsBtn.TabIndex = 64
        Me.addALLProductsBtn.ToolTip = "All all goods under this order to the after-sale order"
        '
        'verifyOrderSnBtn
        '
        Me.verifyOrderSnBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verifyOrderSnBtn.Image = CType(resources.GetObject("verifyOrderSnBtn.Image"), System.Drawing.Image)
        Me.verifyOrderSnBtn.Location = New System.Drawing.Point(229, 127)
        Me.verifyOrderSnBtn.Name = "verifyOrderSnBtn"
        Me.verifyOrderSnBtn.Size = New System.Drawing.Size(24, 15)
        Me.verifyOrderSnBtn.TabIndex = 63
        '
        'maketOrderNumTxt
        '
        Me.maketOrderNumTxt.Location = New System.Drawing.Point(87, 124)
        Me.maketOrderNumTxt.Name = "maketOrderNumTxt"
        Me.maketOrderNumTxt.Size = New System.Drawing.Size(136, 20)
        Me.maketOrderNumTxt.TabIndex = 45
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(4, 126)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl25.TabIndex = 44
        Me.LabelControl25.Text = "Market Order#:"
        '
        'orderTypeCb
        '
        Me.orderTypeCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.orderTypeCb.FormattingEnabled = True
        Me.orderTypeCb.Items.AddRange(New Object() {"Sale Order", "After-sales order", "Other", "Retail-Pick Up", "Invoice"})
        Me.orderTypeCb.Location = New System.Drawing.Point(87, 67)
        Me.orderTypeCb.Name = "orderTypeCb"
        Me.orderTypeCb.Size = New System.Drawing.Size(136, 21)
        Me.orderTypeCb.TabIndex = 40
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(14, 70)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl24.TabIndex = 43
        Me.LabelControl24.Text = "orderType:"
        '
        'ReasonTxt
        '
        Me.ReasonTxt.Location = New System.Drawing.Point(87, 152)
        Me.ReasonTxt.Name = "ReasonTxt"
        Me.ReasonTxt.Size = New System.Drawing.Size(136, 36)
        Me.ReasonTxt.TabIndex = 42
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(49, 154)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl22.TabIndex = 41
        Me.LabelControl22.Text = "Note:"
        '
        'getOrderInfoBtn
        '
        Me.getOrderInfoBtn.Image = CType(resources.GetObject("getOrderInfoBtn.Image"), System.Drawing.Image)
        Me.getOrderInfoBtn.Location = New System.Drawing.Point(226, 93)
        Me.getOrderInfoBtn.Name = "getOrderInfoBtn"
        Me.getOrderInfoBtn.Size = New System.Drawing.Size(27, 28)
        Me.getOrderInfoBtn.TabIndex = 39
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(16, 101)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl18.TabIndex = 38
        Me.LabelControl18.Text = "Related oId:"
        '
        'relatedOrderIdTxt
        '
        Me.relatedOrderIdTxt.Location = New System.Drawing.Point(87, 98)
        Me.relatedOrderIdTxt.Name = "relatedOrderIdTxt"
        Me.relatedOrderIdTxt.Properties.Mask.EditMask = "\d{4,}"
        Me.relatedOrderIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.relatedOrderIdTxt.Size = New System.Drawing.Size(133, 20)
        Me.relatedOrderIdTxt.TabIndex = 37
        '
        'BehaviorManager1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.localPickCheck)
        Me.GroupBox1.Controls.Add(Me.heightTxt)
        Me.GroupBox1.Controls.Add(Me.ozTxt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.widthTxt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.LenthTxt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.CarrierListLookUp)
        Me.GroupBox1.Location = New System.Drawing.Point(1409, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 119)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "shipping"
        '
        'localPickCheck
        '
        Me.localPickCheck.AutoSize = True
        Me.localPickCheck.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.localPickCheck.Location = New System.Drawing.Point(31, 92)
        Me.localPickCheck.Name = "localPickCheck"
        Me.localPickCheck.Size = New System.Drawing.Size(329, 31)
        Me.localPickCheck.TabIndex = 123
        Me.localPickCheck.Text = "Local Pick Up/No shipping "
        Me.localPickCheck.UseVisualStyleBackColor = True
        '
        'createOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1801, 881)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "createOrder"
        Me.Text = "createOrder"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.RuserNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCountryCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RphoneNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcompanyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RzipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RstateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaddressLine2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaddressLine1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RnameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.sCountryCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoresLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SphoneNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScompanyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SzipcodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SstateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaddressLine2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaddressLine1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SnameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.shippingFeeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paidTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.discountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.skuPnl.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.pListRightBtn.ResumeLayout(False)
        CType(Me.productListDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemListGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.lineItemIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.maketOrderNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.relatedOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class

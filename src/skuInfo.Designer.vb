<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skuInfo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(skuInfo))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.weightForAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.salePriceAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.retailPriceAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveSalePrice = New DevExpress.XtraEditors.SimpleButton()
        Me.onsalePriceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.saveRetailPriceBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.retailPriceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.purchaseOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.locationTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.weighBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.updatetimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.createDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.skuSaveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.upcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.totalOnTheWayTxt = New DevExpress.XtraEditors.TextEdit()
        Me.occupiedTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.inventoryQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.onOrderQtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.sumWeekTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sumQuaterTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.sumMonthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lastUpdateTxt = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.saveWeightBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.weightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.saveDimensionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.lengthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.heightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.saveTitleBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveModelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveSizeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveColorBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.modelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sizeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.colorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TitleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.soldStoreGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.locationGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.skuGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.priorityLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.printSBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printLBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.copiesTxt = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.variaction = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.summaryTxt = New System.Windows.Forms.Label()
        Me.allSkuCheckbox = New System.Windows.Forms.CheckBox()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.yBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.hBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.qBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.mBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.wBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.scanPrintCb = New System.Windows.Forms.CheckBox()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.onsalePriceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.retailPriceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.locationTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updatetimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.createDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalOnTheWayTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.occupiedTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inventoryQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.onOrderQtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sumWeekTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sumQuaterTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sumMonthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.weightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lengthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.modelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sizeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.soldStoreGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.locationGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.copiesTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.variaction.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "sku:"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(42, 16)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Size = New System.Drawing.Size(147, 20)
        Me.skuTxt.TabIndex = 1
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(194, 11)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(24, 23)
        Me.refreshBtn.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.weightForAllBtn)
        Me.GroupControl1.Controls.Add(Me.salePriceAllBtn)
        Me.GroupControl1.Controls.Add(Me.retailPriceAllBtn)
        Me.GroupControl1.Controls.Add(Me.saveSalePrice)
        Me.GroupControl1.Controls.Add(Me.onsalePriceTxt)
        Me.GroupControl1.Controls.Add(Me.Label24)
        Me.GroupControl1.Controls.Add(Me.saveRetailPriceBtn)
        Me.GroupControl1.Controls.Add(Me.retailPriceTxt)
        Me.GroupControl1.Controls.Add(Me.Label23)
        Me.GroupControl1.Controls.Add(Me.purchaseOrderBtn)
        Me.GroupControl1.Controls.Add(Me.locationTxt)
        Me.GroupControl1.Controls.Add(Me.Label22)
        Me.GroupControl1.Controls.Add(Me.weighBtn)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Controls.Add(Me.updatetimeTxt)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.createDateTxt)
        Me.GroupControl1.Controls.Add(Me.skuSaveBtn)
        Me.GroupControl1.Controls.Add(Me.upcTxt)
        Me.GroupControl1.Controls.Add(Me.Label19)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.totalOnTheWayTxt)
        Me.GroupControl1.Controls.Add(Me.occupiedTxt)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.inventoryQtyTxt)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.onOrderQtyTxt)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.sumWeekTxt)
        Me.GroupControl1.Controls.Add(Me.Label16)
        Me.GroupControl1.Controls.Add(Me.sumQuaterTxt)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.sumMonthTxt)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.lastUpdateTxt)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.saveWeightBtn)
        Me.GroupControl1.Controls.Add(Me.weightTxt)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.saveDimensionBtn)
        Me.GroupControl1.Controls.Add(Me.lengthTxt)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.heightTxt)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.widthTxt)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.saveTitleBtn)
        Me.GroupControl1.Controls.Add(Me.saveModelBtn)
        Me.GroupControl1.Controls.Add(Me.saveSizeBtn)
        Me.GroupControl1.Controls.Add(Me.saveColorBtn)
        Me.GroupControl1.Controls.Add(Me.modelTxt)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.sizeTxt)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.colorTxt)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.TitleTxt)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 45)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(843, 200)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Basic Info:"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(535, 112)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(40, 23)
        Me.SimpleButton2.TabIndex = 66
        Me.SimpleButton2.Text = "All"
        '
        'weightForAllBtn
        '
        Me.weightForAllBtn.Image = CType(resources.GetObject("weightForAllBtn.Image"), System.Drawing.Image)
        Me.weightForAllBtn.Location = New System.Drawing.Point(760, 116)
        Me.weightForAllBtn.Name = "weightForAllBtn"
        Me.weightForAllBtn.Size = New System.Drawing.Size(50, 23)
        Me.weightForAllBtn.TabIndex = 65
        Me.weightForAllBtn.Text = "All"
        '
        'salePriceAllBtn
        '
        Me.salePriceAllBtn.Image = CType(resources.GetObject("salePriceAllBtn.Image"), System.Drawing.Image)
        Me.salePriceAllBtn.Location = New System.Drawing.Point(777, 52)
        Me.salePriceAllBtn.Name = "salePriceAllBtn"
        Me.salePriceAllBtn.Size = New System.Drawing.Size(50, 23)
        Me.salePriceAllBtn.TabIndex = 64
        Me.salePriceAllBtn.Text = "All"
        '
        'retailPriceAllBtn
        '
        Me.retailPriceAllBtn.Image = CType(resources.GetObject("retailPriceAllBtn.Image"), System.Drawing.Image)
        Me.retailPriceAllBtn.Location = New System.Drawing.Point(777, 25)
        Me.retailPriceAllBtn.Name = "retailPriceAllBtn"
        Me.retailPriceAllBtn.Size = New System.Drawing.Size(50, 23)
        Me.retailPriceAllBtn.TabIndex = 63
        Me.retailPriceAllBtn.Text = "All"
        '
        'saveSalePrice
        '
        Me.saveSalePrice.Image = CType(resources.GetObject("saveSalePrice.Image"), System.Drawing.Image)
        Me.saveSalePrice.Location = New System.Drawing.Point(750, 52)
        Me.saveSalePrice.Name = "saveSalePrice"
        Me.saveSalePrice.Size = New System.Drawing.Size(21, 23)
        Me.saveSalePrice.TabIndex = 62
        '
        'onsalePriceTxt
        '
        Me.onsalePriceTxt.Location = New System.Drawing.Point(648, 51)
        Me.onsalePriceTxt.Name = "onsalePriceTxt"
        Me.onsalePriceTxt.Size = New System.Drawing.Size(100, 20)
        Me.onsalePriceTxt.TabIndex = 61
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(597, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 13)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "salePrice:"
        '
        'saveRetailPriceBtn
        '
        Me.saveRetailPriceBtn.Image = CType(resources.GetObject("saveRetailPriceBtn.Image"), System.Drawing.Image)
        Me.saveRetailPriceBtn.Location = New System.Drawing.Point(750, 26)
        Me.saveRetailPriceBtn.Name = "saveRetailPriceBtn"
        Me.saveRetailPriceBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveRetailPriceBtn.TabIndex = 59
        '
        'retailPriceTxt
        '
        Me.retailPriceTxt.Location = New System.Drawing.Point(648, 26)
        Me.retailPriceTxt.Name = "retailPriceTxt"
        Me.retailPriceTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.retailPriceTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.retailPriceTxt.Size = New System.Drawing.Size(100, 20)
        Me.retailPriceTxt.TabIndex = 58
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(576, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "Retail Price:"
        '
        'purchaseOrderBtn
        '
        Me.purchaseOrderBtn.Image = CType(resources.GetObject("purchaseOrderBtn.Image"), System.Drawing.Image)
        Me.purchaseOrderBtn.Location = New System.Drawing.Point(648, 173)
        Me.purchaseOrderBtn.Name = "purchaseOrderBtn"
        Me.purchaseOrderBtn.Size = New System.Drawing.Size(21, 23)
        Me.purchaseOrderBtn.TabIndex = 56
        '
        'locationTxt
        '
        Me.locationTxt.Location = New System.Drawing.Point(616, 142)
        Me.locationTxt.Name = "locationTxt"
        Me.locationTxt.Size = New System.Drawing.Size(129, 20)
        Me.locationTxt.TabIndex = 55
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(567, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "location:"
        '
        'weighBtn
        '
        Me.weighBtn.Image = CType(resources.GetObject("weighBtn.Image"), System.Drawing.Image)
        Me.weighBtn.Location = New System.Drawing.Point(706, 115)
        Me.weighBtn.Name = "weighBtn"
        Me.weighBtn.Size = New System.Drawing.Size(21, 23)
        Me.weighBtn.TabIndex = 53
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(565, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "update:"
        '
        'updatetimeTxt
        '
        Me.updatetimeTxt.Enabled = False
        Me.updatetimeTxt.Location = New System.Drawing.Point(616, 80)
        Me.updatetimeTxt.Name = "updatetimeTxt"
        Me.updatetimeTxt.Size = New System.Drawing.Size(153, 20)
        Me.updatetimeTxt.TabIndex = 51
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(337, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "create:"
        '
        'createDateTxt
        '
        Me.createDateTxt.Enabled = False
        Me.createDateTxt.Location = New System.Drawing.Point(380, 81)
        Me.createDateTxt.Name = "createDateTxt"
        Me.createDateTxt.Size = New System.Drawing.Size(152, 20)
        Me.createDateTxt.TabIndex = 49
        '
        'skuSaveBtn
        '
        Me.skuSaveBtn.Image = CType(resources.GetObject("skuSaveBtn.Image"), System.Drawing.Image)
        Me.skuSaveBtn.Location = New System.Drawing.Point(314, 83)
        Me.skuSaveBtn.Name = "skuSaveBtn"
        Me.skuSaveBtn.Size = New System.Drawing.Size(21, 23)
        Me.skuSaveBtn.TabIndex = 47
        '
        'upcTxt
        '
        Me.upcTxt.Location = New System.Drawing.Point(202, 84)
        Me.upcTxt.Name = "upcTxt"
        Me.upcTxt.Size = New System.Drawing.Size(112, 20)
        Me.upcTxt.TabIndex = 46
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(160, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "upc:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(370, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 13)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "90 days:"
        '
        'totalOnTheWayTxt
        '
        Me.totalOnTheWayTxt.Location = New System.Drawing.Point(557, 174)
        Me.totalOnTheWayTxt.Name = "totalOnTheWayTxt"
        Me.totalOnTheWayTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.totalOnTheWayTxt.Properties.Appearance.Options.UseForeColor = True
        Me.totalOnTheWayTxt.Size = New System.Drawing.Size(90, 20)
        Me.totalOnTheWayTxt.TabIndex = 43
        '
        'occupiedTxt
        '
        Me.occupiedTxt.Location = New System.Drawing.Point(436, 144)
        Me.occupiedTxt.Name = "occupiedTxt"
        Me.occupiedTxt.Properties.Appearance.BackColor = System.Drawing.Color.Gold
        Me.occupiedTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.occupiedTxt.Properties.Appearance.Options.UseBackColor = True
        Me.occupiedTxt.Properties.Appearance.Options.UseForeColor = True
        Me.occupiedTxt.Size = New System.Drawing.Size(49, 20)
        Me.occupiedTxt.TabIndex = 42
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(377, 147)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "occupied:"
        '
        'inventoryQtyTxt
        '
        Me.inventoryQtyTxt.Location = New System.Drawing.Point(315, 145)
        Me.inventoryQtyTxt.Name = "inventoryQtyTxt"
        Me.inventoryQtyTxt.Properties.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.inventoryQtyTxt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.inventoryQtyTxt.Properties.Appearance.Options.UseBackColor = True
        Me.inventoryQtyTxt.Properties.Appearance.Options.UseForeColor = True
        Me.inventoryQtyTxt.Size = New System.Drawing.Size(50, 20)
        Me.inventoryQtyTxt.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(257, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "inventory:"
        '
        'onOrderQtyTxt
        '
        Me.onOrderQtyTxt.Location = New System.Drawing.Point(202, 144)
        Me.onOrderQtyTxt.Name = "onOrderQtyTxt"
        Me.onOrderQtyTxt.Properties.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.onOrderQtyTxt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.onOrderQtyTxt.Properties.Appearance.Options.UseBackColor = True
        Me.onOrderQtyTxt.Properties.Appearance.Options.UseForeColor = True
        Me.onOrderQtyTxt.Size = New System.Drawing.Size(50, 20)
        Me.onOrderQtyTxt.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(150, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "onOrder:"
        '
        'sumWeekTxt
        '
        Me.sumWeekTxt.Location = New System.Drawing.Point(202, 175)
        Me.sumWeekTxt.Name = "sumWeekTxt"
        Me.sumWeekTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.sumWeekTxt.Properties.Appearance.Options.UseForeColor = True
        Me.sumWeekTxt.Size = New System.Drawing.Size(50, 20)
        Me.sumWeekTxt.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(144, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "7daysSold:"
        '
        'sumQuaterTxt
        '
        Me.sumQuaterTxt.Location = New System.Drawing.Point(421, 175)
        Me.sumQuaterTxt.Name = "sumQuaterTxt"
        Me.sumQuaterTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.sumQuaterTxt.Properties.Appearance.Options.UseForeColor = True
        Me.sumQuaterTxt.Size = New System.Drawing.Size(58, 20)
        Me.sumQuaterTxt.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(491, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "onTheWay:"
        '
        'sumMonthTxt
        '
        Me.sumMonthTxt.Location = New System.Drawing.Point(314, 176)
        Me.sumMonthTxt.Name = "sumMonthTxt"
        Me.sumMonthTxt.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.sumMonthTxt.Properties.Appearance.Options.UseForeColor = True
        Me.sumMonthTxt.Size = New System.Drawing.Size(51, 20)
        Me.sumMonthTxt.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(262, 178)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "30 days:"
        '
        'lastUpdateTxt
        '
        Me.lastUpdateTxt.AutoSize = True
        Me.lastUpdateTxt.Location = New System.Drawing.Point(160, 3)
        Me.lastUpdateTxt.Name = "lastUpdateTxt"
        Me.lastUpdateTxt.Size = New System.Drawing.Size(84, 13)
        Me.lastUpdateTxt.TabIndex = 28
        Me.lastUpdateTxt.Text = "Last Update By:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(487, 119)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "in."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(682, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "oz"
        '
        'saveWeightBtn
        '
        Me.saveWeightBtn.Image = CType(resources.GetObject("saveWeightBtn.Image"), System.Drawing.Image)
        Me.saveWeightBtn.Location = New System.Drawing.Point(733, 116)
        Me.saveWeightBtn.Name = "saveWeightBtn"
        Me.saveWeightBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveWeightBtn.TabIndex = 25
        '
        'weightTxt
        '
        Me.weightTxt.Location = New System.Drawing.Point(616, 115)
        Me.weightTxt.Name = "weightTxt"
        Me.weightTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.weightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.weightTxt.Size = New System.Drawing.Size(60, 20)
        Me.weightTxt.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(567, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "weight:"
        '
        'saveDimensionBtn
        '
        Me.saveDimensionBtn.Image = CType(resources.GetObject("saveDimensionBtn.Image"), System.Drawing.Image)
        Me.saveDimensionBtn.Location = New System.Drawing.Point(508, 113)
        Me.saveDimensionBtn.Name = "saveDimensionBtn"
        Me.saveDimensionBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveDimensionBtn.TabIndex = 22
        '
        'lengthTxt
        '
        Me.lengthTxt.Location = New System.Drawing.Point(434, 113)
        Me.lengthTxt.Name = "lengthTxt"
        Me.lengthTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.lengthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.lengthTxt.Size = New System.Drawing.Size(51, 20)
        Me.lengthTxt.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(387, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "length:"
        '
        'heightTxt
        '
        Me.heightTxt.Location = New System.Drawing.Point(315, 113)
        Me.heightTxt.Name = "heightTxt"
        Me.heightTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.heightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.heightTxt.Size = New System.Drawing.Size(61, 20)
        Me.heightTxt.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(267, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "height:"
        '
        'widthTxt
        '
        Me.widthTxt.Location = New System.Drawing.Point(202, 115)
        Me.widthTxt.Name = "widthTxt"
        Me.widthTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})?"
        Me.widthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.widthTxt.Size = New System.Drawing.Size(50, 20)
        Me.widthTxt.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(160, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "width:"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(16, 23)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(129, 139)
        Me.PictureEdit1.TabIndex = 14
        '
        'saveTitleBtn
        '
        Me.saveTitleBtn.Image = CType(resources.GetObject("saveTitleBtn.Image"), System.Drawing.Image)
        Me.saveTitleBtn.Location = New System.Drawing.Point(537, 21)
        Me.saveTitleBtn.Name = "saveTitleBtn"
        Me.saveTitleBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveTitleBtn.TabIndex = 13
        '
        'saveModelBtn
        '
        Me.saveModelBtn.Image = CType(resources.GetObject("saveModelBtn.Image"), System.Drawing.Image)
        Me.saveModelBtn.Location = New System.Drawing.Point(570, 50)
        Me.saveModelBtn.Name = "saveModelBtn"
        Me.saveModelBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveModelBtn.TabIndex = 12
        '
        'saveSizeBtn
        '
        Me.saveSizeBtn.Image = CType(resources.GetObject("saveSizeBtn.Image"), System.Drawing.Image)
        Me.saveSizeBtn.Location = New System.Drawing.Point(434, 49)
        Me.saveSizeBtn.Name = "saveSizeBtn"
        Me.saveSizeBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveSizeBtn.TabIndex = 11
        '
        'saveColorBtn
        '
        Me.saveColorBtn.Image = CType(resources.GetObject("saveColorBtn.Image"), System.Drawing.Image)
        Me.saveColorBtn.Location = New System.Drawing.Point(290, 47)
        Me.saveColorBtn.Name = "saveColorBtn"
        Me.saveColorBtn.Size = New System.Drawing.Size(21, 23)
        Me.saveColorBtn.TabIndex = 4
        '
        'modelTxt
        '
        Me.modelTxt.Location = New System.Drawing.Point(497, 49)
        Me.modelTxt.Name = "modelTxt"
        Me.modelTxt.Size = New System.Drawing.Size(71, 20)
        Me.modelTxt.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(459, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Model:"
        '
        'sizeTxt
        '
        Me.sizeTxt.Location = New System.Drawing.Point(346, 49)
        Me.sizeTxt.Name = "sizeTxt"
        Me.sizeTxt.Size = New System.Drawing.Size(84, 20)
        Me.sizeTxt.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(317, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "size:"
        '
        'colorTxt
        '
        Me.colorTxt.Location = New System.Drawing.Point(200, 47)
        Me.colorTxt.Name = "colorTxt"
        Me.colorTxt.Size = New System.Drawing.Size(80, 20)
        Me.colorTxt.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(160, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "color:"
        '
        'TitleTxt
        '
        Me.TitleTxt.Location = New System.Drawing.Point(202, 23)
        Me.TitleTxt.Name = "TitleTxt"
        Me.TitleTxt.Size = New System.Drawing.Size(330, 20)
        Me.TitleTxt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(160, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Title:"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.soldStoreGc)
        Me.GroupControl3.Location = New System.Drawing.Point(504, 663)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(342, 184)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Link Info"
        '
        'soldStoreGc
        '
        Me.soldStoreGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.soldStoreGc.Location = New System.Drawing.Point(2, 20)
        Me.soldStoreGc.MainView = Me.GridView2
        Me.soldStoreGc.Name = "soldStoreGc"
        Me.soldStoreGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1})
        Me.soldStoreGc.Size = New System.Drawing.Size(338, 162)
        Me.soldStoreGc.TabIndex = 0
        Me.soldStoreGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn15, Me.GridColumn17, Me.GridColumn16, Me.GridColumn18})
        Me.GridView2.GridControl = Me.soldStoreGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "storeName"
        Me.GridColumn14.FieldName = "storeName"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 101
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "soldQty"
        Me.GridColumn15.FieldName = "sold"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 59
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "link"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.GridColumn17.FieldName = "linkBtn"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        Me.GridColumn17.Width = 37
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseImage = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, "Preview;Size16x16", New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "itemWebUrl"
        Me.GridColumn16.FieldName = "itemWebUrl"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Width = 23
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "lastSold"
        Me.GridColumn18.FieldName = "lastSoldTime"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        Me.GridColumn18.Width = 182
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.locationGc)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 663)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(498, 184)
        Me.GroupControl4.TabIndex = 6
        Me.GroupControl4.Text = "location"
        '
        'locationGc
        '
        Me.locationGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.locationGc.Location = New System.Drawing.Point(2, 20)
        Me.locationGc.MainView = Me.GridView3
        Me.locationGc.Name = "locationGc"
        Me.locationGc.Size = New System.Drawing.Size(494, 162)
        Me.locationGc.TabIndex = 0
        Me.locationGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView3.GridControl = Me.locationGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "location"
        Me.GridColumn1.FieldName = "location"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 98
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "warehouseId"
        Me.GridColumn2.FieldName = "warehouseId"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 80
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "priority"
        Me.GridColumn3.FieldName = "priority"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 50
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "time"
        Me.GridColumn4.FieldName = "time"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 73
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "operator"
        Me.GridColumn5.FieldName = "operator"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 105
        '
        'skuGc
        '
        Me.skuGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.skuGc.Location = New System.Drawing.Point(0, 0)
        Me.skuGc.MainView = Me.GridView1
        Me.skuGc.Name = "skuGc"
        Me.skuGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.skuGc.Size = New System.Drawing.Size(833, 378)
        Me.skuGc.TabIndex = 0
        Me.skuGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.priorityLocation, Me.GridColumn12, Me.GridColumn13})
        Me.GridView1.GridControl = Me.skuGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 30
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "image"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn6.FieldName = "image"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 61
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "sku"
        Me.GridColumn7.FieldName = "sku"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 92
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "color"
        Me.GridColumn8.FieldName = "colorEN"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        Me.GridColumn8.Width = 102
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "size"
        Me.GridColumn9.FieldName = "size"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        Me.GridColumn9.Width = 90
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "weight"
        Me.GridColumn10.FieldName = "weight"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        Me.GridColumn10.Width = 69
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "updatetime"
        Me.GridColumn11.FieldName = "updatetime"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 8
        Me.GridColumn11.Width = 104
        '
        'priorityLocation
        '
        Me.priorityLocation.Caption = "priorityLocation"
        Me.priorityLocation.FieldName = "priorityLocation"
        Me.priorityLocation.Name = "priorityLocation"
        Me.priorityLocation.Visible = True
        Me.priorityLocation.VisibleIndex = 5
        Me.priorityLocation.Width = 108
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.Caption = "inventory"
        Me.GridColumn12.FieldName = "inventory"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.GridColumn12.Width = 73
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.OrangeRed
        Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn13.Caption = "onOrderQty"
        Me.GridColumn13.FieldName = "onOrderQty"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 7
        Me.GridColumn13.Width = 110
        '
        'printSBtn
        '
        Me.printSBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printSBtn.Image = CType(resources.GetObject("printSBtn.Image"), System.Drawing.Image)
        Me.printSBtn.Location = New System.Drawing.Point(637, 11)
        Me.printSBtn.Name = "printSBtn"
        Me.printSBtn.Size = New System.Drawing.Size(42, 23)
        Me.printSBtn.TabIndex = 7
        Me.printSBtn.Text = "S"
        '
        'printLBtn
        '
        Me.printLBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printLBtn.Image = CType(resources.GetObject("printLBtn.Image"), System.Drawing.Image)
        Me.printLBtn.Location = New System.Drawing.Point(685, 11)
        Me.printLBtn.Name = "printLBtn"
        Me.printLBtn.Size = New System.Drawing.Size(36, 23)
        Me.printLBtn.TabIndex = 8
        Me.printLBtn.Text = "L"
        '
        'copiesTxt
        '
        Me.copiesTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.copiesTxt.EditValue = "1"
        Me.copiesTxt.Location = New System.Drawing.Point(599, 13)
        Me.copiesTxt.Name = "copiesTxt"
        Me.copiesTxt.Properties.Mask.EditMask = "d"
        Me.copiesTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.copiesTxt.Size = New System.Drawing.Size(32, 20)
        Me.copiesTxt.TabIndex = 48
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 251)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.variaction
        Me.XtraTabControl1.Size = New System.Drawing.Size(839, 406)
        Me.XtraTabControl1.TabIndex = 49
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.variaction, Me.XtraTabPage2})
        '
        'variaction
        '
        Me.variaction.Controls.Add(Me.skuGc)
        Me.variaction.Name = "variaction"
        Me.variaction.Size = New System.Drawing.Size(833, 378)
        Me.variaction.Text = "Sku Variations"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.summaryTxt)
        Me.XtraTabPage2.Controls.Add(Me.allSkuCheckbox)
        Me.XtraTabPage2.Controls.Add(Me.ChartControl1)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage2.Controls.Add(Me.yBtn)
        Me.XtraTabPage2.Controls.Add(Me.hBtn)
        Me.XtraTabPage2.Controls.Add(Me.qBtn)
        Me.XtraTabPage2.Controls.Add(Me.mBtn)
        Me.XtraTabPage2.Controls.Add(Me.wBtn)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(833, 378)
        Me.XtraTabPage2.Text = "Sales Statistics"
        '
        'summaryTxt
        '
        Me.summaryTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.summaryTxt.AutoSize = True
        Me.summaryTxt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.summaryTxt.ForeColor = System.Drawing.Color.Tomato
        Me.summaryTxt.Location = New System.Drawing.Point(9, 350)
        Me.summaryTxt.Name = "summaryTxt"
        Me.summaryTxt.Size = New System.Drawing.Size(0, 19)
        Me.summaryTxt.TabIndex = 8
        '
        'allSkuCheckbox
        '
        Me.allSkuCheckbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.allSkuCheckbox.AutoSize = True
        Me.allSkuCheckbox.Location = New System.Drawing.Point(123, 16)
        Me.allSkuCheckbox.Name = "allSkuCheckbox"
        Me.allSkuCheckbox.Size = New System.Drawing.Size(62, 17)
        Me.allSkuCheckbox.TabIndex = 7
        Me.allSkuCheckbox.Text = "All Skus"
        Me.allSkuCheckbox.UseVisualStyleBackColor = True
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(3, 41)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(807, 304)
        Me.ChartControl1.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(728, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "All"
        '
        'yBtn
        '
        Me.yBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.yBtn.Location = New System.Drawing.Point(623, 12)
        Me.yBtn.Name = "yBtn"
        Me.yBtn.Size = New System.Drawing.Size(75, 23)
        Me.yBtn.TabIndex = 4
        Me.yBtn.Text = "365 Days"
        '
        'hBtn
        '
        Me.hBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hBtn.Location = New System.Drawing.Point(518, 12)
        Me.hBtn.Name = "hBtn"
        Me.hBtn.Size = New System.Drawing.Size(75, 23)
        Me.hBtn.TabIndex = 3
        Me.hBtn.Text = "180 Days"
        '
        'qBtn
        '
        Me.qBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qBtn.Location = New System.Drawing.Point(413, 12)
        Me.qBtn.Name = "qBtn"
        Me.qBtn.Size = New System.Drawing.Size(75, 23)
        Me.qBtn.TabIndex = 2
        Me.qBtn.Text = "90 Days"
        '
        'mBtn
        '
        Me.mBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mBtn.Location = New System.Drawing.Point(308, 12)
        Me.mBtn.Name = "mBtn"
        Me.mBtn.Size = New System.Drawing.Size(75, 23)
        Me.mBtn.TabIndex = 1
        Me.mBtn.Text = "30 Days"
        '
        'wBtn
        '
        Me.wBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wBtn.Location = New System.Drawing.Point(203, 12)
        Me.wBtn.Name = "wBtn"
        Me.wBtn.Size = New System.Drawing.Size(75, 23)
        Me.wBtn.TabIndex = 0
        Me.wBtn.Text = "7 Days"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(727, 11)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(61, 23)
        Me.SimpleButton3.TabIndex = 50
        Me.SimpleButton3.Text = "Retail"
        '
        'scanPrintCb
        '
        Me.scanPrintCb.AutoSize = True
        Me.scanPrintCb.Location = New System.Drawing.Point(794, 16)
        Me.scanPrintCb.Name = "scanPrintCb"
        Me.scanPrintCb.Size = New System.Drawing.Size(70, 17)
        Me.scanPrintCb.TabIndex = 51
        Me.scanPrintCb.Text = "scanPrint"
        Me.scanPrintCb.UseVisualStyleBackColor = True
        '
        'skuInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scanPrintCb)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.copiesTxt)
        Me.Controls.Add(Me.printLBtn)
        Me.Controls.Add(Me.printSBtn)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.skuTxt)
        Me.Controls.Add(Me.Label1)
        Me.Name = "skuInfo"
        Me.Size = New System.Drawing.Size(865, 850)
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.onsalePriceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.retailPriceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.locationTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updatetimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.createDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalOnTheWayTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.occupiedTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.inventoryQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.onOrderQtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sumWeekTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sumQuaterTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sumMonthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.weightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lengthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.modelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sizeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.soldStoreGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.locationGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.copiesTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.variaction.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sumWeekTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As Label
    Friend WithEvents sumQuaterTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As Label
    Friend WithEvents sumMonthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As Label
    Friend WithEvents lastUpdateTxt As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents saveWeightBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents weightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As Label
    Friend WithEvents saveDimensionBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lengthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As Label
    Friend WithEvents heightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As Label
    Friend WithEvents widthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As Label
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents saveTitleBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveModelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveSizeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveColorBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents modelTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents sizeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents colorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents TitleTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents soldStoreGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents locationGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents onOrderQtyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As Label
    Friend WithEvents inventoryQtyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As Label
    Friend WithEvents occupiedTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As Label
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents skuGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents priorityLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label14 As Label
    Friend WithEvents totalOnTheWayTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents printSBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents printLBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents skuSaveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents upcTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As Label
    Friend WithEvents copiesTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents createDateTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As Label
    Friend WithEvents updatetimeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As Label
    Friend WithEvents weighBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents locationTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents variaction As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents yBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents hBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents qBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents wBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents allSkuCheckbox As CheckBox
    Friend WithEvents summaryTxt As Label
    Friend WithEvents purchaseOrderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveRetailPriceBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents retailPriceTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As Label
    Friend WithEvents saveSalePrice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents onsalePriceTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As Label
    Friend WithEvents salePriceAllBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents retailPriceAllBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents weightForAllBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents scanPrintCb As CheckBox
End Class

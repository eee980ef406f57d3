<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skuRelation
    Inherits DevExpress.XtraEditors.XtraForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(skuRelation))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.showPartial = New DevExpress.XtraEditors.ToggleSwitch()
        Me.aProdcutIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.aRelatedSku = New DevExpress.XtraEditors.TextEdit()
        Me.aSkuIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.aSpecIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.aColorTxt = New System.Windows.Forms.RichTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.aProductNameTxt = New System.Windows.Forms.RichTextBox()
        Me.aPic = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.matchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.iSku = New DevExpress.XtraEditors.TextEdit()
        Me.iColorTxt = New System.Windows.Forms.RichTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.iProductName = New System.Windows.Forms.RichTextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.iPic = New DevExpress.XtraEditors.PictureEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.aliProductDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.searchByCb = New System.Windows.Forms.ComboBox()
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.keywordTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.showPartial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aProdcutIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aRelatedSku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aSkuIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aSpecIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aPic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iSku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iPic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.aliProductDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keywordTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.showPartial)
        Me.GroupControl1.Controls.Add(Me.aProdcutIdTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.aRelatedSku)
        Me.GroupControl1.Controls.Add(Me.aSkuIdTxt)
        Me.GroupControl1.Controls.Add(Me.aSpecIdTxt)
        Me.GroupControl1.Controls.Add(Me.aColorTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.aProductNameTxt)
        Me.GroupControl1.Controls.Add(Me.aPic)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(-1, 1)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1135, 226)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Ali sku"
        '
        'showPartial
        '
        Me.showPartial.Location = New System.Drawing.Point(507, 194)
        Me.showPartial.Name = "showPartial"
        Me.showPartial.Properties.OffText = "Partial"
        Me.showPartial.Properties.OnText = "All"
        Me.showPartial.Size = New System.Drawing.Size(120, 25)
        Me.showPartial.TabIndex = 11
        '
        'aProdcutIdTxt
        '
        Me.aProdcutIdTxt.Location = New System.Drawing.Point(448, 42)
        Me.aProdcutIdTxt.Name = "aProdcutIdTxt"
        Me.aProdcutIdTxt.Properties.ReadOnly = True
        Me.aProdcutIdTxt.Size = New System.Drawing.Size(45, 20)
        Me.aProdcutIdTxt.TabIndex = 10
        Me.aProdcutIdTxt.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(169, 165)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Related Sku:"
        '
        'aRelatedSku
        '
        Me.aRelatedSku.Location = New System.Drawing.Point(244, 162)
        Me.aRelatedSku.Name = "aRelatedSku"
        Me.aRelatedSku.Properties.ReadOnly = True
        Me.aRelatedSku.Size = New System.Drawing.Size(198, 20)
        Me.aRelatedSku.TabIndex = 8
        '
        'aSkuIdTxt
        '
        Me.aSkuIdTxt.Location = New System.Drawing.Point(448, 65)
        Me.aSkuIdTxt.Name = "aSkuIdTxt"
        Me.aSkuIdTxt.Properties.ReadOnly = True
        Me.aSkuIdTxt.Size = New System.Drawing.Size(45, 20)
        Me.aSkuIdTxt.TabIndex = 7
        Me.aSkuIdTxt.Visible = False
        '
        'aSpecIdTxt
        '
        Me.aSpecIdTxt.Location = New System.Drawing.Point(448, 88)
        Me.aSpecIdTxt.Name = "aSpecIdTxt"
        Me.aSpecIdTxt.Properties.ReadOnly = True
        Me.aSpecIdTxt.Size = New System.Drawing.Size(45, 20)
        Me.aSpecIdTxt.TabIndex = 6
        Me.aSpecIdTxt.Visible = False
        '
        'aColorTxt
        '
        Me.aColorTxt.Location = New System.Drawing.Point(174, 114)
        Me.aColorTxt.Name = "aColorTxt"
        Me.aColorTxt.ReadOnly = True
        Me.aColorTxt.Size = New System.Drawing.Size(268, 45)
        Me.aColorTxt.TabIndex = 4
        Me.aColorTxt.Text = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(169, 94)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "color/model:"
        '
        'aProductNameTxt
        '
        Me.aProductNameTxt.Location = New System.Drawing.Point(169, 42)
        Me.aProductNameTxt.Name = "aProductNameTxt"
        Me.aProductNameTxt.ReadOnly = True
        Me.aProductNameTxt.Size = New System.Drawing.Size(273, 46)
        Me.aProductNameTxt.TabIndex = 2
        Me.aProductNameTxt.Text = ""
        '
        'aPic
        '
        Me.aPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.aPic.Location = New System.Drawing.Point(13, 24)
        Me.aPic.Name = "aPic"
        Me.aPic.Properties.ReadOnly = True
        Me.aPic.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.aPic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.aPic.Properties.ZoomAccelerationFactor = 1R
        Me.aPic.Size = New System.Drawing.Size(150, 150)
        Me.aPic.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(169, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 14)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Product Name:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.matchBtn)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.iSku)
        Me.GroupControl2.Controls.Add(Me.iColorTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.iProductName)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.iPic)
        Me.GroupControl2.Location = New System.Drawing.Point(1142, 1)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(726, 226)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Inner Sku"
        '
        'matchBtn
        '
        Me.matchBtn.Image = CType(resources.GetObject("matchBtn.Image"), System.Drawing.Image)
        Me.matchBtn.Location = New System.Drawing.Point(456, 180)
        Me.matchBtn.Name = "matchBtn"
        Me.matchBtn.Size = New System.Drawing.Size(115, 39)
        Me.matchBtn.TabIndex = 13
        Me.matchBtn.Text = "insert"
        '
        'GroupControl5
        '
        Me.GroupControl5.Location = New System.Drawing.Point(467, 24)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(199, 100)
        Me.GroupControl5.TabIndex = 12
        Me.GroupControl5.Text = "GroupControl5"
        Me.GroupControl5.Visible = False
        '
        'iSku
        '
        Me.iSku.Location = New System.Drawing.Point(9, 188)
        Me.iSku.Name = "iSku"
        Me.iSku.Size = New System.Drawing.Size(147, 20)
        Me.iSku.TabIndex = 7
        '
        'iColorTxt
        '
        Me.iColorTxt.Location = New System.Drawing.Point(162, 114)
        Me.iColorTxt.Name = "iColorTxt"
        Me.iColorTxt.ReadOnly = True
        Me.iColorTxt.Size = New System.Drawing.Size(273, 60)
        Me.iColorTxt.TabIndex = 11
        Me.iColorTxt.Text = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(162, 94)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "color/model:"
        '
        'iProductName
        '
        Me.iProductName.Location = New System.Drawing.Point(162, 42)
        Me.iProductName.Name = "iProductName"
        Me.iProductName.ReadOnly = True
        Me.iProductName.Size = New System.Drawing.Size(273, 46)
        Me.iProductName.TabIndex = 9
        Me.iProductName.Text = ""
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(162, 24)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(82, 14)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Product Name:"
        '
        'iPic
        '
        Me.iPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.iPic.Location = New System.Drawing.Point(6, 24)
        Me.iPic.Name = "iPic"
        Me.iPic.Properties.ReadOnly = True
        Me.iPic.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.iPic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.iPic.Properties.ZoomAccelerationFactor = 1R
        Me.iPic.Size = New System.Drawing.Size(150, 150)
        Me.iPic.TabIndex = 7
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.ProgressPanel1)
        Me.GroupControl3.Controls.Add(Me.aliProductDgv)
        Me.GroupControl3.Location = New System.Drawing.Point(-1, 233)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1135, 481)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Ali sku"
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.BarAnimationElementThickness = 2
        Me.ProgressPanel1.Location = New System.Drawing.Point(169, 141)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Size = New System.Drawing.Size(246, 66)
        Me.ProgressPanel1.TabIndex = 1
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.Visible = False
        '
        'aliProductDgv
        '
        Me.aliProductDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.aliProductDgv.Location = New System.Drawing.Point(2, 21)
        Me.aliProductDgv.MainView = Me.GridView1
        Me.aliProductDgv.Name = "aliProductDgv"
        Me.aliProductDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1})
        Me.aliProductDgv.Size = New System.Drawing.Size(1131, 458)
        Me.aliProductDgv.TabIndex = 0
        Me.aliProductDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn11, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.aliProductDgv
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 55
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "picture"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn5.FieldName = "picture"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 78
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1R
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "productName"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn1.FieldName = "productName"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 217
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "productID"
        Me.GridColumn2.FieldName = "productID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 91
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "skuID"
        Me.GridColumn3.FieldName = "skuID"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 65
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "color/model/size"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn4.FieldName = "skuInfos"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 110
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "specId"
        Me.GridColumn6.FieldName = "specId"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "skupic"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn11.FieldName = "skupic"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 5
        Me.GridColumn11.Width = 82
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "InnerSku"
        Me.GridColumn7.FieldName = "itemSku"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 67
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "itemName"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn8.FieldName = "itemName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 225
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "itemColor"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn9.FieldName = "itemColor"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 109
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "RelatedTime"
        Me.GridColumn10.FieldName = "creationTime"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 112
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.searchByCb)
        Me.GroupControl4.Controls.Add(Me.searchGc)
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.keywordTxt)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Location = New System.Drawing.Point(1142, 233)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(726, 481)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Ali sku"
        '
        'searchByCb
        '
        Me.searchByCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.searchByCb.FormattingEnabled = True
        Me.searchByCb.Items.AddRange(New Object() {"name", "sku", "upc"})
        Me.searchByCb.Location = New System.Drawing.Point(82, 23)
        Me.searchByCb.Name = "searchByCb"
        Me.searchByCb.Size = New System.Drawing.Size(122, 22)
        Me.searchByCb.TabIndex = 14
        '
        'searchGc
        '
        Me.searchGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.searchGc.Location = New System.Drawing.Point(6, 52)
        Me.searchGc.MainView = Me.GridView5
        Me.searchGc.Name = "searchGc"
        Me.searchGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit3})
        Me.searchGc.Size = New System.Drawing.Size(714, 424)
        Me.searchGc.TabIndex = 6
        Me.searchGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.EvenRow.BackColor = System.Drawing.Color.Thistle
        Me.GridView5.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView5.Appearance.OddRow.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GridView5.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcsku, Me.Gcimage, Me.Gctitle, Me.GridColumnsize, Me.gccolor, Me.gcmodel, Me.gcweight})
        Me.GridView5.GridControl = Me.searchGc
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.AllowCellMerge = True
        Me.GridView5.RowHeight = 50
        '
        'gcsku
        '
        Me.gcsku.Caption = "sku"
        Me.gcsku.FieldName = "Sku"
        Me.gcsku.Name = "gcsku"
        Me.gcsku.Visible = True
        Me.gcsku.VisibleIndex = 0
        Me.gcsku.Width = 72
        '
        'Gcimage
        '
        Me.Gcimage.Caption = "picture"
        Me.Gcimage.ColumnEdit = Me.RepositoryItemPictureEdit3
        Me.Gcimage.FieldName = "picture"
        Me.Gcimage.Name = "Gcimage"
        Me.Gcimage.Visible = True
        Me.Gcimage.VisibleIndex = 1
        Me.Gcimage.Width = 95
        '
        'RepositoryItemPictureEdit3
        '
        Me.RepositoryItemPictureEdit3.Name = "RepositoryItemPictureEdit3"
        Me.RepositoryItemPictureEdit3.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit3.ZoomAccelerationFactor = 1R
        '
        'Gctitle
        '
        Me.Gctitle.Caption = "Name"
        Me.Gctitle.FieldName = "ProductEnName"
        Me.Gctitle.Name = "Gctitle"
        Me.Gctitle.Visible = True
        Me.Gctitle.VisibleIndex = 2
        Me.Gctitle.Width = 259
        '
        'GridColumnsize
        '
        Me.GridColumnsize.Caption = "size"
        Me.GridColumnsize.FieldName = "size"
        Me.GridColumnsize.Name = "GridColumnsize"
        Me.GridColumnsize.Visible = True
        Me.GridColumnsize.VisibleIndex = 4
        Me.GridColumnsize.Width = 72
        '
        'gccolor
        '
        Me.gccolor.Caption = "color"
        Me.gccolor.FieldName = "ColorEnName"
        Me.gccolor.Name = "gccolor"
        Me.gccolor.Visible = True
        Me.gccolor.VisibleIndex = 3
        Me.gccolor.Width = 90
        '
        'gcmodel
        '
        Me.gcmodel.Caption = "model"
        Me.gcmodel.FieldName = "model"
        Me.gcmodel.Name = "gcmodel"
        Me.gcmodel.Visible = True
        Me.gcmodel.VisibleIndex = 5
        Me.gcmodel.Width = 118
        '
        'gcweight
        '
        Me.gcweight.Caption = "weight"
        Me.gcweight.FieldName = "weight"
        Me.gcweight.Name = "gcweight"
        Me.gcweight.Visible = True
        Me.gcweight.VisibleIndex = 6
        Me.gcweight.Width = 78
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.ImageUri.Uri = "Zoom;Size16x16"
        Me.SimpleButton1.Location = New System.Drawing.Point(343, 23)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "search"
        '
        'keywordTxt
        '
        Me.keywordTxt.Location = New System.Drawing.Point(211, 23)
        Me.keywordTxt.Name = "keywordTxt"
        Me.keywordTxt.Size = New System.Drawing.Size(125, 20)
        Me.keywordTxt.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "key Word:"
        '
        'skuRelation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1874, 726)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Name = "skuRelation"
        Me.Text = "skuRelation"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.showPartial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aProdcutIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aRelatedSku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aSkuIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aSpecIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aPic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iSku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iPic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.aliProductDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keywordTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents aliProductDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents keywordTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents searchGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcsku As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Gcimage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents Gctitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcweight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents aSpecIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents aColorTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents aProductNameTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents aPic As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents matchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents iSku As DevExpress.XtraEditors.TextEdit
    Friend WithEvents iColorTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents iProductName As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents iPic As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents aSkuIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents aRelatedSku As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchByCb As System.Windows.Forms.ComboBox
    Friend WithEvents aProdcutIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents showPartial As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel
End Class

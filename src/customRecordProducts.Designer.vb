<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customRecordProducts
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customRecordProducts))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.关联skuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.relationStatusCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.recordIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.itemTitleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.upcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.recordItemNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.relationPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.seachSkuBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.itemProductId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.itemTitleTxtt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.itemSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.itemUpcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.customRecordShortName = New DevExpress.XtraEditors.TextEdit()
        Me.customRecordName = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.customRecordModel = New DevExpress.XtraEditors.TextEdit()
        Me.customRecordCCprice = New DevExpress.XtraEditors.TextEdit()
        Me.customRecordIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.customRecordBcPrice = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.customRecordSku = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.innerSkuTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.autoFresh = New System.Windows.Forms.CheckBox()
        Me.relateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.skuSizeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.skuItemTitleTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.skuModelTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.skuColorTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.recordIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.recordItemNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.relationPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.itemProductId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemTitleTxtt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemUpcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.customRecordShortName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordCCprice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordBcPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customRecordSku.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.innerSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuSizeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuItemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuModelTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuColorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 133)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1147, 632)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "备案商品"
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 20)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemPictureEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1143, 610)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关联skuToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(119, 26)
        '
        '关联skuToolStripMenuItem
        '
        Me.关联skuToolStripMenuItem.Name = "关联skuToolStripMenuItem"
        Me.关联skuToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.关联skuToolStripMenuItem.Text = "关联sku"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn12, Me.GridColumn16, Me.GridColumn17, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.RowHeight = 35
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "id"
        Me.GridColumn1.FieldName = "id"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 29
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.Caption = "sku图片"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn12.FieldName = "picture"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 29
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn16.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn16.Caption = "内部sku"
        Me.GridColumn16.FieldName = "interSku"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        Me.GridColumn16.Width = 77
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn17.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn17.Caption = "内部upc"
        Me.GridColumn17.FieldName = "interUpc"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        Me.GridColumn17.Width = 77
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn13.Caption = "内部商品名称"
        Me.GridColumn13.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn13.FieldName = "cnName"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        Me.GridColumn13.Width = 167
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "颜色"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn14.FieldName = "colorCN"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 5
        Me.GridColumn14.Width = 73
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.FloralWhite
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.Caption = "尺寸"
        Me.GridColumn15.FieldName = "size"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 6
        Me.GridColumn15.Width = 42
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "申报名称"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "itemName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 78
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "关联SKU"
        Me.GridColumn3.FieldName = "itemSku"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 8
        Me.GridColumn3.Width = 44
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "BC申报单价"
        Me.GridColumn4.FieldName = "bcPrice"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 9
        Me.GridColumn4.Width = 39
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "CC申报单价"
        Me.GridColumn5.FieldName = "ccPrice"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 10
        Me.GridColumn5.Width = 40
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "规格型号"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn6.FieldName = "sizeModel"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 11
        Me.GridColumn6.Width = 114
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "英文品牌"
        Me.GridColumn7.FieldName = "enBrand"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 13
        Me.GridColumn7.Width = 66
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "简称"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn8.FieldName = "shortName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 12
        Me.GridColumn8.Width = 83
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "分类"
        Me.GridColumn9.FieldName = "category"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 14
        Me.GridColumn9.Width = 78
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "零售价"
        Me.GridColumn10.FieldName = "saleprice"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 15
        Me.GridColumn10.Width = 54
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "核价链接"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn11.FieldName = "link"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 16
        Me.GridColumn11.Width = 50
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.LabelControl24)
        Me.GroupControl2.Controls.Add(Me.relationStatusCb)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.recordIdTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.itemTitleTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.upcTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.skuTxt)
        Me.GroupControl2.Controls.Add(Me.searchBtn)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.recordItemNameTxt)
        Me.GroupControl2.Location = New System.Drawing.Point(14, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1145, 115)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "search"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(210, 35)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl24.TabIndex = 12
        Me.LabelControl24.Text = "关联状态："
        '
        'relationStatusCb
        '
        Me.relationStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.relationStatusCb.FormattingEnabled = True
        Me.relationStatusCb.Items.AddRange(New Object() {"", "No"})
        Me.relationStatusCb.Location = New System.Drawing.Point(273, 32)
        Me.relationStatusCb.Name = "relationStatusCb"
        Me.relationStatusCb.Size = New System.Drawing.Size(104, 21)
        Me.relationStatusCb.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(27, 33)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "备案id："
        '
        'recordIdTxt
        '
        Me.recordIdTxt.Location = New System.Drawing.Point(77, 30)
        Me.recordIdTxt.Name = "recordIdTxt"
        Me.recordIdTxt.Size = New System.Drawing.Size(127, 20)
        Me.recordIdTxt.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(589, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "产品标题："
        '
        'itemTitleTxt
        '
        Me.itemTitleTxt.Location = New System.Drawing.Point(655, 36)
        Me.itemTitleTxt.Name = "itemTitleTxt"
        Me.itemTitleTxt.Size = New System.Drawing.Size(127, 20)
        Me.itemTitleTxt.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(400, 64)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "UPC："
        '
        'upcTxt
        '
        Me.upcTxt.Location = New System.Drawing.Point(434, 62)
        Me.upcTxt.Name = "upcTxt"
        Me.upcTxt.Size = New System.Drawing.Size(127, 20)
        Me.upcTxt.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(400, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "sku："
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(434, 36)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Size = New System.Drawing.Size(127, 20)
        Me.skuTxt.TabIndex = 3
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(1008, 35)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(127, 57)
        Me.searchBtn.TabIndex = 2
        Me.searchBtn.Text = "查询"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 75)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "备案名称："
        '
        'recordItemNameTxt
        '
        Me.recordItemNameTxt.Location = New System.Drawing.Point(77, 72)
        Me.recordItemNameTxt.Name = "recordItemNameTxt"
        Me.recordItemNameTxt.Size = New System.Drawing.Size(127, 20)
        Me.recordItemNameTxt.TabIndex = 0
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.relationPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'relationPanel
        '
        Me.relationPanel.Controls.Add(Me.DockPanel1_Container)
        Me.relationPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.relationPanel.FloatLocation = New System.Drawing.Point(346, 177)
        Me.relationPanel.FloatSize = New System.Drawing.Size(839, 771)
        Me.relationPanel.ID = New System.Guid("5e7588b1-6277-4d68-9926-baa5b5c219bd")
        Me.relationPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.relationPanel.Name = "relationPanel"
        Me.relationPanel.OriginalSize = New System.Drawing.Size(931, 200)
        Me.relationPanel.SavedIndex = 0
        Me.relationPanel.Size = New System.Drawing.Size(839, 771)
        Me.relationPanel.Text = "海关申报数据关联"
        Me.relationPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl4)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl3)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(831, 743)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.seachSkuBtn)
        Me.GroupControl4.Controls.Add(Me.itemProductId)
        Me.GroupControl4.Controls.Add(Me.LabelControl15)
        Me.GroupControl4.Controls.Add(Me.itemTitleTxtt)
        Me.GroupControl4.Controls.Add(Me.LabelControl14)
        Me.GroupControl4.Controls.Add(Me.itemSkuTxt)
        Me.GroupControl4.Controls.Add(Me.LabelControl12)
        Me.GroupControl4.Controls.Add(Me.GroupControl5)
        Me.GroupControl4.Controls.Add(Me.itemUpcTxt)
        Me.GroupControl4.Controls.Add(Me.LabelControl13)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 285)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(820, 450)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "内部商品"
        '
        'seachSkuBtn
        '
        Me.seachSkuBtn.Image = CType(resources.GetObject("seachSkuBtn.Image"), System.Drawing.Image)
        Me.seachSkuBtn.Location = New System.Drawing.Point(743, 20)
        Me.seachSkuBtn.Name = "seachSkuBtn"
        Me.seachSkuBtn.Size = New System.Drawing.Size(58, 26)
        Me.seachSkuBtn.TabIndex = 32
        Me.seachSkuBtn.Text = "查询"
        '
        'itemProductId
        '
        Me.itemProductId.Location = New System.Drawing.Point(595, 23)
        Me.itemProductId.Name = "itemProductId"
        Me.itemProductId.Size = New System.Drawing.Size(116, 20)
        Me.itemProductId.TabIndex = 29
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(548, 27)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "产品id："
        '
        'itemTitleTxtt
        '
        Me.itemTitleTxtt.Location = New System.Drawing.Point(415, 24)
        Me.itemTitleTxtt.Name = "itemTitleTxtt"
        Me.itemTitleTxtt.Size = New System.Drawing.Size(127, 20)
        Me.itemTitleTxtt.TabIndex = 27
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(378, 26)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "Title："
        '
        'itemSkuTxt
        '
        Me.itemSkuTxt.Location = New System.Drawing.Point(237, 24)
        Me.itemSkuTxt.Name = "itemSkuTxt"
        Me.itemSkuTxt.Size = New System.Drawing.Size(127, 20)
        Me.itemSkuTxt.TabIndex = 25
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(200, 26)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "SKU："
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.GridControl2)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 49)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(801, 377)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "搜索结果"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(797, 355)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'itemUpcTxt
        '
        Me.itemUpcTxt.Location = New System.Drawing.Point(57, 24)
        Me.itemUpcTxt.Name = "itemUpcTxt"
        Me.itemUpcTxt.Size = New System.Drawing.Size(127, 20)
        Me.itemUpcTxt.TabIndex = 23
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(22, 27)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl13.TabIndex = 24
        Me.LabelControl13.Text = "UPC："
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.GroupControl6)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.GroupControl7)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(818, 276)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "关联"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(439, 146)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl22.TabIndex = 26
        Me.LabelControl22.Text = "<--"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LabelControl23)
        Me.GroupControl6.Controls.Add(Me.customRecordShortName)
        Me.GroupControl6.Controls.Add(Me.customRecordName)
        Me.GroupControl6.Controls.Add(Me.LabelControl11)
        Me.GroupControl6.Controls.Add(Me.LabelControl7)
        Me.GroupControl6.Controls.Add(Me.customRecordModel)
        Me.GroupControl6.Controls.Add(Me.customRecordCCprice)
        Me.GroupControl6.Controls.Add(Me.customRecordIdTxt)
        Me.GroupControl6.Controls.Add(Me.LabelControl10)
        Me.GroupControl6.Controls.Add(Me.LabelControl6)
        Me.GroupControl6.Controls.Add(Me.customRecordBcPrice)
        Me.GroupControl6.Controls.Add(Me.LabelControl8)
        Me.GroupControl6.Controls.Add(Me.LabelControl9)
        Me.GroupControl6.Controls.Add(Me.customRecordSku)
        Me.GroupControl6.Location = New System.Drawing.Point(5, 22)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(423, 248)
        Me.GroupControl6.TabIndex = 23
        Me.GroupControl6.Text = "备案信息"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(21, 210)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl23.TabIndex = 24
        Me.LabelControl23.Text = "简称："
        '
        'customRecordShortName
        '
        Me.customRecordShortName.Location = New System.Drawing.Point(71, 207)
        Me.customRecordShortName.Name = "customRecordShortName"
        Me.customRecordShortName.Properties.ReadOnly = True
        Me.customRecordShortName.Size = New System.Drawing.Size(168, 20)
        Me.customRecordShortName.TabIndex = 23
        '
        'customRecordName
        '
        Me.customRecordName.Location = New System.Drawing.Point(71, 47)
        Me.customRecordName.Name = "customRecordName"
        Me.customRecordName.Properties.ReadOnly = True
        Me.customRecordName.Size = New System.Drawing.Size(168, 50)
        Me.customRecordName.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(5, 184)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "规格型号："
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(13, 49)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "名称："
        '
        'customRecordModel
        '
        Me.customRecordModel.Location = New System.Drawing.Point(71, 181)
        Me.customRecordModel.Name = "customRecordModel"
        Me.customRecordModel.Properties.ReadOnly = True
        Me.customRecordModel.Size = New System.Drawing.Size(168, 20)
        Me.customRecordModel.TabIndex = 11
        '
        'customRecordCCprice
        '
        Me.customRecordCCprice.Location = New System.Drawing.Point(71, 155)
        Me.customRecordCCprice.Name = "customRecordCCprice"
        Me.customRecordCCprice.Properties.ReadOnly = True
        Me.customRecordCCprice.Size = New System.Drawing.Size(168, 20)
        Me.customRecordCCprice.TabIndex = 19
        '
        'customRecordIdTxt
        '
        Me.customRecordIdTxt.Location = New System.Drawing.Point(71, 23)
        Me.customRecordIdTxt.Name = "customRecordIdTxt"
        Me.customRecordIdTxt.Properties.ReadOnly = True
        Me.customRecordIdTxt.Size = New System.Drawing.Size(168, 20)
        Me.customRecordIdTxt.TabIndex = 13
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(5, 158)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl10.TabIndex = 20
        Me.LabelControl10.Text = "CC单价"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(13, 26)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl6.TabIndex = 14
        Me.LabelControl6.Text = "备案id："
        '
        'customRecordBcPrice
        '
        Me.customRecordBcPrice.Location = New System.Drawing.Point(71, 129)
        Me.customRecordBcPrice.Name = "customRecordBcPrice"
        Me.customRecordBcPrice.Properties.ReadOnly = True
        Me.customRecordBcPrice.Size = New System.Drawing.Size(168, 20)
        Me.customRecordBcPrice.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(5, 106)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "备案sku："
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(5, 132)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "BC单价"
        '
        'customRecordSku
        '
        Me.customRecordSku.Location = New System.Drawing.Point(71, 103)
        Me.customRecordSku.Name = "customRecordSku"
        Me.customRecordSku.Properties.ReadOnly = True
        Me.customRecordSku.Size = New System.Drawing.Size(168, 20)
        Me.customRecordSku.TabIndex = 15
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(440, 129)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl18.TabIndex = 25
        Me.LabelControl18.Text = "-->"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.innerSkuTxt)
        Me.GroupControl7.Controls.Add(Me.autoFresh)
        Me.GroupControl7.Controls.Add(Me.relateBtn)
        Me.GroupControl7.Controls.Add(Me.LabelControl16)
        Me.GroupControl7.Controls.Add(Me.skuSizeTxt)
        Me.GroupControl7.Controls.Add(Me.skuItemTitleTxt)
        Me.GroupControl7.Controls.Add(Me.LabelControl17)
        Me.GroupControl7.Controls.Add(Me.LabelControl19)
        Me.GroupControl7.Controls.Add(Me.skuModelTxt)
        Me.GroupControl7.Controls.Add(Me.LabelControl20)
        Me.GroupControl7.Controls.Add(Me.LabelControl21)
        Me.GroupControl7.Controls.Add(Me.skuColorTxt)
        Me.GroupControl7.Location = New System.Drawing.Point(459, 23)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(347, 248)
        Me.GroupControl7.TabIndex = 24
        Me.GroupControl7.Text = "SKU信息"
        '
        'innerSkuTxt
        '
        Me.innerSkuTxt.Location = New System.Drawing.Point(52, 24)
        Me.innerSkuTxt.Name = "innerSkuTxt"
        Me.innerSkuTxt.Size = New System.Drawing.Size(267, 56)
        Me.innerSkuTxt.TabIndex = 33
        '
        'autoFresh
        '
        Me.autoFresh.AutoSize = True
        Me.autoFresh.Location = New System.Drawing.Point(171, 226)
        Me.autoFresh.Name = "autoFresh"
        Me.autoFresh.Size = New System.Drawing.Size(74, 17)
        Me.autoFresh.TabIndex = 32
        Me.autoFresh.Text = "自动刷新"
        Me.autoFresh.UseVisualStyleBackColor = True
        '
        'relateBtn
        '
        Me.relateBtn.Image = CType(resources.GetObject("relateBtn.Image"), System.Drawing.Image)
        Me.relateBtn.Location = New System.Drawing.Point(256, 204)
        Me.relateBtn.Name = "relateBtn"
        Me.relateBtn.Size = New System.Drawing.Size(86, 39)
        Me.relateBtn.TabIndex = 31
        Me.relateBtn.Text = "关联"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(10, 154)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl16.TabIndex = 23
        Me.LabelControl16.Text = "尺寸："
        '
        'skuSizeTxt
        '
        Me.skuSizeTxt.Location = New System.Drawing.Point(52, 151)
        Me.skuSizeTxt.Name = "skuSizeTxt"
        Me.skuSizeTxt.Properties.ReadOnly = True
        Me.skuSizeTxt.Size = New System.Drawing.Size(127, 20)
        Me.skuSizeTxt.TabIndex = 22
        '
        'skuItemTitleTxt
        '
        Me.skuItemTitleTxt.Location = New System.Drawing.Point(52, 82)
        Me.skuItemTitleTxt.Name = "skuItemTitleTxt"
        Me.skuItemTitleTxt.Properties.ReadOnly = True
        Me.skuItemTitleTxt.Size = New System.Drawing.Size(267, 37)
        Me.skuItemTitleTxt.TabIndex = 21
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(10, 84)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl17.TabIndex = 12
        Me.LabelControl17.Text = "商品："
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(10, 24)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl19.TabIndex = 14
        Me.LabelControl19.Text = "sku："
        '
        'skuModelTxt
        '
        Me.skuModelTxt.Location = New System.Drawing.Point(52, 181)
        Me.skuModelTxt.Name = "skuModelTxt"
        Me.skuModelTxt.Properties.ReadOnly = True
        Me.skuModelTxt.Size = New System.Drawing.Size(127, 20)
        Me.skuModelTxt.TabIndex = 17
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(5, 128)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl20.TabIndex = 16
        Me.LabelControl20.Text = "颜色："
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(10, 184)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl21.TabIndex = 18
        Me.LabelControl21.Text = "型号："
        '
        'skuColorTxt
        '
        Me.skuColorTxt.Location = New System.Drawing.Point(52, 125)
        Me.skuColorTxt.Name = "skuColorTxt"
        Me.skuColorTxt.Properties.ReadOnly = True
        Me.skuColorTxt.Size = New System.Drawing.Size(127, 20)
        Me.skuColorTxt.TabIndex = 15
        '
        'customRecordProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1161, 777)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "customRecordProducts"
        Me.Text = "customRecordProducts"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.recordIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.recordItemNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.relationPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.itemProductId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemTitleTxtt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemUpcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.customRecordShortName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordCCprice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordBcPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customRecordSku.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.innerSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuSizeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuItemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuModelTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuColorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents recordItemNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents itemTitleTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents upcTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents recordIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 关联skuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents customRecordName As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents customRecordModel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents customRecordCCprice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents customRecordIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents customRecordBcPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents customRecordSku As DevExpress.XtraEditors.TextEdit
    Friend WithEvents relationPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents itemProductId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents itemTitleTxtt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents itemSkuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents itemUpcTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents relateBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuSizeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents skuItemTitleTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuModelTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuColorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents customRecordShortName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents relationStatusCb As System.Windows.Forms.ComboBox
    Friend WithEvents seachSkuBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents autoFresh As System.Windows.Forms.CheckBox
    Friend WithEvents innerSkuTxt As DevExpress.XtraEditors.MemoEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prePrintLabel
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prePrintLabel))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem1 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTipSeparatorItem2 As DevExpress.Utils.ToolTipSeparatorItem = New DevExpress.Utils.ToolTipSeparatorItem()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.oIdTxt = New System.Windows.Forms.TextBox()
        Me.typeCe = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.osTxt = New System.Windows.Forms.Label()
        Me.msgBoxTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.msgCb = New DevExpress.XtraEditors.CheckEdit()
        Me.orderGoodsDgv = New DevExpress.XtraGrid.GridControl()
        Me.goodsGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.imageCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.printBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.costTxt = New System.Windows.Forms.TextBox()
        Me.shipSeviceList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbTxt = New DevExpress.XtraEditors.TextEdit()
        Me.heightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LenthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.packListCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.carrierSelect = New DevExpress.XtraEditors.CheckEdit()
        Me.signCe = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cstTxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TrackingNumberTxt = New System.Windows.Forms.TextBox()
        Me.mppBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.warningPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.warningTxt = New System.Windows.Forms.Label()
        Me.warningImg = New System.Windows.Forms.PictureBox()
        CType(Me.typeCe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.msgBoxTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderGoodsDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goodsGv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.shipSeviceList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierSelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signCe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.warningPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.warningImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "orderId:"
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(86, 13)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Size = New System.Drawing.Size(149, 21)
        Me.oIdTxt.TabIndex = 1
        '
        'typeCe
        '
        Me.typeCe.Location = New System.Drawing.Point(83, 89)
        Me.typeCe.Name = "typeCe"
        Me.typeCe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.typeCe.Properties.Appearance.Options.UseFont = True
        Me.typeCe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.typeCe.Properties.Items.AddRange(New Object() {"Out of Stock", "Missing Information", "Normal"})
        Me.typeCe.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.typeCe.Size = New System.Drawing.Size(224, 32)
        Me.typeCe.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "reason:"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.osTxt)
        Me.PanelControl1.Controls.Add(Me.msgBoxTxt)
        Me.PanelControl1.Controls.Add(Me.msgCb)
        Me.PanelControl1.Controls.Add(Me.typeCe)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 44)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1127, 145)
        Me.PanelControl1.TabIndex = 9
        '
        'osTxt
        '
        Me.osTxt.AutoSize = True
        Me.osTxt.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.osTxt.Location = New System.Drawing.Point(80, 44)
        Me.osTxt.Name = "osTxt"
        Me.osTxt.Size = New System.Drawing.Size(122, 23)
        Me.osTxt.TabIndex = 11
        Me.osTxt.Text = "orderStatus"
        '
        'msgBoxTxt
        '
        Me.msgBoxTxt.Location = New System.Drawing.Point(682, 36)
        Me.msgBoxTxt.Name = "msgBoxTxt"
        Me.msgBoxTxt.Size = New System.Drawing.Size(399, 104)
        Me.msgBoxTxt.TabIndex = 10
        Me.msgBoxTxt.Visible = False
        '
        'msgCb
        '
        Me.msgCb.Location = New System.Drawing.Point(510, 35)
        Me.msgCb.Name = "msgCb"
        Me.msgCb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgCb.Properties.Appearance.Options.UseFont = True
        Me.msgCb.Properties.Caption = "SEND Msg to Buyer"
        Me.msgCb.Size = New System.Drawing.Size(166, 22)
        Me.msgCb.TabIndex = 9
        Me.msgCb.Visible = False
        '
        'orderGoodsDgv
        '
        Me.orderGoodsDgv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.orderGoodsDgv.Location = New System.Drawing.Point(3, 211)
        Me.orderGoodsDgv.MainView = Me.goodsGv
        Me.orderGoodsDgv.Name = "orderGoodsDgv"
        Me.orderGoodsDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1})
        Me.orderGoodsDgv.Size = New System.Drawing.Size(1146, 284)
        Me.orderGoodsDgv.TabIndex = 6
        Me.orderGoodsDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.goodsGv})
        '
        'goodsGv
        '
        Me.goodsGv.Appearance.EvenRow.BackColor = System.Drawing.Color.LightBlue
        Me.goodsGv.Appearance.EvenRow.Options.UseBackColor = True
        Me.goodsGv.Appearance.OddRow.BackColor = System.Drawing.Color.MistyRose
        Me.goodsGv.Appearance.OddRow.Options.UseBackColor = True
        Me.goodsGv.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.goodsGv.Appearance.Row.Options.UseFont = True
        Me.goodsGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.imageCol, Me.GridColumn9, Me.GridColumn22, Me.GridColumn20, Me.GridColumn21, Me.GridColumn1, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn23, Me.GridColumn55})
        Me.goodsGv.GridControl = Me.orderGoodsDgv
        Me.goodsGv.Name = "goodsGv"
        Me.goodsGv.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.goodsGv.OptionsView.ShowFooter = True
        Me.goodsGv.OptionsView.ShowGroupPanel = False
        Me.goodsGv.RowHeight = 60
        '
        'imageCol
        '
        Me.imageCol.Caption = "image"
        Me.imageCol.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.imageCol.FieldName = "image"
        Me.imageCol.Name = "imageCol"
        Me.imageCol.Visible = True
        Me.imageCol.VisibleIndex = 1
        Me.imageCol.Width = 53
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "sku"
        Me.GridColumn9.FieldName = "sku"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "sku", "{0}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "upc"
        Me.GridColumn22.FieldName = "upc"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 5
        Me.GridColumn22.Width = 103
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "SentQty"
        Me.GridColumn20.FieldName = "hasSent"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        Me.GridColumn20.Width = 53
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridColumn21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn21.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn21.AppearanceCell.Options.UseFont = True
        Me.GridColumn21.Caption = "expectQty"
        Me.GridColumn21.FieldName = "expectQty"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "expectQty", "SUM={0:0.##}")})
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 2
        Me.GridColumn21.Width = 60
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.GridColumn1.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn1.Caption = "QtyAvailable"
        Me.GridColumn1.FieldName = "availableQty"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 89
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "name"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn11.FieldName = "enName"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        Me.GridColumn11.Width = 142
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "color"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn12.FieldName = "colorEN"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 8
        Me.GridColumn12.Width = 77
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "size"
        Me.GridColumn13.FieldName = "size"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 9
        Me.GridColumn13.Width = 56
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "imgPath"
        Me.GridColumn14.FieldName = "imgPath"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Width = 76
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "weight"
        Me.GridColumn15.FieldName = "weight"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 11
        Me.GridColumn15.Width = 53
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "ispack"
        Me.GridColumn16.FieldName = "ispack"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "isCustom"
        Me.GridColumn17.FieldName = "isCustom"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "note"
        Me.GridColumn18.FieldName = "note"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Width = 91
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "inventory"
        Me.GridColumn19.FieldName = "inventory"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 10
        Me.GridColumn19.Width = 62
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "fromOrderId"
        Me.GridColumn23.FieldName = "fromOrderId"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        Me.GridColumn23.Width = 72
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "location"
        Me.GridColumn55.FieldName = "locationId"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 6
        Me.GridColumn55.Width = 106
        '
        'printBtn
        '
        Me.printBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printBtn.Image = CType(resources.GetObject("printBtn.Image"), System.Drawing.Image)
        Me.printBtn.Location = New System.Drawing.Point(976, 608)
        Me.printBtn.Name = "printBtn"
        Me.printBtn.Size = New System.Drawing.Size(123, 56)
        Me.printBtn.TabIndex = 10
        Me.printBtn.Text = "prePrint"
        Me.printBtn.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.costTxt)
        Me.GroupBox1.Controls.Add(Me.shipSeviceList)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.lbTxt)
        Me.GroupBox1.Controls.Add(Me.heightTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.widthTxt)
        Me.GroupBox1.Controls.Add(Me.ozTxt)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.LenthTxt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 515)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(626, 158)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Package"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(452, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 39)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "$"
        '
        'costTxt
        '
        Me.costTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.costTxt.Location = New System.Drawing.Point(340, 93)
        Me.costTxt.Name = "costTxt"
        Me.costTxt.Size = New System.Drawing.Size(100, 47)
        Me.costTxt.TabIndex = 108
        '
        'shipSeviceList
        '
        Me.shipSeviceList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shipSeviceList.EditValue = "\"
        Me.shipSeviceList.Location = New System.Drawing.Point(340, 44)
        Me.shipSeviceList.Name = "shipSeviceList"
        Me.shipSeviceList.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shipSeviceList.Properties.Appearance.Options.UseFont = True
        Me.shipSeviceList.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.shipSeviceList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.shipSeviceList.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.shipSeviceList.Properties.ContextImage = CType(resources.GetObject("shipSeviceList.Properties.ContextImage"), System.Drawing.Image)
        Me.shipSeviceList.Properties.NullText = "Shipping Service"
        Me.shipSeviceList.Properties.View = Me.GridView8
        Me.shipSeviceList.Size = New System.Drawing.Size(257, 36)
        Me.shipSeviceList.TabIndex = 107
        '
        'GridView8
        '
        Me.GridView8.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.YellowGreen
        Me.GridView8.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView8.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.Appearance.Row.Options.UseFont = True
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn57, Me.GridColumn58, Me.GridColumn2, Me.GridColumn61, Me.GridColumn60, Me.GridColumn59, Me.GridColumn3})
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsEditForm.PopupEditFormWidth = 1500
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "carrierId"
        Me.GridColumn57.CustomizationCaption = "id"
        Me.GridColumn57.FieldName = "carrierId"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 0
        Me.GridColumn57.Width = 52
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "carrierName"
        Me.GridColumn58.FieldName = "carrierName"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 1
        Me.GridColumn58.Width = 150
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "ParcelTypeName"
        Me.GridColumn2.FieldName = "ParcelTypeName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Price"
        Me.GridColumn61.FieldName = "ourRate"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.ReadOnly = True
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 3
        Me.GridColumn61.Width = 42
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Description"
        Me.GridColumn60.FieldName = "detail"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 4
        Me.GridColumn60.Width = 76
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "speed"
        Me.GridColumn59.FieldName = "serviceLevel"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 5
        Me.GridColumn59.Width = 64
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "remote"
        Me.GridColumn3.FieldName = "remote"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(223, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "(INCH)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(149, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 14)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "x"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(71, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 14)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "x"
        '
        'lbTxt
        '
        Me.lbTxt.EditValue = "0"
        Me.lbTxt.Location = New System.Drawing.Point(14, 90)
        Me.lbTxt.Name = "lbTxt"
        Me.lbTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lbTxt.Properties.Appearance.Options.UseFont = True
        Me.lbTxt.Properties.Appearance.Options.UseForeColor = True
        Me.lbTxt.Properties.Appearance.Options.UseTextOptions = True
        Me.lbTxt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbTxt.Properties.Mask.EditMask = "d"
        Me.lbTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.lbTxt.Properties.ReadOnly = True
        Me.lbTxt.Size = New System.Drawing.Size(47, 32)
        Me.lbTxt.TabIndex = 48
        '
        'heightTxt
        '
        Me.heightTxt.EditValue = "0"
        Me.heightTxt.Location = New System.Drawing.Point(175, 60)
        Me.heightTxt.Name = "heightTxt"
        Me.heightTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heightTxt.Properties.Appearance.Options.UseFont = True
        Me.heightTxt.Properties.Appearance.Options.UseTextOptions = True
        Me.heightTxt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.heightTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.heightTxt.Properties.Mask.EditMask = "#0.00"
        Me.heightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.heightTxt.Properties.Mask.ShowPlaceHolders = False
        Me.heightTxt.Properties.ReadOnly = True
        Me.heightTxt.Size = New System.Drawing.Size(47, 26)
        Me.heightTxt.TabIndex = 52
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(62, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 24)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "lbs"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(35, 40)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 19)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "L"
        '
        'widthTxt
        '
        Me.widthTxt.EditValue = "0"
        Me.widthTxt.Location = New System.Drawing.Point(97, 60)
        Me.widthTxt.Name = "widthTxt"
        Me.widthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthTxt.Properties.Appearance.Options.UseFont = True
        Me.widthTxt.Properties.Appearance.Options.UseTextOptions = True
        Me.widthTxt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.widthTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.widthTxt.Properties.Mask.EditMask = "#0.00"
        Me.widthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.widthTxt.Properties.ReadOnly = True
        Me.widthTxt.Size = New System.Drawing.Size(47, 26)
        Me.widthTxt.TabIndex = 51
        '
        'ozTxt
        '
        Me.ozTxt.EditValue = "0"
        Me.ozTxt.Location = New System.Drawing.Point(98, 92)
        Me.ozTxt.Name = "ozTxt"
        Me.ozTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ozTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ozTxt.Properties.Appearance.Options.UseFont = True
        Me.ozTxt.Properties.Appearance.Options.UseForeColor = True
        Me.ozTxt.Properties.Appearance.Options.UseTextOptions = True
        Me.ozTxt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ozTxt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ozTxt.Properties.Mask.BeepOnError = True
        Me.ozTxt.Properties.Mask.EditMask = "f"
        Me.ozTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ozTxt.Properties.ReadOnly = True
        Me.ozTxt.Size = New System.Drawing.Size(47, 32)
        Me.ozTxt.TabIndex = 49
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(103, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 19)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "W"
        '
        'LenthTxt
        '
        Me.LenthTxt.EditValue = "0"
        Me.LenthTxt.Location = New System.Drawing.Point(14, 60)
        Me.LenthTxt.Name = "LenthTxt"
        Me.LenthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LenthTxt.Properties.Appearance.Options.UseFont = True
        Me.LenthTxt.Properties.Appearance.Options.UseTextOptions = True
        Me.LenthTxt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LenthTxt.Properties.Mask.EditMask = "#0.00"
        Me.LenthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.LenthTxt.Properties.ReadOnly = True
        Me.LenthTxt.Size = New System.Drawing.Size(47, 26)
        Me.LenthTxt.TabIndex = 50
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(147, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 24)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "oz."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(193, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 19)
        Me.Label14.TabIndex = 82
        Me.Label14.Text = "H"
        '
        'packListCheck
        '
        Me.packListCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.packListCheck.Location = New System.Drawing.Point(974, 540)
        Me.packListCheck.Name = "packListCheck"
        Me.packListCheck.Properties.Caption = "PrintPackList"
        Me.packListCheck.Size = New System.Drawing.Size(98, 19)
        Me.packListCheck.TabIndex = 102
        '
        'carrierSelect
        '
        Me.carrierSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.carrierSelect.Location = New System.Drawing.Point(976, 515)
        Me.carrierSelect.Name = "carrierSelect"
        Me.carrierSelect.Properties.Caption = "AddShippingRule"
        Me.carrierSelect.Size = New System.Drawing.Size(108, 19)
        ToolTipTitleItem1.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = CType(resources.GetObject("ToolTipTitleItem5.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Add selected carrier for specific products"
        ToolTipItem1.Appearance.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = CType(resources.GetObject("ToolTipItem3.Image"), System.Drawing.Image)
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Add to shipping rules means all order with specific products in this order will a" & _
            "utomatic select this shipping service in the future."
        ToolTipTitleItem2.Appearance.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        ToolTipTitleItem2.Appearance.Options.UseImage = True
        ToolTipTitleItem2.Image = CType(resources.GetObject("ToolTipTitleItem6.Image"), System.Drawing.Image)
        ToolTipTitleItem2.LeftIndent = 6
        ToolTipTitleItem2.Text = "you can check it,if you think all other packages with the product(s) in this orde" & _
            "r  need to ship with this carrier"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.Items.Add(ToolTipSeparatorItem1)
        SuperToolTip1.Items.Add(ToolTipTitleItem2)
        Me.carrierSelect.SuperTip = SuperToolTip1
        Me.carrierSelect.TabIndex = 105
        '
        'signCe
        '
        Me.signCe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.signCe.Location = New System.Drawing.Point(974, 565)
        Me.signCe.Name = "signCe"
        Me.signCe.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.signCe.Properties.Appearance.Options.UseForeColor = True
        Me.signCe.Properties.Caption = "Signature required(extra fee)"
        Me.signCe.Size = New System.Drawing.Size(175, 19)
        ToolTipTitleItem3.Appearance.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        ToolTipTitleItem3.Appearance.Options.UseImage = True
        ToolTipTitleItem3.Image = CType(resources.GetObject("ToolTipTitleItem1.Image"), System.Drawing.Image)
        ToolTipTitleItem3.Text = "Add selected carrier for specific products"
        ToolTipItem2.Appearance.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ToolTipItem2.Appearance.Options.UseImage = True
        ToolTipItem2.Image = CType(resources.GetObject("ToolTipItem1.Image"), System.Drawing.Image)
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Add to shipping rules means all order with specific products in this order will a" & _
            "utomatic select this shipping service in the future."
        ToolTipTitleItem4.Appearance.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        ToolTipTitleItem4.Appearance.Options.UseImage = True
        ToolTipTitleItem4.Image = CType(resources.GetObject("ToolTipTitleItem2.Image"), System.Drawing.Image)
        ToolTipTitleItem4.LeftIndent = 6
        ToolTipTitleItem4.Text = "you can check it,if you think all other packages with the product(s) in this orde" & _
            "r  need to ship with this carrier"
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.Items.Add(ToolTipSeparatorItem2)
        SuperToolTip2.Items.Add(ToolTipTitleItem4)
        Me.signCe.SuperTip = SuperToolTip2
        Me.signCe.TabIndex = 106
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cstTxt)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TrackingNumberTxt)
        Me.GroupBox2.Location = New System.Drawing.Point(652, 518)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 155)
        Me.GroupBox2.TabIndex = 107
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "trackingInforamtion"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Orange
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(165, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 19)
        Me.Label8.TabIndex = 112
        Me.Label8.Text = "$"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Orange
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(9, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 19)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "cost:"
        '
        'cstTxt
        '
        Me.cstTxt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cstTxt.ForeColor = System.Drawing.Color.Red
        Me.cstTxt.Location = New System.Drawing.Point(58, 62)
        Me.cstTxt.Name = "cstTxt"
        Me.cstTxt.Size = New System.Drawing.Size(101, 27)
        Me.cstTxt.TabIndex = 110
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "trackNum:"
        '
        'TrackingNumberTxt
        '
        Me.TrackingNumberTxt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackingNumberTxt.Location = New System.Drawing.Point(58, 25)
        Me.TrackingNumberTxt.Name = "TrackingNumberTxt"
        Me.TrackingNumberTxt.Size = New System.Drawing.Size(254, 23)
        Me.TrackingNumberTxt.TabIndex = 108
        '
        'mppBtn
        '
        Me.mppBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mppBtn.Image = CType(resources.GetObject("mppBtn.Image"), System.Drawing.Image)
        Me.mppBtn.Location = New System.Drawing.Point(976, 608)
        Me.mppBtn.Name = "mppBtn"
        Me.mppBtn.Size = New System.Drawing.Size(124, 56)
        Me.mppBtn.TabIndex = 108
        Me.mppBtn.Text = "Mark As PrePrint"
        Me.mppBtn.Visible = False
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.warningPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'warningPnl
        '
        Me.warningPnl.Controls.Add(Me.DockPanel1_Container)
        Me.warningPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.warningPnl.FloatLocation = New System.Drawing.Point(548, 248)
        Me.warningPnl.FloatSize = New System.Drawing.Size(675, 444)
        Me.warningPnl.ID = New System.Guid("cedd09d4-02f8-42ba-9e58-bfe3813cf1a6")
        Me.warningPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.warningPnl.Name = "warningPnl"
        Me.warningPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.warningPnl.SavedIndex = 0
        Me.warningPnl.Size = New System.Drawing.Size(675, 444)
        Me.warningPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.warningTxt)
        Me.DockPanel1_Container.Controls.Add(Me.warningImg)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(667, 416)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'warningTxt
        '
        Me.warningTxt.AutoSize = True
        Me.warningTxt.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.warningTxt.ForeColor = System.Drawing.Color.Red
        Me.warningTxt.Location = New System.Drawing.Point(43, 320)
        Me.warningTxt.Name = "warningTxt"
        Me.warningTxt.Size = New System.Drawing.Size(218, 77)
        Me.warningTxt.TabIndex = 1
        Me.warningTxt.Text = "Label2"
        '
        'warningImg
        '
        Me.warningImg.Dock = System.Windows.Forms.DockStyle.Top
        Me.warningImg.Location = New System.Drawing.Point(0, 0)
        Me.warningImg.Name = "warningImg"
        Me.warningImg.Size = New System.Drawing.Size(667, 300)
        Me.warningImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.warningImg.TabIndex = 0
        Me.warningImg.TabStop = False
        '
        'prePrintLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.mppBtn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.signCe)
        Me.Controls.Add(Me.carrierSelect)
        Me.Controls.Add(Me.packListCheck)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.printBtn)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.orderGoodsDgv)
        Me.Controls.Add(Me.oIdTxt)
        Me.Controls.Add(Me.Label1)
        Me.Name = "prePrintLabel"
        Me.Size = New System.Drawing.Size(1149, 676)
        CType(Me.typeCe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.msgBoxTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderGoodsDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goodsGv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.shipSeviceList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LenthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.packListCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signCe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.warningPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.warningImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents oIdTxt As TextBox
    Friend WithEvents typeCe As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents msgCb As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents orderGoodsDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents goodsGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents imageCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msgBoxTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents printBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents heightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents widthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ozTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LenthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents shipSeviceList As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents costTxt As TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents packListCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents carrierSelect As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents signCe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TrackingNumberTxt As TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cstTxt As TextBox
    Friend WithEvents mppBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents osTxt As System.Windows.Forms.Label
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents warningPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents warningImg As PictureBox
    Friend WithEvents warningTxt As System.Windows.Forms.Label
End Class

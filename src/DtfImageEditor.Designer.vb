Partial Class DtfImageEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DtfImageEditor))
        Me.DtfDesigner1 = New dtfDesigner()
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.loadImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.pathTxt = New DevExpress.XtraEditors.TextEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.clearBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addToPriceList = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.widthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hTxtLb = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.qtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.customerInfoTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchCustomerBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.customerInfoPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.customInfoDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.customerFilepathTxt = New DevExpress.XtraEditors.TextEdit()
        Me.openFolderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.reloadBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveAllDesignBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.generateImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveFormulaBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.maxWidthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.valrodexLogoShowCb = New System.Windows.Forms.CheckBox()
        Me.openFormula = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.deleteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.idtxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.recalculateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.printFileNameCb = New System.Windows.Forms.CheckBox()
        Me.onSingleDeisgnCb = New System.Windows.Forms.CheckBox()
        Me.soldDTFBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.poTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.yGapTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.fileNameBardCodeCb = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.rtpCb = New System.Windows.Forms.CheckBox()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pasteUrlImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.nEditCb = New System.Windows.Forms.CheckBox()
        Me.headerCb = New System.Windows.Forms.CheckBox()
        Me.previewBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.customBgSelectCpe = New DevExpress.XtraEditors.ColorPickEdit()
        Me.addAllBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ttCheck = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.singleMaxHeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.imgLoadingPnl = New DevExpress.XtraWaitForm.ProgressPanel()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        CType(Me.pathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customerInfoTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.customerInfoPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.customInfoDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customerFilepathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxWidthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yGapTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.singleMaxHeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtfDesigner1
        '
        Me.DtfDesigner1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DtfDesigner1.Location = New System.Drawing.Point(1042, 3)
        Me.DtfDesigner1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DtfDesigner1.Name = "DtfDesigner1"
        Me.DtfDesigner1.Size = New System.Drawing.Size(838, 850)
        Me.DtfDesigner1.TabIndex = 0
        '
        'GalleryControl1
        '
        Me.GalleryControl1.AllowDrop = True
        Me.GalleryControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GalleryControl1.DesignGalleryGroupIndex = 0
        Me.GalleryControl1.DesignGalleryItemIndex = 0
        Me.GalleryControl1.Gallery.Appearance.ItemCaptionAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GalleryControl1.Gallery.Appearance.ItemCaptionAppearance.Pressed.ForeColor = System.Drawing.Color.Red
        Me.GalleryControl1.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.GalleryControl1.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseForeColor = True
        Me.GalleryControl1.Gallery.ColumnCount = 4
        Me.GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.GalleryControl1.Gallery.MaxItemWidth = 200
        Me.GalleryControl1.Gallery.RowCount = 4
        Me.GalleryControl1.Gallery.ShowGroupCaption = False
        Me.GalleryControl1.Gallery.ShowItemText = True
        Me.GalleryControl1.Location = New System.Drawing.Point(8, 118)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(1017, 320)
        Me.GalleryControl1.TabIndex = 1
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(996, 316)
        '
        'loadImgBtn
        '
        Me.loadImgBtn.Image = CType(resources.GetObject("loadImgBtn.Image"), System.Drawing.Image)
        Me.loadImgBtn.Location = New System.Drawing.Point(481, 79)
        Me.loadImgBtn.Name = "loadImgBtn"
        Me.loadImgBtn.Size = New System.Drawing.Size(25, 25)
        Me.loadImgBtn.TabIndex = 2
        '
        'pathTxt
        '
        Me.pathTxt.Location = New System.Drawing.Point(79, 84)
        Me.pathTxt.Name = "pathTxt"
        Me.pathTxt.Size = New System.Drawing.Size(332, 20)
        Me.pathTxt.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'clearBtn
        '
        Me.clearBtn.Image = CType(resources.GetObject("clearBtn.Image"), System.Drawing.Image)
        Me.clearBtn.Location = New System.Drawing.Point(6, 443)
        Me.clearBtn.Name = "clearBtn"
        Me.clearBtn.Size = New System.Drawing.Size(74, 25)
        Me.clearBtn.TabIndex = 4
        Me.clearBtn.Text = "Clear All"
        '
        'addToPriceList
        '
        Me.addToPriceList.Enabled = False
        Me.addToPriceList.Image = CType(resources.GetObject("addToPriceList.Image"), System.Drawing.Image)
        Me.addToPriceList.Location = New System.Drawing.Point(532, 441)
        Me.addToPriceList.Name = "addToPriceList"
        Me.addToPriceList.Size = New System.Drawing.Size(25, 28)
        Me.addToPriceList.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(166, 445)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "width:"
        '
        'widthTxt
        '
        Me.widthTxt.EditValue = "12.5"
        Me.widthTxt.Location = New System.Drawing.Point(222, 442)
        Me.widthTxt.Name = "widthTxt"
        Me.widthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.widthTxt.Properties.Appearance.Options.UseFont = True
        Me.widthTxt.Properties.Mask.EditMask = "(([1-9]{1}\d*)|(0{1}))(\.\d{1,2})?"
        Me.widthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.widthTxt.Size = New System.Drawing.Size(50, 26)
        Me.widthTxt.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(278, 445)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Height:"
        '
        'hTxtLb
        '
        Me.hTxtLb.AutoSize = True
        Me.hTxtLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hTxtLb.ForeColor = System.Drawing.Color.Red
        Me.hTxtLb.Location = New System.Drawing.Point(343, 445)
        Me.hTxtLb.Name = "hTxtLb"
        Me.hTxtLb.Size = New System.Drawing.Size(0, 20)
        Me.hTxtLb.TabIndex = 9
        Me.hTxtLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Location = New System.Drawing.Point(10, 477)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1015, 294)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteRowToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 26)
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn9, Me.GridColumn4, Me.GridColumn6, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "file Name"
        Me.GridColumn1.FieldName = "fileName"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 158
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "printWidth"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "printWidth"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 79
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "print Height"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "printHeight"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Quantity"
        Me.GridColumn4.FieldName = "quantity"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "quantity", "SUM={0:0.##}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 114
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "subLength"
        Me.GridColumn6.FieldName = "subLength"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "subLength", "SUM={0:0.##}")})
        Me.GridColumn6.UnboundExpression = "Round([printHeight] * [quantity], 2)"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 144
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "path"
        Me.GridColumn5.FieldName = "path"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Width = 104
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "rotate"
        Me.GridColumn7.FieldName = "rotate"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 37
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "ratio"
        Me.GridColumn8.FieldName = "imageRatio"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 6
        Me.GridColumn8.Width = 87
        '
        'qtyTxt
        '
        Me.qtyTxt.EditValue = "1"
        Me.qtyTxt.Location = New System.Drawing.Point(476, 442)
        Me.qtyTxt.Name = "qtyTxt"
        Me.qtyTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtyTxt.Properties.Appearance.Options.UseFont = True
        Me.qtyTxt.Size = New System.Drawing.Size(50, 26)
        Me.qtyTxt.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(398, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Copie(s):"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(450, 79)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(25, 25)
        Me.SimpleButton1.TabIndex = 13
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(10, 778)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(94, 25)
        Me.SimpleButton2.TabIndex = 14
        Me.SimpleButton2.Text = "Clear All"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Design Files:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 16)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Customer:"
        '
        'customerInfoTxt
        '
        Me.customerInfoTxt.Location = New System.Drawing.Point(82, 20)
        Me.customerInfoTxt.Name = "customerInfoTxt"
        Me.customerInfoTxt.Size = New System.Drawing.Size(174, 20)
        Me.customerInfoTxt.TabIndex = 19
        '
        'searchCustomerBtn
        '
        Me.searchCustomerBtn.Image = CType(resources.GetObject("searchCustomerBtn.Image"), System.Drawing.Image)
        Me.searchCustomerBtn.Location = New System.Drawing.Point(262, 18)
        Me.searchCustomerBtn.Name = "searchCustomerBtn"
        Me.searchCustomerBtn.Size = New System.Drawing.Size(25, 25)
        Me.searchCustomerBtn.TabIndex = 20
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.customerInfoPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'customerInfoPnl
        '
        Me.customerInfoPnl.Controls.Add(Me.DockPanel1_Container)
        Me.customerInfoPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.customerInfoPnl.FloatLocation = New System.Drawing.Point(478, 247)
        Me.customerInfoPnl.FloatSize = New System.Drawing.Size(772, 541)
        Me.customerInfoPnl.ID = New System.Guid("84c984d9-fb27-41a8-a877-274fc651909c")
        Me.customerInfoPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.customerInfoPnl.Name = "customerInfoPnl"
        Me.customerInfoPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.customerInfoPnl.SavedIndex = 0
        Me.customerInfoPnl.Size = New System.Drawing.Size(772, 541)
        Me.customerInfoPnl.Text = "customer Info"
        Me.customerInfoPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.customInfoDgv)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(764, 513)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'customInfoDgv
        '
        Me.customInfoDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.customInfoDgv.Location = New System.Drawing.Point(0, 0)
        Me.customInfoDgv.MainView = Me.GridView2
        Me.customInfoDgv.Name = "customInfoDgv"
        Me.customInfoDgv.Size = New System.Drawing.Size(764, 513)
        Me.customInfoDgv.TabIndex = 0
        Me.customInfoDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.customInfoDgv
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'customerFilepathTxt
        '
        Me.customerFilepathTxt.Location = New System.Drawing.Point(306, 22)
        Me.customerFilepathTxt.Name = "customerFilepathTxt"
        Me.customerFilepathTxt.Size = New System.Drawing.Size(318, 20)
        Me.customerFilepathTxt.TabIndex = 21
        '
        'openFolderBtn
        '
        Me.openFolderBtn.Image = CType(resources.GetObject("openFolderBtn.Image"), System.Drawing.Image)
        Me.openFolderBtn.Location = New System.Drawing.Point(633, 19)
        Me.openFolderBtn.Name = "openFolderBtn"
        Me.openFolderBtn.Size = New System.Drawing.Size(25, 25)
        Me.openFolderBtn.TabIndex = 22
        '
        'reloadBtn
        '
        Me.reloadBtn.Image = CType(resources.GetObject("reloadBtn.Image"), System.Drawing.Image)
        Me.reloadBtn.Location = New System.Drawing.Point(120, 443)
        Me.reloadBtn.Name = "reloadBtn"
        Me.reloadBtn.Size = New System.Drawing.Size(27, 25)
        Me.reloadBtn.TabIndex = 23
        '
        'saveAllDesignBtn
        '
        Me.saveAllDesignBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.saveAllDesignBtn.Enabled = False
        Me.saveAllDesignBtn.Image = CType(resources.GetObject("saveAllDesignBtn.Image"), System.Drawing.Image)
        Me.saveAllDesignBtn.Location = New System.Drawing.Point(933, 441)
        Me.saveAllDesignBtn.Name = "saveAllDesignBtn"
        Me.saveAllDesignBtn.Size = New System.Drawing.Size(92, 34)
        Me.saveAllDesignBtn.TabIndex = 24
        Me.saveAllDesignBtn.Text = "Save Designs"
        '
        'generateImgBtn
        '
        Me.generateImgBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.generateImgBtn.Image = CType(resources.GetObject("generateImgBtn.Image"), System.Drawing.Image)
        Me.generateImgBtn.Location = New System.Drawing.Point(943, 807)
        Me.generateImgBtn.Name = "generateImgBtn"
        Me.generateImgBtn.Size = New System.Drawing.Size(82, 34)
        Me.generateImgBtn.TabIndex = 25
        Me.generateImgBtn.Text = "Generate"
        '
        'saveFormulaBtn
        '
        Me.saveFormulaBtn.Image = CType(resources.GetObject("saveFormulaBtn.Image"), System.Drawing.Image)
        Me.saveFormulaBtn.Location = New System.Drawing.Point(107, 820)
        Me.saveFormulaBtn.Name = "saveFormulaBtn"
        Me.saveFormulaBtn.Size = New System.Drawing.Size(95, 25)
        Me.saveFormulaBtn.TabIndex = 26
        Me.saveFormulaBtn.Text = "Save Formula"
        '
        'maxWidthTxt
        '
        Me.maxWidthTxt.EditValue = "12.5"
        Me.maxWidthTxt.Location = New System.Drawing.Point(574, 799)
        Me.maxWidthTxt.Name = "maxWidthTxt"
        Me.maxWidthTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxWidthTxt.Properties.Appearance.Options.UseFont = True
        Me.maxWidthTxt.Properties.Mask.EditMask = "(([1-9]{1}\d*)|(0{1}))(\.\d{1,2})?"
        Me.maxWidthTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.maxWidthTxt.Size = New System.Drawing.Size(39, 22)
        Me.maxWidthTxt.TabIndex = 27
        '
        'valrodexLogoShowCb
        '
        Me.valrodexLogoShowCb.AutoSize = True
        Me.valrodexLogoShowCb.Checked = True
        Me.valrodexLogoShowCb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.valrodexLogoShowCb.Location = New System.Drawing.Point(514, 778)
        Me.valrodexLogoShowCb.Name = "valrodexLogoShowCb"
        Me.valrodexLogoShowCb.Size = New System.Drawing.Size(81, 17)
        Me.valrodexLogoShowCb.TabIndex = 28
        Me.valrodexLogoShowCb.Text = "VALRODEX LOGO"
        Me.valrodexLogoShowCb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.valrodexLogoShowCb.UseVisualStyleBackColor = True
        '
        'openFormula
        '
        Me.openFormula.Image = CType(resources.GetObject("openFormula.Image"), System.Drawing.Image)
        Me.openFormula.Location = New System.Drawing.Point(6, 820)
        Me.openFormula.Name = "openFormula"
        Me.openFormula.Size = New System.Drawing.Size(95, 25)
        Me.openFormula.TabIndex = 29
        Me.openFormula.Text = "Open Formula"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(499, 803)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 16)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Film Width:"
        '
        'deleteBtn
        '
        Me.deleteBtn.Image = CType(resources.GetObject("deleteBtn.Image"), System.Drawing.Image)
        Me.deleteBtn.Location = New System.Drawing.Point(85, 444)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(30, 23)
        Me.deleteBtn.TabIndex = 31
        '
        'idtxt
        '
        Me.idtxt.Location = New System.Drawing.Point(82, 54)
        Me.idtxt.Name = "idtxt"
        Me.idtxt.Properties.ReadOnly = True
        Me.idtxt.Size = New System.Drawing.Size(174, 20)
        Me.idtxt.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "ID:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Location = New System.Drawing.Point(630, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Tag = ""
        Me.Label8.Text = "(Barcode)"
        '
        'recalculateBtn
        '
        Me.recalculateBtn.Image = CType(resources.GetObject("recalculateBtn.Image"), System.Drawing.Image)
        Me.recalculateBtn.Location = New System.Drawing.Point(645, 799)
        Me.recalculateBtn.Name = "recalculateBtn"
        Me.recalculateBtn.Size = New System.Drawing.Size(23, 23)
        Me.recalculateBtn.TabIndex = 35
        '
        'printFileNameCb
        '
        Me.printFileNameCb.AutoSize = True
        Me.printFileNameCb.Location = New System.Drawing.Point(746, 778)
        Me.printFileNameCb.Name = "printFileNameCb"
        Me.printFileNameCb.Size = New System.Drawing.Size(97, 17)
        Me.printFileNameCb.TabIndex = 36
        Me.printFileNameCb.Text = "Print File Name"
        Me.printFileNameCb.UseVisualStyleBackColor = True
        '
        'onSingleDeisgnCb
        '
        Me.onSingleDeisgnCb.AutoSize = True
        Me.onSingleDeisgnCb.Enabled = False
        Me.onSingleDeisgnCb.Location = New System.Drawing.Point(839, 778)
        Me.onSingleDeisgnCb.Name = "onSingleDeisgnCb"
        Me.onSingleDeisgnCb.Size = New System.Drawing.Size(102, 17)
        Me.onSingleDeisgnCb.TabIndex = 37
        Me.onSingleDeisgnCb.Text = "on Each Design"
        Me.onSingleDeisgnCb.UseVisualStyleBackColor = True
        '
        'soldDTFBtn
        '
        Me.soldDTFBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.soldDTFBtn.Image = CType(resources.GetObject("soldDTFBtn.Image"), System.Drawing.Image)
        Me.soldDTFBtn.Location = New System.Drawing.Point(919, 11)
        Me.soldDTFBtn.Name = "soldDTFBtn"
        Me.soldDTFBtn.Size = New System.Drawing.Size(106, 29)
        Me.soldDTFBtn.TabIndex = 38
        Me.soldDTFBtn.Text = "pick List Orders"
        '
        'poTxt
        '
        Me.poTxt.Location = New System.Drawing.Point(306, 54)
        Me.poTxt.Name = "poTxt"
        Me.poTxt.Size = New System.Drawing.Size(318, 20)
        Me.poTxt.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(263, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 16)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "PO#:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(618, 802)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 16)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "In."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(618, 830)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 16)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "In."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(505, 827)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 16)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "Y space:"
        '
        'yGapTxt
        '
        Me.yGapTxt.EditValue = "0.2"
        Me.yGapTxt.Location = New System.Drawing.Point(574, 824)
        Me.yGapTxt.Name = "yGapTxt"
        Me.yGapTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yGapTxt.Properties.Appearance.Options.UseFont = True
        Me.yGapTxt.Properties.Mask.EditMask = "(([1-9]{1}\d*)|(0{1}))(\.\d{1,2})?"
        Me.yGapTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.yGapTxt.Size = New System.Drawing.Size(39, 22)
        Me.yGapTxt.TabIndex = 42
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(888, 13)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(25, 25)
        Me.SimpleButton3.TabIndex = 45
        '
        'fileNameBardCodeCb
        '
        Me.fileNameBardCodeCb.AutoSize = True
        Me.fileNameBardCodeCb.Location = New System.Drawing.Point(610, 778)
        Me.fileNameBardCodeCb.Name = "fileNameBardCodeCb"
        Me.fileNameBardCodeCb.Size = New System.Drawing.Size(130, 17)
        Me.fileNameBardCodeCb.TabIndex = 46
        Me.fileNameBardCodeCb.Text = "File Name as Barcode"
        Me.fileNameBardCodeCb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fileNameBardCodeCb.UseVisualStyleBackColor = True
        '
        'rtpCb
        '
        Me.rtpCb.AutoSize = True
        Me.rtpCb.Location = New System.Drawing.Point(516, 84)
        Me.rtpCb.Name = "rtpCb"
        Me.rtpCb.Size = New System.Drawing.Size(93, 17)
        Me.rtpCb.TabIndex = 47
        Me.rtpCb.Text = "Ready to Print"
        Me.rtpCb.UseVisualStyleBackColor = True
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "PrintHeight"
        Me.GridColumn3.FieldName = "PrintHeight"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 94
        '
        'pasteUrlImgBtn
        '
        Me.pasteUrlImgBtn.Image = CType(resources.GetObject("pasteUrlImgBtn.Image"), System.Drawing.Image)
        Me.pasteUrlImgBtn.Location = New System.Drawing.Point(417, 79)
        Me.pasteUrlImgBtn.Name = "pasteUrlImgBtn"
        Me.pasteUrlImgBtn.Size = New System.Drawing.Size(25, 25)
        Me.pasteUrlImgBtn.TabIndex = 48
        '
        'nEditCb
        '
        Me.nEditCb.AutoSize = True
        Me.nEditCb.Location = New System.Drawing.Point(609, 84)
        Me.nEditCb.Name = "nEditCb"
        Me.nEditCb.Size = New System.Drawing.Size(99, 17)
        Me.nEditCb.TabIndex = 49
        Me.nEditCb.Text = "No edit needed"
        Me.nEditCb.UseVisualStyleBackColor = True
        '
        'headerCb
        '
        Me.headerCb.AutoSize = True
        Me.headerCb.Location = New System.Drawing.Point(947, 777)
        Me.headerCb.Name = "headerCb"
        Me.headerCb.Size = New System.Drawing.Size(76, 17)
        Me.headerCb.TabIndex = 51
        Me.headerCb.Text = "No header"
        Me.headerCb.UseVisualStyleBackColor = True
        Me.headerCb.Visible = False
        '
        'previewBtn
        '
        Me.previewBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.previewBtn.Image = CType(resources.GetObject("previewBtn.Image"), System.Drawing.Image)
        Me.previewBtn.Location = New System.Drawing.Point(862, 807)
        Me.previewBtn.Name = "previewBtn"
        Me.previewBtn.Size = New System.Drawing.Size(75, 34)
        Me.previewBtn.TabIndex = 52
        Me.previewBtn.Text = "Preview"
        '
        'customBgSelectCpe
        '
        Me.customBgSelectCpe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.customBgSelectCpe.EditValue = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.customBgSelectCpe.Location = New System.Drawing.Point(806, 803)
        Me.customBgSelectCpe.Name = "customBgSelectCpe"
        Me.customBgSelectCpe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customBgSelectCpe.Properties.Appearance.Options.UseFont = True
        Me.customBgSelectCpe.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.customBgSelectCpe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.customBgSelectCpe.Size = New System.Drawing.Size(42, 42)
        Me.customBgSelectCpe.TabIndex = 73
        '
        'addAllBtn
        '
        Me.addAllBtn.Enabled = False
        Me.addAllBtn.Image = CType(resources.GetObject("addAllBtn.Image"), System.Drawing.Image)
        Me.addAllBtn.Location = New System.Drawing.Point(568, 442)
        Me.addAllBtn.Name = "addAllBtn"
        Me.addAllBtn.Size = New System.Drawing.Size(50, 28)
        Me.addAllBtn.TabIndex = 74
        Me.addAllBtn.Text = "ALL"
        '
        'ttCheck
        '
        Me.ttCheck.AutoSize = True
        Me.ttCheck.Location = New System.Drawing.Point(709, 84)
        Me.ttCheck.Name = "ttCheck"
        Me.ttCheck.Size = New System.Drawing.Size(106, 17)
        Me.ttCheck.TabIndex = 75
        Me.ttCheck.Text = "Trim Transparent"
        Me.ttCheck.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(466, 803)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 16)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "In."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(303, 803)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 16)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "Single Max Height:"
        '
        'singleMaxHeightTxt
        '
        Me.singleMaxHeightTxt.EditValue = "0"
        Me.singleMaxHeightTxt.Location = New System.Drawing.Point(424, 800)
        Me.singleMaxHeightTxt.Name = "singleMaxHeightTxt"
        Me.singleMaxHeightTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.singleMaxHeightTxt.Properties.Appearance.Options.UseFont = True
        Me.singleMaxHeightTxt.Properties.Mask.EditMask = "(([1-9]{1}\d*)|(0{1}))(\.\d{1,2})?"
        Me.singleMaxHeightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.singleMaxHeightTxt.Size = New System.Drawing.Size(39, 22)
        Me.singleMaxHeightTxt.TabIndex = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.loadImgBtn)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.pathTxt)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.clearBtn)
        Me.GroupBox1.Controls.Add(Me.singleMaxHeightTxt)
        Me.GroupBox1.Controls.Add(Me.addToPriceList)
        Me.GroupBox1.Controls.Add(Me.ttCheck)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.addAllBtn)
        Me.GroupBox1.Controls.Add(Me.widthTxt)
        Me.GroupBox1.Controls.Add(Me.customBgSelectCpe)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.previewBtn)
        Me.GroupBox1.Controls.Add(Me.hTxtLb)
        Me.GroupBox1.Controls.Add(Me.headerCb)
        Me.GroupBox1.Controls.Add(Me.GridControl1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.nEditCb)
        Me.GroupBox1.Controls.Add(Me.qtyTxt)
        Me.GroupBox1.Controls.Add(Me.pasteUrlImgBtn)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.rtpCb)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.fileNameBardCodeCb)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SimpleButton3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.customerInfoTxt)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.searchCustomerBtn)
        Me.GroupBox1.Controls.Add(Me.yGapTxt)
        Me.GroupBox1.Controls.Add(Me.customerFilepathTxt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.openFolderBtn)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.reloadBtn)
        Me.GroupBox1.Controls.Add(Me.poTxt)
        Me.GroupBox1.Controls.Add(Me.saveAllDesignBtn)
        Me.GroupBox1.Controls.Add(Me.soldDTFBtn)
        Me.GroupBox1.Controls.Add(Me.generateImgBtn)
        Me.GroupBox1.Controls.Add(Me.onSingleDeisgnCb)
        Me.GroupBox1.Controls.Add(Me.saveFormulaBtn)
        Me.GroupBox1.Controls.Add(Me.printFileNameCb)
        Me.GroupBox1.Controls.Add(Me.maxWidthTxt)
        Me.GroupBox1.Controls.Add(Me.recalculateBtn)
        Me.GroupBox1.Controls.Add(Me.valrodexLogoShowCb)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.openFormula)
        Me.GroupBox1.Controls.Add(Me.idtxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.deleteBtn)
        Me.GroupBox1.Controls.Add(Me.GalleryControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1031, 847)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        '
        'imgLoadingPnl
        '
        Me.imgLoadingPnl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.imgLoadingPnl.Appearance.Options.UseBackColor = True
        Me.imgLoadingPnl.BarAnimationElementThickness = 2
        Me.imgLoadingPnl.Location = New System.Drawing.Point(429, 105)
        Me.imgLoadingPnl.Name = "imgLoadingPnl"
        Me.imgLoadingPnl.Size = New System.Drawing.Size(246, 66)
        Me.imgLoadingPnl.TabIndex = 0
        Me.imgLoadingPnl.Text = "ProgressPanel1"
        Me.imgLoadingPnl.Visible = False
        '
        'DtfImageEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1884, 861)
        Me.Controls.Add(Me.DtfDesigner1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "DtfImageEditor"
        Me.Text = "DTF Designs"
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        CType(Me.pathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.widthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customerInfoTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.customerInfoPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.customInfoDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customerFilepathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxWidthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yGapTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.singleMaxHeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class

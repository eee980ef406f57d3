<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImageCombiner
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageCombiner))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.designPathTxt = New DevExpress.XtraEditors.TextEdit()
        Me.loadImgListBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.openFolderBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.selectAllCb = New System.Windows.Forms.CheckBox()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.previewImgPb = New DevExpress.XtraEditors.PictureEdit()
        Me.customBgSelectCpe = New DevExpress.XtraEditors.ColorPickEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.selectedTxt = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowInFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.combineSelectedImgBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.folderPathTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.browesBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.soldDesignBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.verifyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.maxLengthTxt = New DevExpress.XtraEditors.TextEdit()
        Me.homePathBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.moveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.outputPathTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.designPathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.previewImgPb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.folderPathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.maxLengthTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.outputPathTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(1573, 760)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(91, 42)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "合并所有图片"
        '
        'designPathTxt
        '
        Me.designPathTxt.Location = New System.Drawing.Point(95, 16)
        Me.designPathTxt.Name = "designPathTxt"
        Me.designPathTxt.Size = New System.Drawing.Size(351, 20)
        Me.designPathTxt.TabIndex = 2
        '
        'loadImgListBtn
        '
        Me.loadImgListBtn.AllowFocus = False
        Me.loadImgListBtn.Image = CType(resources.GetObject("loadImgListBtn.Image"), System.Drawing.Image)
        Me.loadImgListBtn.Location = New System.Drawing.Point(489, 14)
        Me.loadImgListBtn.Name = "loadImgListBtn"
        Me.loadImgListBtn.Size = New System.Drawing.Size(91, 26)
        Me.loadImgListBtn.TabIndex = 3
        Me.loadImgListBtn.Text = "Load Images"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Folder:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(1007, 772)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "请等待"
        Me.Label2.Visible = False
        '
        'openFolderBtn
        '
        Me.openFolderBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.openFolderBtn.Image = CType(resources.GetObject("openFolderBtn.Image"), System.Drawing.Image)
        Me.openFolderBtn.Location = New System.Drawing.Point(521, 1171)
        Me.openFolderBtn.Name = "openFolderBtn"
        Me.openFolderBtn.Size = New System.Drawing.Size(31, 23)
        Me.openFolderBtn.TabIndex = 7
        '
        'selectAllCb
        '
        Me.selectAllCb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.selectAllCb.AutoSize = True
        Me.selectAllCb.Location = New System.Drawing.Point(11, 761)
        Me.selectAllCb.Name = "selectAllCb"
        Me.selectAllCb.Size = New System.Drawing.Size(65, 17)
        Me.selectAllCb.TabIndex = 9
        Me.selectAllCb.Text = "selectAll"
        Me.selectAllCb.UseVisualStyleBackColor = True
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(81, 756)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 25)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Invert  Select"
        '
        'previewImgPb
        '
        Me.previewImgPb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.previewImgPb.Cursor = System.Windows.Forms.Cursors.Default
        Me.previewImgPb.Location = New System.Drawing.Point(945, 3)
        Me.previewImgPb.Name = "previewImgPb"
        Me.previewImgPb.Properties.Caption.Alignment = System.Drawing.ContentAlignment.BottomLeft
        Me.previewImgPb.Properties.Caption.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.previewImgPb.Properties.Caption.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.previewImgPb.Properties.Caption.Appearance.Options.UseFont = True
        Me.previewImgPb.Properties.ReadOnly = True
        Me.previewImgPb.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.previewImgPb.Properties.ShowScrollBars = True
        Me.previewImgPb.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.previewImgPb.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.previewImgPb.Properties.ZoomAccelerationFactor = 20.0R
        Me.previewImgPb.Properties.ZoomingOperationMode = DevExpress.XtraEditors.Repository.ZoomingOperationMode.MouseWheel
        Me.previewImgPb.Size = New System.Drawing.Size(720, 751)
        Me.previewImgPb.TabIndex = 11
        '
        'customBgSelectCpe
        '
        Me.customBgSelectCpe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.customBgSelectCpe.EditValue = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.customBgSelectCpe.Location = New System.Drawing.Point(945, 760)
        Me.customBgSelectCpe.Name = "customBgSelectCpe"
        Me.customBgSelectCpe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customBgSelectCpe.Properties.Appearance.Options.UseFont = True
        Me.customBgSelectCpe.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.customBgSelectCpe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.customBgSelectCpe.Size = New System.Drawing.Size(56, 42)
        Me.customBgSelectCpe.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(391, 1176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "导出文件路径：D:\dtf\"
        '
        'selectedTxt
        '
        Me.selectedTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.selectedTxt.AutoSize = True
        Me.selectedTxt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectedTxt.ForeColor = System.Drawing.Color.Red
        Me.selectedTxt.Location = New System.Drawing.Point(171, 1165)
        Me.selectedTxt.Name = "selectedTxt"
        Me.selectedTxt.Size = New System.Drawing.Size(0, 16)
        Me.selectedTxt.TabIndex = 20
        Me.selectedTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Location = New System.Drawing.Point(10, 50)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(902, 680)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewToolStripMenuItem, Me.ShowInFolderToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 48)
        '
        'PreviewToolStripMenuItem
        '
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PreviewToolStripMenuItem.Text = "Preview"
        '
        'ShowInFolderToolStripMenuItem
        '
        Me.ShowInFolderToolStripMenuItem.Name = "ShowInFolderToolStripMenuItem"
        Me.ShowInFolderToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowInFolderToolStripMenuItem.Text = "Show In Folder"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn13, Me.GridColumn15, Me.GridColumn16, Me.GridColumn12, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "select"
        Me.GridColumn10.FieldName = "select"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 57
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "orderId"
        Me.GridColumn11.FieldName = "orderId"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "orderId", "{0}")})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 106
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "CreationDateTime"
        Me.GridColumn13.FieldName = "generationDateTime"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 5
        Me.GridColumn13.Width = 123
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "width"
        Me.GridColumn15.FieldName = "width"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, "width", "MAX={0}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 62
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "length"
        Me.GridColumn16.FieldName = "length"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "length", "SUM={0:0.##}")})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 74
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "fileName"
        Me.GridColumn12.FieldName = "fileName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 123
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "filePath"
        Me.GridColumn1.FieldName = "filePath"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 6
        Me.GridColumn1.Width = 339
        '
        'combineSelectedImgBtn
        '
        Me.combineSelectedImgBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.combineSelectedImgBtn.Image = My.Resources.Resources.image_32x322
        Me.combineSelectedImgBtn.Location = New System.Drawing.Point(681, 756)
        Me.combineSelectedImgBtn.Name = "combineSelectedImgBtn"
        Me.combineSelectedImgBtn.Size = New System.Drawing.Size(121, 30)
        Me.combineSelectedImgBtn.TabIndex = 22
        Me.combineSelectedImgBtn.Text = "Merge"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(558, 1168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 25)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "请等待"
        Me.Label4.Visible = False
        '
        'folderPathTxt
        '
        Me.folderPathTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.folderPathTxt.Location = New System.Drawing.Point(1163, 775)
        Me.folderPathTxt.Name = "folderPathTxt"
        Me.folderPathTxt.Size = New System.Drawing.Size(373, 20)
        Me.folderPathTxt.TabIndex = 25
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(1098, 778)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Folder Path:"
        '
        'browesBtn
        '
        Me.browesBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.browesBtn.Image = CType(resources.GetObject("browesBtn.Image"), System.Drawing.Image)
        Me.browesBtn.Location = New System.Drawing.Point(1542, 768)
        Me.browesBtn.Name = "browesBtn"
        Me.browesBtn.Size = New System.Drawing.Size(25, 29)
        Me.browesBtn.TabIndex = 27
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(452, 15)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(31, 23)
        Me.SimpleButton4.TabIndex = 28
        '
        'soldDesignBtn
        '
        Me.soldDesignBtn.AllowFocus = False
        Me.soldDesignBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.soldDesignBtn.Image = CType(resources.GetObject("soldDesignBtn.Image"), System.Drawing.Image)
        Me.soldDesignBtn.Location = New System.Drawing.Point(771, 12)
        Me.soldDesignBtn.Name = "soldDesignBtn"
        Me.soldDesignBtn.Size = New System.Drawing.Size(141, 32)
        Me.soldDesignBtn.TabIndex = 29
        Me.soldDesignBtn.Text = "Load Sold Sku Design"
        '
        'verifyBtn
        '
        Me.verifyBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verifyBtn.Enabled = False
        Me.verifyBtn.Location = New System.Drawing.Point(175, 757)
        Me.verifyBtn.Name = "verifyBtn"
        Me.verifyBtn.Size = New System.Drawing.Size(60, 24)
        Me.verifyBtn.TabIndex = 32
        Me.verifyBtn.Text = "verify"
        Me.verifyBtn.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.maxLengthTxt)
        Me.PanelControl1.Controls.Add(Me.homePathBtn)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl2)
        Me.PanelControl1.Controls.Add(Me.moveBtn)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton6)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.outputPathTxt)
        Me.PanelControl1.Controls.Add(Me.designPathTxt)
        Me.PanelControl1.Controls.Add(Me.loadImgListBtn)
        Me.PanelControl1.Controls.Add(Me.verifyBtn)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.soldDesignBtn)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.combineSelectedImgBtn)
        Me.PanelControl1.Controls.Add(Me.selectAllCb)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Location = New System.Drawing.Point(7, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(931, 796)
        Me.PanelControl1.TabIndex = 33
        '
        'maxLengthTxt
        '
        Me.maxLengthTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxLengthTxt.EditValue = "1750"
        Me.maxLengthTxt.Location = New System.Drawing.Point(480, 735)
        Me.maxLengthTxt.Name = "maxLengthTxt"
        Me.maxLengthTxt.Size = New System.Drawing.Size(68, 20)
        Me.maxLengthTxt.TabIndex = 42
        '
        'homePathBtn
        '
        Me.homePathBtn.Image = CType(resources.GetObject("homePathBtn.Image"), System.Drawing.Image)
        Me.homePathBtn.Location = New System.Drawing.Point(21, 15)
        Me.homePathBtn.Name = "homePathBtn"
        Me.homePathBtn.Size = New System.Drawing.Size(22, 23)
        Me.homePathBtn.TabIndex = 41
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(9, 736)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "0  In. Selected."
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(388, 739)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Max Single length                           In."
        '
        'ProgressBarControl2
        '
        Me.ProgressBarControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl2.Location = New System.Drawing.Point(808, 733)
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Size = New System.Drawing.Size(121, 18)
        Me.ProgressBarControl2.TabIndex = 38
        '
        'moveBtn
        '
        Me.moveBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.moveBtn.Enabled = False
        Me.moveBtn.Image = My.Resources.Resources.deletesheet_32x32
        Me.moveBtn.Location = New System.Drawing.Point(805, 758)
        Me.moveBtn.Name = "moveBtn"
        Me.moveBtn.Size = New System.Drawing.Size(121, 30)
        Me.moveBtn.TabIndex = 37
        Me.moveBtn.Text = "Archive"
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(681, 734)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Size = New System.Drawing.Size(121, 18)
        Me.ProgressBarControl1.TabIndex = 36
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Image = CType(resources.GetObject("SimpleButton6.Image"), System.Drawing.Image)
        Me.SimpleButton6.Location = New System.Drawing.Point(648, 759)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(31, 23)
        Me.SimpleButton6.TabIndex = 35
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(290, 767)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl2.TabIndex = 34
        Me.LabelControl2.Text = "Output Path:"
        '
        'outputPathTxt
        '
        Me.outputPathTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.outputPathTxt.Location = New System.Drawing.Point(359, 760)
        Me.outputPathTxt.Name = "outputPathTxt"
        Me.outputPathTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.outputPathTxt.Properties.Appearance.Options.UseFont = True
        Me.outputPathTxt.Properties.ReadOnly = True
        Me.outputPathTxt.Size = New System.Drawing.Size(283, 22)
        Me.outputPathTxt.TabIndex = 33
        '
        'ImageCombiner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1676, 811)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.browesBtn)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.folderPathTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.selectedTxt)
        Me.Controls.Add(Me.customBgSelectCpe)
        Me.Controls.Add(Me.previewImgPb)
        Me.Controls.Add(Me.openFolderBtn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "ImageCombiner"
        Me.Text = "ImageCombiner"
        CType(Me.designPathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.previewImgPb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.customBgSelectCpe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.folderPathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.maxLengthTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.outputPathTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents designPathTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents loadImgListBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents openFolderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents selectAllCb As CheckBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents previewImgPb As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents customBgSelectCpe As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents selectedTxt As Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents combineSelectedImgBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents folderPathTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents browesBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents soldDesignBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PreviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowInFolderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents verifyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents outputPathTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents moveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl2 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents homePathBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents maxLengthTxt As DevExpress.XtraEditors.TextEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dispute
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dispute))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutputExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rechargeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.submitDispute = New DevExpress.XtraEditors.SimpleButton()
        Me.aprroveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.returnLabelCb = New System.Windows.Forms.CheckBox()
        Me.scanStatus = New System.Windows.Forms.CheckBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.endDe = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.startDe = New DevExpress.XtraEditors.DateEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.supplierNameTxt = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.productIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.voidStatusCb = New System.Windows.Forms.ComboBox()
        Me.disputeStatus = New System.Windows.Forms.ComboBox()
        Me.CarrierListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.max = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.skuCe = New DevExpress.XtraEditors.CheckEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.productMinWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.productMaxWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.minWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.maxWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.skuQtyTxT = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.matchStatusCb = New System.Windows.Forms.ComboBox()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.summaryPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.newDisputePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.submitDisputeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.detailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.newDispute = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.approveRateBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rechargePnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.cBalanceLb = New System.Windows.Forms.Label()
        Me.rcSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.RcNoteTxt = New System.Windows.Forms.Label()
        Me.rcBleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rcAmtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rcSupTxt = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.endDe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startDe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuCe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.productMinWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.productMaxWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.minWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuQtyTxT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.summaryPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.newDisputePanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        Me.detailPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rechargePnl.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcBleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcAmtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Location = New System.Drawing.Point(6, 20)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1596, 763)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.OutputExcelToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(141, 48)
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SelectToolStripMenuItem.Text = "select"
        '
        'OutputExcelToolStripMenuItem
        '
        Me.OutputExcelToolStripMenuItem.Name = "OutputExcelToolStripMenuItem"
        Me.OutputExcelToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.OutputExcelToolStripMenuItem.Text = "output Excel"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.GridColumn29, Me.GridColumn28, Me.GridColumn5, Me.GridColumn30, Me.GridColumn3, Me.GridColumn4, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn24, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "select"
        Me.GridColumn23.FieldName = "select"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        Me.GridColumn23.Width = 36
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "scan Time"
        Me.GridColumn29.FieldName = "scanTime"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 4
        Me.GridColumn29.Width = 92
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "printTime"
        Me.GridColumn28.FieldName = "printTime"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 3
        Me.GridColumn28.Width = 97
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "orderId"
        Me.GridColumn5.FieldName = "orderId"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 58
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "skuQty"
        Me.GridColumn30.FieldName = "skuQty"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        Me.GridColumn30.Width = 52
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "trackNumber"
        Me.GridColumn3.FieldName = "shipmentTrackingNumber"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "shipmentTrackingNumber", "{0}")})
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 122
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "adjustment"
        Me.GridColumn4.FieldName = "diff"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "diff", "SUM={0:0.##}")})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 6
        Me.GridColumn4.Width = 63
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.BackColor = System.Drawing.Color.LightGreen
        Me.GridColumn8.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn8.Caption = "billRate"
        Me.GridColumn8.FieldName = "billRate"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "billRate", "SUM={0:0.##}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.BackColor = System.Drawing.Color.LightCoral
        Me.GridColumn9.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn9.Caption = "cost"
        Me.GridColumn9.FieldName = "cost"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cost", "SUM={0:0.##}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 65
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "billStatus"
        Me.GridColumn10.FieldName = "billStatus"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 122
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "billTime"
        Me.GridColumn11.FieldName = "billTime"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn11.Width = 93
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "ship status"
        Me.GridColumn14.FieldName = "lastStatus"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 11
        Me.GridColumn14.Width = 127
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "billMatch"
        Me.GridColumn15.FieldName = "billMatch"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 12
        Me.GridColumn15.Width = 100
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "billNote"
        Me.GridColumn16.FieldName = "billNote"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 13
        Me.GridColumn16.Width = 165
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "id"
        Me.GridColumn24.FieldName = "id"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 14
        Me.GridColumn24.Width = 116
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "isDisputed"
        Me.GridColumn45.FieldName = "isDisputed"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 15
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "disputeTime"
        Me.GridColumn46.FieldName = "disputeTime"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 16
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "disputeNote"
        Me.GridColumn47.FieldName = "disputeNote"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 17
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "disputeId"
        Me.GridColumn48.FieldName = "disputeId"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 18
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "disputeBy"
        Me.GridColumn49.FieldName = "disputeBy"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rechargeBtn)
        Me.GroupBox1.Controls.Add(Me.submitDispute)
        Me.GroupBox1.Controls.Add(Me.aprroveBtn)
        Me.GroupBox1.Controls.Add(Me.GridControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1605, 826)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "list"
        '
        'rechargeBtn
        '
        Me.rechargeBtn.Image = CType(resources.GetObject("rechargeBtn.Image"), System.Drawing.Image)
        Me.rechargeBtn.Location = New System.Drawing.Point(6, 785)
        Me.rechargeBtn.Name = "rechargeBtn"
        Me.rechargeBtn.Size = New System.Drawing.Size(133, 36)
        Me.rechargeBtn.TabIndex = 4
        Me.rechargeBtn.Text = "Recharge Account"
        '
        'submitDispute
        '
        Me.submitDispute.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.submitDispute.Image = CType(resources.GetObject("submitDispute.Image"), System.Drawing.Image)
        Me.submitDispute.Location = New System.Drawing.Point(201, 790)
        Me.submitDispute.Name = "submitDispute"
        Me.submitDispute.Size = New System.Drawing.Size(106, 31)
        Me.submitDispute.TabIndex = 3
        Me.submitDispute.Text = "Dispute"
        '
        'aprroveBtn
        '
        Me.aprroveBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aprroveBtn.Image = CType(resources.GetObject("aprroveBtn.Image"), System.Drawing.Image)
        Me.aprroveBtn.Location = New System.Drawing.Point(1493, 789)
        Me.aprroveBtn.Name = "aprroveBtn"
        Me.aprroveBtn.Size = New System.Drawing.Size(106, 31)
        Me.aprroveBtn.TabIndex = 2
        Me.aprroveBtn.Text = "Approve"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.returnLabelCb)
        Me.GroupBox2.Controls.Add(Me.scanStatus)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.endDe)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.startDe)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.supplierNameTxt)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.productIdTxt)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.voidStatusCb)
        Me.GroupBox2.Controls.Add(Me.disputeStatus)
        Me.GroupBox2.Controls.Add(Me.CarrierListLookUp)
        Me.GroupBox2.Controls.Add(Me.skuCe)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.skuQtyTxT)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.matchStatusCb)
        Me.GroupBox2.Controls.Add(Me.skuTxt)
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1600, 95)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "search"
        '
        'returnLabelCb
        '
        Me.returnLabelCb.AutoSize = True
        Me.returnLabelCb.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.returnLabelCb.Location = New System.Drawing.Point(544, 11)
        Me.returnLabelCb.Name = "returnLabelCb"
        Me.returnLabelCb.Size = New System.Drawing.Size(84, 17)
        Me.returnLabelCb.TabIndex = 48
        Me.returnLabelCb.Text = "return Label"
        Me.returnLabelCb.UseVisualStyleBackColor = True
        '
        'scanStatus
        '
        Me.scanStatus.AutoSize = True
        Me.scanStatus.ForeColor = System.Drawing.Color.Red
        Me.scanStatus.Location = New System.Drawing.Point(660, 11)
        Me.scanStatus.Name = "scanStatus"
        Me.scanStatus.Size = New System.Drawing.Size(86, 17)
        Me.scanStatus.TabIndex = 47
        Me.scanStatus.Text = "Not scanned"
        Me.scanStatus.UseVisualStyleBackColor = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(622, 55)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl4.TabIndex = 46
        Me.LabelControl4.Text = "end Date:"
        '
        'endDe
        '
        Me.endDe.EditValue = Nothing
        Me.endDe.Location = New System.Drawing.Point(681, 53)
        Me.endDe.Name = "endDe"
        Me.endDe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.endDe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.endDe.Size = New System.Drawing.Size(100, 20)
        Me.endDe.TabIndex = 45
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(452, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl3.TabIndex = 44
        Me.LabelControl3.Text = "start Date:"
        '
        'startDe
        '
        Me.startDe.EditValue = Nothing
        Me.startDe.Location = New System.Drawing.Point(511, 53)
        Me.startDe.Name = "startDe"
        Me.startDe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.startDe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.startDe.Size = New System.Drawing.Size(100, 20)
        Me.startDe.TabIndex = 43
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "supplier:"
        '
        'supplierNameTxt
        '
        Me.supplierNameTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.supplierNameTxt.FormattingEnabled = True
        Me.supplierNameTxt.Items.AddRange(New Object() {"miniK", "dhl", "callaLia", "pitneyBowes"})
        Me.supplierNameTxt.Location = New System.Drawing.Point(65, 58)
        Me.supplierNameTxt.Name = "supplierNameTxt"
        Me.supplierNameTxt.Size = New System.Drawing.Size(144, 21)
        Me.supplierNameTxt.TabIndex = 41
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(271, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "productId:"
        '
        'productIdTxt
        '
        Me.productIdTxt.Location = New System.Drawing.Point(331, 22)
        Me.productIdTxt.Name = "productIdTxt"
        Me.productIdTxt.Size = New System.Drawing.Size(86, 20)
        Me.productIdTxt.TabIndex = 39
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(1205, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Dispute status"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(1072, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "label status"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(1339, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "bill Match Status"
        '
        'voidStatusCb
        '
        Me.voidStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.voidStatusCb.FormattingEnabled = True
        Me.voidStatusCb.Items.AddRange(New Object() {"All", "Normal", "Voided"})
        Me.voidStatusCb.Location = New System.Drawing.Point(1069, 31)
        Me.voidStatusCb.Name = "voidStatusCb"
        Me.voidStatusCb.Size = New System.Drawing.Size(121, 21)
        Me.voidStatusCb.TabIndex = 36
        '
        'disputeStatus
        '
        Me.disputeStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.disputeStatus.FormattingEnabled = True
        Me.disputeStatus.Items.AddRange(New Object() {"All", "Non-Disputed", "Disputed"})
        Me.disputeStatus.Location = New System.Drawing.Point(1205, 31)
        Me.disputeStatus.Name = "disputeStatus"
        Me.disputeStatus.Size = New System.Drawing.Size(121, 21)
        Me.disputeStatus.TabIndex = 35
        '
        'CarrierListLookUp
        '
        Me.CarrierListLookUp.EditValue = "Shipping Service"
        Me.CarrierListLookUp.Location = New System.Drawing.Point(215, 48)
        Me.CarrierListLookUp.Name = "CarrierListLookUp"
        Me.CarrierListLookUp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarrierListLookUp.Properties.Appearance.Options.UseFont = True
        Me.CarrierListLookUp.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.CarrierListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CarrierListLookUp.Properties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None)
        Me.CarrierListLookUp.Properties.ContextImage = CType(resources.GetObject("CarrierListLookUp.Properties.ContextImage"), System.Drawing.Image)
        Me.CarrierListLookUp.Properties.NullText = "Shipping Service"
        Me.CarrierListLookUp.Properties.View = Me.GridView7
        Me.CarrierListLookUp.Size = New System.Drawing.Size(202, 36)
        Me.CarrierListLookUp.TabIndex = 33
        '
        'GridView7
        '
        Me.GridView7.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.Appearance.Row.Options.UseFont = True
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.max})
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "id"
        Me.GridColumn41.CustomizationCaption = "id"
        Me.GridColumn41.FieldName = "id"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 0
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "carrierName"
        Me.GridColumn42.FieldName = "carrierName"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 1
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "service"
        Me.GridColumn43.FieldName = "serviceName"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 2
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Description"
        Me.GridColumn44.FieldName = "parcelTypeName"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        '
        'max
        '
        Me.max.Caption = "MaxWeight"
        Me.max.FieldName = "maxWeight"
        Me.max.Name = "max"
        Me.max.OptionsColumn.ReadOnly = True
        Me.max.Visible = True
        Me.max.VisibleIndex = 4
        '
        'skuCe
        '
        Me.skuCe.Location = New System.Drawing.Point(1508, 71)
        Me.skuCe.Name = "skuCe"
        Me.skuCe.Properties.Caption = "Sku Summary"
        Me.skuCe.Size = New System.Drawing.Size(88, 19)
        Me.skuCe.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(1339, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "note:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.productMinWeightTxt)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.productMaxWeightTxt)
        Me.GroupBox4.Location = New System.Drawing.Point(945, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(116, 68)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "product Weight(oz)"
        '
        'productMinWeightTxt
        '
        Me.productMinWeightTxt.Location = New System.Drawing.Point(5, 39)
        Me.productMinWeightTxt.Name = "productMinWeightTxt"
        Me.productMinWeightTxt.Size = New System.Drawing.Size(46, 20)
        Me.productMinWeightTxt.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Min"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(63, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Max"
        '
        'productMaxWeightTxt
        '
        Me.productMaxWeightTxt.Location = New System.Drawing.Point(57, 39)
        Me.productMaxWeightTxt.Name = "productMaxWeightTxt"
        Me.productMaxWeightTxt.Size = New System.Drawing.Size(46, 20)
        Me.productMaxWeightTxt.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.minWeightTxt)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.maxWeightTxt)
        Me.GroupBox3.Location = New System.Drawing.Point(821, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(118, 68)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "package Weight(oz)"
        '
        'minWeightTxt
        '
        Me.minWeightTxt.Location = New System.Drawing.Point(12, 39)
        Me.minWeightTxt.Name = "minWeightTxt"
        Me.minWeightTxt.Size = New System.Drawing.Size(46, 20)
        Me.minWeightTxt.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Min"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Max"
        '
        'maxWeightTxt
        '
        Me.maxWeightTxt.Location = New System.Drawing.Point(67, 39)
        Me.maxWeightTxt.Name = "maxWeightTxt"
        Me.maxWeightTxt.Size = New System.Drawing.Size(46, 20)
        Me.maxWeightTxt.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(128, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "quantity:"
        '
        'skuQtyTxT
        '
        Me.skuQtyTxT.Location = New System.Drawing.Point(182, 23)
        Me.skuQtyTxT.Name = "skuQtyTxT"
        Me.skuQtyTxT.Size = New System.Drawing.Size(86, 20)
        Me.skuQtyTxT.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "sku:"
        '
        'matchStatusCb
        '
        Me.matchStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.matchStatusCb.FormattingEnabled = True
        Me.matchStatusCb.Items.AddRange(New Object() {"All", "Matched", "Mismatch", "All mismatch"})
        Me.matchStatusCb.Location = New System.Drawing.Point(1341, 31)
        Me.matchStatusCb.Name = "matchStatusCb"
        Me.matchStatusCb.Size = New System.Drawing.Size(121, 21)
        Me.matchStatusCb.TabIndex = 2
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(65, 23)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Size = New System.Drawing.Size(58, 20)
        Me.skuTxt.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1475, 20)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(120, 44)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "search"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.summaryPanel, Me.newDisputePanel, Me.detailPanel, Me.rechargePnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'summaryPanel
        '
        Me.summaryPanel.Controls.Add(Me.ControlContainer1)
        Me.summaryPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.summaryPanel.FloatLocation = New System.Drawing.Point(409, 269)
        Me.summaryPanel.FloatSize = New System.Drawing.Size(1010, 600)
        Me.summaryPanel.FloatVertical = True
        Me.summaryPanel.ID = New System.Guid("247f7923-4012-4811-a87f-2ba6f62e0439")
        Me.summaryPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.summaryPanel.Name = "summaryPanel"
        Me.summaryPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.summaryPanel.SavedIndex = 0
        Me.summaryPanel.Size = New System.Drawing.Size(1010, 600)
        Me.summaryPanel.Text = "summaryPanel"
        Me.summaryPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.GridControl3)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1002, 572)
        Me.ControlContainer1.TabIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1002, 572)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn37, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn38, Me.GridColumn39})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.RowHeight = 40
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "picture"
        Me.GridColumn37.FieldName = "picture"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 0
        Me.GridColumn37.Width = 28
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "sku"
        Me.GridColumn31.FieldName = "cleanSku"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 2
        Me.GridColumn31.Width = 61
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "quantity"
        Me.GridColumn32.FieldName = "quantity"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        Me.GridColumn32.Width = 115
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "title"
        Me.GridColumn33.FieldName = "enName"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 4
        Me.GridColumn33.Width = 249
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "color"
        Me.GridColumn34.FieldName = "color"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 5
        Me.GridColumn34.Width = 100
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "size"
        Me.GridColumn35.FieldName = "size"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 6
        Me.GridColumn35.Width = 80
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "imgPath"
        Me.GridColumn36.FieldName = "imgPath"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 44
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "model"
        Me.GridColumn38.FieldName = "model"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 7
        Me.GridColumn38.Width = 80
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "weight"
        Me.GridColumn39.FieldName = "weight"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 8
        Me.GridColumn39.Width = 84
        '
        'newDisputePanel
        '
        Me.newDisputePanel.Controls.Add(Me.ControlContainer2)
        Me.newDisputePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.newDisputePanel.FloatLocation = New System.Drawing.Point(385, 385)
        Me.newDisputePanel.FloatSize = New System.Drawing.Size(538, 396)
        Me.newDisputePanel.ID = New System.Guid("15254553-af45-4ab5-9259-6ed729a73b3c")
        Me.newDisputePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.newDisputePanel.Name = "newDisputePanel"
        Me.newDisputePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.newDisputePanel.SavedIndex = 0
        Me.newDisputePanel.Size = New System.Drawing.Size(538, 396)
        Me.newDisputePanel.Text = "new Dispute"
        Me.newDisputePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.submitDisputeBtn)
        Me.ControlContainer2.Controls.Add(Me.RichTextBox2)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(530, 368)
        Me.ControlContainer2.TabIndex = 0
        '
        'submitDisputeBtn
        '
        Me.submitDisputeBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.submitDisputeBtn.Image = CType(resources.GetObject("submitDisputeBtn.Image"), System.Drawing.Image)
        Me.submitDisputeBtn.Location = New System.Drawing.Point(195, 289)
        Me.submitDisputeBtn.Name = "submitDisputeBtn"
        Me.submitDisputeBtn.Size = New System.Drawing.Size(123, 32)
        Me.submitDisputeBtn.TabIndex = 7
        Me.submitDisputeBtn.Text = "submit"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(62, 15)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(400, 250)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        '
        'detailPanel
        '
        Me.detailPanel.Controls.Add(Me.DockPanel1_Container)
        Me.detailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPanel.ID = New System.Guid("a89be382-17dd-4201-84eb-15db0d96426f")
        Me.detailPanel.Location = New System.Drawing.Point(540, 0)
        Me.detailPanel.Name = "detailPanel"
        Me.detailPanel.OriginalSize = New System.Drawing.Size(1087, 200)
        Me.detailPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPanel.SavedIndex = 0
        Me.detailPanel.Size = New System.Drawing.Size(1087, 941)
        Me.detailPanel.Text = "detail"
        Me.detailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1078, 914)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderViewer1.Location = New System.Drawing.Point(14, 3)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(646, 904)
        Me.OrderViewer1.TabIndex = 84
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.newDispute)
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.approveRateBtn)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.RichTextBox1)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(703, 21)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(379, 637)
        Me.GroupControl1.TabIndex = 83
        Me.GroupControl1.Text = "Dispute"
        '
        'newDispute
        '
        Me.newDispute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.newDispute.Image = CType(resources.GetObject("newDispute.Image"), System.Drawing.Image)
        Me.newDispute.Location = New System.Drawing.Point(93, 505)
        Me.newDispute.Name = "newDispute"
        Me.newDispute.Size = New System.Drawing.Size(105, 30)
        Me.newDispute.TabIndex = 6
        Me.newDispute.Text = "New Dispute"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(9, 25)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(363, 264)
        Me.GridControl2.TabIndex = 79
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'approveRateBtn
        '
        Me.approveRateBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.approveRateBtn.Image = CType(resources.GetObject("approveRateBtn.Image"), System.Drawing.Image)
        Me.approveRateBtn.Location = New System.Drawing.Point(227, 505)
        Me.approveRateBtn.Name = "approveRateBtn"
        Me.approveRateBtn.Size = New System.Drawing.Size(114, 32)
        Me.approveRateBtn.TabIndex = 5
        Me.approveRateBtn.Text = "ApproveRate"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(274, 428)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(67, 32)
        Me.SimpleButton2.TabIndex = 82
        Me.SimpleButton2.Text = "add"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Green
        Me.RichTextBox1.Location = New System.Drawing.Point(103, 323)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(245, 90)
        Me.RichTextBox1.TabIndex = 80
        Me.RichTextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 307)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Note:"
        '
        'rechargePnl
        '
        Me.rechargePnl.Controls.Add(Me.ControlContainer3)
        Me.rechargePnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.rechargePnl.FloatLocation = New System.Drawing.Point(608, 280)
        Me.rechargePnl.FloatSize = New System.Drawing.Size(590, 478)
        Me.rechargePnl.ID = New System.Guid("e98e3d02-d94b-48e4-8453-e26e3251fd44")
        Me.rechargePnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.rechargePnl.Name = "rechargePnl"
        Me.rechargePnl.OriginalSize = New System.Drawing.Size(547, 200)
        Me.rechargePnl.SavedIndex = 0
        Me.rechargePnl.Size = New System.Drawing.Size(590, 478)
        Me.rechargePnl.Text = "recharge account"
        Me.rechargePnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.PictureBox2)
        Me.ControlContainer3.Controls.Add(Me.PictureBox1)
        Me.ControlContainer3.Controls.Add(Me.cBalanceLb)
        Me.ControlContainer3.Controls.Add(Me.rcSubmitBtn)
        Me.ControlContainer3.Controls.Add(Me.TextEdit3)
        Me.ControlContainer3.Controls.Add(Me.RcNoteTxt)
        Me.ControlContainer3.Controls.Add(Me.rcBleTxt)
        Me.ControlContainer3.Controls.Add(Me.Label11)
        Me.ControlContainer3.Controls.Add(Me.rcAmtTxt)
        Me.ControlContainer3.Controls.Add(Me.Label10)
        Me.ControlContainer3.Controls.Add(Me.Label9)
        Me.ControlContainer3.Controls.Add(Me.rcSupTxt)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(582, 450)
        Me.ControlContainer3.TabIndex = 0
        '
        'cBalanceLb
        '
        Me.cBalanceLb.AutoSize = True
        Me.cBalanceLb.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cBalanceLb.ForeColor = System.Drawing.Color.Green
        Me.cBalanceLb.Location = New System.Drawing.Point(356, 110)
        Me.cBalanceLb.Name = "cBalanceLb"
        Me.cBalanceLb.Size = New System.Drawing.Size(126, 19)
        Me.cBalanceLb.TabIndex = 56
        Me.cBalanceLb.Text = "Current Balence:"
        '
        'rcSubmitBtn
        '
        Me.rcSubmitBtn.Location = New System.Drawing.Point(206, 350)
        Me.rcSubmitBtn.Name = "rcSubmitBtn"
        Me.rcSubmitBtn.Size = New System.Drawing.Size(135, 53)
        Me.rcSubmitBtn.TabIndex = 55
        Me.rcSubmitBtn.Text = "submit"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(206, 255)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Size = New System.Drawing.Size(144, 26)
        Me.TextEdit3.TabIndex = 53
        '
        'RcNoteTxt
        '
        Me.RcNoteTxt.AutoSize = True
        Me.RcNoteTxt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcNoteTxt.Location = New System.Drawing.Point(143, 243)
        Me.RcNoteTxt.Name = "RcNoteTxt"
        Me.RcNoteTxt.Size = New System.Drawing.Size(57, 38)
        Me.RcNoteTxt.TabIndex = 54
        Me.RcNoteTxt.Text = "Note:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "备注："
        '
        'rcBleTxt
        '
        Me.rcBleTxt.Location = New System.Drawing.Point(206, 202)
        Me.rcBleTxt.Name = "rcBleTxt"
        Me.rcBleTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcBleTxt.Properties.Appearance.Options.UseFont = True
        Me.rcBleTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})"
        Me.rcBleTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.rcBleTxt.Size = New System.Drawing.Size(144, 26)
        Me.rcBleTxt.TabIndex = 51
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(70, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 38)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "warning Balence:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "预警金额:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rcAmtTxt
        '
        Me.rcAmtTxt.Location = New System.Drawing.Point(206, 158)
        Me.rcAmtTxt.Name = "rcAmtTxt"
        Me.rcAmtTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcAmtTxt.Properties.Appearance.Options.UseFont = True
        Me.rcAmtTxt.Properties.Mask.EditMask = "\d+(\R.\d{0,2})"
        Me.rcAmtTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.rcAmtTxt.Size = New System.Drawing.Size(144, 26)
        Me.rcAmtTxt.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(61, 161)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(139, 38)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Recharge amount:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "充值金额"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(111, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 19)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "supplier:"
        '
        'rcSupTxt
        '
        Me.rcSupTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rcSupTxt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcSupTxt.FormattingEnabled = True
        Me.rcSupTxt.Items.AddRange(New Object() {"miniK", "dhl", "callaLia", "pitneyBowes"})
        Me.rcSupTxt.Location = New System.Drawing.Point(206, 107)
        Me.rcSupTxt.Name = "rcSupTxt"
        Me.rcSupTxt.Size = New System.Drawing.Size(144, 27)
        Me.rcSupTxt.TabIndex = 49
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.add_16x16
        Me.PictureBox1.Location = New System.Drawing.Point(21, 161)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.negative
        Me.PictureBox2.Location = New System.Drawing.Point(21, 209)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.TabIndex = 58
        Me.PictureBox2.TabStop = False
        '
        'dispute
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1627, 941)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "dispute"
        Me.Text = "shipment List"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.endDe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startDe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarrierListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuCe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.productMinWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.productMaxWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.minWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuQtyTxT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.summaryPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.newDisputePanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        Me.detailPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rechargePnl.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.ControlContainer3.PerformLayout()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcBleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcAmtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents detailPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents aprroveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents approveRateBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents matchStatusCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents skuQtyTxT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents maxWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents minWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents productMinWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents productMaxWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents skuCe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents summaryPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CarrierListLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents max As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents newDispute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents newDisputePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents submitDisputeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents submitDispute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents disputeStatus As System.Windows.Forms.ComboBox
    Friend WithEvents OutputExcelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents voidStatusCb As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents productIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As Label
    Friend WithEvents supplierNameTxt As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents endDe As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents startDe As DevExpress.XtraEditors.DateEdit
    Friend WithEvents scanStatus As CheckBox
    Friend WithEvents OrderViewer1 As orderViewer
    Friend WithEvents returnLabelCb As CheckBox
    Friend WithEvents rechargePnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer3 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents rcSubmitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RcNoteTxt As Label
    Friend WithEvents rcBleTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As Label
    Friend WithEvents rcAmtTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents rcSupTxt As ComboBox
    Friend WithEvents cBalanceLb As Label
    Friend WithEvents rechargeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
End Class

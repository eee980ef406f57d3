Partial Class ebayCase
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ebayCase))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cListGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cancelSn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.caseStatusCb = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.appealStatus = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.disputeShortCutBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.disputeStatusCb = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.winnerCb = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CaseTypecombo = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.storeNameCb = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.inquiryStatusCb = New System.Windows.Forms.ComboBox()
        Me.oSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.detailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.saveFlagBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.orignalTrackCheck = New System.Windows.Forms.CheckBox()
        Me.trackingLinkBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.trackingNumberTxt = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.carrierTxt = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.commentTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.FlagNote1 = New CallaLia.flagNote()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.historyGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.shipmentGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.itemTitleTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.reasonTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.itemPriceTxt = New DevExpress.XtraEditors.TextEdit()
        Me.typettt = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.amtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.shippingCostTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.caseStatusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.appealCommentTxt = New System.Windows.Forms.RichTextBox()
        Me.appealStatusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.appealStatuslb = New DevExpress.XtraEditors.LabelControl()
        Me.actorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.appealTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.rAmountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.caseWinnerTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.caseTypeCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.stateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.finalResolutionTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.expectResolutionTxt = New DevExpress.XtraEditors.TextEdit()
        Me.localRefreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.storeNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addNewCaseBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.requestTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.duTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dueTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.statusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.requestByTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.caseSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.caseId = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detailPanel.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.commentTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.historyGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.shipmentGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemPriceTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shippingCostTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.caseStatusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appealStatusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.actorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appealTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rAmountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caseWinnerTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.finalResolutionTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.expectResolutionTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.requestTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.duTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dueTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.requestByTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caseSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caseId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.cListGc)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 97)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1820, 778)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "list"
        '
        'cListGc
        '
        Me.cListGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cListGc.Location = New System.Drawing.Point(2, 20)
        Me.cListGc.MainView = Me.GridView1
        Me.cListGc.Name = "cListGc"
        Me.cListGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit1})
        Me.cListGc.Size = New System.Drawing.Size(1816, 756)
        Me.cListGc.TabIndex = 0
        Me.cListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.orderId, Me.GridColumn1, Me.cancelSn, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn21, Me.GridColumn22, Me.GridColumn13, Me.GridColumn23, Me.GridColumn24, Me.GridColumn8, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9})
        Me.GridView1.GridControl = Me.cListGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 50
        '
        'orderId
        '
        Me.orderId.Caption = "openDate"
        Me.orderId.FieldName = "creationDate"
        Me.orderId.Name = "orderId"
        Me.orderId.Visible = True
        Me.orderId.VisibleIndex = 3
        Me.orderId.Width = 78
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "type"
        Me.GridColumn1.FieldName = "type"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 64
        '
        'cancelSn
        '
        Me.cancelSn.Caption = "Request Sn"
        Me.cancelSn.FieldName = "inquirySn"
        Me.cancelSn.Name = "cancelSn"
        Me.cancelSn.Visible = True
        Me.cancelSn.VisibleIndex = 5
        Me.cancelSn.Width = 111
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "orderSn"
        Me.GridColumn15.FieldName = "orderSn"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        Me.GridColumn15.Width = 70
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "reason"
        Me.GridColumn16.FieldName = "escalateReason"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        Me.GridColumn16.Width = 76
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "status"
        Me.GridColumn17.FieldName = "status"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 10
        Me.GridColumn17.Width = 86
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "sellerName"
        Me.GridColumn18.FieldName = "storeName"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 12
        Me.GridColumn18.Width = 76
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.ForeColor = System.Drawing.Color.Orange
        Me.GridColumn19.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn19.Caption = "sellerDueTime"
        Me.GridColumn19.FieldName = "SellerDueTime"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 8
        Me.GridColumn19.Width = 105
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "buyerId"
        Me.GridColumn21.FieldName = "buyerUserName"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "itemTitle"
        Me.GridColumn22.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn22.FieldName = "itemTitle"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 13
        Me.GridColumn22.Width = 218
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Quantity"
        Me.GridColumn13.FieldName = "inquiryQuantity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 14
        Me.GridColumn13.Width = 49
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "statusId"
        Me.GridColumn23.FieldName = "statusId"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "rId"
        Me.GridColumn24.FieldName = "id"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "id", "{0}")})
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        Me.GridColumn24.Width = 96
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "total"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn8.FieldName = "claimAmount"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "claimAmount", "SUM={0:0.##}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 15
        Me.GridColumn8.Width = 67
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "c"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "initiator"
        Me.GridColumn2.FieldName = "initiator"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 16
        Me.GridColumn2.Width = 81
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "expectResolution"
        Me.GridColumn3.FieldName = "expectResolution"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 11
        Me.GridColumn3.Width = 112
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "winner"
        Me.GridColumn4.FieldName = "winner"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 17
        Me.GridColumn4.Width = 43
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "flagNote"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn5.FieldName = "flagNote"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 120
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "flagIndex"
        Me.GridColumn6.FieldName = "flagIndex"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 18
        Me.GridColumn6.Width = 65
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "appealStatus"
        Me.GridColumn7.FieldName = "appealApproved"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 19
        Me.GridColumn7.Width = 104
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "openDate"
        Me.GridColumn9.FieldName = "creationDate"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 104
        '
        'caseStatusCb
        '
        Me.caseStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.caseStatusCb.FormattingEnabled = True
        Me.caseStatusCb.Items.AddRange(New Object() {"ON HOLD", "CLOSED", "WAITING DELIVERY", "All"})
        Me.caseStatusCb.Location = New System.Drawing.Point(90, 47)
        Me.caseStatusCb.Name = "caseStatusCb"
        Me.caseStatusCb.Size = New System.Drawing.Size(133, 21)
        Me.caseStatusCb.TabIndex = 78
        Me.caseStatusCb.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton4)
        Me.GroupBox1.Controls.Add(Me.caseStatusCb)
        Me.GroupBox1.Controls.Add(Me.SimpleButton5)
        Me.GroupBox1.Controls.Add(Me.SimpleButton3)
        Me.GroupBox1.Controls.Add(Me.SimpleButton2)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.appealStatus)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.disputeShortCutBtn)
        Me.GroupBox1.Controls.Add(Me.disputeStatusCb)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.winnerCb)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.CaseTypecombo)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.storeNameCb)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.trackNumTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.userNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.rIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.inquiryStatusCb)
        Me.GroupBox1.Controls.Add(Me.oSnTxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.searchBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.oIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1818, 79)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "search"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Image = CType(resources.GetObject("SimpleButton4.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(1459, 12)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(162, 20)
        Me.SimpleButton4.TabIndex = 85
        Me.SimpleButton4.Text = "INR waiting for process"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(1459, 34)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(164, 20)
        Me.SimpleButton5.TabIndex = 84
        Me.SimpleButton5.Text = "INR waiting buyer's response"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(1656, 10)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(154, 20)
        Me.SimpleButton3.TabIndex = 83
        Me.SimpleButton3.Text = "on Hold Case"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(1656, 52)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(156, 20)
        Me.SimpleButton2.TabIndex = 82
        Me.SimpleButton2.Text = "Waiting For appeal Result"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1243, 37)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 32)
        Me.SimpleButton1.TabIndex = 81
        Me.SimpleButton1.Text = "reset"
        '
        'appealStatus
        '
        Me.appealStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.appealStatus.FormattingEnabled = True
        Me.appealStatus.Items.AddRange(New Object() {"All", "Approved", "other"})
        Me.appealStatus.Location = New System.Drawing.Point(1091, 20)
        Me.appealStatus.Name = "appealStatus"
        Me.appealStatus.Size = New System.Drawing.Size(130, 21)
        Me.appealStatus.TabIndex = 80
        Me.appealStatus.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1009, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "appeal Decison"
        Me.Label12.Visible = False
        '
        'disputeShortCutBtn
        '
        Me.disputeShortCutBtn.Image = CType(resources.GetObject("disputeShortCutBtn.Image"), System.Drawing.Image)
        Me.disputeShortCutBtn.Location = New System.Drawing.Point(1656, 32)
        Me.disputeShortCutBtn.Name = "disputeShortCutBtn"
        Me.disputeShortCutBtn.Size = New System.Drawing.Size(156, 20)
        Me.disputeShortCutBtn.TabIndex = 77
        Me.disputeShortCutBtn.Text = "Waiting Dispute Cases"
        '
        'disputeStatusCb
        '
        Me.disputeStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.disputeStatusCb.FormattingEnabled = True
        Me.disputeStatusCb.Items.AddRange(New Object() {"All", "Waiting For Appeal", "Appealed", "Renunciation of Appeal"})
        Me.disputeStatusCb.Location = New System.Drawing.Point(1088, 47)
        Me.disputeStatusCb.Name = "disputeStatusCb"
        Me.disputeStatusCb.Size = New System.Drawing.Size(133, 21)
        Me.disputeStatusCb.TabIndex = 76
        Me.disputeStatusCb.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1005, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Dispute Status:"
        Me.Label11.Visible = False
        '
        'winnerCb
        '
        Me.winnerCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.winnerCb.FormattingEnabled = True
        Me.winnerCb.Items.AddRange(New Object() {"All", "seller", "buyer", "both"})
        Me.winnerCb.Location = New System.Drawing.Point(824, 47)
        Me.winnerCb.Name = "winnerCb"
        Me.winnerCb.Size = New System.Drawing.Size(177, 21)
        Me.winnerCb.TabIndex = 74
        Me.winnerCb.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(751, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "caseWinner:"
        Me.Label10.Visible = False
        '
        'CaseTypecombo
        '
        Me.CaseTypecombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CaseTypecombo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseTypecombo.ForeColor = System.Drawing.Color.OrangeRed
        Me.CaseTypecombo.FormattingEnabled = True
        Me.CaseTypecombo.Items.AddRange(New Object() {"All", "Inquiry", "Case"})
        Me.CaseTypecombo.Location = New System.Drawing.Point(90, 11)
        Me.CaseTypecombo.Name = "CaseTypecombo"
        Me.CaseTypecombo.Size = New System.Drawing.Size(133, 27)
        Me.CaseTypecombo.TabIndex = 72
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(6, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "caseType:"
        '
        'storeNameCb
        '
        Me.storeNameCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.storeNameCb.FormattingEnabled = True
        Me.storeNameCb.Items.AddRange(New Object() {""})
        Me.storeNameCb.Location = New System.Drawing.Point(632, 47)
        Me.storeNameCb.Name = "storeNameCb"
        Me.storeNameCb.Size = New System.Drawing.Size(80, 21)
        Me.storeNameCb.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(590, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "store:"
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(824, 15)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Size = New System.Drawing.Size(177, 20)
        Me.trackNumTxt.TabIndex = 68
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(732, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 13)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "trackingNumber:"
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(632, 14)
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Size = New System.Drawing.Size(80, 20)
        Me.userNameTxt.TabIndex = 66
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(567, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "userName:"
        '
        'rIdTxt
        '
        Me.rIdTxt.Location = New System.Drawing.Point(316, 16)
        Me.rIdTxt.Name = "rIdTxt"
        Me.rIdTxt.Properties.Mask.EditMask = "d"
        Me.rIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.rIdTxt.Size = New System.Drawing.Size(74, 20)
        Me.rIdTxt.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(254, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "case Id:"
        '
        'inquiryStatusCb
        '
        Me.inquiryStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inquiryStatusCb.FormattingEnabled = True
        Me.inquiryStatusCb.Items.AddRange(New Object() {"Awaiting Process", "Waiting for Buyer Response", "Closed", "Closed with Escalation", "Unknow", "All"})
        Me.inquiryStatusCb.Location = New System.Drawing.Point(90, 48)
        Me.inquiryStatusCb.Name = "inquiryStatusCb"
        Me.inquiryStatusCb.Size = New System.Drawing.Size(133, 21)
        Me.inquiryStatusCb.TabIndex = 62
        Me.inquiryStatusCb.Visible = False
        '
        'oSnTxt
        '
        Me.oSnTxt.Location = New System.Drawing.Point(452, 52)
        Me.oSnTxt.Name = "oSnTxt"
        Me.oSnTxt.Size = New System.Drawing.Size(95, 20)
        Me.oSnTxt.TabIndex = 61
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(394, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "order Sn:"
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(1309, 21)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(101, 48)
        Me.searchBtn.TabIndex = 59
        Me.searchBtn.Text = "search"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "status:"
        '
        'cIdTxt
        '
        Me.cIdTxt.Location = New System.Drawing.Point(316, 51)
        Me.cIdTxt.Name = "cIdTxt"
        Me.cIdTxt.Size = New System.Drawing.Size(74, 20)
        Me.cIdTxt.TabIndex = 56
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(254, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "case Sn:"
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(452, 14)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Size = New System.Drawing.Size(95, 20)
        Me.oIdTxt.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(396, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "order Id:"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.detailPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'detailPanel
        '
        Me.detailPanel.Controls.Add(Me.DockPanel2_Container)
        Me.detailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPanel.ID = New System.Guid("9143b74f-1ba9-4ec2-94d1-908411f54039")
        Me.detailPanel.Location = New System.Drawing.Point(257, 0)
        Me.detailPanel.Name = "detailPanel"
        Me.detailPanel.OriginalSize = New System.Drawing.Size(1577, 200)
        Me.detailPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPanel.SavedIndex = 0
        Me.detailPanel.Size = New System.Drawing.Size(1577, 887)
        Me.detailPanel.Text = "Case Detail"
        Me.detailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.GroupBox4)
        Me.DockPanel2_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel2_Container.Controls.Add(Me.GroupControl3)
        Me.DockPanel2_Container.Controls.Add(Me.GroupControl2)
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl1)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1568, 860)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.saveFlagBtn)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Controls.Add(Me.FlagNote1)
        Me.GroupBox4.Controls.Add(Me.optionList)
        Me.GroupBox4.Location = New System.Drawing.Point(447, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(446, 549)
        Me.GroupBox4.TabIndex = 93
        Me.GroupBox4.TabStop = False
        '
        'saveFlagBtn
        '
        Me.saveFlagBtn.Image = CType(resources.GetObject("saveFlagBtn.Image"), System.Drawing.Image)
        Me.saveFlagBtn.Location = New System.Drawing.Point(384, 94)
        Me.saveFlagBtn.Name = "saveFlagBtn"
        Me.saveFlagBtn.Size = New System.Drawing.Size(56, 27)
        Me.saveFlagBtn.TabIndex = 80
        Me.saveFlagBtn.Text = "save"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.orignalTrackCheck)
        Me.GroupBox3.Controls.Add(Me.trackingLinkBtn)
        Me.GroupBox3.Controls.Add(Me.trackingNumberTxt)
        Me.GroupBox3.Controls.Add(Me.LabelControl18)
        Me.GroupBox3.Controls.Add(Me.carrierTxt)
        Me.GroupBox3.Controls.Add(Me.LabelControl15)
        Me.GroupBox3.Controls.Add(Me.submitBtn)
        Me.GroupBox3.Controls.Add(Me.commentTxt)
        Me.GroupBox3.Controls.Add(Me.LabelControl14)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 286)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(443, 252)
        Me.GroupBox3.TabIndex = 92
        Me.GroupBox3.TabStop = False
        '
        'orignalTrackCheck
        '
        Me.orignalTrackCheck.AutoSize = True
        Me.orignalTrackCheck.Location = New System.Drawing.Point(197, 37)
        Me.orignalTrackCheck.Name = "orignalTrackCheck"
        Me.orignalTrackCheck.Size = New System.Drawing.Size(143, 17)
        Me.orignalTrackCheck.TabIndex = 97
        Me.orignalTrackCheck.Text = "use orginal Tracking Info"
        Me.orignalTrackCheck.UseVisualStyleBackColor = True
        Me.orignalTrackCheck.Visible = False
        '
        'trackingLinkBtn
        '
        Me.trackingLinkBtn.Image = CType(resources.GetObject("trackingLinkBtn.Image"), System.Drawing.Image)
        Me.trackingLinkBtn.Location = New System.Drawing.Point(337, 57)
        Me.trackingLinkBtn.Name = "trackingLinkBtn"
        Me.trackingLinkBtn.Size = New System.Drawing.Size(28, 23)
        Me.trackingLinkBtn.TabIndex = 96
        Me.trackingLinkBtn.Visible = False
        '
        'trackingNumberTxt
        '
        Me.trackingNumberTxt.Location = New System.Drawing.Point(82, 62)
        Me.trackingNumberTxt.Name = "trackingNumberTxt"
        Me.trackingNumberTxt.Size = New System.Drawing.Size(244, 20)
        Me.trackingNumberTxt.TabIndex = 95
        Me.trackingNumberTxt.Visible = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(14, 62)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl18.TabIndex = 94
        Me.LabelControl18.Text = "tracking #:"
        Me.LabelControl18.Visible = False
        '
        'carrierTxt
        '
        Me.carrierTxt.Location = New System.Drawing.Point(82, 35)
        Me.carrierTxt.Name = "carrierTxt"
        Me.carrierTxt.Size = New System.Drawing.Size(100, 20)
        Me.carrierTxt.TabIndex = 93
        Me.carrierTxt.Visible = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(5, 38)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl15.TabIndex = 92
        Me.LabelControl15.Text = "carrierName:"
        Me.LabelControl15.Visible = False
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(343, 212)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(91, 35)
        Me.submitBtn.TabIndex = 50
        Me.submitBtn.Text = "Submit"
        '
        'commentTxt
        '
        Me.commentTxt.Location = New System.Drawing.Point(82, 89)
        Me.commentTxt.Name = "commentTxt"
        Me.commentTxt.Size = New System.Drawing.Size(255, 157)
        Me.commentTxt.TabIndex = 91
        Me.commentTxt.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(29, 106)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl14.TabIndex = 90
        Me.LabelControl14.Text = "comment:"
        Me.LabelControl14.Visible = False
        '
        'FlagNote1
        '
        Me.FlagNote1.Location = New System.Drawing.Point(22, 13)
        Me.FlagNote1.Margin = New System.Windows.Forms.Padding(4)
        Me.FlagNote1.Name = "FlagNote1"
        Me.FlagNote1.Size = New System.Drawing.Size(355, 119)
        Me.FlagNote1.TabIndex = 78
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(6, 152)
        Me.optionList.Name = "optionList"
        Me.optionList.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optionList.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.Appearance.Options.UseBackColor = True
        Me.optionList.Properties.Appearance.Options.UseFont = True
        Me.optionList.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.AppearanceFocused.Options.UseFont = True
        Me.optionList.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optionList.Properties.Columns = 1
        Me.optionList.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Columns
        Me.optionList.Size = New System.Drawing.Size(437, 128)
        Me.optionList.TabIndex = 27
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Location = New System.Drawing.Point(900, 2)
        Me.OrderViewer1.Margin = New System.Windows.Forms.Padding(4)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(659, 910)
        Me.OrderViewer1.TabIndex = 90
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.historyGc)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 558)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(891, 179)
        Me.GroupControl3.TabIndex = 6
        Me.GroupControl3.Text = "History"
        '
        'historyGc
        '
        Me.historyGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.historyGc.Location = New System.Drawing.Point(2, 20)
        Me.historyGc.MainView = Me.GridView4
        Me.historyGc.Name = "historyGc"
        Me.historyGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit4})
        Me.historyGc.Size = New System.Drawing.Size(887, 157)
        Me.historyGc.TabIndex = 0
        Me.historyGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn37})
        Me.GridView4.GridControl = Me.historyGc
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 40
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "date"
        Me.GridColumn33.FieldName = "date"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 0
        Me.GridColumn33.Width = 98
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "actor"
        Me.GridColumn34.FieldName = "actor"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 3
        Me.GridColumn34.Width = 102
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "action"
        Me.GridColumn35.FieldName = "action"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 246
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "description"
        Me.GridColumn37.ColumnEdit = Me.RepositoryItemMemoEdit4
        Me.GridColumn37.FieldName = "description"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 2
        Me.GridColumn37.Width = 425
        '
        'RepositoryItemMemoEdit4
        '
        Me.RepositoryItemMemoEdit4.Name = "RepositoryItemMemoEdit4"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),  _
            System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.shipmentGc)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 743)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(893, 109)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Shipment"
        '
        'shipmentGc
        '
        Me.shipmentGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.shipmentGc.Location = New System.Drawing.Point(2, 20)
        Me.shipmentGc.MainView = Me.GridView3
        Me.shipmentGc.Name = "shipmentGc"
        Me.shipmentGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.shipmentGc.Size = New System.Drawing.Size(889, 87)
        Me.shipmentGc.TabIndex = 0
        Me.shipmentGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn20, Me.GridColumn26, Me.GridColumn27, Me.GridColumn30, Me.GridColumn31, Me.GridColumn39})
        Me.GridView3.GridControl = Me.shipmentGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 40
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "shipmentId"
        Me.GridColumn20.FieldName = "shipmentId"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "trackingNumber"
        Me.GridColumn26.FieldName = "trackingNumber"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 2
        Me.GridColumn26.Width = 144
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "currentStatus"
        Me.GridColumn27.FieldName = "currentStatus"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 3
        Me.GridColumn27.Width = 114
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "estimateFromDate"
        Me.GridColumn30.FieldName = "estimateFromDate"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 4
        Me.GridColumn30.Width = 111
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "carrier"
        Me.GridColumn31.FieldName = "carrier"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 1
        Me.GridColumn31.Width = 85
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "estimateToDate"
        Me.GridColumn39.FieldName = "estimateToDate"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 5
        Me.GridColumn39.Width = 134
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox2)
        Me.PanelControl1.Controls.Add(Me.GroupBox5)
        Me.PanelControl1.Controls.Add(Me.caseWinnerTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.caseTypeCb)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.stateTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.finalResolutionTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.expectResolutionTxt)
        Me.PanelControl1.Controls.Add(Me.localRefreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.storeNameTxt)
        Me.PanelControl1.Controls.Add(Me.addNewCaseBtn)
        Me.PanelControl1.Controls.Add(Me.refreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.requestTimeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.duTimeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.dueTimeTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.statusTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.requestByTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.orderSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.caseSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.caseId)
        Me.PanelControl1.Location = New System.Drawing.Point(9, 10)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(432, 542)
        Me.PanelControl1.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.itemTitleTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl20)
        Me.GroupBox2.Controls.Add(Me.reasonTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.itemPriceTxt)
        Me.GroupBox2.Controls.Add(Me.typettt)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.amtTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl17)
        Me.GroupBox2.Controls.Add(Me.shippingCostTxt)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 257)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 110)
        Me.GroupBox2.TabIndex = 91
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "related Product"
        '
        'itemTitleTxt
        '
        Me.itemTitleTxt.Location = New System.Drawing.Point(60, 20)
        Me.itemTitleTxt.Name = "itemTitleTxt"
        Me.itemTitleTxt.Properties.Appearance.Options.UseFont = True
        Me.itemTitleTxt.Properties.ReadOnly = True
        Me.itemTitleTxt.Size = New System.Drawing.Size(311, 20)
        Me.itemTitleTxt.TabIndex = 36
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(6, 23)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl20.TabIndex = 37
        Me.LabelControl20.Text = "itemTitle:"
        '
        'reasonTxt
        '
        Me.reasonTxt.Location = New System.Drawing.Point(262, 52)
        Me.reasonTxt.Name = "reasonTxt"
        Me.reasonTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reasonTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.reasonTxt.Properties.Appearance.Options.UseFont = True
        Me.reasonTxt.Properties.Appearance.Options.UseForeColor = True
        Me.reasonTxt.Properties.ReadOnly = True
        Me.reasonTxt.Size = New System.Drawing.Size(109, 26)
        ToolTipTitleItem1.Text = "SNAD and Remorse"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem2)
        Me.reasonTxt.SuperTip = SuperToolTip1
        Me.reasonTxt.TabIndex = 89
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(22, 59)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "price:"
        '
        'itemPriceTxt
        '
        Me.itemPriceTxt.Location = New System.Drawing.Point(60, 51)
        Me.itemPriceTxt.Name = "itemPriceTxt"
        Me.itemPriceTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itemPriceTxt.Properties.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        Me.itemPriceTxt.Properties.Appearance.Options.UseFont = True
        Me.itemPriceTxt.Properties.Appearance.Options.UseForeColor = True
        Me.itemPriceTxt.Properties.ReadOnly = True
        Me.itemPriceTxt.Size = New System.Drawing.Size(154, 26)
        Me.itemPriceTxt.TabIndex = 8
        '
        'typettt
        '
        Me.typettt.Location = New System.Drawing.Point(226, 59)
        Me.typettt.Name = "typettt"
        Me.typettt.Size = New System.Drawing.Size(26, 13)
        Me.typettt.TabIndex = 88
        Me.typettt.Text = "type:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(11, 91)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Amount:"
        '
        'amtTxt
        '
        Me.amtTxt.Location = New System.Drawing.Point(58, 88)
        Me.amtTxt.Name = "amtTxt"
        Me.amtTxt.Properties.ReadOnly = True
        Me.amtTxt.Size = New System.Drawing.Size(120, 20)
        Me.amtTxt.TabIndex = 16
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(184, 87)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl17.TabIndex = 31
        Me.LabelControl17.Text = "shipping Cost:"
        '
        'shippingCostTxt
        '
        Me.shippingCostTxt.Location = New System.Drawing.Point(262, 84)
        Me.shippingCostTxt.Name = "shippingCostTxt"
        Me.shippingCostTxt.Properties.ReadOnly = True
        Me.shippingCostTxt.Size = New System.Drawing.Size(109, 20)
        Me.shippingCostTxt.TabIndex = 30
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.caseStatusTxt)
        Me.GroupBox5.Controls.Add(Me.LabelControl26)
        Me.GroupBox5.Controls.Add(Me.appealCommentTxt)
        Me.GroupBox5.Controls.Add(Me.appealStatusTxt)
        Me.GroupBox5.Controls.Add(Me.LabelControl25)
        Me.GroupBox5.Controls.Add(Me.LabelControl24)
        Me.GroupBox5.Controls.Add(Me.appealStatuslb)
        Me.GroupBox5.Controls.Add(Me.actorTxt)
        Me.GroupBox5.Controls.Add(Me.appealTimeTxt)
        Me.GroupBox5.Controls.Add(Me.LabelControl23)
        Me.GroupBox5.Controls.Add(Me.LabelControl22)
        Me.GroupBox5.Controls.Add(Me.rAmountTxt)
        Me.GroupBox5.ForeColor = System.Drawing.Color.DarkMagenta
        Me.GroupBox5.Location = New System.Drawing.Point(6, 371)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(421, 171)
        Me.GroupBox5.TabIndex = 89
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Appeal Info"
        '
        'caseStatusTxt
        '
        Me.caseStatusTxt.Location = New System.Drawing.Point(82, 16)
        Me.caseStatusTxt.Name = "caseStatusTxt"
        Me.caseStatusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.caseStatusTxt.Properties.Appearance.Options.UseFont = True
        Me.caseStatusTxt.Properties.ReadOnly = True
        Me.caseStatusTxt.Size = New System.Drawing.Size(290, 26)
        Me.caseStatusTxt.TabIndex = 100
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(11, 23)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl26.TabIndex = 101
        Me.LabelControl26.Text = "case status:"
        '
        'appealCommentTxt
        '
        Me.appealCommentTxt.Location = New System.Drawing.Point(83, 100)
        Me.appealCommentTxt.Name = "appealCommentTxt"
        Me.appealCommentTxt.Size = New System.Drawing.Size(321, 60)
        Me.appealCommentTxt.TabIndex = 99
        Me.appealCommentTxt.Text = ""
        '
        'appealStatusTxt
        '
        Me.appealStatusTxt.Location = New System.Drawing.Point(82, 47)
        Me.appealStatusTxt.Name = "appealStatusTxt"
        Me.appealStatusTxt.Properties.ReadOnly = True
        Me.appealStatusTxt.Size = New System.Drawing.Size(111, 20)
        Me.appealStatusTxt.TabIndex = 81
        Me.appealStatusTxt.Visible = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(29, 100)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl25.TabIndex = 98
        Me.LabelControl25.Text = "comment:"
        Me.LabelControl25.Visible = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(224, 77)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl24.TabIndex = 88
        Me.LabelControl24.Text = "actor:"
        '
        'appealStatuslb
        '
        Me.appealStatuslb.Location = New System.Drawing.Point(11, 48)
        Me.appealStatuslb.Name = "appealStatuslb"
        Me.appealStatuslb.Size = New System.Drawing.Size(66, 13)
        Me.appealStatuslb.TabIndex = 82
        Me.appealStatuslb.Text = "appealResult:"
        '
        'actorTxt
        '
        Me.actorTxt.Location = New System.Drawing.Point(263, 73)
        Me.actorTxt.Name = "actorTxt"
        Me.actorTxt.Properties.ReadOnly = True
        Me.actorTxt.Size = New System.Drawing.Size(141, 20)
        Me.actorTxt.TabIndex = 87
        '
        'appealTimeTxt
        '
        Me.appealTimeTxt.Location = New System.Drawing.Point(263, 47)
        Me.appealTimeTxt.Name = "appealTimeTxt"
        Me.appealTimeTxt.Properties.ReadOnly = True
        Me.appealTimeTxt.Size = New System.Drawing.Size(141, 20)
        Me.appealTimeTxt.TabIndex = 83
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(1, 73)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl23.TabIndex = 86
        Me.LabelControl23.Text = "refund Amount:"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(199, 50)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl22.TabIndex = 84
        Me.LabelControl22.Text = "appealTime:"
        '
        'rAmountTxt
        '
        Me.rAmountTxt.Location = New System.Drawing.Point(82, 73)
        Me.rAmountTxt.Name = "rAmountTxt"
        Me.rAmountTxt.Properties.ReadOnly = True
        Me.rAmountTxt.Size = New System.Drawing.Size(111, 20)
        Me.rAmountTxt.TabIndex = 85
        '
        'caseWinnerTxt
        '
        Me.caseWinnerTxt.Location = New System.Drawing.Point(301, 80)
        Me.caseWinnerTxt.Name = "caseWinnerTxt"
        Me.caseWinnerTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.caseWinnerTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.caseWinnerTxt.Properties.Appearance.Options.UseFont = True
        Me.caseWinnerTxt.Properties.Appearance.Options.UseForeColor = True
        Me.caseWinnerTxt.Size = New System.Drawing.Size(109, 26)
        Me.caseWinnerTxt.TabIndex = 73
        Me.caseWinnerTxt.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(235, 83)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl21.TabIndex = 72
        Me.LabelControl21.Text = "caseWinner:"
        Me.LabelControl21.Visible = False
        '
        'caseTypeCb
        '
        Me.caseTypeCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.caseTypeCb.FormattingEnabled = True
        Me.caseTypeCb.Items.AddRange(New Object() {"INR Request", "Return Case", "INR Case"})
        Me.caseTypeCb.Location = New System.Drawing.Point(81, 79)
        Me.caseTypeCb.Name = "caseTypeCb"
        Me.caseTypeCb.Size = New System.Drawing.Size(133, 21)
        Me.caseTypeCb.TabIndex = 71
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(15, 80)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl19.TabIndex = 50
        Me.LabelControl19.Text = "caseType:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(262, 174)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl13.TabIndex = 49
        Me.LabelControl13.Text = "state:"
        '
        'stateTxt
        '
        Me.stateTxt.Location = New System.Drawing.Point(297, 166)
        Me.stateTxt.Name = "stateTxt"
        Me.stateTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stateTxt.Properties.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.stateTxt.Properties.Appearance.Options.UseFont = True
        Me.stateTxt.Properties.Appearance.Options.UseForeColor = True
        Me.stateTxt.Properties.ReadOnly = True
        Me.stateTxt.Size = New System.Drawing.Size(124, 26)
        Me.stateTxt.TabIndex = 48
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(4, 235)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl11.TabIndex = 47
        Me.LabelControl11.Text = "Final Resolution:"
        '
        'finalResolutionTxt
        '
        Me.finalResolutionTxt.Location = New System.Drawing.Point(85, 231)
        Me.finalResolutionTxt.Name = "finalResolutionTxt"
        Me.finalResolutionTxt.Properties.ReadOnly = True
        Me.finalResolutionTxt.Size = New System.Drawing.Size(342, 20)
        Me.finalResolutionTxt.TabIndex = 46
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(223, 206)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl10.TabIndex = 45
        Me.LabelControl10.Text = "buyer Expect:"
        '
        'expectResolutionTxt
        '
        Me.expectResolutionTxt.Location = New System.Drawing.Point(297, 198)
        Me.expectResolutionTxt.Name = "expectResolutionTxt"
        Me.expectResolutionTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.expectResolutionTxt.Properties.Appearance.Options.UseFont = True
        Me.expectResolutionTxt.Properties.ReadOnly = True
        Me.expectResolutionTxt.Size = New System.Drawing.Size(124, 26)
        Me.expectResolutionTxt.TabIndex = 44
        '
        'localRefreshBtn
        '
        Me.localRefreshBtn.Image = CType(resources.GetObject("localRefreshBtn.Image"), System.Drawing.Image)
        Me.localRefreshBtn.Location = New System.Drawing.Point(169, 11)
        Me.localRefreshBtn.Name = "localRefreshBtn"
        Me.localRefreshBtn.Size = New System.Drawing.Size(21, 23)
        Me.localRefreshBtn.TabIndex = 42
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(262, 51)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "store:"
        '
        'storeNameTxt
        '
        Me.storeNameTxt.Location = New System.Drawing.Point(301, 48)
        Me.storeNameTxt.Name = "storeNameTxt"
        Me.storeNameTxt.Size = New System.Drawing.Size(109, 20)
        Me.storeNameTxt.TabIndex = 40
        '
        'addNewCaseBtn
        '
        Me.addNewCaseBtn.Image = CType(resources.GetObject("addNewCaseBtn.Image"), System.Drawing.Image)
        Me.addNewCaseBtn.Location = New System.Drawing.Point(185, 46)
        Me.addNewCaseBtn.Name = "addNewCaseBtn"
        Me.addNewCaseBtn.Size = New System.Drawing.Size(71, 23)
        Me.addNewCaseBtn.TabIndex = 39
        Me.addNewCaseBtn.Text = "download"
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(199, 11)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(52, 23)
        Me.refreshBtn.TabIndex = 26
        Me.refreshBtn.Text = "sync"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(6, 112)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "creationTime:"
        '
        'requestTimeTxt
        '
        Me.requestTimeTxt.Location = New System.Drawing.Point(81, 109)
        Me.requestTimeTxt.Name = "requestTimeTxt"
        Me.requestTimeTxt.Properties.ReadOnly = True
        Me.requestTimeTxt.Size = New System.Drawing.Size(171, 20)
        Me.requestTimeTxt.TabIndex = 22
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(14, 203)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "Due Time:"
        '
        'duTimeTxt
        '
        Me.duTimeTxt.Location = New System.Drawing.Point(81, 202)
        Me.duTimeTxt.Name = "duTimeTxt"
        Me.duTimeTxt.Properties.ReadOnly = True
        Me.duTimeTxt.Size = New System.Drawing.Size(125, 20)
        Me.duTimeTxt.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(8, 145)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "responseBy:"
        '
        'dueTimeTxt
        '
        Me.dueTimeTxt.Location = New System.Drawing.Point(81, 142)
        Me.dueTimeTxt.Name = "dueTimeTxt"
        Me.dueTimeTxt.Properties.ReadOnly = True
        Me.dueTimeTxt.Size = New System.Drawing.Size(133, 20)
        Me.dueTimeTxt.TabIndex = 12
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(17, 179)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "status:"
        '
        'statusTxt
        '
        Me.statusTxt.Location = New System.Drawing.Point(81, 171)
        Me.statusTxt.Name = "statusTxt"
        Me.statusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.statusTxt.Properties.Appearance.Options.UseFont = True
        Me.statusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.statusTxt.Properties.ReadOnly = True
        Me.statusTxt.Size = New System.Drawing.Size(175, 26)
        Me.statusTxt.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(275, 112)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "by:"
        '
        'requestByTxt
        '
        Me.requestByTxt.Location = New System.Drawing.Point(299, 109)
        Me.requestByTxt.Name = "requestByTxt"
        Me.requestByTxt.Properties.ReadOnly = True
        Me.requestByTxt.Size = New System.Drawing.Size(111, 20)
        Me.requestByTxt.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(257, 16)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "orderSn:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(305, 13)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Properties.ReadOnly = True
        Me.orderSnTxt.Size = New System.Drawing.Size(105, 20)
        Me.orderSnTxt.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(24, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "case Sn:"
        '
        'caseSnTxt
        '
        Me.caseSnTxt.Location = New System.Drawing.Point(81, 48)
        Me.caseSnTxt.Name = "caseSnTxt"
        Me.caseSnTxt.Size = New System.Drawing.Size(98, 20)
        Me.caseSnTxt.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "caseId:"
        '
        'caseId
        '
        Me.caseId.Location = New System.Drawing.Point(81, 13)
        Me.caseId.Name = "caseId"
        Me.caseId.Size = New System.Drawing.Size(80, 20)
        Me.caseId.TabIndex = 0
        '
        'ebayCase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1834, 887)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ebayCase"
        Me.Text = "ebayCaseManage"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cListGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.detailPanel.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.commentTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.historyGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.shipmentGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.itemTitleTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemPriceTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shippingCostTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.caseStatusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appealStatusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.actorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appealTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rAmountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caseWinnerTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.finalResolutionTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.expectResolutionTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.requestTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.duTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dueTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.requestByTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caseSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caseId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

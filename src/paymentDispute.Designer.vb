<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class paymentDispute
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(paymentDispute))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.disputeStatusCb = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.decisionCb = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.storeNameCb = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.disputeIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.oSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.disputeSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.disputeGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.didsfds = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.disputeIddfsdf = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.detailPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.noteTxt = New System.Windows.Forms.RichTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.eTrackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.eCarrierTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.filePnl = New DevExpress.XtraEditors.GroupControl()
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.evidenceGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.shipmentPanel = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.trackNumberTxt = New DevExpress.XtraEditors.TextEdit()
        Me.carrierTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.dCurrencyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.dAmountTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.respondByDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.buyerNoteTxt = New System.Windows.Forms.RichTextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.activityGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ebayDecisionTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.getListBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.protectionStatusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.typettt = New DevExpress.XtraEditors.LabelControl()
        Me.localRefreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.storeNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addNewDisputeBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.openDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.sellerResponseTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.statusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.reasonTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.buyerUserIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dIdText = New DevExpress.XtraEditors.TextEdit()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        Me.FlagNote1 = New CallaLia.flagNote()
        Me.saveFlagBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.disputeIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.disputeSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.disputeGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel3.SuspendLayout()
        Me.detailPnl.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.eTrackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eCarrierTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.filePnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.filePnl.SuspendLayout()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        CType(Me.evidenceGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipmentPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shipmentPanel.SuspendLayout()
        CType(Me.trackNumberTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dCurrencyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dAmountTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respondByDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.activityGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ebayDecisionTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.protectionStatusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sellerResponseTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.buyerUserIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dIdText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.disputeStatusCb)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.decisionCb)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.storeNameCb)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.trackNumTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.userNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.disputeIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.oSnTxt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.searchBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.disputeSnTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.oIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1644, 79)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "search"
        '
        'disputeStatusCb
        '
        Me.disputeStatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.disputeStatusCb.FormattingEnabled = True
        Me.disputeStatusCb.Items.AddRange(New Object() {"All", "Open", "Action Needed", "Closed"})
        Me.disputeStatusCb.Location = New System.Drawing.Point(53, 22)
        Me.disputeStatusCb.Name = "disputeStatusCb"
        Me.disputeStatusCb.Size = New System.Drawing.Size(144, 21)
        Me.disputeStatusCb.TabIndex = 78
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1115, 35)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(60, 32)
        Me.SimpleButton1.TabIndex = 81
        Me.SimpleButton1.Text = "reset"
        '
        'decisionCb
        '
        Me.decisionCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.decisionCb.FormattingEnabled = True
        Me.decisionCb.Items.AddRange(New Object() {"All", "Accept", "Accept With Return", "Contest", "Response over due"})
        Me.decisionCb.Location = New System.Drawing.Point(53, 52)
        Me.decisionCb.Name = "decisionCb"
        Me.decisionCb.Size = New System.Drawing.Size(144, 21)
        Me.decisionCb.TabIndex = 80
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Decison:"
        '
        'storeNameCb
        '
        Me.storeNameCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.storeNameCb.FormattingEnabled = True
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
        'disputeIdTxt
        '
        Me.disputeIdTxt.Location = New System.Drawing.Point(316, 16)
        Me.disputeIdTxt.Name = "disputeIdTxt"
        Me.disputeIdTxt.Properties.Mask.EditMask = "d"
        Me.disputeIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.disputeIdTxt.Size = New System.Drawing.Size(74, 20)
        Me.disputeIdTxt.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(254, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "dispute Id:"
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
        Me.searchBtn.Location = New System.Drawing.Point(1197, 20)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(101, 48)
        Me.searchBtn.TabIndex = 59
        Me.searchBtn.Text = "search"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "status:"
        '
        'disputeSnTxt
        '
        Me.disputeSnTxt.Location = New System.Drawing.Point(316, 51)
        Me.disputeSnTxt.Name = "disputeSnTxt"
        Me.disputeSnTxt.Size = New System.Drawing.Size(74, 20)
        Me.disputeSnTxt.TabIndex = 56
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(254, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "dispute Sn:"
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
        'disputeGc
        '
        Me.disputeGc.Location = New System.Drawing.Point(12, 97)
        Me.disputeGc.MainView = Me.GridView1
        Me.disputeGc.Name = "disputeGc"
        Me.disputeGc.Size = New System.Drawing.Size(1824, 802)
        Me.disputeGc.TabIndex = 6
        Me.disputeGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.Linen
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.didsfds, Me.disputeIddfsdf, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.GridView1.GridControl = Me.disputeGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.RowHeight = 35
        '
        'didsfds
        '
        Me.didsfds.Caption = "disputeId"
        Me.didsfds.FieldName = "id"
        Me.didsfds.Name = "didsfds"
        Me.didsfds.Visible = True
        Me.didsfds.VisibleIndex = 0
        Me.didsfds.Width = 66
        '
        'disputeIddfsdf
        '
        Me.disputeIddfsdf.Caption = "dispute Sn"
        Me.disputeIddfsdf.FieldName = "disputeSn"
        Me.disputeIddfsdf.Name = "disputeIddfsdf"
        Me.disputeIddfsdf.Visible = True
        Me.disputeIddfsdf.VisibleIndex = 2
        Me.disputeIddfsdf.Width = 107
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "reason"
        Me.GridColumn3.FieldName = "reason"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 136
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "sellerName"
        Me.GridColumn4.FieldName = "storeName"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 11
        Me.GridColumn4.Width = 362
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "orderSn"
        Me.GridColumn5.FieldName = "orderId"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.GridColumn5.Width = 152
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "buyerUserId"
        Me.GridColumn6.FieldName = "buyerUsername"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 10
        Me.GridColumn6.Width = 342
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "orderId"
        Me.GridColumn7.FieldName = "orderId"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 112
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "status"
        Me.GridColumn8.FieldName = "status"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 128
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "openDate"
        Me.GridColumn9.FieldName = "openDate"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 131
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "sellerResponse"
        Me.GridColumn16.FieldName = "sellerResponse"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 6
        Me.GridColumn16.Width = 153
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "amount"
        Me.GridColumn17.FieldName = "amount"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 8
        Me.GridColumn17.Width = 69
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "currency"
        Me.GridColumn18.FieldName = "currency"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 9
        Me.GridColumn18.Width = 48
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.DockPanel3})
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.detailPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.FloatLocation = New System.Drawing.Point(441, 175)
        Me.DockPanel1.FloatSize = New System.Drawing.Size(934, 676)
        Me.DockPanel1.ID = New System.Guid("b941b679-2754-4f14-af78-c02e998bf661")
        Me.DockPanel1.Location = New System.Drawing.Point(-32768, -32768)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(934, 676)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(926, 648)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel3.ID = New System.Guid("8a4b5fa8-3470-432f-bb08-24bb364e9516")
        Me.DockPanel3.Location = New System.Drawing.Point(1439, 0)
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel3.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel3.SavedIndex = 1
        Me.DockPanel3.Size = New System.Drawing.Size(200, 867)
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3_Container.Size = New System.Drawing.Size(191, 840)
        Me.DockPanel3_Container.TabIndex = 0
        '
        'detailPnl
        '
        Me.detailPnl.Controls.Add(Me.DockPanel2_Container)
        Me.detailPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPnl.ID = New System.Guid("1bdc15b1-709e-422a-98ed-3309fbf79e42")
        Me.detailPnl.Location = New System.Drawing.Point(334, 0)
        Me.detailPnl.Name = "detailPnl"
        Me.detailPnl.OriginalSize = New System.Drawing.Size(1505, 200)
        Me.detailPnl.Size = New System.Drawing.Size(1505, 911)
        Me.detailPnl.Text = "Dispute Infomation"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.Label9)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl19)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl18)
        Me.DockPanel2_Container.Controls.Add(Me.noteTxt)
        Me.DockPanel2_Container.Controls.Add(Me.GroupBox3)
        Me.DockPanel2_Container.Controls.Add(Me.submitBtn)
        Me.DockPanel2_Container.Controls.Add(Me.optionList)
        Me.DockPanel2_Container.Controls.Add(Me.GroupBox2)
        Me.DockPanel2_Container.Controls.Add(Me.PanelControl1)
        Me.DockPanel2_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel2_Container.Controls.Add(Me.FlagNote1)
        Me.DockPanel2_Container.Controls.Add(Me.saveFlagBtn)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1496, 884)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(485, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 13)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "can not handle"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(500, 318)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl19.TabIndex = 107
        Me.LabelControl19.Text = "only we can see this note"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(465, 260)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl18.TabIndex = 104
        Me.LabelControl18.Text = "note:"
        '
        'noteTxt
        '
        Me.noteTxt.Location = New System.Drawing.Point(497, 257)
        Me.noteTxt.Name = "noteTxt"
        Me.noteTxt.Size = New System.Drawing.Size(296, 57)
        Me.noteTxt.TabIndex = 106
        Me.noteTxt.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.eTrackNumTxt)
        Me.GroupBox3.Controls.Add(Me.LabelControl15)
        Me.GroupBox3.Controls.Add(Me.eCarrierTxt)
        Me.GroupBox3.Controls.Add(Me.LabelControl14)
        Me.GroupBox3.Location = New System.Drawing.Point(454, 364)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(347, 123)
        Me.GroupBox3.TabIndex = 105
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tracking Information"
        Me.GroupBox3.Visible = False
        '
        'eTrackNumTxt
        '
        Me.eTrackNumTxt.Location = New System.Drawing.Point(81, 78)
        Me.eTrackNumTxt.Name = "eTrackNumTxt"
        Me.eTrackNumTxt.Size = New System.Drawing.Size(252, 20)
        Me.eTrackNumTxt.TabIndex = 103
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(8, 81)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl15.TabIndex = 100
        Me.LabelControl15.Text = "TrackNumber:"
        '
        'eCarrierTxt
        '
        Me.eCarrierTxt.Location = New System.Drawing.Point(80, 43)
        Me.eCarrierTxt.Name = "eCarrierTxt"
        Me.eCarrierTxt.Size = New System.Drawing.Size(253, 20)
        Me.eCarrierTxt.TabIndex = 101
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(7, 46)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl14.TabIndex = 102
        Me.LabelControl14.Text = "carrierName:"
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(695, 493)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(106, 37)
        Me.submitBtn.TabIndex = 104
        Me.submitBtn.Text = "submit"
        Me.submitBtn.Visible = False
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(461, 143)
        Me.optionList.Name = "optionList"
        Me.optionList.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optionList.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.Appearance.Options.UseBackColor = True
        Me.optionList.Properties.Appearance.Options.UseFont = True
        Me.optionList.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.AppearanceFocused.Options.UseFont = True
        Me.optionList.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optionList.Properties.Columns = 1
        Me.optionList.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Column
        Me.optionList.Size = New System.Drawing.Size(332, 98)
        Me.optionList.TabIndex = 27
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.filePnl)
        Me.GroupBox2.Controls.Add(Me.evidenceGc)
        Me.GroupBox2.Controls.Add(Me.shipmentPanel)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 522)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(784, 344)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Evidence"
        '
        'filePnl
        '
        Me.filePnl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.filePnl.Controls.Add(Me.GalleryControl1)
        Me.filePnl.Location = New System.Drawing.Point(7, 197)
        Me.filePnl.Name = "filePnl"
        Me.filePnl.Size = New System.Drawing.Size(763, 141)
        Me.filePnl.TabIndex = 10
        Me.filePnl.Text = "files"
        '
        'GalleryControl1
        '
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.DesignGalleryGroupIndex = 0
        Me.GalleryControl1.DesignGalleryItemIndex = 0
        Me.GalleryControl1.Location = New System.Drawing.Point(8, 23)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(741, 113)
        Me.GalleryControl1.TabIndex = 44
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(720, 109)
        '
        'evidenceGc
        '
        Me.evidenceGc.Location = New System.Drawing.Point(12, 20)
        Me.evidenceGc.MainView = Me.GridView3
        Me.evidenceGc.Name = "evidenceGc"
        Me.evidenceGc.Size = New System.Drawing.Size(386, 171)
        Me.evidenceGc.TabIndex = 0
        Me.evidenceGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
        Me.GridView3.GridControl = Me.evidenceGc
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "evidenceId"
        Me.GridColumn2.FieldName = "evidenceId"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 61
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "evidenceType"
        Me.GridColumn12.FieldName = "evidenceType"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        Me.GridColumn12.Width = 100
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "author"
        Me.GridColumn13.FieldName = "actor"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 68
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "respondByDate"
        Me.GridColumn14.FieldName = "respondByDate"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 93
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "providedDate"
        Me.GridColumn15.FieldName = "providedDate"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 82
        '
        'shipmentPanel
        '
        Me.shipmentPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shipmentPanel.Controls.Add(Me.LabelControl9)
        Me.shipmentPanel.Controls.Add(Me.trackNumberTxt)
        Me.shipmentPanel.Controls.Add(Me.carrierTxt)
        Me.shipmentPanel.Controls.Add(Me.LabelControl11)
        Me.shipmentPanel.Location = New System.Drawing.Point(404, 20)
        Me.shipmentPanel.Name = "shipmentPanel"
        Me.shipmentPanel.Size = New System.Drawing.Size(366, 171)
        Me.shipmentPanel.TabIndex = 9
        Me.shipmentPanel.Text = "shipmentInfo"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(23, 82)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl9.TabIndex = 103
        Me.LabelControl9.Text = "trackingNumber:"
        '
        'trackNumberTxt
        '
        Me.trackNumberTxt.Location = New System.Drawing.Point(105, 79)
        Me.trackNumberTxt.Name = "trackNumberTxt"
        Me.trackNumberTxt.Properties.ReadOnly = True
        Me.trackNumberTxt.Size = New System.Drawing.Size(214, 20)
        Me.trackNumberTxt.TabIndex = 98
        '
        'carrierTxt
        '
        Me.carrierTxt.Location = New System.Drawing.Point(105, 37)
        Me.carrierTxt.Name = "carrierTxt"
        Me.carrierTxt.Properties.ReadOnly = True
        Me.carrierTxt.Size = New System.Drawing.Size(214, 20)
        Me.carrierTxt.TabIndex = 102
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(64, 40)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl11.TabIndex = 101
        Me.LabelControl11.Text = "carrier:"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.dCurrencyTxt)
        Me.PanelControl1.Controls.Add(Me.dAmountTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.respondByDateTxt)
        Me.PanelControl1.Controls.Add(Me.buyerNoteTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.ebayDecisionTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.orderIdTxt)
        Me.PanelControl1.Controls.Add(Me.getListBtn)
        Me.PanelControl1.Controls.Add(Me.protectionStatusTxt)
        Me.PanelControl1.Controls.Add(Me.typettt)
        Me.PanelControl1.Controls.Add(Me.localRefreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.storeNameTxt)
        Me.PanelControl1.Controls.Add(Me.addNewDisputeBtn)
        Me.PanelControl1.Controls.Add(Me.refreshBtn)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.openDateTxt)
        Me.PanelControl1.Controls.Add(Me.sellerResponseTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.statusTxt)
        Me.PanelControl1.Controls.Add(Me.reasonTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.buyerUserIdTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.orderSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.dSnTxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.dIdText)
        Me.PanelControl1.Location = New System.Drawing.Point(17, 9)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(431, 507)
        Me.PanelControl1.TabIndex = 8
        '
        'dCurrencyTxt
        '
        Me.dCurrencyTxt.Location = New System.Drawing.Point(343, 172)
        Me.dCurrencyTxt.Name = "dCurrencyTxt"
        Me.dCurrencyTxt.Properties.ReadOnly = True
        Me.dCurrencyTxt.Size = New System.Drawing.Size(57, 20)
        Me.dCurrencyTxt.TabIndex = 105
        '
        'dAmountTxt
        '
        Me.dAmountTxt.Location = New System.Drawing.Point(284, 172)
        Me.dAmountTxt.Name = "dAmountTxt"
        Me.dAmountTxt.Properties.ReadOnly = True
        Me.dAmountTxt.Size = New System.Drawing.Size(57, 20)
        Me.dAmountTxt.TabIndex = 103
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(236, 175)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl20.TabIndex = 102
        Me.LabelControl20.Text = "amount:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(236, 107)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl17.TabIndex = 101
        Me.LabelControl17.Text = "DueDate:"
        '
        'respondByDateTxt
        '
        Me.respondByDateTxt.Location = New System.Drawing.Point(285, 105)
        Me.respondByDateTxt.Name = "respondByDateTxt"
        Me.respondByDateTxt.Properties.Appearance.BackColor = System.Drawing.Color.LightCoral
        Me.respondByDateTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Yellow
        Me.respondByDateTxt.Properties.Appearance.Options.UseBackColor = True
        Me.respondByDateTxt.Properties.Appearance.Options.UseForeColor = True
        Me.respondByDateTxt.Properties.ReadOnly = True
        Me.respondByDateTxt.Size = New System.Drawing.Size(125, 20)
        Me.respondByDateTxt.TabIndex = 100
        '
        'buyerNoteTxt
        '
        Me.buyerNoteTxt.Location = New System.Drawing.Point(78, 243)
        Me.buyerNoteTxt.Name = "buyerNoteTxt"
        Me.buyerNoteTxt.Size = New System.Drawing.Size(335, 69)
        Me.buyerNoteTxt.TabIndex = 99
        Me.buyerNoteTxt.Text = ""
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(11, 251)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl13.TabIndex = 98
        Me.LabelControl13.Text = "Buyer Note:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(2, 220)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl8.TabIndex = 97
        Me.LabelControl8.Text = "our response:"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.activityGc)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 318)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(421, 184)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "dispute Activity"
        '
        'activityGc
        '
        Me.activityGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.activityGc.Location = New System.Drawing.Point(2, 20)
        Me.activityGc.MainView = Me.GridView2
        Me.activityGc.Name = "activityGc"
        Me.activityGc.Size = New System.Drawing.Size(417, 162)
        Me.activityGc.TabIndex = 0
        Me.activityGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn10, Me.GridColumn11})
        Me.GridView2.GridControl = Me.activityGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "activityDate"
        Me.GridColumn1.FieldName = "activityDate"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 220
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "activity"
        Me.GridColumn10.FieldName = "activityType"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 341
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "author"
        Me.GridColumn11.FieldName = "actor"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 251
        '
        'ebayDecisionTxt
        '
        Me.ebayDecisionTxt.Location = New System.Drawing.Point(78, 185)
        Me.ebayDecisionTxt.Name = "ebayDecisionTxt"
        Me.ebayDecisionTxt.Properties.ReadOnly = True
        Me.ebayDecisionTxt.Size = New System.Drawing.Size(139, 20)
        Me.ebayDecisionTxt.TabIndex = 96
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(7, 188)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl5.TabIndex = 95
        Me.LabelControl5.Text = "ebay Decison:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(21, 75)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl10.TabIndex = 94
        Me.LabelControl10.Text = "orderId:"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(67, 72)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Size = New System.Drawing.Size(96, 20)
        Me.orderIdTxt.TabIndex = 93
        '
        'getListBtn
        '
        Me.getListBtn.Image = CType(resources.GetObject("getListBtn.Image"), System.Drawing.Image)
        Me.getListBtn.Location = New System.Drawing.Point(392, 72)
        Me.getListBtn.Name = "getListBtn"
        Me.getListBtn.Size = New System.Drawing.Size(21, 23)
        Me.getListBtn.TabIndex = 92
        '
        'protectionStatusTxt
        '
        Me.protectionStatusTxt.Location = New System.Drawing.Point(285, 211)
        Me.protectionStatusTxt.Name = "protectionStatusTxt"
        Me.protectionStatusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.protectionStatusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.protectionStatusTxt.Properties.Appearance.Options.UseFont = True
        Me.protectionStatusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.protectionStatusTxt.Properties.ReadOnly = True
        Me.protectionStatusTxt.Size = New System.Drawing.Size(125, 26)
        ToolTipTitleItem1.Text = "SNAD and Remorse"
        ToolTipItem1.LeftIndent = 6
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.protectionStatusTxt.SuperTip = SuperToolTip1
        Me.protectionStatusTxt.TabIndex = 89
        '
        'typettt
        '
        Me.typettt.Location = New System.Drawing.Point(226, 219)
        Me.typettt.Name = "typettt"
        Me.typettt.Size = New System.Drawing.Size(53, 13)
        Me.typettt.TabIndex = 88
        Me.typettt.Text = "protection:"
        '
        'localRefreshBtn
        '
        Me.localRefreshBtn.Image = CType(resources.GetObject("localRefreshBtn.Image"), System.Drawing.Image)
        Me.localRefreshBtn.Location = New System.Drawing.Point(165, 11)
        Me.localRefreshBtn.Name = "localRefreshBtn"
        Me.localRefreshBtn.Size = New System.Drawing.Size(21, 23)
        Me.localRefreshBtn.TabIndex = 42
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(248, 49)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl16.TabIndex = 41
        Me.LabelControl16.Text = "store:"
        '
        'storeNameTxt
        '
        Me.storeNameTxt.Location = New System.Drawing.Point(283, 45)
        Me.storeNameTxt.Name = "storeNameTxt"
        Me.storeNameTxt.Size = New System.Drawing.Size(129, 20)
        Me.storeNameTxt.TabIndex = 40
        '
        'addNewDisputeBtn
        '
        Me.addNewDisputeBtn.Image = CType(resources.GetObject("addNewDisputeBtn.Image"), System.Drawing.Image)
        Me.addNewDisputeBtn.Location = New System.Drawing.Point(171, 43)
        Me.addNewDisputeBtn.Name = "addNewDisputeBtn"
        Me.addNewDisputeBtn.Size = New System.Drawing.Size(71, 23)
        Me.addNewDisputeBtn.TabIndex = 39
        Me.addNewDisputeBtn.Text = "download"
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(188, 11)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(52, 23)
        Me.refreshBtn.TabIndex = 26
        Me.refreshBtn.Text = "sync"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(15, 107)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "creation:"
        '
        'openDateTxt
        '
        Me.openDateTxt.Location = New System.Drawing.Point(64, 104)
        Me.openDateTxt.Name = "openDateTxt"
        Me.openDateTxt.Properties.ReadOnly = True
        Me.openDateTxt.Size = New System.Drawing.Size(156, 20)
        Me.openDateTxt.TabIndex = 22
        '
        'sellerResponseTxt
        '
        Me.sellerResponseTxt.Location = New System.Drawing.Point(78, 217)
        Me.sellerResponseTxt.Name = "sellerResponseTxt"
        Me.sellerResponseTxt.Properties.ReadOnly = True
        Me.sellerResponseTxt.Size = New System.Drawing.Size(142, 20)
        Me.sellerResponseTxt.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(32, 147)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "type:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(243, 146)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "status:"
        '
        'statusTxt
        '
        Me.statusTxt.Location = New System.Drawing.Point(283, 140)
        Me.statusTxt.Name = "statusTxt"
        Me.statusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.statusTxt.Properties.Appearance.Options.UseFont = True
        Me.statusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.statusTxt.Properties.ReadOnly = True
        Me.statusTxt.Size = New System.Drawing.Size(130, 26)
        Me.statusTxt.TabIndex = 10
        '
        'reasonTxt
        '
        Me.reasonTxt.Location = New System.Drawing.Point(64, 140)
        Me.reasonTxt.Name = "reasonTxt"
        Me.reasonTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reasonTxt.Properties.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        Me.reasonTxt.Properties.Appearance.Options.UseFont = True
        Me.reasonTxt.Properties.Appearance.Options.UseForeColor = True
        Me.reasonTxt.Properties.ReadOnly = True
        Me.reasonTxt.Size = New System.Drawing.Size(156, 26)
        Me.reasonTxt.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(196, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "buyerUserName:"
        '
        'buyerUserIdTxt
        '
        Me.buyerUserIdTxt.Location = New System.Drawing.Point(283, 72)
        Me.buyerUserIdTxt.Name = "buyerUserIdTxt"
        Me.buyerUserIdTxt.Properties.ReadOnly = True
        Me.buyerUserIdTxt.Size = New System.Drawing.Size(107, 20)
        Me.buyerUserIdTxt.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(240, 16)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "orderSn:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(283, 14)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Properties.ReadOnly = True
        Me.orderSnTxt.Size = New System.Drawing.Size(130, 20)
        Me.orderSnTxt.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(7, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "dispute Sn:"
        '
        'dSnTxt
        '
        Me.dSnTxt.Location = New System.Drawing.Point(66, 46)
        Me.dSnTxt.Name = "dSnTxt"
        Me.dSnTxt.Size = New System.Drawing.Size(97, 20)
        Me.dSnTxt.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "disputeId:"
        '
        'dIdText
        '
        Me.dIdText.Location = New System.Drawing.Point(64, 13)
        Me.dIdText.Name = "dIdText"
        Me.dIdText.Size = New System.Drawing.Size(97, 20)
        Me.dIdText.TabIndex = 0
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderViewer1.Location = New System.Drawing.Point(807, 6)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(1304, 870)
        Me.OrderViewer1.TabIndex = 9
        '
        'FlagNote1
        '
        Me.FlagNote1.Location = New System.Drawing.Point(454, 12)
        Me.FlagNote1.Name = "FlagNote1"
        Me.FlagNote1.Size = New System.Drawing.Size(355, 95)
        Me.FlagNote1.TabIndex = 90
        Me.FlagNote1.Visible = False
        '
        'saveFlagBtn
        '
        Me.saveFlagBtn.Image = CType(resources.GetObject("saveFlagBtn.Image"), System.Drawing.Image)
        Me.saveFlagBtn.Location = New System.Drawing.Point(737, 110)
        Me.saveFlagBtn.Name = "saveFlagBtn"
        Me.saveFlagBtn.Size = New System.Drawing.Size(56, 27)
        Me.saveFlagBtn.TabIndex = 91
        Me.saveFlagBtn.Text = "save"
        Me.saveFlagBtn.Visible = False
        '
        'paymentDispute
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1839, 911)
        Me.Controls.Add(Me.detailPnl)
        Me.Controls.Add(Me.disputeGc)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "paymentDispute"
        Me.Text = "paymentDispute"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.disputeIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.disputeSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.disputeGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel3.ResumeLayout(False)
        Me.detailPnl.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.eTrackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eCarrierTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.filePnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.filePnl.ResumeLayout(False)
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        CType(Me.evidenceGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipmentPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shipmentPanel.ResumeLayout(False)
        Me.shipmentPanel.PerformLayout()
        CType(Me.trackNumberTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dCurrencyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dAmountTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respondByDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.activityGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ebayDecisionTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.protectionStatusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.storeNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.openDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sellerResponseTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reasonTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.buyerUserIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dIdText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents disputeStatusCb As System.Windows.Forms.ComboBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents decisionCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents storeNameCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents trackNumTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents userNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents disputeIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents oSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents disputeSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents oIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents disputeGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents didsfds As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents disputeIddfsdf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents detailPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents OrderViewer1 As CallaLia.orderViewer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents getListBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveFlagBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlagNote1 As CallaLia.flagNote
    Friend WithEvents protectionStatusTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents typettt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents localRefreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents storeNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addNewDisputeBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents openDateTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sellerResponseTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents statusTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents reasonTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents buyerUserIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dIdText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents activityGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents shipmentPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents evidenceGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ebayDecisionTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents filePnl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GalleryControl1 As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents trackNumberTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents carrierTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents buyerNoteTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optionList As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents eTrackNumTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eCarrierTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents respondByDateTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents noteTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dCurrencyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dAmountTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class claimInsurance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(claimInsurance))
        Me.claimListGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.didsfds = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusCb = New System.Windows.Forms.ComboBox()
        Me.resetBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.carrierNameTxt = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.shipmentIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.claimIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.detailPn = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.activityGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.trackBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.rTrackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rCreateByTxt = New DevExpress.XtraEditors.TextEdit()
        Me.rServiceTxt = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rCarrierTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.rTypeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.rOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.localRefreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.createTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.statusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.rClaimIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.OrderViewer1 = New CallaLia.orderViewer()
        CType(Me.claimListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipmentIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.claimIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detailPn.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.activityGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.rTrackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rCreateByTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rCarrierTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rTypeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.createTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rClaimIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'claimListGc
        '
        Me.claimListGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.claimListGc.Location = New System.Drawing.Point(12, 90)
        Me.claimListGc.MainView = Me.GridView1
        Me.claimListGc.Name = "claimListGc"
        Me.claimListGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.claimListGc.Size = New System.Drawing.Size(1656, 777)
        Me.claimListGc.TabIndex = 8
        Me.claimListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.Linen
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.didsfds, Me.GridColumn5, Me.GridColumn3, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.claimListGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.RowHeight = 50
        '
        'didsfds
        '
        Me.didsfds.Caption = "claimId"
        Me.didsfds.FieldName = "id"
        Me.didsfds.Name = "didsfds"
        Me.didsfds.Visible = True
        Me.didsfds.VisibleIndex = 0
        Me.didsfds.Width = 60
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "orderId"
        Me.GridColumn5.FieldName = "orderId"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 115
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "type"
        Me.GridColumn3.FieldName = "type"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 140
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "status"
        Me.GridColumn1.FieldName = "status"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 203
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "createTime"
        Me.GridColumn2.FieldName = "createTime"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 131
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "actor"
        Me.GridColumn4.FieldName = "actor"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 10
        Me.GridColumn4.Width = 135
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "note"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn6.FieldName = "claimNote"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 331
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "tracking Number"
        Me.GridColumn7.FieldName = "trackingNumber"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 191
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "carrierName"
        Me.GridColumn8.FieldName = "carrierName"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 123
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "serviceName"
        Me.GridColumn9.FieldName = "serviceName"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 135
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "shipmentId"
        Me.GridColumn10.FieldName = "shipmentId"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 74
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.trackNumTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.StatusCb)
        Me.GroupBox1.Controls.Add(Me.resetBtn)
        Me.GroupBox1.Controls.Add(Me.carrierNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.shipmentIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.claimIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.searchBtn)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.oIdTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1656, 79)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "search"
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(555, 50)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Size = New System.Drawing.Size(212, 20)
        Me.trackNumTxt.TabIndex = 83
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(458, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Tracking Number:"
        '
        'StatusCb
        '
        Me.StatusCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusCb.FormattingEnabled = True
        Me.StatusCb.Items.AddRange(New Object() {"All", "Created", "Submitted to carrier", "Approved", "Denied", "Canceled"})
        Me.StatusCb.Location = New System.Drawing.Point(75, 15)
        Me.StatusCb.Name = "StatusCb"
        Me.StatusCb.Size = New System.Drawing.Size(144, 21)
        Me.StatusCb.TabIndex = 78
        '
        'resetBtn
        '
        Me.resetBtn.Image = CType(resources.GetObject("resetBtn.Image"), System.Drawing.Image)
        Me.resetBtn.Location = New System.Drawing.Point(843, 36)
        Me.resetBtn.Name = "resetBtn"
        Me.resetBtn.Size = New System.Drawing.Size(60, 32)
        Me.resetBtn.TabIndex = 81
        Me.resetBtn.Text = "reset"
        '
        'carrierNameTxt
        '
        Me.carrierNameTxt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.carrierNameTxt.FormattingEnabled = True
        Me.carrierNameTxt.Items.AddRange(New Object() {"", "USPS", "FedEx", "UPS", "DHL"})
        Me.carrierNameTxt.Location = New System.Drawing.Point(75, 50)
        Me.carrierNameTxt.Name = "carrierNameTxt"
        Me.carrierNameTxt.Size = New System.Drawing.Size(144, 21)
        Me.carrierNameTxt.TabIndex = 80
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "CarrierName:"
        '
        'shipmentIdTxt
        '
        Me.shipmentIdTxt.Location = New System.Drawing.Point(329, 50)
        Me.shipmentIdTxt.Name = "shipmentIdTxt"
        Me.shipmentIdTxt.Size = New System.Drawing.Size(104, 20)
        Me.shipmentIdTxt.TabIndex = 68
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(259, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "shipmentId:"
        '
        'claimIdTxt
        '
        Me.claimIdTxt.Location = New System.Drawing.Point(329, 15)
        Me.claimIdTxt.Name = "claimIdTxt"
        Me.claimIdTxt.Properties.Mask.EditMask = "d"
        Me.claimIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.claimIdTxt.Size = New System.Drawing.Size(104, 20)
        Me.claimIdTxt.TabIndex = 64
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(267, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "claim Id:"
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(909, 18)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(101, 48)
        Me.searchBtn.TabIndex = 59
        Me.searchBtn.Text = "search"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "status:"
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(555, 15)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Size = New System.Drawing.Size(212, 20)
        Me.oIdTxt.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(472, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "order Id:"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.detailPn})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'detailPn
        '
        Me.detailPn.Controls.Add(Me.DockPanel1_Container)
        Me.detailPn.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.detailPn.ID = New System.Guid("639047c4-f4aa-4f8b-8e31-0a902ddf2709")
        Me.detailPn.Location = New System.Drawing.Point(511, 0)
        Me.detailPn.Name = "detailPn"
        Me.detailPn.OriginalSize = New System.Drawing.Size(1169, 200)
        Me.detailPn.Size = New System.Drawing.Size(1169, 879)
        Me.detailPn.Text = "claim detail"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GroupBox3)
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl3)
        Me.DockPanel1_Container.Controls.Add(Me.GroupBox2)
        Me.DockPanel1_Container.Controls.Add(Me.OrderViewer1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1160, 852)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.submitBtn)
        Me.GroupBox3.Controls.Add(Me.optionList)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 248)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(509, 322)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(395, 270)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(106, 37)
        Me.submitBtn.TabIndex = 105
        Me.submitBtn.Text = "submit"
        Me.submitBtn.Visible = False
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(9, 191)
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
        Me.optionList.Size = New System.Drawing.Size(330, 125)
        Me.optionList.TabIndex = 28
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.activityGc)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 585)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(525, 259)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "Claim Activity"
        '
        'activityGc
        '
        Me.activityGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.activityGc.Location = New System.Drawing.Point(2, 20)
        Me.activityGc.MainView = Me.GridView2
        Me.activityGc.Name = "activityGc"
        Me.activityGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.activityGc.Size = New System.Drawing.Size(521, 237)
        Me.activityGc.TabIndex = 0
        Me.activityGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14})
        Me.GridView2.GridControl = Me.activityGc
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 40
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "time"
        Me.GridColumn11.FieldName = "time"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 101
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "action"
        Me.GridColumn12.FieldName = "action"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 89
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "actor"
        Me.GridColumn13.FieldName = "actor"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 88
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "note"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn14.FieldName = "note"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 227
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.trackBtn)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.rTrackNumTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.rCreateByTxt)
        Me.GroupBox2.Controls.Add(Me.rServiceTxt)
        Me.GroupBox2.Controls.Add(Me.TextEdit2)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.rCarrierTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl17)
        Me.GroupBox2.Controls.Add(Me.rTypeTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.rOrderIdTxt)
        Me.GroupBox2.Controls.Add(Me.localRefreshBtn)
        Me.GroupBox2.Controls.Add(Me.LabelControl12)
        Me.GroupBox2.Controls.Add(Me.createTimeTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.statusTxt)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.rClaimIdTxt)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(511, 239)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "baic infomation"
        '
        'trackBtn
        '
        Me.trackBtn.Image = CType(resources.GetObject("trackBtn.Image"), System.Drawing.Image)
        Me.trackBtn.Location = New System.Drawing.Point(424, 175)
        Me.trackBtn.Name = "trackBtn"
        Me.trackBtn.Size = New System.Drawing.Size(21, 23)
        Me.trackBtn.TabIndex = 134
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(16, 181)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl5.TabIndex = 133
        Me.LabelControl5.Text = "tracking#:"
        '
        'rTrackNumTxt
        '
        Me.rTrackNumTxt.Location = New System.Drawing.Point(72, 178)
        Me.rTrackNumTxt.Name = "rTrackNumTxt"
        Me.rTrackNumTxt.Properties.ReadOnly = True
        Me.rTrackNumTxt.Size = New System.Drawing.Size(333, 20)
        Me.rTrackNumTxt.TabIndex = 132
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(11, 213)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl3.TabIndex = 131
        Me.LabelControl3.Text = "create by:"
        '
        'rCreateByTxt
        '
        Me.rCreateByTxt.Location = New System.Drawing.Point(72, 210)
        Me.rCreateByTxt.Name = "rCreateByTxt"
        Me.rCreateByTxt.Properties.ReadOnly = True
        Me.rCreateByTxt.Size = New System.Drawing.Size(156, 20)
        Me.rCreateByTxt.TabIndex = 130
        '
        'rServiceTxt
        '
        Me.rServiceTxt.Location = New System.Drawing.Point(243, 146)
        Me.rServiceTxt.Name = "rServiceTxt"
        Me.rServiceTxt.Size = New System.Drawing.Size(38, 13)
        Me.rServiceTxt.TabIndex = 129
        Me.rServiceTxt.Text = "service:"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(289, 143)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(156, 20)
        Me.TextEdit2.TabIndex = 128
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(26, 146)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl2.TabIndex = 127
        Me.LabelControl2.Text = "carrier:"
        '
        'rCarrierTxt
        '
        Me.rCarrierTxt.Location = New System.Drawing.Point(72, 143)
        Me.rCarrierTxt.Name = "rCarrierTxt"
        Me.rCarrierTxt.Properties.ReadOnly = True
        Me.rCarrierTxt.Size = New System.Drawing.Size(156, 20)
        Me.rCarrierTxt.TabIndex = 126
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(255, 67)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl17.TabIndex = 125
        Me.LabelControl17.Text = "type:"
        '
        'rTypeTxt
        '
        Me.rTypeTxt.Location = New System.Drawing.Point(289, 64)
        Me.rTypeTxt.Name = "rTypeTxt"
        Me.rTypeTxt.Properties.Appearance.BackColor = System.Drawing.Color.LightCoral
        Me.rTypeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rTypeTxt.Properties.Appearance.ForeColor = System.Drawing.Color.Yellow
        Me.rTypeTxt.Properties.Appearance.Options.UseBackColor = True
        Me.rTypeTxt.Properties.Appearance.Options.UseFont = True
        Me.rTypeTxt.Properties.Appearance.Options.UseForeColor = True
        Me.rTypeTxt.Properties.ReadOnly = True
        Me.rTypeTxt.Size = New System.Drawing.Size(162, 26)
        Me.rTypeTxt.TabIndex = 124
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(243, 28)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl10.TabIndex = 123
        Me.LabelControl10.Text = "orderId:"
        '
        'rOrderIdTxt
        '
        Me.rOrderIdTxt.Location = New System.Drawing.Point(289, 25)
        Me.rOrderIdTxt.Name = "rOrderIdTxt"
        Me.rOrderIdTxt.Size = New System.Drawing.Size(162, 20)
        Me.rOrderIdTxt.TabIndex = 122
        '
        'localRefreshBtn
        '
        Me.localRefreshBtn.Image = CType(resources.GetObject("localRefreshBtn.Image"), System.Drawing.Image)
        Me.localRefreshBtn.Location = New System.Drawing.Point(173, 28)
        Me.localRefreshBtn.Name = "localRefreshBtn"
        Me.localRefreshBtn.Size = New System.Drawing.Size(21, 23)
        Me.localRefreshBtn.TabIndex = 120
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(26, 67)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl12.TabIndex = 115
        Me.LabelControl12.Text = "creation:"
        '
        'createTimeTxt
        '
        Me.createTimeTxt.Location = New System.Drawing.Point(72, 64)
        Me.createTimeTxt.Name = "createTimeTxt"
        Me.createTimeTxt.Properties.ReadOnly = True
        Me.createTimeTxt.Size = New System.Drawing.Size(156, 20)
        Me.createTimeTxt.TabIndex = 114
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(21, 103)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 112
        Me.LabelControl4.Text = "status:"
        '
        'statusTxt
        '
        Me.statusTxt.Location = New System.Drawing.Point(72, 100)
        Me.statusTxt.Name = "statusTxt"
        Me.statusTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusTxt.Properties.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.statusTxt.Properties.Appearance.Options.UseFont = True
        Me.statusTxt.Properties.Appearance.Options.UseForeColor = True
        Me.statusTxt.Properties.ReadOnly = True
        Me.statusTxt.Size = New System.Drawing.Size(379, 26)
        Me.statusTxt.TabIndex = 111
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(32, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 103
        Me.LabelControl1.Text = "claimId:"
        '
        'rClaimIdTxt
        '
        Me.rClaimIdTxt.Location = New System.Drawing.Point(72, 30)
        Me.rClaimIdTxt.Name = "rClaimIdTxt"
        Me.rClaimIdTxt.Size = New System.Drawing.Size(97, 20)
        Me.rClaimIdTxt.TabIndex = 102
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderViewer1.Location = New System.Drawing.Point(520, 3)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(632, 841)
        Me.OrderViewer1.TabIndex = 0
        '
        'claimInsurance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1680, 879)
        Me.Controls.Add(Me.detailPn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.claimListGc)
        Me.Name = "claimInsurance"
        Me.Text = "claimInsurance"
        CType(Me.claimListGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipmentIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.claimIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.detailPn.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.activityGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.rTrackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rCreateByTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rCarrierTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rTypeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.createTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rClaimIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents claimListGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents didsfds As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusCb As System.Windows.Forms.ComboBox
    Friend WithEvents resetBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents carrierNameTxt As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents shipmentIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents claimIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents oIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents trackNumTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents detailPn As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OrderViewer1 As CallaLia.orderViewer
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rCreateByTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rServiceTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rCarrierTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rTypeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rOrderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents localRefreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents createTimeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents statusTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rClaimIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents activityGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optionList As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rTrackNumTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents trackBtn As DevExpress.XtraEditors.SimpleButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scanForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(scanForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lastDate = New DevExpress.XtraEditors.DateEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.mLinkTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.openPdfBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.MshipmentsQty = New DevExpress.XtraEditors.TextEdit()
        Me.mainfestId = New DevExpress.XtraEditors.LabelControl()
        Me.MmainfestId = New DevExpress.XtraEditors.TextEdit()
        Me.mSubmission = New DevExpress.XtraEditors.LabelControl()
        Me.MsubmissionDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.carrierId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.mIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NowDate = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sfListBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.carrierList = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.GridSplitContainer1Grid = New DevExpress.XtraGrid.GridControl()
        Me.GridSplitContainer1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.rcountLabel = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.manifestBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.scanFormListPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.scanformList = New DevExpress.XtraGrid.GridControl()
        Me.bulkPrintStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DownLoadPdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lastDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lastDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.mLinkTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MshipmentsQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MmainfestId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MsubmissionDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NowDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NowDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carrierList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.GridSplitContainer1Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSplitContainer1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scanFormListPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.scanformList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bulkPrintStrip.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.SimpleButton1)
        Me.GroupBox1.Controls.Add(Me.lastDate)
        Me.GroupBox1.Controls.Add(Me.searchBtn)
        Me.GroupBox1.Controls.Add(Me.GroupControl1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NowDate)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(374, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1359, 138)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "USPS Scan Form"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(94, 93)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(77, 21)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.Text = "Today"
        '
        'lastDate
        '
        Me.lastDate.EditValue = New Date(2019, 7, 5, 0, 0, 0, 0)
        Me.lastDate.EnterMoveNextControl = True
        Me.lastDate.Location = New System.Drawing.Point(94, 19)
        Me.lastDate.Name = "lastDate"
        Me.lastDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lastDate.Properties.Appearance.Options.UseFont = True
        Me.lastDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lastDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.lastDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lastDate.Properties.DisplayFormat.FormatString = ""
        Me.lastDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.lastDate.Properties.EditFormat.FormatString = ""
        Me.lastDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.lastDate.Properties.Mask.EditMask = "G"
        Me.lastDate.Size = New System.Drawing.Size(201, 26)
        Me.lastDate.TabIndex = 9
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(187, 91)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(108, 30)
        Me.searchBtn.TabIndex = 8
        Me.searchBtn.Text = "SEARCH"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.mLinkTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.openPdfBtn)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.MshipmentsQty)
        Me.GroupControl1.Controls.Add(Me.mainfestId)
        Me.GroupControl1.Controls.Add(Me.MmainfestId)
        Me.GroupControl1.Controls.Add(Me.mSubmission)
        Me.GroupControl1.Controls.Add(Me.MsubmissionDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.carrierId)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.mIdTxt)
        Me.GroupControl1.Location = New System.Drawing.Point(674, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(498, 128)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Last Request Information:"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(390, 21)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(103, 29)
        Me.SimpleButton3.TabIndex = 14
        Me.SimpleButton3.Text = "lastOne"
        '
        'mLinkTxt
        '
        Me.mLinkTxt.EditValue = ""
        Me.mLinkTxt.Location = New System.Drawing.Point(232, 92)
        Me.mLinkTxt.Name = "mLinkTxt"
        Me.mLinkTxt.Properties.ReadOnly = True
        Me.mLinkTxt.Size = New System.Drawing.Size(152, 20)
        Me.mLinkTxt.TabIndex = 12
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(181, 95)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "Form Link:"
        '
        'openPdfBtn
        '
        Me.openPdfBtn.Image = CType(resources.GetObject("openPdfBtn.Image"), System.Drawing.Image)
        Me.openPdfBtn.Location = New System.Drawing.Point(390, 57)
        Me.openPdfBtn.Name = "openPdfBtn"
        Me.openPdfBtn.Size = New System.Drawing.Size(103, 55)
        Me.openPdfBtn.TabIndex = 10
        Me.openPdfBtn.Text = "PDF "
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(157, 66)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "shipments Qty:"
        '
        'MshipmentsQty
        '
        Me.MshipmentsQty.EditValue = ""
        Me.MshipmentsQty.Location = New System.Drawing.Point(233, 63)
        Me.MshipmentsQty.Name = "MshipmentsQty"
        Me.MshipmentsQty.Properties.ReadOnly = True
        Me.MshipmentsQty.Size = New System.Drawing.Size(151, 20)
        Me.MshipmentsQty.TabIndex = 8
        '
        'mainfestId
        '
        Me.mainfestId.Location = New System.Drawing.Point(172, 32)
        Me.mainfestId.Name = "mainfestId"
        Me.mainfestId.Size = New System.Drawing.Size(55, 13)
        Me.mainfestId.TabIndex = 7
        Me.mainfestId.Text = "manifestId:"
        '
        'MmainfestId
        '
        Me.MmainfestId.EditValue = ""
        Me.MmainfestId.Location = New System.Drawing.Point(233, 28)
        Me.MmainfestId.Name = "MmainfestId"
        Me.MmainfestId.Properties.ReadOnly = True
        Me.MmainfestId.Size = New System.Drawing.Size(151, 20)
        Me.MmainfestId.TabIndex = 6
        '
        'mSubmission
        '
        Me.mSubmission.Location = New System.Drawing.Point(19, 95)
        Me.mSubmission.Name = "mSubmission"
        Me.mSubmission.Size = New System.Drawing.Size(23, 13)
        Me.mSubmission.TabIndex = 5
        Me.mSubmission.Text = "Date"
        '
        'MsubmissionDate
        '
        Me.MsubmissionDate.EditValue = ""
        Me.MsubmissionDate.Location = New System.Drawing.Point(48, 92)
        Me.MsubmissionDate.Name = "MsubmissionDate"
        Me.MsubmissionDate.Properties.ReadOnly = True
        Me.MsubmissionDate.Size = New System.Drawing.Size(129, 20)
        Me.MsubmissionDate.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 65)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "carrier:"
        '
        'carrierId
        '
        Me.carrierId.EditValue = ""
        Me.carrierId.Location = New System.Drawing.Point(49, 62)
        Me.carrierId.Name = "carrierId"
        Me.carrierId.Properties.ReadOnly = True
        Me.carrierId.Size = New System.Drawing.Size(82, 20)
        Me.carrierId.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(28, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Id:"
        '
        'mIdTxt
        '
        Me.mIdTxt.EditValue = ""
        Me.mIdTxt.Location = New System.Drawing.Point(48, 28)
        Me.mIdTxt.Name = "mIdTxt"
        Me.mIdTxt.Properties.ReadOnly = True
        Me.mIdTxt.Size = New System.Drawing.Size(83, 20)
        Me.mIdTxt.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Now:"
        '
        'NowDate
        '
        Me.NowDate.EditValue = New Date(2019, 7, 5, 0, 0, 0, 0)
        Me.NowDate.Location = New System.Drawing.Point(94, 58)
        Me.NowDate.Name = "NowDate"
        Me.NowDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NowDate.Properties.Appearance.Options.UseFont = True
        Me.NowDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NowDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.NowDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NowDate.Properties.DisplayFormat.FormatString = ""
        Me.NowDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.NowDate.Properties.EditFormat.FormatString = ""
        Me.NowDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.NowDate.Properties.Mask.EditMask = "G"
        Me.NowDate.Size = New System.Drawing.Size(201, 26)
        Me.NowDate.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Last report:"
        '
        'sfListBtn
        '
        Me.sfListBtn.Image = CType(resources.GetObject("sfListBtn.Image"), System.Drawing.Image)
        Me.sfListBtn.Location = New System.Drawing.Point(10, 89)
        Me.sfListBtn.Name = "sfListBtn"
        Me.sfListBtn.Size = New System.Drawing.Size(344, 35)
        Me.sfListBtn.TabIndex = 13
        Me.sfListBtn.Text = "ManifestList"
        '
        'carrierList
        '
        Me.carrierList.Location = New System.Drawing.Point(94, 31)
        Me.carrierList.Name = "carrierList"
        Me.carrierList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.carrierList.Properties.Items.AddRange(New Object() {"pitneyBowes", "CallaLia"})
        Me.carrierList.Size = New System.Drawing.Size(237, 20)
        Me.carrierList.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 19)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "carrier:"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.GridSplitContainer1Grid
        Me.GridSplitContainer1.Location = New System.Drawing.Point(-3, 144)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.GridSplitContainer1Grid)
        Me.GridSplitContainer1.Panel1.Text = "Panel1"
        Me.GridSplitContainer1.Panel2.Text = "Panel2"
        Me.GridSplitContainer1.Size = New System.Drawing.Size(1736, 518)
        Me.GridSplitContainer1.TabIndex = 3
        Me.GridSplitContainer1.Text = "GridSplitContainer1"
        '
        'GridSplitContainer1Grid
        '
        Me.GridSplitContainer1Grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1Grid.Location = New System.Drawing.Point(0, 0)
        Me.GridSplitContainer1Grid.MainView = Me.GridSplitContainer1View
        Me.GridSplitContainer1Grid.Name = "GridSplitContainer1Grid"
        Me.GridSplitContainer1Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridSplitContainer1Grid.Size = New System.Drawing.Size(1736, 518)
        Me.GridSplitContainer1Grid.TabIndex = 0
        Me.GridSplitContainer1Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridSplitContainer1View})
        '
        'GridSplitContainer1View
        '
        Me.GridSplitContainer1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridSplitContainer1View.GridControl = Me.GridSplitContainer1Grid
        Me.GridSplitContainer1View.Name = "GridSplitContainer1View"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Select"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn1.FieldName = "checkedId"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 41
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "carrierName"
        Me.GridColumn9.FieldName = "carrierName"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "serviceName"
        Me.GridColumn10.FieldName = "serviceName"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "parcelTypeName"
        Me.GridColumn11.FieldName = "parcelTypeName"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Shipment Tracking Number"
        Me.GridColumn2.FieldName = "shipmentTrackingNumber"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 177
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "shipped Date"
        Me.GridColumn3.FieldName = "shippedDate"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 110
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "weight"
        Me.GridColumn4.FieldName = "weight"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 6
        Me.GridColumn4.Width = 148
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "cost"
        Me.GridColumn5.FieldName = "cost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.GridColumn5.Width = 101
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "printDateTime"
        Me.GridColumn6.FieldName = "printDateTime"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 101
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "destinationZone"
        Me.GridColumn7.FieldName = "destinationZone"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 101
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "orderId"
        Me.GridColumn8.FieldName = "orderId"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
        Me.GridColumn8.Width = 124
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(1569, 668)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(164, 45)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Create ScanForm"
        '
        'rcountLabel
        '
        Me.rcountLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rcountLabel.AutoSize = True
        Me.rcountLabel.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcountLabel.Location = New System.Drawing.Point(13, 669)
        Me.rcountLabel.Name = "rcountLabel"
        Me.rcountLabel.Size = New System.Drawing.Size(0, 39)
        Me.rcountLabel.TabIndex = 10
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.manifestBtn)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(674, 10)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(368, 122)
        Me.GroupControl2.TabIndex = 11
        Me.GroupControl2.Text = "DHL Pick Form"
        '
        'manifestBtn
        '
        Me.manifestBtn.Image = CType(resources.GetObject("manifestBtn.Image"), System.Drawing.Image)
        Me.manifestBtn.Location = New System.Drawing.Point(207, 30)
        Me.manifestBtn.Name = "manifestBtn"
        Me.manifestBtn.Size = New System.Drawing.Size(129, 39)
        Me.manifestBtn.TabIndex = 11
        Me.manifestBtn.Text = "DHL Manifest"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 29)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(354, 76)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "DHL PICK UP Manifest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. click 【dhl Manifest】 Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. click 【Manifest List】 Button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.RIGHT click latest DHL" & " rcord, click【Print  pdf】"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.scanFormListPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'scanFormListPnl
        '
        Me.scanFormListPnl.Controls.Add(Me.DockPanel1_Container)
        Me.scanFormListPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.scanFormListPnl.FloatLocation = New System.Drawing.Point(436, 22)
        Me.scanFormListPnl.FloatSize = New System.Drawing.Size(1224, 787)
        Me.scanFormListPnl.ID = New System.Guid("9aa7a66c-2087-4927-94aa-ba326a37497d")
        Me.scanFormListPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.scanFormListPnl.Name = "scanFormListPnl"
        Me.scanFormListPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.scanFormListPnl.SavedIndex = 0
        Me.scanFormListPnl.Size = New System.Drawing.Size(1224, 787)
        Me.scanFormListPnl.Text = "scanFormList"
        Me.scanFormListPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.scanformList)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1216, 759)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'scanformList
        '
        Me.scanformList.ContextMenuStrip = Me.bulkPrintStrip
        Me.scanformList.Location = New System.Drawing.Point(9, 49)
        Me.scanformList.MainView = Me.GridView1
        Me.scanformList.Name = "scanformList"
        Me.scanformList.Size = New System.Drawing.Size(1200, 700)
        Me.scanformList.TabIndex = 0
        Me.scanformList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bulkPrintStrip
        '
        Me.bulkPrintStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownLoadPdfToolStripMenuItem, Me.OpenPDFToolStripMenuItem, Me.PrintPdfToolStripMenuItem})
        Me.bulkPrintStrip.Name = "bulkPrintStrip"
        Me.bulkPrintStrip.Size = New System.Drawing.Size(149, 70)
        '
        'DownLoadPdfToolStripMenuItem
        '
        Me.DownLoadPdfToolStripMenuItem.Name = "DownLoadPdfToolStripMenuItem"
        Me.DownLoadPdfToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.DownLoadPdfToolStripMenuItem.Text = "downLoadPdf"
        '
        'OpenPDFToolStripMenuItem
        '
        Me.OpenPDFToolStripMenuItem.Name = "OpenPDFToolStripMenuItem"
        Me.OpenPDFToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.OpenPDFToolStripMenuItem.Text = "view PDF"
        '
        'PrintPdfToolStripMenuItem
        '
        Me.PrintPdfToolStripMenuItem.Name = "PrintPdfToolStripMenuItem"
        Me.PrintPdfToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintPdfToolStripMenuItem.Text = "Print Pdf"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.GridView1.GridControl = Me.scanformList
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "id"
        Me.GridColumn12.FieldName = "id"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        Me.GridColumn12.Width = 64
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "dateTime"
        Me.GridColumn13.FieldName = "submissionDate"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        Me.GridColumn13.Width = 125
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "manifestId"
        Me.GridColumn14.FieldName = "manifestId"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 223
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "trackNumber"
        Me.GridColumn15.FieldName = "manifestTrackingNumber"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        Me.GridColumn15.Width = 341
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "path"
        Me.GridColumn16.FieldName = "pdfPath"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        Me.GridColumn16.Width = 298
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "quantity"
        Me.GridColumn17.FieldName = "quantity"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 131
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.carrierList)
        Me.GroupControl3.Controls.Add(Me.sfListBtn)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Location = New System.Drawing.Point(10, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(358, 128)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "privider"
        '
        'scanForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1649, 720)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.rcountLabel)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.GridSplitContainer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "scanForm"
        Me.Text = "scanForm"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lastDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lastDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.mLinkTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MshipmentsQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MmainfestId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MsubmissionDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NowDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NowDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carrierList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.GridSplitContainer1Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridSplitContainer1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scanFormListPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.scanformList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bulkPrintStrip.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NowDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents GridSplitContainer1 As DevExpress.XtraGrid.GridSplitContainer
    Friend WithEvents GridSplitContainer1Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridSplitContainer1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents openPdfBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MshipmentsQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mainfestId As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MmainfestId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mSubmission As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MsubmissionDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents carrierId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lastDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mLinkTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rcountLabel As Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents manifestBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sfListBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents scanFormListPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents scanformList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label3 As Label
    Friend WithEvents carrierList As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bulkPrintStrip As ContextMenuStrip
    Friend WithEvents DownLoadPdfToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenPDFToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintPdfToolStripMenuItem As ToolStripMenuItem
End Class

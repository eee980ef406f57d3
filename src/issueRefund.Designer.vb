<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class issueRefund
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(issueRefund))
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.sellerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.platformTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.totalAmtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.goodsGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.girdcolumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.orderRefundTxt = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.refundTypeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.totalRefundAmtTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.percentageTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.orderIdList = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalAmtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goodsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.orderRefundTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.refundTypeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.totalRefundAmtTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percentageTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(457, 43)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl7.TabIndex = 50
        Me.LabelControl7.Text = "message to buyer"
        '
        'sellerNoteTxt
        '
        Me.sellerNoteTxt.Location = New System.Drawing.Point(321, 61)
        Me.sellerNoteTxt.Name = "sellerNoteTxt"
        Me.sellerNoteTxt.Size = New System.Drawing.Size(229, 76)
        Me.sellerNoteTxt.TabIndex = 49
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(321, 42)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl6.TabIndex = 48
        Me.LabelControl6.Text = "comment:"
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(386, 162)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(114, 41)
        Me.submitBtn.TabIndex = 47
        Me.submitBtn.Text = "submit"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(313, 78)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl3.TabIndex = 46
        Me.LabelControl3.Text = "platform:"
        '
        'platformTxt
        '
        Me.platformTxt.Location = New System.Drawing.Point(363, 75)
        Me.platformTxt.Name = "platformTxt"
        Me.platformTxt.Properties.ReadOnly = True
        Me.platformTxt.Size = New System.Drawing.Size(138, 20)
        Me.platformTxt.TabIndex = 45
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(45, 113)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl2.TabIndex = 44
        Me.LabelControl2.Text = "orderSn:"
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(13, 422)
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
        Me.optionList.Size = New System.Drawing.Size(281, 222)
        Me.optionList.TabIndex = 42
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(47, 78)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "orderId:"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(93, 75)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Properties.ReadOnly = True
        Me.orderIdTxt.Size = New System.Drawing.Size(184, 20)
        Me.orderIdTxt.TabIndex = 40
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(294, 113)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl4.TabIndex = 52
        Me.LabelControl4.Text = "totalAmount:"
        '
        'totalAmtTxt
        '
        Me.totalAmtTxt.Location = New System.Drawing.Point(371, 110)
        Me.totalAmtTxt.Name = "totalAmtTxt"
        Me.totalAmtTxt.Properties.ReadOnly = True
        Me.totalAmtTxt.Size = New System.Drawing.Size(130, 20)
        Me.totalAmtTxt.TabIndex = 51
        '
        'goodsGc
        '
        Me.goodsGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.goodsGc.Location = New System.Drawing.Point(0, 0)
        Me.goodsGc.MainView = Me.GridView1
        Me.goodsGc.Name = "goodsGc"
        Me.goodsGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemTextEdit1})
        Me.goodsGc.Size = New System.Drawing.Size(1027, 250)
        Me.goodsGc.TabIndex = 53
        Me.goodsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn8, Me.GridColumn7, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.girdcolumn8, Me.GridColumn9})
        Me.GridView1.GridControl = Me.goodsGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 40
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "lineItemId"
        Me.GridColumn1.FieldName = "lineItemId"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 72
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "title"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "title"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 203
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "color&size"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn3.FieldName = "attrName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 126
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "discount"
        Me.GridColumn8.FieldName = "lineDiscount"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 73
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "lineItemCost"
        Me.GridColumn7.FieldName = "lineItemCost"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 83
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "quantity"
        Me.GridColumn4.FieldName = "quantity"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 67
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "deliveryCost"
        Me.GridColumn5.FieldName = "deliveryCost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.GridColumn5.Width = 72
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "subTotal"
        Me.GridColumn6.FieldName = "total"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        Me.GridColumn6.Width = 88
        '
        'girdcolumn8
        '
        Me.girdcolumn8.AppearanceCell.BackColor = System.Drawing.Color.YellowGreen
        Me.girdcolumn8.AppearanceCell.Options.UseBackColor = True
        Me.girdcolumn8.Caption = "refundAmount"
        Me.girdcolumn8.FieldName = "refundAmount"
        Me.girdcolumn8.Name = "girdcolumn8"
        Me.girdcolumn8.Visible = True
        Me.girdcolumn8.VisibleIndex = 9
        Me.girdcolumn8.Width = 201
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "picture"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn9.FieldName = "picture"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "c"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 143)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1033, 278)
        Me.XtraTabControl1.TabIndex = 54
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.goodsGc)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1027, 250)
        Me.XtraTabPage1.Text = "itemLevel Refund"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.orderRefundTxt)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1027, 250)
        Me.XtraTabPage2.Text = "orderLevelRefund"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(297, 89)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(13, 29)
        Me.LabelControl9.TabIndex = 57
        Me.LabelControl9.Text = "$"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(39, 93)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl5.TabIndex = 56
        Me.LabelControl5.Text = "Refund Amount:"
        '
        'orderRefundTxt
        '
        Me.orderRefundTxt.Location = New System.Drawing.Point(122, 86)
        Me.orderRefundTxt.Name = "orderRefundTxt"
        Me.orderRefundTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orderRefundTxt.Properties.Appearance.Options.UseFont = True
        Me.orderRefundTxt.Properties.Mask.EditMask = "n2"
        Me.orderRefundTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.orderRefundTxt.Size = New System.Drawing.Size(169, 30)
        Me.orderRefundTxt.TabIndex = 55
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.refundTypeTxt)
        Me.GroupBox1.Controls.Add(Me.totalRefundAmtTxt)
        Me.GroupBox1.Controls.Add(Me.LabelControl10)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.sellerNoteTxt)
        Me.GroupBox1.Controls.Add(Me.submitBtn)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Location = New System.Drawing.Point(299, 426)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(573, 214)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "refundDetail"
        '
        'refundTypeTxt
        '
        Me.refundTypeTxt.Location = New System.Drawing.Point(129, 59)
        Me.refundTypeTxt.Name = "refundTypeTxt"
        Me.refundTypeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.refundTypeTxt.Properties.Appearance.Options.UseFont = True
        Me.refundTypeTxt.Size = New System.Drawing.Size(130, 26)
        Me.refundTypeTxt.TabIndex = 57
        '
        'totalRefundAmtTxt
        '
        Me.totalRefundAmtTxt.Location = New System.Drawing.Point(129, 110)
        Me.totalRefundAmtTxt.Name = "totalRefundAmtTxt"
        Me.totalRefundAmtTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.totalRefundAmtTxt.Properties.Appearance.Options.UseFont = True
        Me.totalRefundAmtTxt.Properties.Mask.EditMask = "f2"
        Me.totalRefundAmtTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.totalRefundAmtTxt.Size = New System.Drawing.Size(130, 26)
        Me.totalRefundAmtTxt.TabIndex = 56
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(265, 108)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(13, 29)
        Me.LabelControl10.TabIndex = 54
        Me.LabelControl10.Text = "$"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(15, 112)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(118, 19)
        Me.LabelControl11.TabIndex = 53
        Me.LabelControl11.Text = "Refund Amount:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(15, 62)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(96, 19)
        Me.LabelControl8.TabIndex = 51
        Me.LabelControl8.Text = "Refund Type:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(910, 129)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(127, 31)
        Me.SimpleButton1.TabIndex = 58
        Me.SimpleButton1.Text = "FullRefund"
        '
        'percentageTxt
        '
        Me.percentageTxt.Location = New System.Drawing.Point(784, 94)
        Me.percentageTxt.Name = "percentageTxt"
        Me.percentageTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.percentageTxt.Properties.Appearance.Options.UseFont = True
        Me.percentageTxt.Properties.Mask.EditMask = "p2"
        Me.percentageTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.percentageTxt.Size = New System.Drawing.Size(121, 30)
        Me.percentageTxt.TabIndex = 59
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(910, 93)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(127, 31)
        Me.SimpleButton2.TabIndex = 60
        Me.SimpleButton2.Text = "Percentage Refund"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(93, 110)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Properties.ReadOnly = True
        Me.orderSnTxt.Size = New System.Drawing.Size(184, 20)
        Me.orderSnTxt.TabIndex = 61
        '
        'orderIdList
        '
        Me.orderIdList.Cursor = System.Windows.Forms.Cursors.Default
        Me.orderIdList.Location = New System.Drawing.Point(93, 7)
        Me.orderIdList.Name = "orderIdList"
        Me.orderIdList.Size = New System.Drawing.Size(184, 54)
        Me.orderIdList.TabIndex = 62
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(28, 9)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl12.TabIndex = 63
        Me.LabelControl12.Text = "orderId List:"
        '
        'issueRefund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.orderIdList)
        Me.Controls.Add(Me.orderSnTxt)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.percentageTxt)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.totalAmtTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.platformTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.optionList)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.orderIdTxt)
        Me.Name = "issueRefund"
        Me.Size = New System.Drawing.Size(1064, 643)
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalAmtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goodsGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.orderRefundTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.refundTypeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.totalRefundAmtTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percentageTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sellerNoteTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents platformTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optionList As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents totalAmtTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents goodsGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderRefundTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents girdcolumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents refundTypeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents totalRefundAmtTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents percentageTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents orderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents orderIdList As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class

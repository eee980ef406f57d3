<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class entryMatch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(entryMatch))
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.poDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.productName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.skuInfos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.productImgUrl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.enName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.entryDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.compareBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.matchBtN = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.entryBatchIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.poBtachIdTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.poDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.entryDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.entryBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poBtachIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(723, 22)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(87, 39)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Load"
        '
        'poDgv
        '
        Me.poDgv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.poDgv.Location = New System.Drawing.Point(14, 82)
        Me.poDgv.MainView = Me.GridView1
        Me.poDgv.Name = "poDgv"
        Me.poDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1})
        Me.poDgv.Size = New System.Drawing.Size(987, 671)
        Me.poDgv.TabIndex = 1
        Me.poDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcId, Me.GridColumn2, Me.productName, Me.skuInfos, Me.orderQty, Me.GridColumn1, Me.productImgUrl, Me.orderId, Me.enName, Me.GridColumn8, Me.GridColumn3, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn16})
        Me.GridView1.GridControl = Me.poDgv
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.RowHeight = 45
        '
        'gcId
        '
        Me.gcId.Caption = "id"
        Me.gcId.FieldName = "id"
        Me.gcId.Name = "gcId"
        Me.gcId.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "id", "{0}")})
        Me.gcId.Visible = True
        Me.gcId.VisibleIndex = 1
        Me.gcId.Width = 42
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "poImge"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn2.FieldName = "poImge"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 61
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'productName
        '
        Me.productName.Caption = "productName"
        Me.productName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.productName.FieldName = "productName"
        Me.productName.Name = "productName"
        Me.productName.Visible = True
        Me.productName.VisibleIndex = 2
        Me.productName.Width = 132
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'skuInfos
        '
        Me.skuInfos.Caption = "skuInfos"
        Me.skuInfos.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.skuInfos.FieldName = "skuInfos"
        Me.skuInfos.Name = "skuInfos"
        Me.skuInfos.Visible = True
        Me.skuInfos.VisibleIndex = 3
        Me.skuInfos.Width = 70
        '
        'orderQty
        '
        Me.orderQty.Caption = "orderQty"
        Me.orderQty.FieldName = "orderQty"
        Me.orderQty.Name = "orderQty"
        Me.orderQty.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "orderQty", "SUM={0:0.##}")})
        Me.orderQty.Visible = True
        Me.orderQty.VisibleIndex = 5
        Me.orderQty.Width = 68
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "received Qty"
        Me.GridColumn1.FieldName = "receivedQty"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "receivedQty", "SUM={0:0.##}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 77
        '
        'productImgUrl
        '
        Me.productImgUrl.Caption = "productImgUrl"
        Me.productImgUrl.FieldName = "productImgUrl"
        Me.productImgUrl.Name = "productImgUrl"
        Me.productImgUrl.Width = 71
        '
        'orderId
        '
        Me.orderId.Caption = "orderId"
        Me.orderId.FieldName = "orderId"
        Me.orderId.Name = "orderId"
        Me.orderId.Visible = True
        Me.orderId.VisibleIndex = 6
        Me.orderId.Width = 62
        '
        'enName
        '
        Me.enName.Caption = "enName"
        Me.enName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.enName.FieldName = "enName"
        Me.enName.Name = "enName"
        Me.enName.Visible = True
        Me.enName.VisibleIndex = 7
        Me.enName.Width = 116
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "sku"
        Me.GridColumn8.FieldName = "sku"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 65
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "skuImge"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn3.FieldName = "skuImge"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 9
        Me.GridColumn3.Width = 52
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "imgPath"
        Me.GridColumn9.FieldName = "imgPath"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Width = 49
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "colorEN"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn10.FieldName = "colorEN"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        Me.GridColumn10.Width = 71
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "size"
        Me.GridColumn11.FieldName = "size"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 11
        Me.GridColumn11.Width = 74
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "POID"
        Me.GridColumn16.FieldName = "pOid"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 12
        Me.GridColumn16.Width = 79
        '
        'entryDgv
        '
        Me.entryDgv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.entryDgv.Location = New System.Drawing.Point(1007, 82)
        Me.entryDgv.MainView = Me.GridView2
        Me.entryDgv.Name = "entryDgv"
        Me.entryDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.entryDgv.Size = New System.Drawing.Size(497, 671)
        Me.entryDgv.TabIndex = 2
        Me.entryDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn14, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn12, Me.GridColumn13, Me.GridColumn17})
        Me.GridView2.GridControl = Me.entryDgv
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.RowHeight = 45
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "image"
        Me.GridColumn15.FieldName = "image"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "image", "{0}")})
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 56
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "sku"
        Me.GridColumn14.FieldName = "sku"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn14.Width = 56
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "productName"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn4.FieldName = "productName"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 94
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "color"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn5.FieldName = "color"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 44
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "size"
        Me.GridColumn6.FieldName = "size"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 56
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "model"
        Me.GridColumn7.FieldName = "model"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 56
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "ReceivedQty"
        Me.GridColumn12.FieldName = "rQuantity"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rQuantity", "SUM={0:0.##}")})
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.GridColumn12.Width = 69
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "imgPath"
        Me.GridColumn13.FieldName = "imgPath"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "batch_id"
        Me.GridColumn17.FieldName = "batch_id"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 7
        Me.GridColumn17.Width = 48
        '
        'compareBtn
        '
        Me.compareBtn.Enabled = False
        Me.compareBtn.Image = CType(resources.GetObject("compareBtn.Image"), System.Drawing.Image)
        Me.compareBtn.Location = New System.Drawing.Point(1007, 22)
        Me.compareBtn.Name = "compareBtn"
        Me.compareBtn.Size = New System.Drawing.Size(105, 39)
        Me.compareBtn.TabIndex = 3
        Me.compareBtn.Text = "compare"
        '
        'matchBtN
        '
        Me.matchBtN.Enabled = False
        Me.matchBtN.Image = CType(resources.GetObject("matchBtN.Image"), System.Drawing.Image)
        Me.matchBtN.Location = New System.Drawing.Point(1118, 22)
        Me.matchBtN.Name = "matchBtN"
        Me.matchBtN.Size = New System.Drawing.Size(105, 39)
        Me.matchBtN.TabIndex = 4
        Me.matchBtN.Text = "unMatch"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Entry Batch:"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1517, 29)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 742)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1517, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 29)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 713)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1517, 29)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 713)
        '
        'entryBatchIdTxt
        '
        Me.entryBatchIdTxt.Location = New System.Drawing.Point(121, 31)
        Me.entryBatchIdTxt.MenuManager = Me.BarManager1
        Me.entryBatchIdTxt.Name = "entryBatchIdTxt"
        Me.entryBatchIdTxt.Size = New System.Drawing.Size(153, 20)
        Me.entryBatchIdTxt.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(337, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "PoBatchid:"
        '
        'poBtachIdTxt
        '
        Me.poBtachIdTxt.Location = New System.Drawing.Point(412, 31)
        Me.poBtachIdTxt.MenuManager = Me.BarManager1
        Me.poBtachIdTxt.Name = "poBtachIdTxt"
        Me.poBtachIdTxt.Size = New System.Drawing.Size(153, 20)
        Me.poBtachIdTxt.TabIndex = 14
        '
        'entryMatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1517, 765)
        Me.Controls.Add(Me.poBtachIdTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.entryBatchIdTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.matchBtN)
        Me.Controls.Add(Me.compareBtn)
        Me.Controls.Add(Me.entryDgv)
        Me.Controls.Add(Me.poDgv)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "entryMatch"
        Me.Text = "entryMatch"
        CType(Me.poDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entryDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.entryBatchIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poBtachIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents poDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents entryDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents productName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents skuInfos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents orderQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents productImgUrl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents orderId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents enName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents compareBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents matchBtN As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents entryBatchIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents poBtachIdTxt As DevExpress.XtraEditors.TextEdit
End Class

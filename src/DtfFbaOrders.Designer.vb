<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dtfFbaOrders
    Inherits DevExpress.XtraEditors.XtraForm

    'XtraForm 重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dtfFbaOrders))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ProhibitDownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.newFbaOrderPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.saveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.nSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.nStoreIdCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.nOrderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.storeCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.newFbaOrderPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.nSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Location = New System.Drawing.Point(12, 55)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1176, 568)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProhibitDownloadToolStripMenuItem, Me.DeleteOrderToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(174, 48)
        '
        'ProhibitDownloadToolStripMenuItem
        '
        Me.ProhibitDownloadToolStripMenuItem.Name = "ProhibitDownloadToolStripMenuItem"
        Me.ProhibitDownloadToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ProhibitDownloadToolStripMenuItem.Text = "Prohibit Download"
        '
        'DeleteOrderToolStripMenuItem
        '
        Me.DeleteOrderToolStripMenuItem.Name = "DeleteOrderToolStripMenuItem"
        Me.DeleteOrderToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.DeleteOrderToolStripMenuItem.Text = "Delete Order"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(63, 9)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Size = New System.Drawing.Size(267, 20)
        Me.orderSnTxt.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "order Sn:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(344, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "sku："
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(378, 9)
        Me.skuTxt.Name = "skuTxt"
        Me.skuTxt.Size = New System.Drawing.Size(135, 20)
        Me.skuTxt.TabIndex = 3
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(786, 4)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(85, 37)
        Me.searchBtn.TabIndex = 5
        Me.searchBtn.Text = "search"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.newFbaOrderPnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'newFbaOrderPnl
        '
        Me.newFbaOrderPnl.Controls.Add(Me.DockPanel1_Container)
        Me.newFbaOrderPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.newFbaOrderPnl.FloatLocation = New System.Drawing.Point(448, 308)
        Me.newFbaOrderPnl.FloatSize = New System.Drawing.Size(502, 426)
        Me.newFbaOrderPnl.ID = New System.Guid("eaac64eb-0fcd-4259-bfb8-6eea23c09cb5")
        Me.newFbaOrderPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.newFbaOrderPnl.Name = "newFbaOrderPnl"
        Me.newFbaOrderPnl.OriginalSize = New System.Drawing.Size(579, 200)
        Me.newFbaOrderPnl.SavedIndex = 0
        Me.newFbaOrderPnl.Size = New System.Drawing.Size(502, 426)
        Me.newFbaOrderPnl.Text = "add DTF Fba Order"
        Me.newFbaOrderPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.saveBtn)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl3)
        Me.DockPanel1_Container.Controls.Add(Me.nSkuTxt)
        Me.DockPanel1_Container.Controls.Add(Me.nStoreIdCb)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel1_Container.Controls.Add(Me.nOrderSnTxt)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(494, 398)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'saveBtn
        '
        Me.saveBtn.Image = CType(resources.GetObject("saveBtn.Image"), System.Drawing.Image)
        Me.saveBtn.Location = New System.Drawing.Point(214, 333)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(104, 51)
        Me.saveBtn.TabIndex = 10
        Me.saveBtn.Text = "Save"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(109, 268)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "sku："
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(101, 150)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "storeId:"
        '
        'nSkuTxt
        '
        Me.nSkuTxt.Location = New System.Drawing.Point(143, 265)
        Me.nSkuTxt.Name = "nSkuTxt"
        Me.nSkuTxt.Size = New System.Drawing.Size(267, 20)
        Me.nSkuTxt.TabIndex = 8
        '
        'nStoreIdCb
        '
        Me.nStoreIdCb.FormattingEnabled = True
        Me.nStoreIdCb.Items.AddRange(New Object() {"Old", "New"})
        Me.nStoreIdCb.Location = New System.Drawing.Point(143, 147)
        Me.nStoreIdCb.Name = "nStoreIdCb"
        Me.nStoreIdCb.Size = New System.Drawing.Size(264, 21)
        Me.nStoreIdCb.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(55, 212)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "amazon order Sn:"
        '
        'nOrderSnTxt
        '
        Me.nOrderSnTxt.Location = New System.Drawing.Point(143, 209)
        Me.nOrderSnTxt.Name = "nOrderSnTxt"
        Me.nOrderSnTxt.Size = New System.Drawing.Size(267, 20)
        Me.nOrderSnTxt.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(1077, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(101, 37)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "New Order"
        '
        'storeCb
        '
        Me.storeCb.FormattingEnabled = True
        Me.storeCb.Items.AddRange(New Object() {"All", "Old", "New"})
        Me.storeCb.Location = New System.Drawing.Point(619, 12)
        Me.storeCb.Name = "storeCb"
        Me.storeCb.Size = New System.Drawing.Size(117, 21)
        Me.storeCb.TabIndex = 7
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(566, 16)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "storeId："
        '
        'dtfFbaOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 635)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.storeCb)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.searchBtn)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.skuTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.orderSnTxt)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "dtfFbaOrders"
        Me.Text = "dtfFbaOrders"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.newFbaOrderPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.nSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nOrderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents orderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents newFbaOrderPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents saveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nSkuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents nStoreIdCb As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nOrderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents storeCb As ComboBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ProhibitDownloadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteOrderToolStripMenuItem As ToolStripMenuItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itemLog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(itemLog))
        Me.logGc = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateFeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadErrorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.t = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.feedTxt = New DevExpress.XtraEditors.TextEdit()
        CType(Me.logGc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.feedTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'logGc
        '
        Me.logGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.logGc.ContextMenuStrip = Me.ContextMenuStrip1
        Me.logGc.Location = New System.Drawing.Point(12, 101)
        Me.logGc.MainView = Me.GridView1
        Me.logGc.Name = "logGc"
        Me.logGc.Size = New System.Drawing.Size(1165, 604)
        Me.logGc.TabIndex = 0
        Me.logGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddInventoryToolStripMenuItem, Me.UpdateFeedToolStripMenuItem, Me.DownloadErrorsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(162, 92)
        '
        'AddInventoryToolStripMenuItem
        '
        Me.AddInventoryToolStripMenuItem.Name = "AddInventoryToolStripMenuItem"
        Me.AddInventoryToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AddInventoryToolStripMenuItem.Text = "find Listings"
        '
        'UpdateFeedToolStripMenuItem
        '
        Me.UpdateFeedToolStripMenuItem.Name = "UpdateFeedToolStripMenuItem"
        Me.UpdateFeedToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.UpdateFeedToolStripMenuItem.Text = "Update Feed"
        '
        'DownloadErrorsToolStripMenuItem
        '
        Me.DownloadErrorsToolStripMenuItem.Name = "DownloadErrorsToolStripMenuItem"
        Me.DownloadErrorsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DownloadErrorsToolStripMenuItem.Text = "Download Errors"
        Me.DownloadErrorsToolStripMenuItem.Visible = False
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn1, Me.GridColumn4, Me.t, Me.GridColumn6, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.logGc
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "id"
        Me.GridColumn2.FieldName = "id"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 55
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "type"
        Me.GridColumn1.FieldName = "type"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 98
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "creationTime"
        Me.GridColumn4.FieldName = "time"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 8
        Me.GridColumn4.Width = 116
        '
        't
        '
        Me.t.Caption = "operator"
        Me.t.FieldName = "operator"
        Me.t.Name = "t"
        Me.t.Visible = True
        Me.t.VisibleIndex = 9
        Me.t.Width = 99
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "store"
        Me.GridColumn6.FieldName = "storeName"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 96
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "feed"
        Me.GridColumn5.FieldName = "feed"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 221
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "feedStatus"
        Me.GridColumn7.FieldName = "feedStatus"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 158
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "itemsReceived"
        Me.GridColumn8.FieldName = "itemsReceived"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 5
        Me.GridColumn8.Width = 107
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.GridColumn9.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn9.Caption = "itemsSucceeded"
        Me.GridColumn9.FieldName = "itemsSucceeded"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 7
        Me.GridColumn9.Width = 95
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.Transparent
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.Caption = "itemsFailed"
        Me.GridColumn10.FieldName = "itemsFailed"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 102
        '
        'searchBtn
        '
        Me.searchBtn.Image = CType(resources.GetObject("searchBtn.Image"), System.Drawing.Image)
        Me.searchBtn.Location = New System.Drawing.Point(395, 33)
        Me.searchBtn.Name = "searchBtn"
        Me.searchBtn.Size = New System.Drawing.Size(80, 43)
        Me.searchBtn.TabIndex = 2
        Me.searchBtn.Text = "search"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(24, 48)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "feed："
        '
        'feedTxt
        '
        Me.feedTxt.Location = New System.Drawing.Point(61, 45)
        Me.feedTxt.Name = "feedTxt"
        Me.feedTxt.Size = New System.Drawing.Size(296, 20)
        Me.feedTxt.TabIndex = 6
        '
        'itemLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1181, 717)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.feedTxt)
        Me.Controls.Add(Me.searchBtn)
        Me.Controls.Add(Me.logGc)
        Me.Name = "itemLog"
        Me.Text = "Feed"
        CType(Me.logGc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.feedTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents logGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents t As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents feedTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents AddInventoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpdateFeedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DownloadErrorsToolStripMenuItem As ToolStripMenuItem
End Class

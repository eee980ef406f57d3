<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bulkMsg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bulkMsg))
        Me.orderIdListGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.bulkMsgTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.nameClick = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.addrClick = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.subjectTxt = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.bulkSendBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.orderIdListGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bulkMsgTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.subjectTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'orderIdListGc
        '
        Me.orderIdListGc.Location = New System.Drawing.Point(10, 41)
        Me.orderIdListGc.MainView = Me.GridView1
        Me.orderIdListGc.Name = "orderIdListGc"
        Me.orderIdListGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.orderIdListGc.Size = New System.Drawing.Size(404, 656)
        Me.orderIdListGc.TabIndex = 0
        Me.orderIdListGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView1.GridControl = Me.orderIdListGc
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "orderId"
        Me.GridColumn1.FieldName = "orderId"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 85
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "creationTime"
        Me.GridColumn2.FieldName = "creationTime"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 109
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "TotalQty"
        Me.GridColumn3.FieldName = "totalQty"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 70
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "lastMsg"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn4.FieldName = "lastMsg"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 178
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'bulkMsgTxt
        '
        Me.bulkMsgTxt.Location = New System.Drawing.Point(4, 194)
        Me.bulkMsgTxt.Name = "bulkMsgTxt"
        Me.bulkMsgTxt.Size = New System.Drawing.Size(489, 429)
        Me.bulkMsgTxt.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.nameClick)
        Me.GroupControl1.Controls.Add(Me.addrClick)
        Me.GroupControl1.Controls.Add(Me.subjectTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.bulkSendBtn)
        Me.GroupControl1.Controls.Add(Me.bulkMsgTxt)
        Me.GroupControl1.Location = New System.Drawing.Point(419, 11)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(497, 686)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Message Information"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(4, 175)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Insert:"
        '
        'nameClick
        '
        Me.nameClick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nameClick.Location = New System.Drawing.Point(132, 175)
        Me.nameClick.Name = "nameClick"
        Me.nameClick.Size = New System.Drawing.Size(27, 13)
        Me.nameClick.TabIndex = 7
        Me.nameClick.Text = "Name"
        '
        'addrClick
        '
        Me.addrClick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addrClick.Location = New System.Drawing.Point(62, 175)
        Me.addrClick.Name = "addrClick"
        Me.addrClick.Size = New System.Drawing.Size(39, 13)
        Me.addrClick.TabIndex = 6
        Me.addrClick.Text = "Address"
        '
        'subjectTxt
        '
        Me.subjectTxt.Location = New System.Drawing.Point(62, 112)
        Me.subjectTxt.Name = "subjectTxt"
        Me.subjectTxt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.subjectTxt.Properties.Items.AddRange(New Object() {"Shipping Address Issues", "Inventory Issues", "General "})
        Me.subjectTxt.Size = New System.Drawing.Size(414, 20)
        Me.subjectTxt.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(4, 115)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "subject:"
        '
        'bulkSendBtn
        '
        Me.bulkSendBtn.Image = CType(resources.GetObject("bulkSendBtn.Image"), System.Drawing.Image)
        Me.bulkSendBtn.Location = New System.Drawing.Point(388, 639)
        Me.bulkSendBtn.Name = "bulkSendBtn"
        Me.bulkSendBtn.Size = New System.Drawing.Size(105, 43)
        Me.bulkSendBtn.TabIndex = 2
        Me.bulkSendBtn.Text = "send"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(60, 11)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Size = New System.Drawing.Size(270, 20)
        Me.orderIdTxt.TabIndex = 3
        '
        'addBtn
        '
        Me.addBtn.Image = CType(resources.GetObject("addBtn.Image"), System.Drawing.Image)
        Me.addBtn.Location = New System.Drawing.Point(335, 9)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(79, 23)
        Me.addBtn.TabIndex = 3
        Me.addBtn.Text = "add To List"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "orderId:"
        '
        'bulkMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 708)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.addBtn)
        Me.Controls.Add(Me.orderIdTxt)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.orderIdListGc)
        Me.Name = "bulkMsg"
        Me.Text = "bulkMsg"
        CType(Me.orderIdListGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bulkMsgTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.subjectTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents orderIdListGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents bulkMsgTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bulkSendBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents subjectTxt As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nameClick As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents addrClick As DevExpress.XtraEditors.HyperlinkLabelControl
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class createBundle
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.bSkuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.bOperatorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.bDateTimeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.newBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.qtyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.bSkuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bOperatorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bDateTimeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.bSkuTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.bOperatorTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.bDateTimeTxt)
        Me.GroupControl1.Controls.Add(Me.newBtn)
        Me.GroupControl1.Controls.Add(Me.saveBtn)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Size = New System.Drawing.Size(776, 80)
        Me.GroupControl1.Text = "Bundle"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl2.Text = "bundle sku:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'bSkuTxt
        '
        Me.bSkuTxt.Location = New System.Drawing.Point(80, 30)
        Me.bSkuTxt.Size = New System.Drawing.Size(160, 20)
        Me.bSkuTxt.Name = "bSkuTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(256, 33)
        Me.LabelControl3.Text = "operator:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'bOperatorTxt
        '
        Me.bOperatorTxt.Location = New System.Drawing.Point(312, 30)
        Me.bOperatorTxt.Properties.ReadOnly = True
        Me.bOperatorTxt.Size = New System.Drawing.Size(100, 20)
        Me.bOperatorTxt.Name = "bOperatorTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(424, 33)
        Me.LabelControl4.Text = "time:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'bDateTimeTxt
        '
        Me.bDateTimeTxt.Location = New System.Drawing.Point(458, 30)
        Me.bDateTimeTxt.Properties.ReadOnly = True
        Me.bDateTimeTxt.Size = New System.Drawing.Size(130, 20)
        Me.bDateTimeTxt.Name = "bDateTimeTxt"
        '
        'newBtn
        '
        Me.newBtn.Location = New System.Drawing.Point(598, 26)
        Me.newBtn.Size = New System.Drawing.Size(70, 28)
        Me.newBtn.Text = "new"
        Me.newBtn.Name = "newBtn"
        '
        'saveBtn
        '
        Me.saveBtn.Location = New System.Drawing.Point(676, 26)
        Me.saveBtn.Size = New System.Drawing.Size(90, 28)
        Me.saveBtn.Text = "save"
        Me.saveBtn.Name = "saveBtn"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.skuTxt)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.qtyTxt)
        Me.GroupControl2.Controls.Add(Me.addBtn)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 98)
        Me.GroupControl2.Size = New System.Drawing.Size(776, 64)
        Me.GroupControl2.Text = "add sku"
        Me.GroupControl2.Name = "GroupControl2"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl7.Text = "sku:"
        Me.LabelControl7.Name = "LabelControl7"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(44, 30)
        Me.skuTxt.Size = New System.Drawing.Size(240, 20)
        Me.skuTxt.Name = "skuTxt"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(300, 33)
        Me.LabelControl8.Text = "qty:"
        Me.LabelControl8.Name = "LabelControl8"
        '
        'qtyTxt
        '
        Me.qtyTxt.Location = New System.Drawing.Point(330, 30)
        Me.qtyTxt.Size = New System.Drawing.Size(60, 20)
        Me.qtyTxt.Properties.Mask.EditMask = "\d+"
        Me.qtyTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.qtyTxt.EditValue = "1"
        Me.qtyTxt.Name = "qtyTxt"
        '
        'addBtn
        '
        Me.addBtn.Location = New System.Drawing.Point(404, 26)
        Me.addBtn.Size = New System.Drawing.Size(80, 28)
        Me.addBtn.Text = "add"
        Me.addBtn.Name = "addBtn"
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(12, 168)
        Me.GridControl1.Size = New System.Drawing.Size(776, 330)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "sku"
        Me.GridColumn1.FieldName = "sku"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 140
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "product"
        Me.GridColumn2.FieldName = "productName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 220
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "color,size,model"
        Me.GridColumn3.FieldName = "skuInfos"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 180
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "quantity"
        Me.GridColumn4.FieldName = "quantity"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 70
        '
        'createBundle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 510)
        Me.Text = "Bundles"
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "createBundle"
        Me.Text = "Bundles"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.bSkuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bOperatorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bDateTimeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qtyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bSkuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bOperatorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bDateTimeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents newBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents qtyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
End Class

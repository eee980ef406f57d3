<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itemsList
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.feedIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.itemsGc = New DevExpress.XtraGrid.GridControl()
        Me.itemsGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.skuCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.productNameCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.statusCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msgCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.feedIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemsGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 17)
        Me.LabelControl1.Text = "feed id:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'feedIdTxt
        '
        Me.feedIdTxt.Location = New System.Drawing.Point(70, 14)
        Me.feedIdTxt.Size = New System.Drawing.Size(150, 20)
        Me.feedIdTxt.Name = "feedIdTxt"
        '
        'searchBtn
        '
        Me.searchBtn.Location = New System.Drawing.Point(236, 10)
        Me.searchBtn.Size = New System.Drawing.Size(90, 28)
        Me.searchBtn.Text = "search"
        Me.searchBtn.Name = "searchBtn"
        '
        'itemsGc
        '
        Me.itemsGc.MainView = Me.itemsGv
        Me.itemsGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.itemsGc.Location = New System.Drawing.Point(16, 48)
        Me.itemsGc.Size = New System.Drawing.Size(768, 390)
        Me.itemsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.itemsGv})
        Me.itemsGc.Name = "itemsGc"
        '
        'itemsGv
        '
        Me.itemsGv.GridControl = Me.itemsGc
        Me.itemsGv.OptionsBehavior.Editable = False
        Me.itemsGv.OptionsView.ShowGroupPanel = False
        Me.itemsGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.skuCol, Me.itemIdCol, Me.productNameCol, Me.statusCol, Me.msgCol})
        Me.itemsGv.Name = "itemsGv"
        '
        'skuCol
        '
        Me.skuCol.Caption = "sku"
        Me.skuCol.FieldName = "sku"
        Me.skuCol.Name = "skuCol"
        Me.skuCol.Visible = True
        Me.skuCol.VisibleIndex = 0
        Me.skuCol.Width = 140
        '
        'itemIdCol
        '
        Me.itemIdCol.Caption = "item id"
        Me.itemIdCol.FieldName = "itemId"
        Me.itemIdCol.Name = "itemIdCol"
        Me.itemIdCol.Visible = True
        Me.itemIdCol.VisibleIndex = 1
        Me.itemIdCol.Width = 120
        '
        'productNameCol
        '
        Me.productNameCol.Caption = "product"
        Me.productNameCol.FieldName = "productName"
        Me.productNameCol.Name = "productNameCol"
        Me.productNameCol.Visible = True
        Me.productNameCol.VisibleIndex = 2
        Me.productNameCol.Width = 200
        '
        'statusCol
        '
        Me.statusCol.Caption = "status"
        Me.statusCol.FieldName = "status"
        Me.statusCol.Name = "statusCol"
        Me.statusCol.Visible = True
        Me.statusCol.VisibleIndex = 3
        Me.statusCol.Width = 90
        '
        'msgCol
        '
        Me.msgCol.Caption = "message"
        Me.msgCol.FieldName = "msg"
        Me.msgCol.Name = "msgCol"
        Me.msgCol.Visible = True
        Me.msgCol.VisibleIndex = 4
        Me.msgCol.Width = 200
        '
        'itemsList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Text = "itemsList"
        Me.Controls.Add(Me.itemsGc)
        Me.Controls.Add(Me.searchBtn)
        Me.Controls.Add(Me.feedIdTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "itemsList"
        Me.Text = "itemsList"
        CType(Me.feedIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemsGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemsGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents feedIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents itemsGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents itemsGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents skuCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents itemIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents productNameCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents statusCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msgCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

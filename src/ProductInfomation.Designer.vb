<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductInfomation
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.productIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ProductEnNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ProductCnNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.CategoryLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.CategoryLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BrandLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.BrandLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SupplierLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SupplierLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.skuGc = New DevExpress.XtraGrid.GridControl()
        Me.skuGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.skuCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.upcCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorEnCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorCnCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sizeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.modelCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.weightCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lengthCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.widthCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.heightCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.wsPriceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.onsalePriceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.retailPriceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.addSkuBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.deleteSkuBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ResetFormBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.productIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductEnNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductCnNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoryLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrandLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.productIdTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.ProductEnNameTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.ProductCnNameTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.CategoryLookUp)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.BrandLookUp)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.SupplierLookUp)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Size = New System.Drawing.Size(976, 110)
        Me.GroupControl1.Text = "Product"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl1.Text = "product id:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'productIdTxt
        '
        Me.productIdTxt.Location = New System.Drawing.Point(90, 30)
        Me.productIdTxt.Properties.ReadOnly = True
        Me.productIdTxt.Size = New System.Drawing.Size(100, 20)
        Me.productIdTxt.Name = "productIdTxt"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(206, 33)
        Me.LabelControl2.Text = "name(En):"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'ProductEnNameTxt
        '
        Me.ProductEnNameTxt.Location = New System.Drawing.Point(270, 30)
        Me.ProductEnNameTxt.Size = New System.Drawing.Size(320, 20)
        Me.ProductEnNameTxt.Name = "ProductEnNameTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(606, 33)
        Me.LabelControl3.Text = "name(Cn):"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'ProductCnNameTxt
        '
        Me.ProductCnNameTxt.Location = New System.Drawing.Point(670, 30)
        Me.ProductCnNameTxt.Size = New System.Drawing.Size(290, 20)
        Me.ProductCnNameTxt.Name = "ProductCnNameTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 69)
        Me.LabelControl4.Text = "category:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'CategoryLookUp
        '
        Me.CategoryLookUp.Location = New System.Drawing.Point(90, 66)
        Me.CategoryLookUp.Properties.NullText = ""
        Me.CategoryLookUp.Properties.View = Me.CategoryLookUpView
        Me.CategoryLookUp.Size = New System.Drawing.Size(200, 20)
        Me.CategoryLookUp.Name = "CategoryLookUp"
        '
        'CategoryLookUpView
        '
        Me.CategoryLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.CategoryLookUpView.OptionsView.ShowGroupPanel = False
        Me.CategoryLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {})
        Me.CategoryLookUpView.Name = "CategoryLookUpView"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(306, 69)
        Me.LabelControl5.Text = "brand:"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'BrandLookUp
        '
        Me.BrandLookUp.Location = New System.Drawing.Point(350, 66)
        Me.BrandLookUp.Properties.NullText = ""
        Me.BrandLookUp.Properties.View = Me.BrandLookUpView
        Me.BrandLookUp.Size = New System.Drawing.Size(200, 20)
        Me.BrandLookUp.Name = "BrandLookUp"
        '
        'BrandLookUpView
        '
        Me.BrandLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.BrandLookUpView.OptionsView.ShowGroupPanel = False
        Me.BrandLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {})
        Me.BrandLookUpView.Name = "BrandLookUpView"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(566, 69)
        Me.LabelControl6.Text = "supplier:"
        Me.LabelControl6.Name = "LabelControl6"
        '
        'SupplierLookUp
        '
        Me.SupplierLookUp.Location = New System.Drawing.Point(620, 66)
        Me.SupplierLookUp.Properties.NullText = ""
        Me.SupplierLookUp.Properties.View = Me.SupplierLookUpView
        Me.SupplierLookUp.Size = New System.Drawing.Size(200, 20)
        Me.SupplierLookUp.Name = "SupplierLookUp"
        '
        'SupplierLookUpView
        '
        Me.SupplierLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SupplierLookUpView.OptionsView.ShowGroupPanel = False
        Me.SupplierLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {})
        Me.SupplierLookUpView.Name = "SupplierLookUpView"
        '
        'skuGc
        '
        Me.skuGc.MainView = Me.skuGv
        Me.skuGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.skuGc.Location = New System.Drawing.Point(12, 130)
        Me.skuGc.Size = New System.Drawing.Size(976, 380)
        Me.skuGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.skuGv})
        Me.skuGc.Name = "skuGc"
        '
        'skuGv
        '
        Me.skuGv.GridControl = Me.skuGc
        Me.skuGv.OptionsBehavior.Editable = True
        Me.skuGv.OptionsView.ShowGroupPanel = False
        Me.skuGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.skuCol, Me.upcCol, Me.colorEnCol, Me.colorCnCol, Me.sizeCol, Me.modelCol, Me.weightCol, Me.lengthCol, Me.widthCol, Me.heightCol, Me.wsPriceCol, Me.onsalePriceCol, Me.retailPriceCol})
        Me.skuGv.Name = "skuGv"
        '
        'skuCol
        '
        Me.skuCol.Caption = "sku"
        Me.skuCol.FieldName = "sku"
        Me.skuCol.Name = "skuCol"
        Me.skuCol.Visible = True
        Me.skuCol.VisibleIndex = 0
        Me.skuCol.Width = 110
        '
        'upcCol
        '
        Me.upcCol.Caption = "upc"
        Me.upcCol.FieldName = "upc"
        Me.upcCol.Name = "upcCol"
        Me.upcCol.Visible = True
        Me.upcCol.VisibleIndex = 1
        Me.upcCol.Width = 110
        '
        'colorEnCol
        '
        Me.colorEnCol.Caption = "color"
        Me.colorEnCol.FieldName = "ColorEnName"
        Me.colorEnCol.Name = "colorEnCol"
        Me.colorEnCol.Visible = True
        Me.colorEnCol.VisibleIndex = 2
        Me.colorEnCol.Width = 90
        '
        'colorCnCol
        '
        Me.colorCnCol.Caption = "颜色"
        Me.colorCnCol.FieldName = "ColorCnName"
        Me.colorCnCol.Name = "colorCnCol"
        Me.colorCnCol.Visible = True
        Me.colorCnCol.VisibleIndex = 3
        Me.colorCnCol.Width = 70
        '
        'sizeCol
        '
        Me.sizeCol.Caption = "size"
        Me.sizeCol.FieldName = "size"
        Me.sizeCol.Name = "sizeCol"
        Me.sizeCol.Visible = True
        Me.sizeCol.VisibleIndex = 4
        Me.sizeCol.Width = 60
        '
        'modelCol
        '
        Me.modelCol.Caption = "model"
        Me.modelCol.FieldName = "model"
        Me.modelCol.Name = "modelCol"
        Me.modelCol.Visible = True
        Me.modelCol.VisibleIndex = 5
        Me.modelCol.Width = 70
        '
        'weightCol
        '
        Me.weightCol.Caption = "weight"
        Me.weightCol.FieldName = "weight"
        Me.weightCol.Name = "weightCol"
        Me.weightCol.Visible = True
        Me.weightCol.VisibleIndex = 6
        Me.weightCol.Width = 60
        '
        'lengthCol
        '
        Me.lengthCol.Caption = "length"
        Me.lengthCol.FieldName = "length"
        Me.lengthCol.Name = "lengthCol"
        Me.lengthCol.Visible = True
        Me.lengthCol.VisibleIndex = 7
        Me.lengthCol.Width = 55
        '
        'widthCol
        '
        Me.widthCol.Caption = "width"
        Me.widthCol.FieldName = "width"
        Me.widthCol.Name = "widthCol"
        Me.widthCol.Visible = True
        Me.widthCol.VisibleIndex = 8
        Me.widthCol.Width = 55
        '
        'heightCol
        '
        Me.heightCol.Caption = "height"
        Me.heightCol.FieldName = "height"
        Me.heightCol.Name = "heightCol"
        Me.heightCol.Visible = True
        Me.heightCol.VisibleIndex = 9
        Me.heightCol.Width = 55
        '
        'wsPriceCol
        '
        Me.wsPriceCol.Caption = "ws price"
        Me.wsPriceCol.FieldName = "ws_price"
        Me.wsPriceCol.Name = "wsPriceCol"
        Me.wsPriceCol.Visible = True
        Me.wsPriceCol.VisibleIndex = 10
        Me.wsPriceCol.Width = 65
        '
        'onsalePriceCol
        '
        Me.onsalePriceCol.Caption = "sale price"
        Me.onsalePriceCol.FieldName = "onsale_price"
        Me.onsalePriceCol.Name = "onsalePriceCol"
        Me.onsalePriceCol.Visible = True
        Me.onsalePriceCol.VisibleIndex = 11
        Me.onsalePriceCol.Width = 65
        '
        'retailPriceCol
        '
        Me.retailPriceCol.Caption = "retail price"
        Me.retailPriceCol.FieldName = "retail_price"
        Me.retailPriceCol.Name = "retailPriceCol"
        Me.retailPriceCol.Visible = True
        Me.retailPriceCol.VisibleIndex = 12
        Me.retailPriceCol.Width = 65
        '
        'addSkuBtn
        '
        Me.addSkuBtn.Location = New System.Drawing.Point(12, 520)
        Me.addSkuBtn.Size = New System.Drawing.Size(90, 32)
        Me.addSkuBtn.Text = "add sku"
        Me.addSkuBtn.Name = "addSkuBtn"
        '
        'deleteSkuBtn
        '
        Me.deleteSkuBtn.Location = New System.Drawing.Point(110, 520)
        Me.deleteSkuBtn.Size = New System.Drawing.Size(90, 32)
        Me.deleteSkuBtn.Text = "delete sku"
        Me.deleteSkuBtn.Name = "deleteSkuBtn"
        '
        'ResetFormBtn
        '
        Me.ResetFormBtn.Location = New System.Drawing.Point(780, 520)
        Me.ResetFormBtn.Size = New System.Drawing.Size(90, 32)
        Me.ResetFormBtn.Text = "Reset"
        Me.ResetFormBtn.Name = "ResetFormBtn"
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(880, 520)
        Me.BtnSave.Size = New System.Drawing.Size(108, 32)
        Me.BtnSave.Text = "Save"
        Me.BtnSave.Name = "BtnSave"
        '
        'ProductInfomation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 564)
        Me.Text = "New Product"
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.ResetFormBtn)
        Me.Controls.Add(Me.deleteSkuBtn)
        Me.Controls.Add(Me.addSkuBtn)
        Me.Controls.Add(Me.skuGc)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "ProductInfomation"
        Me.Text = "New Product"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.productIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductEnNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductCnNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents productIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProductEnNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProductCnNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CategoryLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents CategoryLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BrandLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents BrandLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SupplierLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SupplierLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents skuGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents skuGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents skuCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents upcCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorEnCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colorCnCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sizeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents modelCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents weightCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lengthCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents widthCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents heightCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents wsPriceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents onsalePriceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents retailPriceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents addSkuBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deleteSkuBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResetFormBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
End Class

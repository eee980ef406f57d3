<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class amazonOrderDownload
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
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.sellerIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.receiverNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.companyTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.address1Txt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.address2Txt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cityTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.stateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.countryTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.zipCodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.phoneTxt = New DevExpress.XtraEditors.TextEdit()
        Me.itemsGc = New DevExpress.XtraGrid.GridControl()
        Me.itemsGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.skuCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.titleCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.qtyCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.priceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.createOrderBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sellerIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.receiverNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.companyTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.address1Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.address2Txt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zipCodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemsGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemsGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 17)
        Me.LabelControl1.Text = "amazon order:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(100, 14)
        Me.orderSnTxt.Size = New System.Drawing.Size(200, 20)
        Me.orderSnTxt.Name = "orderSnTxt"
        '
        'searchBtn
        '
        Me.searchBtn.Location = New System.Drawing.Point(310, 10)
        Me.searchBtn.Size = New System.Drawing.Size(90, 28)
        Me.searchBtn.Text = "load"
        Me.searchBtn.Name = "searchBtn"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 53)
        Me.LabelControl2.Text = "seller id:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'sellerIdTxt
        '
        Me.sellerIdTxt.Location = New System.Drawing.Point(100, 50)
        Me.sellerIdTxt.Properties.ReadOnly = True
        Me.sellerIdTxt.Size = New System.Drawing.Size(300, 20)
        Me.sellerIdTxt.Name = "sellerIdTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 81)
        Me.LabelControl3.Text = "buyer:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(100, 78)
        Me.userNameTxt.Properties.ReadOnly = True
        Me.userNameTxt.Size = New System.Drawing.Size(300, 20)
        Me.userNameTxt.Name = "userNameTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(16, 109)
        Me.LabelControl4.Text = "name:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'receiverNameTxt
        '
        Me.receiverNameTxt.Location = New System.Drawing.Point(100, 106)
        Me.receiverNameTxt.Properties.ReadOnly = True
        Me.receiverNameTxt.Size = New System.Drawing.Size(300, 20)
        Me.receiverNameTxt.Name = "receiverNameTxt"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(16, 137)
        Me.LabelControl5.Text = "company:"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'companyTxt
        '
        Me.companyTxt.Location = New System.Drawing.Point(100, 134)
        Me.companyTxt.Properties.ReadOnly = True
        Me.companyTxt.Size = New System.Drawing.Size(300, 20)
        Me.companyTxt.Name = "companyTxt"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 165)
        Me.LabelControl6.Text = "address 1:"
        Me.LabelControl6.Name = "LabelControl6"
        '
        'address1Txt
        '
        Me.address1Txt.Location = New System.Drawing.Point(100, 162)
        Me.address1Txt.Properties.ReadOnly = True
        Me.address1Txt.Size = New System.Drawing.Size(300, 20)
        Me.address1Txt.Name = "address1Txt"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 193)
        Me.LabelControl7.Text = "address 2:"
        Me.LabelControl7.Name = "LabelControl7"
        '
        'address2Txt
        '
        Me.address2Txt.Location = New System.Drawing.Point(100, 190)
        Me.address2Txt.Properties.ReadOnly = True
        Me.address2Txt.Size = New System.Drawing.Size(300, 20)
        Me.address2Txt.Name = "address2Txt"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(16, 221)
        Me.LabelControl8.Text = "city:"
        Me.LabelControl8.Name = "LabelControl8"
        '
        'cityTxt
        '
        Me.cityTxt.Location = New System.Drawing.Point(100, 218)
        Me.cityTxt.Properties.ReadOnly = True
        Me.cityTxt.Size = New System.Drawing.Size(300, 20)
        Me.cityTxt.Name = "cityTxt"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(16, 249)
        Me.LabelControl9.Text = "state:"
        Me.LabelControl9.Name = "LabelControl9"
        '
        'stateTxt
        '
        Me.stateTxt.Location = New System.Drawing.Point(100, 246)
        Me.stateTxt.Properties.ReadOnly = True
        Me.stateTxt.Size = New System.Drawing.Size(300, 20)
        Me.stateTxt.Name = "stateTxt"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(16, 277)
        Me.LabelControl10.Text = "country:"
        Me.LabelControl10.Name = "LabelControl10"
        '
        'countryTxt
        '
        Me.countryTxt.Location = New System.Drawing.Point(100, 274)
        Me.countryTxt.Properties.ReadOnly = True
        Me.countryTxt.Size = New System.Drawing.Size(300, 20)
        Me.countryTxt.Name = "countryTxt"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(16, 305)
        Me.LabelControl11.Text = "zip code:"
        Me.LabelControl11.Name = "LabelControl11"
        '
        'zipCodeTxt
        '
        Me.zipCodeTxt.Location = New System.Drawing.Point(100, 302)
        Me.zipCodeTxt.Properties.ReadOnly = True
        Me.zipCodeTxt.Size = New System.Drawing.Size(300, 20)
        Me.zipCodeTxt.Name = "zipCodeTxt"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(16, 333)
        Me.LabelControl12.Text = "phone:"
        Me.LabelControl12.Name = "LabelControl12"
        '
        'phoneTxt
        '
        Me.phoneTxt.Location = New System.Drawing.Point(100, 330)
        Me.phoneTxt.Properties.ReadOnly = True
        Me.phoneTxt.Size = New System.Drawing.Size(300, 20)
        Me.phoneTxt.Name = "phoneTxt"
        '
        'itemsGc
        '
        Me.itemsGc.MainView = Me.itemsGv
        Me.itemsGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.itemsGc.Location = New System.Drawing.Point(420, 50)
        Me.itemsGc.Size = New System.Drawing.Size(460, 300)
        Me.itemsGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.itemsGv})
        Me.itemsGc.Name = "itemsGc"
        '
        'itemsGv
        '
        Me.itemsGv.GridControl = Me.itemsGc
        Me.itemsGv.OptionsBehavior.Editable = False
        Me.itemsGv.OptionsView.ShowGroupPanel = False
        Me.itemsGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.skuCol, Me.titleCol, Me.qtyCol, Me.priceCol})
        Me.itemsGv.Name = "itemsGv"
        '
        'skuCol
        '
        Me.skuCol.Caption = "sku"
        Me.skuCol.FieldName = "sku"
        Me.skuCol.Name = "skuCol"
        Me.skuCol.Visible = True
        Me.skuCol.VisibleIndex = 0
        Me.skuCol.Width = 120
        '
        'titleCol
        '
        Me.titleCol.Caption = "title"
        Me.titleCol.FieldName = "title"
        Me.titleCol.Name = "titleCol"
        Me.titleCol.Visible = True
        Me.titleCol.VisibleIndex = 1
        Me.titleCol.Width = 200
        '
        'qtyCol
        '
        Me.qtyCol.Caption = "qty"
        Me.qtyCol.FieldName = "qty"
        Me.qtyCol.Name = "qtyCol"
        Me.qtyCol.Visible = True
        Me.qtyCol.VisibleIndex = 2
        Me.qtyCol.Width = 50
        '
        'priceCol
        '
        Me.priceCol.Caption = "price"
        Me.priceCol.FieldName = "price"
        Me.priceCol.Name = "priceCol"
        Me.priceCol.Visible = True
        Me.priceCol.VisibleIndex = 3
        Me.priceCol.Width = 60
        '
        'createOrderBtn
        '
        Me.createOrderBtn.Location = New System.Drawing.Point(420, 360)
        Me.createOrderBtn.Size = New System.Drawing.Size(140, 32)
        Me.createOrderBtn.Text = "create order"
        Me.createOrderBtn.Name = "createOrderBtn"
        '
        'amazonOrderDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 420)
        Me.Text = "Amazon Order"
        Me.Controls.Add(Me.createOrderBtn)
        Me.Controls.Add(Me.itemsGc)
        Me.Controls.Add(Me.phoneTxt)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.zipCodeTxt)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.countryTxt)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.stateTxt)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cityTxt)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.address2Txt)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.address1Txt)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.companyTxt)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.receiverNameTxt)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.userNameTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.sellerIdTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.searchBtn)
        Me.Controls.Add(Me.orderSnTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "amazonOrderDownload"
        Me.Text = "Amazon Order"
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sellerIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.receiverNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.companyTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.address1Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.address2Txt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countryTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zipCodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.phoneTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemsGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemsGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sellerIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents userNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents receiverNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents companyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents address1Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents address2Txt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cityTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents stateTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents countryTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents zipCodeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents phoneTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents itemsGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents itemsGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents skuCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents titleCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents qtyCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents priceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents createOrderBtn As DevExpress.XtraEditors.SimpleButton
End Class

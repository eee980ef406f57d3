<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class poList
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
        Me.poIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.skuTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.poStatusList = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.searchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.poGc = New DevExpress.XtraGrid.GridControl()
        Me.poGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.poIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.vendorCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dateCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.createdByCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.receivedCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.batchCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.poIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poStatusList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 17)
        Me.LabelControl1.Text = "po id:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'poIdTxt
        '
        Me.poIdTxt.Location = New System.Drawing.Point(60, 14)
        Me.poIdTxt.Size = New System.Drawing.Size(100, 20)
        Me.poIdTxt.Name = "poIdTxt"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(176, 17)
        Me.LabelControl2.Text = "sku:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'skuTxt
        '
        Me.skuTxt.Location = New System.Drawing.Point(210, 14)
        Me.skuTxt.Size = New System.Drawing.Size(150, 20)
        Me.skuTxt.Name = "skuTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(376, 17)
        Me.LabelControl3.Text = "status:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'poStatusList
        '
        Me.poStatusList.Location = New System.Drawing.Point(420, 14)
        Me.poStatusList.Properties.Items.AddRange(New Object() {"All", "Received", "Not Received"})
        Me.poStatusList.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.poStatusList.Size = New System.Drawing.Size(120, 20)
        Me.poStatusList.Name = "poStatusList"
        '
        'searchBtn
        '
        Me.searchBtn.Location = New System.Drawing.Point(556, 10)
        Me.searchBtn.Size = New System.Drawing.Size(90, 28)
        Me.searchBtn.Text = "search"
        Me.searchBtn.Name = "searchBtn"
        '
        'poGc
        '
        Me.poGc.MainView = Me.poGv
        Me.poGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.poGc.Location = New System.Drawing.Point(16, 48)
        Me.poGc.Size = New System.Drawing.Size(868, 500)
        Me.poGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.poGv})
        Me.poGc.Name = "poGc"
        '
        'poGv
        '
        Me.poGv.GridControl = Me.poGc
        Me.poGv.OptionsBehavior.Editable = False
        Me.poGv.OptionsView.ShowGroupPanel = False
        Me.poGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.poIdCol, Me.orderIdCol, Me.vendorCol, Me.dateCol, Me.createdByCol, Me.receivedCol, Me.batchCol})
        Me.poGv.Name = "poGv"
        '
        'poIdCol
        '
        Me.poIdCol.Caption = "po id"
        Me.poIdCol.FieldName = "poId"
        Me.poIdCol.Name = "poIdCol"
        Me.poIdCol.Visible = True
        Me.poIdCol.VisibleIndex = 0
        Me.poIdCol.Width = 70
        '
        'orderIdCol
        '
        Me.orderIdCol.Caption = "PO #"
        Me.orderIdCol.FieldName = "orderId"
        Me.orderIdCol.Name = "orderIdCol"
        Me.orderIdCol.Visible = True
        Me.orderIdCol.VisibleIndex = 1
        Me.orderIdCol.Width = 150
        '
        'vendorCol
        '
        Me.vendorCol.Caption = "vendor"
        Me.vendorCol.FieldName = "vCompany"
        Me.vendorCol.Name = "vendorCol"
        Me.vendorCol.Visible = True
        Me.vendorCol.VisibleIndex = 2
        Me.vendorCol.Width = 160
        '
        'dateCol
        '
        Me.dateCol.Caption = "PO date"
        Me.dateCol.FieldName = "orderCreationTime"
        Me.dateCol.Name = "dateCol"
        Me.dateCol.Visible = True
        Me.dateCol.VisibleIndex = 3
        Me.dateCol.Width = 130
        '
        'createdByCol
        '
        Me.createdByCol.Caption = "operator"
        Me.createdByCol.FieldName = "createdBy"
        Me.createdByCol.Name = "createdByCol"
        Me.createdByCol.Visible = True
        Me.createdByCol.VisibleIndex = 4
        Me.createdByCol.Width = 100
        '
        'receivedCol
        '
        Me.receivedCol.Caption = "received"
        Me.receivedCol.FieldName = "isReceived"
        Me.receivedCol.Name = "receivedCol"
        Me.receivedCol.Visible = True
        Me.receivedCol.VisibleIndex = 5
        Me.receivedCol.Width = 70
        '
        'batchCol
        '
        Me.batchCol.Caption = "batch"
        Me.batchCol.FieldName = "batchId"
        Me.batchCol.Name = "batchCol"
        Me.batchCol.Visible = True
        Me.batchCol.VisibleIndex = 6
        Me.batchCol.Width = 70
        '
        'poList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Text = "purchase order List"
        Me.Controls.Add(Me.poGc)
        Me.Controls.Add(Me.searchBtn)
        Me.Controls.Add(Me.poStatusList)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.skuTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.poIdTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "poList"
        Me.Text = "purchase order List"
        CType(Me.poIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.skuTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poStatusList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents poIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents skuTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents poStatusList As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents searchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents poGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents poGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents poIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents orderIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vendorCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dateCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents createdByCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents receivedCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents batchCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class amazonPnl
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
        Me.storeLb = New DevExpress.XtraEditors.LabelControl()
        Me.amazonOrderGc = New DevExpress.XtraGrid.GridControl()
        Me.amazonOrderGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.orderIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.receiverCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dateCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.statusCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.totalCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.amazonOrderGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amazonOrderGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'storeLb
        '
        Me.storeLb.Dock = System.Windows.Forms.DockStyle.Top
        Me.storeLb.Location = New System.Drawing.Point(0, 0)
        Me.storeLb.Text = "Amazon"
        Me.storeLb.Name = "storeLb"
        '
        'amazonOrderGc
        '
        Me.amazonOrderGc.MainView = Me.amazonOrderGv
        Me.amazonOrderGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.amazonOrderGc.Location = New System.Drawing.Point(0, 13)
        Me.amazonOrderGc.Size = New System.Drawing.Size(600, 387)
        Me.amazonOrderGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.amazonOrderGv})
        Me.amazonOrderGc.Name = "amazonOrderGc"
        '
        'amazonOrderGv
        '
        Me.amazonOrderGv.GridControl = Me.amazonOrderGc
        Me.amazonOrderGv.OptionsBehavior.Editable = False
        Me.amazonOrderGv.OptionsView.ShowGroupPanel = False
        Me.amazonOrderGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.orderIdCol, Me.receiverCol, Me.dateCol, Me.statusCol, Me.totalCol})
        Me.amazonOrderGv.Name = "amazonOrderGv"
        '
        'orderIdCol
        '
        Me.orderIdCol.Caption = "amazon order"
        Me.orderIdCol.FieldName = "orderId"
        Me.orderIdCol.Name = "orderIdCol"
        Me.orderIdCol.Visible = True
        Me.orderIdCol.VisibleIndex = 0
        Me.orderIdCol.Width = 160
        '
        'receiverCol
        '
        Me.receiverCol.Caption = "receiver"
        Me.receiverCol.FieldName = "receiverName"
        Me.receiverCol.Name = "receiverCol"
        Me.receiverCol.Visible = True
        Me.receiverCol.VisibleIndex = 1
        Me.receiverCol.Width = 130
        '
        'dateCol
        '
        Me.dateCol.Caption = "purchase date"
        Me.dateCol.FieldName = "purchaseDate"
        Me.dateCol.Name = "dateCol"
        Me.dateCol.Visible = True
        Me.dateCol.VisibleIndex = 2
        Me.dateCol.Width = 130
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
        'totalCol
        '
        Me.totalCol.Caption = "total"
        Me.totalCol.FieldName = "total"
        Me.totalCol.Name = "totalCol"
        Me.totalCol.Visible = True
        Me.totalCol.VisibleIndex = 4
        Me.totalCol.Width = 70
        '
        'amazonPnl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.amazonOrderGc)
        Me.Controls.Add(Me.storeLb)
        Me.Name = "amazonPnl"
        CType(Me.amazonOrderGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amazonOrderGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents storeLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents amazonOrderGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents amazonOrderGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents orderIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents receiverCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dateCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents statusCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents totalCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

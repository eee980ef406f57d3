<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class orderShipment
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
        Me.shipmentGc = New DevExpress.XtraGrid.GridControl()
        Me.shipmentGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.shipmentIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.carrierCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.trackingCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.createTimeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.voidCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.returnCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.shipmentGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shipmentGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'shipmentGc
        '
        Me.shipmentGc.MainView = Me.shipmentGv
        Me.shipmentGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.shipmentGc.Location = New System.Drawing.Point(0, 0)
        Me.shipmentGc.Size = New System.Drawing.Size(611, 118)
        Me.shipmentGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.shipmentGv})
        Me.shipmentGc.Name = "shipmentGc"
        '
        'shipmentGv
        '
        Me.shipmentGv.GridControl = Me.shipmentGc
        Me.shipmentGv.OptionsBehavior.Editable = False
        Me.shipmentGv.OptionsView.ShowGroupPanel = False
        Me.shipmentGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.shipmentIdCol, Me.carrierCol, Me.trackingCol, Me.createTimeCol, Me.voidCol, Me.returnCol})
        Me.shipmentGv.Name = "shipmentGv"
        '
        'shipmentIdCol
        '
        Me.shipmentIdCol.Caption = "id"
        Me.shipmentIdCol.FieldName = "id"
        Me.shipmentIdCol.Name = "shipmentIdCol"
        Me.shipmentIdCol.Visible = True
        Me.shipmentIdCol.VisibleIndex = 0
        Me.shipmentIdCol.Width = 60
        '
        'carrierCol
        '
        Me.carrierCol.Caption = "carrier"
        Me.carrierCol.FieldName = "carrierName"
        Me.carrierCol.Name = "carrierCol"
        Me.carrierCol.Visible = True
        Me.carrierCol.VisibleIndex = 1
        Me.carrierCol.Width = 120
        '
        'trackingCol
        '
        Me.trackingCol.Caption = "tracking Number"
        Me.trackingCol.FieldName = "shipmentTrackingNumber"
        Me.trackingCol.Name = "trackingCol"
        Me.trackingCol.Visible = True
        Me.trackingCol.VisibleIndex = 2
        Me.trackingCol.Width = 180
        '
        'createTimeCol
        '
        Me.createTimeCol.Caption = "time"
        Me.createTimeCol.FieldName = "creationDate"
        Me.createTimeCol.Name = "createTimeCol"
        Me.createTimeCol.Visible = True
        Me.createTimeCol.VisibleIndex = 3
        Me.createTimeCol.Width = 130
        '
        'voidCol
        '
        Me.voidCol.Caption = "void"
        Me.voidCol.FieldName = "void"
        Me.voidCol.Name = "voidCol"
        Me.voidCol.Visible = True
        Me.voidCol.VisibleIndex = 4
        Me.voidCol.Width = 50
        '
        'returnCol
        '
        Me.returnCol.Caption = "return"
        Me.returnCol.FieldName = "isReturnLabel"
        Me.returnCol.Name = "returnCol"
        Me.returnCol.Visible = True
        Me.returnCol.VisibleIndex = 5
        Me.returnCol.Width = 50
        '
        'orderShipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(611, 118)
        Me.Controls.Add(Me.shipmentGc)
        Me.Name = "orderShipment"
        CType(Me.shipmentGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shipmentGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents shipmentGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents shipmentGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents shipmentIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents carrierCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents trackingCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents createTimeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents voidCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents returnCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

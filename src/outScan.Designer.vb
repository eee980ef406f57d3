<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class outScan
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
        Me.barcodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.wtTxtedit = New DevExpress.XtraEditors.TextEdit()
        Me.resultLb = New DevExpress.XtraEditors.LabelControl()
        Me.scanGc = New DevExpress.XtraGrid.GridControl()
        Me.scanGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.trackingCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.weightCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.carrierCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.scanTimeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msgCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.barcodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wtTxtedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scanGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scanGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl1.Text = "tracking number:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'barcodeTxt
        '
        Me.barcodeTxt.Location = New System.Drawing.Point(120, 14)
        Me.barcodeTxt.Size = New System.Drawing.Size(300, 26)
        Me.barcodeTxt.Name = "barcodeTxt"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(440, 19)
        Me.LabelControl2.Text = "weight(oz):"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'wtTxtedit
        '
        Me.wtTxtedit.Location = New System.Drawing.Point(510, 14)
        Me.wtTxtedit.Size = New System.Drawing.Size(100, 26)
        Me.wtTxtedit.Name = "wtTxtedit"
        '
        'resultLb
        '
        Me.resultLb.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.resultLb.Location = New System.Drawing.Point(16, 52)
        Me.resultLb.Text = ""
        Me.resultLb.Name = "resultLb"
        '
        'scanGc
        '
        Me.scanGc.MainView = Me.scanGv
        Me.scanGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scanGc.Location = New System.Drawing.Point(16, 90)
        Me.scanGc.Size = New System.Drawing.Size(768, 350)
        Me.scanGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.scanGv})
        Me.scanGc.Name = "scanGc"
        '
        'scanGv
        '
        Me.scanGv.GridControl = Me.scanGc
        Me.scanGv.OptionsBehavior.Editable = False
        Me.scanGv.OptionsView.ShowGroupPanel = False
        Me.scanGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.trackingCol, Me.weightCol, Me.orderIdCol, Me.carrierCol, Me.scanTimeCol, Me.msgCol})
        Me.scanGv.Name = "scanGv"
        '
        'trackingCol
        '
        Me.trackingCol.Caption = "tracking Number"
        Me.trackingCol.FieldName = "trackingNumber"
        Me.trackingCol.Name = "trackingCol"
        Me.trackingCol.Visible = True
        Me.trackingCol.VisibleIndex = 0
        Me.trackingCol.Width = 180
        '
        'weightCol
        '
        Me.weightCol.Caption = "weight"
        Me.weightCol.FieldName = "weight"
        Me.weightCol.Name = "weightCol"
        Me.weightCol.Visible = True
        Me.weightCol.VisibleIndex = 1
        Me.weightCol.Width = 100
        '
        'orderIdCol
        '
        Me.orderIdCol.Caption = "orderId"
        Me.orderIdCol.FieldName = "orderId"
        Me.orderIdCol.Name = "orderIdCol"
        Me.orderIdCol.Visible = True
        Me.orderIdCol.VisibleIndex = 2
        Me.orderIdCol.Width = 100
        '
        'carrierCol
        '
        Me.carrierCol.Caption = "carrier"
        Me.carrierCol.FieldName = "carrierName"
        Me.carrierCol.Name = "carrierCol"
        Me.carrierCol.Visible = True
        Me.carrierCol.VisibleIndex = 3
        Me.carrierCol.Width = 100
        '
        'scanTimeCol
        '
        Me.scanTimeCol.Caption = "time"
        Me.scanTimeCol.FieldName = "scanTime"
        Me.scanTimeCol.Name = "scanTimeCol"
        Me.scanTimeCol.Visible = True
        Me.scanTimeCol.VisibleIndex = 4
        Me.scanTimeCol.Width = 140
        '
        'msgCol
        '
        Me.msgCol.Caption = "result"
        Me.msgCol.FieldName = "msg"
        Me.msgCol.Name = "msgCol"
        Me.msgCol.Visible = True
        Me.msgCol.VisibleIndex = 5
        Me.msgCol.Width = 160
        '
        'outScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Text = "outScan"
        Me.Controls.Add(Me.scanGc)
        Me.Controls.Add(Me.resultLb)
        Me.Controls.Add(Me.wtTxtedit)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.barcodeTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "outScan"
        Me.Text = "outScan"
        CType(Me.barcodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wtTxtedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scanGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scanGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents barcodeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents wtTxtedit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents resultLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents scanGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents scanGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents trackingCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents weightCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents orderIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents carrierCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents scanTimeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msgCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

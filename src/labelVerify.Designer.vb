<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labelVerify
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
        Me.trackNumTxt = New DevExpress.XtraEditors.TextEdit()
        Me.verifyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.resultLb = New DevExpress.XtraEditors.LabelControl()
        Me.verifyGc = New DevExpress.XtraGrid.GridControl()
        Me.verifyGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.trackingCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.orderIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.carrierCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.verifyTimeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msgCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verifyGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.verifyGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl1.Text = "tracking number:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Location = New System.Drawing.Point(120, 14)
        Me.trackNumTxt.Size = New System.Drawing.Size(300, 26)
        Me.trackNumTxt.Name = "trackNumTxt"
        '
        'verifyBtn
        '
        Me.verifyBtn.Location = New System.Drawing.Point(430, 12)
        Me.verifyBtn.Size = New System.Drawing.Size(90, 30)
        Me.verifyBtn.Text = "verify"
        Me.verifyBtn.Name = "verifyBtn"
        '
        'resultLb
        '
        Me.resultLb.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.resultLb.Location = New System.Drawing.Point(16, 52)
        Me.resultLb.Text = ""
        Me.resultLb.Name = "resultLb"
        '
        'verifyGc
        '
        Me.verifyGc.MainView = Me.verifyGv
        Me.verifyGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.verifyGc.Location = New System.Drawing.Point(16, 90)
        Me.verifyGc.Size = New System.Drawing.Size(768, 350)
        Me.verifyGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.verifyGv})
        Me.verifyGc.Name = "verifyGc"
        '
        'verifyGv
        '
        Me.verifyGv.GridControl = Me.verifyGc
        Me.verifyGv.OptionsBehavior.Editable = False
        Me.verifyGv.OptionsView.ShowGroupPanel = False
        Me.verifyGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.trackingCol, Me.orderIdCol, Me.carrierCol, Me.verifyTimeCol, Me.msgCol})
        Me.verifyGv.Name = "verifyGv"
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
        'orderIdCol
        '
        Me.orderIdCol.Caption = "orderId"
        Me.orderIdCol.FieldName = "orderId"
        Me.orderIdCol.Name = "orderIdCol"
        Me.orderIdCol.Visible = True
        Me.orderIdCol.VisibleIndex = 1
        Me.orderIdCol.Width = 100
        '
        'carrierCol
        '
        Me.carrierCol.Caption = "carrier"
        Me.carrierCol.FieldName = "carrierName"
        Me.carrierCol.Name = "carrierCol"
        Me.carrierCol.Visible = True
        Me.carrierCol.VisibleIndex = 2
        Me.carrierCol.Width = 100
        '
        'verifyTimeCol
        '
        Me.verifyTimeCol.Caption = "time"
        Me.verifyTimeCol.FieldName = "verifyTime"
        Me.verifyTimeCol.Name = "verifyTimeCol"
        Me.verifyTimeCol.Visible = True
        Me.verifyTimeCol.VisibleIndex = 3
        Me.verifyTimeCol.Width = 140
        '
        'msgCol
        '
        Me.msgCol.Caption = "result"
        Me.msgCol.FieldName = "msg"
        Me.msgCol.Name = "msgCol"
        Me.msgCol.Visible = True
        Me.msgCol.VisibleIndex = 4
        Me.msgCol.Width = 200
        '
        'labelVerify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Text = "verifyLabel"
        Me.Controls.Add(Me.verifyGc)
        Me.Controls.Add(Me.resultLb)
        Me.Controls.Add(Me.verifyBtn)
        Me.Controls.Add(Me.trackNumTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "labelVerify"
        Me.Text = "verifyLabel"
        CType(Me.trackNumTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verifyGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.verifyGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents trackNumTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents verifyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents resultLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents verifyGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents verifyGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents trackingCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents orderIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents carrierCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents verifyTimeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msgCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

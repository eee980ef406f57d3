<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class quote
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
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.addressLb = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lenTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.wTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.hTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lbTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ozTxt = New DevExpress.XtraEditors.TextEdit()
        Me.quoteBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ratesGc = New DevExpress.XtraGrid.GridControl()
        Me.ratesGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.carrierIdCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.carrierCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.serviceCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.billableCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rateCol = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lenTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ratesGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ratesGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 17)
        Me.LabelControl1.Text = "order Id:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(80, 14)
        Me.orderIdTxt.Size = New System.Drawing.Size(120, 20)
        Me.orderIdTxt.Name = "orderIdTxt"
        '
        'addressLb
        '
        Me.addressLb.Location = New System.Drawing.Point(216, 17)
        Me.addressLb.Text = ""
        Me.addressLb.Name = "addressLb"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 51)
        Me.LabelControl2.Text = "L:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'lenTxt
        '
        Me.lenTxt.Location = New System.Drawing.Point(36, 48)
        Me.lenTxt.Size = New System.Drawing.Size(60, 20)
        Me.lenTxt.Name = "lenTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(106, 51)
        Me.LabelControl3.Text = "W:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'wTxt
        '
        Me.wTxt.Location = New System.Drawing.Point(128, 48)
        Me.wTxt.Size = New System.Drawing.Size(60, 20)
        Me.wTxt.Name = "wTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(198, 51)
        Me.LabelControl4.Text = "H:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'hTxt
        '
        Me.hTxt.Location = New System.Drawing.Point(218, 48)
        Me.hTxt.Size = New System.Drawing.Size(60, 20)
        Me.hTxt.Name = "hTxt"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(296, 51)
        Me.LabelControl5.Text = "lb:"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'lbTxt
        '
        Me.lbTxt.Location = New System.Drawing.Point(318, 48)
        Me.lbTxt.Size = New System.Drawing.Size(60, 20)
        Me.lbTxt.Name = "lbTxt"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(388, 51)
        Me.LabelControl6.Text = "oz:"
        Me.LabelControl6.Name = "LabelControl6"
        '
        'ozTxt
        '
        Me.ozTxt.Location = New System.Drawing.Point(412, 48)
        Me.ozTxt.Size = New System.Drawing.Size(60, 20)
        Me.ozTxt.Name = "ozTxt"
        '
        'quoteBtn
        '
        Me.quoteBtn.Location = New System.Drawing.Point(490, 44)
        Me.quoteBtn.Size = New System.Drawing.Size(90, 28)
        Me.quoteBtn.Text = "quote"
        Me.quoteBtn.Name = "quoteBtn"
        '
        'ratesGc
        '
        Me.ratesGc.MainView = Me.ratesGv
        Me.ratesGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ratesGc.Location = New System.Drawing.Point(16, 84)
        Me.ratesGc.Size = New System.Drawing.Size(668, 360)
        Me.ratesGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ratesGv})
        Me.ratesGc.Name = "ratesGc"
        '
        'ratesGv
        '
        Me.ratesGv.GridControl = Me.ratesGc
        Me.ratesGv.OptionsBehavior.Editable = False
        Me.ratesGv.OptionsView.ShowGroupPanel = False
        Me.ratesGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.carrierIdCol, Me.carrierCol, Me.serviceCol, Me.billableCol, Me.rateCol})
        Me.ratesGv.Name = "ratesGv"
        '
        'carrierIdCol
        '
        Me.carrierIdCol.Caption = "id"
        Me.carrierIdCol.FieldName = "carrierId"
        Me.carrierIdCol.Name = "carrierIdCol"
        Me.carrierIdCol.Visible = True
        Me.carrierIdCol.VisibleIndex = 0
        Me.carrierIdCol.Width = 50
        '
        'carrierCol
        '
        Me.carrierCol.Caption = "carrier"
        Me.carrierCol.FieldName = "carrierName"
        Me.carrierCol.Name = "carrierCol"
        Me.carrierCol.Visible = True
        Me.carrierCol.VisibleIndex = 1
        Me.carrierCol.Width = 100
        '
        'serviceCol
        '
        Me.serviceCol.Caption = "service"
        Me.serviceCol.FieldName = "parcelTypeName"
        Me.serviceCol.Name = "serviceCol"
        Me.serviceCol.Visible = True
        Me.serviceCol.VisibleIndex = 2
        Me.serviceCol.Width = 200
        '
        'billableCol
        '
        Me.billableCol.Caption = "billable lb"
        Me.billableCol.FieldName = "billableWeight"
        Me.billableCol.Name = "billableCol"
        Me.billableCol.Visible = True
        Me.billableCol.VisibleIndex = 3
        Me.billableCol.Width = 80
        '
        'rateCol
        '
        Me.rateCol.Caption = "rate"
        Me.rateCol.FieldName = "rate"
        Me.rateCol.Name = "rateCol"
        Me.rateCol.Visible = True
        Me.rateCol.VisibleIndex = 4
        Me.rateCol.Width = 80
        '
        'quote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 460)
        Me.Text = "quote"
        Me.Controls.Add(Me.ratesGc)
        Me.Controls.Add(Me.quoteBtn)
        Me.Controls.Add(Me.ozTxt)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lbTxt)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.hTxt)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.wTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lenTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.addressLb)
        Me.Controls.Add(Me.orderIdTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "quote"
        Me.Text = "quote"
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lenTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ozTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ratesGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ratesGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addressLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lenTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents wTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ozTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents quoteBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ratesGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents ratesGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents carrierIdCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents carrierCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents serviceCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents billableCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rateCol As DevExpress.XtraGrid.Columns.GridColumn
End Class

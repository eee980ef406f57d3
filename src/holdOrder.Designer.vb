<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class holdOrder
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.reasonLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.reasonLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.noteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.holdByLb = New DevExpress.XtraEditors.LabelControl()
        Me.holdBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.releaseBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reasonLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reasonLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.noteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 17)
        Me.LabelControl1.Text = "orderId:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(80, 14)
        Me.orderIdTxt.Properties.ReadOnly = True
        Me.orderIdTxt.Size = New System.Drawing.Size(240, 20)
        Me.orderIdTxt.Name = "orderIdTxt"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 51)
        Me.LabelControl2.Text = "reason:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'reasonLookUp
        '
        Me.reasonLookUp.Location = New System.Drawing.Point(80, 48)
        Me.reasonLookUp.Properties.NullText = ""
        Me.reasonLookUp.Properties.View = Me.reasonLookUpView
        Me.reasonLookUp.Size = New System.Drawing.Size(240, 20)
        Me.reasonLookUp.Name = "reasonLookUp"
        '
        'reasonLookUpView
        '
        Me.reasonLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.reasonLookUpView.OptionsView.ShowGroupPanel = False
        Me.reasonLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {})
        Me.reasonLookUpView.Name = "reasonLookUpView"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(14, 85)
        Me.LabelControl3.Text = "note:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'noteTxt
        '
        Me.noteTxt.Location = New System.Drawing.Point(80, 82)
        Me.noteTxt.Size = New System.Drawing.Size(240, 130)
        Me.noteTxt.Name = "noteTxt"
        '
        'holdByLb
        '
        Me.holdByLb.Location = New System.Drawing.Point(80, 222)
        Me.holdByLb.Text = ""
        Me.holdByLb.Name = "holdByLb"
        '
        'holdBtn
        '
        Me.holdBtn.Location = New System.Drawing.Point(80, 250)
        Me.holdBtn.Size = New System.Drawing.Size(110, 32)
        Me.holdBtn.Text = "Hold"
        Me.holdBtn.Name = "holdBtn"
        '
        'releaseBtn
        '
        Me.releaseBtn.Location = New System.Drawing.Point(210, 250)
        Me.releaseBtn.Size = New System.Drawing.Size(110, 32)
        Me.releaseBtn.Text = "Release Hold"
        Me.releaseBtn.Name = "releaseBtn"
        '
        'holdOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(340, 355)
        Me.Controls.Add(Me.releaseBtn)
        Me.Controls.Add(Me.holdBtn)
        Me.Controls.Add(Me.holdByLb)
        Me.Controls.Add(Me.noteTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.reasonLookUp)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.orderIdTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "holdOrder"
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reasonLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reasonLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.noteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents reasonLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents reasonLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents noteTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents holdByLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents holdBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents releaseBtn As DevExpress.XtraEditors.SimpleButton
End Class

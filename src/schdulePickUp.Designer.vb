<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class schdulePickUp
    Inherits DevExpress.XtraEditors.XtraForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(schdulePickUp))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.FcTxtWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PmWeightTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.RequestBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.FcTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pmTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.FcTxtWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmWeightTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FcTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pmTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.FcTxtWeightTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.PmWeightTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.RequestBtn)
        Me.GroupControl1.Controls.Add(Me.FcTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.pmTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(348, 167)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Pick Up Tomorrow"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(316, 51)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "LBS"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(316, 87)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "LBS"
        '
        'FcTxtWeightTxt
        '
        Me.FcTxtWeightTxt.EditValue = "30"
        Me.FcTxtWeightTxt.Location = New System.Drawing.Point(247, 79)
        Me.FcTxtWeightTxt.Name = "FcTxtWeightTxt"
        Me.FcTxtWeightTxt.Properties.Mask.EditMask = "d"
        Me.FcTxtWeightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.FcTxtWeightTxt.Size = New System.Drawing.Size(63, 20)
        Me.FcTxtWeightTxt.TabIndex = 8
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(187, 82)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Weight:"
        '
        'PmWeightTxt
        '
        Me.PmWeightTxt.EditValue = "20"
        Me.PmWeightTxt.Location = New System.Drawing.Point(247, 45)
        Me.PmWeightTxt.Name = "PmWeightTxt"
        Me.PmWeightTxt.Properties.Mask.EditMask = "d"
        Me.PmWeightTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.PmWeightTxt.Size = New System.Drawing.Size(63, 20)
        Me.PmWeightTxt.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(187, 49)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Weight:"
        '
        'RequestBtn
        '
        Me.RequestBtn.Image = CType(resources.GetObject("RequestBtn.Image"), System.Drawing.Image)
        Me.RequestBtn.Location = New System.Drawing.Point(247, 118)
        Me.RequestBtn.Name = "RequestBtn"
        Me.RequestBtn.Size = New System.Drawing.Size(87, 35)
        Me.RequestBtn.TabIndex = 4
        Me.RequestBtn.Text = "submit"
        '
        'FcTxt
        '
        Me.FcTxt.EditValue = "60"
        Me.FcTxt.Location = New System.Drawing.Point(121, 81)
        Me.FcTxt.Name = "FcTxt"
        Me.FcTxt.Properties.Mask.EditMask = "d"
        Me.FcTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.FcTxt.Size = New System.Drawing.Size(51, 20)
        Me.FcTxt.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 84)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(98, 14)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "FirstClass Mail Qty:"
        '
        'pmTxtEdit
        '
        Me.pmTxtEdit.EditValue = "12"
        Me.pmTxtEdit.Location = New System.Drawing.Point(121, 45)
        Me.pmTxtEdit.Name = "pmTxtEdit"
        Me.pmTxtEdit.Properties.Mask.EditMask = "d"
        Me.pmTxtEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.pmTxtEdit.Size = New System.Drawing.Size(51, 20)
        Me.pmTxtEdit.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "priority Mail Qty:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 196)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(348, 181)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(247, 132)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(87, 35)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "search"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(366, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(666, 602)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'schdulePickUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 615)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "schdulePickUp"
        Me.Text = "g"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.FcTxtWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmWeightTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FcTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pmTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RequestBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FcTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pmTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FcTxtWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PmWeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class

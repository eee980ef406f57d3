<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skuInfoDisplay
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
        Me.SkuInfo1 = New CallaLia.skuInfo
        Me.SuspendLayout()
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Location = New System.Drawing.Point(38, 53)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(465, 395)
        Me.SkuInfo1.TabIndex = 0
        '
        'skuInfoDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 536)
        Me.Controls.Add(Me.SkuInfo1)
        Me.Name = "skuInfoDisplay"
        Me.Text = "skuInfoDisplay"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SkuInfo1 As skuInfo
End Class

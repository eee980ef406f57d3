<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dtfDesigner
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
        Me.infoLb = New DevExpress.XtraEditors.LabelControl()
        Me.viewerPe = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.viewerPe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'infoLb
        '
        Me.infoLb.Dock = System.Windows.Forms.DockStyle.Top
        Me.infoLb.Location = New System.Drawing.Point(0, 0)
        Me.infoLb.Text = ""
        Me.infoLb.Name = "infoLb"
        '
        'viewerPe
        '
        Me.viewerPe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.viewerPe.Location = New System.Drawing.Point(0, 13)
        Me.viewerPe.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.viewerPe.Size = New System.Drawing.Size(838, 837)
        Me.viewerPe.Name = "viewerPe"
        '
        'dtfDesigner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(838, 850)
        Me.Controls.Add(Me.viewerPe)
        Me.Controls.Add(Me.infoLb)
        Me.Name = "dtfDesigner"
        CType(Me.viewerPe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents infoLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents viewerPe As DevExpress.XtraEditors.PictureEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flagNote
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
        Me.flagColorCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.flagColorPnl = New DevExpress.XtraEditors.PanelControl()
        Me.flagOperatorLb = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.flagNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.flagColorCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.flagColorPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flagColorPnl.SuspendLayout()
        CType(Me.flagNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(3, 6)
        Me.LabelControl1.Text = "flag:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'flagColorCb
        '
        Me.flagColorCb.Location = New System.Drawing.Point(40, 3)
        Me.flagColorCb.Properties.Items.AddRange(New Object() {"None", "Red", "Orange", "Yellow", "Green", "Blue", "Purple"})
        Me.flagColorCb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.flagColorCb.Size = New System.Drawing.Size(120, 20)
        Me.flagColorCb.Name = "flagColorCb"
        '
        'flagColorPnl
        '
        Me.flagColorPnl.Location = New System.Drawing.Point(166, 3)
        Me.flagColorPnl.Size = New System.Drawing.Size(20, 20)
        Me.flagColorPnl.Name = "flagColorPnl"
        '
        'flagOperatorLb
        '
        Me.flagOperatorLb.Location = New System.Drawing.Point(192, 6)
        Me.flagOperatorLb.Text = ""
        Me.flagOperatorLb.Name = "flagOperatorLb"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(3, 32)
        Me.LabelControl2.Text = "note:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'flagNoteTxt
        '
        Me.flagNoteTxt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flagNoteTxt.Location = New System.Drawing.Point(40, 29)
        Me.flagNoteTxt.Size = New System.Drawing.Size(310, 62)
        Me.flagNoteTxt.Name = "flagNoteTxt"
        '
        'flagNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(355, 95)
        Me.Controls.Add(Me.flagNoteTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.flagOperatorLb)
        Me.Controls.Add(Me.flagColorPnl)
        Me.Controls.Add(Me.flagColorCb)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "flagNote"
        CType(Me.flagColorCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.flagColorPnl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flagColorPnl.ResumeLayout(False)
        Me.flagColorPnl.PerformLayout()
        CType(Me.flagNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents flagColorCb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents flagColorPnl As DevExpress.XtraEditors.PanelControl
    Friend WithEvents flagOperatorLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents flagNoteTxt As DevExpress.XtraEditors.MemoEdit
End Class

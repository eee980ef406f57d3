<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ebayGetItem
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtProductId = New DevExpress.XtraEditors.TextEdit()
        CType(Me.TxtProductId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(230, 34)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'TxtProductId
        '
        Me.TxtProductId.EditValue = "122626102174"
        Me.TxtProductId.Location = New System.Drawing.Point(113, 37)
        Me.TxtProductId.Name = "TxtProductId"
        Me.TxtProductId.Size = New System.Drawing.Size(100, 20)
        Me.TxtProductId.TabIndex = 2
        '
        'ebayGetItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 626)
        Me.Controls.Add(Me.TxtProductId)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "ebayGetItem"
        Me.Text = "ebayGetItem"
        CType(Me.TxtProductId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtProductId As DevExpress.XtraEditors.TextEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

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
        Me.titleLb = New DevExpress.XtraEditors.LabelControl()
        Me.statusLb = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'titleLb
        '
        Me.titleLb.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.titleLb.Location = New System.Drawing.Point(24, 30)
        Me.titleLb.Text = "CallaLia"
        Me.titleLb.Name = "titleLb"
        '
        'statusLb
        '
        Me.statusLb.Location = New System.Drawing.Point(24, 110)
        Me.statusLb.Text = "Starting..."
        Me.statusLb.Name = "statusLb"
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 170)
        Me.Controls.Add(Me.statusLb)
        Me.Controls.Add(Me.titleLb)
        Me.Name = "SplashScreen1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titleLb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents statusLb As DevExpress.XtraEditors.LabelControl
End Class

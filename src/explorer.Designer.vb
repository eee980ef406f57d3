<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class explorer
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(explorer))
        Me.UrlTxt = New System.Windows.Forms.TextBox()
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'UrlTxt
        '
        Me.UrlTxt.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlTxt.Location = New System.Drawing.Point(96, 14)
        Me.UrlTxt.Name = "UrlTxt"
        Me.UrlTxt.Size = New System.Drawing.Size(785, 27)
        Me.UrlTxt.TabIndex = 1
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(897, 9)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(41, 39)
        Me.refreshBtn.TabIndex = 2
        '
        'explorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.refreshBtn)
        Me.Controls.Add(Me.UrlTxt)
        Me.Name = "explorer"
        Me.Size = New System.Drawing.Size(941, 691)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UrlTxt As TextBox
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
End Class

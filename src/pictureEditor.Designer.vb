<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pictureEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pictureEditor))
        Me.mainImgPe = New DevExpress.XtraEditors.PictureEdit()
        Me.mainImgColorPicker = New DevExpress.XtraEditors.ColorPickEdit()
        Me.cancelActionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.saveBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.mainImgPe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainImgColorPicker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mainImgPe
        '
        Me.mainImgPe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mainImgPe.Cursor = System.Windows.Forms.Cursors.Default
        Me.mainImgPe.EditValue = resources.GetObject("mainImgPe.EditValue")
        Me.mainImgPe.Location = New System.Drawing.Point(12, 80)
        Me.mainImgPe.Name = "mainImgPe"
        Me.mainImgPe.Properties.PictureAlignment = System.Drawing.ContentAlignment.BottomLeft
        Me.mainImgPe.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.mainImgPe.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.mainImgPe.Properties.ZoomAccelerationFactor = 10.0R
        Me.mainImgPe.Size = New System.Drawing.Size(1217, 722)
        Me.mainImgPe.TabIndex = 0
        '
        'mainImgColorPicker
        '
        Me.mainImgColorPicker.EditValue = System.Drawing.Color.Empty
        Me.mainImgColorPicker.Location = New System.Drawing.Point(1129, 54)
        Me.mainImgColorPicker.Name = "mainImgColorPicker"
        Me.mainImgColorPicker.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.mainImgColorPicker.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mainImgColorPicker.Size = New System.Drawing.Size(100, 20)
        Me.mainImgColorPicker.TabIndex = 1
        '
        'cancelActionBtn
        '
        Me.cancelActionBtn.Image = CType(resources.GetObject("cancelActionBtn.Image"), System.Drawing.Image)
        Me.cancelActionBtn.Location = New System.Drawing.Point(29, 34)
        Me.cancelActionBtn.Name = "cancelActionBtn"
        Me.cancelActionBtn.Size = New System.Drawing.Size(110, 40)
        Me.cancelActionBtn.TabIndex = 2
        Me.cancelActionBtn.Text = "回退"
        '
        'saveBtn
        '
        Me.saveBtn.Image = CType(resources.GetObject("saveBtn.Image"), System.Drawing.Image)
        Me.saveBtn.Location = New System.Drawing.Point(226, 34)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(110, 40)
        Me.saveBtn.TabIndex = 3
        Me.saveBtn.Text = "保存"
        '
        'pictureEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1241, 814)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.cancelActionBtn)
        Me.Controls.Add(Me.mainImgColorPicker)
        Me.Controls.Add(Me.mainImgPe)
        Me.Name = "pictureEditor"
        Me.Text = "pictureEditor"
        CType(Me.mainImgPe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainImgColorPicker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents mainImgPe As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents mainImgColorPicker As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents cancelActionBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveBtn As DevExpress.XtraEditors.SimpleButton
End Class

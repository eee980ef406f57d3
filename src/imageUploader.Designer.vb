<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class imageUploader
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(imageUploader))
        Me.imageGallery = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.delBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.uploadBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.pasteBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.imageGallery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.imageGallery.SuspendLayout()
        Me.SuspendLayout()
        '
        'imageGallery
        '
        Me.imageGallery.AllowDrop = True
        Me.imageGallery.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.imageGallery.Controls.Add(Me.GalleryControlClient1)
        Me.imageGallery.DesignGalleryGroupIndex = 0
        Me.imageGallery.DesignGalleryItemIndex = 0
        Me.imageGallery.Gallery.ColumnCount = 8
        Me.imageGallery.Gallery.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.imageGallery.Gallery.ItemCheckMode = DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode.Multiple
        Me.imageGallery.Location = New System.Drawing.Point(3, 26)
        Me.imageGallery.Name = "imageGallery"
        Me.imageGallery.Size = New System.Drawing.Size(362, 71)
        Me.imageGallery.TabIndex = 1
        Me.imageGallery.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.imageGallery
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(341, 67)
        '
        'delBtn
        '
        Me.delBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.delBtn.Image = CType(resources.GetObject("delBtn.Image"), System.Drawing.Image)
        Me.delBtn.Location = New System.Drawing.Point(345, 1)
        Me.delBtn.Name = "delBtn"
        Me.delBtn.Size = New System.Drawing.Size(21, 23)
        Me.delBtn.TabIndex = 2
        '
        'addBtn
        '
        Me.addBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addBtn.Image = CType(resources.GetObject("addBtn.Image"), System.Drawing.Image)
        Me.addBtn.Location = New System.Drawing.Point(319, 1)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(21, 23)
        Me.addBtn.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Images only"
        '
        'uploadBtn
        '
        Me.uploadBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uploadBtn.Image = CType(resources.GetObject("uploadBtn.Image"), System.Drawing.Image)
        Me.uploadBtn.Location = New System.Drawing.Point(304, 103)
        Me.uploadBtn.Name = "uploadBtn"
        Me.uploadBtn.Size = New System.Drawing.Size(61, 23)
        Me.uploadBtn.TabIndex = 5
        Me.uploadBtn.Text = "upload"
        '
        'pasteBtn
        '
        Me.pasteBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pasteBtn.Image = CType(resources.GetObject("pasteBtn.Image"), System.Drawing.Image)
        Me.pasteBtn.Location = New System.Drawing.Point(292, 3)
        Me.pasteBtn.Name = "pasteBtn"
        Me.pasteBtn.Size = New System.Drawing.Size(21, 23)
        Me.pasteBtn.TabIndex = 6
        '
        'imageUploader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pasteBtn)
        Me.Controls.Add(Me.uploadBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.addBtn)
        Me.Controls.Add(Me.delBtn)
        Me.Controls.Add(Me.imageGallery)
        Me.Name = "imageUploader"
        Me.Size = New System.Drawing.Size(371, 141)
        CType(Me.imageGallery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.imageGallery.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents imageGallery As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents delBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label1 As Label
    Friend WithEvents uploadBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pasteBtn As DevExpress.XtraEditors.SimpleButton
End Class

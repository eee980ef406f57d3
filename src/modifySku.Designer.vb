<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modifySku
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
        Me.searchTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TotalQtyLabel = New System.Windows.Forms.Label()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.OldquantityTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.newcolorTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.idTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ActionBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.newtitleTxtEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.newskuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.packTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.oldtitleTxtEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ldlfd = New DevExpress.XtraEditors.LabelControl()
        Me.oldcolorTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.dddlse = New DevExpress.XtraEditors.LabelControl()
        Me.oldskuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.searchGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcsku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Gcimage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.Gctitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnsize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccolor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcweight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.SearchBtn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.gcsize = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.searchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.OldquantityTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.idTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.packTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'searchTxtEdit
        '
        Me.searchTxtEdit.Location = New System.Drawing.Point(61, 90)
        Me.searchTxtEdit.Name = "searchTxtEdit"
        Me.searchTxtEdit.Size = New System.Drawing.Size(193, 20)
        Me.searchTxtEdit.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(21, 93)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Search:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.TotalQtyLabel)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.OldquantityTxtEdit)
        Me.GroupControl1.Controls.Add(Me.newcolorTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.idTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.ActionBtn)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.newtitleTxtEdit)
        Me.GroupControl1.Controls.Add(Me.newskuTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.packTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.oldtitleTxtEdit)
        Me.GroupControl1.Controls.Add(Me.ldlfd)
        Me.GroupControl1.Controls.Add(Me.oldcolorTxtEdit)
        Me.GroupControl1.Controls.Add(Me.dddlse)
        Me.GroupControl1.Controls.Add(Me.oldskuTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(312, 11)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(574, 162)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "orderInfo"
        '
        'TotalQtyLabel
        '
        Me.TotalQtyLabel.AutoSize = True
        Me.TotalQtyLabel.Location = New System.Drawing.Point(376, 133)
        Me.TotalQtyLabel.Name = "TotalQtyLabel"
        Me.TotalQtyLabel.Size = New System.Drawing.Size(35, 13)
        Me.TotalQtyLabel.TabIndex = 19
        Me.TotalQtyLabel.Text = "Total:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 144)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "Qty:"
        '
        'OldquantityTxtEdit
        '
        Me.OldquantityTxtEdit.Location = New System.Drawing.Point(38, 142)
        Me.OldquantityTxtEdit.Name = "OldquantityTxtEdit"
        Me.OldquantityTxtEdit.Properties.Mask.EditMask = "d"
        Me.OldquantityTxtEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.OldquantityTxtEdit.Properties.ReadOnly = True
        Me.OldquantityTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.OldquantityTxtEdit.TabIndex = 17
        '
        'newcolorTxtEdit
        '
        Me.newcolorTxtEdit.AllowDrop = True
        Me.newcolorTxtEdit.Location = New System.Drawing.Point(336, 102)
        Me.newcolorTxtEdit.Name = "newcolorTxtEdit"
        Me.newcolorTxtEdit.Properties.ReadOnly = True
        Me.newcolorTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.newcolorTxtEdit.TabIndex = 15
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(278, 105)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "New color:"
        '
        'idTxtEdit
        '
        Me.idTxtEdit.Location = New System.Drawing.Point(38, 27)
        Me.idTxtEdit.Name = "idTxtEdit"
        Me.idTxtEdit.Properties.ReadOnly = True
        Me.idTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.idTxtEdit.TabIndex = 13
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(19, 30)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(15, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "ID:"
        '
        'ActionBtn
        '
        Me.ActionBtn.Location = New System.Drawing.Point(473, 132)
        Me.ActionBtn.Name = "ActionBtn"
        Me.ActionBtn.Size = New System.Drawing.Size(75, 25)
        Me.ActionBtn.TabIndex = 4
        Me.ActionBtn.Text = "update"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(297, 70)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Title:"
        '
        'newtitleTxtEdit
        '
        Me.newtitleTxtEdit.Location = New System.Drawing.Point(335, 55)
        Me.newtitleTxtEdit.Name = "newtitleTxtEdit"
        Me.newtitleTxtEdit.Properties.ReadOnly = True
        Me.newtitleTxtEdit.Size = New System.Drawing.Size(213, 38)
        Me.newtitleTxtEdit.TabIndex = 11
        '
        'newskuTxtEdit
        '
        Me.newskuTxtEdit.Location = New System.Drawing.Point(335, 30)
        Me.newskuTxtEdit.Name = "newskuTxtEdit"
        Me.newskuTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.newskuTxtEdit.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(277, 32)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "New Sku:"
        '
        'packTxtEdit
        '
        Me.packTxtEdit.EditValue = "1"
        Me.packTxtEdit.Location = New System.Drawing.Point(335, 130)
        Me.packTxtEdit.Name = "packTxtEdit"
        Me.packTxtEdit.Properties.Mask.BeepOnError = True
        Me.packTxtEdit.Properties.Mask.EditMask = "n0"
        Me.packTxtEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.packTxtEdit.Size = New System.Drawing.Size(35, 20)
        Me.packTxtEdit.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(297, 133)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "Pack:"
        '
        'oldtitleTxtEdit
        '
        Me.oldtitleTxtEdit.Location = New System.Drawing.Point(38, 76)
        Me.oldtitleTxtEdit.Name = "oldtitleTxtEdit"
        Me.oldtitleTxtEdit.Properties.ReadOnly = True
        Me.oldtitleTxtEdit.Size = New System.Drawing.Size(213, 37)
        Me.oldtitleTxtEdit.TabIndex = 10
        '
        'ldlfd
        '
        Me.ldlfd.Location = New System.Drawing.Point(6, 122)
        Me.ldlfd.Name = "ldlfd"
        Me.ldlfd.Size = New System.Drawing.Size(29, 13)
        Me.ldlfd.TabIndex = 9
        Me.ldlfd.Text = "Color:"
        '
        'oldcolorTxtEdit
        '
        Me.oldcolorTxtEdit.Location = New System.Drawing.Point(38, 119)
        Me.oldcolorTxtEdit.Name = "oldcolorTxtEdit"
        Me.oldcolorTxtEdit.Properties.ReadOnly = True
        Me.oldcolorTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.oldcolorTxtEdit.TabIndex = 8
        '
        'dddlse
        '
        Me.dddlse.Location = New System.Drawing.Point(9, 93)
        Me.dddlse.Name = "dddlse"
        Me.dddlse.Size = New System.Drawing.Size(24, 13)
        Me.dddlse.TabIndex = 7
        Me.dddlse.Text = "Title:"
        '
        'oldskuTxtEdit
        '
        Me.oldskuTxtEdit.Location = New System.Drawing.Point(38, 52)
        Me.oldskuTxtEdit.Name = "oldskuTxtEdit"
        Me.oldskuTxtEdit.Properties.ReadOnly = True
        Me.oldskuTxtEdit.Size = New System.Drawing.Size(213, 20)
        Me.oldskuTxtEdit.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 55)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Sku:"
        '
        'searchGc
        '
        Me.searchGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.searchGc.Location = New System.Drawing.Point(2, 20)
        Me.searchGc.MainView = Me.GridView1
        Me.searchGc.Name = "searchGc"
        Me.searchGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1})
        Me.searchGc.Size = New System.Drawing.Size(874, 498)
        Me.searchGc.TabIndex = 4
        Me.searchGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Thistle
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gcsku, Me.Gcimage, Me.Gctitle, Me.GridColumnsize, Me.gccolor, Me.gcmodel, Me.gcweight})
        Me.GridView1.GridControl = Me.searchGc
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.RowHeight = 50
        '
        'gcsku
        '
        Me.gcsku.Caption = "sku"
        Me.gcsku.FieldName = "Sku"
        Me.gcsku.Name = "gcsku"
        Me.gcsku.Visible = True
        Me.gcsku.VisibleIndex = 0
        Me.gcsku.Width = 83
        '
        'Gcimage
        '
        Me.Gcimage.Caption = "picture"
        Me.Gcimage.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.Gcimage.FieldName = "picture"
        Me.Gcimage.Name = "Gcimage"
        Me.Gcimage.Visible = True
        Me.Gcimage.VisibleIndex = 1
        Me.Gcimage.Width = 98
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit1.ZoomAccelerationFactor = 1.0R
        '
        'Gctitle
        '
        Me.Gctitle.Caption = "Name"
        Me.Gctitle.FieldName = "ProductEnName"
        Me.Gctitle.Name = "Gctitle"
        Me.Gctitle.Visible = True
        Me.Gctitle.VisibleIndex = 2
        Me.Gctitle.Width = 188
        '
        'GridColumnsize
        '
        Me.GridColumnsize.Caption = "size"
        Me.GridColumnsize.FieldName = "size"
        Me.GridColumnsize.Name = "GridColumnsize"
        Me.GridColumnsize.Visible = True
        Me.GridColumnsize.VisibleIndex = 4
        '
        'gccolor
        '
        Me.gccolor.Caption = "color"
        Me.gccolor.FieldName = "ColorEnName"
        Me.gccolor.Name = "gccolor"
        Me.gccolor.Visible = True
        Me.gccolor.VisibleIndex = 3
        Me.gccolor.Width = 115
        '
        'gcmodel
        '
        Me.gcmodel.Caption = "model"
        Me.gcmodel.FieldName = "model"
        Me.gcmodel.Name = "gcmodel"
        Me.gcmodel.Visible = True
        Me.gcmodel.VisibleIndex = 5
        Me.gcmodel.Width = 140
        '
        'gcweight
        '
        Me.gcweight.Caption = "weight"
        Me.gcweight.FieldName = "weight"
        Me.gcweight.Name = "gcweight"
        Me.gcweight.Visible = True
        Me.gcweight.VisibleIndex = 6
        Me.gcweight.Width = 106
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.searchGc)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 179)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(878, 520)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "find and click the item"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.SearchBtn2)
        Me.GroupControl3.Controls.Add(Me.searchTxtEdit)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 9)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(295, 162)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Search products"
        '
        'SearchBtn2
        '
        Me.SearchBtn2.Location = New System.Drawing.Point(200, 131)
        Me.SearchBtn2.Name = "SearchBtn2"
        Me.SearchBtn2.Size = New System.Drawing.Size(64, 21)
        Me.SearchBtn2.TabIndex = 3
        Me.SearchBtn2.Text = "search"
        '
        'gcsize
        '
        Me.gcsize.Caption = "size"
        Me.gcsize.FieldName = "size"
        Me.gcsize.Name = "gcsize"
        Me.gcsize.Width = 80
        '
        'modifySku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 710)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "modifySku"
        Me.Text = "modifySku"
        CType(Me.searchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.OldquantityTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.packTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldtitleTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldcolorTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldskuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.searchGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents searchTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents oldcolorTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dddlse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents oldskuTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents searchGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchBtn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents idTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ActionBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents newtitleTxtEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents newskuTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents packTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents oldtitleTxtEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ldlfd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents newcolorTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcsku As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Gcimage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Gctitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcweight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents gcsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OldquantityTxtEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TotalQtyLabel As Label
End Class

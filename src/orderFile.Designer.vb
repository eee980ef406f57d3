<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class orderFile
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
        Me.filesGc = New DevExpress.XtraGrid.GridControl()
        Me.filesGv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.fileNameCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.uploadByCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.uploadTimeCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.openBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.uploadBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.filesGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filesGv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'filesGc
        '
        Me.filesGc.MainView = Me.filesGv
        Me.filesGc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.filesGc.Location = New System.Drawing.Point(0, 0)
        Me.filesGc.Size = New System.Drawing.Size(520, 152)
        Me.filesGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.filesGv})
        Me.filesGc.Name = "filesGc"
        '
        'filesGv
        '
        Me.filesGv.GridControl = Me.filesGc
        Me.filesGv.OptionsBehavior.Editable = False
        Me.filesGv.OptionsView.ShowGroupPanel = False
        Me.filesGv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.fileNameCol, Me.uploadByCol, Me.uploadTimeCol})
        Me.filesGv.Name = "filesGv"
        '
        'fileNameCol
        '
        Me.fileNameCol.Caption = "file"
        Me.fileNameCol.FieldName = "fileName"
        Me.fileNameCol.Name = "fileNameCol"
        Me.fileNameCol.Visible = True
        Me.fileNameCol.VisibleIndex = 0
        Me.fileNameCol.Width = 220
        '
        'uploadByCol
        '
        Me.uploadByCol.Caption = "by"
        Me.uploadByCol.FieldName = "uploadBy"
        Me.uploadByCol.Name = "uploadByCol"
        Me.uploadByCol.Visible = True
        Me.uploadByCol.VisibleIndex = 1
        Me.uploadByCol.Width = 100
        '
        'uploadTimeCol
        '
        Me.uploadTimeCol.Caption = "time"
        Me.uploadTimeCol.FieldName = "uploadTime"
        Me.uploadTimeCol.Name = "uploadTimeCol"
        Me.uploadTimeCol.Visible = True
        Me.uploadTimeCol.VisibleIndex = 2
        Me.uploadTimeCol.Width = 140
        '
        'openBtn
        '
        Me.openBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.openBtn.Location = New System.Drawing.Point(526, 6)
        Me.openBtn.Size = New System.Drawing.Size(80, 28)
        Me.openBtn.Text = "open"
        Me.openBtn.Name = "openBtn"
        '
        'uploadBtn
        '
        Me.uploadBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uploadBtn.Location = New System.Drawing.Point(526, 40)
        Me.uploadBtn.Size = New System.Drawing.Size(80, 28)
        Me.uploadBtn.Text = "upload"
        Me.uploadBtn.Name = "uploadBtn"
        '
        'orderFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(612, 152)
        Me.Controls.Add(Me.uploadBtn)
        Me.Controls.Add(Me.openBtn)
        Me.Controls.Add(Me.filesGc)
        Me.Name = "orderFile"
        CType(Me.filesGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.filesGv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents filesGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents filesGv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents fileNameCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents uploadByCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents uploadTimeCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents openBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents uploadBtn As DevExpress.XtraEditors.SimpleButton
End Class

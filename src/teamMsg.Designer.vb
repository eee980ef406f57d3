<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class teamMsg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(teamMsg))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.msgDetailGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.checkedCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.idCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CaptionCol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.submitMsg = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.msgTypeCb = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.contentTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.msgDetailGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgTypeCb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.contentTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.msgDetailGc)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.submitMsg)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.msgTypeCb)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.contentTxt)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.orderIdTxt)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(-3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(626, 592)
        Me.GroupControl1.TabIndex = 1
        '
        'msgDetailGc
        '
        Me.msgDetailGc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.msgDetailGc.Location = New System.Drawing.Point(98, 84)
        Me.msgDetailGc.MainView = Me.GridView7
        Me.msgDetailGc.Name = "msgDetailGc"
        Me.msgDetailGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.msgDetailGc.Size = New System.Drawing.Size(293, 219)
        Me.msgDetailGc.TabIndex = 10
        Me.msgDetailGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.checkedCol, Me.idCol, Me.CaptionCol})
        Me.GridView7.GridControl = Me.msgDetailGc
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.ShowColumnHeaders = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'checkedCol
        '
        Me.checkedCol.Caption = "checkbox"
        Me.checkedCol.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.checkedCol.FieldName = "checkbox"
        Me.checkedCol.Name = "checkedCol"
        Me.checkedCol.Visible = True
        Me.checkedCol.VisibleIndex = 0
        Me.checkedCol.Width = 47
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'idCol
        '
        Me.idCol.Caption = "id"
        Me.idCol.FieldName = "id"
        Me.idCol.Name = "idCol"
        Me.idCol.Visible = True
        Me.idCol.VisibleIndex = 1
        Me.idCol.Width = 79
        '
        'CaptionCol
        '
        Me.CaptionCol.Caption = "caption"
        Me.CaptionCol.FieldName = "caption"
        Me.CaptionCol.Name = "CaptionCol"
        Me.CaptionCol.Visible = True
        Me.CaptionCol.VisibleIndex = 2
        Me.CaptionCol.Width = 150
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.Location = New System.Drawing.Point(98, 526)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(104, 42)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Reset"
        '
        'submitMsg
        '
        Me.submitMsg.Image = CType(resources.GetObject("submitMsg.Image"), System.Drawing.Image)
        Me.submitMsg.Location = New System.Drawing.Point(468, 526)
        Me.submitMsg.Name = "submitMsg"
        Me.submitMsg.Size = New System.Drawing.Size(118, 42)
        Me.submitMsg.TabIndex = 8
        Me.submitMsg.Text = "Submit"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 345)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "content:"
        '
        'msgTypeCb
        '
        Me.msgTypeCb.Location = New System.Drawing.Point(98, 309)
        Me.msgTypeCb.Name = "msgTypeCb"
        Me.msgTypeCb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.msgTypeCb.Properties.Items.AddRange(New Object() {"To do", "inventory Issue", "Personalize Issue", "other"})
        Me.msgTypeCb.Size = New System.Drawing.Size(293, 20)
        Me.msgTypeCb.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(51, 315)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "type:"
        '
        'contentTxt
        '
        Me.contentTxt.Location = New System.Drawing.Point(98, 344)
        Me.contentTxt.Name = "contentTxt"
        Me.contentTxt.Size = New System.Drawing.Size(488, 159)
        Me.contentTxt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Send to:"
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(98, 42)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Size = New System.Drawing.Size(293, 20)
        Me.orderIdTxt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "orderId:"
        '
        'teamMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 610)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "teamMsg"
        Me.Text = "new Team Message"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.msgDetailGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgTypeCb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.contentTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents submitMsg As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents msgTypeCb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents contentTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents msgDetailGc As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents checkedCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CaptionCol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EbayOrders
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EbayOrders))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CobOrderStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtOrderId = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DatePickStartTo = New System.Windows.Forms.DateTimePicker()
        Me.DatePickStartFrom = New System.Windows.Forms.DateTimePicker()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridOrderList = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.CobOrderStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtOrderId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridOrderList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "OrderStatus:"
        '
        'CobOrderStatus
        '
        Me.CobOrderStatus.Location = New System.Drawing.Point(84, 23)
        Me.CobOrderStatus.Name = "CobOrderStatus"
        Me.CobOrderStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CobOrderStatus.Properties.Items.AddRange(New Object() {"Awaiting Payment", "Awaiting shipment", "All Orders"})
        Me.CobOrderStatus.Size = New System.Drawing.Size(146, 20)
        Me.CobOrderStatus.TabIndex = 1
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EditValue = "30"
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(308, 23)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"1", "7", "14", "30"})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(63, 20)
        Me.ComboBoxEdit2.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(255, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Last Days:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(397, 26)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Order Id:"
        '
        'TxtOrderId
        '
        Me.TxtOrderId.Location = New System.Drawing.Point(445, 23)
        Me.TxtOrderId.Name = "TxtOrderId"
        Me.TxtOrderId.Size = New System.Drawing.Size(187, 20)
        Me.TxtOrderId.TabIndex = 5
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.DatePickStartTo)
        Me.GroupControl1.Controls.Add(Me.DatePickStartFrom)
        Me.GroupControl1.Controls.Add(Me.BtnSearch)
        Me.GroupControl1.Controls.Add(Me.CobOrderStatus)
        Me.GroupControl1.Controls.Add(Me.TxtOrderId)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 11)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(988, 74)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Search"
        '
        'DatePickStartTo
        '
        Me.DatePickStartTo.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickStartTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickStartTo.Location = New System.Drawing.Point(215, 49)
        Me.DatePickStartTo.Name = "DatePickStartTo"
        Me.DatePickStartTo.Size = New System.Drawing.Size(140, 21)
        Me.DatePickStartTo.TabIndex = 85
        '
        'DatePickStartFrom
        '
        Me.DatePickStartFrom.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickStartFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickStartFrom.Location = New System.Drawing.Point(26, 49)
        Me.DatePickStartFrom.Name = "DatePickStartFrom"
        Me.DatePickStartFrom.Size = New System.Drawing.Size(141, 21)
        Me.DatePickStartFrom.TabIndex = 84
        '
        'BtnSearch
        '
        Me.BtnSearch.Image = CType(resources.GetObject("BtnSearch.Image"), System.Drawing.Image)
        Me.BtnSearch.Location = New System.Drawing.Point(888, 26)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(86, 33)
        Me.BtnSearch.TabIndex = 6
        Me.BtnSearch.Text = "Search"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.GridOrderList)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 91)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(988, 611)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Order List"
        '
        'GridOrderList
        '
        Me.GridOrderList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridOrderList.Location = New System.Drawing.Point(2, 20)
        Me.GridOrderList.MainView = Me.GridView1
        Me.GridOrderList.Name = "GridOrderList"
        Me.GridOrderList.Size = New System.Drawing.Size(984, 589)
        Me.GridOrderList.TabIndex = 0
        Me.GridOrderList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridOrderList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'EbayOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 713)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "EbayOrders"
        Me.Text = "EbayOrders"
        CType(Me.CobOrderStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtOrderId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridOrderList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CobOrderStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtOrderId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridOrderList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents DatePickStartTo As DateTimePicker
    Friend WithEvents DatePickStartFrom As DateTimePicker
End Class

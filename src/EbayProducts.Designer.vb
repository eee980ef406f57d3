<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EbayProducts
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSellerID = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DatePickEndTo = New System.Windows.Forms.DateTimePicker()
        Me.DatePickEndFrom = New System.Windows.Forms.DateTimePicker()
        Me.OptEndTime = New System.Windows.Forms.RadioButton()
        Me.DatePickStartTo = New System.Windows.Forms.DateTimePicker()
        Me.DatePickStartFrom = New System.Windows.Forms.DateTimePicker()
        Me.OptStartTime = New System.Windows.Forms.RadioButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.TxtSellerID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(49, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "UserId:"
        '
        'TxtSellerID
        '
        Me.TxtSellerID.EditValue = "sampleseller"
        Me.TxtSellerID.Location = New System.Drawing.Point(105, 12)
        Me.TxtSellerID.Name = "TxtSellerID"
        Me.TxtSellerID.Size = New System.Drawing.Size(98, 20)
        Me.TxtSellerID.TabIndex = 1
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(835, 37)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(75, 23)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "search"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.EditValue = "200"
        Me.TxtPageSize.Location = New System.Drawing.Point(105, 54)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Size = New System.Drawing.Size(98, 20)
        Me.TxtPageSize.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 57)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Entries Per Page:"
        '
        'DatePickEndTo
        '
        Me.DatePickEndTo.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickEndTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickEndTo.Location = New System.Drawing.Point(563, 49)
        Me.DatePickEndTo.Name = "DatePickEndTo"
        Me.DatePickEndTo.Size = New System.Drawing.Size(156, 22)
        Me.DatePickEndTo.TabIndex = 78
        Me.DatePickEndTo.Value = New Date(2018, 8, 29, 22, 32, 0, 0)
        '
        'DatePickEndFrom
        '
        Me.DatePickEndFrom.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickEndFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickEndFrom.Location = New System.Drawing.Point(385, 49)
        Me.DatePickEndFrom.Name = "DatePickEndFrom"
        Me.DatePickEndFrom.Size = New System.Drawing.Size(155, 22)
        Me.DatePickEndFrom.TabIndex = 77
        '
        'OptEndTime
        '
        Me.OptEndTime.Checked = True
        Me.OptEndTime.Location = New System.Drawing.Point(253, 49)
        Me.OptEndTime.Name = "OptEndTime"
        Me.OptEndTime.Size = New System.Drawing.Size(126, 26)
        Me.OptEndTime.TabIndex = 75
        Me.OptEndTime.TabStop = True
        Me.OptEndTime.Text = "Ended Between:"
        '
        'DatePickStartTo
        '
        Me.DatePickStartTo.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickStartTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickStartTo.Location = New System.Drawing.Point(563, 23)
        Me.DatePickStartTo.Name = "DatePickStartTo"
        Me.DatePickStartTo.Size = New System.Drawing.Size(156, 22)
        Me.DatePickStartTo.TabIndex = 74
        '
        'DatePickStartFrom
        '
        Me.DatePickStartFrom.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DatePickStartFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePickStartFrom.Location = New System.Drawing.Point(385, 23)
        Me.DatePickStartFrom.Name = "DatePickStartFrom"
        Me.DatePickStartFrom.Size = New System.Drawing.Size(155, 22)
        Me.DatePickStartFrom.TabIndex = 73
        '
        'OptStartTime
        '
        Me.OptStartTime.Location = New System.Drawing.Point(253, 23)
        Me.OptStartTime.Name = "OptStartTime"
        Me.OptStartTime.Size = New System.Drawing.Size(126, 26)
        Me.OptStartTime.TabIndex = 71
        Me.OptStartTime.Text = "Started Between:"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(12, 95)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1061, 540)
        Me.GridControl1.TabIndex = 79
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'EbayProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1085, 647)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DatePickEndTo)
        Me.Controls.Add(Me.DatePickEndFrom)
        Me.Controls.Add(Me.OptEndTime)
        Me.Controls.Add(Me.DatePickStartTo)
        Me.Controls.Add(Me.DatePickStartFrom)
        Me.Controls.Add(Me.OptStartTime)
        Me.Controls.Add(Me.TxtPageSize)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.TxtSellerID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "EbayProducts"
        Me.Text = "EbayProducts"
        CType(Me.TxtSellerID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSellerID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtPageSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DatePickEndTo As DateTimePicker
    Friend WithEvents DatePickEndFrom As DateTimePicker
    Friend WithEvents OptEndTime As RadioButton
    Friend WithEvents DatePickStartTo As DateTimePicker
    Friend WithEvents DatePickStartFrom As DateTimePicker
    Friend WithEvents OptStartTime As RadioButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class

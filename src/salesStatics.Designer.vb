<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salesStatics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(salesStatics))
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.salesQtyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.dataRangeCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.operatorTxt = New DevExpress.XtraEditors.TextEdit()
        Me.fulfillQtyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartControl1
        '
        Me.ChartControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChartControl1.DataBindings = Nothing
        Me.ChartControl1.Legend.Name = "Default Legend"
        Me.ChartControl1.Location = New System.Drawing.Point(11, 66)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(905, 628)
        Me.ChartControl1.TabIndex = 0
        '
        'salesQtyBtn
        '
        Me.salesQtyBtn.Image = CType(resources.GetObject("salesQtyBtn.Image"), System.Drawing.Image)
        Me.salesQtyBtn.Location = New System.Drawing.Point(498, 21)
        Me.salesQtyBtn.Name = "salesQtyBtn"
        Me.salesQtyBtn.Size = New System.Drawing.Size(128, 33)
        Me.salesQtyBtn.TabIndex = 1
        Me.salesQtyBtn.Text = "OrderQtyReport"
        '
        'dataRangeCb
        '
        Me.dataRangeCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dataRangeCb.FormattingEnabled = True
        Me.dataRangeCb.Items.AddRange(New Object() {"7 Days", "14 Days", "30 Days", "60 Days", "90 Days", "180 Days", "360 Days"})
        Me.dataRangeCb.Location = New System.Drawing.Point(75, 34)
        Me.dataRangeCb.Name = "dataRangeCb"
        Me.dataRangeCb.Size = New System.Drawing.Size(143, 21)
        Me.dataRangeCb.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Time Range:"
        '
        'operatorTxt
        '
        Me.operatorTxt.Location = New System.Drawing.Point(304, 34)
        Me.operatorTxt.Name = "operatorTxt"
        Me.operatorTxt.Size = New System.Drawing.Size(100, 20)
        Me.operatorTxt.TabIndex = 4
        '
        'fulfillQtyBtn
        '
        Me.fulfillQtyBtn.Image = CType(resources.GetObject("fulfillQtyBtn.Image"), System.Drawing.Image)
        Me.fulfillQtyBtn.Location = New System.Drawing.Point(682, 21)
        Me.fulfillQtyBtn.Name = "fulfillQtyBtn"
        Me.fulfillQtyBtn.Size = New System.Drawing.Size(159, 33)
        Me.fulfillQtyBtn.TabIndex = 5
        Me.fulfillQtyBtn.Text = "FulfilmentQtyReport"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(252, 37)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "operator:"
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(10, 700)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "LabelControl3"
        '
        'salesStatics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 725)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.fulfillQtyBtn)
        Me.Controls.Add(Me.operatorTxt)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.dataRangeCb)
        Me.Controls.Add(Me.salesQtyBtn)
        Me.Controls.Add(Me.ChartControl1)
        Me.Name = "salesStatics"
        Me.Text = "order Stastics"
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.operatorTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents salesQtyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataRangeCb As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents operatorTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fulfillQtyBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class

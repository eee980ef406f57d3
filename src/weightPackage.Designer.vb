<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class weightPackage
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
        Me.components = New System.ComponentModel.Container()
        Me.barCodeTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.wtTxtedit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.unitErroLabel = New DevExpress.XtraEditors.LabelControl()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.scaleConnectStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.addressInfoTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.batchidTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.typeCombo = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.typeTxt = New DevExpress.XtraEditors.LabelControl()
        CType(Me.barCodeTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wtTxtedit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.addressInfoTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.batchidTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barCodeTxt
        '
        Me.barCodeTxt.Location = New System.Drawing.Point(269, 56)
        Me.barCodeTxt.Name = "barCodeTxt"
        Me.barCodeTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barCodeTxt.Properties.Appearance.Options.UseFont = True
        Me.barCodeTxt.Size = New System.Drawing.Size(204, 40)
        Me.barCodeTxt.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(55, 228)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(96, 39)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "重量："
        '
        'wtTxtedit
        '
        Me.wtTxtedit.Location = New System.Drawing.Point(177, 237)
        Me.wtTxtedit.Name = "wtTxtedit"
        Me.wtTxtedit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wtTxtedit.Properties.Appearance.Options.UseFont = True
        Me.wtTxtedit.Properties.ReadOnly = True
        Me.wtTxtedit.Size = New System.Drawing.Size(229, 74)
        Me.wtTxtedit.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(22, 273)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(132, 39)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Weight："
        '
        'unitErroLabel
        '
        Me.unitErroLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unitErroLabel.Appearance.Options.UseFont = True
        Me.unitErroLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitErroLabel.Location = New System.Drawing.Point(54, 120)
        Me.unitErroLabel.Name = "unitErroLabel"
        Me.unitErroLabel.Size = New System.Drawing.Size(381, 37)
        Me.unitErroLabel.TabIndex = 10
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.scaleConnectStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 742)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1325, 22)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'scaleConnectStatus
        '
        Me.scaleConnectStatus.Name = "scaleConnectStatus"
        Me.scaleConnectStatus.Size = New System.Drawing.Size(119, 17)
        Me.scaleConnectStatus.Text = "ToolStripStatusLabel1"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(159, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 12
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(75, 120)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(303, 37)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = " 重新称重 Re-weight"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.addressInfoTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.orderIdTxt)
        Me.GroupControl1.Controls.Add(Me.batchidTxt)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(505, 30)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(465, 413)
        Me.GroupControl1.TabIndex = 14
        Me.GroupControl1.Text = "orderInfo 订单信息"
        '
        'addressInfoTxt
        '
        Me.addressInfoTxt.Location = New System.Drawing.Point(39, 234)
        Me.addressInfoTxt.Name = "addressInfoTxt"
        Me.addressInfoTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addressInfoTxt.Properties.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.addressInfoTxt.Properties.Appearance.Options.UseFont = True
        Me.addressInfoTxt.Properties.Appearance.Options.UseForeColor = True
        Me.addressInfoTxt.Size = New System.Drawing.Size(391, 161)
        Me.addressInfoTxt.TabIndex = 20
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(20, 182)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(140, 42)
        Me.LabelControl7.TabIndex = 19
        Me.LabelControl7.Text = "订单号："
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(20, 138)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(149, 42)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "orderId："
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(175, 154)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orderIdTxt.Properties.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.orderIdTxt.Properties.Appearance.Options.UseFont = True
        Me.orderIdTxt.Properties.Appearance.Options.UseForeColor = True
        Me.orderIdTxt.Size = New System.Drawing.Size(255, 74)
        Me.orderIdTxt.TabIndex = 17
        '
        'batchidTxt
        '
        Me.batchidTxt.Location = New System.Drawing.Point(170, 43)
        Me.batchidTxt.Name = "batchidTxt"
        Me.batchidTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.batchidTxt.Properties.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.batchidTxt.Properties.Appearance.Options.UseFont = True
        Me.batchidTxt.Properties.Appearance.Options.UseForeColor = True
        Me.batchidTxt.Size = New System.Drawing.Size(260, 74)
        Me.batchidTxt.TabIndex = 15
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(20, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(140, 42)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "批次号："
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(10, 27)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(154, 42)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "BatchId："
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(39, 8)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(114, 25)
        Me.LabelControl9.TabIndex = 15
        Me.LabelControl9.Text = "COM 端口："
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(412, 254)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 58)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "KG"
        '
        'typeCombo
        '
        Me.typeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.typeCombo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.typeCombo.FormattingEnabled = True
        Me.typeCombo.Items.AddRange(New Object() {"TrackingNumber(跟踪号码)", "OrderId(订单号码)"})
        Me.typeCombo.Location = New System.Drawing.Point(119, 59)
        Me.typeCombo.Name = "typeCombo"
        Me.typeCombo.Size = New System.Drawing.Size(144, 31)
        Me.typeCombo.TabIndex = 17
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(23, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 39)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "扫描："
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(19, 75)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(100, 39)
        Me.LabelControl4.TabIndex = 19
        Me.LabelControl4.Text = "Scan："
        '
        'typeTxt
        '
        Me.typeTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.typeTxt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.typeTxt.Appearance.Options.UseFont = True
        Me.typeTxt.Appearance.Options.UseForeColor = True
        Me.typeTxt.Location = New System.Drawing.Point(177, 337)
        Me.typeTxt.Name = "typeTxt"
        Me.typeTxt.Size = New System.Drawing.Size(117, 116)
        Me.typeTxt.TabIndex = 21
        Me.typeTxt.Text = "AA"
        '
        'weightPackage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1325, 764)
        Me.Controls.Add(Me.typeTxt)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.typeCombo)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.unitErroLabel)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.wtTxtedit)
        Me.Controls.Add(Me.barCodeTxt)
        Me.Name = "weightPackage"
        Me.Text = "weightPackage"
        CType(Me.barCodeTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wtTxtedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.addressInfoTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.batchidTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents barCodeTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents wtTxtedit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitErroLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents scaleConnectStatus As ToolStripStatusLabel
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents batchidTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents addressInfoTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents typeCombo As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents typeTxt As DevExpress.XtraEditors.LabelControl
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class orderCancellationRequest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(orderCancellationRequest))
        Me.orderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.optionList = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.orderSnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.platformTxt = New DevExpress.XtraEditors.TextEdit()
        Me.sellerNoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.eligilbleTxt = New DevExpress.XtraEditors.LabelControl()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.forceCk = New System.Windows.Forms.CheckBox()
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'orderIdTxt
        '
        Me.orderIdTxt.Location = New System.Drawing.Point(69, 39)
        Me.orderIdTxt.Name = "orderIdTxt"
        Me.orderIdTxt.Properties.ReadOnly = True
        Me.orderIdTxt.Size = New System.Drawing.Size(106, 20)
        Me.orderIdTxt.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(23, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "orderId:"
        '
        'optionList
        '
        Me.optionList.Location = New System.Drawing.Point(23, 162)
        Me.optionList.Name = "optionList"
        Me.optionList.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optionList.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.Appearance.Options.UseBackColor = True
        Me.optionList.Properties.Appearance.Options.UseFont = True
        Me.optionList.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optionList.Properties.AppearanceFocused.Options.UseFont = True
        Me.optionList.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optionList.Properties.Columns = 1
        Me.optionList.Properties.ItemsLayout = DevExpress.XtraEditors.RadioGroupItemsLayout.Flow
        Me.optionList.Size = New System.Drawing.Size(523, 247)
        Me.optionList.TabIndex = 27
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(181, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl2.TabIndex = 29
        Me.LabelControl2.Text = "orderSn:"
        '
        'orderSnTxt
        '
        Me.orderSnTxt.Location = New System.Drawing.Point(229, 39)
        Me.orderSnTxt.Name = "orderSnTxt"
        Me.orderSnTxt.Properties.ReadOnly = True
        Me.orderSnTxt.Size = New System.Drawing.Size(114, 20)
        Me.orderSnTxt.TabIndex = 28
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(358, 42)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "platform:"
        '
        'platformTxt
        '
        Me.platformTxt.Location = New System.Drawing.Point(408, 39)
        Me.platformTxt.Name = "platformTxt"
        Me.platformTxt.Properties.ReadOnly = True
        Me.platformTxt.Size = New System.Drawing.Size(138, 20)
        Me.platformTxt.TabIndex = 30
        '
        'sellerNoteTxt
        '
        Me.sellerNoteTxt.Location = New System.Drawing.Point(94, 437)
        Me.sellerNoteTxt.Name = "sellerNoteTxt"
        Me.sellerNoteTxt.Size = New System.Drawing.Size(366, 79)
        Me.sellerNoteTxt.TabIndex = 37
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(28, 439)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl6.TabIndex = 36
        Me.LabelControl6.Text = "cancell Note:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(466, 439)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl7.TabIndex = 38
        Me.LabelControl7.Text = "only we can see it."
        '
        'eligilbleTxt
        '
        Me.eligilbleTxt.Appearance.BackColor = System.Drawing.Color.Tomato
        Me.eligilbleTxt.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eligilbleTxt.Appearance.ForeColor = System.Drawing.Color.White
        Me.eligilbleTxt.Appearance.Options.UseBackColor = True
        Me.eligilbleTxt.Appearance.Options.UseFont = True
        Me.eligilbleTxt.Appearance.Options.UseForeColor = True
        Me.eligilbleTxt.Appearance.Options.UseTextOptions = True
        Me.eligilbleTxt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.eligilbleTxt.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.eligilbleTxt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.eligilbleTxt.Location = New System.Drawing.Point(27, 111)
        Me.eligilbleTxt.Name = "eligilbleTxt"
        Me.eligilbleTxt.Size = New System.Drawing.Size(67, 23)
        Me.eligilbleTxt.TabIndex = 39
        Me.eligilbleTxt.Text = "eligiblity"
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(346, 544)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(114, 41)
        Me.submitBtn.TabIndex = 32
        Me.submitBtn.Text = "submit"
        '
        'forceCk
        '
        Me.forceCk.AutoSize = True
        Me.forceCk.Location = New System.Drawing.Point(252, 568)
        Me.forceCk.Name = "forceCk"
        Me.forceCk.Size = New System.Drawing.Size(88, 17)
        Me.forceCk.TabIndex = 40
        Me.forceCk.Text = "Force Cancel"
        Me.forceCk.UseVisualStyleBackColor = True
        '
        'orderCancellationRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.forceCk)
        Me.Controls.Add(Me.eligilbleTxt)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.sellerNoteTxt)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.submitBtn)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.platformTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.orderSnTxt)
        Me.Controls.Add(Me.optionList)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.orderIdTxt)
        Me.Name = "orderCancellationRequest"
        Me.Size = New System.Drawing.Size(599, 707)
        CType(Me.orderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optionList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orderSnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.platformTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sellerNoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents orderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents optionList As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents orderSnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents platformTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sellerNoteTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eligilbleTxt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents forceCk As CheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textmessage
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.senderText = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.receiverTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.smsOrderIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.contentTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.sendBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.resetBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.senderText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.receiverTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.contentTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 23)
        Me.LabelControl1.Text = "from:"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'senderText
        '
        Me.senderText.Location = New System.Drawing.Point(100, 20)
        Me.senderText.Size = New System.Drawing.Size(260, 20)
        Me.senderText.Name = "senderText"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(20, 57)
        Me.LabelControl2.Text = "to:"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'receiverTxt
        '
        Me.receiverTxt.Location = New System.Drawing.Point(100, 54)
        Me.receiverTxt.Size = New System.Drawing.Size(260, 20)
        Me.receiverTxt.Name = "receiverTxt"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(20, 91)
        Me.LabelControl3.Text = "orderId:"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'smsOrderIdTxt
        '
        Me.smsOrderIdTxt.Location = New System.Drawing.Point(100, 88)
        Me.smsOrderIdTxt.Size = New System.Drawing.Size(260, 20)
        Me.smsOrderIdTxt.Name = "smsOrderIdTxt"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(20, 125)
        Me.LabelControl4.Text = "message:"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'contentTxt
        '
        Me.contentTxt.Location = New System.Drawing.Point(100, 122)
        Me.contentTxt.Size = New System.Drawing.Size(600, 300)
        Me.contentTxt.Name = "contentTxt"
        '
        'sendBtn
        '
        Me.sendBtn.Location = New System.Drawing.Point(100, 440)
        Me.sendBtn.Size = New System.Drawing.Size(140, 36)
        Me.sendBtn.Text = "send"
        Me.sendBtn.Name = "sendBtn"
        '
        'resetBtn
        '
        Me.resetBtn.Location = New System.Drawing.Point(260, 440)
        Me.resetBtn.Size = New System.Drawing.Size(100, 36)
        Me.resetBtn.Text = "reset"
        Me.resetBtn.Name = "resetBtn"
        '
        'textmessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(723, 744)
        Me.Controls.Add(Me.resetBtn)
        Me.Controls.Add(Me.sendBtn)
        Me.Controls.Add(Me.contentTxt)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.smsOrderIdTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.receiverTxt)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.senderText)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "textmessage"
        CType(Me.senderText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.receiverTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsOrderIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.contentTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents senderText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents receiverTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents smsOrderIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents contentTxt As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents sendBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents resetBtn As DevExpress.XtraEditors.SimpleButton
End Class

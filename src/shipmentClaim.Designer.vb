<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shipmentClaim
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shipmentClaim))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.shipmentIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.oIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.typeCb = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.noteTxt = New System.Windows.Forms.RichTextBox()
        Me.submitBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.shipmentIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "shipmentId"
        '
        'shipmentIdTxt
        '
        Me.shipmentIdTxt.Location = New System.Drawing.Point(97, 74)
        Me.shipmentIdTxt.Name = "shipmentIdTxt"
        Me.shipmentIdTxt.Properties.ReadOnly = True
        Me.shipmentIdTxt.Size = New System.Drawing.Size(265, 20)
        Me.shipmentIdTxt.TabIndex = 1
        '
        'oIdTxt
        '
        Me.oIdTxt.Location = New System.Drawing.Point(97, 32)
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Properties.ReadOnly = True
        Me.oIdTxt.Size = New System.Drawing.Size(265, 20)
        Me.oIdTxt.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "orderId:"
        '
        'typeCb
        '
        Me.typeCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.typeCb.FormattingEnabled = True
        Me.typeCb.Items.AddRange(New Object() {"Lost by Carrier", "Carrier No Update", "Damaged By Carrier", "Other"})
        Me.typeCb.Location = New System.Drawing.Point(97, 112)
        Me.typeCb.Name = "typeCb"
        Me.typeCb.Size = New System.Drawing.Size(265, 21)
        Me.typeCb.TabIndex = 72
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "reason:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Note:"
        '
        'noteTxt
        '
        Me.noteTxt.Location = New System.Drawing.Point(97, 150)
        Me.noteTxt.Name = "noteTxt"
        Me.noteTxt.Size = New System.Drawing.Size(265, 139)
        Me.noteTxt.TabIndex = 75
        Me.noteTxt.Text = ""
        '
        'submitBtn
        '
        Me.submitBtn.Image = CType(resources.GetObject("submitBtn.Image"), System.Drawing.Image)
        Me.submitBtn.Location = New System.Drawing.Point(135, 320)
        Me.submitBtn.Name = "submitBtn"
        Me.submitBtn.Size = New System.Drawing.Size(152, 36)
        Me.submitBtn.TabIndex = 76
        Me.submitBtn.Text = "submit"
        '
        'shipmentClaim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.submitBtn)
        Me.Controls.Add(Me.noteTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.typeCb)
        Me.Controls.Add(Me.oIdTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.shipmentIdTxt)
        Me.Controls.Add(Me.Label1)
        Me.Name = "shipmentClaim"
        Me.Size = New System.Drawing.Size(437, 402)
        CType(Me.shipmentIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents shipmentIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents oIdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents typeCb As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents noteTxt As RichTextBox
    Friend WithEvents submitBtn As DevExpress.XtraEditors.SimpleButton
End Class

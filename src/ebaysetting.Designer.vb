<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ebaysetting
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtDevId = New DevExpress.XtraEditors.TextEdit()
        Me.TxtAppId = New DevExpress.XtraEditors.TextEdit()
        Me.TxtAppcert = New DevExpress.XtraEditors.TextEdit()
        Me.TxtVerison = New DevExpress.XtraEditors.TextEdit()
        Me.TxtEpsSerUrl = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSignurl = New DevExpress.XtraEditors.TextEdit()
        Me.TxtSoapUrl = New DevExpress.XtraEditors.TextEdit()
        Me.TxtTimeout = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.RTxtToken = New System.Windows.Forms.RichTextBox()
        CType(Me.TxtDevId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAppId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAppcert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtVerison.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEpsSerUrl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSignurl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSoapUrl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTimeout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(76, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DevId:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "AppId:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(47, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "eBayToken:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(63, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "AppCert:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(68, 417)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Version:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 14)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "EpsServerUrl:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(60, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "SignInUrl:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 246)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 14)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "SoapApiServerUrl:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(62, 474)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 14)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Timeout:"
        '
        'TxtDevId
        '
        Me.TxtDevId.Location = New System.Drawing.Point(125, 15)
        Me.TxtDevId.Name = "TxtDevId"
        Me.TxtDevId.Size = New System.Drawing.Size(373, 20)
        Me.TxtDevId.TabIndex = 10
        '
        'TxtAppId
        '
        Me.TxtAppId.Location = New System.Drawing.Point(125, 72)
        Me.TxtAppId.Name = "TxtAppId"
        Me.TxtAppId.Size = New System.Drawing.Size(373, 20)
        Me.TxtAppId.TabIndex = 11
        '
        'TxtAppcert
        '
        Me.TxtAppcert.Location = New System.Drawing.Point(125, 129)
        Me.TxtAppcert.Name = "TxtAppcert"
        Me.TxtAppcert.Size = New System.Drawing.Size(373, 20)
        Me.TxtAppcert.TabIndex = 11
        '
        'TxtVerison
        '
        Me.TxtVerison.Location = New System.Drawing.Point(125, 411)
        Me.TxtVerison.Name = "TxtVerison"
        Me.TxtVerison.Size = New System.Drawing.Size(373, 20)
        Me.TxtVerison.TabIndex = 16
        '
        'TxtEpsSerUrl
        '
        Me.TxtEpsSerUrl.Location = New System.Drawing.Point(125, 357)
        Me.TxtEpsSerUrl.Name = "TxtEpsSerUrl"
        Me.TxtEpsSerUrl.Size = New System.Drawing.Size(373, 20)
        Me.TxtEpsSerUrl.TabIndex = 15
        '
        'TxtSignurl
        '
        Me.TxtSignurl.Location = New System.Drawing.Point(125, 300)
        Me.TxtSignurl.Name = "TxtSignurl"
        Me.TxtSignurl.Size = New System.Drawing.Size(373, 20)
        Me.TxtSignurl.TabIndex = 14
        '
        'TxtSoapUrl
        '
        Me.TxtSoapUrl.AllowDrop = True
        Me.TxtSoapUrl.Location = New System.Drawing.Point(125, 243)
        Me.TxtSoapUrl.Name = "TxtSoapUrl"
        Me.TxtSoapUrl.Size = New System.Drawing.Size(373, 20)
        Me.TxtSoapUrl.TabIndex = 13
        '
        'TxtTimeout
        '
        Me.TxtTimeout.Location = New System.Drawing.Point(125, 471)
        Me.TxtTimeout.Name = "TxtTimeout"
        Me.TxtTimeout.Size = New System.Drawing.Size(373, 20)
        Me.TxtTimeout.TabIndex = 17
        '
        'BtnSave
        '
        Me.BtnSave.ImageUri.Uri = "Save"
        Me.BtnSave.Location = New System.Drawing.Point(245, 518)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(104, 41)
        Me.BtnSave.TabIndex = 18
        Me.BtnSave.Text = "Save"
        '
        'RTxtToken
        '
        Me.RTxtToken.Location = New System.Drawing.Point(125, 161)
        Me.RTxtToken.Name = "RTxtToken"
        Me.RTxtToken.Size = New System.Drawing.Size(373, 76)
        Me.RTxtToken.TabIndex = 5
        Me.RTxtToken.Text = ""
        '
        'ebaysetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 571)
        Me.Controls.Add(Me.RTxtToken)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.TxtTimeout)
        Me.Controls.Add(Me.TxtVerison)
        Me.Controls.Add(Me.TxtEpsSerUrl)
        Me.Controls.Add(Me.TxtSignurl)
        Me.Controls.Add(Me.TxtSoapUrl)
        Me.Controls.Add(Me.TxtAppcert)
        Me.Controls.Add(Me.TxtAppId)
        Me.Controls.Add(Me.TxtDevId)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ebaysetting"
        Me.Text = "ebaysetting"
        CType(Me.TxtDevId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAppId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAppcert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtVerison.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEpsSerUrl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSignurl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSoapUrl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTimeout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtDevId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtAppId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtAppcert As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtVerison As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtEpsSerUrl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSignurl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtSoapUrl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtTimeout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RTxtToken As RichTextBox
End Class

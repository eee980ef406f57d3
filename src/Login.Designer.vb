<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Login
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(Global.CallaLia.SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.UserNameText = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.UserPasswordText = New DevExpress.XtraEditors.TextEdit()
        Me.SaveUserName = New System.Windows.Forms.CheckBox()
        Me.MvvmContext1 = New DevExpress.Utils.MVVM.MVVMContext(Me.components)
        Me.AdornerUIManager1 = New DevExpress.Utils.VisualEffects.AdornerUIManager(Me.components)
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ServerUrlTxt = New DevExpress.XtraEditors.TextEdit()
        Me.verisonLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ResetButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoginButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.UserNameText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserPasswordText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MvvmContext1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServerUrlTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplashScreenManager1
        '
        SplashScreenManager1.ClosingDelay = 500
        '
        'UserNameText
        '
        Me.UserNameText.EditValue = ""
        Me.UserNameText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UserNameText.Location = New System.Drawing.Point(143, 118)
        Me.UserNameText.Name = "UserNameText"
        Me.UserNameText.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameText.Properties.Appearance.Options.UseFont = True
        Me.UserNameText.Size = New System.Drawing.Size(207, 30)
        Me.UserNameText.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(38, 121)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(99, 23)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "User Name:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(48, 172)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 23)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Pass code:"
        '
        'UserPasswordText
        '
        Me.UserPasswordText.EditValue = ""
        Me.UserPasswordText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UserPasswordText.Location = New System.Drawing.Point(143, 169)
        Me.UserPasswordText.Name = "UserPasswordText"
        Me.UserPasswordText.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserPasswordText.Properties.Appearance.Options.UseFont = True
        Me.UserPasswordText.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UserPasswordText.Size = New System.Drawing.Size(207, 30)
        Me.UserPasswordText.TabIndex = 2
        '
        'SaveUserName
        '
        Me.SaveUserName.AutoSize = True
        Me.SaveUserName.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveUserName.Location = New System.Drawing.Point(356, 172)
        Me.SaveUserName.Name = "SaveUserName"
        Me.SaveUserName.Size = New System.Drawing.Size(69, 27)
        Me.SaveUserName.TabIndex = 7
        Me.SaveUserName.Text = "Save"
        Me.SaveUserName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveUserName.UseVisualStyleBackColor = True
        '
        'MvvmContext1
        '
        Me.MvvmContext1.ContainerControl = Me
        '
        'AdornerUIManager1
        '
        Me.AdornerUIManager1.Owner = Me
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(76, 218)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 23)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Server:"
        Me.LabelControl3.Visible = False
        '
        'ServerUrlTxt
        '
        Me.ServerUrlTxt.EditValue = ""
        Me.ServerUrlTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ServerUrlTxt.Location = New System.Drawing.Point(143, 215)
        Me.ServerUrlTxt.Name = "ServerUrlTxt"
        Me.ServerUrlTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerUrlTxt.Properties.Appearance.Options.UseFont = True
        Me.ServerUrlTxt.Size = New System.Drawing.Size(207, 30)
        Me.ServerUrlTxt.TabIndex = 9
        Me.ServerUrlTxt.Visible = False
        '
        'verisonLabel
        '
        Me.verisonLabel.Appearance.ForeColor = System.Drawing.Color.Green
        Me.verisonLabel.Appearance.Options.UseForeColor = True
        Me.verisonLabel.Location = New System.Drawing.Point(420, 13)
        Me.verisonLabel.Name = "verisonLabel"
        Me.verisonLabel.Size = New System.Drawing.Size(16, 13)
        Me.verisonLabel.TabIndex = 10
        Me.verisonLabel.Text = "2.1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(375, 12)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "version:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 309)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(22, 23)
        Me.SimpleButton1.TabIndex = 13
        Me.SimpleButton1.Text = "m"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 7)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(22, 23)
        Me.SimpleButton2.TabIndex = 14
        Me.SimpleButton2.Text = "s"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(127, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(223, 61)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'ResetButton
        '
        Me.ResetButton.AllowDrop = True
        Me.ResetButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Appearance.Options.UseFont = True
        Me.ResetButton.Image = CType(resources.GetObject("ResetButton.Image"), System.Drawing.Image)
        Me.ResetButton.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ResetButton.Location = New System.Drawing.Point(281, 271)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(133, 63)
        Me.ResetButton.TabIndex = 5
        Me.ResetButton.Text = "Reset"
        '
        'LoginButton
        '
        Me.LoginButton.AllowDrop = True
        Me.LoginButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginButton.Appearance.Options.UseFont = True
        Me.LoginButton.Image = CType(resources.GetObject("LoginButton.Image"), System.Drawing.Image)
        Me.LoginButton.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.LoginButton.Location = New System.Drawing.Point(76, 271)
        Me.LoginButton.Name = "LoginButton"
        Me.LoginButton.Size = New System.Drawing.Size(133, 63)
        Me.LoginButton.TabIndex = 4
        Me.LoginButton.Text = "Login"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(446, 261)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(32, 23)
        Me.SimpleButton4.TabIndex = 16
        Me.SimpleButton4.Text = "psd"
        Me.SimpleButton4.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(659, 68)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(546, 509)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(446, 309)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton3.TabIndex = 19
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Visible = False
        '
        'Login
        '
        Me.Appearance.BackColor = System.Drawing.Color.Thistle
        Me.Appearance.Options.UseBackColor = True
        Me.ClientSize = New System.Drawing.Size(442, 341)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.verisonLabel)
        Me.Controls.Add(Me.ServerUrlTxt)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SaveUserName)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.LoginButton)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.UserPasswordText)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.UserNameText)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.TopMost = True
        CType(Me.UserNameText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserPasswordText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MvvmContext1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdornerUIManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServerUrlTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResetButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LoginButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UserPasswordText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents UserNameText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveUserName As System.Windows.Forms.CheckBox
    Friend WithEvents MvvmContext1 As DevExpress.Utils.MVVM.MVVMContext
    Friend WithEvents AdornerUIManager1 As DevExpress.Utils.VisualEffects.AdornerUIManager
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ServerUrlTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents verisonLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class

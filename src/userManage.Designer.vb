<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userManage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userManage))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.usnTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pswdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.RandomButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.userTypeCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.timeZoneCb = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SupplierLookUpList = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.newUserBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.newUserPnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.userNameTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.regCodePnl = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AuthNoteTxt = New System.Windows.Forms.RichTextBox()
        Me.userTypeCombox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.machineCodeTxt = New System.Windows.Forms.RichTextBox()
        Me.sbtBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.authMachineBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.usnTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pswdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierLookUpList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.newUserPnl.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.regCodePnl.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 23)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = " 用户id:"
        '
        'usnTxt
        '
        Me.usnTxt.EditValue = ""
        Me.usnTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.usnTxt.Location = New System.Drawing.Point(93, 9)
        Me.usnTxt.Name = "usnTxt"
        Me.usnTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usnTxt.Properties.Appearance.Options.UseFont = True
        Me.usnTxt.Properties.Mask.EditMask = "\p{L}+"
        Me.usnTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.usnTxt.Size = New System.Drawing.Size(150, 30)
        Me.usnTxt.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(38, 80)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 23)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "密码:"
        '
        'pswdTxt
        '
        Me.pswdTxt.EditValue = ""
        Me.pswdTxt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.pswdTxt.Location = New System.Drawing.Point(93, 77)
        Me.pswdTxt.Name = "pswdTxt"
        Me.pswdTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pswdTxt.Properties.Appearance.Options.UseFont = True
        Me.pswdTxt.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pswdTxt.Size = New System.Drawing.Size(150, 30)
        Me.pswdTxt.TabIndex = 6
        '
        'RandomButton
        '
        Me.RandomButton.AllowDrop = True
        Me.RandomButton.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomButton.Appearance.Options.UseFont = True
        Me.RandomButton.Image = CType(resources.GetObject("RandomButton.Image"), System.Drawing.Image)
        Me.RandomButton.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.RandomButton.Location = New System.Drawing.Point(279, 77)
        Me.RandomButton.Name = "RandomButton"
        Me.RandomButton.Size = New System.Drawing.Size(99, 30)
        Me.RandomButton.TabIndex = 7
        Me.RandomButton.Text = "随机密码"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 150)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 23)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "用户类型:"
        '
        'userTypeCb
        '
        Me.userTypeCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.userTypeCb.FormattingEnabled = True
        Me.userTypeCb.Items.AddRange(New Object() {"内部用户", "供货商"})
        Me.userTypeCb.Location = New System.Drawing.Point(93, 150)
        Me.userTypeCb.Name = "userTypeCb"
        Me.userTypeCb.Size = New System.Drawing.Size(150, 21)
        Me.userTypeCb.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(38, 220)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 23)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "时区:"
        '
        'timeZoneCb
        '
        Me.timeZoneCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timeZoneCb.FormattingEnabled = True
        Me.timeZoneCb.Items.AddRange(New Object() {"北京", "洛杉矶"})
        Me.timeZoneCb.Location = New System.Drawing.Point(93, 220)
        Me.timeZoneCb.Name = "timeZoneCb"
        Me.timeZoneCb.Size = New System.Drawing.Size(150, 21)
        Me.timeZoneCb.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(299, 151)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 23)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "供货商id:"
        Me.LabelControl5.Visible = False
        '
        'SupplierLookUpList
        '
        Me.SupplierLookUpList.EditValue = ""
        Me.SupplierLookUpList.Location = New System.Drawing.Point(382, 150)
        Me.SupplierLookUpList.Name = "SupplierLookUpList"
        Me.SupplierLookUpList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SupplierLookUpList.Properties.NullText = ""
        Me.SupplierLookUpList.Properties.View = Me.GridView2
        Me.SupplierLookUpList.Size = New System.Drawing.Size(150, 20)
        Me.SupplierLookUpList.TabIndex = 42
        Me.SupplierLookUpList.Visible = False
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6, Me.GridColumn10})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "ID"
        Me.GridColumn4.FieldName = "id"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 35
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Supplier"
        Me.GridColumn6.FieldName = "supplierName"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 150
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "company"
        Me.GridColumn10.FieldName = "vCompany"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 150
        '
        'newUserBtn
        '
        Me.newUserBtn.AllowDrop = True
        Me.newUserBtn.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newUserBtn.Appearance.Options.UseFont = True
        Me.newUserBtn.Image = CType(resources.GetObject("newUserBtn.Image"), System.Drawing.Image)
        Me.newUserBtn.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.newUserBtn.Location = New System.Drawing.Point(162, 302)
        Me.newUserBtn.Name = "newUserBtn"
        Me.newUserBtn.Size = New System.Drawing.Size(182, 67)
        Me.newUserBtn.TabIndex = 43
        Me.newUserBtn.Text = "创建新用户"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.newUserPnl, Me.regCodePnl})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'newUserPnl
        '
        Me.newUserPnl.Controls.Add(Me.DockPanel1_Container)
        Me.newUserPnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.newUserPnl.FloatLocation = New System.Drawing.Point(2158, 355)
        Me.newUserPnl.FloatSize = New System.Drawing.Size(565, 428)
        Me.newUserPnl.ID = New System.Guid("86e8ffac-4edf-4477-bde2-056ef6fd0030")
        Me.newUserPnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.newUserPnl.Name = "newUserPnl"
        Me.newUserPnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.newUserPnl.SavedIndex = 0
        Me.newUserPnl.Size = New System.Drawing.Size(565, 428)
        Me.newUserPnl.Text = "新建用户"
        Me.newUserPnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.userNameTxt)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl6)
        Me.DockPanel1_Container.Controls.Add(Me.newUserBtn)
        Me.DockPanel1_Container.Controls.Add(Me.userTypeCb)
        Me.DockPanel1_Container.Controls.Add(Me.SupplierLookUpList)
        Me.DockPanel1_Container.Controls.Add(Me.usnTxt)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel1_Container.Controls.Add(Me.timeZoneCb)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl2)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel1_Container.Controls.Add(Me.pswdTxt)
        Me.DockPanel1_Container.Controls.Add(Me.RandomButton)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl3)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(557, 400)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'userNameTxt
        '
        Me.userNameTxt.Location = New System.Drawing.Point(332, 9)
        Me.userNameTxt.Name = "userNameTxt"
        Me.userNameTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userNameTxt.Properties.Appearance.Options.UseFont = True
        Me.userNameTxt.Size = New System.Drawing.Size(155, 30)
        Me.userNameTxt.TabIndex = 46
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(262, 12)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 23)
        Me.LabelControl6.TabIndex = 45
        Me.LabelControl6.Text = "用户名:"
        '
        'regCodePnl
        '
        Me.regCodePnl.Controls.Add(Me.ControlContainer1)
        Me.regCodePnl.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.regCodePnl.FloatLocation = New System.Drawing.Point(486, 302)
        Me.regCodePnl.FloatSize = New System.Drawing.Size(500, 399)
        Me.regCodePnl.ID = New System.Guid("9c4751a6-a8c8-4d76-90b0-f765d02817b7")
        Me.regCodePnl.Location = New System.Drawing.Point(-32768, -32768)
        Me.regCodePnl.Name = "regCodePnl"
        Me.regCodePnl.OriginalSize = New System.Drawing.Size(200, 200)
        Me.regCodePnl.SavedIndex = 0
        Me.regCodePnl.Size = New System.Drawing.Size(500, 399)
        Me.regCodePnl.Text = "注册机器码"
        Me.regCodePnl.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.Label3)
        Me.ControlContainer1.Controls.Add(Me.AuthNoteTxt)
        Me.ControlContainer1.Controls.Add(Me.userTypeCombox)
        Me.ControlContainer1.Controls.Add(Me.Label2)
        Me.ControlContainer1.Controls.Add(Me.Label1)
        Me.ControlContainer1.Controls.Add(Me.machineCodeTxt)
        Me.ControlContainer1.Controls.Add(Me.sbtBtn)
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(492, 371)
        Me.ControlContainer1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "备注："
        '
        'AuthNoteTxt
        '
        Me.AuthNoteTxt.Location = New System.Drawing.Point(68, 136)
        Me.AuthNoteTxt.Name = "AuthNoteTxt"
        Me.AuthNoteTxt.Size = New System.Drawing.Size(400, 60)
        Me.AuthNoteTxt.TabIndex = 5
        Me.AuthNoteTxt.Text = ""
        '
        'userTypeCombox
        '
        Me.userTypeCombox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.userTypeCombox.FormattingEnabled = True
        Me.userTypeCombox.Items.AddRange(New Object() {"内部用户", "供货商"})
        Me.userTypeCombox.Location = New System.Drawing.Point(68, 247)
        Me.userTypeCombox.Name = "userTypeCombox"
        Me.userTypeCombox.Size = New System.Drawing.Size(200, 21)
        Me.userTypeCombox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "用户类型："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "机器码："
        '
        'machineCodeTxt
        '
        Me.machineCodeTxt.Location = New System.Drawing.Point(68, 20)
        Me.machineCodeTxt.Name = "machineCodeTxt"
        Me.machineCodeTxt.Size = New System.Drawing.Size(400, 96)
        Me.machineCodeTxt.TabIndex = 1
        Me.machineCodeTxt.Text = ""
        '
        'sbtBtn
        '
        Me.sbtBtn.Image = CType(resources.GetObject("sbtBtn.Image"), System.Drawing.Image)
        Me.sbtBtn.Location = New System.Drawing.Point(194, 291)
        Me.sbtBtn.Name = "sbtBtn"
        Me.sbtBtn.Size = New System.Drawing.Size(130, 50)
        Me.sbtBtn.TabIndex = 0
        Me.sbtBtn.Text = "提交"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.Location = New System.Drawing.Point(734, 11)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(122, 38)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "新用户注册"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(12, 79)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(969, 539)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'authMachineBtn
        '
        Me.authMachineBtn.Image = CType(resources.GetObject("authMachineBtn.Image"), System.Drawing.Image)
        Me.authMachineBtn.Location = New System.Drawing.Point(862, 11)
        Me.authMachineBtn.Name = "authMachineBtn"
        Me.authMachineBtn.Size = New System.Drawing.Size(122, 38)
        Me.authMachineBtn.TabIndex = 2
        Me.authMachineBtn.Text = "授权计算机"
        '
        'userManage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 630)
        Me.Controls.Add(Me.authMachineBtn)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Name = "userManage"
        Me.Text = "用户管理"
        CType(Me.usnTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pswdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierLookUpList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.newUserPnl.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.userNameTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.regCodePnl.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents usnTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pswdTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RandomButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents userTypeCb As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents timeZoneCb As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SupplierLookUpList As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents newUserBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents newUserPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents userNameTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents regCodePnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents sbtBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents userTypeCombox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents machineCodeTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents authMachineBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AuthNoteTxt As System.Windows.Forms.RichTextBox
End Class

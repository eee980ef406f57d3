Partial Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(messageDetail))
        Dim OptionsSpelling1 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling2 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling3 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling4 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling5 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling6 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling7 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling8 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling9 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling11 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling10 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling12 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Dim OptionsSpelling13 As DevExpress.XtraSpellChecker.OptionsSpelling = New DevExpress.XtraSpellChecker.OptionsSpelling()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.transBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.GalleryControl1 = New DevExpress.XtraBars.Ribbon.GalleryControl()
        Me.GalleryControlClient1 = New DevExpress.XtraBars.Ribbon.GalleryControlClient()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.msgTxt = New System.Windows.Forms.RichTextBox()
        Me.subjectTxt = New System.Windows.Forms.RichTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CreationDateTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StatusTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.reveiverTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.senderTxt = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.msgIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.titleTxt = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.unreadBtn = New System.Windows.Forms.CheckBox()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.singleMarkBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.AllRepliedBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.ChathistoryDgv = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.refreshBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.replyBox = New DevExpress.XtraEditors.GroupControl()
        Me.templateRBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.manageQrBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.quickReplySl = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemMemoEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.closetSwith = New System.Windows.Forms.CheckBox()
        Me.addToQueueBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.addAttachements = New DevExpress.XtraEditors.SimpleButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.receiverId = New DevExpress.XtraEditors.TextEdit()
        Me.sendBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.sendTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.SpellChecker1 = New DevExpress.XtraSpellChecker.SpellChecker(Me.components)
        Me.itemIdText = New DevExpress.XtraEditors.TextEdit()
        Me.addnoteTxt = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Detail = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.itemPic = New DevExpress.XtraEditors.PictureEdit()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.sellerNoteDetailPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.orderNotesGc = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.sellerOrderNotePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer2 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.noteSubmitBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.noteOrderIdList = New System.Windows.Forms.CheckedListBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.skuInfoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer3 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SkuInfo1 = New CallaLia.skuInfo()
        Me.imagePanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.imgEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TrackThisShipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.OrderViewer1 = New CallaLia.orderViewer()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GalleryControl1.SuspendLayout()
        CType(Me.CreationDateTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reveiverTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.senderTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msgIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChathistoryDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.replyBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.replyBox.SuspendLayout()
        CType(Me.quickReplySl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.receiverId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sendTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.itemIdText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addnoteTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.itemPic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sellerNoteDetailPanel.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.orderNotesGc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.sellerOrderNotePanel.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        Me.skuInfoPanel.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        Me.imagePanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.imgEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.transBtn)
        Me.GroupControl1.Controls.Add(Me.WebBrowser1)
        Me.GroupControl1.Controls.Add(Me.GalleryControl1)
        Me.GroupControl1.Controls.Add(Me.cancelBtn)
        Me.GroupControl1.Controls.Add(Me.msgTxt)
        Me.GroupControl1.Controls.Add(Me.subjectTxt)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.CreationDateTxt)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.StatusTxt)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.reveiverTxt)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.senderTxt)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.msgIdTxt)
        Me.GroupControl1.Location = New System.Drawing.Point(475, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(441, 505)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Message  Detail"
        '
        'transBtn
        '
        Me.transBtn.Image = CType(resources.GetObject("transBtn.Image"), System.Drawing.Image)
        Me.transBtn.Location = New System.Drawing.Point(342, 121)
        Me.transBtn.Name = "transBtn"
        Me.transBtn.Size = New System.Drawing.Size(87, 32)
        Me.transBtn.TabIndex = 93
        Me.transBtn.Text = "translate"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(7, 180)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(422, 310)
        Me.WebBrowser1.TabIndex = 20
        Me.WebBrowser1.Visible = False
        '
        'GalleryControl1
        '
        Me.GalleryControl1.Controls.Add(Me.GalleryControlClient1)
        Me.GalleryControl1.DesignGalleryGroupIndex = 0
        Me.GalleryControl1.DesignGalleryItemIndex = 0
        Me.GalleryControl1.Location = New System.Drawing.Point(7, 401)
        Me.GalleryControl1.Name = "GalleryControl1"
        Me.GalleryControl1.Size = New System.Drawing.Size(422, 89)
        Me.GalleryControl1.TabIndex = 0
        Me.GalleryControl1.Text = "GalleryControl1"
        '
        'GalleryControlClient1
        '
        Me.GalleryControlClient1.GalleryControl = Me.GalleryControl1
        Me.GalleryControlClient1.Location = New System.Drawing.Point(2, 2)
        Me.GalleryControlClient1.Size = New System.Drawing.Size(401, 85)
        '
        'cancelBtn
        '
        Me.cancelBtn.CausesValidation = False
        Me.cancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cancelBtn.Location = New System.Drawing.Point(414, 0)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(15, 21)
        Me.cancelBtn.TabIndex = 19
        Me.cancelBtn.Text = "x"
        Me.cancelBtn.UseVisualStyleBackColor = True
        '
        'msgTxt
        '
        Me.msgTxt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgTxt.Location = New System.Drawing.Point(5, 180)
        Me.msgTxt.Name = "msgTxt"
        Me.msgTxt.Size = New System.Drawing.Size(424, 215)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.msgTxt, OptionsSpelling1)
        Me.msgTxt.TabIndex = 17
        Me.msgTxt.Text = ""
        '
        'subjectTxt
        '
        Me.subjectTxt.Location = New System.Drawing.Point(49, 112)
        Me.subjectTxt.Name = "subjectTxt"
        Me.subjectTxt.ReadOnly = True
        Me.subjectTxt.Size = New System.Drawing.Size(233, 42)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.subjectTxt, OptionsSpelling2)
        Me.subjectTxt.TabIndex = 15
        Me.subjectTxt.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Time:"
        '
        'CreationDateTxt
        '
        Me.CreationDateTxt.Location = New System.Drawing.Point(49, 22)
        Me.CreationDateTxt.Name = "CreationDateTxt"
        Me.CreationDateTxt.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.CreationDateTxt, True)
        Me.CreationDateTxt.Size = New System.Drawing.Size(147, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.CreationDateTxt, OptionsSpelling3)
        Me.CreationDateTxt.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Status:"
        '
        'StatusTxt
        '
        Me.StatusTxt.Location = New System.Drawing.Point(49, 53)
        Me.StatusTxt.Name = "StatusTxt"
        Me.StatusTxt.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.StatusTxt, True)
        Me.StatusTxt.Size = New System.Drawing.Size(148, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.StatusTxt, OptionsSpelling4)
        Me.StatusTxt.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-1, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Subject:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(228, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Store:"
        '
        'reveiverTxt
        '
        Me.reveiverTxt.Location = New System.Drawing.Point(274, 86)
        Me.reveiverTxt.Name = "reveiverTxt"
        Me.reveiverTxt.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.reveiverTxt, True)
        Me.reveiverTxt.Size = New System.Drawing.Size(155, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.reveiverTxt, OptionsSpelling5)
        Me.reveiverTxt.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sender:"
        '
        'senderTxt
        '
        Me.senderTxt.Location = New System.Drawing.Point(50, 86)
        Me.senderTxt.Name = "senderTxt"
        Me.senderTxt.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.senderTxt, True)
        Me.senderTxt.Size = New System.Drawing.Size(149, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.senderTxt, OptionsSpelling6)
        Me.senderTxt.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(228, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "msg id:"
        '
        'msgIdTxt
        '
        Me.msgIdTxt.Location = New System.Drawing.Point(274, 22)
        Me.msgIdTxt.Name = "msgIdTxt"
        Me.msgIdTxt.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.msgIdTxt, True)
        Me.msgIdTxt.Size = New System.Drawing.Size(155, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.msgIdTxt, OptionsSpelling7)
        Me.msgIdTxt.TabIndex = 1
        '
        'titleTxt
        '
        Me.titleTxt.Location = New System.Drawing.Point(189, 46)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.ReadOnly = True
        Me.titleTxt.Size = New System.Drawing.Size(265, 52)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.titleTxt, OptionsSpelling8)
        Me.titleTxt.TabIndex = 16
        Me.titleTxt.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(154, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Title:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.unreadBtn)
        Me.GroupControl2.Controls.Add(Me.TxtPageSize)
        Me.GroupControl2.Controls.Add(Me.LabelControl21)
        Me.GroupControl2.Controls.Add(Me.BtnLast)
        Me.GroupControl2.Controls.Add(Me.PageStr)
        Me.GroupControl2.Controls.Add(Me.BtnNext)
        Me.GroupControl2.Controls.Add(Me.BtnPre)
        Me.GroupControl2.Controls.Add(Me.BtnFirst)
        Me.GroupControl2.Controls.Add(Me.singleMarkBtn)
        Me.GroupControl2.Controls.Add(Me.AllRepliedBtn)
        Me.GroupControl2.Controls.Add(Me.ChathistoryDgv)
        Me.GroupControl2.Controls.Add(Me.refreshBtn)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 170)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(459, 730)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Chat History"
        '
        'unreadBtn
        '
        Me.unreadBtn.AutoSize = True
        Me.unreadBtn.Location = New System.Drawing.Point(7, 37)
        Me.unreadBtn.Name = "unreadBtn"
        Me.unreadBtn.Size = New System.Drawing.Size(95, 17)
        Me.unreadBtn.TabIndex = 110
        Me.unreadBtn.Text = "unRepliedOnly"
        Me.unreadBtn.UseVisualStyleBackColor = True
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Location = New System.Drawing.Point(93, 701)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Properties.Mask.BeepOnError = True
        Me.TxtPageSize.Properties.Mask.EditMask = "d"
        Me.TxtPageSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.TxtPageSize, True)
        Me.TxtPageSize.Size = New System.Drawing.Size(31, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.TxtPageSize, OptionsSpelling9)
        Me.TxtPageSize.TabIndex = 109
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Location = New System.Drawing.Point(40, 705)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl21.TabIndex = 108
        Me.LabelControl21.Text = "PageSize:"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Image = CType(resources.GetObject("BtnLast.Image"), System.Drawing.Image)
        Me.BtnLast.Location = New System.Drawing.Point(352, 699)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(67, 21)
        Me.BtnLast.TabIndex = 107
        Me.BtnLast.Text = "Last"
        '
        'PageStr
        '
        Me.PageStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PageStr.Location = New System.Drawing.Point(261, 706)
        Me.PageStr.Name = "PageStr"
        Me.PageStr.Size = New System.Drawing.Size(16, 13)
        Me.PageStr.TabIndex = 106
        Me.PageStr.Text = "*/*"
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(290, 699)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(57, 21)
        Me.BtnNext.TabIndex = 105
        Me.BtnNext.Text = "Next"
        '
        'BtnPre
        '
        Me.BtnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPre.Image = CType(resources.GetObject("BtnPre.Image"), System.Drawing.Image)
        Me.BtnPre.Location = New System.Drawing.Point(188, 699)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(61, 21)
        Me.BtnPre.TabIndex = 104
        Me.BtnPre.Text = "Previous"
        '
        'BtnFirst
        '
        Me.BtnFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFirst.Image = CType(resources.GetObject("BtnFirst.Image"), System.Drawing.Image)
        Me.BtnFirst.Location = New System.Drawing.Point(129, 699)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(54, 21)
        Me.BtnFirst.TabIndex = 103
        Me.BtnFirst.Text = "First"
        '
        'singleMarkBtn
        '
        Me.singleMarkBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.singleMarkBtn.Image = CType(resources.GetObject("singleMarkBtn.Image"), System.Drawing.Image)
        Me.singleMarkBtn.Location = New System.Drawing.Point(188, 24)
        Me.singleMarkBtn.Name = "singleMarkBtn"
        Me.singleMarkBtn.Size = New System.Drawing.Size(139, 30)
        Me.singleMarkBtn.TabIndex = 21
        Me.singleMarkBtn.Text = "Mark This replied"
        '
        'AllRepliedBtn
        '
        Me.AllRepliedBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllRepliedBtn.Image = CType(resources.GetObject("AllRepliedBtn.Image"), System.Drawing.Image)
        Me.AllRepliedBtn.Location = New System.Drawing.Point(333, 24)
        Me.AllRepliedBtn.Name = "AllRepliedBtn"
        Me.AllRepliedBtn.Size = New System.Drawing.Size(120, 30)
        Me.AllRepliedBtn.TabIndex = 20
        Me.AllRepliedBtn.Text = "Mark All replied"
        '
        'ChathistoryDgv
        '
        Me.ChathistoryDgv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChathistoryDgv.Location = New System.Drawing.Point(2, 60)
        Me.ChathistoryDgv.MainView = Me.GridView1
        Me.ChathistoryDgv.Name = "ChathistoryDgv"
        Me.ChathistoryDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemRichTextEdit1})
        Me.ChathistoryDgv.Size = New System.Drawing.Size(455, 633)
        Me.ChathistoryDgv.TabIndex = 0
        Me.ChathistoryDgv.ToolTipController = Me.ToolTipController1
        Me.ChathistoryDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn24, Me.GridColumn25, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31})
        Me.GridView1.GridControl = Me.ChathistoryDgv
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.RowAutoHeight = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.FieldName = "Lstatus"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 62
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Buyer Say:"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "senderBuyerDate"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 67
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "message"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemRichTextEdit1
        Me.GridColumn3.FieldName = "message"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 233
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.MaxHeight = 200
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.OptionsExport.Rtf.ExportTheme = True
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Seller say:"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn4.FieldName = "senderSellerDate"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "MessageID"
        Me.GridColumn5.FieldName = "MessageID"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "isPending"
        Me.GridColumn24.FieldName = "isPending"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "pendingReason"
        Me.GridColumn25.FieldName = "pendingReason"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "isRead"
        Me.GridColumn28.FieldName = "isRead"
        Me.GridColumn28.Name = "GridColumn28"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "replied"
        Me.GridColumn29.FieldName = "replied"
        Me.GridColumn29.Name = "GridColumn29"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "attachmentQty"
        Me.GridColumn30.FieldName = "attachmentQty"
        Me.GridColumn30.Name = "GridColumn30"
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "flag"
        Me.GridColumn31.FieldName = "flag"
        Me.GridColumn31.Name = "GridColumn31"
        '
        'refreshBtn
        '
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.Location = New System.Drawing.Point(97, 24)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(86, 30)
        Me.refreshBtn.TabIndex = 18
        Me.refreshBtn.Text = "Refresh"
        '
        'replyBox
        '
        Me.replyBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.replyBox.Controls.Add(Me.templateRBtn)
        Me.replyBox.Controls.Add(Me.manageQrBtn)
        Me.replyBox.Controls.Add(Me.quickReplySl)
        Me.replyBox.Controls.Add(Me.closetSwith)
        Me.replyBox.Controls.Add(Me.addToQueueBtn)
        Me.replyBox.Controls.Add(Me.addAttachements)
        Me.replyBox.Controls.Add(Me.Label9)
        Me.replyBox.Controls.Add(Me.receiverId)
        Me.replyBox.Controls.Add(Me.sendBtn)
        Me.replyBox.Controls.Add(Me.sendTxt)
        Me.replyBox.Location = New System.Drawing.Point(475, 517)
        Me.replyBox.Name = "replyBox"
        Me.replyBox.Size = New System.Drawing.Size(441, 381)
        Me.replyBox.TabIndex = 3
        Me.replyBox.Text = "Send Message"
        '
        'templateRBtn
        '
        Me.templateRBtn.Image = CType(resources.GetObject("templateRBtn.Image"), System.Drawing.Image)
        Me.templateRBtn.Location = New System.Drawing.Point(393, 32)
        Me.templateRBtn.Name = "templateRBtn"
        Me.templateRBtn.Size = New System.Drawing.Size(21, 23)
        Me.templateRBtn.TabIndex = 22
        '
        'manageQrBtn
        '
        Me.manageQrBtn.Image = CType(resources.GetObject("manageQrBtn.Image"), System.Drawing.Image)
        Me.manageQrBtn.Location = New System.Drawing.Point(416, 32)
        Me.manageQrBtn.Name = "manageQrBtn"
        Me.manageQrBtn.Size = New System.Drawing.Size(21, 23)
        Me.manageQrBtn.TabIndex = 21
        '
        'quickReplySl
        '
        Me.quickReplySl.Location = New System.Drawing.Point(210, 34)
        Me.quickReplySl.Name = "quickReplySl"
        Me.quickReplySl.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.quickReplySl.Properties.ContextImage = CType(resources.GetObject("quickReplySl.Properties.ContextImage"), System.Drawing.Image)
        Me.quickReplySl.Properties.NullText = "Quick Reply"
        Me.quickReplySl.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit4})
        Me.quickReplySl.Properties.View = Me.SearchLookUpEdit1View
        Me.quickReplySl.Size = New System.Drawing.Size(182, 20)
        Me.quickReplySl.TabIndex = 0
        '
        'RepositoryItemMemoEdit4
        '
        Me.RepositoryItemMemoEdit4.Name = "RepositoryItemMemoEdit4"
        Me.RepositoryItemMemoEdit4.ReadOnly = True
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn23, Me.GridColumn15, Me.GridColumn16})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsEditForm.PopupEditFormWidth = 1000
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.AllowCellMerge = True
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.SearchLookUpEdit1View.RowHeight = 70
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "category"
        Me.GridColumn8.FieldName = "category"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 50
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "topic"
        Me.GridColumn23.FieldName = "topic"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 1
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "content"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemMemoEdit4
        Me.GridColumn15.FieldName = "content"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn15.Width = 250
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "shortKey"
        Me.GridColumn16.FieldName = "shortKey"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 80
        '
        'closetSwith
        '
        Me.closetSwith.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.closetSwith.AutoSize = True
        Me.closetSwith.Location = New System.Drawing.Point(224, 355)
        Me.closetSwith.Name = "closetSwith"
        Me.closetSwith.Size = New System.Drawing.Size(104, 17)
        Me.closetSwith.TabIndex = 20
        Me.closetSwith.Text = "Close after Sent"
        Me.closetSwith.UseVisualStyleBackColor = True
        '
        'addToQueueBtn
        '
        Me.addToQueueBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.addToQueueBtn.Enabled = False
        Me.addToQueueBtn.Image = CType(resources.GetObject("addToQueueBtn.Image"), System.Drawing.Image)
        Me.addToQueueBtn.Location = New System.Drawing.Point(334, 332)
        Me.addToQueueBtn.Name = "addToQueueBtn"
        Me.addToQueueBtn.Size = New System.Drawing.Size(95, 39)
        Me.addToQueueBtn.TabIndex = 19
        Me.addToQueueBtn.Text = "Send (&s)"
        '
        'addAttachements
        '
        Me.addAttachements.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.addAttachements.Image = CType(resources.GetObject("addAttachements.Image"), System.Drawing.Image)
        Me.addAttachements.Location = New System.Drawing.Point(8, 256)
        Me.addAttachements.Name = "addAttachements"
        Me.addAttachements.Size = New System.Drawing.Size(93, 28)
        Me.addAttachements.TabIndex = 18
        Me.addAttachements.Text = "attachments"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "To:"
        '
        'receiverId
        '
        Me.receiverId.Location = New System.Drawing.Point(36, 33)
        Me.receiverId.Name = "receiverId"
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.receiverId, True)
        Me.receiverId.Size = New System.Drawing.Size(161, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.receiverId, OptionsSpelling10)
        Me.receiverId.TabIndex = 17
        '
        'sendBtn
        '
        Me.sendBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sendBtn.Image = CType(resources.GetObject("sendBtn.Image"), System.Drawing.Image)
        Me.sendBtn.Location = New System.Drawing.Point(12, 342)
        Me.sendBtn.Name = "sendBtn"
        Me.sendBtn.Size = New System.Drawing.Size(80, 30)
        Me.sendBtn.TabIndex = 16
        Me.sendBtn.Text = "SEND"
        Me.sendBtn.Visible = False
        '
        'sendTxt
        '
        Me.sendTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sendTxt.Location = New System.Drawing.Point(9, 66)
        Me.sendTxt.Name = "sendTxt"
        Me.sendTxt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sendTxt.Properties.Appearance.Options.UseFont = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.sendTxt, True)
        Me.sendTxt.Size = New System.Drawing.Size(427, 186)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.sendTxt, OptionsSpelling11)
        Me.sendTxt.TabIndex = 15
        '
        'SpellChecker1
        '
        Me.SpellChecker1.CheckAsYouTypeOptions.CheckControlsInParentContainer = True
        Me.SpellChecker1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.SpellChecker1.ParentContainer = Me
        Me.SpellChecker1.SpellCheckMode = DevExpress.XtraSpellChecker.SpellCheckMode.AsYouType
        '
        'itemIdText
        '
        Me.itemIdText.Location = New System.Drawing.Point(189, 22)
        Me.itemIdText.Name = "itemIdText"
        Me.itemIdText.Properties.ReadOnly = True
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.itemIdText, True)
        Me.itemIdText.Size = New System.Drawing.Size(237, 20)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.itemIdText, OptionsSpelling12)
        Me.itemIdText.TabIndex = 16
        '
        'addnoteTxt
        '
        Me.addnoteTxt.Location = New System.Drawing.Point(0, 138)
        Me.addnoteTxt.Name = "addnoteTxt"
        Me.SpellChecker1.SetShowSpellCheckMenu(Me.addnoteTxt, True)
        Me.addnoteTxt.Size = New System.Drawing.Size(347, 200)
        Me.SpellChecker1.SetSpellCheckerOptions(Me.addnoteTxt, OptionsSpelling13)
        Me.addnoteTxt.TabIndex = 21
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Detail)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Controls.Add(Me.titleTxt)
        Me.GroupControl4.Controls.Add(Me.itemIdText)
        Me.GroupControl4.Controls.Add(Me.itemPic)
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Location = New System.Drawing.Point(10, 6)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(459, 158)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "product"
        '
        'Detail
        '
        Me.Detail.Image = CType(resources.GetObject("Detail.Image"), System.Drawing.Image)
        Me.Detail.Location = New System.Drawing.Point(432, 20)
        Me.Detail.Name = "Detail"
        Me.Detail.Size = New System.Drawing.Size(22, 23)
        Me.Detail.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(141, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "item ID:"
        '
        'itemPic
        '
        Me.itemPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.itemPic.Location = New System.Drawing.Point(6, 22)
        Me.itemPic.Name = "itemPic"
        Me.itemPic.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.itemPic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.itemPic.Properties.ZoomAccelerationFactor = 1.0R
        Me.itemPic.Size = New System.Drawing.Size(129, 131)
        Me.itemPic.TabIndex = 0
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.sellerNoteDetailPanel, Me.DockPanel1, Me.sellerOrderNotePanel, Me.skuInfoPanel, Me.imagePanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'sellerNoteDetailPanel
        '
        Me.sellerNoteDetailPanel.Controls.Add(Me.DockPanel2_Container)
        Me.sellerNoteDetailPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerNoteDetailPanel.FloatLocation = New System.Drawing.Point(590, 340)
        Me.sellerNoteDetailPanel.FloatSize = New System.Drawing.Size(609, 440)
        Me.sellerNoteDetailPanel.ID = New System.Guid("93da2ea3-d315-4577-8266-c11409bacc79")
        Me.sellerNoteDetailPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerNoteDetailPanel.Name = "sellerNoteDetailPanel"
        Me.sellerNoteDetailPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.sellerNoteDetailPanel.SavedIndex = 0
        Me.sellerNoteDetailPanel.Size = New System.Drawing.Size(609, 440)
        Me.sellerNoteDetailPanel.Text = "seller order notes"
        Me.sellerNoteDetailPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.orderNotesGc)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(601, 412)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'orderNotesGc
        '
        Me.orderNotesGc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.orderNotesGc.Location = New System.Drawing.Point(0, 0)
        Me.orderNotesGc.MainView = Me.GridView2
        Me.orderNotesGc.Name = "orderNotesGc"
        Me.orderNotesGc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.orderNotesGc.Size = New System.Drawing.Size(601, 412)
        Me.orderNotesGc.TabIndex = 0
        Me.orderNotesGc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn14})
        Me.GridView2.GridControl = Me.orderNotesGc
        Me.GridView2.Name = "GridView2"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "orderId"
        Me.GridColumn9.FieldName = "orderId"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 109
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "note"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn10.FieldName = "note"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 220
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "operator"
        Me.GridColumn11.FieldName = "operator"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 81
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "creationDate"
        Me.GridColumn14.FieldName = "creationDate"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 113
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer1)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.DockPanel1.FloatLocation = New System.Drawing.Point(493, 410)
        Me.DockPanel1.ID = New System.Guid("d6e42067-0cff-43ab-ac5a-bc618a21ac54")
        Me.DockPanel1.Location = New System.Drawing.Point(-32768, -32768)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 200)
        Me.DockPanel1.Text = "addTeamM"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(192, 172)
        Me.ControlContainer1.TabIndex = 0
        '
        'sellerOrderNotePanel
        '
        Me.sellerOrderNotePanel.Controls.Add(Me.ControlContainer2)
        Me.sellerOrderNotePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.sellerOrderNotePanel.FloatLocation = New System.Drawing.Point(279, 274)
        Me.sellerOrderNotePanel.FloatSize = New System.Drawing.Size(368, 410)
        Me.sellerOrderNotePanel.ID = New System.Guid("6c07f2b5-1c8b-4943-90ac-a68db8b7a665")
        Me.sellerOrderNotePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.sellerOrderNotePanel.Name = "sellerOrderNotePanel"
        Me.sellerOrderNotePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.sellerOrderNotePanel.SavedIndex = 0
        Me.sellerOrderNotePanel.Size = New System.Drawing.Size(368, 410)
        Me.sellerOrderNotePanel.Text = "new seller note"
        Me.sellerOrderNotePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.noteSubmitBtn)
        Me.ControlContainer2.Controls.Add(Me.addnoteTxt)
        Me.ControlContainer2.Controls.Add(Me.GroupControl12)
        Me.ControlContainer2.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(360, 382)
        Me.ControlContainer2.TabIndex = 0
        '
        'noteSubmitBtn
        '
        Me.noteSubmitBtn.Location = New System.Drawing.Point(272, 353)
        Me.noteSubmitBtn.Name = "noteSubmitBtn"
        Me.noteSubmitBtn.Size = New System.Drawing.Size(75, 23)
        Me.noteSubmitBtn.TabIndex = 22
        Me.noteSubmitBtn.Text = "Submit"
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.noteOrderIdList)
        Me.GroupControl12.Controls.Add(Me.Label34)
        Me.GroupControl12.Controls.Add(Me.Label35)
        Me.GroupControl12.Location = New System.Drawing.Point(0, 10)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(344, 122)
        Me.GroupControl12.TabIndex = 20
        Me.GroupControl12.Text = "order id 订单号"
        '
        'noteOrderIdList
        '
        Me.noteOrderIdList.FormattingEnabled = True
        Me.noteOrderIdList.Location = New System.Drawing.Point(134, 29)
        Me.noteOrderIdList.Name = "noteOrderIdList"
        Me.noteOrderIdList.Size = New System.Drawing.Size(160, 36)
        Me.noteOrderIdList.TabIndex = 63
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(15, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(107, 13)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "需增加备注订单号:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(52, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "order Id:"
        '
        'skuInfoPanel
        '
        Me.skuInfoPanel.Controls.Add(Me.ControlContainer3)
        Me.skuInfoPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.skuInfoPanel.FloatLocation = New System.Drawing.Point(389, 90)
        Me.skuInfoPanel.FloatSize = New System.Drawing.Size(864, 832)
        Me.skuInfoPanel.ID = New System.Guid("783d97b9-a56a-4fd8-8002-2d1620ee8336")
        Me.skuInfoPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.skuInfoPanel.Name = "skuInfoPanel"
        Me.skuInfoPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.skuInfoPanel.SavedIndex = 0
        Me.skuInfoPanel.Size = New System.Drawing.Size(864, 832)
        Me.skuInfoPanel.Text = "skuInfo"
        Me.skuInfoPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.SkuInfo1)
        Me.ControlContainer3.Location = New System.Drawing.Point(4, 24)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(856, 804)
        Me.ControlContainer3.TabIndex = 0
        '
        'SkuInfo1
        '
        Me.SkuInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkuInfo1.Location = New System.Drawing.Point(0, 0)
        Me.SkuInfo1.Name = "SkuInfo1"
        Me.SkuInfo1.Size = New System.Drawing.Size(856, 804)
        Me.SkuInfo1.TabIndex = 47
        '
        'imagePanel
        '
        Me.imagePanel.Controls.Add(Me.DockPanel1_Container)
        Me.imagePanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.imagePanel.FloatLocation = New System.Drawing.Point(457, 259)
        Me.imagePanel.FloatSize = New System.Drawing.Size(772, 516)
        Me.imagePanel.ID = New System.Guid("0c74dfc7-15ec-4b9e-83f7-47c473bea1a7")
        Me.imagePanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.imagePanel.Name = "imagePanel"
        Me.imagePanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.imagePanel.SavedIndex = 0
        Me.imagePanel.Size = New System.Drawing.Size(772, 516)
        Me.imagePanel.Text = "image"
        Me.imagePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.imgEdit)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(764, 488)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'imgEdit
        '
        Me.imgEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.imgEdit.Location = New System.Drawing.Point(0, 0)
        Me.imgEdit.Name = "imgEdit"
        Me.imgEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.imgEdit.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.imgEdit.Properties.ZoomAccelerationFactor = 1.0R
        Me.imgEdit.Size = New System.Drawing.Size(764, 488)
        Me.imgEdit.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrackThisShipmentToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(180, 26)
        '
        'TrackThisShipmentToolStripMenuItem
        '
        Me.TrackThisShipmentToolStripMenuItem.Name = "TrackThisShipmentToolStripMenuItem"
        Me.TrackThisShipmentToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.TrackThisShipmentToolStripMenuItem.Text = "Track This Shipment"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'OrderViewer1
        '
        Me.OrderViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderViewer1.Location = New System.Drawing.Point(922, 6)
        Me.OrderViewer1.Name = "OrderViewer1"
        Me.OrderViewer1.Size = New System.Drawing.Size(609, 909)
        Me.OrderViewer1.TabIndex = 84
        '
        'messageDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cancelBtn
        Me.ClientSize = New System.Drawing.Size(1534, 911)
        Me.Controls.Add(Me.OrderViewer1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.replyBox)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "messageDetail"
        Me.Text = "messageDetail"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GalleryControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GalleryControl1.ResumeLayout(False)
        CType(Me.CreationDateTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reveiverTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.senderTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msgIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChathistoryDgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.replyBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.replyBox.ResumeLayout(False)
        Me.replyBox.PerformLayout()
        CType(Me.quickReplySl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.receiverId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sendTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.itemIdText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addnoteTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.itemPic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sellerNoteDetailPanel.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.orderNotesGc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.sellerOrderNotePanel.ResumeLayout(False)
        Me.ControlContainer2.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        Me.skuInfoPanel.ResumeLayout(False)
        Me.ControlContainer3.ResumeLayout(False)
        Me.imagePanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.imgEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
